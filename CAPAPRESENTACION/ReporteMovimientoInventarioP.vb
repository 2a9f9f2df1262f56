' Builds and shows a local report from the rows of a grid on Principal2 plus a configuration
' table. On load, each grid row becomes a ReporteDatos object in the "DataSet2" source, date and
' label values from Principal2 become report parameters, and the SACONF table fills "DataSet1".
' Escape or clicking the picture closes the form.
Imports CAPA_NEGOCIO
Imports CAPA_ENTIDAD
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Public Class ReporteMovimientoInventarioP
    Public objentidade1 As New ReporteDatos
    Private Sub ReporteMovimientoInventarioP_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Dim tecla As Keys
        tecla = e.KeyData
        Select Case tecla
            Case Keys.Escape
                Me.Close()
                Dispose()
        End Select
    End Sub
    Private Sub ReporteMovimientoInventarioP_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim SourceData As New ReportDataSource
        Dim DataList = New List(Of ReporteDatos)

        DataList.Clear()
        ' Convert.ToString turns empty (Nothing or DBNull) cells into empty strings, so every row
        ' yields a complete ReporteDatos.
        For i = 0 To Principal2.DataGridView6.RowCount - 1
            Dim dato As New ReporteDatos
            With dato
                .d1 = Convert.ToString(Principal2.DataGridView6.Rows(i).Cells(0).Value)
                .d2 = Convert.ToString(Principal2.DataGridView6.Rows(i).Cells(1).Value)
                .d3 = Convert.ToString(Principal2.DataGridView6.Rows(i).Cells(2).Value)
                .d4 = Convert.ToString(Principal2.DataGridView6.Rows(i).Cells(3).Value)
                ' Grid columns 5 and 6 are swapped here (d5 takes column 6, d6 takes column 5),
                ' and column 4 is never copied.
                .d5 = Convert.ToString(Principal2.DataGridView6.Rows(i).Cells(6).Value)
                .d6 = Convert.ToString(Principal2.DataGridView6.Rows(i).Cells(5).Value)
                .d7 = Convert.ToString(Principal2.DataGridView6.Rows(i).Cells(7).Value)
                .d8 = Convert.ToString(Principal2.DataGridView6.Rows(i).Cells(8).Value)
                .d9 = Convert.ToString(Principal2.DataGridView6.Rows(i).Cells(9).Value)
            End With
            DataList.Add(dato)
        Next
        SourceData.Name = "DataSet2"
        SourceData.Value = DataList


        Dim a1 As String
        ' When Label75 is hidden, the "dato" parameter is sent as an empty string rather than its
        ' leftover text.
        If Principal2.Label75.Visible = False Then
            a1 = ""
        Else
            a1 = Principal2.Label75.Text.Trim()
        End If
        ' CStr formats the dates with the current culture, so the report shows them as text in
        ' that format.
        Dim x As New ReportParameter("fecha1", CStr(Principal2.DateTimePicker1.Value))
        Dim y As New ReportParameter("fecha2", CStr(Principal2.DateTimePicker2.Value))
        Dim z As New ReportParameter("dato", a1)
        Me.ReportViewer1.LocalReport.SetParameters(x)
        Me.ReportViewer1.LocalReport.SetParameters(y)
        Me.ReportViewer1.LocalReport.SetParameters(z)


        ' Names "DataSet1" and "DataSet2" must match the data sets declared in the report
        ' definition.
        Me.ReportViewer1.LocalReport.DataSources.Clear()
        Dim datasource1 As New ReportDataSource("DataSet1", DatosTabla1)
        ReportViewer1.LocalReport.DataSources.Add(datasource1)

        ReportViewer1.LocalReport.DataSources.Add(SourceData)
        ReportViewer1.RefreshReport()
    End Sub
    Private Function DatosTabla1() As DataTable
        ' The connection string must be set before Fill.
        SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Return Me.BD_GalronexDataSet.SACONF
    End Function
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        Dispose()
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
