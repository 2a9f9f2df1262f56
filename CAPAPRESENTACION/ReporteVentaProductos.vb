' Builds and shows a local report of product sales from rows already loaded in another form's
' grid. On load, each row of Principal2.DataGridView10 is copied into a ReporteDatos entity, and
' that list is bound as "DataSet2". A SACONF table filled from the database is bound as
' "DataSet1". Two dates and a filter caption are passed as report parameters before the viewer
' refreshes.
Imports System.Data.SqlClient
Imports CAPA_ENTIDAD
Imports CAPA_NEGOCIO
Imports System.Data
Imports Microsoft.Reporting.WinForms
Public Class ReporteVentaProductos
    Public objentidade1 As New ReporteDatos

    Private Sub ReporteVentaProductos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim reportDataSource1 As New Microsoft.Reporting.WinForms.ReportDataSource
        Dim lista As New List(Of CAPA_ENTIDAD.ReporteDatos)
        Dim dato As String
        Dim parfecha1 As ReportParameter
        Dim parfecha2 As ReportParameter
        Dim pardato As ReportParameter
        lista.Clear()

        ' The grid is read when this form loads, so Principal2's grid must already be filled; an
        ' empty grid gives an empty list and a report with no detail rows.
        For i = 0 To Principal2.DataGridView10.RowCount - 1
            Dim objentidade As New CAPA_ENTIDAD.ReporteDatos
            With objentidade

                ' Only the first ten characters of column 0's text are kept. Columns are not read
                ' in order (column 15 feeds d5), so any change to the grid layout must be mirrored
                ' here.
                .d1 = Convert.ToString(Principal2.DataGridView10.Rows(i).Cells(0).Value).Substring(0, 10)
                .d2 = Convert.ToString(Principal2.DataGridView10.Rows(i).Cells(1).Value)
                .d3 = Convert.ToString(Principal2.DataGridView10.Rows(i).Cells(3).Value)
                .d4 = Convert.ToString(Principal2.DataGridView10.Rows(i).Cells(5).Value)
                .d5 = Convert.ToString(Principal2.DataGridView10.Rows(i).Cells(15).Value)
                .d6 = Convert.ToString(Principal2.DataGridView10.Rows(i).Cells(7).Value)
                .d7 = Convert.ToString(Principal2.DataGridView10.Rows(i).Cells(9).Value)
                .d8 = Convert.ToString(Principal2.DataGridView10.Rows(i).Cells(10).Value)
                .d9 = Convert.ToString(Principal2.DataGridView10.Rows(i).Cells(11).Value)
                .d10 = Convert.ToString(Principal2.DataGridView10.Rows(i).Cells(12).Value)
                .d11 = Convert.ToString(Principal2.DataGridView10.Rows(i).Cells(14).Value)

            End With
            lista.Add(objentidade)
        Next
        reportDataSource1.Name = "DataSet2"
        reportDataSource1.Value = lista

        ' The caption is Label270's text when that label is visible. Otherwise it is built from
        ' TextBox2, for example "abc" gives ".: Producto = abc", or it is left empty when the box
        ' is blank.
        If Principal2.Label270.Visible = False Then
            If Principal2.TextBox2.Text.Trim = "" Then
                dato = ""
            Else
                dato = ".: Producto = " + Principal2.TextBox2.Text.Trim
            End If

        Else
            dato = Principal2.Label270.Text.Trim
        End If


        parfecha1 = New ReportParameter("fecha1", Principal2.DateTimePicker6.Value)
        parfecha2 = New ReportParameter("fecha2", Principal2.DateTimePicker5.Value)
        pardato = New ReportParameter("dato", dato)
        Me.ReportViewer1.LocalReport.SetParameters(parfecha1)
        Me.ReportViewer1.LocalReport.SetParameters(parfecha2)
        Me.ReportViewer1.LocalReport.SetParameters(pardato)
        ' Clearing first means only the two sources added below stay bound.
        Me.ReportViewer1.LocalReport.DataSources.Clear()

        Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", DatosTabla1))

        Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
        Me.ReportViewer1.RefreshReport()
    End Sub


    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' The connection string is set before Fill so the adapter queries the database named by
    ''' CAPA_NEGOCIO.Datos.mm.
    ''' </summary>
    Private Function DatosTabla1() As DataTable
        SACONFTableAdapter.Connection.ConnectionString = CAPA_NEGOCIO.Datos.mm
        SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Return Me.BD_GalronexDataSet.SACONF
    End Function
    Private Sub ReporteVentaProductos_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select
    End Sub
End Class
