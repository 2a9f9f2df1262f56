' Drives the sale being built at the register through the methods its buttons call, passing the
' answers directly, and checks the grid rows and total labels they leave. Each test stores fresh
' products through the business layer and adds them with Agregar, which returns the row that later
' calls such as Cambiar_Cantidad and Precio_Oferta edit. The assertions read code from cell 0,
' quantity from cell 4, unit price from cell 5 and line amount from cell 6. All tests share the
' one default Principal2 instance, so the constructor empties the sale before each test.
Imports System.Windows.Forms

''' <summary>
''' La caja armando la venta (Principal2.Caja.vb), por los metodos que llaman sus botones con la
''' respuesta ya escrita (sin InputBox ni MsgBox), sobre productos que cada prueba guarda por la
''' capa de datos.
''' </summary>
<Collection("BaseDatos")>
Public Class CajaTests
    Private ReadOnly objnegocio As New CAPA_NEGOCIO.Ventas
    ''' <summary>
    ''' The application's default form instance, so its grid and labels carry over between tests
    ''' unless cleared.
    ''' </summary>
    Private ReadOnly p As CAPA_PRESENTACION.Principal2

    Public Sub New(base As BaseDatos)
        p = CAPA_PRESENTACION.My.MyProject.Forms.Principal2
        ' Fills the form's business and entity objects only when they are still Nothing, so the
        ' sale methods have them.
        If p.objnegocio Is Nothing Then p.objnegocio = New CAPA_NEGOCIO.Ventas
        If p.objentidade Is Nothing Then p.objentidade = New CAPA_ENTIDAD.Ventas
        CAPA_NEGOCIO.Datos.mm = BaseDatos.Cadena
        ' Location "1" is the same warehouse that NuevoProducto stocks.
        p.TxtCodubicacion.Text = "1"
        ' Clearing the rows and recalculating resets the totals, e.g. Label82 to "0.00".
        p.txtsaldoDataGrid.Rows.Clear()
        p.Calcular_Totales()
    End Sub

    ''' <summary>
    ''' Formats an expected amount like the total labels do, using the current culture.
    ''' </summary>
    Private Shared Function Texto(valor As Decimal) As String
        Return valor.ToString("##,##0.00")
    End Function

    ''' <summary>
    ''' Un producto sin impuesto (opcion de registro 1); con existencia &gt; 0 lleva una entrada de
    ''' inventario en el almacen 1, con servicio no lleva existencia.
    ''' </summary>
    Private Function NuevoProducto(precio As Decimal, existencia As Decimal,
                                   Optional menudeo As Decimal = 0, Optional cantMenudeo As Decimal = 0,
                                   Optional mayoreo As Decimal = 0, Optional cantMayoreo As Decimal = 0,
                                   Optional servicio As Boolean = False) As String
        ' A unique code per call keeps each test on its own product.
        Dim codigo = BaseDatos.CodigoUnico("C")
        ' Prices are stored as text with invariant formatting, independent of the machine's
        ' culture.
        Dim c = Globalization.CultureInfo.InvariantCulture
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.OpcionRegistro = 1
        objentidade.datop1 = codigo
        objentidade.datop2 = "PRODUCTO " & codigo
        objentidade.datop6 = "PZA"
        objentidade.datop7 = "4"
        objentidade.datop8 = precio.ToString(c)
        objentidade.datop11 = menudeo.ToString(c)
        objentidade.datop12 = cantMenudeo.ToString(c)
        objentidade.datop13 = mayoreo.ToString(c)
        objentidade.datop14 = cantMayoreo.ToString(c)
        objentidade.datop21 = If(servicio, "0", "1")
        objnegocio.VEN_REGISTRO_PROD(objentidade)
        ' Only stock items get an inventory entry: existencia units into warehouse 1 at unit cost
        ' 4, so 6 units give totals of 24.
        If Not servicio Then
            Dim entrada As New CAPA_ENTIDAD.Ventas
            entrada.TipoInventario = "O"
            entrada.EncabeDetalle = 1
            entrada.Estacion = BaseDatos.CodigoUnico("E")
            entrada.codusua = "ADMIN"
            entrada.CodUbiGeneral = "1"
            entrada.MontoTotal = existencia * 4
            entrada.CodProd = codigo
            entrada.DescripProd = "PRODUCTO " & codigo
            entrada.cantidad = existencia
            entrada.Costo = 4
            entrada.TotalCosto = existencia * 4
            entrada.nrolinea = 1
            entrada.FechaV = Date.Today
            objnegocio.GUARDADO_INVENTARIO(entrada)
        End If
        Return codigo
    End Function

    Private Function Agregar(codigo As String) As DataGridViewRow
        ' Agregar_Producto_Venta returns 1 on success, and the added row is taken as the grid's
        ' last.
        Assert.Equal(1, p.Agregar_Producto_Venta(codigo))
        Return p.txtsaldoDataGrid.Rows(p.txtsaldoDataGrid.RowCount - 1)
    End Function

    <Fact>
    Public Sub CambiarCantidad_TomaElPrecioDelTramoYRechazaLaQueNoSirve()
        Dim codigo = NuevoProducto(15D, 6D, 13D, 3D, 12D, 5D)
        Dim fila = Agregar(codigo)

        ' With price 15, menudeo 13 from 3 units and mayoreo 12 from 5, three units give 3 × 13 =
        ' 39.
        Assert.Equal("", p.Cambiar_Cantidad(fila, "3"))
        Assert.Equal(13D, CDec(fila.Cells(5).Value))
        Assert.Equal(39D, CDec(fila.Cells(6).Value))
        Assert.Equal(Texto(39D), p.Label82.Text)

        ' Five units reach mayoreo: 5 × 12 = 60.
        Assert.Equal("", p.Cambiar_Cantidad(fila, "5"))
        Assert.Equal(12D, CDec(fila.Cells(5).Value))
        Assert.Equal(Texto(60D), p.Label82.Text)
        Assert.Equal(Texto(60D), p.Label80.Text)

        ' Mas que la existencia (6), cero, letras y fracciones de un producto entero se rechazan.
        Assert.NotEqual("", p.Cambiar_Cantidad(fila, "7"))
        Assert.NotEqual("", p.Cambiar_Cantidad(fila, "0"))
        Assert.NotEqual("", p.Cambiar_Cantidad(fila, "ABC"))
        ' The fraction uses the current culture's separator, so it is refused because the product
        ' is whole, not because parsing failed.
        Assert.NotEqual("", p.Cambiar_Cantidad(fila, (1.5D).ToString()))
        Assert.Equal(5D, CDec(fila.Cells(4).Value))
        Assert.Equal(Texto(60D), p.Label82.Text)

        ' Below 3 units the base price 15 returns, and Label84 counts one row.
        Assert.Equal("", p.Cambiar_Cantidad(fila, "1"))
        Assert.Equal(15D, CDec(fila.Cells(5).Value))
        Assert.Equal(Texto(15D), p.Label82.Text)
        Assert.Equal("1", p.Label84.Text)
    End Sub

    <Fact>
    Public Sub BorrarItem_QuitaLaFilaYRecalculaLosTotales()
        Dim primero = NuevoProducto(15D, 5D)
        Dim segundo = NuevoProducto(8D, 5D)
        Dim fila = Agregar(primero)
        Agregar(segundo)
        Assert.Equal(Texto(23D), p.Label82.Text)

        ' Removing the first row of 15 + 8 = 23 leaves the second at index 0 and the total at 8.
        p.Borrar_Item(fila)
        Assert.Equal(1, p.txtsaldoDataGrid.RowCount)
        Assert.Equal(segundo, CStr(p.txtsaldoDataGrid.Rows(0).Cells(0).Value))
        Assert.Equal(Texto(8D), p.Label82.Text)
        Assert.Equal("1", p.Label84.Text)
    End Sub

    <Fact>
    Public Sub NuevaVenta_VaciaLaVentaYDejaClienteVendedorNotasYTicket()
        Agregar(NuevoProducto(15D, 5D))
        p.txtcodigocliente.Text = "7"
        p.txtdescripcioncliente.Text = "OTRO CLIENTE"
        p.txtsaldos.Text = "100"
        p.Label171.Text = "01"
        p.Label173.Text = "ADMINISTRADOR"
        p.txtnota1.Text = "ENTREGAR HOY"
        p.CNota1.Text = "GRACIAS POR SU COMPRA"
        ' Label77 is blanked so that the ticket text checked below must come from Nueva_Venta.
        p.Label77.Text = ""

        ' The customer and seller reset to general-public values, and txtnota1 takes the CNota1
        ' text.
        p.Nueva_Venta()
        Assert.Equal(0, p.txtsaldoDataGrid.RowCount)
        Assert.Equal("0", p.txtcodigocliente.Text)
        Assert.Equal("Publico General", p.txtdescripcioncliente.Text)
        Assert.Equal("0", p.txtsaldos.Text)
        Assert.Equal("0", p.Label171.Text)
        Assert.Equal("Publico General", p.Label173.Text)
        Assert.Equal("GRACIAS POR SU COMPRA", p.txtnota1.Text)
        Assert.Equal("0.00", p.Label82.Text)
        Assert.Equal("0", p.Label84.Text)
        ' The expected ticket number is the highest numeric NumeroD of type A plus one, padded to
        ' seven digits: 41 gives 0000042.
        Dim siguiente = CInt(BaseDatos.Consultar("SELECT ISNULL(MAX(CONVERT(INT, NumeroD)), 0) + 1 FROM STFACT WHERE TipoFac = 'A'").Rows(0)(0))
        Assert.Equal("TICKET N° : " & siguiente.ToString("0000000"), p.Label77.Text)
    End Sub

    <Fact>
    Public Sub PrecioOferta_PoneElPrecioDePromocionConSuMarcaYLaCantidadNoLoCambia()
        Dim codigo = NuevoProducto(15D, 5D, 13D, 3D)
        Dim promocion As New CAPA_ENTIDAD.Ventas
        ' Option 55 stores 10 as the promotional price, per the assertions below.
        promocion.OpcionRegistro = 55
        promocion.datop1 = codigo
        promocion.datop2 = "10"
        objnegocio.VEN_REGISTRO_PROD(promocion)
        Dim sinPromocion = Agregar(NuevoProducto(8D, 5D))
        Dim fila = Agregar(codigo)

        ' The promoted 10 plus the other row's 8 gives 18, and cell 22 carries the G mark.
        Assert.Equal("", p.Precio_Oferta(fila))
        Assert.Equal(10D, CDec(fila.Cells(5).Value))
        Assert.Equal("G", CStr(fila.Cells(22).Value))
        Assert.Equal(Texto(18D), p.Label82.Text)

        ' Three units would reach menudeo 13, but the promotional 10 stays: 3 × 10 + 8 = 38.
        Assert.Equal("", p.Cambiar_Cantidad(fila, "3"))
        Assert.Equal(10D, CDec(fila.Cells(5).Value))
        Assert.Equal(Texto(38D), p.Label82.Text)

        ' A second offer on a promoted row and an offer on a product without a promotion both
        ' return a message and leave the row unchanged.
        Assert.NotEqual("", p.Precio_Oferta(fila))
        Assert.NotEqual("", p.Precio_Oferta(sinPromocion))
        Assert.Equal(8D, CDec(sinPromocion.Cells(5).Value))
        Assert.NotEqual("G", CStr(sinPromocion.Cells(22).Value))
    End Sub

    <Fact>
    Public Sub AgregarServicioYProductoTemporal_EntranALaVentaSinExistencia()
        Dim servicio = NuevoProducto(50D, 0D, servicio:=True)

        Assert.Equal("", p.Agregar_Servicio(servicio))
        Dim fila = p.txtsaldoDataGrid.Rows(0)
        Assert.Equal(servicio, CStr(fila.Cells(0).Value))
        Assert.Equal(1, CInt(fila.Cells(12).Value))
        Assert.Equal(50D, CDec(fila.Cells(5).Value))
        Assert.Equal(Texto(50D), p.Label82.Text)
        ' Adding the same service again raises the existing row to quantity 2 instead of adding a
        ' row; an unknown code returns a message.
        Assert.Equal("", p.Agregar_Servicio(servicio))
        Assert.Equal(1, p.txtsaldoDataGrid.RowCount)
        Assert.Equal(2D, CDec(fila.Cells(4).Value))
        Assert.NotEqual("", p.Agregar_Servicio(BaseDatos.CodigoUnico("X")))

        ' The amount is written in the current culture, the way the form reads it; an empty
        ' description or a non-number is refused.
        Assert.Equal("", p.Agregar_Producto_Temporal("bolsa de regalo", (7.5D).ToString()))
        Assert.NotEqual("", p.Agregar_Producto_Temporal("", "5"))
        Assert.NotEqual("", p.Agregar_Producto_Temporal("caja", "gratis"))
        Assert.Equal(2, p.txtsaldoDataGrid.RowCount)
        Dim temporal = p.txtsaldoDataGrid.Rows(1)
        Assert.Equal("TEMPORAL", CStr(temporal.Cells(0).Value))
        Assert.Equal("BOLSA DE REGALO", CStr(temporal.Cells(1).Value))
        Assert.Equal("Temporal", CStr(temporal.Cells(2).Value))
        Assert.Equal(7.5D, CDec(temporal.Cells(6).Value))
        ' Two services at 50 plus 7.5 give 107.5 over two rows.
        Assert.Equal(Texto(107.5D), p.Label82.Text)
        Assert.Equal("2", p.Label84.Text)
    End Sub

    <Fact>
    Public Sub ImagenDeLaFila_SeMuestraEnLugarDeLaDeNoDisponible()
        ' Logging in, showing the form and opening menu option 1 place the picture boxes on a
        ' displayed form, because a WinForms control reports Visible as True only while its
        ' parents are shown.
        CAPA_PRESENTACION.My.MyProject.Forms.Login2.LOADC()
        Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar("ADMIN", "admin"))
        p.Show()
        p.Menu_Opcion_1()
        Dim codigo = NuevoProducto(15D, 5D)
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.OpcionRegistro = 1
        objentidade.dato1 = codigo
        objentidade.FOTO = BaseDatos.ImagenPng()
        objnegocio.VEN_REGISTROIMAGEN(objentidade)

        Agregar(codigo)
        ' With an image stored, PictureBox26 shows instead of the not-available PictureBox27, and
        ' Nueva_Venta reverses both.
        Assert.True(p.PictureBox26.Visible)
        Assert.False(p.PictureBox27.Visible)
        p.Nueva_Venta()
        Assert.False(p.PictureBox26.Visible)
        Assert.True(p.PictureBox27.Visible)
    End Sub

    <Fact>
    Public Sub DetalleProducto_MuestraCategoriaExistenciaYPrecios()
        ' Existence 6 comes from the inventory entry, and the category is expected to be GENERAL.
        Dim codigo = NuevoProducto(15D, 6D, 13D, 3D)
        Dim detalle = p.Detalle_Producto(codigo)
        Assert.Contains("PRODUCTO " & codigo, detalle)
        Assert.Contains("CATEGORIA : GENERAL", detalle)
        Assert.Contains("EXISTENCIA : 6", detalle)
        Assert.Contains("PRECIO 1 : " & Texto(15D), detalle)
        Assert.Contains("PRECIO MENUDEO : " & Texto(13D), detalle)
        ' An unknown code gives an empty detail.
        Assert.Equal("", p.Detalle_Producto(BaseDatos.CodigoUnico("X")))
    End Sub
End Class
