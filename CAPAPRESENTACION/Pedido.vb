''' <summary>
''' Purchase order to a supplier: the supplier (PROVEEDOR, VEN_LISTADOS option 162), the lines
''' (product, quantity and cost; products from ListadoProductoPTableAdapter), saved with
''' GUARDADO_PEDIDO (VEN_GUARDADOP, TipoCom "P", one call per line) and printed with
''' ReporteDocumento_M_IP.
''' </summary>
Public Class Pedido

    Private Sub Pedido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Listar_Proveedores()
        Listar_Productos()
    End Sub

    Public Sub Listar_Proveedores()
        Principal2.objentidade.OpcionListado = 162
        Principal2.objentidade.Buscar = ""
        ComboBox1.DataSource = Principal2.objnegocio.VEN_LISTADO(Principal2.objentidade)
        ComboBox1.DisplayMember = "DESCRIPCION"
        ComboBox1.ValueMember = "CODIGO"
    End Sub

    Public Sub Listar_Productos()
        ListadoProductoPTableAdapter.Connection.ConnectionString = Datos.mm
        DataGridView1.DataSource = ListadoProductoPTableAdapter.GetData(TextBox1.Text.Trim)
        ' CLAVE, DESCRIPCION, CATEGORIA, UNIDAD, EXISTEN and CostAct are shown.
        For i As Integer = 5 To DataGridView1.ColumnCount - 1
            DataGridView1.Columns(i).Visible = False
            DataGridView1.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        Next
        DataGridView1.Columns(7).Visible = True
        DataGridView1.Columns(7).AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
        DataGridView1.Columns(7).HeaderText = "COSTO"
    End Sub

    ''' <summary>
    ''' Adds the product of the given row of the product list as an order line.
    ''' </summary>
    Public Sub Agregar_Linea(fila As Integer, cantidad As Decimal, costo As Decimal)
        DataGridView2.Rows.Add(DataGridView1.Rows(fila).Cells(0).Value, DataGridView1.Rows(fila).Cells(1).Value, cantidad, costo, cantidad * costo)
        Calcular_Total()
    End Sub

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
    ''' Saves the order to the given supplier, one VEN_GUARDADOP call per line, and leaves its
    ''' number in Datos.NumeroDocumentoInventario (type "P" in Datos.TipodeOperacionReporte) for
    ''' ReporteDocumento_M_IP. An order without lines is not saved: the result is then "".
    ''' </summary>
    Public Function Guardar_Pedido(proveedor As String) As String
        If DataGridView2.RowCount = 0 Then
            Return ""
        End If
        Dim total As Decimal = Calcular_Total()
        ' The first call (EncabeDetalle 1) numbers the order and writes its header; the others add
        ' their line to the last order of this station.
        For i As Integer = 0 To DataGridView2.RowCount - 1
            Principal2.objentidade.TipoInventario = "P"
            Principal2.objentidade.EncabeDetalle = If(i = 0, 1, 0)
            Principal2.objentidade.Estacion = Principal2.Label22.Text
            Principal2.objentidade.codusua = Principal2.codusutxt.Text
            Principal2.objentidade.CodUbiGeneral = Principal2.TxtCodubicacion.Text
            Principal2.objentidade.CodUbiGeneral2 = proveedor
            Principal2.objentidade.MontoTotal = total
            Principal2.objentidade.NumeroOperacion = ""
            Principal2.objentidade.CodProd = DataGridView2.Rows(i).Cells(0).Value
            Principal2.objentidade.DescripProd = DataGridView2.Rows(i).Cells(1).Value
            Principal2.objentidade.cantidad = DataGridView2.Rows(i).Cells(2).Value
            Principal2.objentidade.Costo = DataGridView2.Rows(i).Cells(3).Value
            Principal2.objentidade.TotalCosto = DataGridView2.Rows(i).Cells(4).Value
            Principal2.objentidade.nrolinea = i + 1
            Principal2.objentidade.Comentario = TextBox4.Text.Trim
            Principal2.objentidade.Esvenci = 0
            Principal2.objentidade.Nlote = ""
            Principal2.objentidade.FechaV = Date.Now
            Principal2.objnegocio.GUARDADO_PEDIDO(Principal2.objentidade)
        Next
        ' The number the order took: the last order of this station (VEN_LISTADOS3 option 6). The
        ' station is stored in 10 characters.
        Principal2.objentidade.OpcionListado = 6
        Principal2.objentidade.dato1 = "P"
        Principal2.objentidade.dato2 = Strings.Left(Principal2.Label22.Text, 10)
        Principal2.objnegocio.VEN_CAPTURAS_3(Principal2.objentidade)
        Dim numero As String = Principal2.objentidade.ValorSalida
        Datos.TipodeOperacionReporte = "P"
        Datos.NumeroDocumentoInventario = numero
        DataGridView2.Rows.Clear()
        TextBox4.Text = ""
        Calcular_Total()
        Return numero
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If DataGridView1.CurrentRow Is Nothing Then
            MsgBox("SELECCIONE UN PRODUCTO", MsgBoxStyle.Exclamation, "PEDIDO")
            Exit Sub
        End If
        If Not IsNumeric(TextBox2.Text.Trim) Or Not IsNumeric(TextBox3.Text.Trim) Then
            MsgBox("INGRESE CANTIDAD Y COSTO VALIDOS", MsgBoxStyle.Exclamation, "PEDIDO")
            Exit Sub
        End If
        Agregar_Linea(DataGridView1.CurrentRow.Index, CDec(TextBox2.Text.Trim), CDec(TextBox3.Text.Trim))
        TextBox2.Text = "1"
        TextBox1.Focus()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If DataGridView2.CurrentRow IsNot Nothing Then
            DataGridView2.Rows.Remove(DataGridView2.CurrentRow)
            Calcular_Total()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox("SELECCIONE UN PROVEEDOR", MsgBoxStyle.Exclamation, "PEDIDO")
            Exit Sub
        End If
        If Guardar_Pedido(ComboBox1.SelectedValue) = "" Then
            MsgBox("AGREGUE PRODUCTOS AL PEDIDO", MsgBoxStyle.Exclamation, "PEDIDO")
            Exit Sub
        End If
        ReporteDocumento_M_IP.ShowDialog()
    End Sub

    ''' <summary>
    ''' The chosen product's cost is proposed for the line.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 Then
            TextBox3.Text = DataGridView1.Rows(e.RowIndex).Cells(7).Value
        End If
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyData = Keys.Enter Then
            Listar_Productos()
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Listar_Productos()
    End Sub

    Private Sub Pedido_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
