''' <summary>
''' Displays or prints the Report_Devolucion.rdlc report from three tables of BD_GalronexDataSet,
''' all loaded with the connection string and document number held in Datos. reporte_Boleta chooses
''' the path: 1 builds a separate LocalReport and hands it to Impresor, while any other value binds
''' ReportViewer1 and opens this form modally. The DatosTabla functions each point one adapter at
''' Datos.mm, fill its table and return it, and the Load handler repeats those fills. The window is
''' dragged with the left mouse button and closed with Escape or the picture box.
''' </summary>
Public Class ReporteDevolucion

    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const MOUSE_MOVE As Integer = &HF012
    Private Declare Sub SendMessage Lib "user32.DLL" (
       ByVal hWnd As IntPtr,
       ByVal wMsg As Integer,
       ByVal wParam As Integer,
       ByVal lParam As Integer)
    Private Declare Sub ReleaseCapture Lib "user32.DLL" ()

    ''' <summary>
    ''' Releasing mouse capture and then sending WM_SYSCOMMAND with MOUSE_MOVE lets Windows move the
    ''' window with the cursor until the button is released.
    ''' </summary>
    Private Sub moverForm()
        ReleaseCapture()
        SendMessage(Me.Handle, WM_SYSCOMMAND, MOUSE_MOVE, 0)
    End Sub

    Private Sub ReporteDevolucion_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case (e.KeyData)
            Case Keys.Escape : Close() : Me.Dispose()
        End Select
    End Sub

    ''' <summary>
    ''' Label1 shares this handler, so dragging over the label also moves the form.
    ''' </summary>
    Private Sub ReporteTicket_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove, Label1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Call moverForm()
        End If
    End Sub

    Private Function DatosTabla1() As DataTable
        ' The connection string is set again on every call, so the data always comes from whatever
        ' Datos.mm holds at that moment.
        SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        SACONFTableAdapter.Fill(BD_GalronexDataSet.SACONF)

        Return BD_GalronexDataSet.SACONF
    End Function

    Private Function DatosTabla2() As DataTable
        Encabesado_VentaTableAdapter.Connection.ConnectionString = Datos.mm
        ' Datos.numerodedocumento must already be set, because it and "B" are passed to the fill
        ' as arguments.
        Encabesado_VentaTableAdapter.Fill(BD_GalronexDataSet.Encabesado_Venta, "B", Datos.numerodedocumento)

        Return BD_GalronexDataSet.Encabesado_Venta
    End Function

    Private Function DatosTabla3() As DataTable
        Detalle_VentaTableAdapter.Connection.ConnectionString = Datos.mm
        Detalle_VentaTableAdapter.Fill(BD_GalronexDataSet.Detalle_Venta, "B", Datos.numerodedocumento)

        Return BD_GalronexDataSet.Detalle_Venta
    End Function

    Public Sub reporte_Boleta(ByVal nope As Integer)
        Try
            ' With 1 the report is printed without the form ever being shown.
            If nope = 1 Then
                Dim reportedir As Microsoft.Reporting.WinForms.LocalReport
                reportedir = New Microsoft.Reporting.WinForms.LocalReport
                reportedir.ReportEmbeddedResource = ReportViewer1.LocalReport.ReportEmbeddedResource
                Impresor.Definir_Reporte(reportedir, "Report_Devolucion.rdlc")
                ' The names DataSet1 to DataSet3 must match the dataset names declared in the
                ' .rdlc file.
                reportedir.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", DatosTabla1()))
                reportedir.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet2", DatosTabla2()))
                reportedir.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet3", DatosTabla3()))

                Dim imp As Impresor
                imp = New Impresor
                imp.Imprime(reportedir)
                reportedir.Dispose()

            Else
                ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
                Impresor.Definir_Reporte(ReportViewer1.LocalReport, "Report_Devolucion.rdlc")
                ' Clearing first keeps repeated calls from adding a second copy of each data
                ' source.
                ReportViewer1.LocalReport.DataSources.Clear()

                ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", DatosTabla1()))
                ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet2", DatosTabla2()))
                ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet3", DatosTabla3()))

                ReportViewer1.DocumentMapCollapsed = True
                ReportViewer1.RefreshReport()
                ' ShowDialog blocks until the form closes, and it raises Load, which fills the
                ' three tables once more.
                ShowDialog()
            End If
        Catch ex As Exception
            ' Any failure during filling, printing or display is reported in a message box instead
            ' of propagating to the caller.
            MsgBox(ex.Message & vbCr & "Comuniquese con el Administrador", MsgBoxStyle.Exclamation, "Mensaje")
        End Try
    End Sub

    Private Sub ReporteDevolucion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Detalle_VentaTableAdapter.Connection.ConnectionString = Datos.mm
        Me.Detalle_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Detalle_Venta, "B", Datos.numerodedocumento)

        Encabesado_VentaTableAdapter.Connection.ConnectionString = Datos.mm
        Me.Encabesado_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Encabesado_Venta, "B", Datos.numerodedocumento)

        SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Close() : Me.Dispose()
    End Sub
End Class
