' Collects SQL Server connection settings for server, database, user and password, tests them by
' opening a connection, and can save them. CadenaConexion turns the four fields into a connection
' string, and both buttons use it. Button1 only reports whether the connection opens. Button28
' also writes the string to WinterPOS.txt in the current directory, after passing it through
' Module1.ENCRIPTAR1. It then reloads Login2 or shows Login2's PictureBox6, depending on the
' outcome.
Imports System.IO
Imports System.Security.Cryptography


Public Class Conexion

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcontraseña.TextChanged

    End Sub

    Private Sub Conexion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Offers a default server made of this machine's name plus the SQLWP instance, e.g. a
            ' computer named CAJA1 gives "CAJA1\SQLWP"; selecting index 0 copies it into the text.
            tservidor.Items.Add(SystemInformation.ComputerName & "\SQLWP")
            tservidor.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses SQL Server authentication with the fields as typed (untrimmed); the builder handles
    ''' quoting of values such as passwords containing semicolons.
    ''' </summary>
    Private Function CadenaConexion() As String
        Dim cadena As New SqlClient.SqlConnectionStringBuilder
        cadena.DataSource = tservidor.Text
        cadena.InitialCatalog = tbasededatos.Text
        cadena.UserID = tusuario.Text
        cadena.Password = tcontraseña.Text
        Return cadena.ConnectionString
    End Function

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Try
            ' Fields are trimmed only for this check, so whitespace-only input counts as empty.
            If tservidor.Text.Trim = "" Or tbasededatos.Text.Trim = "" Or tusuario.Text.Trim = "" Or tcontraseña.Text.Trim = "" Then
                MsgBox("DEBES INGRESAR DATOS", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "DATOS VACIOS")
            Else


                Dim conn As New SqlClient.SqlConnection

                conn.ConnectionString = CadenaConexion()
                Try
                    ' Opening and closing only proves the settings reach the server; an
                    ' SqlException skips straight to its handler, so nothing is saved.
                    conn.Open()
                    conn.Close()

                    ' Creates the file empty if absent; the write below uses append False and
                    ' replaces any existing contents.
                    If File.Exists(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt") Then
                    Else
                        Dim fs As FileStream

                        fs = File.Create(My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt")
                        fs.Close()
                    End If

                    Dim nuevasconexionesencriptadas As String = CadenaConexion()

                    Try
                        Dim filename As String = My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt"


                        ' The saved text is ENCRIPTAR1's output, so whatever reads WinterPOS.txt
                        ' must reverse that step.
                        nuevasconexionesencriptadas = Module1.ENCRIPTAR1(nuevasconexionesencriptadas)
                        My.Computer.FileSystem.WriteAllText(filename, nuevasconexionesencriptadas, False)

                    Catch ex As Exception
                        ' Passes any write failure to the outer handler, which shows the message
                        ' and makes PictureBox6 visible.
                        Throw
                    End Try

                    MsgBox("Datos Guardados Correctamento", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Correcto")
                    ' Login2 reloads and hides PictureBox6 only after a successful save.
                    Login2.LOADC()
                    Login2.PictureBox6.Visible = False
                    Me.Close()
                    Me.Dispose()


                Catch err As SqlClient.SqlException
                    MsgBox("LA CONEXION ES INCORRECTA", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Incorrecto")
                    Login2.PictureBox6.Visible = True

                Finally
                    ' Runs on success and failure alike, even after the form has been closed
                    ' above.
                    conn.Dispose()
                End Try



            End If


        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Comuniquese con el Administrador", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Mensaje")
            Login2.PictureBox6.Visible = True
        End Try
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Same checks and connection test as Button28, but it writes nothing and leaves Login2
    ''' unchanged.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        If tservidor.Text.Trim = "" Or tbasededatos.Text.Trim = "" Or tusuario.Text.Trim = "" Or tcontraseña.Text.Trim = "" Then
            MsgBox("DEBES INGRESAR DATOS", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "DATOS VACIOS")
        Else


            Dim conn As New SqlClient.SqlConnection

            conn.ConnectionString = CadenaConexion()

            Try
                conn.Open()
                MsgBox("LA CONEXION ES CORRECTA", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Correcto")

                conn.Close()


            Catch err As SqlClient.SqlException
                MsgBox("LA CONEXION ES INCORRECTA", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Incorrecto")

            Finally
                conn.Dispose()
            End Try
        End If
    End Sub
End Class
