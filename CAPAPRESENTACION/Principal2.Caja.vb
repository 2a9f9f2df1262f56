Partial Public Class Principal2

    ' ---------------------------------------------------------------------------------------
    ' CAJA: building the sale in txtsaldoDataGrid (columns in the order of the designer:
    ' 0 CLAVE, 1 DESCRIPCION, 2 CATEGORIA, 3 U. M., 4 CANTIDAD, 5 PRECIO U., 6 TOTAL,
    ' 7 PrecioBase, 8 ExDecimal, 9 CodAlmacen, 10 Imagen, 11 Existencia, 12 ProdServ (1 = no
    ' stock: service or temporary product), 13 CostoTotal, 14 Menudeo, 15 CMenudeo, 16 Mayoreo,
    ' 17 CMayoreo, 18 Porcentaje (1 + tax rate), 19 PrecioPro, 20 Bloqueo, 21 Oferta,
    ' 22 Oferta1 ("G": the price is fixed), 23 EsVencim, 24 CantidadDev).
    ' ---------------------------------------------------------------------------------------

    Private Sub TxtCodigoBarra_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtCodigoBarra.KeyDown
        ' Enter searches the product as Button61 does.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Label89.Text.Trim <> "" Then
                OpcionListadoProductoVenta = 0
                Buscar_Producto_Barra_VENTA()
            End If
        End If
    End Sub

    Private Sub TxtCodigoBarra_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtCodigoBarra.TextChanged

    End Sub

    Private Sub Button33_Click(sender As System.Object, e As System.EventArgs) Handles Button33.Click
        Dim fila As DataGridViewRow = txtsaldoDataGrid.CurrentRow
        If fila Is Nothing Then
            Exit Sub
        End If
        Dim respuesta As String = InputBox("CANTIDAD DE " & Convert.ToString(fila.Cells(1).Value), "CANTIDAD", Convert.ToString(fila.Cells(4).Value))
        If respuesta.Trim = "" Then
            Exit Sub
        End If
        Dim mensaje As String = Cambiar_Cantidad(fila, respuesta)
        If mensaje <> "" Then
            MsgBox(mensaje, MsgBoxStyle.Exclamation, "CANTIDAD")
        End If
        TxtCodigoBarra.Focus()
    End Sub

    ''' <summary>
    ''' Gives a sale row a new quantity: a number above 0, whole unless the row's ExDecimal
    ''' (cell 8) is 1, and not above its stock (cell 11). The unit price follows the quantity's
    ''' tier (Precio_Por_Cantidad) unless the row has a fixed price ("G" in cell 22); the row's
    ''' amounts and the sale's totals are recomputed. Returns "" when done, otherwise why the
    ''' quantity was refused (the row is then unchanged).
    ''' </summary>
    Public Function Cambiar_Cantidad(ByVal fila As DataGridViewRow, ByVal texto As String) As String
        texto = Convert.ToString(texto).Trim
        If Not IsNumeric(texto) Then
            Return "INGRESE UNA CANTIDAD VALIDA"
        End If
        Dim cantidad As Decimal = CDec(texto)
        If cantidad <= 0 Then
            Return "INGRESE UNA CANTIDAD VALIDA"
        End If
        If cantidad <> Math.Truncate(cantidad) And Convert.ToString(fila.Cells(8).Value) <> "1" Then
            Return "ESTE PRODUCTO NO SE VENDE EN FRACCIONES"
        End If
        If IsNumeric(fila.Cells(11).Value) AndAlso cantidad > fila.Cells(11).Value Then
            Return "NO HAY EXISTENCIA SUFICIENTE DE " & Convert.ToString(fila.Cells(1).Value) & " (" & fila.Cells(11).Value & ")"
        End If
        Dim anterior As Decimal = fila.Cells(4).Value
        If anterior > 0 And IsNumeric(fila.Cells(13).Value) Then
            fila.Cells(13).Value = Math.Round(fila.Cells(13).Value / anterior * cantidad, 2)
        End If
        fila.Cells(4).Value = cantidad
        If Convert.ToString(fila.Cells(22).Value) <> "G" Then
            fila.Cells(5).Value = Precio_Por_Cantidad(fila, cantidad)
        End If
        Importe_Fila(fila)
        Calcular_Totales()
        Return ""
    End Function

    ''' <summary>
    ''' Row total (cell 6) = quantity x unit price, and price without tax (cell 7) = unit price
    ''' / Porcentaje (cell 18; 1 when it has none).
    ''' </summary>
    Friend Sub Importe_Fila(ByVal fila As DataGridViewRow)
        Dim porcentaje As Decimal = 1
        If IsNumeric(fila.Cells(18).Value) AndAlso fila.Cells(18).Value > 0 Then
            porcentaje = fila.Cells(18).Value
        End If
        fila.Cells(6).Value = Math.Round(fila.Cells(4).Value * fila.Cells(5).Value, 2)
        fila.Cells(7).Value = Math.Round(fila.Cells(5).Value / porcentaje, 2)
    End Sub

    ''' <summary>
    ''' Shows a row's product image (cell 10) in PictureBox26; without one, PictureBox27's
    ''' "imagen no disponible" shows.
    ''' </summary>
    Private Sub Mostrar_Imagen_Fila(ByVal fila As DataGridViewRow)
        Dim imagen As Image = Nothing
        If fila IsNot Nothing Then
            imagen = TryCast(fila.Cells(10).Value, Image)
        End If
        If imagen Is Nothing Then
            PictureBox26.Visible = False
        Else
            PictureBox26.Image = imagen
            PictureBox26.Visible = True
        End If
        PictureBox27.Visible = imagen Is Nothing
    End Sub

    Private Sub Button35_Click(sender As System.Object, e As System.EventArgs) Handles Button35.Click
        Borrar_Item(txtsaldoDataGrid.CurrentRow)
    End Sub

    ''' <summary>
    ''' Removes a row from the sale and recomputes the totals.
    ''' </summary>
    Public Sub Borrar_Item(ByVal fila As DataGridViewRow)
        If fila Is Nothing Then
            Exit Sub
        End If
        txtsaldoDataGrid.Rows.Remove(fila)
        Calcular_Totales()
        Mostrar_Imagen_Fila(txtsaldoDataGrid.CurrentRow)
        TxtCodigoBarra.Focus()
    End Sub

    Private Sub Button34_Click(sender As System.Object, e As System.EventArgs) Handles Button34.Click
        If MsgBox("¿DESEA CANCELAR LA VENTA?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "CANCELAR") = MsgBoxResult.Yes Then
            Nueva_Venta()
        End If
    End Sub

    ''' <summary>
    ''' Leaves the cash screen ready for a new ticket: no rows, customer "Publico General" with
    ''' no points, credit or discount, the seller of the designer ("0" / "Publico General"), the
    ''' notes as configured (CNota1 … CNota5), totals at 0 and the next ticket number.
    ''' </summary>
    Public Sub Nueva_Venta()
        txtsaldoDataGrid.Rows.Clear()
        txtcodigocliente.Text = "0"
        txtdescripcioncliente.Text = "Publico General"
        txtpuntos.Text = "0"
        txtspuntos.Text = "0"
        txtsaldos.Text = "0"
        txtdescuento.Text = "0"
        Label171.Text = "0"
        Label173.Text = "Publico General"
        txtnota1.Text = CNota1.Text
        txtnota2.Text = CNota2.Text
        txtnota3.Text = CNota3.Text
        txtnota4.Text = CNota4.Text
        txtnota5.Text = CNota5.Text
        Calcular_Totales()
        Mostrar_Numero_Ticket()
        Mostrar_Imagen_Fila(Nothing)
        TxtCodigoBarra.Text = ""
        TxtCodigoBarra.Focus()
    End Sub

    Private Sub Button30_Click(sender As System.Object, e As System.EventArgs) Handles Button30.Click
        If txtsaldoDataGrid.CurrentRow Is Nothing Then
            Exit Sub
        End If
        Dim mensaje As String = Precio_Oferta(txtsaldoDataGrid.CurrentRow)
        If mensaje <> "" Then
            MsgBox(mensaje, MsgBoxStyle.Exclamation, "OFERTA")
        End If
        TxtCodigoBarra.Focus()
    End Sub

    ''' <summary>
    ''' Puts the product's promotional price (cell 19, set in Promocion) on its row and marks the
    ''' row "G" (cell 22), so neither Button10 nor a quantity change alters the price. Returns ""
    ''' when done, otherwise why not (no promotion, or already applied).
    ''' </summary>
    Public Function Precio_Oferta(ByVal fila As DataGridViewRow) As String
        If Convert.ToString(fila.Cells(22).Value) = "G" Then
            Return "EL PRODUCTO YA TIENE EL PRECIO DE OFERTA"
        End If
        Dim precio As Decimal = 0
        If IsNumeric(fila.Cells(19).Value) Then
            precio = fila.Cells(19).Value
        End If
        If precio <= 0 Then
            Return "EL PRODUCTO NO TIENE PRECIO DE OFERTA"
        End If
        fila.Cells(5).Value = precio
        fila.Cells(22).Value = "G"
        Importe_Fila(fila)
        Calcular_Totales()
        Return ""
    End Function

    Private Sub Button32_Click(sender As System.Object, e As System.EventArgs) Handles Button32.Click
        Dim fila As DataGridViewRow = txtsaldoDataGrid.CurrentRow
        If fila Is Nothing Then
            Exit Sub
        End If
        If Convert.ToString(fila.Cells(0).Value) = "TEMPORAL" Then
            MsgBox("PRODUCTO TEMPORAL: NO ESTA EN EL CATALOGO", MsgBoxStyle.Information, "DETALLE")
            Exit Sub
        End If
        Dim detalle As String = Detalle_Producto(Convert.ToString(fila.Cells(0).Value))
        If detalle = "" Then
            MsgBox("EL PRODUCTO NO EXISTE", MsgBoxStyle.Exclamation, "DETALLE")
        Else
            MsgBox(detalle, MsgBoxStyle.Information, "DETALLE DEL PRODUCTO")
        End If
    End Sub

    ''' <summary>
    ''' The catalogue data of a product (PRODUCTO adapter: category, department, unit, stock of
    ''' every warehouse, cost, prices, tax, supplier) as the text of a message; "" when the key
    ''' is not a product.
    ''' </summary>
    Public Function Detalle_Producto(ByVal codigo As String) As String
        Dim adaptador As New BD_GalronexDataSetTableAdapters.PRODUCTOTableAdapter
        adaptador.Connection.ConnectionString = mm
        adaptador.Fill(BD_GalronexDataSet.PRODUCTO, codigo)
        If BD_GalronexDataSet.PRODUCTO.Rows.Count = 0 Then
            Return ""
        End If
        Dim p As DataRow = BD_GalronexDataSet.PRODUCTO.Rows(0)
        Dim existencia As Decimal = 0
        For Each r As DataRow In BD_GalronexDataSet.PRODUCTO.Rows
            If Not IsDBNull(r("Existen")) Then
                existencia = existencia + r("Existen")
            End If
        Next
        Dim impuesto As String = "NO"
        If Convert.ToString(p("Impuesto")) = "1" Then
            Dim tasa As Decimal = 0
            If Not IsDBNull(p("Porcentaje")) Then
                tasa = p("Porcentaje")
            End If
            impuesto = Convert.ToString(p("NombreImpuesto")) & " " & (tasa * 100).ToString("0.##") & " %"
        End If
        Return "CLAVE : " & Convert.ToString(p("CodProd")) & vbCrLf &
               "DESCRIPCION : " & Convert.ToString(p("producto")) & vbCrLf &
               "CATEGORIA : " & Convert.ToString(p("categoria")) & vbCrLf &
               "DEPARTAMENTO : " & Convert.ToString(p("departamento")) & vbCrLf &
               "UNIDAD : " & Convert.ToString(p("Unidad")) & vbCrLf &
               "EXISTENCIA : " & existencia.ToString("##,##0.##") & vbCrLf &
               "COSTO : " & Dinero(p("CostAct")) & vbCrLf &
               "PRECIO 1 : " & Dinero(p("Precio1")) & vbCrLf &
               "PRECIO MENUDEO : " & Dinero(p("PrecioU2")) & vbCrLf &
               "PRECIO MAYOREO : " & Dinero(p("PrecioU3")) & vbCrLf &
               "IMPUESTO : " & impuesto & vbCrLf &
               "PROVEEDOR : " & Convert.ToString(p("proveedor")) & " " & Convert.ToString(p("contacto"))
    End Function

    Private Function Dinero(ByVal valor As Object) As String
        If IsDBNull(valor) Then
            Return "0.00"
        End If
        Return CDec(valor).ToString("##,##0.00")
    End Function

    Private Sub Button36_Click(sender As System.Object, e As System.EventArgs) Handles Button36.Click
        ListadoServicioVenta.ShowDialog()
        TxtCodigoBarra.Focus()
    End Sub

    ''' <summary>
    ''' Adds the service whose key is codigo (ListadoServicioV: products with no stock rows) to
    ''' the sale as a row with ProdServ 1, or raises its quantity by one when the sale holds it.
    ''' Returns "" when done, otherwise why not.
    ''' </summary>
    Public Function Agregar_Servicio(ByVal codigo As String) As String
        Dim adaptador As New BD_GalronexDataSetTableAdapters.ListadoServicioVTableAdapter
        adaptador.Connection.ConnectionString = mm
        Dim s As DataRow = Nothing
        For Each r As DataRow In adaptador.GetData(codigo).Rows
            If Convert.ToString(r("CLAVE")) = codigo Then
                s = r
            End If
        Next
        If s Is Nothing Then
            Return "EL SERVICIO NO EXISTE"
        End If
        For Each f As DataGridViewRow In txtsaldoDataGrid.Rows
            If Convert.ToString(f.Cells(0).Value) = codigo Then
                txtsaldoDataGrid.CurrentCell = f.Cells(1)
                Return Cambiar_Cantidad(f, f.Cells(4).Value + 1)
            End If
        Next
        txtsaldoDataGrid.Rows.Add(s("CLAVE"), s("DESCRIPCION"), s("CATEGORIA"), s("UNIDAD"), 1, 0, 0, 0,
                                  s("ExDecimal"), TxtCodubicacion.Text.Trim, Nothing, s("EXISTEN"), 1, Math.Round(s("CostAct"), 2),
                                  s("PrecioU2"), s("CantMenudeo"), s("PrecioU3"), s("CantMayoreo"), s("porcentaje"),
                                  0, s("bloqueo"), 0, "", 0, 0)
        Dim fila As DataGridViewRow = txtsaldoDataGrid.Rows(txtsaldoDataGrid.RowCount - 1)
        fila.Tag = s("Precio1")
        fila.Cells(5).Value = Precio_Por_Cantidad(fila, 1)
        Importe_Fila(fila)
        txtsaldoDataGrid.CurrentCell = fila.Cells(1)
        Mostrar_Imagen_Fila(fila)
        Calcular_Totales()
        Return ""
    End Function

    Private Sub Button56_Click(sender As System.Object, e As System.EventArgs) Handles Button56.Click
        Dim descripcion As String = InputBox("DESCRIPCION DEL PRODUCTO", "PRODUCTO TEMPORAL")
        If descripcion.Trim = "" Then
            Exit Sub
        End If
        Dim precio As String = InputBox("PRECIO DE " & descripcion.Trim.ToUpper, "PRODUCTO TEMPORAL")
        If precio.Trim = "" Then
            Exit Sub
        End If
        Dim mensaje As String = Agregar_Producto_Temporal(descripcion, precio)
        If mensaje <> "" Then
            MsgBox(mensaje, MsgBoxStyle.Exclamation, "PRODUCTO TEMPORAL")
        End If
        TxtCodigoBarra.Focus()
    End Sub

    ''' <summary>
    ''' Adds a one-off product outside the catalogue: key "TEMPORAL" (no product has it, so its
    ''' saved line has no category and moves no stock), category "Temporal", quantity 1 at the
    ''' typed price (tax included, no tax rate), no stock to check (ProdServ 1). Returns "" when
    ''' done, otherwise why not.
    ''' </summary>
    Public Function Agregar_Producto_Temporal(ByVal descripcion As String, ByVal precio As String) As String
        descripcion = Convert.ToString(descripcion).Trim.ToUpper
        precio = Convert.ToString(precio).Trim
        If descripcion = "" Then
            Return "INGRESE LA DESCRIPCION DEL PRODUCTO"
        End If
        If Not IsNumeric(precio) Then
            Return "INGRESE UN PRECIO VALIDO"
        End If
        Dim monto As Decimal = CDec(precio)
        If monto <= 0 Then
            Return "INGRESE UN PRECIO VALIDO"
        End If
        txtsaldoDataGrid.Rows.Add("TEMPORAL", descripcion, "Temporal", "", 1, monto, 0, 0,
                                  0, TxtCodubicacion.Text.Trim, Nothing, 100000, 1, 0,
                                  0, 0, 0, 0, 1,
                                  0, 0, 0, "", 0, 0)
        Dim fila As DataGridViewRow = txtsaldoDataGrid.Rows(txtsaldoDataGrid.RowCount - 1)
        fila.Tag = monto
        Importe_Fila(fila)
        txtsaldoDataGrid.CurrentCell = fila.Cells(1)
        Mostrar_Imagen_Fila(fila)
        Calcular_Totales()
        Return ""
    End Function

    Private Sub Button51_Click(sender As System.Object, e As System.EventArgs) Handles Button51.Click
        NotasVenta.ShowDialog()
        TxtCodigoBarra.Focus()
    End Sub

    Private Sub txtsaldoDataGrid_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtsaldoDataGrid.KeyDown
        ' Delete removes the selected row, as Button35.
        If e.KeyCode = Keys.Delete Then
            e.Handled = True
            Borrar_Item(txtsaldoDataGrid.CurrentRow)
        End If
    End Sub

    Private Sub txtsaldoDataGrid_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles txtsaldoDataGrid.CellContentClick
        If e.RowIndex >= 0 Then
            Mostrar_Imagen_Fila(txtsaldoDataGrid.Rows(e.RowIndex))
        End If
    End Sub

    Private Sub FlowLayoutPanel7_Click(sender As System.Object, e As System.EventArgs) Handles FlowLayoutPanel7.Click
        opcionlistadoCliente = 0
        ListadoClienteVenta.ShowDialog()
    End Sub

    Private Sub FlowLayoutPanel7_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles FlowLayoutPanel7.Paint

    End Sub

    Private Sub txtdescripcioncliente_Click(sender As System.Object, e As System.EventArgs) Handles txtdescripcioncliente.Click
        opcionlistadoCliente = 0
        ListadoClienteVenta.ShowDialog()
    End Sub

    Private Sub Label80_Click(sender As System.Object, e As System.EventArgs) Handles Label80.Click

    End Sub

    Private Sub SplitContainer1_Enter(sender As System.Object, e As System.EventArgs) Handles SplitContainer1.Enter
        TxtCodigoBarra.Focus()
    End Sub

    Private Sub SplitContainer1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Paint

    End Sub

    Private Sub TabPage1_Click(sender As System.Object, e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub TabPage1_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage1.Enter
        TxtCodigoBarra.Focus()
    End Sub
End Class
