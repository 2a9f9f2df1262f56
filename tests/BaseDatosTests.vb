''' <summary>
''' Los scripts de la base (tabla\, proc\) a traves de CAPA_NEGOCIO.Ventas, como los llama el
''' programa. Cada prueba usa su propia estacion, productos y cliente, asi no dependen del orden.
''' </summary>
<Collection("BaseDatos")>
Public Class BaseDatosTests
    Private ReadOnly objnegocio As New CAPA_NEGOCIO.Ventas
    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test gets its own station
    ''' code. UltimoNumero filters by this code, so one test never reads a document that another
    ''' test saved.
    ''' </summary>
    Private ReadOnly estacion As String = BaseDatos.CodigoUnico("E")

    ''' <summary>
    ''' The BaseDatos fixture is requested only so that the connection file, tables and procedures
    ''' exist before any test runs. The body has nothing to do.
    ''' </summary>
    Public Sub New(base As BaseDatos)
    End Sub

    Private Function NuevoProducto(precio As Decimal, costo As Decimal, existencia As Decimal) As String
        Dim codigo = BaseDatos.CodigoUnico("P")
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.OpcionRegistro = 1
        objentidade.datop1 = codigo
        objentidade.datop2 = "PRODUCTO " & codigo
        objentidade.datop6 = "PZA"
        ' Invariant culture keeps the decimal point as "." whatever the machine's culture is,
        ' because these fields are strings.
        objentidade.datop7 = costo.ToString(Globalization.CultureInfo.InvariantCulture)
        objentidade.datop8 = precio.ToString(Globalization.CultureInfo.InvariantCulture)
        objentidade.datop21 = "1"
        objnegocio.VEN_REGISTRO_PROD(objentidade)
        ' The product starts with no stock, so an inventory movement of type "O" supplies its
        ' initial existence, valued at cost.
        Movimiento("O", codigo, existencia, costo)
        Return codigo
    End Function

    Private Sub Movimiento(tipo As String, codigo As String, cantidad As Decimal, costo As Decimal)
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.TipoInventario = tipo
        objentidade.EncabeDetalle = 1
        objentidade.Estacion = estacion
        objentidade.codusua = "ADMIN"
        objentidade.CodUbiGeneral = "1"
        ' Both totals are quantity times cost, for example 10 × 10 = 100 for the first product in
        ' each test.
        objentidade.MontoTotal = cantidad * costo
        objentidade.CodProd = codigo
        objentidade.DescripProd = "PRODUCTO " & codigo
        objentidade.cantidad = cantidad
        objentidade.Costo = costo
        objentidade.TotalCosto = cantidad * costo
        objentidade.nrolinea = 1
        objentidade.FechaV = Date.Today
        objnegocio.GUARDADO_INVENTARIO(objentidade)
    End Sub

    ''' <summary>Una venta de las lineas (codigo, cantidad, precio), una llamada por linea.</summary>
    Private Sub Documento(cliente As String, efectivo As Decimal, ParamArray lineas()() As Object)
        ' Every call repeats the document totals, so they are summed over all lines first. For the
        ' first test this gives 2 × 15 + 3 × 8 = 54.
        Dim total As Decimal = 0
        For Each linea In lineas
            total += CDec(linea(1)) * CDec(linea(2))
        Next
        For i As Integer = 0 To lineas.Length - 1
            Dim objentidade As New CAPA_ENTIDAD.Ventas
            ' The first call is flagged 1 and each later call 2, the same field that Movimiento
            ' sets to 1 for its single line.
            objentidade.EncabeDetalle = If(i = 0, 1, 2)
            objentidade.Estacion = estacion
            objentidade.codusua = "ADMIN"
            objentidade.codvend = "01"
            objentidade.codclie = cliente
            ' Client code "0" is sent with the description "Publico General". Any other code is
            ' sent as "CLIENTE " followed by the code, which is the text the history test expects
            ' back.
            objentidade.desclie = If(cliente = "0", "Publico General", "CLIENTE " & cliente)
            objentidade.CodUbiGeneral = "1"
            objentidade.MontoBase = total
            objentidade.MontoNeto = total
            objentidade.efectivo = efectivo
            objentidade.NroTurno = 1
            objentidade.CodProd = CStr(lineas(i)(0))
            objentidade.CodUbicaProd = "1"
            objentidade.cantidad = CDec(lineas(i)(1))
            objentidade.DescripProd = "PRODUCTO " & CStr(lineas(i)(0))
            objentidade.MontoProd = CDec(lineas(i)(2))
            objentidade.MontoTotalProd = CDec(lineas(i)(1)) * CDec(lineas(i)(2))
            objentidade.nrolinea = i + 1
            objnegocio.GUARDAD_VENTA(objentidade)
        Next
    End Sub

    ''' <summary>El numero del ultimo documento de venta del tipo guardado por esta estacion.</summary>
    Private Function UltimoNumero(tipo As String) As String
        ' The result is read from ValorSalida on the same entity after the call, so VEN_CAPTURAS_3
        ' has to write its answer back into the object it receives.
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.OpcionListado = 2
        objentidade.dato1 = tipo
        objentidade.dato2 = estacion
        objnegocio.VEN_CAPTURAS_3(objentidade)
        Return objentidade.ValorSalida
    End Function

    Private Shared Function NuevoCliente() As String
        ' SCOPE_IDENTITY gives the new row's identity, and it is converted to text because client
        ' codes travel as strings.
        Return CStr(BaseDatos.Consultar("INSERT INTO CLIENTE (Descrip, RFC, Maximo, EsCredito) VALUES (@p0, '-', 1000, '1'); " &
                                        "SELECT CONVERT(VARCHAR(15), SCOPE_IDENTITY())", "CLIENTE " & Guid.NewGuid().ToString("N")).Rows(0)(0))
    End Function

    <Fact>
    Public Sub VentaDeDosLineas_GuardaEncabezadoLineasYBajaLaExistencia()
        ' Opening stock is 10 for p1 and 20 for p2.
        Dim p1 = NuevoProducto(15D, 10D, 10D)
        Dim p2 = NuevoProducto(8D, 5D, 20D)
        Documento("0", 100D, New Object() {p1, 2D, 15D}, New Object() {p2, 3D, 8D})

        ' Cash of 100 covers the 54 total, so the asserts expect all 54 under Contado and 0 under
        ' Credito. Existence drops to 10 − 2 = 8 and 20 − 3 = 17.
        Dim numero = UltimoNumero("A")
        Dim encabezado = BaseDatos.Consultar("SELECT MtoTotal, Contado, Credito, CodUsua FROM STFACT WHERE TipoFac = 'A' AND NumeroD = @p0", numero)
        Assert.Equal(1, encabezado.Rows.Count)
        Assert.Equal(54D, CDec(encabezado.Rows(0)("MtoTotal")))
        Assert.Equal(54D, CDec(encabezado.Rows(0)("Contado")))
        Assert.Equal(0D, CDec(encabezado.Rows(0)("Credito")))
        Dim lineas = BaseDatos.Consultar("SELECT CodItem, Cantidad, TotPrecio FROM VW_ADM_ITEMSFACTURA WHERE TipoFac = 'A' AND NumeroD = @p0 ORDER BY NroLinea", numero)
        Assert.Equal(2, lineas.Rows.Count)
        Assert.Equal(p1, CStr(lineas.Rows(0)("CodItem")))
        Assert.Equal(30D, CDec(lineas.Rows(0)("TotPrecio")))
        Assert.Equal(p2, CStr(lineas.Rows(1)("CodItem")))
        Assert.Equal(3D, CDec(lineas.Rows(1)("Cantidad")))
        Assert.Equal(8D, BaseDatos.Existencia(p1))
        Assert.Equal(17D, BaseDatos.Existencia(p2))
    End Sub

    <Fact>
    Public Sub Opciones19y20_DevuelvenKardexEHistorialDeLoGuardado()
        Dim cliente = NuevoCliente()
        Dim p1 = NuevoProducto(15D, 10D, 10D)
        Dim p2 = NuevoProducto(8D, 5D, 20D)
        Documento(cliente, 100D, New Object() {p1, 2D, 15D}, New Object() {p2, 1D, 8D})

        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.OpcionListado = 19
        ' The window from yesterday to tomorrow includes today's dates on the movement and the
        ' sale.
        objentidade.Fecha1 = Date.Today.AddDays(-1)
        objentidade.Fecha2 = Date.Today.AddDays(1)
        objentidade.dato1 = p1
        Dim kardex = objnegocio.VEN_LISTADO_FECHAS(objentidade)
        Assert.True(kardex.Columns.Count >= 15)
        ' Option 19 gives two kardex rows for p1, in this order: the opening movement, with 0
        ' before it and 10 entered, and then the sale of 2, which leaves 8.
        Assert.Equal(2, kardex.Rows.Count)
        Assert.Equal(p1, CStr(kardex.Rows(0)(0)))
        Assert.Equal("PRODUCTO " & p1, CStr(kardex.Rows(0)(1)))
        Assert.Equal(0D, CDec(kardex.Rows(0)(2)))
        Assert.Equal(10D, CDec(kardex.Rows(0)(6)))
        Assert.Equal(2D, CDec(kardex.Rows(1)(9)))
        Assert.Equal(8D, CDec(kardex.Rows(1)(12)))

        objentidade.OpcionListado = 20
        objentidade.dato1 = cliente
        Dim historial = objnegocio.VEN_LISTADO_FECHAS(objentidade)
        Assert.True(historial.Columns.Count >= 12)
        Assert.Equal(2, historial.Rows.Count)
        Assert.Equal("CLIENTE " & cliente, CStr(historial.Rows(0)(1)))
        ' The two history rows are summed instead of checked one by one, which keeps the test
        ' independent of their order: 2 × 15 + 1 × 8 = 38.
        Assert.Equal(38D, CDec(historial.Rows(0)(11)) + CDec(historial.Rows(1)(11)))
    End Sub
End Class
