' Shows a local report built from two sources: every row of Principal2's DataGridView35, copied
' into ReporteDatos entities and bound as "DataSet2", and the SACONF table filled from the
' database and bound as "DataSet1". The report parameter "dato" carries Label44's trimmed text
' when that label is visible. Pressing Escape or clicking PictureBox1 closes and disposes the
' form.
Imports CAPA_ENTIDAD
Public Class ReporteInventarioAlto
    Public objentidade1 As New CAPA_ENTIDAD.ReporteDatos

    Private Sub ReporteInventarioAlto_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select
    End Sub

    Private Sub ReporteInventarioAlto_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim reportDataSource2 As New Microsoft.Reporting.WinForms.ReportDataSource
        Dim lista As New List(Of CAPA_ENTIDAD.ReporteDatos)
        Dim comando As String
        lista.Clear()

        ' Cells are read by position, so grid columns 0 to 10 must stay in the order the report
        ' expects for d1 to d11; Convert.ToString turns Nothing or DBNull into an empty string
        ' rather than failing.
        For x As Integer = 0 To CAPA_PRESENTACION.Principal2.DataGridView35.RowCount - 1
            'Instanciamos la entidad
            Dim objentidade As New CAPA_ENTIDAD.ReporteDatos
            'Usamos with para acceder directo a sus propiedades
            With objentidade
                .d1 = Convert.ToString(CAPA_PRESENTACION.Principal2.DataGridView35.Rows(x).Cells(0).Value)
                .d2 = Convert.ToString(CAPA_PRESENTACION.Principal2.DataGridView35.Rows(x).Cells(1).Value)
                .d3 = Convert.ToString(CAPA_PRESENTACION.Principal2.DataGridView35.Rows(x).Cells(2).Value)
                .d4 = Convert.ToString(CAPA_PRESENTACION.Principal2.DataGridView35.Rows(x).Cells(3).Value)
                .d5 = Convert.ToString(CAPA_PRESENTACION.Principal2.DataGridView35.Rows(x).Cells(4).Value)
                .d6 = Convert.ToString(CAPA_PRESENTACION.Principal2.DataGridView35.Rows(x).Cells(5).Value)
                .d7 = Convert.ToString(CAPA_PRESENTACION.Principal2.DataGridView35.Rows(x).Cells(6).Value)
                .d8 = Convert.ToString(CAPA_PRESENTACION.Principal2.DataGridView35.Rows(x).Cells(7).Value)
                .d9 = Convert.ToString(CAPA_PRESENTACION.Principal2.DataGridView35.Rows(x).Cells(8).Value)
                .d10 = Convert.ToString(CAPA_PRESENTACION.Principal2.DataGridView35.Rows(x).Cells(9).Value)
                .d11 = Convert.ToString(CAPA_PRESENTACION.Principal2.DataGridView35.Rows(x).Cells(10).Value)
            End With

            lista.Add(objentidade)
        Next

        ' This name must match the dataset name in the report definition, or the report finds no
        ' data for it.
        reportDataSource2.Name = "DataSet2"
        reportDataSource2.Value = lista

        ' A hidden label means no filter text, so the report receives an empty string instead of
        ' stale label text.
        If CAPA_PRESENTACION.Principal2.Label44.Visible = False Then
            comando = ""
        Else
            comando = CAPA_PRESENTACION.Principal2.Label44.Text.Trim
        End If

        Dim newparameter2 As New Microsoft.Reporting.WinForms.ReportParameter("dato", comando)
        Me.ReportViewer1.LocalReport.SetParameters(newparameter2)

        ' Clearing first leaves exactly these two sources bound, replacing any set at design time.
        Me.ReportViewer1.LocalReport.DataSources.Clear()
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", DatosTabla1))
        Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource2)
        Me.ReportViewer1.RefreshReport()
    End Sub


    Private Function DatosTabla1() As DataTable
        ' The connection string is replaced with Datos.mm before Fill, so the table is read
        ' through that connection rather than the adapter's designer setting.
        Me.SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Return Me.BD_GalronexDataSet.SACONF
    End Function


    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
