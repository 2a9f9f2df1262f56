''' <summary>
''' The payment of the sale, opened by Principal2's Button27 "COBRAR": the total (Principal2.Label82),
''' the cash received, the card, and the credit when the customer has credit left
''' (Principal2.Credito_Disponible); the change follows what is typed. Cobrar
''' (Principal2.Cobrar_Venta) refuses a short payment and otherwise saves, prints and closes.
''' It closes with Close alone: under Mono a dialog disposed inside ShowDialog leaves the form
''' that opened it disabled. Load runs again at each ShowDialog.
''' </summary>
Public Class CobrarVenta

    Private Sub CobrarVenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim total As Decimal = CDec(Principal2.Label82.Text)
        Dim disponible As Decimal = Principal2.Credito_Disponible()
        lblTotal.Text = total.ToString("##,##0.00")
        txtefectivo.Text = total.ToString("0.00")
        txttarjeta.Text = "0"
        txtcredito.Text = "0"
        txtcredito.Enabled = disponible > 0
        lblDisponible.Text = "Disponible : " & disponible.ToString("##,##0.00")
        Calcular_Cambio()
        Me.ActiveControl = txtefectivo
        txtefectivo.SelectAll()
    End Sub

    Private Function Monto(ByVal caja As TextBox) As Decimal
        If IsNumeric(caja.Text) Then
            Return CDec(caja.Text)
        End If
        Return 0
    End Function

    Private Sub Calcular_Cambio()
        Dim cambio As Decimal = Monto(txtefectivo) + Monto(txttarjeta) + Monto(txtcredito) - CDec(Principal2.Label82.Text)
        If cambio < 0 Then
            cambio = 0
        End If
        lblCambio.Text = cambio.ToString("##,##0.00")
    End Sub

    Private Sub txtefectivo_TextChanged(sender As Object, e As EventArgs) Handles txtefectivo.TextChanged, txttarjeta.TextChanged, txtcredito.TextChanged
        Calcular_Cambio()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim mensaje As String = Principal2.Cobrar_Venta(Monto(txtefectivo), Monto(txttarjeta), Monto(txtcredito))
        If mensaje <> "" Then
            MsgBox(mensaje, MsgBoxStyle.Exclamation, "COBRAR")
            txtefectivo.Focus()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub CobrarVenta_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub
End Class
