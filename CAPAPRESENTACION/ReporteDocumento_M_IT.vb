''' <summary>
''' Shows an inventory document report. On load, it points three table adapters at the connection
''' string in mm and fills the detail, SACONF and header tables. Detail and header are filtered by
''' TipodeOperacionReporte and NumeroDocumentoInventario. Then it refreshes the viewer.
''' </summary>
Public Class ReporteDocumento_M_IT 
    Private Sub ReporteDocumento_M_IT_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each adapter's connection string is replaced before its Fill, so every query runs
        ' against mm.
        Me.DetalleInventarioTableAdapter.Connection.ConnectionString = mm
        Me.DetalleInventarioTableAdapter.Fill(Me.BD_GalronexDataSet.DetalleInventario, TipodeOperacionReporte, NumeroDocumentoInventario)
        Me.SACONFTableAdapter.Connection.ConnectionString = mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Me.EncabesadoInventarioTableAdapter.Connection.ConnectionString = mm
        Me.EncabesadoInventarioTableAdapter.Fill(Me.BD_GalronexDataSet.EncabesadoInventario, TipodeOperacionReporte, NumeroDocumentoInventario)
        ' Refreshing after all three fills lets the report render with every table loaded.
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReporteDocumento_M_IT_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Only Escape is handled; other keys are ignored.
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select
    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        ' The picture box closes the form the same way Escape does.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
