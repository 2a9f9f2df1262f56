''' <summary>
''' Builds a sales ticket report from three tables filled for numerodedocumento, and either prints
''' it directly or shows it in this window. reporte_Boleta is the entry point: option 1 fills a
''' separate LocalReport and passes it to Impresor, and any other value loads ReportViewer1 and
''' opens the form modally. Each DatosTabla function sets the connection string mm before filling
''' its table. The report reads these tables under the names DataSet1 to DataSet3. The window can be
''' dragged with the left mouse button and closed with Escape or PictureBox1.
''' </summary>
Public Class ReporteTicketL
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const MOUSE_MOVE As Integer = &HF012

    Private Declare Sub ReleaseCapture Lib "user32.DLL" ()
    Private Declare Sub SendMessage Lib "user32.DLL" Alias "SendMessage" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer)

    ''' <summary>
    ''' Releasing mouse capture and then sending WM_SYSCOMMAND with the F012 code hands the drag to
    ''' Windows, so the form moves with the pointer.
    ''' </summary>
    Private Sub moverForm()
        ReleaseCapture()
        SendMessage(Me.Handle, WM_SYSCOMMAND, MOUSE_MOVE, 0)
    End Sub

    Private Sub ReporteTicketL_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Dim t As Keys = e.KeyData
        Select Case t
            ' Only a bare Escape matches, because KeyData includes modifier keys.
            Case Keys.Escape
                Close()
                Dispose()
        End Select
    End Sub


    ''' <summary>
    ''' Registered for both the form and Label1, so dragging on the label also moves the window.
    ''' </summary>
    Private Sub ReporteTicket_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove, Label1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then Call Me.moverForm()
    End Sub

    Private Function DatosTabla1() As DataTable
        SACONFTableAdapter.Connection.ConnectionString = mm
        SACONFTableAdapter.Fill(BD_GalronexDataSet.SACONF)
        Return BD_GalronexDataSet.SACONF
    End Function

    Private Function DatosTabla2() As DataTable
        Encabesado_VentaTableAdapter.Connection.ConnectionString = mm
        ' Fills only rows that match the "A" argument and the current numerodedocumento.
        Encabesado_VentaTableAdapter.Fill(BD_GalronexDataSet.Encabesado_Venta, "A", numerodedocumento)
        Return BD_GalronexDataSet.Encabesado_Venta
    End Function

    Private Function DatosTabla3() As DataTable
        Detalle_VentaTableAdapter.Connection.ConnectionString = mm
        Detalle_VentaTableAdapter.Fill(BD_GalronexDataSet.Detalle_Venta, "A", numerodedocumento)
        Return BD_GalronexDataSet.Detalle_Venta
    End Function

    Public Sub reporte_Boleta(nope As Integer)
        Try
            If nope = 1 Then
                Dim reporte As New Microsoft.Reporting.WinForms.LocalReport
                ' The printed report starts from the viewer's embedded resource name before
                ' Impresor receives the rdlc name.
                reporte.ReportEmbeddedResource = ReportViewer1.LocalReport.ReportEmbeddedResource
                Impresor.Definir_Reporte(reporte, "Report_TicketL.rdlc")
                ' These names must match the dataset names used inside Report_TicketL.rdlc.
                reporte.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", DatosTabla1))
                reporte.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet2", DatosTabla2))
                reporte.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet3", DatosTabla3))

                Dim imp As New Impresor
                imp.Imprime(reporte)
                reporte.Dispose()
            Else
                ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
                Impresor.Definir_Reporte(ReportViewer1.LocalReport, "Report_TicketL.rdlc")
                ' Clearing first keeps a repeated call on the same form from stacking duplicate
                ' data sources.
                ReportViewer1.LocalReport.DataSources.Clear()
                ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", DatosTabla1))
                ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet2", DatosTabla2))
                ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet3", DatosTabla3))
                ReportViewer1.DocumentMapCollapsed = True
                ReportViewer1.RefreshReport()
                ' Load runs during ShowDialog and refills the same tables before the viewer
                ' refreshes.
                Me.ShowDialog()
            End If
        Catch ex As Exception
            ' Errors from either path end here and are not rethrown.
            MsgBox(ex.Message + vbCr + "Comuniquese con el Administrador", vbExclamation, "Mensaje")
        End Try

    End Sub

    Private Sub ReporteTicketL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Detalle_VentaTableAdapter.Connection.ConnectionString = mm
        Detalle_VentaTableAdapter.Fill(BD_GalronexDataSet.Detalle_Venta, "A", numerodedocumento)

        Encabesado_VentaTableAdapter.Connection.ConnectionString = mm
        Encabesado_VentaTableAdapter.Fill(BD_GalronexDataSet.Encabesado_Venta, "A", numerodedocumento)

        SACONFTableAdapter.Connection.ConnectionString = mm
        SACONFTableAdapter.Fill(BD_GalronexDataSet.SACONF)

        ReportViewer1.RefreshReport()
    End Sub


    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
