' Data access for the sales side. Each database method reads the first line of WinterPOS.txt,
' decodes it into a connection string with DESENCRIPTAR1, opens its own SqlConnection and calls
' one SQL Server stored procedure with values taken from a CAPA_ENTIDAD.Ventas object. Listing
' methods return rows as a DataTable or a list of entities. Capture methods write a single value
' back into ValorSalida. Save methods send header and line values for documents, inventory,
' orders, payments, permissions and products. Most methods put their command on the shared dapprov
' adapter, and whether a failure reaches the caller differs by method.
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.SqlClient
Imports CAPA_ENTIDAD
Public Class Ventas
    ''' <summary>
    ''' Every method except VEN_LISTAR_LISTVIEW and logeo shares this adapter. Each call
    ''' replaces its SelectCommand or InsertCommand with a fresh command, so parameters never
    ''' carry over from an earlier call. Calls on one instance must not overlap.
    ''' </summary>
    Public dapprov As New SqlDataAdapter
    ''' <summary>
    ''' Shifts each character code up by one, left to right, and returns the result. For
    ''' example, "abc" becomes "bcd". The file holds the connection string in this shifted form.
    ''' </summary>
    Function DESENCRIPTAR1(ByVal string_desencriptar As String) As String
        ' The stored line must have no leading or trailing spaces. The count comes from the
        ' trimmed text, but the positions run over the untrimmed text from position 1. An
        ' empty file gives Nothing here, the loop does not run, and Nothing is returned.
        Dim a As Integer = Len(Trim(string_desencriptar))
        ' The counter starts at 1 because Mid$ counts character positions from 1, not 0.
        Dim i As Integer
        ' A blank or all-space line gives a = 0, which makes the range 1 To 0 empty, so the text
        ' comes back unchanged.
        For i = 1 To a
            ' The Mid$ statement replaces the character at position i in the local copy only;
            ' because the parameter is ByVal, the caller's variable still holds the text as read
            ' from the file. Trace for "Hz": position 1 goes from code 72 to 73 and position 2
            ' from 122 to 123, giving "I{".
            Mid$(string_desencriptar, i, 1) = Chr(Asc(Mid$(string_desencriptar, i, 1)) + 1)
        Next
        ' Assigning to the function name sets the return value; nothing else runs after it.
        DESENCRIPTAR1 = string_desencriptar
    End Function
    ''' <summary>
    ''' Returns the VEN_LISTADOS result as a DataTable, typed Object because no return type is
    ''' declared. Errors are shown to the user, then rethrown as a plain Exception that keeps
    ''' only the message, not the original type or stack.
    ''' </summary>
    Function VEN_LISTADO(ByVal obj As CAPA_ENTIDAD.Ventas)
        ' The empty start value is replaced by ReadLine below; it only gives the variable a
        ' defined value before the Using block.
        Dim cadena As String = ""
        ' The path depends on the process's current directory, not on the executable's folder.
        ' Only the first line of the file is used. A missing file throws here, before the Try,
        ' so no message box is shown for it.
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            ' TextFieldParser.ReadLine returns the raw line without splitting it into fields, and
            ' returns Nothing when the file has no lines.
            cadena = objreader.ReadLine
        End Using
        ' The connection string is decoded again on every call; no decoded copy is kept between
        ' calls or on the instance.
        cadena = DESENCRIPTAR1(cadena)
        ' Creating the connection does not open it. A line that decodes to a malformed connection
        ' string makes this constructor throw ArgumentException outside the Try, so no message box
        ' appears for it.
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)

        ' Declared before the Try so the filled table can be returned from inside it. It starts
        ' with no columns, and Fill creates them from the result set.
        Dim dt5Result As New DataTable
        Try
            ' Open is inside the Try in this method, so a failed connection is shown in a message
            ' box and rethrown like any other error.
            ConectarBase.Open()
            ' CreateCommand ties the new command to ConectarBase. Because the connection is
            ' already open, Fill runs on it without opening or closing it itself.
            dapprov.SelectCommand = ConectarBase.CreateCommand
            dapprov.SelectCommand.CommandText = "VEN_LISTADOS"
            ' Without StoredProcedure the name would run as a text batch, and the parameters added
            ' below would not reach the procedure.
            dapprov.SelectCommand.CommandType = CommandType.StoredProcedure
            ' AddWithValue takes the SQL type from the runtime type of OpcionListado, so the
            ' property's current value decides the type the procedure receives.
            dapprov.SelectCommand.Parameters.AddWithValue("@OpcionListado", obj.OpcionListado)
            dapprov.SelectCommand.Parameters.AddWithValue("@dato1", obj.Buscar)
            ' This runs the procedure once, and Fill on the next line runs it a second time.
            ' Any insert or update inside VEN_LISTADOS happens twice, and the rows come only
            ' from the Fill call.
            dapprov.SelectCommand.ExecuteNonQuery()
            ' Fill uses the connection that is already open and leaves it open; the Finally
            ' block disposes it.
            dapprov.Fill(dt5Result)
            ' Return inside the Try still runs the Finally block first, so the connection is
            ' released before the caller gets the table.
            Return dt5Result
        Catch ex As Exception
            ' The user sees the message here, and the caller receives the same text again in
            ' the new exception.
            MsgBox(ex.Message)
            Throw New Exception(ex.Message)
        Finally
            ' Because of the state test, cleanup only happens when Open succeeded. When Open
            ' threw, the connection is left as it was created.
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Dispose()
                ConectarBase.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Same steps as VEN_LISTADO, but against VEN_LISTADOS1, which also runs twice.
    ''' </summary>
    Function VEN_LISTADO1(ByVal obj As CAPA_ENTIDAD.Ventas)
        Dim cadena As String = ""
        ' The file read and decode are repeated in every database method of this class, so any
        ' change to the file's location or format has to be made in each of them.
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)

        Dim dt5Result As New DataTable
        Try
            ConectarBase.Open()
            dapprov.SelectCommand = ConectarBase.CreateCommand
            dapprov.SelectCommand.CommandText = "VEN_LISTADOS1"
            dapprov.SelectCommand.CommandType = CommandType.StoredProcedure
            ' Both parameter names are the same as in VEN_LISTADO, so one entity set up for either
            ' listing can be passed to the other. The two methods differ only in the procedure
            ' name.
            dapprov.SelectCommand.Parameters.AddWithValue("@OpcionListado", obj.OpcionListado)
            dapprov.SelectCommand.Parameters.AddWithValue("@dato1", obj.Buscar)
            dapprov.SelectCommand.ExecuteNonQuery()
            dapprov.Fill(dt5Result)
            Return dt5Result
        Catch ex As Exception
            ' MsgBox is modal, so the method waits until the user dismisses the box before the
            ' exception goes back to the caller.
            MsgBox(ex.Message)
            Throw New Exception(ex.Message)
        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Dispose()
                ConectarBase.Close()
            End If
        End Try
    End Function

    Function VEN_LISTADO_FECHAS(ByVal obj As CAPA_ENTIDAD.Ventas)
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)

        Dim dt5Result As New DataTable
        Try
            ConectarBase.Open()
            dapprov.SelectCommand = ConectarBase.CreateCommand
            ' @OpcionListado picks a branch inside VEN_LISTADOS2, in the same way it does in the
            ' other listing procedures.
            dapprov.SelectCommand.CommandText = "VEN_LISTADOS2"
            dapprov.SelectCommand.CommandType = CommandType.StoredProcedure
            dapprov.SelectCommand.Parameters.AddWithValue("@OpcionListado", obj.OpcionListado)
            ' The SQL type of each date comes from its runtime value. A DateTime is sent as a date
            ' and time, while a string is sent as text and converted by the server to the declared
            ' parameter type.
            dapprov.SelectCommand.Parameters.AddWithValue("@dato1", obj.Fecha1)
            dapprov.SelectCommand.Parameters.AddWithValue("@dato2", obj.Fecha2)
            dapprov.SelectCommand.Parameters.AddWithValue("@dato3", obj.dato1)
            dapprov.SelectCommand.ExecuteNonQuery()
            dapprov.Fill(dt5Result)
            Return dt5Result
        Catch ex As Exception
            MsgBox(ex.Message)
            Throw New Exception(ex.Message)
        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Dispose()
                ConectarBase.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Same steps as VEN_LISTADO, with VEN_LISTADOS3 and the two filter values dato1 and dato2.
    ''' </summary>
    Function VEN_LISTADO_3(ByVal obj As CAPA_ENTIDAD.Ventas)
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)

        Dim dt5Result As New DataTable
        Try
            ConectarBase.Open()
            dapprov.SelectCommand = ConectarBase.CreateCommand
            dapprov.SelectCommand.CommandText = "VEN_LISTADOS3"
            dapprov.SelectCommand.CommandType = CommandType.StoredProcedure
            dapprov.SelectCommand.Parameters.AddWithValue("@OpcionListado", obj.OpcionListado)
            ' Here @dato1 and @dato2 take the dato1 and dato2 properties directly, unlike the date
            ' listing, where the names are shifted.
            dapprov.SelectCommand.Parameters.AddWithValue("@dato1", obj.dato1)
            dapprov.SelectCommand.Parameters.AddWithValue("@dato2", obj.dato2)
            dapprov.SelectCommand.ExecuteNonQuery()
            ' The same three parameters feed VEN_CAPTURAS_3, which reads a single value from this
            ' procedure instead of the whole table.
            dapprov.Fill(dt5Result)
            Return dt5Result
        Catch ex As Exception
            MsgBox(ex.Message)
            Throw New Exception(ex.Message)
        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Dispose()
                ConectarBase.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Runs VEN_LISTADOS3 and stores one value in obj.ValorSalida as text. Errors are shown and
    ''' swallowed, so on failure ValorSalida keeps whatever it held before the call.
    ''' </summary>
    Public Sub VEN_CAPTURAS_3(ByVal obj As CAPA_ENTIDAD.Ventas)
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        ' Open is inside the Try, so a connection failure is also shown and swallowed. The caller
        ' gets no exception and can only judge success by ValorSalida.
        Try
            ConectarBase.Open()
            dapprov.SelectCommand = ConectarBase.CreateCommand
            ' VEN_LISTADOS3 also backs VEN_LISTADO_3, so any option of the procedure can be
            ' reached through either method.
            dapprov.SelectCommand.CommandText = "VEN_LISTADOS3"
            dapprov.SelectCommand.CommandType = CommandType.StoredProcedure
            dapprov.SelectCommand.Parameters.AddWithValue("@OpcionListado", obj.OpcionListado)
            dapprov.SelectCommand.Parameters.AddWithValue("@dato1", obj.dato1)
            dapprov.SelectCommand.Parameters.AddWithValue("@dato2", obj.dato2)
            ' The procedure runs here and again in ExecuteScalar on the next line, so any
            ' change it makes is applied twice.
            dapprov.SelectCommand.ExecuteNonQuery()
            ' ExecuteScalar gives the first column of the first row. With no rows it returns
            ' Nothing, and with a NULL it returns DBNull. Convert.ToString turns both into an
            ' empty string, so ValorSalida cannot tell the two cases apart.
            obj.ValorSalida = Convert.ToString(dapprov.SelectCommand.ExecuteScalar())

        Catch ex As Exception
            ' MsgBoxStyle.Question only chooses the icon. The box still has a single OK button,
            ' and its result is ignored.
            MsgBox(ex.Message, MsgBoxStyle.Question)

        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Dispose()
                ConectarBase.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Reads a single value from VEN_LISTADOS, sending OpcionListado and Buscar, the same pair
    ''' VEN_LISTADO sends. As in VEN_CAPTURAS_3, the procedure runs twice and the first column of
    ''' the first row lands in ValorSalida as text, which is empty for no row or a NULL. Any error,
    ''' including a failed Open, is shown and swallowed.
    ''' </summary>
    Public Sub VEN_CAPTURAS(ByVal obj As CAPA_ENTIDAD.Ventas)
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        Try
            ConectarBase.Open()
            dapprov.SelectCommand = ConectarBase.CreateCommand
            ' VEN_LISTADOS also backs VEN_LISTADO and VEN_LISTAR_LISTVIEW, so a change to one of
            ' its options can affect all three methods.
            dapprov.SelectCommand.CommandText = "VEN_LISTADOS"
            dapprov.SelectCommand.CommandType = CommandType.StoredProcedure
            dapprov.SelectCommand.Parameters.AddWithValue("@OpcionListado", obj.OpcionListado)
            dapprov.SelectCommand.Parameters.AddWithValue("@dato1", obj.Buscar)
            dapprov.SelectCommand.ExecuteNonQuery()
            obj.ValorSalida = Convert.ToString(dapprov.SelectCommand.ExecuteScalar())

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Question)

        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Dispose()
                ConectarBase.Close()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Generic save through VEN_REGISTROS, where OpcionRegistro selects the action. Open sits
    ''' before the Try, so a connection failure reaches the caller. A failure during the call is
    ''' shown in a message box and then rethrown to the caller.
    ''' </summary>
    Public Sub VEN_REGISTROS(ByVal obj As CAPA_ENTIDAD.Ventas)
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        ConectarBase.Open()
        Try

            ' The adapter's InsertCommand only holds the command here. It is run below with
            ' ExecuteNonQuery, not through the adapter's Update.
            dapprov.InsertCommand = ConectarBase.CreateCommand
            ' All fifteen generic values are sent on every call, whatever OpcionRegistro holds. No
            ' value is left out for any option.
            dapprov.InsertCommand.CommandText = "VEN_REGISTROS"
            dapprov.InsertCommand.CommandType = CommandType.StoredProcedure
            ' With CommandType.StoredProcedure, SqlClient binds parameters by name, so the
            ' order of these lines has no effect. Every name must match the procedure's
            ' declaration. A property left as Nothing is sent as not supplied, which fails
            ' unless the procedure gives that parameter a default.
            dapprov.InsertCommand.Parameters.AddWithValue("@OpcionRegistro", obj.OpcionRegistro)
            ' Each value's SQL type is inferred at run time. If a property holds a number on one
            ' call and text on another, the procedure receives different types on the two calls.
            dapprov.InsertCommand.Parameters.AddWithValue("@dato1", obj.dato1)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato2", obj.dato2)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato3", obj.dato3)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato4", obj.dato4)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato5", obj.dato5)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato6", obj.dato6)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato7", obj.dato7)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato8", obj.dato8)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato9", obj.dato9)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato10", obj.dato10)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato11", obj.dato11)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato12", obj.dato12)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato13", obj.dato13)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato14", obj.dato14)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato15", obj.dato15)
            ' The affected-row count that ExecuteNonQuery returns is discarded, so a call that
            ' changes no rows still completes without error.
            dapprov.InsertCommand.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' A bare Throw rethrows the original exception with its stack trace intact, so callers
            ' can catch SqlException here, unlike with the listing methods.
            Throw

        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ' Close comes before Dispose here, the reverse of the listing methods. Dispose
                ' would also close an open connection on its own.
                ConectarBase.Close()
                ConectarBase.Dispose()
            End If
        End Try

    End Sub
    Public Sub VEN_REGISTROIMAGEN(ByVal obj As CAPA_ENTIDAD.Ventas)
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        ConectarBase.Open()
        Try

            dapprov.InsertCommand = ConectarBase.CreateCommand
            ' This method sends three values plus the option to VEN_REGISTROS1, against fifteen
            ' for VEN_REGISTROS.
            dapprov.InsertCommand.CommandText = "VEN_REGISTROS1"
            dapprov.InsertCommand.CommandType = CommandType.StoredProcedure
            dapprov.InsertCommand.Parameters.AddWithValue("@OpcionRegistro", obj.OpcionRegistro)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato1", obj.dato1)
            ' The second argument of AddWithValue is the value, so SqlDbType.Image is only the
            ' starting value. It is replaced by obj.FOTO on the same line, and the parameter's
            ' SqlDbType is never set explicitly.
            dapprov.InsertCommand.Parameters.AddWithValue("@dato2", SqlDbType.Image).Value = obj.FOTO
            dapprov.InsertCommand.Parameters.AddWithValue("@dato3", obj.precioimagen)
            dapprov.InsertCommand.ExecuteNonQuery()

        Catch ex As Exception
            ' No Throw follows, so execution continues after the Finally as if the save had
            ' succeeded.
            MsgBox(ex.Message)

        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Close()
                ConectarBase.Dispose()
            End If
        End Try
    End Sub
    'registro de productos
    Public Sub VEN_REGISTRO_PROD(ByVal obj As CAPA_ENTIDAD.Ventas)
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        ' Open sits outside the Try, so a connection failure reaches the caller. Failures during
        ' the save are shown and then swallowed, with no rethrow.
        ConectarBase.Open()
        Try

            dapprov.InsertCommand = ConectarBase.CreateCommand
            ' All 34 datop fields go to VEN_REGISTROPROD in one call. A new field needs a
            ' matching line here and a matching parameter in the procedure.
            dapprov.InsertCommand.CommandText = "VEN_REGISTROPROD"
            dapprov.InsertCommand.CommandType = CommandType.StoredProcedure
            ' The value names here carry a p (@datop1 onward), so VEN_REGISTROPROD does not share
            ' the @dato names used by VEN_REGISTROS.
            dapprov.InsertCommand.Parameters.AddWithValue("@OpcionRegistro", obj.OpcionRegistro)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop1", obj.datop1)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop2", obj.datop2)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop3", obj.datop3)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop4", obj.datop4)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop5", obj.datop5)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop6", obj.datop6)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop7", obj.datop7)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop8", obj.datop8)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop9", obj.datop9)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop10", obj.datop10)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop11", obj.datop11)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop12", obj.datop12)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop13", obj.datop13)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop14", obj.datop14)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop15", obj.datop15)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop16", obj.datop16)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop17", obj.datop17)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop18", obj.datop18)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop19", obj.datop19)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop20", obj.datop20)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop21", obj.datop21)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop22", obj.datop22)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop23", obj.datop23)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop24", obj.datop24)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop25", obj.datop25)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop26", obj.datop26)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop27", obj.datop27)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop28", obj.datop28)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop29", obj.datop29)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop30", obj.datop30)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop31", obj.datop31)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop32", obj.datop32)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop33", obj.datop33)
            dapprov.InsertCommand.Parameters.AddWithValue("@datop34", obj.datop34)
            ' The procedure runs once, and the returned row count is ignored.
            dapprov.InsertCommand.ExecuteNonQuery()

        Catch ex As Exception
            ' No Throw here, so a failed product save returns normally after the message box.
            MsgBox(ex.Message)

        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Close()
                ConectarBase.Dispose()
            End If
        End Try

    End Sub
    'lisview
    Function VEN_LISTAR_LISTVIEW(ByVal obj As CAPA_ENTIDAD.Ventas) As List(Of CAPA_ENTIDAD.Ventas)
        ' Fills a list for a ListView from VEN_LISTADOS. It uses this local adapter rather
        ' than dapprov, so it leaves the shared adapter's commands untouched.
        Dim ad As New SqlDataAdapter()
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        ' Open sits outside the Try, so a connection failure reaches the caller without a message
        ' box. Failures after it are shown and then rethrown as a plain Exception.
        ConectarBase.Open()
        Try
            Dim cmd As New SqlCommand
            Dim dr As SqlDataReader
            Dim lista As New List(Of CAPA_ENTIDAD.Ventas)
            Dim p As CAPA_ENTIDAD.Ventas
            ' CreateCommand binds the command to ConectarBase. The local adapter only holds it,
            ' because Fill is never called on ad.
            ad.SelectCommand = ConectarBase.CreateCommand
            ad.SelectCommand.CommandText = "VEN_LISTADOS"
            ad.SelectCommand.CommandType = CommandType.StoredProcedure
            ' Same procedure and parameters as VEN_LISTADO, so an entity set up for the table
            ' listing also works for this list.
            ad.SelectCommand.Parameters.AddWithValue("@OpcionListado", obj.OpcionListado)
            ad.SelectCommand.Parameters.AddWithValue("@dato1", obj.Buscar)
            ' The procedure runs here and again in ExecuteReader on the next line.
            ad.SelectCommand.ExecuteNonQuery()
            ' The reader is not closed explicitly; disposing the connection in Finally closes
            ' it.
            dr = ad.SelectCommand.ExecuteReader()
            ' HasRows guards the loop, but Read would also return False at once on an empty
            ' result, so both paths give an empty list.
            If dr.HasRows Then
                While dr.Read
                    ' A new entity for each row keeps every list item separate. Reusing one object
                    ' would make every item show the last row's values.
                    p = New CAPA_ENTIDAD.Ventas
                    ' The result set must have at least three columns, and any further columns
                    ' are ignored. NULL values become empty strings through Convert.ToString.
                    p.lis1 = Convert.ToString(dr(0))
                    p.lis2 = Convert.ToString(dr(1))
                    p.lis3 = Convert.ToString(dr(2))
                    lista.Add(p)
                End While

            End If
            ' With no rows, the returned list is empty, not Nothing.
            Return lista
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Rethrown as a plain Exception that keeps only the message, the same as in
            ' VEN_LISTADO.
            Throw New Exception(ex.Message)
        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Dispose()
                ConectarBase.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Saves an inventory movement through VEN_GUARDADOI. Header fields and line fields, such
    ''' as EncabeDetalle and nrolinea, travel together on every call. Failures are shown in a
    ''' message box and then rethrown to the caller.
    ''' </summary>
    Public Sub GUARDADO_INVENTARIO(ByVal obj As CAPA_ENTIDAD.Ventas)
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        ' Open is outside the Try, so a connection failure reaches the caller without a message
        ' box.
        ConectarBase.Open()
        Try

            dapprov.InsertCommand = ConectarBase.CreateCommand
            dapprov.InsertCommand.CommandText = "VEN_GUARDADOI"
            dapprov.InsertCommand.CommandType = CommandType.StoredProcedure

            dapprov.InsertCommand.Parameters.AddWithValue("@TipoInventario", obj.TipoInventario)
            dapprov.InsertCommand.Parameters.AddWithValue("@EncabeDetalle", obj.EncabeDetalle)
            dapprov.InsertCommand.Parameters.AddWithValue("@Estacion", obj.Estacion)
            ' The procedure's parameter is @CodUsua while the property is codusua. The string is
            ' what must match the procedure.
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUsua", obj.codusua)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUbiGeneral", obj.CodUbiGeneral)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUbiGeneral2", obj.CodUbiGeneral2)
            ' MontoTotal and TotalCosto are passed as the caller set them. Nothing here derives
            ' TotalCosto from cantidad and Costo.
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoTotal", obj.MontoTotal)
            dapprov.InsertCommand.Parameters.AddWithValue("@NumeroOperacion", obj.NumeroOperacion)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodProd", obj.CodProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@cantidad", obj.cantidad)
            dapprov.InsertCommand.Parameters.AddWithValue("@Costo", obj.Costo)
            dapprov.InsertCommand.Parameters.AddWithValue("@TotalCosto", obj.TotalCosto)
            ' nrolinea is sent as the caller set it. No line counter is kept in this class, so
            ' numbering the lines is the caller's job.
            dapprov.InsertCommand.Parameters.AddWithValue("@nrolinea", obj.nrolinea)
            dapprov.InsertCommand.Parameters.AddWithValue("@DescripProd", obj.DescripProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@Comentario", obj.Comentario)
            ' @EsVencimiento receives the Esvenci property. Because the names differ, renaming the
            ' property does not change the parameter name sent.
            dapprov.InsertCommand.Parameters.AddWithValue("@EsVencimiento", obj.Esvenci)
            ' @Nlore is the procedure's parameter name and receives Nlote; the spelling must
            ' stay as the procedure declares it.
            dapprov.InsertCommand.Parameters.AddWithValue("@Nlore", obj.Nlote)
            ' @Fvencimiento takes FechaV. Like the other values, its SQL type comes from the
            ' runtime type of the property.
            dapprov.InsertCommand.Parameters.AddWithValue("@Fvencimiento", obj.FechaV)
            ' The three prices go only to VEN_GUARDADOI. GUARDADO_PEDIDO sends the same fields
            ' without them.
            dapprov.InsertCommand.Parameters.AddWithValue("@precio1", obj.precio1)
            dapprov.InsertCommand.Parameters.AddWithValue("@precio2", obj.precio2)
            dapprov.InsertCommand.Parameters.AddWithValue("@precio3", obj.precio3)
            dapprov.InsertCommand.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' A bare Throw keeps the original exception and its stack trace after the message box.
            Throw

        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Close()
                ConectarBase.Dispose()
            End If
        End Try

    End Sub
    'GUARDAR DOCUMENTO PEDIDO
    Public Sub GUARDADO_PEDIDO(ByVal obj As CAPA_ENTIDAD.Ventas)
        ' Saves one order line with its header values through VEN_GUARDADOP. Open sits outside the
        ' Try, so a connection failure reaches the caller directly. Later failures are shown and
        ' then rethrown.
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        ConectarBase.Open()
        Try

            dapprov.InsertCommand = ConectarBase.CreateCommand
            ' Same fields as GUARDADO_INVENTARIO except the three prices, sent to
            ' VEN_GUARDADOP.
            dapprov.InsertCommand.CommandText = "VEN_GUARDADOP"
            dapprov.InsertCommand.CommandType = CommandType.StoredProcedure

            dapprov.InsertCommand.Parameters.AddWithValue("@TipoInventario", obj.TipoInventario)
            dapprov.InsertCommand.Parameters.AddWithValue("@EncabeDetalle", obj.EncabeDetalle)
            dapprov.InsertCommand.Parameters.AddWithValue("@Estacion", obj.Estacion)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUsua", obj.codusua)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUbiGeneral", obj.CodUbiGeneral)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUbiGeneral2", obj.CodUbiGeneral2)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoTotal", obj.MontoTotal)
            dapprov.InsertCommand.Parameters.AddWithValue("@NumeroOperacion", obj.NumeroOperacion)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodProd", obj.CodProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@cantidad", obj.cantidad)
            dapprov.InsertCommand.Parameters.AddWithValue("@Costo", obj.Costo)
            dapprov.InsertCommand.Parameters.AddWithValue("@TotalCosto", obj.TotalCosto)
            dapprov.InsertCommand.Parameters.AddWithValue("@nrolinea", obj.nrolinea)
            dapprov.InsertCommand.Parameters.AddWithValue("@DescripProd", obj.DescripProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@Comentario", obj.Comentario)
            dapprov.InsertCommand.Parameters.AddWithValue("@EsVencimiento", obj.Esvenci)
            ' This procedure's parameter is also spelled @Nlore and carries Nlote, so both save
            ' procedures must keep that spelling.
            dapprov.InsertCommand.Parameters.AddWithValue("@Nlore", obj.Nlote)
            dapprov.InsertCommand.Parameters.AddWithValue("@Fvencimiento", obj.FechaV)

            dapprov.InsertCommand.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            Throw

        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Close()
                ConectarBase.Dispose()
            End If
        End Try

    End Sub
    'GUARDAR DOCUMENTO DE VENTA
    Public Sub GUARDAD_VENTA(ByVal obj As CAPA_ENTIDAD.Ventas)
        ' Saves one sale line with its document values through VEN_GUARDARF. Open sits outside the
        ' Try, so a connection failure reaches the caller. Failures during the save are shown and
        ' then rethrown with their original stack.
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        ConectarBase.Open()
        Try

            dapprov.InsertCommand = ConectarBase.CreateCommand
            ' Sale document. ONumero is sent as @DocumentoA here, but as @ONumero in
            ' GUARDAD_DEVOLUCION; each name must match its own procedure.
            dapprov.InsertCommand.CommandText = "VEN_GUARDARF"
            dapprov.InsertCommand.CommandType = CommandType.StoredProcedure

            ' Blank lines split the values into two groups: document values up to @NroTurno, and
            ' product values from @NumeroTicket on. Both groups travel in each call.
            dapprov.InsertCommand.Parameters.AddWithValue("@EncabeDetalle", obj.EncabeDetalle)
            dapprov.InsertCommand.Parameters.AddWithValue("@CostoTotal", obj.CostoTotal)
            dapprov.InsertCommand.Parameters.AddWithValue("@Estacion", obj.Estacion)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUsua", obj.codusua)
            dapprov.InsertCommand.Parameters.AddWithValue("@codvend", obj.codvend)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodClie", obj.codclie)
            dapprov.InsertCommand.Parameters.AddWithValue("@DescripClie", obj.desclie)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUbiGeneral", obj.CodUbiGeneral)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoBase", obj.MontoBase)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoNeto", obj.MontoNeto)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoImpuesto", obj.MontoImpuesto)
            ' vuelto, efectivo, tarjeta and cheque are sent as the caller set them. No total or
            ' change is computed in this method.
            dapprov.InsertCommand.Parameters.AddWithValue("@vuelto", obj.vuelto)
            dapprov.InsertCommand.Parameters.AddWithValue("@efectivo", obj.efectivo)
            dapprov.InsertCommand.Parameters.AddWithValue("@tarjeta", obj.tarjeta)
            dapprov.InsertCommand.Parameters.AddWithValue("@cheque", obj.cheque)
            dapprov.InsertCommand.Parameters.AddWithValue("@descuento", obj.descuento)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoLetra", obj.MontoLetra)
            ' @PERIODO is written in capitals in the command but filled from Periodo. The string
            ' must match the procedure's parameter name.
            dapprov.InsertCommand.Parameters.AddWithValue("@PERIODO", obj.Periodo)
            dapprov.InsertCommand.Parameters.AddWithValue("@Notas", obj.Notas)
            dapprov.InsertCommand.Parameters.AddWithValue("@DocumentoA", obj.ONumero)
            dapprov.InsertCommand.Parameters.AddWithValue("@TipoD", obj.TipoD)
            ' NroTurno is sent for sales, returns and payments, but not for quotes or held
            ' documents.
            dapprov.InsertCommand.Parameters.AddWithValue("@NroTurno", obj.NroTurno)


            dapprov.InsertCommand.Parameters.AddWithValue("@NumeroTicket", obj.NumeroTicket)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodProd", obj.CodProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUbicaProd", obj.CodUbicaProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@cantidad", obj.cantidad)
            dapprov.InsertCommand.Parameters.AddWithValue("@DescripProd", obj.DescripProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoTotalProd", obj.MontoTotalProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoProd", obj.MontoProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoSinImpuesto", obj.MontoSinImpuesto)
            dapprov.InsertCommand.Parameters.AddWithValue("@nrolinea", obj.nrolinea)

            ' ExDecimal and ProdServicio close the product group, and all four document save
            ' methods send them.
            dapprov.InsertCommand.Parameters.AddWithValue("@ExDecimal", obj.ExDecimal)
            dapprov.InsertCommand.Parameters.AddWithValue("@ProdServicio", obj.ProdServicio)

            ' One call writes one product line together with the document values. A document with
            ' several lines needs one call per line.
            dapprov.InsertCommand.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Rethrowing after the message box means the user sees the error and the caller must
            ' also handle it.
            Throw

        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Close()
                ConectarBase.Dispose()
            End If
        End Try

    End Sub
    'GUARDAR COTISACION
    Public Sub GUARDAD_COTISACION(ByVal obj As CAPA_ENTIDAD.Ventas)
        ' Saves one quote line with its document values through VEN_GUARDARC. Connection and error
        ' handling match GUARDAD_VENTA: Open is outside the Try, and failures are rethrown after
        ' the message box.
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        ConectarBase.Open()
        Try

            dapprov.InsertCommand = ConectarBase.CreateCommand
            ' Quote. Same fields as a sale, except that @DocumentoA, @TipoD and @NroTurno are
            ' not sent.
            dapprov.InsertCommand.CommandText = "VEN_GUARDARC"
            dapprov.InsertCommand.CommandType = CommandType.StoredProcedure

            dapprov.InsertCommand.Parameters.AddWithValue("@EncabeDetalle", obj.EncabeDetalle)
            dapprov.InsertCommand.Parameters.AddWithValue("@CostoTotal", obj.CostoTotal)
            dapprov.InsertCommand.Parameters.AddWithValue("@Estacion", obj.Estacion)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUsua", obj.codusua)
            dapprov.InsertCommand.Parameters.AddWithValue("@codvend", obj.codvend)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodClie", obj.codclie)
            dapprov.InsertCommand.Parameters.AddWithValue("@DescripClie", obj.desclie)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUbiGeneral", obj.CodUbiGeneral)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoBase", obj.MontoBase)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoNeto", obj.MontoNeto)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoImpuesto", obj.MontoImpuesto)
            dapprov.InsertCommand.Parameters.AddWithValue("@vuelto", obj.vuelto)
            dapprov.InsertCommand.Parameters.AddWithValue("@efectivo", obj.efectivo)
            dapprov.InsertCommand.Parameters.AddWithValue("@tarjeta", obj.tarjeta)
            dapprov.InsertCommand.Parameters.AddWithValue("@cheque", obj.cheque)
            dapprov.InsertCommand.Parameters.AddWithValue("@descuento", obj.descuento)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoLetra", obj.MontoLetra)
            dapprov.InsertCommand.Parameters.AddWithValue("@PERIODO", obj.Periodo)
            dapprov.InsertCommand.Parameters.AddWithValue("@Notas", obj.Notas)
            dapprov.InsertCommand.Parameters.AddWithValue("@NumeroTicket", obj.NumeroTicket)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodProd", obj.CodProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUbicaProd", obj.CodUbicaProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@cantidad", obj.cantidad)
            dapprov.InsertCommand.Parameters.AddWithValue("@DescripProd", obj.DescripProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoTotalProd", obj.MontoTotalProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoProd", obj.MontoProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoSinImpuesto", obj.MontoSinImpuesto)
            dapprov.InsertCommand.Parameters.AddWithValue("@nrolinea", obj.nrolinea)

            dapprov.InsertCommand.Parameters.AddWithValue("@ExDecimal", obj.ExDecimal)
            dapprov.InsertCommand.Parameters.AddWithValue("@ProdServicio", obj.ProdServicio)

            ' The procedure runs once, and the returned row count is ignored.
            dapprov.InsertCommand.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            Throw

        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Close()
                ConectarBase.Dispose()
            End If
        End Try

    End Sub
    'GUARDAR DOCUMENTO DEVOLUVION
    Public Sub GUARDAD_DEVOLUCION(ByVal obj As CAPA_ENTIDAD.Ventas)
        ' Saves one return line with its document values through VEN_GUARDARD. Like GUARDAD_VENTA,
        ' it opens outside the Try and rethrows after the message box.
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        ConectarBase.Open()
        Try

            dapprov.InsertCommand = ConectarBase.CreateCommand
            ' Return. Sends ONumero and NroTurno, but not TipoD.
            dapprov.InsertCommand.CommandText = "VEN_GUARDARD"
            dapprov.InsertCommand.CommandType = CommandType.StoredProcedure

            dapprov.InsertCommand.Parameters.AddWithValue("@EncabeDetalle", obj.EncabeDetalle)
            dapprov.InsertCommand.Parameters.AddWithValue("@CostoTotal", obj.CostoTotal)
            dapprov.InsertCommand.Parameters.AddWithValue("@Estacion", obj.Estacion)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUsua", obj.codusua)
            dapprov.InsertCommand.Parameters.AddWithValue("@codvend", obj.codvend)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodClie", obj.codclie)
            dapprov.InsertCommand.Parameters.AddWithValue("@DescripClie", obj.desclie)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUbiGeneral", obj.CodUbiGeneral)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoBase", obj.MontoBase)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoNeto", obj.MontoNeto)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoImpuesto", obj.MontoImpuesto)
            dapprov.InsertCommand.Parameters.AddWithValue("@vuelto", obj.vuelto)
            dapprov.InsertCommand.Parameters.AddWithValue("@efectivo", obj.efectivo)
            dapprov.InsertCommand.Parameters.AddWithValue("@tarjeta", obj.tarjeta)
            dapprov.InsertCommand.Parameters.AddWithValue("@cheque", obj.cheque)
            dapprov.InsertCommand.Parameters.AddWithValue("@descuento", obj.descuento)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoLetra", obj.MontoLetra)
            dapprov.InsertCommand.Parameters.AddWithValue("@PERIODO", obj.Periodo)
            dapprov.InsertCommand.Parameters.AddWithValue("@ONumero", obj.ONumero)
            dapprov.InsertCommand.Parameters.AddWithValue("@Notas", obj.Notas)
            dapprov.InsertCommand.Parameters.AddWithValue("@NroTurno", obj.NroTurno)

            dapprov.InsertCommand.Parameters.AddWithValue("@NumeroTicket", obj.NumeroTicket)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodProd", obj.CodProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUbicaProd", obj.CodUbicaProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@cantidad", obj.cantidad)
            dapprov.InsertCommand.Parameters.AddWithValue("@DescripProd", obj.DescripProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoTotalProd", obj.MontoTotalProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoProd", obj.MontoProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoSinImpuesto", obj.MontoSinImpuesto)
            dapprov.InsertCommand.Parameters.AddWithValue("@nrolinea", obj.nrolinea)

            dapprov.InsertCommand.Parameters.AddWithValue("@ExDecimal", obj.ExDecimal)
            dapprov.InsertCommand.Parameters.AddWithValue("@ProdServicio", obj.ProdServicio)

            dapprov.InsertCommand.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' A bare Throw keeps the original exception type, so a caller can tell a SqlException
            ' from other errors.
            Throw

        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Close()
                ConectarBase.Dispose()
            End If
        End Try

    End Sub
    'documento en espera
    Public Sub GUARDAD_DOCUMENTO_ESPERA(ByVal obj As CAPA_ENTIDAD.Ventas)
        ' Saves one held-document line through VEN_GUARDARDE. Its fields match a quote's exactly.
        ' Connection and error handling match GUARDAD_VENTA, rethrowing after the message box.
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        ConectarBase.Open()
        Try

            dapprov.InsertCommand = ConectarBase.CreateCommand
            ' Held document. Same fields as a quote, with no document reference and no turn
            ' number.
            dapprov.InsertCommand.CommandText = "VEN_GUARDARDE"
            dapprov.InsertCommand.CommandType = CommandType.StoredProcedure

            dapprov.InsertCommand.Parameters.AddWithValue("@EncabeDetalle", obj.EncabeDetalle)
            dapprov.InsertCommand.Parameters.AddWithValue("@CostoTotal", obj.CostoTotal)
            dapprov.InsertCommand.Parameters.AddWithValue("@Estacion", obj.Estacion)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUsua", obj.codusua)
            dapprov.InsertCommand.Parameters.AddWithValue("@codvend", obj.codvend)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodClie", obj.codclie)
            dapprov.InsertCommand.Parameters.AddWithValue("@DescripClie", obj.desclie)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUbiGeneral", obj.CodUbiGeneral)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoBase", obj.MontoBase)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoNeto", obj.MontoNeto)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoImpuesto", obj.MontoImpuesto)
            dapprov.InsertCommand.Parameters.AddWithValue("@vuelto", obj.vuelto)
            dapprov.InsertCommand.Parameters.AddWithValue("@efectivo", obj.efectivo)
            dapprov.InsertCommand.Parameters.AddWithValue("@tarjeta", obj.tarjeta)
            dapprov.InsertCommand.Parameters.AddWithValue("@cheque", obj.cheque)
            dapprov.InsertCommand.Parameters.AddWithValue("@descuento", obj.descuento)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoLetra", obj.MontoLetra)
            dapprov.InsertCommand.Parameters.AddWithValue("@PERIODO", obj.Periodo)
            dapprov.InsertCommand.Parameters.AddWithValue("@Notas", obj.Notas)
            dapprov.InsertCommand.Parameters.AddWithValue("@NumeroTicket", obj.NumeroTicket)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodProd", obj.CodProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUbicaProd", obj.CodUbicaProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@cantidad", obj.cantidad)
            dapprov.InsertCommand.Parameters.AddWithValue("@DescripProd", obj.DescripProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoTotalProd", obj.MontoTotalProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoProd", obj.MontoProd)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoSinImpuesto", obj.MontoSinImpuesto)
            dapprov.InsertCommand.Parameters.AddWithValue("@nrolinea", obj.nrolinea)

            dapprov.InsertCommand.Parameters.AddWithValue("@ExDecimal", obj.ExDecimal)
            dapprov.InsertCommand.Parameters.AddWithValue("@ProdServicio", obj.ProdServicio)

            dapprov.InsertCommand.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            Throw

        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Close()
                ConectarBase.Dispose()
            End If
        End Try

    End Sub
    'GUARDAR ABONO
    Public Sub GUARDAD_ABONO(ByVal obj As CAPA_ENTIDAD.Ventas)
        ' Saves a customer payment through VEN_GUARDARA. Open sits outside the Try, so a
        ' connection failure reaches the caller. Failures during the save are only shown in a
        ' message box. There is no Throw, unlike the other GUARDAD_ methods, so the caller returns
        ' normally.
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        ConectarBase.Open()
        Try

            dapprov.InsertCommand = ConectarBase.CreateCommand
            ' Customer payment. Only header fields are sent; there are no product or line
            ' parameters.
            dapprov.InsertCommand.CommandText = "VEN_GUARDARA"
            dapprov.InsertCommand.CommandType = CommandType.StoredProcedure

            dapprov.InsertCommand.Parameters.AddWithValue("@Estacion", obj.Estacion)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodUsua", obj.codusua)
            dapprov.InsertCommand.Parameters.AddWithValue("@codvend", obj.codvend)
            dapprov.InsertCommand.Parameters.AddWithValue("@CodClie", obj.codclie)
            dapprov.InsertCommand.Parameters.AddWithValue("@DescripClie", obj.desclie)
            ' MontoBase is the only amount sent. MontoNeto, the tax and the payment split that the
            ' sale sends are not sent.
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoBase", obj.MontoBase)
            dapprov.InsertCommand.Parameters.AddWithValue("@MontoLetra", obj.MontoLetra)
            dapprov.InsertCommand.Parameters.AddWithValue("@Notas", obj.Notas)
            dapprov.InsertCommand.Parameters.AddWithValue("@NroTurno", obj.NroTurno)

            dapprov.InsertCommand.ExecuteNonQuery()

        Catch ex As Exception
            ' Swallowed here, so after a failed payment the method returns as if it had succeeded.
            MsgBox(ex.Message)

        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Close()
                ConectarBase.Dispose()
            End If
        End Try

    End Sub

    Function logeo(ByVal n As String, ByVal cl As String, ByVal obj As CAPA_ENTIDAD.Ventas) As Boolean
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        Dim cmd As New SqlCommand

        ' The three parameters are built by hand so @validar can be marked as a bit output before
        ' it is added. AddWithValue would add it as an input.
        Dim usuario As New SqlClient.SqlParameter
        Dim clave As New SqlClient.SqlParameter
        Dim validar As New SqlClient.SqlParameter
        ' The n and cl arguments are overwritten here, so only obj.usu and obj.cla reach the
        ' procedure, whatever the caller passes.
        n = obj.usu
        cl = obj.cla
        Try
            ConectarBase.Open()
            cmd = ConectarBase.CreateCommand
            ' VEN_LOGIN receives exactly three parameters: two inputs and one output.
            cmd.CommandText = "VEN_LOGIN"
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Connection = ConectarBase

            usuario.ParameterName = "@nombre"
            clave.ParameterName = "@clave"
            validar.ParameterName = "@validar"
            usuario.Value = n
            clave.Value = cl

            ' A bit output parameter; VEN_LOGIN must assign it for the result below to be
            ' read.
            validar.Direction = ParameterDirection.Output
            validar.SqlDbType = SqlDbType.Bit
            ' Bit is a fixed-size type, so this size setting does not change the value read back.
            validar.Size = 1

            cmd.Parameters.Add(usuario)
            cmd.Parameters.Add(clave)
            cmd.Parameters.Add(validar)
            ' Only the output parameter is used. The procedure runs once, and the row count is
            ' discarded.
            cmd.ExecuteNonQuery()


        Catch ex As Exception
            ' Throw ex rethrows the same exception object, but its stack trace restarts at
            ' this line.
            Throw ex
        Finally
            ' When Open fails, Finally sees a closed connection and skips cleanup, and the
            ' exception leaves the method before the Return.
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Close()
                ConectarBase.Dispose()
            End If
        End Try
        ' Output values stay on the parameter after the connection is closed, so reading it
        ' after Finally is valid. If VEN_LOGIN never assigns @validar, its value is DBNull and
        ' CBool throws InvalidCastException.
        Return CBool(validar.Value)

    End Function

    ''' <summary>
    ''' Saves permission flags through VEN_REGISTROS_Per. dato1 goes with the flags, which are
    ''' grouped by the comments below.
    ''' </summary>
    Public Sub VEN_REGISTROS_PERMISOS(ByVal obj As CAPA_ENTIDAD.Ventas)
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        ' Open sits outside the Try, so a connection failure reaches the caller. Failures during
        ' the save are only shown, and the method then returns normally.
        ConectarBase.Open()
        Try

            dapprov.InsertCommand = ConectarBase.CreateCommand
            ' The adapter's InsertCommand only holds this command. It runs once through
            ' ExecuteNonQuery below.
            dapprov.InsertCommand.CommandText = "VEN_REGISTROS_Per"
            dapprov.InsertCommand.CommandType = CommandType.StoredProcedure
            dapprov.InsertCommand.Parameters.AddWithValue("@OpcionRegistro", obj.OpcionRegistro)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato1", obj.dato1)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe", obj.Pe)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe1", obj.Pe1)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe2", obj.Pe2)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe3", obj.Pe3)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe4", obj.Pe4)
            'administrador
            dapprov.InsertCommand.Parameters.AddWithValue("@pe5", obj.Pe5)
            ' The names jump from @pe5 to @pe11, so no @pe6 to @pe10 are sent. The procedure must
            ' not require them without defaults.
            dapprov.InsertCommand.Parameters.AddWithValue("@pe11", obj.Pe11)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe12", obj.Pe12)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe13", obj.Pe13)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe14", obj.Pe14)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe15", obj.Pe15)
            'ventas
            dapprov.InsertCommand.Parameters.AddWithValue("@pe21", obj.Pe21)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe22", obj.Pe22)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe23", obj.Pe23)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe24", obj.Pe24)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe25", obj.Pe25)
            'inventario
            dapprov.InsertCommand.Parameters.AddWithValue("@pe31", obj.Pe31)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe32", obj.Pe32)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe33", obj.Pe33)
            'reporte
            dapprov.InsertCommand.Parameters.AddWithValue("@pe41", obj.Pe41)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe42", obj.Pe42)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe43", obj.Pe43)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe44", obj.Pe44)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe45", obj.Pe45)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe46", obj.Pe46)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe47", obj.Pe47)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe48", obj.Pe48)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe49", obj.Pe49)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe50", obj.Pe50)

            ' @ValorP sits among the flags, but binding is by name, so its position in this
            ' list has no effect.
            dapprov.InsertCommand.Parameters.AddWithValue("@ValorP", obj.ValorP)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe51", obj.Pe51)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe52", obj.Pe52)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe53", obj.Pe53)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe54", obj.Pe54)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe55", obj.Pe55)
            dapprov.InsertCommand.Parameters.AddWithValue("@pe56", obj.Pe56)

            dapprov.InsertCommand.ExecuteNonQuery()

        Catch ex As Exception
            ' No Throw: a failed permission save returns normally after the message box.
            MsgBox(ex.Message)

        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Close()
                ConectarBase.Dispose()
            End If
        End Try

    End Sub
    Public Sub VEN_REGISTRO_RECOR(ByVal obj As CAPA_ENTIDAD.Ventas)
        Dim cadena As String = ""
        Using objreader As New FileIO.TextFieldParser(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            cadena = objreader.ReadLine
        End Using
        cadena = DESENCRIPTAR1(cadena)
        Dim ConectarBase As New SqlClient.SqlConnection(cadena)
        ConectarBase.Open()
        Try

            dapprov.InsertCommand = ConectarBase.CreateCommand
            dapprov.InsertCommand.CommandText = "VEN_REGISTROS_RECOR"
            dapprov.InsertCommand.CommandType = CommandType.StoredProcedure
            dapprov.InsertCommand.Parameters.AddWithValue("@OpcionRegistro", obj.OpcionRegistro)
            ' @dato1 takes fechare, not the dato1 property, so callers must set fechare for this
            ' method.
            dapprov.InsertCommand.Parameters.AddWithValue("@dato1", obj.fechare)
            ' @dato2 and @dato3 take datop2 and datop4 and skip datop3, so an entity already
            ' filled for VEN_REGISTRO_PROD can supply them.
            dapprov.InsertCommand.Parameters.AddWithValue("@dato2", obj.datop2)
            dapprov.InsertCommand.Parameters.AddWithValue("@dato3", obj.datop4)

            dapprov.InsertCommand.ExecuteNonQuery()

        Catch ex As Exception
            ' Swallowed like the other save methods without a rethrow, so the caller cannot detect
            ' the failure.
            MsgBox(ex.Message)

        Finally
            If ConectarBase.State = ConnectionState.Open Then
                ConectarBase.Close()
                ConectarBase.Dispose()
            End If
        End Try

    End Sub
End Class
