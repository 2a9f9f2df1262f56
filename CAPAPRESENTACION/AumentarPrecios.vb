''' <summary>
''' Price adjustment: raises the sale prices (price 1, 2 and 3, menudeo and mayoreo) of the listed
''' products by the percentage typed in (VEN_REGISTROPROD option 54).
''' </summary>
Public Class AumentarPrecios

    Private Sub AumentarPrecios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Listar_Productos()
    End Sub

    ''' <summary>
    ''' Products by key, description or category with their cost and prices (VEN_LISTADOS1,
    ''' option 50).
    ''' </summary>
    Public Sub Listar_Productos()
        Principal2.objentidade.OpcionListado = 50
        Principal2.objentidade.Buscar = TextBox1.Text.Trim
        DataGridView1.DataSource = Principal2.objnegocio.VEN_LISTADO1(Principal2.objentidade)
    End Sub

    ''' <summary>
    ''' Raises each listed product by the percentage and lists them again with the new prices, in
    ''' this list and in Principal2's catalogue.
    ''' </summary>
    Public Sub Aumentar_Precios(porcentaje As Decimal)
        For i As Integer = 0 To DataGridView1.RowCount - 1
            Principal2.objentidade.OpcionRegistro = 54
            Principal2.objentidade.datop1 = DataGridView1.Rows(i).Cells(0).Value
            Principal2.objentidade.datop2 = porcentaje.ToString(Globalization.CultureInfo.InvariantCulture)
            Principal2.objnegocio.VEN_REGISTRO_PROD(Principal2.objentidade)
        Next
        Listar_Productos()
        Principal2.Mostrar_Productos()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Not IsNumeric(TextBox2.Text.Trim) Then
            MsgBox("INGRESE UN PORCENTAJE VALIDO", MsgBoxStyle.Exclamation, "AJUSTE PRECIO")
            TextBox2.Focus()
            Exit Sub
        End If
        If DataGridView1.RowCount = 0 Then
            MsgBox("NO HAY PRODUCTOS LISTADOS", MsgBoxStyle.Exclamation, "AJUSTE PRECIO")
            Exit Sub
        End If
        If MsgBox("¿AUMENTAR " & TextBox2.Text.Trim & " % LOS PRECIOS DE " & DataGridView1.RowCount & " PRODUCTO(S)?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "AJUSTE PRECIO") = MsgBoxResult.Yes Then
            Aumentar_Precios(CDec(TextBox2.Text.Trim))
            MsgBox("PRECIOS ACTUALIZADOS", MsgBoxStyle.Information, "AJUSTE PRECIO")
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

    Private Sub AumentarPrecios_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
