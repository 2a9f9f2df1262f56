''' <summary>
''' Inventory movement of one type (TipoMovimiento): O entrada, P salida, Q ajuste (the quantity is
''' the stock counted in the warehouse), N traslado (to a second warehouse) and M merma. The lines
''' (product, quantity, cost, and expiry and lot for the products that have them) are saved with
''' GUARDADO_INVENTARIO (VEN_GUARDADOI, one call per line with the header repeated); then the
''' document is printed and Principal2's movements are listed again.
''' </summary>
Public Class MovimientoInventario

    Public TipoMovimiento As String = "O"

    Private Sub MovimientoInventario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Preparar(TipoMovimiento)
    End Sub

    ''' <summary>
    ''' Sets the form for the type: its title, the destination warehouse only for a transfer, the
    ''' warehouses (the station's own chosen) and the products.
    ''' </summary>
    Public Sub Preparar(tipo As String)
        TipoMovimiento = tipo
        Select Case tipo
            Case "O" : Label1.Text = "Entrada de Inventario"
            Case "P" : Label1.Text = "Salida de Inventario"
            Case "Q" : Label1.Text = "Ajuste de Inventario"
            Case "N" : Label1.Text = "Traslado de Inventario"
            Case "M" : Label1.Text = "Merma de Inventario"
        End Select
        Me.Text = Label1.Text
        If tipo = "Q" Then
            Label5.Text = "Conteo :"
        Else
            Label5.Text = "Cantidad :"
        End If
        Label9.Visible = (tipo = "N")
        ComboBox2.Visible = (tipo = "N")
        Listar_Almacenes(ComboBox1)
        ComboBox1.SelectedValue = Principal2.TxtCodubicacion.Text.Trim
        If ComboBox1.SelectedIndex < 0 And ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0
        If tipo = "N" Then
            Listar_Almacenes(ComboBox2)
            ComboBox2.SelectedIndex = -1
        End If
        DataGridView2.Rows.Clear()
        TextBox4.Text = ""
        Listar_Productos()
        Calcular_Total()
    End Sub

    ''' <summary>
    ''' The warehouses (VEN_LISTADOS option 163: CODIGO, DESCRIPCION).
    ''' </summary>
    Private Sub Listar_Almacenes(combo As ComboBox)
        Principal2.objentidade.OpcionListado = 163
        Principal2.objentidade.Buscar = ""
        combo.DataSource = Principal2.objnegocio.VEN_LISTADO(Principal2.objentidade)
        combo.DisplayMember = "DESCRIPCION"
        combo.ValueMember = "CODIGO"
    End Sub

    Public Function Almacen() As String
        If ComboBox1.SelectedIndex < 0 Then Return ""
        Return Convert.ToString(ComboBox1.SelectedValue)
    End Function

    Public Function Almacen_Destino() As String
        If ComboBox2.SelectedIndex < 0 Then Return ""
        Return Convert.ToString(ComboBox2.SelectedValue)
    End Function

    ''' <summary>
    ''' The products that keep stock whose key, barcode or description hold TextBox1 (VEN_LISTADOS3
    ''' option 183): 0 CLAVE, 1 DESCRIPCION, 2 UNIDAD, 3 EXISTENCIA in the chosen warehouse,
    ''' 4 COSTO, 5 VENCE (hidden; 1 = expiry and lot).
    ''' </summary>
    Public Sub Listar_Productos()
        Principal2.objentidade.OpcionListado = 183
        Principal2.objentidade.dato1 = TextBox1.Text.Trim
        Principal2.objentidade.dato2 = Almacen()
        DataGridView1.DataSource = Principal2.objnegocio.VEN_LISTADO_3(Principal2.objentidade)
        DataGridView1.Columns(5).Visible = False
        DataGridView1.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    End Sub

    ''' <summary>
    ''' The stock of a product in a warehouse as the database holds it now (VEN_LISTADOS3 option 184).
    ''' </summary>
    Private Function Existencia_Almacen(clave As String, almacen As String) As Decimal
        Principal2.objentidade.OpcionListado = 184
        Principal2.objentidade.dato1 = clave
        Principal2.objentidade.dato2 = almacen
        Dim tabla As DataTable = Principal2.objnegocio.VEN_LISTADO_3(Principal2.objentidade)
        Return CDec(tabla.Rows(0)(0))
    End Function

    ''' <summary>
    ''' Salida, merma and traslado take stock out of the warehouse.
    ''' </summary>
    Private Function Resta_Existencia() As Boolean
        Return TipoMovimiento = "P" Or TipoMovimiento = "M" Or TipoMovimiento = "N"
    End Function

    Private Function Cantidad_En_Lineas(clave As String) As Decimal
        Dim cantidad As Decimal
        For i As Integer = 0 To DataGridView2.RowCount - 1
            If Convert.ToString(DataGridView2.Rows(i).Cells(0).Value) = clave Then
                cantidad = cantidad + DataGridView2.Rows(i).Cells(2).Value
            End If
        Next
        Return cantidad
    End Function

    ''' <summary>
    ''' Adds the product of the given row of the product list as a line: 0 CLAVE, 1 DESCRIPCION,
    ''' 2 CANTIDAD, 3 COSTO, 4 TOTAL, 5 EXISTENCIA, 6 VENCIMIENTO and 7 LOTE (only for a product with
    ''' expiry). Returns "" or why the line is refused: a quantity of zero or less (an adjustment
    ''' takes a count of zero), more than the warehouse holds when the movement takes stock out, or
    ''' a product counted twice in an adjustment.
    ''' </summary>
    Public Function Agregar_Linea(fila As Integer, cantidad As Decimal, costo As Decimal, vencimiento As Date, lote As String) As String
        Dim producto As DataGridViewRow = DataGridView1.Rows(fila)
        Dim clave As String = Convert.ToString(producto.Cells(0).Value)
        Dim existencia As Decimal = producto.Cells(3).Value
        If cantidad < 0 Or (cantidad = 0 And TipoMovimiento <> "Q") Or costo < 0 Then
            Return "INGRESE CANTIDAD Y COSTO VALIDOS"
        End If
        If TipoMovimiento = "Q" And Cantidad_En_Lineas(clave) > 0 Then
            Return "EL PRODUCTO YA ESTA EN EL AJUSTE"
        End If
        If Resta_Existencia() And Cantidad_En_Lineas(clave) + cantidad > existencia Then
            Return "LA CANTIDAD SUPERA LA EXISTENCIA DEL ALMACEN (" & existencia.ToString("##,##0.##") & ")"
        End If
        If CInt(producto.Cells(5).Value) = 1 Then
            DataGridView2.Rows.Add(clave, producto.Cells(1).Value, cantidad, costo, cantidad * costo, existencia, vencimiento.Date, lote.Trim)
        Else
            DataGridView2.Rows.Add(clave, producto.Cells(1).Value, cantidad, costo, cantidad * costo, existencia, Nothing, "")
        End If
        Calcular_Total()
        Return ""
    End Function

    ''' <summary>
    ''' Shows the lines' total in Label8 and returns it.
    ''' </summary>
    Private Function Calcular_Total() As Decimal
        Dim total As Decimal
        For i As Integer = 0 To DataGridView2.RowCount - 1
            total = total + DataGridView2.Rows(i).Cells(4).Value
        Next
        Label8.Text = total.ToString("##,##0.00")
        Return total
    End Function

    ''' <summary>
    ''' "" when the movement can be saved from the warehouse almacen (and, for a transfer, to
    ''' almacen2); otherwise why not: no lines, no warehouse, a transfer without a second warehouse,
    ''' or an exit above the stock the warehouse holds now.
    ''' </summary>
    Public Function Validar_Movimiento(almacen As String, almacen2 As String) As String
        If DataGridView2.RowCount = 0 Then
            Return "AGREGUE PRODUCTOS AL MOVIMIENTO"
        End If
        If almacen = "" Then
            Return "SELECCIONE EL ALMACEN"
        End If
        If TipoMovimiento = "N" And (almacen2 = "" Or almacen2 = almacen) Then
            Return "SELECCIONE EL ALMACEN DESTINO, DISTINTO DEL DE ORIGEN"
        End If
        If Resta_Existencia() Then
            For i As Integer = 0 To DataGridView2.RowCount - 1
                Dim clave As String = Convert.ToString(DataGridView2.Rows(i).Cells(0).Value)
                Dim existencia As Decimal = Existencia_Almacen(clave, almacen)
                If Cantidad_En_Lineas(clave) > existencia Then
                    Return "LA CANTIDAD DE " & clave & " SUPERA LA EXISTENCIA DEL ALMACEN (" & existencia.ToString("##,##0.##") & ")"
                End If
            Next
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Saves the movement (nothing when Validar_Movimiento refuses it: the result is then ""), one
    ''' VEN_GUARDADOI call per line, prints its document, lists Principal2's movements again and
    ''' returns the number it took.
    ''' </summary>
    Public Function Guardar_Movimiento(almacen As String, almacen2 As String) As String
        If Validar_Movimiento(almacen, almacen2) <> "" Then
            Return ""
        End If
        Dim total As Decimal = Calcular_Total()
        ' The station is kept in 10 characters.
        Dim estacion As String = Strings.Left(Principal2.Label22.Text, 10)
        ' The first call (EncabeDetalle 1) numbers the movement and writes its header; the others add
        ' their line to the last movement of this type of this station.
        For i As Integer = 0 To DataGridView2.RowCount - 1
            Dim linea As DataGridViewRow = DataGridView2.Rows(i)
            Principal2.objentidade.TipoInventario = TipoMovimiento
            Principal2.objentidade.EncabeDetalle = If(i = 0, 1, 0)
            Principal2.objentidade.Estacion = estacion
            Principal2.objentidade.codusua = Principal2.codusutxt.Text
            Principal2.objentidade.CodUbiGeneral = almacen
            Principal2.objentidade.CodUbiGeneral2 = If(TipoMovimiento = "N", almacen2, "")
            Principal2.objentidade.MontoTotal = total
            Principal2.objentidade.NumeroOperacion = ""
            Principal2.objentidade.CodProd = linea.Cells(0).Value
            Principal2.objentidade.DescripProd = linea.Cells(1).Value
            Principal2.objentidade.cantidad = linea.Cells(2).Value
            Principal2.objentidade.Costo = linea.Cells(3).Value
            Principal2.objentidade.TotalCosto = linea.Cells(4).Value
            Principal2.objentidade.nrolinea = i + 1
            Principal2.objentidade.Comentario = TextBox4.Text.Trim
            If linea.Cells(6).Value Is Nothing Then
                Principal2.objentidade.Esvenci = 0
                Principal2.objentidade.FechaV = Date.Today
                Principal2.objentidade.Nlote = ""
            Else
                Principal2.objentidade.Esvenci = 1
                Principal2.objentidade.FechaV = linea.Cells(6).Value
                Principal2.objentidade.Nlote = linea.Cells(7).Value
            End If
            Principal2.objentidade.precio1 = 0
            Principal2.objentidade.precio2 = 0
            Principal2.objentidade.precio3 = 0
            Principal2.objnegocio.GUARDADO_INVENTARIO(Principal2.objentidade)
        Next
        ' The number the movement took: the last one of this type of this station (VEN_LISTADOS3
        ' option 4).
        Principal2.objentidade.OpcionListado = 4
        Principal2.objentidade.dato1 = TipoMovimiento
        Principal2.objentidade.dato2 = estacion
        Principal2.objnegocio.VEN_CAPTURAS_3(Principal2.objentidade)
        Dim numero As String = Principal2.objentidade.ValorSalida
        DataGridView2.Rows.Clear()
        TextBox4.Text = ""
        Calcular_Total()
        Principal2.Imprimir_Movimiento_Inventario(TipoMovimiento, numero)
        Principal2.MostrarMovimientoInventario()
        Return numero
    End Function

    ''' <summary>
    ''' The chosen product's cost is proposed; expiry and lot are asked only for a product that has
    ''' them.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 Then
            TextBox3.Text = DataGridView1.Rows(e.RowIndex).Cells(4).Value
            DateTimePicker1.Enabled = (CInt(DataGridView1.Rows(e.RowIndex).Cells(5).Value) = 1)
            TextBox5.Enabled = DateTimePicker1.Enabled
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If DataGridView1.CurrentRow Is Nothing Then
            MsgBox("SELECCIONE UN PRODUCTO", MsgBoxStyle.Exclamation, "INVENTARIO")
            Exit Sub
        End If
        If Not IsNumeric(TextBox2.Text.Trim) Or Not IsNumeric(TextBox3.Text.Trim) Then
            MsgBox("INGRESE CANTIDAD Y COSTO VALIDOS", MsgBoxStyle.Exclamation, "INVENTARIO")
            Exit Sub
        End If
        Dim mensaje As String = Agregar_Linea(DataGridView1.CurrentRow.Index, CDec(TextBox2.Text.Trim), CDec(TextBox3.Text.Trim), DateTimePicker1.Value, TextBox5.Text)
        If mensaje <> "" Then
            MsgBox(mensaje, MsgBoxStyle.Exclamation, "INVENTARIO")
            Exit Sub
        End If
        TextBox2.Text = "1"
        TextBox5.Text = ""
        TextBox1.Focus()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If DataGridView2.CurrentRow IsNot Nothing Then
            DataGridView2.Rows.Remove(DataGridView2.CurrentRow)
            Calcular_Total()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim mensaje As String = Validar_Movimiento(Almacen(), Almacen_Destino())
        If mensaje <> "" Then
            MsgBox(mensaje, MsgBoxStyle.Exclamation, "INVENTARIO")
            Exit Sub
        End If
        Guardar_Movimiento(Almacen(), Almacen_Destino())
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The stock shown is the chosen warehouse's.
    ''' </summary>
    Private Sub ComboBox1_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ComboBox1.SelectionChangeCommitted
        Listar_Productos()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyData = Keys.Enter Then
            Listar_Productos()
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Listar_Productos()
    End Sub

    Private Sub MovimientoInventario_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
