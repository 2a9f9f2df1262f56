''' <summary>
''' The sellers to pick the sale's one from (Principal2.Button62), with the Listado_Vendedor_V
''' columns CODIGO, DESCRIPCION, NIVEL and Clase. The chosen seller goes to Principal2.Label171
''' (code) and Label173 (name).
''' </summary>
Public Class ListadoVendedorVenta

    ''' <summary>
    ''' Load fills the grid at once with whatever text the search box holds.
    ''' </summary>
    Private Sub ListadoVendedorVenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Listar_Vendedores()
    End Sub

    ''' <summary>
    ''' VEN_LISTADOS option 31: the sellers whose code or name hold the text.
    ''' </summary>
    Public Sub Listar_Vendedores()
        ' The option and search text go into Principal2's objentidade, which other listings also
        ' fill, so both are set before every call.
        Principal2.objentidade.OpcionListado = 31
        Principal2.objentidade.Buscar = TextBox1.Text.Trim
        DataGridView1.DataSource = Principal2.objnegocio.VEN_LISTADO(Principal2.objentidade)
        ' Every column stays visible and shares the grid's width.
        For i As Integer = 0 To DataGridView1.ColumnCount - 1
            DataGridView1.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Next
    End Sub

    Public Sub Seleccionar_Vendedor(fila As Integer)
        ' A header double click gives row -1, which this check ignores.
        If fila < 0 Or fila >= DataGridView1.RowCount Then
            Exit Sub
        End If
        ' Cells are read by column name, so the listing must keep CODIGO and DESCRIPCION;
        ' Convert.ToString turns DBNull into an empty string.
        Principal2.Label171.Text = Convert.ToString(DataGridView1.Rows(fila).Cells("CODIGO").Value)
        Principal2.Label173.Text = Convert.ToString(DataGridView1.Rows(fila).Cells("DESCRIPCION").Value)
        Me.Close()
        ' Once disposed, the next use of the default instance builds a new form, so Load lists
        ' again.
        Me.Dispose()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyData = Keys.Enter Then
            Listar_Vendedores()
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Listar_Vendedores()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Seleccionar_Vendedor(e.RowIndex)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DataGridView1.CurrentRow Is Nothing Then
            ' An empty grid has no current row.
            MsgBox("SELECCIONE UN VENDEDOR", MsgBoxStyle.Exclamation, "VENDEDORES")
        Else
            Seleccionar_Vendedor(DataGridView1.CurrentRow.Index)
        End If
    End Sub

    Private Sub ListadoVendedorVenta_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                ' Escape closes without touching Label171 or Label173.
                Me.Close()
                Me.Dispose()
        End Select
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
