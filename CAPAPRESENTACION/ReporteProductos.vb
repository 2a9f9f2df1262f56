' Builds and shows a local report of the product grid on the Principal2 form. On load, chosen
' cells of each grid row are copied into ReporteDatos objects that feed the "DataSet2" source, and
' a SACONF table filled from the database feeds "DataSet1". A "dato" report parameter carries
' either the Label72 text or the product search text. Pressing Escape or clicking PictureBox1
' closes the form.
Imports CAPA_NEGOCIO
Imports CAPA_ENTIDAD

Public Class ReporteProductos

    Private Sub ReporteProductos_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Close()
                MyBase.Dispose()
        End Select
    End Sub

#Region "cargar reporte"
    Private Sub ReporteProductos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim reportDataSource2 As New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim RP2 As New List(Of CAPA_ENTIDAD.ReporteDatos)

        RP2.Clear()

        For I = 0 To Principal2.DataGridView3.RowCount - 1
            Dim rp2cl As New CAPA_ENTIDAD.ReporteDatos

            With rp2cl
                ' Only columns 0, 1, 3 to 7, 10 and 16 to 18 are read, into d1 to d11 in that
                ' order; Convert.ToString turns an empty or DBNull cell into an empty string.
                .d1 = Convert.ToString(Principal2.DataGridView3.Rows(I).Cells(0).Value)
                .d2 = Convert.ToString(Principal2.DataGridView3.Rows(I).Cells(1).Value)
                .d3 = Convert.ToString(Principal2.DataGridView3.Rows(I).Cells(3).Value)
                .d4 = Convert.ToString(Principal2.DataGridView3.Rows(I).Cells(4).Value)
                .d5 = Convert.ToString(Principal2.DataGridView3.Rows(I).Cells(5).Value)
                .d6 = Convert.ToString(Principal2.DataGridView3.Rows(I).Cells(6).Value)
                .d7 = Convert.ToString(Principal2.DataGridView3.Rows(I).Cells(7).Value)
                .d8 = Convert.ToString(Principal2.DataGridView3.Rows(I).Cells(10).Value)
                .d9 = Convert.ToString(Principal2.DataGridView3.Rows(I).Cells(16).Value)
                .d10 = Convert.ToString(Principal2.DataGridView3.Rows(I).Cells(17).Value)
                .d11 = Convert.ToString(Principal2.DataGridView3.Rows(I).Cells(18).Value)
            End With
            RP2.Add(rp2cl)
        Next

        reportDataSource2.Name = "DataSet2" 'Name of the dataset
        reportDataSource2.Value = RP2

        Dim parametro As String

        ' When Label72 is hidden, the filter text comes from the search box, so "  abc " becomes
        ' ".: Producto = abc" and a blank box gives an empty parameter.
        If Principal2.Label72.Visible <> True Then

            If Principal2.txtbuscarProducto.Text.Trim() = "" Then
                parametro = ""
            Else
                parametro = ".: Producto = " & Principal2.txtbuscarProducto.Text.Trim()
            End If

        Else
            parametro = Principal2.Label72.Text.Trim()
        End If

        Dim param As New Microsoft.Reporting.WinForms.ReportParameter("dato", parametro)
        ReportViewer1.LocalReport.SetParameters(param)

        ' Clearing first means each load attaches exactly the two sources, named to match the
        ' report's datasets.
        ReportViewer1.LocalReport.DataSources.Clear()
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", DatosTabla1))
        Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource2)
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Function DatosTabla1() As DataTable
        ' The connection string is set from Datos.mm before every Fill.
        SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Return BD_GalronexDataSet.SACONF
    End Function

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        Close()
        MyBase.Dispose()
    End Sub


#End Region


End Class
