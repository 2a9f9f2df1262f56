Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports CAPA_NEGOCIO
Imports CAPA_ENTIDAD
Imports System.Math


Module cargalaconexion1


    ''' <summary>
    ''' Returns the first column of the first row as a string, so DBNull, no rows and an empty value
    ''' all come back as "" and cannot be told apart.
    ''' </summary>
    Public Function escalar(ByVal sql As Object) As String
        Dim conini As String = ""
        Dim conexion1 As SqlConnection
        'Leer archivo que contiene el servidor y la base
        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser( _
    My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
            conini = MyReader.ReadLine
        End Using
        conini = DESENCRIPTAR1(conini)
        conexion1 = New SqlConnection(conini)
        ' Only failures from here on, such as opening the connection or running the query, are
        ' caught and turned into "s"; a missing WinterPOS.txt throws to the caller instead.
        Try
            Dim vbdevolucion As String = ""
            Dim queryA As SqlCommand
            queryA = New SqlCommand(sql, conexion1)
            conexion1.Open()
            Dim reader As Object = queryA.ExecuteScalar
            conexion1.Close()
            If IsDBNull(reader) Then
                vbdevolucion = ""
            Else
                ' Late-bound conversion turns the scalar into text, for example an integer 5
                ' becomes "5".
                vbdevolucion = reader
                ' When no rows match, ExecuteScalar gives Nothing. Comparing a string with Nothing
                ' is also true for "", so both cases end up as "".
                If vbdevolucion = Nothing Then
                    vbdevolucion = ""
                End If
            End If
            Return vbdevolucion
        Catch ex As Exception
            Return "s"
        Finally
            conexion1.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Sends the full text of tabla\t1.txt as one command, so the file must hold a single batch the
    ''' server accepts without GO separators.
    ''' </summary>
    Public Sub creaTablas()
        Try
            Dim fileReadertabla1 As String = ""
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser( _
    My.Computer.FileSystem.CurrentDirectory & "/tabla\t1.txt")
                fileReadertabla1 = MyReader.ReadToEnd
            End Using
            Dim tabla1 As String = fileReadertabla1
            Dim cons_palabra As String = ""
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser( _
    My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
                cons_palabra = MyReader.ReadLine
            End Using
            cons_palabra = DESENCRIPTAR1(cons_palabra)
            Using con As New SqlConnection(cons_palabra)
                con.Open()
                Dim com As New SqlCommand(tabla1, con)
                com.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            Console.WriteLine(String.Format("Exeception occured: {0}", ex.Message))
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same read-and-execute steps as creaTablas, but with tabla\t2.txt.
    ''' </summary>
    Public Sub creaFilas()
        Try
            Dim fileReadertabla2 As String = ""
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser( _
    My.Computer.FileSystem.CurrentDirectory & "/tabla\t2.txt")
                fileReadertabla2 = MyReader.ReadToEnd
            End Using
            Dim tabla2 As String = fileReadertabla2
            Dim cons_palabra As String = ""
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser( _
    My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
                cons_palabra = MyReader.ReadLine
            End Using
            cons_palabra = DESENCRIPTAR1(cons_palabra)
            Using con As New SqlConnection(cons_palabra)
                con.Open()
                Dim com As New SqlCommand(tabla2, con)
                com.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            Console.WriteLine(String.Format("Exeception occured: {0}", ex.Message))
        End Try
    End Sub

    ''' <summary>
    ''' bnombre is a file name inside the proc folder, and that file's entire text is executed as
    ''' one command.
    ''' </summary>
    Public Sub creaProcedimiento(ByVal bnombre As String)
        Try
            Dim fileReadertabla1 As Object = ""
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser( _
    My.Computer.FileSystem.CurrentDirectory & "\proc/" & bnombre)
                fileReadertabla1 = MyReader.ReadToEnd
            End Using
            Dim tabla1 As Object = fileReadertabla1
            Dim cons_palabra As String = ""
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser( _
    My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
                cons_palabra = MyReader.ReadLine
            End Using
            cons_palabra = DESENCRIPTAR1(cons_palabra)
            Using con As New SqlConnection(cons_palabra)
                con.Open()
                Dim com As New SqlCommand(tabla1, con)
                com.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            Console.WriteLine(String.Format("Exeception occured: {0}", ex.Message))
        End Try
    End Sub
End Module
