''' <summary>
''' A report window that copies rows from a grid on the Principal2 form into entity objects and
''' shows them in a ReportViewer, together with a settings table. On load it builds the "DataSet2"
''' list from the grid and sets three report parameters from Principal2's date pickers and label. It
''' then binds "DataSet1" from a table adapter and refreshes the viewer. Pressing Escape or clicking
''' the picture box closes and disposes the window.
''' </summary>
Public Class ReporteTransaccionesV
    Public objentidade1 As New CAPA_ENTIDAD.ReporteDatos

    Private Sub ReporteTransaccionesV_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim keyCode As Keys = e.KeyData
        Select Case keyCode
            Case Keys.Escape
                Me.Close()
                Dispose()
        End Select
    End Sub

    Private Sub ReporteTransaccionesV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim reportdata2 As Microsoft.Reporting.WinForms.ReportDataSource
        reportdata2 = New Microsoft.Reporting.WinForms.ReportDataSource

        Dim listaO1 As New List(Of CAPA_ENTIDAD.ReporteDatos)

        listaO1.Clear()
        ' Each grid row becomes one entity. Only columns 0–3, 5, 7, 10 and 13–16 are copied, so
        ' the other properties stay unset. Convert.ToString turns an empty cell into an empty
        ' string.
        For i As Integer = 0 To Principal2.DataGridView9.RowCount - 1

            Dim objentidade As New CAPA_ENTIDAD.ReporteDatos
            With objentidade
                .d1 = Convert.ToString(Principal2.DataGridView9.Rows(i).Cells(0).Value)
                .d2 = Convert.ToString(Principal2.DataGridView9.Rows(i).Cells(1).Value)
                .d3 = Convert.ToString(Principal2.DataGridView9.Rows(i).Cells(2).Value)
                .d4 = Convert.ToString(Principal2.DataGridView9.Rows(i).Cells(3).Value)

                .d6 = Convert.ToString(Principal2.DataGridView9.Rows(i).Cells(5).Value)
                .d8 = Convert.ToString(Principal2.DataGridView9.Rows(i).Cells(7).Value)
                .d11 = Convert.ToString(Principal2.DataGridView9.Rows(i).Cells(10).Value)
                .d14 = Convert.ToString(Principal2.DataGridView9.Rows(i).Cells(13).Value)
                .d15 = Convert.ToString(Principal2.DataGridView9.Rows(i).Cells(14).Value)
                .d16 = Convert.ToString(Principal2.DataGridView9.Rows(i).Cells(15).Value)
                .d17 = Convert.ToString(Principal2.DataGridView9.Rows(i).Cells(16).Value)
            End With

            listaO1.Add(objentidade)

        Next

        ' This name must match the data set name in the report definition, or the report has no
        ' data to show.
        reportdata2.Name = "DataSet2"
        reportdata2.Value = listaO1

        Dim Val1 As String

        ' When the label is hidden, "dato" is an empty string instead of the label's text.
        If Principal2.Label108.Visible = False Then
            Val1 = ""
        Else
            Val1 = Principal2.Label108.Text.Trim
        End If

        ' The parameter constructor takes strings, so the picker dates are passed as text.
        Dim RP1 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("fecha1", Principal2.DateTimePicker4.Value)
        Dim RP2 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("fecha2", Principal2.DateTimePicker3.Value)
        Dim RP3 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("dato", Val1)

        Me.ReportViewer1.LocalReport.SetParameters(RP1)
        Me.ReportViewer1.LocalReport.SetParameters(RP2)
        Me.ReportViewer1.LocalReport.SetParameters(RP3)
        ' Clearing first means only the two sources added below are bound.
        Me.ReportViewer1.LocalReport.DataSources.Clear()

        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", DatosTabla1))
        Me.ReportViewer1.LocalReport.DataSources.Add(reportdata2)
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Function DatosTabla1() As DataTable
        ' The connection string is replaced with Datos.mm before every fill.
        SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Return Me.BD_GalronexDataSet.SACONF
    End Function

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
        Dispose()
    End Sub
End Class
