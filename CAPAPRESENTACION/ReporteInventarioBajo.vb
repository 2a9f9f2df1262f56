' Shows a report built from two data sources and one text parameter. On load, each row of
' Principal2's DataGridView4 is copied into a ReporteDatos object and bound as "DataSet2". The
' SACONF table, filled from the database, is bound as "DataSet1". The "dato" parameter takes
' Label103's text only while that label is visible. Escape or a click on PictureBox1 closes and
' disposes the form.
Imports Microsoft.Reporting.WinForms

Public Class ReporteInventarioBajo
    Public objentidade1 As New CAPA_ENTIDAD.ReporteDatos

    ''' <summary>
    ''' Escape reaches this handler only when the form itself receives the key event.
    ''' </summary>
    Private Sub ReporteInventarioBajo_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select
    End Sub
    Private Sub ReporteInventarioBajo_Load(sender As Object, e As EventArgs) Handles Me.Load
        '------------------------------------------------------GRILLA---------------------------------------------
        Dim dataSource2 As New ReportDataSource
        Dim lista2 As New List(Of CAPA_ENTIDAD.ReporteDatos)

        lista2.Clear()
        ' Reads the grid as it stands at load time, so the report is a snapshot and later grid
        ' edits do not show here.
        For f As Integer = 0 To Principal2.DataGridView4.RowCount - 1
            Dim obj1 As New CAPA_ENTIDAD.ReporteDatos
            With obj1
                ' Convert.ToString turns empty or null cells into an empty string, so each of the
                ' eleven fields is always a string.
                .d1 = Convert.ToString(Principal2.DataGridView4.Rows(f).Cells(0).Value)
                .d2 = Convert.ToString(Principal2.DataGridView4.Rows(f).Cells(1).Value)
                .d3 = Convert.ToString(Principal2.DataGridView4.Rows(f).Cells(2).Value)
                .d4 = Convert.ToString(Principal2.DataGridView4.Rows(f).Cells(3).Value)
                .d5 = Convert.ToString(Principal2.DataGridView4.Rows(f).Cells(4).Value)
                .d6 = Convert.ToString(Principal2.DataGridView4.Rows(f).Cells(5).Value)
                .d7 = Convert.ToString(Principal2.DataGridView4.Rows(f).Cells(6).Value)
                .d8 = Convert.ToString(Principal2.DataGridView4.Rows(f).Cells(7).Value)
                .d9 = Convert.ToString(Principal2.DataGridView4.Rows(f).Cells(8).Value)
                .d10 = Convert.ToString(Principal2.DataGridView4.Rows(f).Cells(9).Value)
                .d11 = Convert.ToString(Principal2.DataGridView4.Rows(f).Cells(10).Value)
            End With
            lista2.Add(obj1)
        Next
        ' The name must match a dataset declared in the report definition, or the viewer cannot
        ' bind the list.
        dataSource2.Name = "DataSet2"
        dataSource2.Value = lista2

        Dim dato As String
        ' A hidden label gives an empty parameter, so its old text never reaches the report.
        If Principal2.Label103.Visible = False Then
            dato = ""
        Else
            dato = Principal2.Label103.Text.Trim
        End If
        Dim objParametro1 As New ReportParameter("dato", dato)

        '---------------------------------------REPROTE---------------------------------------------------------
        ReportViewer1.LocalReport.SetParameters(objParametro1)
        ' Clearing first stops a repeated load from binding the same dataset names twice.
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", DatosTabla1))
        ReportViewer1.LocalReport.DataSources.Add(dataSource2)
        ReportViewer1.RefreshReport()

    End Sub
    Private Function DatosTabla1() As DataTable
        ' The adapter's connection is pointed at Datos.mm before every fill.
        SACONFTableAdapter.Connection.ConnectionString = (Datos.mm)
        SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Return (Me.BD_GalronexDataSet.SACONF)
    End Function

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
