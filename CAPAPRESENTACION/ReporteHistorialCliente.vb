' Builds a client-history local report from the rows currently shown in Principal2's
' DataGridView15, plus a table filled from the database. On load, each grid row becomes a
' ReporteDatos object bound as "DataSet2", two date pickers and a label supply three report
' parameters, and DatosTabla1 supplies "DataSet1". Clicking the picture box or pressing Escape
' closes and disposes the form.
Imports Microsoft.Reporting.WinForms

Public Class ReporteHistorialCliente
    Public objentidade1 As New CAPA_ENTIDAD.ReporteDatos

    Private Sub ReporteHistorialCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim reportDataSource4 As New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim lista5 As New List(Of CAPA_ENTIDAD.ReporteDatos)
        lista5.Clear()
        ' Copies grid columns 2 to 11 into d1 to d10; columns 0 and 1 are not copied. With zero
        ' rows the loop runs 0 To -1, so no rows are added and the report gets an empty list.
        For m = 0 To Principal2.DataGridView15.RowCount - 1 Step 1
            Dim objeto5 As New CAPA_ENTIDAD.ReporteDatos
            With objeto5
                ' Convert.ToString gives an empty string for a Nothing cell value, so blank cells
                ' do not throw.
                .d1 = Convert.ToString(Principal2.DataGridView15.Rows(m).Cells(2).Value)
                .d2 = Convert.ToString(Principal2.DataGridView15.Rows(m).Cells(3).Value)
                .d3 = Convert.ToString(Principal2.DataGridView15.Rows(m).Cells(4).Value)
                .d4 = Convert.ToString(Principal2.DataGridView15.Rows(m).Cells(5).Value)
                .d5 = Convert.ToString(Principal2.DataGridView15.Rows(m).Cells(6).Value)
                .d6 = Convert.ToString(Principal2.DataGridView15.Rows(m).Cells(7).Value)
                .d7 = Convert.ToString(Principal2.DataGridView15.Rows(m).Cells(8).Value)
                .d8 = Convert.ToString(Principal2.DataGridView15.Rows(m).Cells(9).Value)
                .d9 = Convert.ToString(Principal2.DataGridView15.Rows(m).Cells(10).Value)
                .d10 = Convert.ToString(Principal2.DataGridView15.Rows(m).Cells(11).Value)
            End With

            lista5.Add(objeto5)
        Next
        ' These dataset names must match those declared in the report definition.
        reportDataSource4.Name = "DataSet2"
        reportDataSource4.Value = lista5

        ' CStr formats the date with the current culture.
        Dim fecha1 As New ReportParameter("fecha1", CStr(Principal2.DateTimePicker19.Value))
        Dim fecha2 As New ReportParameter("fecha2", CStr(Principal2.DateTimePicker18.Value))
        Dim dato As New ReportParameter("dato", "" & ".: Cliente = " + Principal2.Label291.Text)
        ReportViewer1.LocalReport.SetParameters(fecha1)
        ReportViewer1.LocalReport.SetParameters(fecha2)
        ReportViewer1.LocalReport.SetParameters(dato)

        ' Clears the data sources first so that only these two are bound.
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", DatosTabla1()))
        ReportViewer1.LocalReport.DataSources.Add(reportDataSource4)
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Function DatosTabla1() As DataTable
        ' The connection string is set before Fill so the query uses Datos.mm.
        Me.SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Return Me.BD_GalronexDataSet.SACONF
    End Function
    Private Sub ReporteHistorialCliente_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Dim KEY As Keys = e.KeyData
        Select Case KEY
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select
    End Sub
End Class
