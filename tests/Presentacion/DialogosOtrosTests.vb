Imports System.Windows.Forms

''' <summary>
''' Los otros dialogos que Principal2 abre por su nombre (ListadoProductoVentaI,
''' FiltrarBsuquedaProdVU, AumentarPrecios, Pedido, Promocion, NotasConfig, MtnRecordatorio), por
''' sus propios metodos y controles, sin ShowDialog: cada prueba escribe en sus controles y llama lo
''' que llaman sus botones, sobre productos y documentos que guarda con la capa de datos.
''' </summary>
<Collection("BaseDatos")>
Public Class DialogosOtrosTests
    Private ReadOnly objnegocio As New CAPA_NEGOCIO.Ventas
    Private ReadOnly estacion As String = BaseDatos.CodigoUnico("E")
    Private ReadOnly p As CAPA_PRESENTACION.Principal2
    Private ReadOnly c As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

    Public Sub New(base As BaseDatos)
        CAPA_NEGOCIO.Datos.mm = BaseDatos.Cadena
        Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar("ADMIN", "admin"))
        p = CAPA_PRESENTACION.My.MyProject.Forms.Principal2
        p.Show()
    End Sub

    ''' <summary>Un producto con existencia en el almacen 1 (opcion 1 del registro de productos) y
    ''' una entrada de inventario de 10; devuelve su clave.</summary>
    Private Function NuevoProducto(precio As Decimal, costo As Decimal) As String
        Dim codigo = BaseDatos.CodigoUnico("D")
        Dim producto As New CAPA_ENTIDAD.Ventas
        producto.OpcionRegistro = 1
        producto.datop1 = codigo
        producto.datop2 = "PRODUCTO " & codigo
        producto.datop6 = "PZA"
        producto.datop7 = costo.ToString(c)
        producto.datop8 = precio.ToString(c)
        producto.datop9 = (precio - 1).ToString(c)
        producto.datop10 = (precio - 2).ToString(c)
        producto.datop21 = "1"
        objnegocio.VEN_REGISTRO_PROD(producto)
        Dim entrada As New CAPA_ENTIDAD.Ventas
        entrada.TipoInventario = "O"
        entrada.EncabeDetalle = 1
        entrada.Estacion = estacion
        entrada.codusua = "ADMIN"
        entrada.CodUbiGeneral = "1"
        entrada.MontoTotal = 10 * costo
        entrada.CodProd = codigo
        entrada.DescripProd = "PRODUCTO " & codigo
        entrada.cantidad = 10
        entrada.Costo = costo
        entrada.TotalCosto = 10 * costo
        entrada.nrolinea = 1
        entrada.FechaV = Date.Today
        objnegocio.GUARDADO_INVENTARIO(entrada)
        Return codigo
    End Function

    ''' <summary>Una venta de contado de una linea.</summary>
    Private Sub Venta(codigo As String, cantidad As Decimal, precio As Decimal)
        Dim venta As New CAPA_ENTIDAD.Ventas
        venta.EncabeDetalle = 1
        venta.Estacion = estacion
        venta.codusua = "ADMIN"
        venta.codvend = "01"
        venta.codclie = "0"
        venta.desclie = "Publico General"
        venta.CodUbiGeneral = "1"
        venta.MontoBase = cantidad * precio
        venta.MontoNeto = cantidad * precio
        venta.efectivo = cantidad * precio
        venta.NroTurno = 1
        venta.CodProd = codigo
        venta.CodUbicaProd = "1"
        venta.cantidad = cantidad
        venta.DescripProd = "PRODUCTO " & codigo
        venta.MontoProd = precio
        venta.MontoTotalProd = cantidad * precio
        venta.nrolinea = 1
        objnegocio.GUARDAD_VENTA(venta)
    End Sub

    ' El producto buscado y elegido en la lista pasa al filtro del Kardex, que solo muestra sus
    ' movimientos.
    <Fact>
    Public Sub ListadoProductoVentaI_ElProductoElegidoFiltraElKardex()
        Dim codigo = NuevoProducto(20, 8)
        NuevoProducto(20, 8)
        p.TxtCodubicacion.Text = "1"
        p.DateTimePicker17.Value = Date.Today
        p.DateTimePicker16.Value = Date.Today

        Dim dialogo = CAPA_PRESENTACION.My.MyProject.Forms.ListadoProductoVentaI
        dialogo.TextBox1.Text = codigo
        dialogo.Listar_Productos()
        Dim i = BaseDatos.Fila(dialogo.DataGridView1, "CLAVE", codigo)
        Assert.True(i >= 0)
        dialogo.Seleccionar_Producto(i)

        Assert.Equal(codigo, p.TextBox28.Text)
        Assert.True(p.DataGridView36.RowCount > 0)
        For j As Integer = 0 To p.DataGridView36.RowCount - 1
            Assert.Equal(codigo, Convert.ToString(p.DataGridView36.Rows(j).Cells(0).Value))
        Next
        Assert.Equal(codigo, p.Label282.Text)
    End Sub

    ' El producto elegido pasa a TextBox9 de "Utilidad Productos": la utilidad solo muestra sus
    ' ventas y Label8 muestra el filtro.
    <Fact>
    Public Sub FiltrarBsuquedaProdVU_ElProductoElegidoFiltraLaUtilidad()
        Dim codigo = NuevoProducto(20, 8)
        Dim otro = NuevoProducto(30, 9)
        Venta(codigo, 2, 20)
        Venta(otro, 1, 30)
        p.TabControl1.SelectedIndex = 2
        p.TabControl5.SelectedIndex = 3
        p.DateTimePicker20.Value = Date.Today
        p.DateTimePicker15.Value = Date.Today

        Dim dialogo = CAPA_PRESENTACION.My.MyProject.Forms.FiltrarBsuquedaProdVU
        dialogo.TextBox1.Text = codigo
        dialogo.Listar_Productos()
        Dim i = BaseDatos.Fila(dialogo.DataGridView1, "CLAVE", codigo)
        Assert.True(i >= 0)
        dialogo.Seleccionar_Producto(i)

        Assert.Equal(codigo, p.TextBox9.Text)
        Assert.Equal(1, p.DataGridView16.RowCount)
        Assert.Equal(codigo, Convert.ToString(p.DataGridView16.Rows(0).Cells(1).Value))
        Assert.True(p.Label8.Visible)
        Assert.Contains("PRODUCTO " & codigo, p.Label8.Text)
    End Sub

    ' Un aumento del 10 % sobre el producto listado sube su precio 1, 2 y 3, y el catalogo de
    ' Principal2 muestra el precio nuevo.
    <Fact>
    Public Sub AumentarPrecios_DiezPorCientoSubeLosPreciosDelProducto()
        Dim codigo = NuevoProducto(100, 50)
        p.txtbuscarProducto.Text = codigo
        Dim dialogo = CAPA_PRESENTACION.My.MyProject.Forms.AumentarPrecios
        dialogo.TextBox1.Text = codigo
        dialogo.Listar_Productos()
        Assert.Equal(1, dialogo.DataGridView1.RowCount)

        dialogo.Aumentar_Precios(10)

        Assert.Equal(110D, CDec(dialogo.DataGridView1.Rows(0).Cells("PRECIO1").Value))
        Assert.Equal(108.9D, CDec(dialogo.DataGridView1.Rows(0).Cells("PRECIO2").Value))
        Assert.Equal(107.8D, CDec(dialogo.DataGridView1.Rows(0).Cells("PRECIO3").Value))
        Assert.Equal(110D, CDec(BaseDatos.Consultar("SELECT Precio1 FROM STPROD WHERE CodProd = @p0", codigo).Rows(0)(0)))
        Assert.Equal(codigo, Convert.ToString(p.DataGridView3.Rows(0).Cells(0).Value))
        Assert.Equal(110D, CDec(p.DataGridView3.Rows(0).Cells(7).Value))
    End Sub

    ' Un pedido de dos lineas al proveedor general se guarda con su numero, y las tablas del
    ' documento (ReporteDocumento_M_IP) lo leen con Datos.TipodeOperacionReporte y
    ' NumeroDocumentoInventario. Sin lineas no se guarda nada.
    <Fact>
    Public Sub Pedido_DosLineasSeGuardanYLlenanElDocumento()
        Dim uno = NuevoProducto(20, 8)
        Dim dos = NuevoProducto(30, 12)
        Dim dialogo = CAPA_PRESENTACION.My.MyProject.Forms.Pedido
        Dim pedidos = CInt(BaseDatos.Consultar("SELECT COUNT(*) FROM STCOMP").Rows(0)(0))
        Assert.Equal("", dialogo.Guardar_Pedido("0"))
        Assert.Equal(pedidos, CInt(BaseDatos.Consultar("SELECT COUNT(*) FROM STCOMP").Rows(0)(0)))

        dialogo.Listar_Proveedores()
        Assert.Equal("PROVEEDOR GENERAL", Convert.ToString(CType(dialogo.ComboBox1.DataSource, DataTable).Rows(0)("DESCRIPCION")))
        For Each codigo In {uno, dos}
            dialogo.TextBox1.Text = codigo
            dialogo.Listar_Productos()
            dialogo.Agregar_Linea(BaseDatos.Fila(dialogo.DataGridView1, "CLAVE", codigo), If(codigo = uno, 5, 3), If(codigo = uno, 8, 12))
        Next
        Assert.Equal("76.00", dialogo.Label8.Text)
        Dim numero = dialogo.Guardar_Pedido("0")

        Assert.NotEqual("", numero)
        Assert.Equal("P", CAPA_NEGOCIO.Datos.TipodeOperacionReporte)
        Assert.Equal(numero, CAPA_NEGOCIO.Datos.NumeroDocumentoInventario)
        Assert.Equal(0, dialogo.DataGridView2.RowCount)
        Dim documento = CAPA_PRESENTACION.My.MyProject.Forms.ReporteDocumento_M_IP
        documento.Show()
        Try
            Dim encabezado = documento.BD_GalronexDataSet.Tables("EncabesadoInventarioP")
            Assert.Equal(1, encabezado.Rows.Count)
            Assert.Equal("PROVEEDOR GENERAL", Convert.ToString(encabezado.Rows(0)("Empresa")))
            Assert.Equal(76D, CDec(encabezado.Rows(0)("Monto")))
            Dim lineas = documento.BD_GalronexDataSet.Tables("DetalleInventarioP")
            Assert.Equal(2, lineas.Rows.Count)
            Assert.Equal(uno, Convert.ToString(lineas.Rows(0)("CodItem")))
            Assert.Equal(5D, CDec(lineas.Rows(0)("Cantidad")))
            Assert.Equal(dos, Convert.ToString(lineas.Rows(1)("CodItem")))
            Assert.Equal(36D, CDec(lineas.Rows(1)("TotalItem")))
        Finally
            documento.Dispose()
        End Try
    End Sub

    ' El precio de promocion guardado queda en el producto (PrecioPro), el que la venta toma.
    <Fact>
    Public Sub Promocion_GuardaElPrecioDePromocionDelProducto()
        Dim codigo = NuevoProducto(20, 8)
        Dim dialogo = CAPA_PRESENTACION.My.MyProject.Forms.Promocion
        dialogo.TextBox1.Text = codigo
        dialogo.Listar_Productos()
        Dim i = BaseDatos.Fila(dialogo.DataGridView1, "CLAVE", codigo)
        Assert.True(i >= 0)

        dialogo.Guardar_Promocion(i, 17.5D)

        Assert.Equal(17.5D, CDec(BaseDatos.Consultar("SELECT PrecioPro FROM STPROD WHERE CodProd = @p0", codigo).Rows(0)(0)))
    End Sub

    ' Las notas llegan de CNota1..5, se guardan, vuelven a CNota1..5 y se leen de la base.
    <Fact>
    Public Sub NotasConfig_LasNotasSeGuardanYSeLeen()
        Dim marca = BaseDatos.CodigoUnico("N")
        p.CNota1.Text = "GRACIAS " & marca
        p.CNota2.Text = ""
        p.CNota3.Text = "NOTA 3"
        p.CNota4.Text = "NOTA 4"
        p.CNota5.Text = "NOTA 5"
        Dim dialogo = CAPA_PRESENTACION.My.MyProject.Forms.NotasConfig
        dialogo.txtnota1.Text = p.CNota1.Text
        dialogo.txtnota2.Text = p.CNota2.Text
        dialogo.txtnota3.Text = p.CNota3.Text
        dialogo.txtnota4.Text = p.CNota4.Text
        dialogo.txtnota5.Text = p.CNota5.Text
        dialogo.txtnota2.Text = "CAMBIOS " & marca

        dialogo.Guardar_Notas()

        Assert.Equal("CAMBIOS " & marca, p.CNota2.Text)
        p.objentidade.OpcionListado = 53
        p.objentidade.Buscar = ""
        Dim notas = p.objnegocio.VEN_LISTADO(p.objentidade)
        Assert.Equal("GRACIAS " & marca, Convert.ToString(notas.Rows(0)("NOTA1")))
        Assert.Equal("CAMBIOS " & marca, Convert.ToString(notas.Rows(0)("NOTA2")))
        Assert.Equal("NOTA 5", Convert.ToString(notas.Rows(0)("NOTA5")))
    End Sub

    ' Un recordatorio guardado aparece en la lista con su fecha, titulo y texto.
    <Fact>
    Public Sub MtnRecordatorio_ElRecordatorioGuardadoSeLista()
        Dim titulo = "LLAMAR " & BaseDatos.CodigoUnico("R")
        Dim dialogo = CAPA_PRESENTACION.My.MyProject.Forms.MtnRecordatorio
        dialogo.DateTimePicker1.Value = New Date(2030, 1, 15)
        dialogo.TextBox1.Text = titulo
        dialogo.TextBox2.Text = "PEDIR MERCANCIA"

        dialogo.Guardar_Recordatorio()

        Dim item As ListViewItem = Nothing
        For Each x As ListViewItem In dialogo.ListView1.Items
            If x.SubItems(1).Text = titulo Then item = x
        Next
        Assert.NotNull(item)
        Assert.Equal("15/01/2030", item.SubItems(0).Text)
        Assert.Equal("PEDIR MERCANCIA", item.SubItems(2).Text)
        Assert.Equal("", dialogo.TextBox1.Text)
    End Sub
End Class
