''' <summary>
''' The products of the till's warehouse (Principal2.TxtCodubicacion) to pick one for the sale,
''' opened by Principal2.Buscar_Producto_Barra_VENTA when the typed text is not exactly one product.
''' OpcionListadoProductoVenta 0 starts the list with that text; any other value with every product.
''' </summary>
Public Class ListadoProductoVenta

    Private Sub ListadoProductoVenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If OpcionListadoProductoVenta = 0 Then
            TextBox1.Text = Principal2.TxtCodigoBarra.Text.Trim
        Else
            TextBox1.Text = ""
        End If
        Listar_Productos()
    End Sub

    ''' <summary>
    ''' VEN_LISTADOS3 option 71: products whose code, barcode, description or category holds the
    ''' text, with the ListadoProductoV columns; CLAVE, DESCRIPCION, CATEGORIA, UNIDAD, Precio1 and
    ''' EXISTEN are shown.
    ''' </summary>
    Public Sub Listar_Productos()
        Principal2.objentidade.OpcionListado = 71
        Principal2.objentidade.dato1 = TextBox1.Text.Trim
        Principal2.objentidade.dato2 = Principal2.TxtCodubicacion.Text.Trim
        DataGridView1.DataSource = Principal2.objnegocio.VEN_LISTADO_3(Principal2.objentidade)
        For i As Integer = 0 To DataGridView1.ColumnCount - 1
            DataGridView1.Columns(i).Visible = (i <= 3 Or DataGridView1.Columns(i).Name = "Precio1" Or DataGridView1.Columns(i).Name = "EXISTEN")
        Next
    End Sub

    ''' <summary>
    ''' Adds the product of the row to the sale and closes.
    ''' </summary>
    Public Sub Seleccionar_Producto(fila As Integer)
        If fila < 0 Or fila >= DataGridView1.RowCount Then
            Exit Sub
        End If
        Principal2.Agregar_Producto_Venta(DataGridView1.Rows(fila).Cells(0).Value)
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyData = Keys.Enter Then
            Listar_Productos()
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Listar_Productos()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Seleccionar_Producto(e.RowIndex)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DataGridView1.CurrentRow Is Nothing Then
            MsgBox("SELECCIONE UN PRODUCTO", MsgBoxStyle.Exclamation, "VENTA")
        Else
            Seleccionar_Producto(DataGridView1.CurrentRow.Index)
        End If
    End Sub

    Private Sub ListadoProductoVenta_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
