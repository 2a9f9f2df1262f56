Partial Public Class Principal2

    ''' <summary>
    ''' Ventas > Transacciones: the sales and returns of the period (VEN_LISTADOS2 option 21),
    ''' DateTimePicker4 (Desde) to DateTimePicker3 (Hasta). Columns: 0 FECHA, 1 TIPO, 2 NUMERO,
    ''' 3 CLIENTE, 4 CodClie, 5 USUARIO, 6 ESTACION, 7 MONTO, 8 IMPUESTO, 9 DESCUENTO, 10 TOTAL,
    ''' 11 PAGO, 12 CAMBIO, 13 EFECTIVO, 14 TARJETA, 15 CREDITO, 16 PUNTOS (ReporteTransaccionesV
    ''' reads 17). Returns carry negative amounts. filtro is a payment type (EFECTIVO, TARJETA,
    ''' CREDITO, PUNTOS): it is shown in Label108, whose click lists everything again.
    ''' </summary>
    Public Sub Venta_Transacciones(Optional ByVal filtro As String = "")
        If filtro = "" Then
            Label108.Visible = False
        Else
            Label108.Text = "Filtro :    " & filtro
            Label108.Visible = True
        End If
        objentidade.OpcionListado = 21
        objentidade.Fecha1 = DateTimePicker4.Value
        objentidade.Fecha2 = DateTimePicker3.Value
        objentidade.dato1 = filtro
        DataGridView9.DataSource = objnegocio.VEN_LISTADO_FECHAS(objentidade)
        DataGridView9.Columns(4).Visible = False
        DataGridView9.Columns(6).Visible = False
        DataGridView9.Columns(11).Visible = False
        DataGridView9.Columns(12).Visible = False
        DataGridView9.Columns(0).Width = 130
        DataGridView9.Columns(1).Width = 85
        DataGridView9.Columns(2).Width = 85
        DataGridView9.Columns(3).Width = 170
        DataGridView9.Columns(5).Width = 85
        For i As Integer = 7 To 16
            DataGridView9.Columns(i).Width = 75
            DataGridView9.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView9.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        Dim monto, descuento, total, efectivo, tarjeta, credito, puntos As Double
        For i As Integer = 0 To DataGridView9.RowCount - 1
            monto = monto + DataGridView9.Rows(i).Cells(7).Value
            descuento = descuento + DataGridView9.Rows(i).Cells(9).Value
            total = total + DataGridView9.Rows(i).Cells(10).Value
            efectivo = efectivo + DataGridView9.Rows(i).Cells(13).Value
            tarjeta = tarjeta + DataGridView9.Rows(i).Cells(14).Value
            credito = credito + DataGridView9.Rows(i).Cells(15).Value
            puntos = puntos + DataGridView9.Rows(i).Cells(16).Value
        Next
        If DataGridView9.RowCount > 0 Then
            Label200.Text = monto.ToString("##,##0.00")
            Label198.Text = descuento.ToString("##,##0.00")
            Label204.Text = total.ToString("##,##0.00")
            Label197.Text = efectivo.ToString("##,##0.00")
            Label195.Text = tarjeta.ToString("##,##0.00")
            Label193.Text = credito.ToString("##,##0.00")
            Label213.Text = puntos.ToString("##,##0.00")
        Else
            Label200.Text = "0.00"
            Label198.Text = "0.00"
            Label204.Text = "0.00"
            Label197.Text = "0.00"
            Label195.Text = "0.00"
            Label193.Text = "0.00"
            Label213.Text = "0.00"
        End If
    End Sub

    ''' <summary>
    ''' Ventas > Productos: every product line sold or returned in the period (VEN_LISTADOS2
    ''' option 22), DateTimePicker6 (Desde) to DateTimePicker5 (Hasta), TextBox2 matched against
    ''' the product's code and description and the document number. Columns as the Venta_Productos
    ''' table: 0 FECHAREGISTRO (text "yyyy-mm-dd hh:mm:ss", ReporteVentaProductos cuts 10), 1 TIPO,
    ''' 2 NUMERO, 3 USUARIO, 4 CLAVE, 5 DESCRIPCION, 6 CATEGORIA, 7 UNIDAD, 8 M, 9 COSTO, 10 CANTIDAD,
    ''' 11 SUBTOTAL, 12 TOTAL, 13 ALMACEN, 14 CLIENTE, 15 UNITARIOP, 16 ESTACION.
    ''' </summary>
    Public Sub Venta_Historicos()
        Label270.Visible = False
        objentidade.OpcionListado = 22
        objentidade.Fecha1 = DateTimePicker6.Value
        objentidade.Fecha2 = DateTimePicker5.Value
        objentidade.dato1 = TextBox2.Text.Trim
        DataGridView10.DataSource = objnegocio.VEN_LISTADO_FECHAS(objentidade)
        DataGridView10.Columns(8).Visible = False
        DataGridView10.Columns(13).Visible = False
        DataGridView10.Columns(16).Visible = False
        DataGridView10.Columns(0).Width = 125
        DataGridView10.Columns(1).Width = 75
        DataGridView10.Columns(2).Width = 75
        DataGridView10.Columns(3).Width = 75
        DataGridView10.Columns(4).Width = 80
        DataGridView10.Columns(5).Width = 180
        DataGridView10.Columns(6).Width = 80
        DataGridView10.Columns(7).Width = 45
        DataGridView10.Columns(14).Width = 100
        For Each i As Integer In New Integer() {9, 10, 11, 12, 15}
            DataGridView10.Columns(i).Width = 70
            DataGridView10.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView10.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        Dim costos, precios As Double
        If DataGridView10.RowCount > 0 Then
            For i As Integer = 0 To DataGridView10.RowCount - 1
                costos = costos + DataGridView10.Rows(i).Cells(9).Value * DataGridView10.Rows(i).Cells(10).Value
                precios = precios + DataGridView10.Rows(i).Cells(12).Value
            Next
            Label101.Text = costos.ToString("##,##0.00")
            Label99.Text = precios.ToString("##,##0.00")
        Else
            Label101.Text = "0.00"
            Label99.Text = "0.00"
        End If
    End Sub

    ''' <summary>
    ''' Inventario > Movimientos: the lines of the inventory movements of the period (VEN_LISTADOS2
    ''' option 23), DateTimePicker1 (Desde) to DateTimePicker2 (Hasta). Columns as the
    ''' MovimientoInvetarioFechas table: 0 TIPO, 1 CLAVE, 2 DESCRIPCION, 3 CATEGORIA, 4 UNIDAD,
    ''' 5 ALMACEN, 6 PRECIO, 7 COSTO, 8 CANTIDAD, 9 NumeroD, 10 ESTACION, 11 USUARIO, 12 ExistAnt,
    ''' 13 FECHAREGISTRO. PRECIO and COSTO are per unit; the totals multiply them by CANTIDAD.
    ''' filtro is a type letter (O, P, Q, N, M) or a product key (Principal2.Stock.vb shows it).
    ''' </summary>
    Public Sub MostrarMovimientoInventario(Optional ByVal filtro As String = "")
        Label75.Visible = False
        objentidade.OpcionListado = 23
        objentidade.Fecha1 = DateTimePicker1.Value
        objentidade.Fecha2 = DateTimePicker2.Value
        objentidade.dato1 = filtro
        DataGridView6.DataSource = objnegocio.VEN_LISTADO_FECHAS(objentidade)
        DataGridView6.Columns(0).Width = 90
        DataGridView6.Columns(1).Width = 80
        DataGridView6.Columns(2).Width = 180
        DataGridView6.Columns(3).Width = 80
        DataGridView6.Columns(4).Width = 45
        DataGridView6.Columns(5).Width = 80
        DataGridView6.Columns(9).Width = 70
        DataGridView6.Columns(10).Width = 60
        DataGridView6.Columns(11).Width = 70
        DataGridView6.Columns(13).Width = 125
        For Each i As Integer In New Integer() {6, 7, 8, 12}
            DataGridView6.Columns(i).Width = 65
            DataGridView6.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView6.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        Dim precios, costos, cantidades As Double
        If DataGridView6.RowCount > 0 Then
            For i As Integer = 0 To DataGridView6.RowCount - 1
                precios = precios + DataGridView6.Rows(i).Cells(6).Value * DataGridView6.Rows(i).Cells(8).Value
                costos = costos + DataGridView6.Rows(i).Cells(7).Value * DataGridView6.Rows(i).Cells(8).Value
                cantidades = cantidades + DataGridView6.Rows(i).Cells(8).Value
            Next
            Label205.Text = precios.ToString("##,##0.00")
            Label203.Text = costos.ToString("##,##0.00")
            Label209.Text = cantidades.ToString("##,##0.00")
        Else
            Label205.Text = "0.00"
            Label203.Text = "0.00"
            Label209.Text = "0.00"
        End If
        Label73.Text = DataGridView6.RowCount
    End Sub

    ''' <summary>
    ''' Inventario > Kardex: selects TabPage41, moves the white indicator under "Kardex" and loads it.
    ''' </summary>
    Public Sub Invetarion_Opcion_7()
        Seleccionar_Pagina_Inventario(6)
        MostrarKardexProducto()
    End Sub

    ''' <summary>
    ''' Clientes > Ranking: the customers by amount bought in the period (VEN_LISTADOS2 option 24),
    ''' DateTimePicker8 (Desde) to DateTimePicker7 (Hasta), TextBox3 matched against the name.
    ''' Columns: 0 CodClie, 1 CLIENTE, 2 COMPRAS, 3 TOTAL, 4 EFECTIVO, 5 TARJETA, 6 CREDITO, 7 PUNTOS,
    ''' 8 DESCUENTOS, 9 ULTIMA COMPRA (ReporteRankingClientes reads 1-9). The right grid and its
    ''' totals show one customer's sales, so they are emptied.
    ''' </summary>
    Public Sub Cliente_Ranking_Ventas()
        objentidade.OpcionListado = 24
        objentidade.Fecha1 = DateTimePicker8.Value
        objentidade.Fecha2 = DateTimePicker7.Value
        objentidade.dato1 = TextBox3.Text.Trim
        DataGridView11.DataSource = objnegocio.VEN_LISTADO_FECHAS(objentidade)
        DataGridView11.Columns(0).Visible = False
        For i As Integer = 4 To 9
            DataGridView11.Columns(i).Visible = False
        Next
        DataGridView11.Columns(1).Width = 250
        DataGridView11.Columns(2).Width = 70
        DataGridView11.Columns(3).Width = 110
        DataGridView11.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView11.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView11.Columns(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView11.Columns(3).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView12.DataSource = Nothing
        Label119.Text = "0.00"
        Label245.Text = "0.00"
        Label241.Text = "0.00"
        Label240.Text = "0.00"
        Label121.Text = "0.00"
    End Sub

    ''' <summary>
    ''' Ventas > Utilidad Productos: cost, sales and profit of each product in the period
    ''' (VEN_LISTADOS2 option 25), DateTimePicker20 (Desde) to DateTimePicker15 (Hasta), TextBox9
    ''' matched against code, description and category. Columns: 0 CodProd, 1 CLAVE, 2 DESCRIPCION,
    ''' 3 CATEGORIA, 4 UNIDAD, 5 CANTIDAD, 6 COSTO U., 7 PRECIO U., 8 COSTO TOTAL, 9 VENTA TOTAL,
    ''' 10 UTILIDAD, 11 MARGEN % (ReporteUtilidadProductos reads 1-11).
    ''' </summary>
    Public Sub Producto_Periodo()
        Label8.Visible = False
        objentidade.OpcionListado = 25
        objentidade.Fecha1 = DateTimePicker20.Value
        objentidade.Fecha2 = DateTimePicker15.Value
        objentidade.dato1 = TextBox9.Text.Trim
        DataGridView16.DataSource = objnegocio.VEN_LISTADO_FECHAS(objentidade)
        DataGridView16.Columns(0).Visible = False
        DataGridView16.Columns(1).Width = 100
        DataGridView16.Columns(2).Width = 280
        DataGridView16.Columns(3).Width = 130
        DataGridView16.Columns(4).Width = 60
        For i As Integer = 5 To 11
            DataGridView16.Columns(i).Width = 85
            DataGridView16.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView16.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        Dim costos, precios, utilidad As Double
        If DataGridView16.RowCount > 0 Then
            For i As Integer = 0 To DataGridView16.RowCount - 1
                costos = costos + DataGridView16.Rows(i).Cells(8).Value
                precios = precios + DataGridView16.Rows(i).Cells(9).Value
                utilidad = utilidad + DataGridView16.Rows(i).Cells(10).Value
            Next
            Label128.Text = costos.ToString("##,##0.00")
            Label117.Text = precios.ToString("##,##0.00")
            Label129.Text = utilidad.ToString("##,##0.00")
        Else
            Label128.Text = "0.00"
            Label117.Text = "0.00"
            Label129.Text = "0.00"
        End If
    End Sub

    ''' <summary>
    ''' Ventas > Utilidad: cost, sales and profit of each day of the period (VEN_LISTADOS2
    ''' option 26), DateTimePicker10 (Desde) to DateTimePicker9 (Hasta). Columns: 0 FECHA (a date),
    ''' 1 DOCUMENTOS, 2 COSTO, 3 VENTA, 4 UTILIDAD. The right grid shows one day's detail, so it
    ''' and its totals are emptied.
    ''' </summary>
    Public Sub Utilidad_Periodo()
        objentidade.OpcionListado = 26
        objentidade.Fecha1 = DateTimePicker10.Value
        objentidade.Fecha2 = DateTimePicker9.Value
        objentidade.dato1 = ""
        DataGridView18.DataSource = objnegocio.VEN_LISTADO_FECHAS(objentidade)
        DataGridView18.Columns(0).Width = 130
        For i As Integer = 1 To 4
            DataGridView18.Columns(i).Width = 105
            DataGridView18.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView18.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        Dim costos, ventas, utilidad As Double
        If DataGridView18.RowCount > 0 Then
            For i As Integer = 0 To DataGridView18.RowCount - 1
                costos = costos + DataGridView18.Rows(i).Cells(2).Value
                ventas = ventas + DataGridView18.Rows(i).Cells(3).Value
                utilidad = utilidad + DataGridView18.Rows(i).Cells(4).Value
            Next
            Label154.Text = costos.ToString("##,##0.00")
            Label156.Text = ventas.ToString("##,##0.00")
            Label158.Text = utilidad.ToString("##,##0.00")
        Else
            Label154.Text = "0.00"
            Label156.Text = "0.00"
            Label158.Text = "0.00"
        End If
        DataGridView19.DataSource = Nothing
        Label148.Text = "0.00"
        Label150.Text = "0.00"
        Label152.Text = "0.00"
    End Sub

    ''' <summary>
    ''' Looks up TxtCodigoBarra's text as a product code or barcode in the warehouse TxtCodubicacion
    ''' and adds the product to the sale. When the text is not exactly one product, ListadoProductoVenta
    ''' offers the products that match it (OpcionListadoProductoVenta 0) or all of the warehouse's
    ''' (any other value); when nothing matches, a message says so and nothing is added.
    ''' </summary>
    Public Sub Buscar_Producto_Barra_VENTA()
        If Agregar_Producto_Venta(TxtCodigoBarra.Text.Trim) = 1 Then
            Exit Sub
        End If
        objentidade.OpcionListado = 71
        If OpcionListadoProductoVenta = 0 Then
            objentidade.dato1 = TxtCodigoBarra.Text.Trim
        Else
            objentidade.dato1 = ""
        End If
        objentidade.dato2 = TxtCodubicacion.Text.Trim
        If objnegocio.VEN_LISTADO_3(objentidade).Rows.Count = 0 Then
            MsgBox("EL PRODUCTO NO EXISTE EN ESTE ALMACEN", MsgBoxStyle.Exclamation, "AVISO")
            TxtCodigoBarra.SelectAll()
            TxtCodigoBarra.Focus()
        Else
            ListadoProductoVenta.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Adds the product whose code or barcode is codigo (VEN_LISTADOS3 option 70, warehouse
    ''' TxtCodubicacion) to txtsaldoDataGrid, or raises its quantity by one when the sale already
    ''' holds it. Returns how many products the code found; the sale changes only when it is 1 and
    ''' the stock allows the quantity.
    ''' </summary>
    Public Function Agregar_Producto_Venta(ByVal codigo As String) As Integer
        If codigo = "" Then
            Return 0
        End If
        objentidade.OpcionListado = 70
        objentidade.dato1 = codigo
        objentidade.dato2 = TxtCodubicacion.Text.Trim
        Dim tabla As DataTable = objnegocio.VEN_LISTADO_3(objentidade)
        If tabla.Rows.Count <> 1 Then
            Return tabla.Rows.Count
        End If
        Dim p As DataRow = tabla.Rows(0)
        Dim imagen As Image = Nothing
        If Not IsDBNull(p("Imagen")) Then
            Try
                imagen = Image.FromStream(New IO.MemoryStream(CType(p("Imagen"), Byte())))
            Catch ex As Exception
            End Try
        End If
        Dim fila As DataGridViewRow = Nothing
        For Each r As DataGridViewRow In txtsaldoDataGrid.Rows
            If Convert.ToString(r.Cells(0).Value) = Convert.ToString(p("CLAVE")) Then
                fila = r
            End If
        Next
        Dim cantidad As Decimal = 1
        If fila IsNot Nothing Then
            cantidad = fila.Cells(4).Value + 1
        End If
        If cantidad > p("EXISTEN") Then
            MsgBox("NO HAY EXISTENCIA SUFICIENTE DE " & p("DESCRIPCION") & " (" & p("EXISTEN") & ")", MsgBoxStyle.Exclamation, "AVISO")
            Return 1
        End If
        If fila Is Nothing Then
            txtsaldoDataGrid.Rows.Add(p("CLAVE"), p("DESCRIPCION"), p("CATEGORIA"), p("UNIDAD"), cantidad, 0, 0, 0,
                                      p("ExDecimal"), TxtCodubicacion.Text.Trim, imagen, p("EXISTEN"), 0, 0,
                                      p("PrecioU2"), p("CantMenudeo"), p("PrecioU3"), p("CantMayoreo"), p("porcentaje"),
                                      p("PrecioPro"), p("bloqueo"), p("EsOferta"), "", p("DEsVence"), 0)
            fila = txtsaldoDataGrid.Rows(txtsaldoDataGrid.RowCount - 1)
            fila.Tag = p("Precio1")
        End If
        fila.Cells(4).Value = cantidad
        If Convert.ToString(fila.Cells(22).Value) <> "G" Then
            fila.Cells(5).Value = Precio_Por_Cantidad(fila, cantidad)
        End If
        Importe_Fila(fila)
        fila.Cells(13).Value = Math.Round(cantidad * p("CostAct"), 2)
        txtsaldoDataGrid.CurrentCell = fila.Cells(1)
        Mostrar_Imagen_Fila(fila)
        Calcular_Totales()
        TxtCodigoBarra.Text = ""
        TxtCodigoBarra.Focus()
        Return 1
    End Function

    ''' <summary>
    ''' The unit price of a sale row for a quantity: Mayoreo (cell 16) from CMayoreo (cell 17) on,
    ''' Menudeo (cell 14) from CMenudeo (cell 15) on, otherwise the row's list price (Precio1, kept
    ''' in the row's Tag by Agregar_Producto_Venta; a row without it keeps its price). A tier with
    ''' no quantity or no price does not apply.
    ''' </summary>
    Public Function Precio_Por_Cantidad(ByVal fila As DataGridViewRow, ByVal cantidad As Decimal) As Decimal
        Dim cmayoreo As Decimal = Val(Convert.ToString(fila.Cells(17).Value))
        Dim cmenudeo As Decimal = Val(Convert.ToString(fila.Cells(15).Value))
        If cmayoreo > 0 AndAlso cantidad >= cmayoreo AndAlso Val(Convert.ToString(fila.Cells(16).Value)) > 0 Then
            Return fila.Cells(16).Value
        ElseIf cmenudeo > 0 AndAlso cantidad >= cmenudeo AndAlso Val(Convert.ToString(fila.Cells(14).Value)) > 0 Then
            Return fila.Cells(14).Value
        End If
        If fila.Tag Is Nothing Then
            Return fila.Cells(5).Value
        End If
        Return fila.Tag
    End Function

    ''' <summary>
    ''' Recomputes the sale's totals from txtsaldoDataGrid: Label82 Total = sum of the row totals
    ''' (cell 6), Label80 Sub Total = sum of quantity (cell 4) times the price without tax (cell 7),
    ''' Label81 Impuesto = Total - Sub Total, Label84 = number of rows.
    ''' </summary>
    Public Sub Calcular_Totales()
        Dim subtotal, total As Decimal
        For i As Integer = 0 To txtsaldoDataGrid.RowCount - 1
            total = total + txtsaldoDataGrid.Rows(i).Cells(6).Value
            subtotal = subtotal + Math.Round(txtsaldoDataGrid.Rows(i).Cells(4).Value * txtsaldoDataGrid.Rows(i).Cells(7).Value, 2)
        Next
        Label80.Text = subtotal.ToString("##,##0.00")
        Label81.Text = (total - subtotal).ToString("##,##0.00")
        Label82.Text = total.ToString("##,##0.00")
        Label84.Text = txtsaldoDataGrid.RowCount
    End Sub

End Class
