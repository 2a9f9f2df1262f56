''' <summary>
''' The supervisor's password, asked by Principal2's Button10 ("Precio 1,2,3") when the user's
''' permission row does not allow the price change. Aceptar (or Enter) leaves the typed text in
''' contraseñaverificar, which Button10 checks with listing option 88; Escape or the back image
''' close it leaving "*******", which the check refuses.
''' </summary>
Public Class Contraseña

    Public Sub Aceptar_Contraseña()
        contraseñaverificar = TextBox1.Text
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Aceptar_Contraseña()
    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Contraseña_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
            Case Keys.Enter
                e.SuppressKeyPress = True
                Aceptar_Contraseña()
        End Select
    End Sub
End Class
