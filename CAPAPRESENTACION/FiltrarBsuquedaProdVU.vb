''' <summary>
''' Picks the product that filters the "Utilidad Productos" tab: its key goes into
''' Principal2.TextBox9 (whose TextChanged reloads Producto_Periodo) and Label8 shows the filter.
''' </summary>
Public Class FiltrarBsuquedaProdVU

    Private Sub FiltrarBsuquedaProdVU_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Listar_Productos()
    End Sub

    ''' <summary>
    ''' Products by key, description or category (VEN_LISTADOS1, option 50).
    ''' </summary>
    Public Sub Listar_Productos()
        Principal2.objentidade.OpcionListado = 50
        Principal2.objentidade.Buscar = TextBox1.Text.Trim
        DataGridView1.DataSource = Principal2.objnegocio.VEN_LISTADO1(Principal2.objentidade)
        ' CLAVE, DESCRIPCION and CATEGORIA are shown.
        For i As Integer = 3 To DataGridView1.ColumnCount - 1
            DataGridView1.Columns(i).Visible = False
            DataGridView1.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        Next
    End Sub

    ''' <summary>
    ''' Filters the profit listing by the row's product and shows "Filtro : description".
    ''' </summary>
    Public Sub Seleccionar_Producto(fila As Integer)
        If fila < 0 Or fila >= DataGridView1.RowCount Then
            Exit Sub
        End If
        ' TextBox9.TextChanged runs Producto_Periodo, which hides Label8, so the caption is shown
        ' afterwards.
        Principal2.TextBox9.Text = DataGridView1.Rows(fila).Cells(0).Value
        Principal2.Label8.Text = "Filtro : " & DataGridView1.Rows(fila).Cells(1).Value & "    "
        Principal2.Label8.Visible = True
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
            MsgBox("SELECCIONE UN PRODUCTO", MsgBoxStyle.Exclamation, "FILTRO")
        Else
            Seleccionar_Producto(DataGridView1.CurrentRow.Index)
        End If
    End Sub

    Private Sub FiltrarBsuquedaProdVU_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
