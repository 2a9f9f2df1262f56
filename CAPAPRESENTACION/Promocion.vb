''' <summary>
''' A product's promotional price (VEN_REGISTROPROD option 55), which the till uses when the
''' product is sold (sale grid column PrecioPro); price 0 removes the promotion.
''' </summary>
Public Class Promocion

    Private Sub Promocion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Listar_Productos()
    End Sub

    Public Sub Listar_Productos()
        ' The connection string is set from Datos.mm before every query, and the trimmed text of
        ' TextBox1 is passed to GetData as the filter for the listed products.
        ListadoProductoPromTableAdapter.Connection.ConnectionString = Datos.mm
        DataGridView1.DataSource = ListadoProductoPromTableAdapter.GetData(TextBox1.Text.Trim)
        ' CLAVE, DESCRIPCION, CATEGORIA, UNIDAD, EXISTEN and Precio1 are shown.
        DataGridView1.Columns(5).Visible = False
        DataGridView1.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        DataGridView1.Columns(6).Visible = False
        DataGridView1.Columns(6).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        DataGridView1.Columns(8).Visible = False
        DataGridView1.Columns(8).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    End Sub

    ''' <summary>
    ''' Saves the promotional price of the row's product.
    ''' </summary>
    Public Sub Guardar_Promocion(fila As Integer, precio As Decimal)
        Principal2.objentidade.OpcionRegistro = 55
        ' Cell 0 of the row, the CLAVE column, identifies the product for the save.
        Principal2.objentidade.datop1 = DataGridView1.Rows(fila).Cells(0).Value
        ' The invariant culture keeps a dot as the decimal separator whatever the machine's
        ' culture, e.g. 12.5 is sent as "12.5", never "12,5".
        Principal2.objentidade.datop2 = precio.ToString(Globalization.CultureInfo.InvariantCulture)
        Principal2.objnegocio.VEN_REGISTRO_PROD(Principal2.objentidade)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DataGridView1.CurrentRow Is Nothing Then
            MsgBox("SELECCIONE UN PRODUCTO", MsgBoxStyle.Exclamation, "PROMOCION")
            Exit Sub
        End If
        ' Empty or non-numeric text stops here before CDec could throw. Both IsNumeric and CDec
        ' read the text with the current culture.
        If Not IsNumeric(TextBox2.Text.Trim) Then
            MsgBox("INGRESE UN PRECIO VALIDO", MsgBoxStyle.Exclamation, "PROMOCION")
            TextBox2.Focus()
            Exit Sub
        End If
        ' The grid's current row is passed by index, and Guardar_Promocion reads that row's key
        ' from cell 0.
        Guardar_Promocion(DataGridView1.CurrentRow.Index, CDec(TextBox2.Text.Trim))
        MsgBox("PROMOCION GUARDADA", MsgBoxStyle.Information, "PROMOCION")
        TextBox2.Text = ""
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        ' Enter reruns the search with the current filter text, the same as clicking PictureBox2.
        If e.KeyData = Keys.Enter Then
            Listar_Productos()
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Listar_Productos()
    End Sub

    ''' <summary>
    ''' Escape closes and disposes the form, as PictureBox1 does.
    ''' </summary>
    Private Sub Promocion_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
