' Shows or prints a sale ticket built from the report file "Report_Ticket2.rdlc" with three data
' sources: configuration, sale header and sale detail. The data comes from table adapters that use
' the shared values mm and numerodedocumento. reporte_Boleta picks the path. Passing 1 fills an
' offscreen LocalReport and hands it to Impresor.Imprime1 for printing. Any other value loads the
' same data into ReportViewer1 and opens this form modally. The form has no title bar to drag, so
' it is moved by mouse drag and closed with Escape or PictureBox1.
Imports CAPA_NEGOCIO
Imports Microsoft.Reporting.WinForms

Public Class ReporteTicket2

    Private Declare Sub ReleaseCapture Lib "user32.DLL" ()
    Private Declare Sub SendMessage Lib "user32.DLL" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer)
    Const WM_SYSCOMMAND As Integer = &H112
    Const MOUSE_MOVE As Integer = &HF012
    ''' <summary>
    ''' Releases mouse capture and sends WM_SYSCOMMAND with the move code, so Windows drags the
    ''' window as if its title bar were held.
    ''' </summary>
    Private Sub moverForm()
        ReleaseCapture()
        SendMessage(Handle, WM_SYSCOMMAND, MOUSE_MOVE, 0)
    End Sub

#Region "Evento Teclas"

    Private Sub ReporteTicket2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
                Dispose()
        End Select
    End Sub

#End Region

    ''' <summary>
    ''' Only a left-button drag over the form or Label1 starts the system move.
    ''' </summary>
    Private Sub ReporteTicket2_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove, Label1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            moverForm()
        End If
    End Sub

    ''' <summary>
    ''' Each DatosTabla function sets the connection string before filling, so the query uses mm as
    ''' it stands at call time. It returns the dataset's own table rather than a copy made here.
    ''' </summary>
    Private Function DatosTabla1() As DataTable
        SACONFTableAdapter.Connection.ConnectionString = mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Return Me.BD_GalronexDataSet.SACONF
    End Function

    Private Function DatosTabla2() As DataTable
        Encabesado_VentaTableAdapter.Connection.ConnectionString = mm
        ' Header and detail are both filtered by "A" and numerodedocumento, so they describe the
        ' same document.
        Me.Encabesado_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Encabesado_Venta, "A", numerodedocumento)
        Return Me.BD_GalronexDataSet.Encabesado_Venta
    End Function

    Private Function DatosTabla3() As DataTable
        Detalle_VentaTableAdapter.Connection.ConnectionString = mm
        Me.Detalle_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Detalle_Venta, "A", numerodedocumento)
        Return Me.BD_GalronexDataSet.Detalle_Venta
    End Function

    ''' <summary>
    ''' nope = 1 prints without showing anything; any other value, 0 included, opens the preview.
    ''' </summary>
    Public Sub reporte_Boleta(nope As Integer)
        Try
            If nope = 1 Then
                Dim reporte As New LocalReport
                reporte.ReportEmbeddedResource = ReportViewer1.LocalReport.ReportEmbeddedResource
                Impresor.Definir_Reporte(reporte, "Report_Ticket2.rdlc")
                reporte.DataSources.Add(New ReportDataSource("DataSet1", DatosTabla1))
                reporte.DataSources.Add(New ReportDataSource("DataSet2", DatosTabla2))
                reporte.DataSources.Add(New ReportDataSource("DataSet3", DatosTabla3))
                Dim imp As New Impresor
                imp.Imprime1(reporte)
                ' If Imprime1 throws, this Dispose is skipped and the Catch shows the message.
                reporte.Dispose()
            Else
                ReportViewer1.ProcessingMode = ProcessingMode.Local
                Impresor.Definir_Reporte(ReportViewer1.LocalReport, "Report_Ticket2.rdlc")
                ' Clearing first keeps the DataSet names from being added twice when this runs
                ' again on the same form.
                ReportViewer1.LocalReport.DataSources.Clear()
                ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", DatosTabla1))
                ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet2", DatosTabla2))
                ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet3", DatosTabla3))
                Me.ReportViewer1.DocumentMapCollapsed = True
                Me.ReportViewer1.RefreshReport()
                ' The call blocks until the form closes through Escape or PictureBox1.
                Me.ShowDialog()

            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Comuniquese con el Administrador",
                   MsgBoxStyle.Exclamation, "Mensaje")
        End Try
    End Sub

    ''' <summary>
    ''' Load fires on ShowDialog and fills the same tables again with the same parameters, so the
    ''' preview path queries each table twice.
    ''' </summary>
    Private Sub ReporteTicket2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Detalle_VentaTableAdapter.Connection.ConnectionString = mm
        Me.Detalle_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Detalle_Venta, "A", numerodedocumento)
        Me.Encabesado_VentaTableAdapter.Connection.ConnectionString = mm
        Me.Encabesado_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Encabesado_Venta, "A", numerodedocumento)
        Me.SACONFTableAdapter.Connection.ConnectionString = mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        Dispose()
    End Sub
End Class
