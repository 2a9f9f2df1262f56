' Builds a local report from what Principal2 currently shows and displays it in ReportViewer1. On
' load, every row of DataGridView36 is copied as strings into a ReporteDatos item, and the list is
' bound as "DataSet2". A SACONF table filled through a table adapter is bound as "DataSet1". Two
' date pickers and three labels become report parameters. Escape or a click on PictureBox1 closes
' the form.
Imports CAPA_NEGOCIO
Imports CAPA_ENTIDAD
Imports System.Windows.Forms
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Public Class ReporteKardex
    Public objentidade1 As New ReporteDatos
    Private Sub ReporteKardex_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim key As Keys = e.KeyData
        Select Case key
            Case Keys.Escape
                Me.Close()
                Dispose()
        End Select
    End Sub

  
    Private Sub ReporteKardex_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim dataset As New ReportDataSource

        Dim orderdetails As New List(Of ReporteDatos)

        orderdetails.Clear()

        Dim myorderdetails As ReporteDatos

        ' With RowCount of zero the loop never runs and the report gets an empty detail list.
        ' Convert.ToString turns a Nothing cell into an empty string.
        For indice As Integer = 0 To Principal2.DataGridView36.RowCount - 1
            myorderdetails = New ReporteDatos
            With myorderdetails
                ' Cell 5 is skipped, so d3 through d11 come from cells 6 through 14.
                .d1 = Convert.ToString(Principal2.DataGridView36.Rows(indice).Cells(3).Value)
                .d2 = Convert.ToString(Principal2.DataGridView36.Rows(indice).Cells(4).Value)
                .d3 = Convert.ToString(Principal2.DataGridView36.Rows(indice).Cells(6).Value)
                .d4 = Convert.ToString(Principal2.DataGridView36.Rows(indice).Cells(7).Value)
                .d5 = Convert.ToString(Principal2.DataGridView36.Rows(indice).Cells(8).Value)
                .d6 = Convert.ToString(Principal2.DataGridView36.Rows(indice).Cells(9).Value)
                .d7 = Convert.ToString(Principal2.DataGridView36.Rows(indice).Cells(10).Value)
                .d8 = Convert.ToString(Principal2.DataGridView36.Rows(indice).Cells(11).Value)
                .d9 = Convert.ToString(Principal2.DataGridView36.Rows(indice).Cells(12).Value)
                .d10 = Convert.ToString(Principal2.DataGridView36.Rows(indice).Cells(13).Value)
                .d11 = Convert.ToString(Principal2.DataGridView36.Rows(indice).Cells(14).Value)
            End With
            orderdetails.Add(myorderdetails)

        Next

        ' The name must match a dataset declared in the report definition, or the viewer cannot
        ' bind it.
        dataset.Name = "DataSet2"
        dataset.Value = orderdetails
       
        Dim parfecha1 As ReportParameter
        ' CStr formats the date with the current culture's settings.
        parfecha1 = New ReportParameter("fecha1", CStr(Principal2.DateTimePicker17.Value))
        Dim parfecha2 As ReportParameter
        parfecha2 = New ReportParameter("fecha2", CStr(Principal2.DateTimePicker16.Value))


        Dim dato3 As ReportParameter
        dato3 = New ReportParameter("dato3", Principal2.Label282.Text)
        Dim dato4 As ReportParameter
        dato4 = New ReportParameter("dato4", Principal2.Label284.Text)
        Dim dato5 As ReportParameter
        dato5 = New ReportParameter("dato5", Principal2.Label283.Text)


        ' Each parameter name must exist in the report, or SetParameters throws.
        ReportViewer1.LocalReport.SetParameters(parfecha1)
        ReportViewer1.LocalReport.SetParameters(parfecha2)
        ReportViewer1.LocalReport.SetParameters(dato3)
        ReportViewer1.LocalReport.SetParameters(dato4)
        ReportViewer1.LocalReport.SetParameters(dato5)

        ' Clearing first keeps any data sources already attached from duplicating the two added
        ' below.
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", DatosTabla1()))
        ReportViewer1.LocalReport.DataSources.Add(dataset)
        ReportViewer1.RefreshReport()

    End Sub

    Private Function DatosTabla1() As DataTable

        ' The connection string is set before Fill so the adapter reads from Datos.mm.
        SACONFTableAdapter.Connection.ConnectionString = Datos.mm
        SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Return BD_GalronexDataSet.SACONF

    End Function

    ''' <summary>
    ''' Same close path as the Escape key.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
        Dispose()
    End Sub
End Class
