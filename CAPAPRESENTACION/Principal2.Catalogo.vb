Partial Public Class Principal2

    ''' <summary>
    ''' Inventario > Catalogo: the products whose key, barcode or description contain
    ''' txtbuscarProducto (VEN_LISTADOS3 option 170), or only those of the filter kept in
    ''' txttipofiltro / txtnombrefiltro (171 department, 172 category, 173 supplier, by name).
    ''' Columns (ReporteProductos and ReporteProductosCodBarra read 0, 1, 3-7, 10, 16-18): 0 CLAVE,
    ''' 1 DESCRIPCION, 2 REFERENCIA, 3 CATEGORIA, 4 DEPARTAMENTO, 5 UNIDAD, 6 COSTO, 7 PRECIO1,
    ''' 8 PRECIO2, 9 PRECIO3, 10 EXISTENCIA, 11 MINIMO, 12 MAXIMO, 13 IMPUESTO, 14 PROVEEDOR,
    ''' 15 ACTIVO, 16 COSTO INVENTARIO, 17 PRECIO INVENTARIO, 18 UTILIDAD; the grid shows the
    ''' columns the reports read. Totals: Label35 = sum of 17, Label37 = sum of 16, Label39 = rows.
    ''' Without a filter Label72 is hidden.
    ''' </summary>
    Public Sub Mostrar_Productos()
        Dim tipo As Integer = Val(txttipofiltro.Text)
        If tipo = 0 Then
            Label72.Visible = False
        End If
        objentidade.OpcionListado = 170 + tipo
        objentidade.dato1 = txtbuscarProducto.Text.Trim
        objentidade.dato2 = txtnombrefiltro.Text
        DataGridView3.DataSource = objnegocio.VEN_LISTADO_3(objentidade)
        For Each i As Integer In New Integer() {2, 8, 9, 11, 12, 13, 14, 15}
            DataGridView3.Columns(i).Visible = False
            DataGridView3.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        Next
        For Each i As Integer In New Integer() {6, 7, 10, 16, 17, 18}
            DataGridView3.Columns(i).DefaultCellStyle.Format = "##,##0.00"
            DataGridView3.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView3.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        DataGridView3.Columns(1).FillWeight = 250
        Dim costo, precio As Double
        For i As Integer = 0 To DataGridView3.RowCount - 1
            costo = costo + DataGridView3.Rows(i).Cells(16).Value
            precio = precio + DataGridView3.Rows(i).Cells(17).Value
        Next
        Label35.Text = precio.ToString("##,##0.00")
        Label37.Text = costo.ToString("##,##0.00")
        Label39.Text = DataGridView3.RowCount
    End Sub

    ''' <summary>
    ''' Filters the catalogue by a department (tipo 1), category (2) or supplier (3) name, and shows
    ''' the filter in Label72 ("Filtro : CATEGORIA = name"), which the reports take as their caption.
    ''' </summary>
    Public Sub Filtrar_Productos(ByVal tipo As Integer, ByVal nombre As String)
        txttipofiltro.Text = tipo
        txtnombrefiltro.Text = nombre
        Mostrar_Productos()
        Label72.Text = "Filtro : " & Choose(tipo, "DEPARTAMENTO", "CATEGORIA", "PROVEEDOR") & " = " & nombre & "    "
        Label72.Visible = True
    End Sub

    ''' <summary>
    ''' Clears the catalogue filter and lists again by txtbuscarProducto only.
    ''' </summary>
    Public Sub Quitar_Filtro_Productos()
        txttipofiltro.Text = "0"
        txtnombrefiltro.Text = "0"
        Mostrar_Productos()
    End Sub

    ''' <summary>
    ''' Opens MtnCatalogo on one of its lists (0 departments, 1 categories, 2 suppliers,
    ''' 3 warehouses) and then lists the catalogue again, since a renamed entry changes it.
    ''' </summary>
    Private Sub Abrir_Catalogo(ByVal lista As Integer)
        MtnCatalogo.Mantener(lista)
        MtnCatalogo.ShowDialog()
        Mostrar_Productos()
    End Sub

    ''' <summary>
    ''' Inventario > Catalogo: selects TabPage10, moves the white indicator under "Catálogo" and
    ''' lists it.
    ''' </summary>
    Public Sub Invetarion_Opcion_1()
        Seleccionar_Pagina_Inventario(0)
        Mostrar_Productos()
    End Sub

    Private Sub Label30_Click(sender As System.Object, e As System.EventArgs) Handles Label30.Click
        Invetarion_Opcion_1()
    End Sub

    Private Sub Panel30_Click(sender As System.Object, e As System.EventArgs) Handles Panel30.Click
        Invetarion_Opcion_1()
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        MtnProducto.Nuevo_Producto()
        MtnProducto.ShowDialog()
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        If DataGridView3.CurrentRow Is Nothing Then
            MsgBox("SELECCIONE UN PRODUCTO", MsgBoxStyle.Exclamation, "PRODUCTOS")
            Exit Sub
        End If
        MtnProducto.Cargar_Producto(Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
        MtnProducto.ShowDialog()
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Abrir_Catalogo(0)
    End Sub

    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        Abrir_Catalogo(1)
    End Sub

    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        Abrir_Catalogo(2)
    End Sub

    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click
        Abrir_Catalogo(3)
    End Sub

    Private Sub PictureBox18_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox18.Click
        MtnCatalogo.Filtrar(2)
        MtnCatalogo.ShowDialog()
    End Sub

    Private Sub Label72_Click(sender As System.Object, e As System.EventArgs) Handles Label72.Click
        Quitar_Filtro_Productos()
    End Sub

    Private Sub TableLayoutPanel4_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel4.Paint

    End Sub

    Private Sub TabPage2_Click(sender As System.Object, e As System.EventArgs) Handles TabPage2.Click

    End Sub
End Class
