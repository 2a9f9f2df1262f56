''' <summary>
''' The notes of the sale in progress, opened by Principal2's Button51 "Notas". The boxes start
''' from Principal2.txtnota1 … txtnota5 (a new sale starts with the configured notes, CNota1 …
''' CNota5); Aceptar puts them back there, where the sale takes them when it is saved.
''' </summary>
Public Class NotasVenta

    Private Sub NotasVenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtnota1.Text = Principal2.txtnota1.Text
        txtnota2.Text = Principal2.txtnota2.Text
        txtnota3.Text = Principal2.txtnota3.Text
        txtnota4.Text = Principal2.txtnota4.Text
        txtnota5.Text = Principal2.txtnota5.Text
    End Sub

    Public Sub Aceptar_Notas()
        Principal2.txtnota1.Text = txtnota1.Text.Trim
        Principal2.txtnota2.Text = txtnota2.Text.Trim
        Principal2.txtnota3.Text = txtnota3.Text.Trim
        Principal2.txtnota4.Text = txtnota4.Text.Trim
        Principal2.txtnota5.Text = txtnota5.Text.Trim
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Aceptar_Notas()
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub NotasVenta_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
