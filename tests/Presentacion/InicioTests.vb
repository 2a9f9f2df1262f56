Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' El arranque del programa: Login2 (LOADC, Ingresar), el archivo WinterPOS.txt que guarda
''' Conexion y Principal2 listo despues del ingreso. Sin ventanas modales: se llaman los metodos
''' que llaman los manejadores.
''' </summary>
<Collection("BaseDatos")>
Public Class InicioTests

    Public Sub New(base As BaseDatos)
    End Sub

    ' Primer inicio: sin WinterPOS.txt, Login2 muestra PictureBox6 (configurar la conexion). El
    ' archivo que escribe Conexion (Button28) devuelve la cadena con DESENCRIPTAR1, y LOADC la toma.
    <Fact>
    Public Sub PrimerInicio_SinArchivo_MuestraConexion_YLaCadenaGuardadaVuelve()
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "inicio" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        Dim anterior As String = Environment.CurrentDirectory
        Dim login = CAPA_PRESENTACION.My.MyProject.Forms.Login2
        Environment.CurrentDirectory = carpeta
        Try
            login.Show()
            Assert.True(login.PictureBox6.Visible)

            Dim archivo As String = Path.Combine(carpeta, "WinterPOS.txt")
            FileIO.FileSystem.WriteAllText(archivo, CAPA_PRESENTACION.Module1.ENCRIPTAR1(BaseDatos.Cadena), False)
            Dim linea As String
            Using lector As New FileIO.TextFieldParser(archivo)
                linea = lector.ReadLine
            End Using
            Assert.NotEqual(BaseDatos.Cadena, linea)
            Assert.Equal(BaseDatos.Cadena, CAPA_PRESENTACION.Module1.DESENCRIPTAR1(linea))

            login.LOADC()
            Assert.False(login.PictureBox6.Visible)
            Assert.Equal(BaseDatos.Cadena, CAPA_NEGOCIO.Datos.mm)
        Finally
            login.Hide()
            Environment.CurrentDirectory = anterior
        End Try
    End Sub

    ' Un catalogo sin tablas: LOADC crea las tablas, las filas iniciales, las vistas y los
    ' procedimientos con los scripts de la carpeta actual (tabla\, proc\).
    <Fact>
    Public Sub LOADC_CatalogoVacio_CreaLaBase()
        Dim tablas As DataTable = BaseDatos.Consultar("SELECT TABLE_NAME, TABLE_TYPE FROM INFORMATION_SCHEMA.TABLES")
        For Each fila As DataRow In tablas.Rows
            If Convert.ToString(fila("TABLE_TYPE")).Contains("VIEW") Then Ejecutar("DROP VIEW " & Convert.ToString(fila("TABLE_NAME")))
        Next
        For Each fila As DataRow In tablas.Rows
            If Not Convert.ToString(fila("TABLE_TYPE")).Contains("VIEW") Then Ejecutar("DROP TABLE " & Convert.ToString(fila("TABLE_NAME")))
        Next
        For Each fila As DataRow In BaseDatos.Consultar("SELECT ROUTINE_NAME FROM INFORMATION_SCHEMA.ROUTINES").Rows
            Ejecutar("DROP PROCEDURE " & Convert.ToString(fila(0)))
        Next
        Assert.Equal(0, CInt(BaseDatos.Consultar("SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES").Rows(0)(0)))

        CAPA_PRESENTACION.My.MyProject.Forms.Login2.LOADC()

        Assert.Equal(1, BaseDatos.Consultar("SELECT CodSucu FROM STCONF").Rows.Count)
        Assert.Equal(1, BaseDatos.Consultar("SELECT CodUsua FROM STUSRS WHERE CodUsua = @p0", "ADMIN").Rows.Count)
        Assert.Equal(1, BaseDatos.Consultar("SELECT TABLE_NAME FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_NAME = @p0", "VW_ADM_PRODUCTOS").Rows.Count)
        Assert.Equal(1, BaseDatos.Consultar("SELECT ROUTINE_NAME FROM INFORMATION_SCHEMA.ROUTINES WHERE ROUTINE_NAME = @p0", "VEN_LOGIN").Rows.Count)
    End Sub

    ' Usuario y clave correctos: Principal2 queda con el usuario, su fila de permisos (celda 35,
    ' "Precios 1,2,3") y su turno abierto, y al mostrarse crea objnegocio y objentidade.
    <Fact>
    Public Sub Ingresar_ClaveCorrecta_PreparaPrincipal2()
        Dim login = CAPA_PRESENTACION.My.MyProject.Forms.Login2
        Dim principal = CAPA_PRESENTACION.My.MyProject.Forms.Principal2
        login.LOADC()
        Assert.True(login.Ingresar("ADMIN", "admin"))
        principal.Show()
        Try
            Assert.NotNull(principal.objnegocio)
            Assert.NotNull(principal.objentidade)
            Assert.Equal("ADMIN", principal.usuariot)
            Assert.Equal(1, CInt(principal.DataGridView24.Rows(0).Cells(35).Value))
            Assert.True(CInt(principal.nroturnot) > 0)
            Assert.Equal(1, BaseDatos.Consultar("SELECT NroTurno FROM CDP_Turno WHERE NroTurno = @p0 AND CodUsua = @p1 AND FechaV IS NULL",
                                                CInt(principal.nroturnot), "ADMIN").Rows.Count)
            Assert.StartsWith("TICKET N° : ", principal.Label77.Text)
        Finally
            principal.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub Ingresar_ClaveIncorrecta_NoPreparaPrincipal2()
        Dim principal = CAPA_PRESENTACION.My.MyProject.Forms.Principal2
        principal.usuariot = Nothing
        principal.DataGridView24.DataSource = Nothing
        Assert.False(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar("ADMIN", "incorrecta"))
        Assert.Null(principal.usuariot)
        Assert.Equal(0, principal.DataGridView24.Rows.Count)
    End Sub

    Private Shared Sub Ejecutar(sql As String)
        Using con As New SqlConnection(BaseDatos.Cadena)
            con.Open()
            Using com As New SqlCommand(sql, con)
                com.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Class
