''' <summary>
''' Product picker of the Kardex tab (the products of the till's warehouse, TxtCodubicacion):
''' the chosen key goes into Principal2.TextBox28 and the Kardex reloads.
''' </summary>
Public Class ListadoProductoVentaI

    Private Sub ListadoProductoVentaI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Listar_Productos()
    End Sub

    ''' <summary>
    ''' Searches by key, description or category (the first 100, as the TableAdapter gives them).
    ''' </summary>
    Public Sub Listar_Productos()
        ListadoProductoITableAdapter.Connection.ConnectionString = Datos.mm
        DataGridView1.DataSource = ListadoProductoITableAdapter.GetData(TextBox1.Text.Trim, CInt(Principal2.TxtCodubicacion.Text))
        ' CLAVE, DESCRIPCION, CATEGORIA, UNIDAD and EXISTEN are shown; the rest stay hidden.
        For i As Integer = 5 To DataGridView1.ColumnCount - 1
            DataGridView1.Columns(i).Visible = False
            DataGridView1.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        Next
    End Sub

    ''' <summary>
    ''' Puts the row's key in the Kardex filter and loads the Kardex.
    ''' </summary>
    Public Sub Seleccionar_Producto(fila As Integer)
        If fila < 0 Or fila >= DataGridView1.RowCount Then
            Exit Sub
        End If
        Principal2.TextBox28.Text = DataGridView1.Rows(fila).Cells(0).Value
        Principal2.MostrarKardexProducto()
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
            MsgBox("SELECCIONE UN PRODUCTO", MsgBoxStyle.Exclamation, "KARDEX")
        Else
            Seleccionar_Producto(DataGridView1.CurrentRow.Index)
        End If
    End Sub

    Private Sub ListadoProductoVentaI_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
