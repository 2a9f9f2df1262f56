' Loads a sale's store configuration, header and detail rows into a shared typed dataset and feeds
' them to the Report_Ticket.rdlc report, either printing it directly or showing it in the form's
' viewer. Every fill reads the connection string Datos.mm and the document number
' Datos.numerodedocumento, so both must be set before reporte_Boleta is called or the form is
' loaded. The form can be dragged with the left mouse button and is closed by Escape or
' PictureBox1.
Imports Microsoft
Imports Microsoft.Reporting.WinForms
Public Class ReporteTicket

    Private Declare Sub ReleaseCapture Lib "user32.DLL" ()

    Private Declare Sub SendMessage Lib "user32.DLL" _
          (ByVal hWnd As IntPtr, _
           ByVal wMsg As Integer, _
           ByVal wParam As Integer, _
           ByVal lParam As Integer)

    ''' <summary>
    ''' Sending WM_SYSCOMMAND with this wParam makes Windows run its own window-move loop, so the
    ''' form follows the mouse as if its title bar were dragged.
    ''' </summary>
    Const WM_SYSCOMMAND As Integer = &H112
    Const MOUSE_MOVE As Integer = &HF012

    Private Sub moverForm()

        ' The mouse capture the form holds is released first so the system move loop can take over
        ' the mouse.
        ReleaseCapture()
        SendMessage(Me.Handle, WM_SYSCOMMAND, MOUSE_MOVE, 0)

    End Sub

    Private Sub ReporteTicket_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close() : Me.Dispose()
        End Select
    End Sub

    ''' <summary>
    ''' Handling Label1 as well lets a drag started on the label move the form too.
    ''' </summary>
    Private Sub ReporteTicket_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Label1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            moverForm()
        End If
    End Sub

    ''' <summary>
    ''' Each DatosTabla function resets its adapter's connection string before filling, so the rows
    ''' come from whatever database Datos.mm names at call time; the returned table belongs to the
    ''' shared dataset.
    ''' </summary>
    Private Function DatosTabla1() As DataTable
        SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Return Me.BD_GalronexDataSet.SACONF
    End Function
    Private Function DatosTabla2() As DataTable
        Encabesado_VentaTableAdapter.Connection.ConnectionString = Datos.mm
        Encabesado_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Encabesado_Venta, "A", Datos.numerodedocumento)
        Return Me.BD_GalronexDataSet.Encabesado_Venta
    End Function
    Private Function DatosTabla3() As DataTable
        Detalle_VentaTableAdapter.Connection.ConnectionString = Datos.mm
        Detalle_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Detalle_Venta, "A", Datos.numerodedocumento)
        Return Me.BD_GalronexDataSet.Detalle_Venta
    End Function
    ''' <summary>
    ''' With nope = 1 the ticket is printed without showing the form; any other value, such as 0,
    ''' shows it in the viewer instead.
    ''' </summary>
    Sub reporte_Boleta(ByVal nope As Integer)
        Try
            If nope = 1 Then
                Dim Reporte_Boleta As LocalReport
                Reporte_Boleta = New LocalReport
                Reporte_Boleta.ReportEmbeddedResource = ReportViewer1.LocalReport.ReportEmbeddedResource
                Impresor.Definir_Reporte(Reporte_Boleta, "Report_Ticket.rdlc")
                ' The names DataSet1 to DataSet3 must match the dataset names declared in the
                ' report definition, or the report cannot bind its data.
                Reporte_Boleta.DataSources.Add(New ReportDataSource("DataSet1", DatosTabla1))
                Reporte_Boleta.DataSources.Add(New ReportDataSource("DataSet2", DatosTabla2))
                Reporte_Boleta.DataSources.Add(New ReportDataSource("DataSet3", DatosTabla3))
                Dim imp As New Impresor
                imp.Imprime(Reporte_Boleta)
                Reporte_Boleta.Dispose()
            Else
                ReportViewer1.ProcessingMode = Reporting.WinForms.ProcessingMode.Local
                Impresor.Definir_Reporte(ReportViewer1.LocalReport, "Report_Ticket.rdlc")
                ' Clearing first keeps repeated calls from adding sources with duplicate names to
                ' the viewer.
                ReportViewer1.LocalReport.DataSources.Clear()
                ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", DatosTabla1))
                ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet2", DatosTabla2))
                ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet3", DatosTabla3))
                ReportViewer1.DocumentMapCollapsed = True
                ReportViewer1.RefreshReport()
                ' ShowDialog blocks the caller until the form is closed.
                Me.ShowDialog()
            End If
        Catch ex As Exception
            ' Any failure in filling, printing or rendering is shown to the user and not rethrown.
            MsgBox(ex.Message + vbCr + "Comuniquese con el Administrador", MsgBoxStyle.Exclamation, "Mensaje")
        End Try
    End Sub

    Private Sub ReporteTicket_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Detalle_VentaTableAdapter.Connection.ConnectionString = Datos.mm
        Me.Detalle_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Detalle_Venta, "A", Datos.numerodedocumento)
        Me.Encabesado_VentaTableAdapter.Connection.ConnectionString = Datos.mm
        Me.Encabesado_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Encabesado_Venta, "A", Datos.numerodedocumento)
        Me.SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        ' Same effect as pressing Escape.
        Me.Close() : Me.Dispose()
    End Sub
End Class
