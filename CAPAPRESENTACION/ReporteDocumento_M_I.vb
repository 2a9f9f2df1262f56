' Shows an inventory document report: on load it points three table adapters at the connection
' string mm, fills the detail, SACONF and header tables, then renders the viewer. Pressing Escape
' or clicking the picture box closes the form.
Imports CAPA_PRESENTACION.Datos
Public Class ReporteDocumento_M_I
    Private Sub ReporteDocumento_M_I_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DetalleInventarioTableAdapter.Connection.ConnectionString = mm
        ' The detail and header rows are both filtered by TipodeOperacionReporte and
        ' NumeroDocumentoInventario, so these must hold the chosen document before the form loads.
        Me.DetalleInventarioTableAdapter.Fill(Me.BD_GalronexDataSet.DetalleInventario, TipodeOperacionReporte, NumeroDocumentoInventario)
        Me.SACONFTableAdapter.Connection.ConnectionString = mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Me.EncabesadoInventarioTableAdapter.Connection.ConnectionString = mm
        Me.EncabesadoInventarioTableAdapter.Fill(Me.BD_GalronexDataSet.EncabesadoInventario, TipodeOperacionReporte, NumeroDocumentoInventario)
        ' Refresh runs last so the report is drawn from the filled tables.
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub ReporteDocumento_M_I_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select
    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
