''' <summary>
''' A customer's payment on account, opened by Principal2's Button58 "Abonos": the customers
''' with a balance (VEN_LISTADOS option 120) whose name or RFC hold the text, the amount, and
''' Guardar (Principal2.Guardar_Abono: not above the balance).
''' It closes with Close alone: under Mono a dialog disposed inside ShowDialog leaves the form
''' that opened it disabled. Load runs again at each ShowDialog.
''' </summary>
Public Class AbonoCliente

    Private Sub AbonoCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Listar_Clientes()
    End Sub

    Public Sub Listar_Clientes()
        Principal2.objentidade.OpcionListado = 120
        Principal2.objentidade.Buscar = TextBox1.Text.Trim
        DataGridView1.DataSource = Principal2.objnegocio.VEN_LISTADO(Principal2.objentidade)
        DataGridView1.Columns("SALDO").DefaultCellStyle.Format = "##,##0.00"
        DataGridView1.Columns("SALDO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DataGridView1.CurrentRow Is Nothing Then
            MsgBox("SELECCIONE UN CLIENTE", MsgBoxStyle.Exclamation, "ABONOS")
            Exit Sub
        End If
        Dim fila As DataGridViewRow = DataGridView1.CurrentRow
        Dim mensaje As String = Principal2.Guardar_Abono(Convert.ToString(fila.Cells("CODIGO").Value), Convert.ToString(fila.Cells("CLIENTE").Value), txtmonto.Text)
        If mensaje <> "" Then
            MsgBox(mensaje, MsgBoxStyle.Exclamation, "ABONOS")
        Else
            MsgBox("ABONO GUARDADO", MsgBoxStyle.Information, "ABONOS")
            txtmonto.Text = ""
            Listar_Clientes()
        End If
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyData = Keys.Enter Then
            e.SuppressKeyPress = True
            Listar_Clientes()
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Listar_Clientes()
    End Sub

    Private Sub AbonoCliente_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub
End Class
