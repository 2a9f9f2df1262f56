' Shows a client ranking report built from the rows already in Principal2's grid. On load, each
' grid row becomes a ReporteDatos object in a list bound as "DataSet2". The SACONF table is bound
' as "DataSet1", and two of Principal2's date pickers become the report parameters fecha1 and
' fecha2. Escape or a click on the picture closes the form.
Imports System.Windows.Forms

Public Class ReporteRankingClientes
    Public objentidade1 As New CAPA_ENTIDAD.ReporteDatos
    Private Sub ReporteRankingClientes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            ' 27 is the Escape key code; KeyData only equals it when no modifier keys are held.
            Case 27
                Me.Close()
                Me.Dispose()
        End Select

    End Sub

    Private Sub ReporteRankingClientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dataSource1 As New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReporteEntidad As New List(Of CAPA_ENTIDAD.ReporteDatos)
        ReporteEntidad.Clear()
        ' Copies cells 1 through 9 of every row and skips cell 0, so Principal2's grid must be
        ' filled before this form opens.
        For i As Integer = 0 To Principal2.DataGridView11.RowCount - 1
            Dim objentidade2 As New CAPA_ENTIDAD.ReporteDatos
            With objentidade2
                ' Convert.ToString turns a Nothing cell value into an empty string rather than
                ' failing.
                .d1 = Convert.ToString(Principal2.DataGridView11.Rows(i).Cells(1).Value)
                .d2 = Convert.ToString(Principal2.DataGridView11.Rows(i).Cells(2).Value)
                .d3 = Convert.ToString(Principal2.DataGridView11.Rows(i).Cells(3).Value)
                .d4 = Convert.ToString(Principal2.DataGridView11.Rows(i).Cells(4).Value)
                .d5 = Convert.ToString(Principal2.DataGridView11.Rows(i).Cells(5).Value)
                .d6 = Convert.ToString(Principal2.DataGridView11.Rows(i).Cells(6).Value)
                .d7 = Convert.ToString(Principal2.DataGridView11.Rows(i).Cells(7).Value)
                .d8 = Convert.ToString(Principal2.DataGridView11.Rows(i).Cells(8).Value)
                .d9 = Convert.ToString(Principal2.DataGridView11.Rows(i).Cells(9).Value)
            End With

            ReporteEntidad.Add(objentidade2)
        Next
                ' This name, like "DataSet1", must match a dataset name in the report definition
                ' or that data will not bind.
                dataSource1.Name = "DataSet2"
                dataSource1.Value = ReporteEntidad
                ' The date value is passed to the report as text.
                Dim rvParam1 As New Microsoft.Reporting.WinForms.ReportParameter("fecha1", Principal2.DateTimePicker8.Value)
                Dim rvParam2 As New Microsoft.Reporting.WinForms.ReportParameter("fecha2", Principal2.DateTimePicker7.Value)
                Me.ReportViewer1.LocalReport.SetParameters(rvParam1)
                Me.ReportViewer1.LocalReport.SetParameters(rvParam2)
                ' Clearing first keeps earlier data sources from staying bound alongside the new
                ' ones.
                Me.ReportViewer1.LocalReport.DataSources.Clear()
                Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", DatosTabla1))
                Me.ReportViewer1.LocalReport.DataSources.Add(dataSource1)
                Me.ReportViewer1.RefreshReport()
    End Sub
    Private Function DatosTabla1() As DataTable
        ' The adapter's connection string is set before Fill so the query runs against the
        ' database named in Datos.mm.
        Me.SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Return Me.BD_GalronexDataSet.SACONF
    End Function

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub

   
End Class
