' Drives the inventory screens through the same methods their buttons call, against a shared test
' database. Each test first stores its own product through the business layer with NuevoProducto,
' which can also post an opening "O" entry. It then loads that product into the movement form with
' Preparar and adds lines, validates and saves. The results are checked through BaseDatos helpers
' (existence, stored lines, printed PDFs) and through the grids and labels of Principal2. Both
' forms are the project's default instances, so their state carries over from one test to the
' next, and the constructor resets the fields these tests depend on.
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms

''' <summary>
''' Inventario de Principal2 (Principal2.Stock.vb) y la forma de movimientos (MovimientoInventario),
''' por los metodos que llaman sus botones, sobre productos que cada prueba guarda por la capa de datos.
''' </summary>
<Collection("BaseDatos")>
Public Class StockTests
    Private ReadOnly objnegocio As New CAPA_NEGOCIO.Ventas
    Private ReadOnly p As CAPA_PRESENTACION.Principal2
    Private ReadOnly f As CAPA_PRESENTACION.MovimientoInventario

    ''' <summary>
    ''' My.Forms hands back the same Principal2 and MovimientoInventario every time, so each test
    ''' starts on whatever an earlier test left. The constructor fills the business and entity
    ''' objects only when they are Nothing, points the data layer at the test connection, and sets
    ''' the warehouse, a fresh station code and the ADMIN user before any movement runs.
    ''' </summary>
    Public Sub New(base As BaseDatos)
        p = CAPA_PRESENTACION.My.MyProject.Forms.Principal2
        If p.objnegocio Is Nothing Then p.objnegocio = New CAPA_NEGOCIO.Ventas
        If p.objentidade Is Nothing Then p.objentidade = New CAPA_ENTIDAD.Ventas
        CAPA_NEGOCIO.Datos.mm = BaseDatos.Cadena
        p.TxtCodubicacion.Text = "1"
        p.Label22.Text = BaseDatos.CodigoUnico("E")
        p.codusutxt.Text = "ADMIN"
        f = CAPA_PRESENTACION.My.MyProject.Forms.MovimientoInventario
    End Sub

    ''' <summary>Un producto que lleva existencia (almacen 1), con su entrada inicial si la hay.</summary>
    Private Function NuevoProducto(existencia As Decimal, Optional minimo As Decimal = 0, Optional maximo As Decimal = 0,
                                   Optional vence As String = "") As String
        ' Each call gets a new code from CodigoUnico, so tests never touch each other's products
        ' even though they share the database.
        Dim codigo = BaseDatos.CodigoUnico("S")
        Dim o As New CAPA_ENTIDAD.Ventas
        o.OpcionRegistro = 1
        o.datop1 = codigo
        o.datop2 = "PRODUCTO " & codigo
        o.datop7 = "4"
        o.datop8 = "10"
        ' The flag is "1" only when an expiry date is given; the date itself goes unchanged into
        ' datop20.
        o.datop19 = If(vence = "", "0", "1")
        o.datop20 = vence
        o.datop21 = "1"
        ' Minimum and maximum are written with the invariant culture, so 5 becomes "5" whatever
        ' the machine's decimal separator is.
        o.datop22 = minimo.ToString(Globalization.CultureInfo.InvariantCulture)
        o.datop23 = maximo.ToString(Globalization.CultureInfo.InvariantCulture)
        objnegocio.VEN_REGISTRO_PROD(o)
        ' With an existence of 0 no entry is saved, so the product starts with no movement at all;
        ' the entry test relies on this.
        If existencia > 0 Then
            Dim e As New CAPA_ENTIDAD.Ventas
            e.TipoInventario = "O"
            e.EncabeDetalle = 1
            e.Estacion = BaseDatos.CodigoUnico("E")
            e.CodUbiGeneral = "1"
            e.CodProd = codigo
            e.cantidad = existencia
            e.Costo = 4
            e.nrolinea = 1
            e.FechaV = Date.Today
            objnegocio.GUARDADO_INVENTARIO(e)
        End If
        Return codigo
    End Function

    ''' <summary>La forma lista para el tipo, con solo el producto codigo en su lista.</summary>
    Private Sub Preparar(tipo As String, codigo As String)
        ' Preparar on the form sets it up for the movement type. The code filter then reduces
        ' Listar_Productos to this product.
        f.Preparar(tipo)
        f.TextBox1.Text = codigo
        f.Listar_Productos()
        ' Exactly one row is required because every Agregar_Linea call in these tests adds row 0.
        Assert.Equal(1, f.DataGridView1.RowCount)
    End Sub

    Private Shared Function Claves(grid As DataGridView) As List(Of String)
        ' Takes the key from column 0 of every row. Convert.ToString turns an empty cell into "",
        ' so an empty row never matches a product code.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(0).Value)).ToList()
    End Function

    <Fact>
    Public Sub Entrada_SubeLaExistenciaSeListaEImprimeSuDocumento()
        Dim codigo = NuevoProducto(0)
        ' The PDF list is captured before saving, so Impreso can pick out only the document this
        ' test prints.
        Dim antes = BaseDatos.Pdfs()
        Preparar("O", codigo)
        ' Both dates are set to today so that the movement list in DataGridView6, refreshed after
        ' saving, covers today's document.
        p.DateTimePicker1.Value = Date.Today
        p.DateTimePicker2.Value = Date.Today
        Assert.Equal("", f.Agregar_Linea(0, 5D, 4.5D, Date.Today, ""))
        Dim numero = f.Guardar_Movimiento(f.Almacen(), "")
        Assert.NotEqual("", numero)
        Assert.Equal(5D, BaseDatos.Existencia(codigo, 1))
        Assert.Contains(codigo, p.DataGridView6.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(1).Value)))
        Assert.NotEqual("", BaseDatos.Impreso(antes, codigo))
    End Sub

    <Fact>
    Public Sub Salida_MayorQueLaExistencia_SeRechaza()
        Dim codigo = NuevoProducto(3)
        Preparar("P", codigo)
        ' Existence is 3: asking for 4 returns a message and asking for exactly 3 returns "".
        Assert.NotEqual("", f.Agregar_Linea(0, 4D, 4D, Date.Today, ""))
        Assert.Equal("", f.Agregar_Linea(0, 3D, 4D, Date.Today, ""))
        ' Otra salida se lleva una pieza antes de guardar: ya no alcanza.
        Dim otra As New CAPA_ENTIDAD.Ventas With {.TipoInventario = "P", .EncabeDetalle = 1, .Estacion = BaseDatos.CodigoUnico("E"),
                                                   .CodUbiGeneral = "1", .CodProd = codigo, .cantidad = 1, .nrolinea = 1, .FechaV = Date.Today}
        ' This separate "P" movement takes 1 piece after the line was accepted, which leaves 2,
        ' less than the 3 on the form.
        objnegocio.GUARDADO_INVENTARIO(otra)
        ' Validation reads the existence again at save time, so the stale line is refused and
        ' Guardar_Movimiento returns "" without moving stock.
        Assert.NotEqual("", f.Validar_Movimiento("1", ""))
        Assert.Equal("", f.Guardar_Movimiento("1", ""))
        Assert.Equal(2D, BaseDatos.Existencia(codigo, 1))
    End Sub

    <Fact>
    Public Sub AjusteYMerma_DejanLaExistenciaContadaYRestanLaPerdida()
        Dim codigo = NuevoProducto(10)
        Preparar("Q", codigo)
        Assert.Equal("", f.Agregar_Linea(0, 7D, 4D, Date.Today, ""))
        Assert.NotEqual("", f.Guardar_Movimiento("1", ""))
        Assert.Equal(7D, BaseDatos.Existencia(codigo, 1))
        ' The "Q" line stores the difference rather than the count. Counting 7 against 10 saves
        ' quantity 3 with sign -1.
        Dim linea = BaseDatos.Consultar("SELECT Cantidad, Signo FROM STITEMOPI WHERE TipoOpI = 'Q' AND CodItem = @p0", codigo).Rows(0)
        Assert.Equal(3D, CDec(linea(0)))
        Assert.Equal(-1, CInt(linea(1)))

        ' The "M" line subtracts its quantity from the counted 7, so 7 - 2 leaves 5.
        Preparar("M", codigo)
        Assert.Equal("", f.Agregar_Linea(0, 2D, 4D, Date.Today, ""))
        Assert.NotEqual("", f.Guardar_Movimiento("1", ""))
        Assert.Equal(5D, BaseDatos.Existencia(codigo, 1))
    End Sub

    <Fact>
    Public Sub Traslado_MueveLaExistenciaEntreAlmacenes()
        Dim nombre = BaseDatos.CodigoUnico("A")
        ' Creates a new warehouse whose code is the largest numeric code plus one, then reads that
        ' code back by its unique description.
        Dim destino = Convert.ToString(BaseDatos.Consultar(
            "INSERT INTO STDEPO (CodUbic, Descrip, Activo) SELECT CONVERT(VARCHAR(10), ISNULL(MAX(CONVERT(INT, CodUbic)), 0) + 1), @p0, 1 FROM STDEPO; " &
            "SELECT CodUbic FROM STDEPO WHERE Descrip = @p0", nombre).Rows(0)(0))
        Dim codigo = NuevoProducto(8)
        Preparar("N", codigo)
        ' The destination combo is filled when the form is prepared, so the new warehouse must
        ' already be listed in it.
        Assert.Contains(destino, CType(f.ComboBox2.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) Convert.ToString(r("CODIGO"))))
        Assert.Equal("", f.Agregar_Linea(0, 3D, 4D, Date.Today, ""))
        ' Origin and destination both "1" is refused, and only then is the transfer saved to the
        ' new warehouse.
        Assert.NotEqual("", f.Validar_Movimiento("1", "1"))
        Assert.NotEqual("", f.Guardar_Movimiento("1", destino))
        ' From 8 pieces, moving 3 leaves 5 in warehouse 1 and puts 3 in the destination.
        Assert.Equal(5D, BaseDatos.Existencia(codigo, 1))
        Assert.Equal(3D, BaseDatos.Existencia(codigo, CInt(destino)))
    End Sub

    <Fact>
    Public Sub MinimoMaximoYCaducidad_ListanSusProductos()
        Dim bajo = NuevoProducto(2, minimo:=5)
        Dim suficiente = NuevoProducto(10, minimo:=5, maximo:=20)
        Dim alto = NuevoProducto(12, maximo:=8)
        Dim proximo = NuevoProducto(4, vence:=Date.Today.AddDays(30).ToString("yyyy-MM-dd"))
        Dim vencido = NuevoProducto(4, vence:=Date.Today.AddDays(-1).ToString("yyyy-MM-dd"))

        ' Products with 2 against a minimum of 5 are listed, while 10 against the same minimum is
        ' not. The count label must match the grid's row count.
        p.Inventario_Minimo()
        Assert.Contains(bajo, Claves(p.DataGridView4))
        Assert.DoesNotContain(suficiente, Claves(p.DataGridView4))
        Assert.Equal(p.DataGridView4.RowCount.ToString(), p.Label57.Text)
        ' Passing a code restricts the list to that product and shows it after "Filtro :" in
        ' Label103.
        p.Inventario_Minimo(bajo)
        Assert.Equal({bajo}, Claves(p.DataGridView4))
        Assert.Equal("Filtro :    " & bajo, p.Label103.Text)

        p.Inventario_Maximo()
        Assert.Contains(alto, Claves(p.DataGridView35))
        Assert.DoesNotContain(suficiente, Claves(p.DataGridView35))
        Assert.Equal(p.DataGridView35.RowCount.ToString(), p.Label54.Text)

        p.Inventario_Caducidad()
        Dim filas = p.DataGridView5.Rows.Cast(Of DataGridViewRow).ToList()
        ' Column 8 holds the days left until expiry: the product due in 30 days shows 30, and the
        ' one that expired yesterday shows -1.
        Assert.Equal(30, CInt(filas.Single(Function(r) Convert.ToString(r.Cells(0).Value) = proximo).Cells(8).Value))
        Assert.Equal(-1, CInt(filas.Single(Function(r) Convert.ToString(r.Cells(0).Value) = vencido).Cells(8).Value))
        ' A product saved without an expiry date is not listed in the expiry grid.
        Assert.DoesNotContain(bajo, Claves(p.DataGridView5))
        ' Label218 counts the rows with negative days. Label217 counts those from 0 to 45 days,
        ' which includes the 30-day product.
        Assert.Equal(filas.Where(Function(r) CInt(r.Cells(8).Value) < 0).Count().ToString(), p.Label218.Text)
        Assert.Equal(filas.Where(Function(r) CInt(r.Cells(8).Value) >= 0 AndAlso CInt(r.Cells(8).Value) <= 45).Count().ToString(), p.Label217.Text)
        Assert.Equal("TODOS", p.ComboBox4.Text)
    End Sub

    <Fact>
    Public Sub Estadisticas_LlenanSusTablas()
        NuevoProducto(6)
        p.Inventario_Estadisticas()
        ' The general summary is expected as exactly one row, while the two TOP tables only need
        ' some rows.
        Assert.Equal(1, p.BD_GalronexDataSet.Tables("Inventario_General").Rows.Count)
        Assert.NotEmpty(p.BD_GalronexDataSet.Tables("TOP_CantidadInventario").Rows)
        Assert.NotEmpty(p.BD_GalronexDataSet.Tables("TOP_CostoInventario").Rows)
    End Sub
End Class
