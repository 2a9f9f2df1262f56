' Builds fixtures in the shared test database through CAPA_NEGOCIO.Ventas, then drives the list
' and cart methods of the default Principal2 instance and reads back its grids and labels.
' NuevoProducto registers a product and calls Entrada to stock it. Documento saves a one-line cash
' sale or return and looks up its number. FilasCon finds grid rows by cell text. Most list tests
' set a pair of date pickers to today, call the form method and check the new rows and label
' totals. They then move the range to three days ago through yesterday and check that the same
' rows disappear.
Imports System.Linq
Imports System.Windows.Forms

''' <summary>
''' Los listados de Principal2 (Principal2.Listados.vb) y la busqueda de productos de la caja, por
''' los metodos del propio formulario, sobre ventas, devoluciones y movimientos que cada prueba
''' guarda por la capa de datos. Los listados sin filtro (transacciones, movimientos, utilidad por
''' dia) se comparan antes y despues de guardar, porque la base la comparten las demas pruebas.
''' </summary>
<Collection("BaseDatos")>
Public Class ListadosTests
    ''' <summary>
    ''' Business object the helpers use to write fixtures. It is separate from p.objnegocio, so
    ''' saving data never touches the form's own objects.
    ''' </summary>
    Private ReadOnly objnegocio As New CAPA_NEGOCIO.Ventas
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own station code.
    ''' Documento passes the code to VEN_CAPTURAS_3 to look up the number of the document it just
    ''' saved.
    ''' </summary>
    Private ReadOnly estacion As String = BaseDatos.CodigoUnico("E")
    ''' <summary>
    ''' The My.Forms default instance, which is the same object for every test in the collection, so
    ''' grid and label contents carry over from test to test.
    ''' </summary>
    Private ReadOnly p As CAPA_PRESENTACION.Principal2

    Public Sub New(base As BaseDatos)
        p = CAPA_PRESENTACION.My.MyProject.Forms.Principal2
        ' The list methods need these objects, and they are only filled in here when nothing has
        ' created them yet, because these tests never show the form.
        If p.objnegocio Is Nothing Then p.objnegocio = New CAPA_NEGOCIO.Ventas
        If p.objentidade Is Nothing Then p.objentidade = New CAPA_ENTIDAD.Ventas
    End Sub

    ''' <summary>
    ''' Matches the label format; for example, 1234.5 gives "1,234.50" where the culture groups with
    ''' a comma, and 0 gives "0.00" because of the 0 placeholder before the point.
    ''' </summary>
    Private Shared Function Texto(valor As Decimal) As String
        Return valor.ToString("##,##0.00")
    End Function

    ''' <summary>
    ''' Parses with the current culture, so it reads back text written in Texto's format; the
    ''' before-values in the tests come from here.
    ''' </summary>
    Private Shared Function Numero(etiqueta As Label) As Decimal
        Return Decimal.Parse(etiqueta.Text)
    End Function

    ''' <summary>Un producto con existencia en el almacen 1 (una entrada de inventario).</summary>
    Private Function NuevoProducto(precio As Decimal, costo As Decimal, existencia As Decimal,
                                   Optional barra As String = "", Optional menudeo As Decimal = 0,
                                   Optional cantMenudeo As Decimal = 0, Optional impuesto As Decimal = 0) As String
        Dim codigo = BaseDatos.CodigoUnico("L")
        ' The datop fields are strings, so amounts are written with the invariant culture and keep
        ' a decimal point, e.g. 11.6 as "11.6", on any machine.
        Dim c = Globalization.CultureInfo.InvariantCulture
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.OpcionRegistro = 1
        objentidade.datop1 = codigo
        objentidade.datop2 = "PRODUCTO " & codigo
        objentidade.datop5 = barra
        objentidade.datop6 = "PZA"
        objentidade.datop7 = costo.ToString(c)
        objentidade.datop8 = precio.ToString(c)
        objentidade.datop11 = menudeo.ToString(c)
        objentidade.datop12 = cantMenudeo.ToString(c)
        ' The tax fields are filled only for a positive rate; otherwise they stay unset.
        If impuesto > 0 Then
            objentidade.datop15 = "1"
            objentidade.datop16 = "IVA"
            objentidade.datop17 = impuesto.ToString(c)
        End If
        objentidade.datop21 = "1"
        objnegocio.VEN_REGISTRO_PROD(objentidade)
        ' Without this entry the product has no stock in warehouse 1, and the movement and sale
        ' tests would have nothing to list or sell.
        Entrada(codigo, existencia, costo)
        Return codigo
    End Function

    Private Sub Entrada(codigo As String, cantidad As Decimal, costo As Decimal)
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.TipoInventario = "O"
        objentidade.EncabeDetalle = 1
        objentidade.Estacion = estacion
        objentidade.codusua = "ADMIN"
        objentidade.CodUbiGeneral = "1"
        ' MontoTotal and TotalCosto both equal cantidad × costo; for example, 7 units at 4 give
        ' 28, which is the amount the movement test expects Label203 to grow by.
        objentidade.MontoTotal = cantidad * costo
        objentidade.CodProd = codigo
        objentidade.DescripProd = "PRODUCTO " & codigo
        objentidade.cantidad = cantidad
        objentidade.Costo = costo
        objentidade.TotalCosto = cantidad * costo
        objentidade.nrolinea = 1
        ' Dated today so that the today-only ranges in the tests include this entry.
        objentidade.FechaV = Date.Today
        objnegocio.GUARDADO_INVENTARIO(objentidade)
    End Sub

    ''' <summary>Una venta (o devolucion) de una linea pagada en efectivo; devuelve su numero.</summary>
    Private Function Documento(devolucion As Boolean, cliente As String, nombre As String, codigo As String,
                               cantidad As Decimal, precio As Decimal) As String
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.EncabeDetalle = 1
        objentidade.Estacion = estacion
        objentidade.codusua = "ADMIN"
        objentidade.codvend = "01"
        objentidade.codclie = cliente
        objentidade.desclie = nombre
        objentidade.CodUbiGeneral = "1"
        ' Every amount comes from cantidad × precio, and efectivo equals the full total, so the
        ' document is fully paid in cash and nothing is left on credit.
        objentidade.MontoBase = cantidad * precio
        objentidade.MontoNeto = cantidad * precio
        objentidade.efectivo = cantidad * precio
        objentidade.NroTurno = 1
        objentidade.CodProd = codigo
        objentidade.CodUbicaProd = "1"
        objentidade.cantidad = cantidad
        objentidade.DescripProd = "PRODUCTO " & codigo
        objentidade.MontoProd = precio
        objentidade.MontoTotalProd = cantidad * precio
        objentidade.nrolinea = 1
        ' Both kinds of document use the same entity; only the save call differs.
        If devolucion Then
            objnegocio.GUARDAD_DEVOLUCION(objentidade)
        Else
            objnegocio.GUARDAD_VENTA(objentidade)
        End If
        ' The same entity is reused for the lookup: list option 2 with "B" for a return or "A" for
        ' a sale, plus this instance's station. The tests match the ValorSalida it returns against
        ' column 2 of DataGridView9.
        objentidade.OpcionListado = 2
        objentidade.dato1 = If(devolucion, "B", "A")
        objentidade.dato2 = estacion
        objnegocio.VEN_CAPTURAS_3(objentidade)
        Return objentidade.ValorSalida
    End Function

    ''' <summary>
    ''' Compares cell text through Convert.ToString, so an empty cell reads as "". It returns the
    ''' matching rows in grid order, or an empty list when nothing matches.
    ''' </summary>
    Private Shared Function FilasCon(grid As DataGridView, columna As Integer, valor As String) As List(Of DataGridViewRow)
        Dim lista As New List(Of DataGridViewRow)
        For Each r As DataGridViewRow In grid.Rows
            If Convert.ToString(r.Cells(columna).Value) = valor Then lista.Add(r)
        Next
        Return lista
    End Function

    <Fact>
    Public Sub VentaTransacciones_ListaLaVentaYLaDevolucionDelPeriodoConSusTotales()
        p.DateTimePicker4.Value = Date.Today
        p.DateTimePicker3.Value = Date.Today
        ' The first call only records the current totals; other tests may already have sales for
        ' today.
        p.Venta_Transacciones()
        Dim total = Numero(p.Label204), efectivo = Numero(p.Label197)
        Dim codigo = NuevoProducto(15D, 10D, 10D)
        ' The sale is 2 × 15 = 30 and the return is 1 × 15 = 15.
        Dim venta = Documento(False, "0", "Publico General", codigo, 2D, 15D)
        Dim devolucion = Documento(True, "0", "Publico General", codigo, 1D, 15D)

        p.Venta_Transacciones()
        Assert.True(p.DataGridView9.ColumnCount >= 17)
        Dim v = FilasCon(p.DataGridView9, 2, venta).Where(Function(r) CStr(r.Cells(1).Value) = "VENTA").ToList()
        Dim d = FilasCon(p.DataGridView9, 2, devolucion).Where(Function(r) CStr(r.Cells(1).Value) = "DEVOLUCION").ToList()
        Assert.Single(v)
        Assert.Single(d)
        ' The return's amount is negative, so Label204 and Label197 grow only by 30 − 15 = 15.
        Assert.Equal(30D, CDec(v(0).Cells(10).Value))
        Assert.Equal(-15D, CDec(d(0).Cells(10).Value))
        Assert.Equal(Texto(total + 15D), p.Label204.Text)
        Assert.Equal(Texto(efectivo + 15D), p.Label197.Text)

        ' A range that ends yesterday must leave out today's sale.
        p.DateTimePicker4.Value = Date.Today.AddDays(-3)
        p.DateTimePicker3.Value = Date.Today.AddDays(-1)
        p.Venta_Transacciones()
        Assert.Empty(FilasCon(p.DataGridView9, 2, venta).Where(Function(r) CStr(r.Cells(1).Value) = "VENTA"))
    End Sub

    <Fact>
    Public Sub VentaHistoricos_ListaLasLineasDelProductoEnElPeriodoConSusTotales()
        Dim codigo = NuevoProducto(15D, 10D, 10D)
        Documento(False, "0", "Publico General", codigo, 2D, 15D)
        Documento(True, "0", "Publico General", codigo, 1D, 15D)
        p.TextBox2.Text = codigo
        p.DateTimePicker6.Value = Date.Today
        p.DateTimePicker5.Value = Date.Today

        p.Venta_Historicos()
        Assert.True(p.DataGridView10.ColumnCount >= 16)
        ' Exactly two rows: the sale line and the return line of this unique product.
        Assert.Equal(2, p.DataGridView10.RowCount)
        Assert.True(CStr(p.DataGridView10.Rows(0).Cells(0).Value).Length >= 10)
        ' The first ten characters of cell 0 must parse as a date equal to today.
        Assert.Equal(Date.Today, CDate(CStr(p.DataGridView10.Rows(0).Cells(0).Value).Substring(0, 10)))
        Assert.Equal(Texto(15D), p.Label99.Text)
        Assert.Equal(Texto(10D), p.Label101.Text)
        ' El reporte copia la grilla; la celda 0 se corta a la fecha.
        CAPA_NEGOCIO.Datos.mm = BaseDatos.Cadena
        Dim reporte As New CAPA_PRESENTACION.ReporteVentaProductos
        reporte.Show()
        ' Reads the list bound to the data source named "DataSet2"; First throws if the report has
        ' no such source.
        Dim copia = CType(reporte.ReportViewer1.LocalReport.DataSources.First(Function(f) f.Name = "DataSet2").Value, List(Of CAPA_ENTIDAD.ReporteDatos))
        reporte.Close()
        Assert.Equal(2, copia.Count)
        Assert.Equal(Date.Today.ToString("yyyy-MM-dd"), copia(0).d1)
        Assert.Equal("PRODUCTO " & codigo, copia(0).d4)

        p.DateTimePicker6.Value = Date.Today.AddDays(-3)
        p.DateTimePicker5.Value = Date.Today.AddDays(-1)
        p.Venta_Historicos()
        Assert.Equal(0, p.DataGridView10.RowCount)
        ' An empty range shows zero in Texto's format.
        Assert.Equal("0.00", p.Label99.Text)
    End Sub

    <Fact>
    Public Sub MostrarMovimientoInventario_ListaLaEntradaDelPeriodoConSusTotales()
        p.DateTimePicker1.Value = Date.Today
        p.DateTimePicker2.Value = Date.Today
        p.MostrarMovimientoInventario()
        ' Baselines for today, including the row count, which is compared with Label73 after one
        ' more movement.
        Dim cantidades = Numero(p.Label209), costos = Numero(p.Label203), movimientos = p.DataGridView6.RowCount
        ' Cost 4 and stock 7 give one entry of 7 units with a cost of 28.
        Dim codigo = NuevoProducto(15D, 4D, 7D)

        p.MostrarMovimientoInventario()
        Assert.True(p.DataGridView6.ColumnCount >= 10)
        Dim filas = FilasCon(p.DataGridView6, 1, codigo)
        Assert.Single(filas)
        Assert.Equal("ENTRADA", CStr(filas(0).Cells(0).Value))
        Assert.Equal(7D, CDec(filas(0).Cells(8).Value))
        Assert.Equal(Texto(cantidades + 7D), p.Label209.Text)
        Assert.Equal(Texto(costos + 28D), p.Label203.Text)
        Assert.Equal(CStr(movimientos + 1), p.Label73.Text)

        p.DateTimePicker1.Value = Date.Today.AddDays(-3)
        p.DateTimePicker2.Value = Date.Today.AddDays(-1)
        p.MostrarMovimientoInventario()
        Assert.Empty(FilasCon(p.DataGridView6, 1, codigo))
    End Sub

    <Fact>
    Public Sub InvetarionOpcion7_AbreElKardexYLoCarga()
        ' No fixture is built here; the test checks only that tab 6 is selected and the kardex
        ' grid has its columns.
        p.Invetarion_Opcion_7()
        Assert.Equal(6, p.TabControl4.SelectedIndex)
        Assert.True(p.DataGridView36.ColumnCount >= 15)
    End Sub

    <Fact>
    Public Sub ClienteRankingVentas_SumaLasComprasDelClienteEnElPeriodo()
        Dim nombre = "CLIENTE " & BaseDatos.CodigoUnico("R")
        ' Inserts the client directly and returns its identity as text, because Documento takes
        ' the client code as a string.
        Dim cliente = CStr(BaseDatos.Consultar("INSERT INTO CLIENTE (Descrip, RFC) VALUES (@p0, '-'); " &
                                               "SELECT CONVERT(VARCHAR(15), SCOPE_IDENTITY())", nombre).Rows(0)(0))
        Dim codigo = NuevoProducto(15D, 10D, 10D)
        ' Two purchases of 2 and 1 units at 15, so the grid shows 2 in cell 2 and 45 in cell 3.
        Documento(False, cliente, nombre, codigo, 2D, 15D)
        Documento(False, cliente, nombre, codigo, 1D, 15D)
        ' The name is unique, so the filter yields this single client.
        p.TextBox3.Text = nombre
        p.DateTimePicker8.Value = Date.Today
        p.DateTimePicker7.Value = Date.Today

        p.Cliente_Ranking_Ventas()
        Assert.True(p.DataGridView11.ColumnCount >= 10)
        Assert.Equal(1, p.DataGridView11.RowCount)
        Assert.Equal(cliente, CStr(p.DataGridView11.Rows(0).Cells(0).Value))
        Assert.Equal(nombre, CStr(p.DataGridView11.Rows(0).Cells(1).Value))
        Assert.Equal(2, CInt(p.DataGridView11.Rows(0).Cells(2).Value))
        Assert.Equal(45D, CDec(p.DataGridView11.Rows(0).Cells(3).Value))

        p.DateTimePicker8.Value = Date.Today.AddDays(-3)
        p.DateTimePicker7.Value = Date.Today.AddDays(-1)
        p.Cliente_Ranking_Ventas()
        Assert.Equal(0, p.DataGridView11.RowCount)
    End Sub

    <Fact>
    Public Sub ProductoPeriodo_DaCostoVentaYUtilidadDelProducto()
        Dim codigo = NuevoProducto(15D, 10D, 10D)
        Documento(False, "0", "Publico General", codigo, 2D, 15D)
        ' A sale of 2 and a return of 1 leave 1 unit in cell 5: cost 10, sale 15 and profit 15 −
        ' 10 = 5.
        Documento(True, "0", "Publico General", codigo, 1D, 15D)
        p.TextBox9.Text = codigo
        p.DateTimePicker20.Value = Date.Today
        p.DateTimePicker15.Value = Date.Today

        p.Producto_Periodo()
        Assert.True(p.DataGridView16.ColumnCount >= 12)
        Assert.Equal(1, p.DataGridView16.RowCount)
        Assert.Equal(codigo, CStr(p.DataGridView16.Rows(0).Cells(1).Value))
        Assert.Equal(1D, CDec(p.DataGridView16.Rows(0).Cells(5).Value))
        Assert.Equal(Texto(10D), p.Label128.Text)
        Assert.Equal(Texto(15D), p.Label117.Text)
        Assert.Equal(Texto(5D), p.Label129.Text)

        p.DateTimePicker20.Value = Date.Today.AddDays(-3)
        p.DateTimePicker15.Value = Date.Today.AddDays(-1)
        p.Producto_Periodo()
        Assert.Equal(0, p.DataGridView16.RowCount)
        Assert.Equal("0.00", p.Label129.Text)
    End Sub

    <Fact>
    Public Sub UtilidadPeriodo_SumaLaUtilidadDelDia()
        p.DateTimePicker10.Value = Date.Today
        p.DateTimePicker9.Value = Date.Today
        p.Utilidad_Periodo()
        ' Baselines for today before the new sale and return.
        Dim costo = Numero(p.Label154), venta = Numero(p.Label156), utilidad = Numero(p.Label158)
        Dim codigo = NuevoProducto(15D, 10D, 10D)
        Documento(False, "0", "Publico General", codigo, 2D, 15D)
        Documento(True, "0", "Publico General", codigo, 1D, 15D)

        p.Utilidad_Periodo()
        Assert.Equal(1, p.DataGridView18.RowCount)
        Assert.Equal(Date.Today, CDate(p.DataGridView18.Rows(0).Cells(0).Value).Date)
        ' The new documents add cost 10, sale 15 and profit 5, net of the return.
        Assert.Equal(Texto(costo + 10D), p.Label154.Text)
        Assert.Equal(Texto(venta + 15D), p.Label156.Text)
        Assert.Equal(Texto(utilidad + 5D), p.Label158.Text)

        p.DateTimePicker10.Value = Date.Today.AddDays(-3)
        p.DateTimePicker9.Value = Date.Today.AddDays(-1)
        p.Utilidad_Periodo()
        ' Checks only that no row is dated today; the loop also passes on an empty grid.
        For Each r As DataGridViewRow In p.DataGridView18.Rows
            Assert.NotEqual(Date.Today, CDate(r.Cells(0).Value).Date)
        Next
    End Sub

    <Fact>
    Public Sub BuscarProductoBarraVenta_AgregaElProductoYOtroEscaneoSubeLaCantidadConSuPrecio()
        Dim barra = BaseDatos.CodigoUnico("B")
        ' Price 11.6 with a 0.16 rate: 11.6 / 1.16 = 10 base and 1.6 tax, which Label80 and
        ' Label81 show. The retail price of 10.44 applies from a quantity of 2.
        Dim codigo = NuevoProducto(11.6D, 8D, 10D, barra, 10.44D, 2D, 0.16D)
        ' The cart is cleared so that row 0 is this product's row.
        p.txtsaldoDataGrid.Rows.Clear()
        p.TxtCodubicacion.Text = "1"
        CAPA_NEGOCIO.Datos.OpcionListadoProductoVenta = 0

        p.TxtCodigoBarra.Text = barra
        p.Buscar_Producto_Barra_VENTA()
        Assert.Equal(1, p.txtsaldoDataGrid.RowCount)
        Dim fila = p.txtsaldoDataGrid.Rows(0)
        Assert.Equal(25, fila.Cells.Count)
        Assert.Equal(codigo, CStr(fila.Cells(0).Value))
        Assert.Equal(1D, CDec(fila.Cells(4).Value))
        Assert.Equal(11.6D, CDec(fila.Cells(5).Value))
        Assert.Equal(10D, CDec(fila.Cells(11).Value))
        ' The search clears the barcode box after adding the product.
        Assert.Equal("", p.TxtCodigoBarra.Text)
        Assert.Equal(Texto(10D), p.Label80.Text)
        Assert.Equal(Texto(1.6D), p.Label81.Text)
        Assert.Equal(Texto(11.6D), p.Label82.Text)
        Assert.Equal("1", p.Label84.Text)

        ' The second lookup uses the product code instead of the barcode and still finds the same
        ' product.
        p.TxtCodigoBarra.Text = codigo
        p.Buscar_Producto_Barra_VENTA()
        Assert.Equal(1, p.txtsaldoDataGrid.RowCount)
        ' fila is the same row object, so the second scan updates that row in place. At quantity 2
        ' the price drops to 10.44: 2 × 10.44 = 20.88, which splits into a base of 18 and tax of
        ' 2.88.
        Assert.Equal(2D, CDec(fila.Cells(4).Value))
        Assert.Equal(10.44D, CDec(fila.Cells(5).Value))
        Assert.Equal(Texto(20.88D), p.Label82.Text)
        Assert.Equal(Texto(18D), p.Label80.Text)
        Assert.Equal(Texto(2.88D), p.Label81.Text)
    End Sub

    <Fact>
    Public Sub ListadoProductoVenta_ListaLosQueCoincidenYElElegidoPasaALaVenta()
        Dim codigo = NuevoProducto(15D, 10D, 10D)
        p.txtsaldoDataGrid.Rows.Clear()
        p.TxtCodubicacion.Text = "1"
        Dim lista As New CAPA_PRESENTACION.ListadoProductoVenta
        ' A partial code, its first 8 characters, is enough for the list to show the product.
        lista.TextBox1.Text = codigo.Substring(0, 8)
        lista.Listar_Productos()
        ' Indexing (0) throws if the product was not listed.
        Dim indice = FilasCon(lista.DataGridView1, 0, codigo)(0).Index
        ' Selecting in the separate list form fills the cart of the default Principal2 instance.
        lista.Seleccionar_Producto(indice)
        Assert.Equal(1, p.txtsaldoDataGrid.RowCount)
        Assert.Equal(codigo, CStr(p.txtsaldoDataGrid.Rows(0).Cells(0).Value))
        Assert.Equal(Texto(15D), p.Label82.Text)
    End Sub

    <Fact>
    Public Sub AgregarProductoVenta_UnCodigoDesconocidoNoAgregaNada()
        p.txtsaldoDataGrid.Rows.Clear()
        ' Recalculating after clearing resets the labels, so the zero checks below do not see
        ' totals left over from earlier tests.
        p.Calcular_Totales()
        p.TxtCodubicacion.Text = "1"
        ' Buscar_Producto_Barra_VENTA avisa con un MsgBox cuando la lista tampoco encuentra nada;
        ' aqui se prueba el paso que decide si agrega.
        Assert.Equal(0, p.Agregar_Producto_Venta(BaseDatos.CodigoUnico("X")))
        ' An unknown code returns 0 and leaves the cart and totals unchanged.
        Assert.Equal(0, p.txtsaldoDataGrid.RowCount)
        Assert.Equal("0.00", p.Label82.Text)
        Assert.Equal("0", p.Label84.Text)
    End Sub
End Class
