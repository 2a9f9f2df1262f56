' Shows a local report built from data already on the Principal2 form, so Principal2's grid, text
' box, label and date pickers must be filled before this form loads. On Load, each row of
' DataGridView16 is copied into a ReporteDatos object, and that list feeds the report's DataSet2.
' DatosTabla1 reloads the SACONF table to feed DataSet1. Two dates and a filter text go in as
' report parameters. Pressing Escape or clicking PictureBox1 closes and disposes the form.
Imports CAPA_NEGOCIO
Imports CAPA_ENTIDAD
Imports Microsoft.Reporting.WinForms
Public Class ReporteUtilidadProductos

    Public objentidade1 As New ReporteDatos
    Private Sub ReporteUtilidadProductos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim reportDatasource2 As New Microsoft.Reporting.WinForms.ReportDataSource
        Dim listaReporte As New List(Of ReporteDatos)
        listaReporte.Clear()
        ' Makes one ReporteDatos per grid row, mapping cells 1 through 11 to d2 through d12 and
        ' skipping cell 0; Convert.ToString turns an empty cell into an empty string.
        For i As Integer = 0 To Principal2.DataGridView16.RowCount - 1
            Dim objeentidad As New ReporteDatos
            With objeentidad
                .d2 = Convert.ToString(Principal2.DataGridView16.Rows(i).Cells(1).Value)
                .d3 = Convert.ToString(Principal2.DataGridView16.Rows(i).Cells(2).Value)
                .d4 = Convert.ToString(Principal2.DataGridView16.Rows(i).Cells(3).Value)
                .d5 = Convert.ToString(Principal2.DataGridView16.Rows(i).Cells(4).Value)
                .d6 = Convert.ToString(Principal2.DataGridView16.Rows(i).Cells(5).Value)
                .d7 = Convert.ToString(Principal2.DataGridView16.Rows(i).Cells(6).Value)
                .d8 = Convert.ToString(Principal2.DataGridView16.Rows(i).Cells(7).Value)
                .d9 = Convert.ToString(Principal2.DataGridView16.Rows(i).Cells(8).Value)
                .d10 = Convert.ToString(Principal2.DataGridView16.Rows(i).Cells(9).Value)
                .d11 = Convert.ToString(Principal2.DataGridView16.Rows(i).Cells(10).Value)
                .d12 = Convert.ToString(Principal2.DataGridView16.Rows(i).Cells(11).Value)
            End With
            listaReporte.Add(objeentidad)
        Next
        reportDatasource2.Name = "DataSet2"
        reportDatasource2.Value = listaReporte
        Dim strNegocio As String
        ' A visible Label8 takes precedence; otherwise a product filter is built from TextBox9, so
        ' " Tornillo " gives ".: Producto = Tornillo", and a blank box gives an empty string.
        If Principal2.Label8.Visible = False Then
            If Principal2.TextBox9.Text.Trim = "" Then
                strNegocio = ""
            Else
                strNegocio = ".: Producto = " & Principal2.TextBox9.Text.Trim
            End If

        Else
            strNegocio = Principal2.Label8.Text.Trim
        End If

        ' CStr formats the dates with the current culture's settings.
        Dim parameterFecha1 As New ReportParameter("fecha1", CStr(Principal2.DateTimePicker20.Value))
        Dim parameterFecha2 As New ReportParameter("fecha2", CStr(Principal2.DateTimePicker15.Value))
        Dim parameterstrNegocio As New ReportParameter("dato", strNegocio)

        ' The report definition must declare fecha1, fecha2 and dato, or SetParameters throws.
        ReportViewer1.LocalReport.SetParameters(parameterFecha1)
        ReportViewer1.LocalReport.SetParameters(parameterFecha2)
        ReportViewer1.LocalReport.SetParameters(parameterstrNegocio)

        ' Clearing first stops data sources from piling up; the names must match the datasets in
        ' the report definition.
        Me.ReportViewer1.LocalReport.DataSources.Clear()
        Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", DatosTabla1))
        Me.ReportViewer1.LocalReport.DataSources.Add(reportDatasource2)

        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Function DatosTabla1() As DataTable
        ' Replaces the connection string before Fill, so the adapter queries the database named by
        ' Datos.mm.
        Me.SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        Me.SACONFTableAdapter.Fill(BD_GalronexDataSet.SACONF)
        Return BD_GalronexDataSet.SACONF
    End Function
    Private Sub ReporteUtilidadProductos_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'PARA CERRARLA CON LA TECLA DE ESCAPE
        Select Case (e.KeyData)
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select

    End Sub

End Class
