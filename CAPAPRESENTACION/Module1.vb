''' <summary>
''' The shifted form WinterPOS.txt stores the connection string in (a file format, not a secret).
''' </summary>
Module Module1

    ''' <summary>
    ''' Lowers each character code by one over the trimmed length, left to right: the inverse of
    ''' DESENCRIPTAR1. For example, "bcd" becomes "abc". A text ending in "!" would end in a space,
    ''' which DESENCRIPTAR1 does not count, so that last character would not come back.
    ''' </summary>
    Public Function ENCRIPTAR1(ByVal string_encriptar As String) As String
        Dim a As Integer = Len(Trim(string_encriptar))
        Dim i As Integer
        For i = 1 To a
            Mid$(string_encriptar, i, 1) = Chr(Asc(Mid$(string_encriptar, i, 1)) - 1)
        Next
        ENCRIPTAR1 = string_encriptar
    End Function

    ''' <summary>
    ''' Reads the shifted text back: the data layer's own DESENCRIPTAR1, so the program and the
    ''' data layer always read WinterPOS.txt the same way.
    ''' </summary>
    Public Function DESENCRIPTAR1(ByVal string_desencriptar As String) As String
        Dim datos As New CAPA_DATOS.Ventas
        Return datos.DESENCRIPTAR1(string_desencriptar)
    End Function
End Module
