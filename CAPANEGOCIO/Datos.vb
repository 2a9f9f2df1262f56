''' <summary>
''' Values the forms share: the connection string, the document a report prints, the shift a
''' cash close prints, and the options a dialog is opened with.
''' </summary>
Public Module Datos
    ''' <summary>The connection string, read from WinterPOS.txt at the start.</summary>
    Public mm As String
    Public numerodedocumento As String
    Public TipodeOperacionReporte As String
    Public NumeroDocumentoInventario As String
    Public reportenumerodeturno As String
    Public reportecodigousuario As String
    Public contraseñaverificar As String
    Public opcionlistadoCliente As Integer
    Public opcionagregarmodificar As Integer
    Public OpcionListadoProductoVenta As Integer
End Module
