''' <summary>
''' The saved sale documents to pick one from (VEN_LISTADOS3 option 121, the Reemprimir_Ventas
''' columns), whose number or customer hold the text. OpcionDocumento 0 (Principal2.Button31 "Re
''' Imprimir"): tickets, returns and quotes, the chosen one printed again; 1 (Principal2.Button57
''' "Ticket Espera" with an empty sale): the held tickets, the chosen one back on the sale.
''' It closes with Close alone: under Mono a dialog disposed inside ShowDialog leaves the form
''' that opened it disabled. Load runs again at each ShowDialog.
''' </summary>
Public Class ListadoDocumentoVenta

    Public OpcionDocumento As Integer

    Private Sub ListadoDocumentoVenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If OpcionDocumento = 1 Then
            Label1.Text = "Tickets en Espera"
            Button1.Text = "Recuperar"
        Else
            Label1.Text = "Re Imprimir Documentos"
            Button1.Text = "Imprimir"
        End If
        Me.Text = Label1.Text
        Listar_Documentos()
    End Sub

    Public Sub Listar_Documentos()
        Principal2.objentidade.OpcionListado = 121
        If OpcionDocumento = 1 Then
            Principal2.objentidade.dato1 = "E"
        Else
            Principal2.objentidade.dato1 = "ABF"
        End If
        Principal2.objentidade.dato2 = TextBox1.Text.Trim
        DataGridView1.DataSource = Principal2.objnegocio.VEN_LISTADO_3(Principal2.objentidade)
        DataGridView1.Columns("TipoFac").Visible = False
        DataGridView1.Columns("TOTAL").DefaultCellStyle.Format = "##,##0.00"
        DataGridView1.Columns("TOTAL").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub

    ''' <summary>
    ''' Does with the document of the grid row what OpcionDocumento says, and closes.
    ''' </summary>
    Public Sub Seleccionar_Documento(fila As Integer)
        If fila < 0 Or fila >= DataGridView1.RowCount Then
            Exit Sub
        End If
        Dim tipo As String = Convert.ToString(DataGridView1.Rows(fila).Cells("TipoFac").Value)
        Dim numero As String = Convert.ToString(DataGridView1.Rows(fila).Cells("DOCUMENTO").Value)
        If OpcionDocumento = 1 Then
            Dim mensaje As String = Principal2.Recuperar_Espera(numero)
            If mensaje <> "" Then
                MsgBox(mensaje, MsgBoxStyle.Exclamation, "TICKET ESPERA")
                Exit Sub
            End If
        Else
            Principal2.Reimprimir_Documento(tipo, numero)
        End If
        Me.Close()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyData = Keys.Enter Then
            e.SuppressKeyPress = True
            Listar_Documentos()
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Listar_Documentos()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Seleccionar_Documento(e.RowIndex)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DataGridView1.CurrentRow Is Nothing Then
            MsgBox("SELECCIONE UN DOCUMENTO", MsgBoxStyle.Exclamation, Label1.Text.ToUpper)
        Else
            Seleccionar_Documento(DataGridView1.CurrentRow.Index)
        End If
    End Sub

    Private Sub ListadoDocumentoVenta_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub
End Class
