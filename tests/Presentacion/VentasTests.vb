' Exercises the Ventas section of Principal2 through the methods its controls call, using sales
' charged at the till by Cobrar. NuevoProducto gives each test a product with cost 4 and 20 pieces
' in warehouse 1. Cobrar then adds it to the sale, optionally changes the quantity, charges it and
' returns the ticket number from the data layer. Because other tests write to the same database,
' totals over the whole period are read before selling and compared after. Only totals for a
' product filter are compared directly. Every date picker of the section is set to today, so each
' period includes the sales made during the test.
Imports System.Linq
Imports System.Windows.Forms

''' <summary>
''' La seccion Ventas de Principal2 (Principal2.Ventas.vb): sus paginas, el filtro por forma de
''' pago, el detalle de la utilidad de un dia, las ventas de un producto, el dashboard y la busqueda
''' de tickets y cotizaciones, por los metodos que llaman sus controles, sobre ventas que cada prueba
''' cobra en la caja. Los totales sin filtro se comparan antes y despues de vender, porque la base
''' la comparten las demas pruebas.
''' </summary>
<Collection("BaseDatos")>
Public Class VentasTests
    Private ReadOnly objnegocio As New CAPA_NEGOCIO.Ventas
    Private ReadOnly p As CAPA_PRESENTACION.Principal2

    ''' <summary>
    ''' The login has to succeed before Principal2 is shown. Terminar_Documento runs before any test
    ''' adds lines to a sale, and tab 2 is selected.
    ''' </summary>
    Public Sub New(base As BaseDatos)
        CAPA_NEGOCIO.Datos.mm = BaseDatos.Cadena
        Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar("ADMIN", "admin"))
        p = CAPA_PRESENTACION.My.MyProject.Forms.Principal2
        p.Show()
        p.TxtCodubicacion.Text = "1"
        p.Terminar_Documento()
        p.TabControl1.SelectedIndex = 2
        For Each d In {p.DateTimePicker3, p.DateTimePicker4, p.DateTimePicker5, p.DateTimePicker6,
                       p.DateTimePicker9, p.DateTimePicker10, p.DateTimePicker15, p.DateTimePicker20}
            d.Value = Date.Today
        Next
        ' The two product filters are cleared because the default form keeps the text a previous
        ' test typed in them.
        p.TextBox2.Text = ""
        p.TextBox9.Text = ""
    End Sub

    ''' <summary>Un producto sin impuesto, de costo 4, con existencia en el almacen 1.</summary>
    Private Function NuevoProducto(precio As Decimal) As String
        Dim codigo = BaseDatos.CodigoUnico("V")
        Dim c = Globalization.CultureInfo.InvariantCulture
        Dim o As New CAPA_ENTIDAD.Ventas
        o.OpcionRegistro = 1
        o.datop1 = codigo
        o.datop2 = "PRODUCTO " & codigo
        o.datop6 = "PZA"
        o.datop7 = "4"
        o.datop8 = precio.ToString(c)
        o.datop21 = "1"
        objnegocio.VEN_REGISTRO_PROD(o)
        Dim e As New CAPA_ENTIDAD.Ventas
        e.TipoInventario = "O"
        e.EncabeDetalle = 1
        e.Estacion = BaseDatos.CodigoUnico("E")
        e.codusua = "ADMIN"
        e.CodUbiGeneral = "1"
        e.CodProd = codigo
        e.DescripProd = "PRODUCTO " & codigo
        e.cantidad = 20
        e.Costo = 4
        e.nrolinea = 1
        e.FechaV = Date.Today
        objnegocio.GUARDADO_INVENTARIO(e)
        Return codigo
    End Function

    ''' <summary>Cobra en la caja cantidad piezas de codigo; devuelve el numero del ticket.</summary>
    Private Function Cobrar(codigo As String, cantidad As Integer, efectivo As Decimal, tarjeta As Decimal) As String
        ' Agregar_Producto_Venta must return 1, and the quantity is then changed on row 0, the
        ' line just added.
        Assert.Equal(1, p.Agregar_Producto_Venta(codigo))
        If cantidad <> 1 Then
            Assert.Equal("", p.Cambiar_Cantidad(p.txtsaldoDataGrid.Rows(0), cantidad.ToString()))
        End If
        Assert.Equal("", p.Cobrar_Venta(efectivo, tarjeta, 0D))
        ' numerodedocumento is read right after charging, since the next saved document overwrites
        ' it.
        Return CAPA_NEGOCIO.Datos.numerodedocumento
    End Function

    Private Shared Function Importe(etiqueta As Label) As Decimal
        ' Decimal.Parse uses the current culture and throws if the label holds anything but a
        ' number.
        Return Decimal.Parse(etiqueta.Text)
    End Function

    <Fact>
    Public Sub Paginas_ListanLaVentaDelPeriodoConSusTotales()
        p.Ventas_Opcion_1()
        ' These totals include sales from other tests, so only the change after this sale is
        ' checked.
        Dim total = Importe(p.Label204), efectivo = Importe(p.Label197)
        p.Ventas_Opcion_2()
        Dim precios = Importe(p.Label99)
        p.Ventas_Opcion_3()
        Dim ventas = Importe(p.Label156), utilidad = Importe(p.Label158)
        p.Ventas_Opcion_4()
        Dim utilidadProductos = Importe(p.Label129)

        Dim codigo = NuevoProducto(15D)
        ' Two pieces at 15 with cost 4 add 30 to sales and 22 to profit (30 - 2 × 4).
        Dim numero = Cobrar(codigo, 2, 50D, 0D)

        p.Ventas_Opcion_1()
        ' Each option selects its own tab of TabControl5 and shows only that tab's panel.
        Assert.Equal(0, p.TabControl5.SelectedIndex)
        Assert.True(p.Panel43.Visible)
        Assert.False(p.Panel41.Visible)
        Assert.True(BaseDatos.Fila(p.DataGridView9, 2, numero) >= 0)
        Assert.Equal(total + 30D, Importe(p.Label204))
        Assert.Equal(efectivo + 30D, Importe(p.Label197))

        p.Ventas_Opcion_2()
        Assert.Equal(1, p.TabControl5.SelectedIndex)
        Assert.True(p.Panel41.Visible)
        Assert.False(p.Panel43.Visible)
        Assert.True(BaseDatos.Fila(p.DataGridView10, 4, codigo) >= 0)
        Assert.Equal(precios + 30D, Importe(p.Label99))

        p.Ventas_Opcion_3()
        Assert.Equal(2, p.TabControl5.SelectedIndex)
        Assert.True(p.Panel45.Visible)
        Assert.Equal(ventas + 30D, Importe(p.Label156))
        Assert.Equal(utilidad + 22D, Importe(p.Label158))

        p.Ventas_Opcion_4()
        Assert.Equal(3, p.TabControl5.SelectedIndex)
        Assert.True(p.Panel11.Visible)
        Dim i = BaseDatos.Fila(p.DataGridView16, 1, codigo)
        Assert.True(i >= 0)
        Assert.Equal(22D, CDec(p.DataGridView16.Rows(i).Cells(10).Value))
        Assert.Equal(utilidadProductos + 22D, Importe(p.Label129))
    End Sub

    <Fact>
    Public Sub FiltroTipoDePago_SoloListaLasVentasConEsePago()
        Dim codigo = NuevoProducto(10D)
        Dim enEfectivo = Cobrar(codigo, 1, 10D, 0D)
        Dim conTarjeta = Cobrar(codigo, 1, 0D, 10D)
        p.Ventas_Opcion_1()

        ' Setting -1 first guarantees that selecting TARJETA is a real change, even if it was
        ' already selected, so the filter actually runs.
        p.ComboBox7.SelectedIndex = -1
        p.ComboBox7.SelectedIndex = p.ComboBox7.Items.IndexOf("TARJETA")

        Assert.True(BaseDatos.Fila(p.DataGridView9, 2, conTarjeta) >= 0)
        Assert.Equal(-1, BaseDatos.Fila(p.DataGridView9, 2, enEfectivo))
        Assert.True(p.Label108.Visible)
        Assert.Contains("TARJETA", p.Label108.Text)
        For j As Integer = 0 To p.DataGridView9.RowCount - 1
            ' Every row left by the card filter has a non-zero value in column 14, while the cash
            ' ticket is excluded.
            Assert.NotEqual(0D, CDec(p.DataGridView9.Rows(j).Cells(14).Value))
        Next

        p.ComboBox7.SelectedIndex = p.ComboBox7.Items.IndexOf("Todos los Tipos")

        Assert.True(BaseDatos.Fila(p.DataGridView9, 2, conTarjeta) >= 0)
        Assert.True(BaseDatos.Fila(p.DataGridView9, 2, enEfectivo) >= 0)
        Assert.False(p.Label108.Visible)
    End Sub

    <Fact>
    Public Sub UtilidadDetalle_MuestraLosDocumentosDelDiaElegido()
        Dim codigo = NuevoProducto(15D)
        Dim numero = Cobrar(codigo, 2, 30D, 0D)
        p.Ventas_Opcion_3()
        ' Finds today's row in the daily profit grid. First throws if today has no row.
        Dim i = Enumerable.Range(0, p.DataGridView18.RowCount).First(
            Function(r) CDate(p.DataGridView18.Rows(r).Cells(0).Value).Date = Date.Today)

        p.Utilidad_Detalle(i)

        Assert.Equal(Date.Today, p.CapturaPeriodoUtilidad.Date)
        Dim j = BaseDatos.Fila(p.DataGridView19, 2, numero)
        Assert.True(j >= 0)
        ' For this ticket the detail shows cost 8, sale 30 and profit 22, and the detail labels
        ' repeat the day's totals.
        Assert.Equal(8D, CDec(p.DataGridView19.Rows(j).Cells(4).Value))
        Assert.Equal(30D, CDec(p.DataGridView19.Rows(j).Cells(5).Value))
        Assert.Equal(22D, CDec(p.DataGridView19.Rows(j).Cells(6).Value))
        Assert.Equal(p.Label154.Text, p.Label148.Text)
        Assert.Equal(p.Label156.Text, p.Label150.Text)
        Assert.Equal(p.Label158.Text, p.Label152.Text)
    End Sub

    <Fact>
    Public Sub Producto_ListaSusVentasYSeCapturaSuUtilidad()
        Dim codigo = NuevoProducto(15D)
        Dim primero = Cobrar(codigo, 2, 30D, 0D)
        Dim segundo = Cobrar(codigo, 1, 15D, 0D)
        p.Ventas_Opcion_2()

        ' Typing the code filters the grid straight away, with no call to the list method.
        p.TextBox2.Text = codigo

        Assert.Equal(2, p.DataGridView10.RowCount)
        Assert.True(BaseDatos.Fila(p.DataGridView10, 2, primero) >= 0)
        Assert.True(BaseDatos.Fila(p.DataGridView10, 2, segundo) >= 0)
        ' Three pieces at 15 give 45 in sales and 3 × 4 = 12 in cost.
        Assert.Equal("45.00", p.Label99.Text)
        Assert.Equal("12.00", p.Label101.Text)

        p.Ventas_Opcion_4()
        p.TextBox9.Text = codigo
        Assert.Equal(1, p.DataGridView16.RowCount)
        ' Capturing row 0 keeps the product code and a period that contains today; the profit
        ' label shows 45 - 12 = 33.
        p.Capturar_Producto_Periodo(0)
        Assert.Equal(codigo, p.CapturaCodigoProducto)
        Assert.Contains(Date.Today.ToShortDateString(), p.CapturaPeriodoProducto)
        Assert.Equal("33.00", p.Label129.Text)
    End Sub

    <Fact>
    Public Sub Dashboard_MuestraElAnioActualConSusVentas()
        p.Ventas_Opcion_5()
        ' With no sales yet this year the dashboard table is empty, and the starting value is
        ' taken as 0.
        Dim antes As Decimal = 0
        If p.BD_GalronexDataSet.Dashboard_General.Rows.Count > 0 Then
            antes = CDec(p.BD_GalronexDataSet.Dashboard_General.Rows(0)("VENTAS"))
        End If
        Dim codigo = NuevoProducto(15D)
        Cobrar(codigo, 2, 30D, 0D)

        p.Ventas_Opcion_5()

        Assert.Equal(4, p.TabControl5.SelectedIndex)
        Assert.True(p.Panel47.Visible)
        ' The dashboard opens on the current year with one general row, whose VENTAS went up by
        ' 30.
        Assert.Equal(CStr(Year(Now)), p.ComboBox1.Text)
        Assert.Equal(1, p.BD_GalronexDataSet.Dashboard_General.Rows.Count)
        Assert.Equal(antes + 30D, CDec(p.BD_GalronexDataSet.Dashboard_General.Rows(0)("VENTAS")))
        Assert.True(p.BD_GalronexDataSet.Dashboard_Mes_Utilidad.Rows.Count > 0)
    End Sub

    <Fact>
    Public Sub Tickets_EncuentraElTicketYLaCotizacionPorSuNumero()
        Dim codigo = NuevoProducto(15D)
        Dim ticket = Cobrar(codigo, 2, 30D, 0D)
        ' The same product is added again and saved as a quotation, which gets its own document
        ' number.
        Assert.Equal(1, p.Agregar_Producto_Venta(codigo))
        Assert.Equal("", p.Guardar_Cotizacion())
        Dim cotizacion = CAPA_NEGOCIO.Datos.numerodedocumento
        p.Ventas_Opcion_7()

        p.ComboBox10.SelectedIndex = p.ComboBox10.Items.IndexOf("TICKET")
        p.TextBox8.Text = ticket
        p.Buscar_Documento_Venta()

        Assert.Equal(1, p.BD_GalronexDataSet.Encabesado_Venta.Rows.Count)
        ' A ticket is loaded with TipoFac "A" and shown in ReportViewer4, while a quotation has
        ' "F" and is shown in ReportViewer1.
        Assert.Equal("A", CStr(p.BD_GalronexDataSet.Encabesado_Venta.Rows(0)("TipoFac")))
        Assert.Equal(CInt(ticket), CInt(p.BD_GalronexDataSet.Encabesado_Venta.Rows(0)("NumeroD")))
        Assert.Equal(codigo, CStr(p.BD_GalronexDataSet.Detalle_Venta.Rows(0)("CodItem")))
        Assert.True(p.ReportViewer4.Visible)
        Assert.False(p.ReportViewer1.Visible)

        p.ComboBox10.SelectedIndex = p.ComboBox10.Items.IndexOf("COTIZACION")
        p.TextBox8.Text = cotizacion
        p.Buscar_Documento_Venta()

        Assert.Equal(1, p.BD_GalronexDataSet.Encabesado_Venta.Rows.Count)
        Assert.Equal("F", CStr(p.BD_GalronexDataSet.Encabesado_Venta.Rows(0)("TipoFac")))
        Assert.Equal(CInt(cotizacion), CInt(p.BD_GalronexDataSet.Encabesado_Venta.Rows(0)("NumeroD")))
        Assert.Equal(codigo, CStr(p.BD_GalronexDataSet.Detalle_Venta.Rows(0)("CodItem")))
        Assert.True(p.ReportViewer1.Visible)
        Assert.False(p.ReportViewer4.Visible)

        p.TextBox8.Text = ""
        ' An empty number leaves the last result in the data set, so the quotation's "F" is still
        ' there.
        p.Buscar_Documento_Venta()
        Assert.Equal("F", CStr(p.BD_GalronexDataSet.Encabesado_Venta.Rows(0)("TipoFac")))
    End Sub

End Class
