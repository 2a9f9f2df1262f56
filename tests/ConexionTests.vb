Public Class ConexionTests
    ' WinterPOS.txt holds the connection string with each character code one lower; the data
    ' layer raises each code by one over the trimmed length of the line.
    <Fact>
    Public Sub DESENCRIPTAR1_SubeCadaCaracterUnCodigoHastaElLargoSinEspacios()
        Dim datos As New CAPA_DATOS.Ventas
        Assert.Equal("Password=x", datos.DESENCRIPTAR1("O`rrvnqc<w"))
        Assert.Equal("bc  ", datos.DESENCRIPTAR1("ab  "))
    End Sub
End Class
