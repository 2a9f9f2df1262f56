' Previews or prints a quotation report for the document in Datos.numerodedocumento, using three
' dataset tables filled through the connection string in Datos.mm. reporte_Boleta is the entry
' point: with 1 it builds a separate LocalReport and hands it to Impresor to print, otherwise it
' binds the viewer and opens this form modally. A left drag on the form or Label1 moves the
' window, and Escape or PictureBox1 closes it.
Option Explicit On

Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Public Class ReporteCotizacion2

#Region "moverFormulario"

    Private Const WM_SYSCOMMAND As Integer = &H112
    ''' <summary>
    ''' Sent as the wParam of WM_SYSCOMMAND, this value starts a window move that follows the mouse.
    ''' </summary>
    Private Const MOUSE_MOVE As Integer = &HF012
    Private Declare Sub ReleaseCapture Lib "user32.DLL" ()
    Private Declare Sub SendMessage Lib "user32.DLL" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer)

    ''' <summary>
    ''' ReleaseCapture drops the mouse capture taken on the button press so the system move loop
    ''' gets the mouse. SendMessage then blocks until the button is released.
    ''' </summary>
    Private Sub moverForm()
        ReleaseCapture()
        SendMessage(Me.Handle, WM_SYSCOMMAND, MOUSE_MOVE, 0)
    End Sub

#End Region

#Region "teclas"

    ''' <summary>
    ''' Escape closes the form and then disposes it, so the instance cannot be shown again.
    ''' </summary>
    Private Sub ReporteCotizacion2_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
                MyBase.Dispose()
                Exit Select
        End Select
    End Sub

    ''' <summary>
    ''' Handling Label1 as well lets a drag on the label move the form. Only the left button starts
    ''' the move.
    ''' </summary>
    Private Sub ReporteCotizacion_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Label1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            moverForm()
        End If
    End Sub

#End Region

#Region "datos del reporte"

    ''' <summary>
    ''' Each DatosTabla function sets the connection string before Fill and returns the table held
    ''' in the form's dataset. The viewer and the Load handler therefore work on the same tables.
    ''' </summary>
    Private Function DatosTabla1() As DataTable
        SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Return Me.BD_GalronexDataSet.SACONF
    End Function
    Private Function DatosTabla2() As DataTable
        Encabesado_VentaTableAdapter.Connection.ConnectionString = Datos.mm
        ' The header and detail fills pass the same "F" and document number, so both tables
        ' describe one document.
        Encabesado_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Encabesado_Venta, "F", Datos.numerodedocumento)
        Return Me.BD_GalronexDataSet.Encabesado_Venta
    End Function
    Private Function DatosTabla3() As DataTable
        Detalle_VentaTableAdapter.Connection.ConnectionString = Datos.mm
        Detalle_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Detalle_Venta, "F", Datos.numerodedocumento)
        Return Me.BD_GalronexDataSet.Detalle_Venta
    End Function

    ''' <summary>
    ''' Only 1 prints. Any other value, including 0, opens the preview. The names DataSet1 to
    ''' DataSet3 must match the data sets in the rdlc. Errors end in a message box and are not
    ''' rethrown.
    ''' </summary>
    Public Sub reporte_Boleta(ByVal nope As Integer)
        Try
            If nope = 1 Then
                Dim report As New LocalReport
                'Relacionar con el reporte con rdlc
                report.ReportEmbeddedResource = ReportViewer1.LocalReport.ReportEmbeddedResource
                Impresor.Definir_Reporte(report, "Report_Cotizacion2.rdlc")
                report.DataSources.Add(New ReportDataSource("DataSet1", DatosTabla1()))
                report.DataSources.Add(New ReportDataSource("DataSet2", DatosTabla2()))
                report.DataSources.Add(New ReportDataSource("DataSet3", DatosTabla3()))
                Dim imp As New Impresor
                imp.Imprime(report)
                ' The print report is built for a single use and is disposed once printing
                ' returns.
                report.Dispose()
            Else
                'relacion con el reporte
                ReportViewer1.ProcessingMode = ProcessingMode.Local
                ' The report file is resolved against the application folder; when it exists it
                ' replaces the embedded report set in the designer.
                Impresor.Definir_Reporte(ReportViewer1.LocalReport, "Report_Cotizacion2.rdlc")
                ' Clearing first keeps repeated calls from stacking duplicate data sources.
                ReportViewer1.LocalReport.DataSources.Clear()
                ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", DatosTabla1()))
                ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet2", DatosTabla2()))
                ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet3", DatosTabla3()))
                ReportViewer1.DocumentMapCollapsed = True
                ReportViewer1.RefreshReport()
                ' ShowDialog blocks the caller until the form closes. The Load handler runs first
                ' and fills the tables again.
                Me.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Comuniquese con el Administrador", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Mensaje")
        End Try
    End Sub

#End Region

#Region "cargar reporte"

    ''' <summary>
    ''' The same three tables are refilled here, so a preview always shows current data even if the
    ''' fills in reporte_Boleta ran earlier.
    ''' </summary>
    Private Sub ReporteCotizacion2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'relacion con el reporte
        'esta instruccion llena el dataset con los datos devueltos de la consulta
        Me.Detalle_VentaTableAdapter.Connection.ConnectionString = Datos.mm
        Me.Detalle_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Detalle_Venta, "F", Datos.numerodedocumento)

        Me.Encabesado_VentaTableAdapter.Connection.ConnectionString = Datos.mm
        Me.Encabesado_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Encabesado_Venta, "F", Datos.numerodedocumento)

        Me.SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        'este metodo carga al control reportViewer

        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Clicking the picture box closes the form the same way Escape does.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

#End Region

End Class
