' Shows a local report that lists the products in Principal2's DataGridView3 together with the
' SACONF table. On load the form copies each grid row into a ReporteDatos object, builds a heading
' text from Principal2's search state and passes it as the "dato" parameter. It then binds
' "DataSet1" to SACONF and "DataSet2" to the row list before refreshing. Escape or a click on
' PictureBox1 closes and disposes the form.
Imports CAPA_NEGOCIO.Funciones
Imports CAPA_ENTIDAD
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Imaging
Imports zxing

''' <summary>
''' Holds two strings as plain get/set properties with no checks, so Nothing is stored as given.
''' </summary>
Public Class ReporteData
    Private _d1 As String
    Property d1 As String
        Get
            Return _d1
        End Get
        Set(ByVal value As String)
            _d1 = value
        End Set
    End Property

    Private _d2 As String
    Property d2 As String
        Get
            Return _d2
        End Get
        Set(ByVal value As String)
            _d2 = value
        End Set
    End Property
End Class

Public Class ReporteProductosCodBarra

    Private Sub ReporteProductosCodBarra_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' KeyData includes modifier keys, so only a bare Escape matches and Shift+Escape does
        ' nothing.
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select
    End Sub


    Private Sub ReporteProductosCodBarra_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The adapter is pointed at the connection string mm before it fills.
        SACONFTableAdapter.Connection.ConnectionString = mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)

        Dim RD2 As New ReportDataSource()

        Dim lista2 = New List(Of ReporteDatos)
        lista2.Clear()

        ' RowCount also counts a new-row placeholder if the grid shows one. Convert.ToString turns
        ' Nothing or DBNull cells into empty strings. Fields d1 to d11 take columns 0, 1, 3, 4, 5,
        ' 6, 7, 10, 16, 17 and 18.
        For i = 0 To (Principal2.DataGridView3.RowCount - 1)
            Dim datoP2 As New ReporteDatos
            With datoP2
                .d1 = Convert.ToString(Principal2.DataGridView3.Rows(i).Cells(0).Value)
                .d2 = Convert.ToString(Principal2.DataGridView3.Rows(i).Cells(1).Value)
                .d3 = Convert.ToString(Principal2.DataGridView3.Rows(i).Cells(3).Value)
                .d4 = Convert.ToString(Principal2.DataGridView3.Rows(i).Cells(4).Value)
                .d5 = Convert.ToString(Principal2.DataGridView3.Rows(i).Cells(5).Value)
                .d6 = Convert.ToString(Principal2.DataGridView3.Rows(i).Cells(6).Value)
                .d7 = Convert.ToString(Principal2.DataGridView3.Rows(i).Cells(7).Value)
                .d8 = Convert.ToString(Principal2.DataGridView3.Rows(i).Cells(10).Value)
                .d9 = Convert.ToString(Principal2.DataGridView3.Rows(i).Cells(16).Value)
                .d10 = Convert.ToString(Principal2.DataGridView3.Rows(i).Cells(17).Value)
                .d11 = Convert.ToString(Principal2.DataGridView3.Rows(i).Cells(18).Value)
            End With
            lista2.Add(datoP2)
        Next

        RD2.Name = "DataSet2"
        RD2.Value = lista2

        Dim texto As String
        ' A visible Label72 wins. Otherwise a search of " tornillo " gives ".: Producto =
        ' tornillo", and an empty box gives "".
        If Principal2.Label72.Visible = False Then
            If Principal2.txtbuscarProducto.Text.Trim = "" Then
                texto = ""
            Else
                texto = ".: Producto = " & Principal2.txtbuscarProducto.Text.Trim
            End If
        Else
            texto = Principal2.Label72.Text.Trim
        End If

        Dim dato As New ReportParameter("dato", texto)
        ReportViewer1.LocalReport.SetParameters(dato)

        ' The source names must match the dataset names in the report definition.
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", DatosTabla1()))
        ReportViewer1.LocalReport.DataSources.Add(RD2)

        ReportViewer1.RefreshReport()


    End Sub
    ''' <summary>
    ''' Refills SACONF through mm and returns the typed DataSet's own table instance.
    ''' </summary>
    Private Function DatosTabla1() As DataTable
        SACONFTableAdapter.Connection.ConnectionString = mm
        SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Return Me.BD_GalronexDataSet.SACONF
    End Function


    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()

    End Sub
End Class
