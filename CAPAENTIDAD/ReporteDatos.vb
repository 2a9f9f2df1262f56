''' <summary>
''' One row of a report that copies a grid of Principal2: each report form fills d1 ... d17
''' from the grid's cells and hands the list to the report as the data source "DataSet2".
''' </summary>
Public Class ReporteDatos
    Public Property d1 As String
    Public Property d2 As String
    Public Property d3 As String
    Public Property d4 As String
    Public Property d5 As String
    Public Property d6 As String
    Public Property d7 As String
    Public Property d8 As String
    Public Property d9 As String
    Public Property d10 As String
    Public Property d11 As String
    Public Property d12 As String
    Public Property d13 As String
    Public Property d14 As String
    Public Property d15 As String
    Public Property d16 As String
    Public Property d17 As String
End Class
