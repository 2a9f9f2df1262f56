Imports System.Data.Odbc
Public Class ReporteClientes

    Private Sub ReporteClientes_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Each adapter's connection string is replaced with Datos.mm before its Fill, so the query
        ' runs against that connection rather than the designer's.
        Me.SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Me.CLIENTE1TableAdapter.Connection.ConnectionString = Datos.mm
        ' Only clients matching the text in Principal2's search box are loaded.
        Me.CLIENTE1TableAdapter.Fill(Me.BD_GalronexDataSet.CLIENTE1, Principal2.txtbuscarcliente.Text)
        ' The same search text goes into the report's "Filtro" parameter, so the report shows the
        ' filter that was applied.
        Dim parametro As New Microsoft.Reporting.WinForms.ReportParameter("Filtro", Principal2.txtbuscarcliente.Text)
        Me.ReportViewer1.LocalReport.SetParameters(parametro)
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub ReporteClientes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyData
            ' Escape closes the form the same way as clicking PictureBox1.
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select
    End Sub
End Class
