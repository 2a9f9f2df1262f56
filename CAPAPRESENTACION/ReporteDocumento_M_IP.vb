' Loads one inventory document's header and detail rows, plus the unfiltered SACONF rows, into the
' dataset and shows them in the report viewer. Escape or the picture box closes the form.
Imports System.Data.SqlClient
Imports CAPA_NEGOCIO
Imports CAPA_ENTIDAD
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Public Class ReporteDocumento_M_IP
    Private Sub ReporteDocumento_M_IP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter gets the Datos.mm connection before it fills. The detail and header queries
        ' filter on Datos.TipodeOperacionReporte and Datos.NumeroDocumentoInventario, so those
        ' must be set before this form loads.
        Me.DetalleInventarioPTableAdapter.Connection.ConnectionString = Datos.mm
        Me.DetalleInventarioPTableAdapter.Fill(Me.BD_GalronexDataSet.DetalleInventarioP, Datos.TipodeOperacionReporte, Datos.NumeroDocumentoInventario)
        Me.SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Me.EncabesadoInventarioPTableAdapter.Connection.ConnectionString = Datos.mm
        Me.EncabesadoInventarioPTableAdapter.Fill(Me.BD_GalronexDataSet.EncabesadoInventarioP, Datos.TipodeOperacionReporte, Datos.NumeroDocumentoInventario)
        ' Refresh comes after all three fills so the report renders the loaded rows.
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub ReporteDocumento_M_IP_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select
    End Sub
    ''' <summary>
    ''' Gives the same exit as the Escape key.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
