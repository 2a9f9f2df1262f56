''' <summary>
''' Fills the SACONF and EstadoCuentaCliente tables through adapters that use the mm connection
''' string, then refreshes the report viewer; pressing Escape or clicking PictureBox1 closes and
''' disposes the form.
''' </summary>
Public Class Reporte_EstadoCuenta
    Private Sub Reporte_EstadoCuenta_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.SACONFTableAdapter.Connection.ConnectionString = mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Me.EstadoCuentaClienteTableAdapter.Connection.ConnectionString = mm
        ' Statement rows are selected by the current text of Principal2.Label232, so that label
        ' must hold the value before this form loads.
        Me.EstadoCuentaClienteTableAdapter.Fill(Me.BD_GalronexDataSet.EstadoCuentaCliente, Principal2.Label232.Text)
        ' Refresh runs after both fills so the report shows the loaded rows.
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub Reporte_EstadoCuenta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case (e.KeyData)
            Case Keys.Escape
                Me.Close()
                Dispose()
        End Select
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
        Dispose()
    End Sub
End Class
