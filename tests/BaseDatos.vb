Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.IO
Imports System.Linq

''' <summary>
''' La base de datos de las pruebas, en el SQL Server de pruebas (stubs/SqlServer). Una vez por
''' corrida escribe WinterPOS.txt en la carpeta actual (la cadena de conexion con cada caracter un
''' codigo abajo, como la guarda el programa) y, si el catalogo no tiene tablas, lo crea con los
''' scripts del programa como los ejecuta cargalaconexion1: tabla\t1.txt completo en un comando,
''' tabla\t2.txt, y cada archivo de proc\ en su propio comando.
''' Servidor: variable SQLWP_SERVER (por omision 127.0.0.1,1433); clave de sa: SQLWP_PASSWORD.
''' Uso: la clase de pruebas lleva &lt;Collection("BaseDatos")&gt;.
''' </summary>
Public Class BaseDatos
    Private Shared ReadOnly candado As New Object
    Private Shared lista As Boolean

    ''' <summary>La cadena de conexion sin desplazar.</summary>
    Public Shared ReadOnly Property Cadena As String
        Get
            Dim constructor As New SqlConnectionStringBuilder
            constructor.DataSource = If(Environment.GetEnvironmentVariable("SQLWP_SERVER"), "127.0.0.1,1433")
            constructor.InitialCatalog = "BD_Galronex"
            constructor.UserID = "sa"
            constructor.Password = If(Environment.GetEnvironmentVariable("SQLWP_PASSWORD"), "Galronex2026")
            Return constructor.ConnectionString
        End Get
    End Property

    Public Sub New()
        SyncLock candado
            If lista Then Return
            Dim desplazada As String = ""
            For Each caracter As Char In Cadena
                desplazada &= ChrW(AscW(caracter) - 1)
            Next
            File.WriteAllText(Path.Combine(Environment.CurrentDirectory, "WinterPOS.txt"), desplazada)
            If CInt(Consultar("SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES").Rows(0)(0)) = 0 Then
                Ejecutar(Path.Combine(Environment.CurrentDirectory, "tabla", "t1.txt"))
                Ejecutar(Path.Combine(Environment.CurrentDirectory, "tabla", "t2.txt"))
                Dim procedimientos = Directory.GetFiles(Path.Combine(Environment.CurrentDirectory, "proc"))
                Array.Sort(procedimientos, StringComparer.Ordinal)
                For Each archivo In procedimientos
                    Ejecutar(archivo)
                Next
            End If
            lista = True
        End SyncLock
    End Sub

    Private Shared Sub Ejecutar(archivo As String)
        Using con As New SqlConnection(Cadena)
            con.Open()
            Using com As New SqlCommand(File.ReadAllText(archivo), con)
                Try
                    com.ExecuteNonQuery()
                Catch ex As SqlException
                    Throw New InvalidOperationException(Path.GetFileName(archivo) & ": " & ex.Message, ex)
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>Ejecuta una consulta con los valores como parametros @p0, @p1, ...</summary>
    Public Shared Function Consultar(sql As String, ParamArray valores() As Object) As DataTable
        Dim tabla As New DataTable
        Using con As New SqlConnection(Cadena)
            con.Open()
            Using com As New SqlCommand(sql, con)
                For i As Integer = 0 To valores.Length - 1
                    com.Parameters.AddWithValue("@p" & i, valores(i))
                Next
                Using lector = com.ExecuteReader()
                    tabla.Load(lector)
                End Using
            End Using
        End Using
        Return tabla
    End Function

    ''' <summary>Un codigo que no se repite entre corridas, de largo total 10.</summary>
    Public Shared Function CodigoUnico(prefijo As String) As String
        Return (prefijo & Guid.NewGuid().ToString("N")).Substring(0, 10).ToUpperInvariant()
    End Function

    ''' <summary>Una imagen PNG de 2 x 2, como la que MtnProducto guarda.</summary>
    Public Shared Function ImagenPng() As Byte()
        Dim imagen As New IO.MemoryStream
        Using b As New System.Drawing.Bitmap(2, 2)
            b.Save(imagen, System.Drawing.Imaging.ImageFormat.Png)
        End Using
        Return imagen.ToArray()
    End Function

    ''' <summary>La existencia del producto en todos los almacenes.</summary>
    Public Shared Function Existencia(codigo As String) As Decimal
        Return CDec(Consultar("SELECT ISNULL(SUM(Existen), 0) FROM STEXIS WHERE CodProd = @p0", codigo).Rows(0)(0))
    End Function

    ''' <summary>La existencia del producto en un almacen.</summary>
    Public Shared Function Existencia(codigo As String, almacen As Integer) As Decimal
        Return CDec(Consultar("SELECT ISNULL(SUM(Existen), 0) FROM STEXIS WHERE CodProd = @p0 AND CodUbic = @p1",
                              codigo, almacen).Rows(0)(0))
    End Function

    ''' <summary>La fila de grid cuya celda columna (nombre o indice) vale valor, o -1.</summary>
    Public Shared Function Fila(grid As Windows.Forms.DataGridView, columna As Object, valor As String) As Integer
        For i As Integer = 0 To grid.RowCount - 1
            If Convert.ToString(grid.Rows(i).Cells(columna).Value) = valor Then Return i
        Next
        Return -1
    End Function

    Private Const CarpetaPdf As String = "/var/spool/cups-pdf/ANONYMOUS"

    ''' <summary>Los PDF que la impresora (stubs/cups-pdf.sh) ya dejo.</summary>
    Public Shared Function Pdfs() As HashSet(Of String)
        If Not Directory.Exists(CarpetaPdf) Then Return New HashSet(Of String)
        Return New HashSet(Of String)(Directory.GetFiles(CarpetaPdf, "*.pdf"))
    End Function

    Private Shared Function Compacto(texto As String) As String
        Return New String(texto.Where(Function(c) Not Char.IsWhiteSpace(c)).ToArray())
    End Function

    ''' <summary>
    ''' Espera (hasta 30 s) un PDF que no estaba en antes cuyo texto, sin espacios ni saltos de linea
    ''' (el reporte parte las lineas largas), lleve buscado; devuelve ese texto, o "" si no llega.
    ''' Una fila impresa es "valor | valor | ...".
    ''' </summary>
    Public Shared Function Impreso(antes As HashSet(Of String), buscado As String) As String
        buscado = Compacto(buscado)
        Dim limite = Date.Now.AddSeconds(30)
        Do
            For Each archivo In Pdfs()
                If antes.Contains(archivo) Then Continue For
                Dim inicio As New ProcessStartInfo("pdftotext", """" & archivo & """ -") With {
                    .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
                Using proceso = Process.Start(inicio)
                    Dim texto = Compacto(proceso.StandardOutput.ReadToEnd())
                    proceso.WaitForExit()
                    If texto.Contains(buscado) Then Return texto
                End Using
            Next
            Threading.Thread.Sleep(500)
        Loop While Date.Now < limite
        Return ""
    End Function
End Class

<CollectionDefinition("BaseDatos")>
Public Class BaseDatosColeccion
    Implements ICollectionFixture(Of BaseDatos)
End Class
