''' <summary>
''' The five ticket notes. Principal2.Button42 fills txtnota1 … txtnota5 from CNota1 … CNota5
''' before opening it; Guardar saves them (VEN_REGISTROS option 56) and copies them back to
''' CNota1 … CNota5.
''' </summary>
Public Class NotasConfig

    ''' <summary>
    ''' The trimmed notes go into dato1 … dato5 of the shared entity under option 56, and are then
    ''' copied to CNota1 … CNota5, from which Nueva_Venta fills each new ticket, so the next sale
    ''' uses them at once.
    ''' </summary>
    Public Sub Guardar_Notas()
        Principal2.objentidade.OpcionRegistro = 56
        Principal2.objentidade.dato1 = txtnota1.Text.Trim
        Principal2.objentidade.dato2 = txtnota2.Text.Trim
        Principal2.objentidade.dato3 = txtnota3.Text.Trim
        Principal2.objentidade.dato4 = txtnota4.Text.Trim
        Principal2.objentidade.dato5 = txtnota5.Text.Trim
        Principal2.objnegocio.VEN_REGISTROS(Principal2.objentidade)
        Principal2.CNota1.Text = txtnota1.Text.Trim
        Principal2.CNota2.Text = txtnota2.Text.Trim
        Principal2.CNota3.Text = txtnota3.Text.Trim
        Principal2.CNota4.Text = txtnota4.Text.Trim
        Principal2.CNota5.Text = txtnota5.Text.Trim
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Escape and PictureBox1 close without saving; only this button saves.
        Guardar_Notas()
        MsgBox("NOTAS GUARDADAS", MsgBoxStyle.Information, "NOTAS")
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub NotasConfig_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
