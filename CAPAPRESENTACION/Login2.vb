''' <summary>
''' The program's first window: it loads the connection saved in WinterPOS.txt (creating the
''' program's tables on an empty catalog) and logs the user in before Principal2 opens.
''' </summary>
Public Class Login2

    Private Sub Login2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LOADC()
    End Sub

    ''' <summary>
    ''' Reads the first line of WinterPOS.txt from the current directory into Datos.mm and opens a
    ''' connection with it. With no file, or when the connection fails, PictureBox6 (configure the
    ''' connection) shows. When the catalog has none of the program's tables (escalar answers
    ''' "s" because its query fails), they are created from tabla\t1.txt, tabla\t2.txt and every
    ''' file of proc\. Conexion calls this again after it saves the file.
    ''' </summary>
    Public Sub LOADC()
        Dim archivo As String = My.Computer.FileSystem.CurrentDirectory & "\WinterPOS.txt"
        If Not System.IO.File.Exists(archivo) Then
            PictureBox6.Visible = True
            Label5.Visible = True
            Exit Sub
        End If

        Dim cadena As String = ""
        Using lector As New FileIO.TextFieldParser(archivo)
            cadena = lector.ReadLine
        End Using
        Datos.mm = DESENCRIPTAR1(cadena)

        Try
            Using conexion As New SqlClient.SqlConnection(Datos.mm)
                conexion.Open()
            End Using
        Catch ex As Exception
            PictureBox6.Visible = True
            Label5.Visible = True
            Exit Sub
        End Try
        PictureBox6.Visible = False
        Label5.Visible = False

        ' STCONF holds the company row every report reads; without it the catalog is empty.
        If escalar("SELECT COUNT(*) FROM STCONF") = "s" Then
            creaTablas()
            creaFilas()
            Dim carpeta As String = My.Computer.FileSystem.CurrentDirectory & "\proc"
            If My.Computer.FileSystem.DirectoryExists(carpeta) Then
                For Each procedimiento As String In My.Computer.FileSystem.GetFiles(carpeta).OrderBy(Function(p) p)
                    creaProcedimiento(System.IO.Path.GetFileName(procedimiento))
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Conexion opens with Show, not ShowDialog: it disposes itself inside its own Guardar
    ''' handler, and under Mono that leaves the modal input grab behind, so Login2 would stop
    ''' taking input.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Conexion.Show()
        Conexion.BringToFront()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If tusuario.Text.Trim = "" Or tclave.Text.Trim = "" Then
            MsgBox("DEBES INGRESAR USUARIO Y CLAVE", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "DATOS VACIOS")
            Exit Sub
        End If
        Try
            If Ingresar(tusuario.Text.Trim, tclave.Text) Then
                tclave.Text = ""
                Principal2.Show()
                Me.Hide()
            Else
                MsgBox("USUARIO O CLAVE INCORRECTA", MsgBoxStyle.Critical, "ERROR")
                tclave.Text = ""
                tclave.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Comuniquese con el Administrador", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Mensaje")
        End Try
    End Sub

    ''' <summary>
    ''' Checks the user and password with VEN_LOGIN. When they are right, Principal2's default
    ''' instance gets the user (code, name, access level, seller), the level's permission row in
    ''' DataGridView24 and the user's open shift (a new one is opened when none is), and the
    ''' function returns True; otherwise Principal2 is left as it was.
    ''' </summary>
    Public Function Ingresar(ByVal usuario As String, ByVal clave As String) As Boolean
        Dim objnegocio As New CAPA_NEGOCIO.Ventas
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.usu = usuario
        objentidade.cla = clave
        If Not objnegocio.logeo(usuario, clave, objentidade) Then
            Return False
        End If

        ' The user's row: CodUsua, Descrip, Nivel (the access level's name), CodVend, Vendedor.
        objentidade.OpcionListado = 90
        objentidade.Buscar = usuario
        Dim usuarios As DataTable = objnegocio.VEN_LISTADO(objentidade)
        If usuarios.Rows.Count = 0 Then
            Return False
        End If
        Dim fila As DataRow = usuarios.Rows(0)
        Dim codigo As String = Convert.ToString(fila("CodUsua"))

        ' The permission row of the user's access level (Pe ... Pe56); Button10 reads its cell 35
        ' (Pe56, "Precios 1,2,3").
        objentidade.OpcionListado = 91
        objentidade.Buscar = codigo
        Dim permisos As DataTable = objnegocio.VEN_LISTADO(objentidade)

        ' The user's open shift, opened here when there is none.
        objentidade.OpcionListado = 92
        objentidade.Buscar = codigo
        Dim turno As DataTable = objnegocio.VEN_LISTADO(objentidade)
        If turno.Rows.Count = 0 Then
            objentidade.OpcionRegistro = 90
            objentidade.dato1 = codigo
            objentidade.dato2 = SystemInformation.ComputerName
            objentidade.dato3 = Convert.ToString(fila("CodVend"))
            objnegocio.VEN_REGISTROS(objentidade)
            turno = objnegocio.VEN_LISTADO(objentidade)
        End If

        Principal2.usuariot = codigo
        Principal2.codusutxt.Text = codigo
        Principal2.nomusu.Text = Convert.ToString(fila("Descrip"))
        Principal2.usuariotxt.Text = Convert.ToString(fila("Descrip"))
        Principal2.Txtnivel.Text = "Nivel : " & Convert.ToString(fila("Nivel"))
        Principal2.codventxt.Text = Convert.ToString(fila("CodVend"))
        Principal2.nomven.Text = Convert.ToString(fila("Vendedor"))
        Principal2.vendedortxt.Text = Convert.ToString(fila("Vendedor"))
        Principal2.DataGridView24.DataSource = permisos
        If turno.Rows.Count > 0 Then
            Principal2.nroturnot = Convert.ToString(turno.Rows(0)("NroTurno"))
            Principal2.txtturnocodigo.Text = Principal2.nroturnot
            Principal2.txtturnofechav.Text = Convert.ToString(turno.Rows(0)("FechaE"))
        End If
        Return True
    End Function
End Class
