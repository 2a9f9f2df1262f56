' Shows or prints the cash-closing report from two tables of the shared dataset: configuration
' rows, and closing rows filtered by the turn number and user code held in Datos. Callers set
' Datos.mm, Datos.reportenumerodeturno and Datos.reportecodigousuario, then call reporte_Boleta.
' It either prints through Impresor or binds the viewer and opens this form modally. The
' borderless form drags by its body or Label1 and closes on Escape or the picture-box click.
Imports Microsoft.Reporting.WinForms
Imports CAPA_NEGOCIO
Public Class ReporteCierreCaja

    '/////////MOVIMIENTO DEL FORM//////////////////
    Private Declare Sub ReleaseCapture Lib "user32.DLL" ()
    Private Declare Sub SendMessage Lib "user32.DLL" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer)

    Const WM_SYSCOMMAND = &H112
    Const MOUSE_MOVE = &HF012
    '///////MOVIMIENTO DEL FORM////////////////
    Private Sub moverForm()
        ReleaseCapture()
        SendMessage(Me.Handle, WM_SYSCOMMAND, MOUSE_MOVE, 0)
    End Sub


    Private Sub ReporteCierreCaja_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case System.Windows.Forms.Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select
    End Sub

    Private Sub ReporteTicket_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove, Label1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            moverForm()
        End If
    End Sub

    ''' <summary>
    ''' Each call points the adapter at the connection string in Datos.mm and refills the table, so
    ''' the report gets freshly loaded rows.
    ''' </summary>
    Private Function DatosTabla1() As DataTable

        SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)

        Return Me.BD_GalronexDataSet.SACONF

    End Function


    Private Function DatosTabla2() As DataTable
        CierreCajaTableAdapter.Connection.ConnectionString = Datos.mm
        ' CInt throws if the stored turn number is not numeric, and the caller's Try block then
        ' reports it.
        CierreCajaTableAdapter.Fill(Me.BD_GalronexDataSet.CierreCaja, CInt(Datos.reportenumerodeturno), Datos.reportecodigousuario)

        Return Me.BD_GalronexDataSet.CierreCaja

    End Function


    ''' <summary>
    ''' Passing 1 prints without showing the form; any other value previews the report modally.
    ''' </summary>
    Public Sub reporte_Boleta(ByVal nope As Integer)
        Try
            If nope = 1 Then
                Dim reporte1 As New LocalReport()
                reporte1.ReportEmbeddedResource = ReportViewer1.LocalReport.ReportEmbeddedResource
                Impresor.Definir_Reporte(reporte1, "Report_CierreCaja.rdlc")

                ' The names DataSet1 and DataSet2 must match the data set names in the report
                ' definition, or rendering fails.
                reporte1.DataSources.Add(New ReportDataSource("DataSet1", DatosTabla1()))

                reporte1.DataSources.Add(New ReportDataSource("DataSet2", DatosTabla2()))

                Dim imp As New Impresor
                imp.Imprime(reporte1)
                reporte1.Dispose()
            Else
                Me.ReportViewer1.ProcessingMode = ProcessingMode.Local

                Impresor.Definir_Reporte(Me.ReportViewer1.LocalReport, "Report_CierreCaja.rdlc")
                ' Clearing first keeps repeated calls from stacking duplicate data sources on the
                ' viewer.
                Me.ReportViewer1.LocalReport.DataSources.Clear()

                Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", DatosTabla1()))
                Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet2", DatosTabla2()))

                Me.ReportViewer1.DocumentMapCollapsed = True

                Me.ReportViewer1.RefreshReport()
                Me.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Comuniquese con el Administrador", MsgBoxStyle.Exclamation, "Mensaje")
        End Try
    End Sub
    Private Sub ReporteCierreCaja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load refills the same table objects the viewer is already bound to, using the current
        ' Datos values.
        CierreCajaTableAdapter.Connection.ConnectionString = Datos.mm
        CierreCajaTableAdapter.Fill(Me.BD_GalronexDataSet.CierreCaja, CInt(Datos.reportenumerodeturno), Datos.reportecodigousuario)

        SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)

        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
