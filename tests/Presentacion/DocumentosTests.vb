' Finishes sales at the register by calling the Principal2 methods that its buttons and dialogs
' call, with the user's answer already passed in. Each such method returns an empty string on
' success or a message when it rejects the input. Each test then checks the STFACT and STITEMFAC
' rows, the stock given by BaseDatos.Existencia, and the printed text through BaseDatos.Impreso,
' passing it a BaseDatos.Pdfs() snapshot taken just before the printing step. The constructor logs
' in, shows Principal2, picks warehouse 1 and calls Terminar_Documento, so each test starts from
' an empty sale on the shared form. A new document's number is read from Datos.numerodedocumento
' right after the call, or from NumeroDE for a ticket on hold.
Imports System.Diagnostics
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms

''' <summary>
''' Los documentos que terminan la venta en la caja (Principal2.Documentos.vb), por los metodos que
''' llaman sus botones y dialogos con la respuesta ya escrita (sin MsgBox, InputBox ni ShowDialog):
''' cobrar, cotizacion, devolucion, ticket en espera, re imprimir, abonos, entradas y salidas de
''' efectivo y cierre de caja. Lo impreso se lee con pdftotext del PDF que deja la impresora de
''' pruebas (stubs/cups-pdf.sh) en /var/spool/cups-pdf/ANONYMOUS.
''' </summary>
<Collection("BaseDatos")>
Public Class DocumentosTests
    ''' <summary>
    ''' Used by the helpers to register products and inventory entries directly.
    ''' </summary>
    Private ReadOnly objnegocio As New CAPA_NEGOCIO.Ventas
    Private ReadOnly p As CAPA_PRESENTACION.Principal2

    Public Sub New(base As BaseDatos)
        CAPA_NEGOCIO.Datos.mm = BaseDatos.Cadena
        Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar("ADMIN", "admin"))
        p = CAPA_PRESENTACION.My.MyProject.Forms.Principal2
        p.Show()
        p.TxtCodubicacion.Text = "1"
        ' Clears any sale left on the shared default Principal2 by an earlier test.
        p.Terminar_Documento()
    End Sub

    ''' <summary>Un producto sin impuesto con existencia en el almacen 1 (una entrada de inventario).</summary>
    Private Function NuevoProducto(precio As Decimal, existencia As Decimal) As String
        Dim codigo = BaseDatos.CodigoUnico("D")
        Dim c = Globalization.CultureInfo.InvariantCulture
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.OpcionRegistro = 1
        objentidade.datop1 = codigo
        objentidade.datop2 = "PRODUCTO " & codigo
        objentidade.datop6 = "PZA"
        ' Only price 1 is set; cost is 4, matching the entry cost below.
        objentidade.datop7 = "4"
        objentidade.datop8 = precio.ToString(c)
        objentidade.datop21 = "1"
        objnegocio.VEN_REGISTRO_PROD(objentidade)
        Dim entrada As New CAPA_ENTIDAD.Ventas
        entrada.TipoInventario = "O"
        entrada.EncabeDetalle = 1
        entrada.Estacion = BaseDatos.CodigoUnico("E")
        entrada.codusua = "ADMIN"
        entrada.CodUbiGeneral = "1"
        ' Entry totals follow existencia × 4, e.g. 10 units give 40.
        entrada.MontoTotal = existencia * 4
        entrada.CodProd = codigo
        entrada.DescripProd = "PRODUCTO " & codigo
        entrada.cantidad = existencia
        entrada.Costo = 4
        entrada.TotalCosto = existencia * 4
        entrada.nrolinea = 1
        entrada.FechaV = Date.Today
        objnegocio.GUARDADO_INVENTARIO(entrada)
        Return codigo
    End Function

    ''' <summary>Un cliente con credito hasta limite, guardado por MtnCliente; devuelve su codigo.</summary>
    Private Shared Function NuevoCliente(nombre As String, limite As String) As String
        ' Set to 0 here, unlike the 2 that the other dialog tests use to push the saved customer
        ' into the sale.
        CAPA_NEGOCIO.Datos.opcionagregarmodificar = 0
        ' A new instance rather than the My.Forms default one.
        Dim m As New CAPA_PRESENTACION.MtnCliente
        m.TextBox1.Text = nombre
        m.TextBox2.Text = "RFC"
        m.CheckBox1.Checked = True
        m.TextBox5.Text = limite
        m.Guardar_Cliente()
        ' CONVERT to VARCHAR lets CStr return the code as text; callers convert it back with CInt
        ' where the query needs a number.
        Return CStr(BaseDatos.Consultar("SELECT CONVERT(VARCHAR(15), MAX(CodClie)) FROM CLIENTE WHERE Descrip = @p0", nombre).Rows(0)(0))
    End Function

    ''' <summary>El producto en la venta con la cantidad dada.</summary>
    Private Function Vender(codigo As String, cantidad As Integer) As DataGridViewRow
        Assert.Equal(1, p.Agregar_Producto_Venta(codigo))
        ' The last row is the one the add just created or merged into.
        Dim fila = p.txtsaldoDataGrid.Rows(p.txtsaldoDataGrid.RowCount - 1)
        ' Adding leaves quantity 1, so only other quantities go through Cambiar_Cantidad, which
        ' must accept them with "".
        If cantidad <> 1 Then Assert.Equal("", p.Cambiar_Cantidad(fila, cantidad.ToString()))
        Return fila
    End Function

    Private Shared Function Documento(tipo As String, numero As String) As DataRow
        Dim t = BaseDatos.Consultar("SELECT * FROM STFACT WHERE TipoFac = @p0 AND NumeroD = @p1", tipo, numero)
        ' Returns Nothing when no row matches, which the hold-ticket test uses to see the ticket
        ' removed.
        Return If(t.Rows.Count = 0, Nothing, t.Rows(0))
    End Function

    <Fact>
    Public Sub Cobrar_EnEfectivo_GuardaLaVentaBajaLaExistenciaEImprimeElTicket()
        Dim codigo = NuevoProducto(15D, 10D)
        Vender(codigo, 2)
        Dim antes = BaseDatos.Pdfs()

        ' The arguments are cash, a second payment amount and credit: 2 × 15 = 30 total, 50 cash,
        ' change 20, credit 0.
        Assert.Equal("", p.Cobrar_Venta(50D, 0D, 0D))

        Dim numero = CAPA_NEGOCIO.Datos.numerodedocumento
        Dim f = Documento("A", numero)
        Assert.Equal(30D, CDec(f("MtoTotal")))
        Assert.Equal(50D, CDec(f("CancelE")))
        Assert.Equal(20D, CDec(f("Cambio")))
        Assert.Equal(0D, CDec(f("Credito")))
        Assert.Equal("ADMIN", CStr(f("CodUsua")))
        Assert.Equal(CInt(p.txtturnocodigo.Text), CInt(f("NroTurno")))
        ' The stored amount in words matches the 30 total.
        Assert.Equal("TREINTA 00/100", CStr(f("notas9")))
        Dim lineas = BaseDatos.Consultar("SELECT CodItem, Cantidad, TotPrecio FROM STITEMFAC WHERE TipoFac = 'A' AND NumeroD = @p0", numero)
        Assert.Equal(1, lineas.Rows.Count)
        Assert.Equal(codigo, CStr(lineas.Rows(0)("CodItem")))
        Assert.Equal(2D, CDec(lineas.Rows(0)("Cantidad")))
        ' Stock drops from 10 to 8 after selling 2.
        Assert.Equal(8D, BaseDatos.Existencia(codigo))
        Assert.Equal(0, p.txtsaldoDataGrid.RowCount)
        ' The ticket line holds type, number, quantity, code and description separated by " | ".
        Assert.NotEqual("", BaseDatos.Impreso(antes, "A | " & numero & " | 1 | " & codigo & " | PRODUCTO " & codigo & " |"))
    End Sub

    <Fact>
    Public Sub Cobrar_PagoCorto_SeRechazaYNoGuardaNada()
        Dim codigo = NuevoProducto(15D, 10D)
        Vender(codigo, 2)
        Dim ventas = BaseDatos.Consultar("SELECT COUNT(*) FROM STFACT WHERE TipoFac = 'A'").Rows(0)(0)

        ' 20 + 5 = 25 does not cover the 30 total, so the sale is rejected, the line stays in the
        ' grid and the stock stays at 10.
        Assert.StartsWith("EL PAGO NO CUBRE EL TOTAL", p.Cobrar_Venta(20D, 5D, 0D))

        Assert.Equal(ventas, BaseDatos.Consultar("SELECT COUNT(*) FROM STFACT WHERE TipoFac = 'A'").Rows(0)(0))
        Assert.Equal(1, p.txtsaldoDataGrid.RowCount)
        Assert.Equal(10D, BaseDatos.Existencia(codigo))
    End Sub

    <Fact>
    Public Sub VentaACredito_SubeElSaldoDelCliente_YElAbonoLoBaja()
        Dim nombre = "CLIENTE " & BaseDatos.CodigoUnico("D")
        ' Credit limit 25 with no debt.
        Dim cliente = NuevoCliente(nombre, "25")
        ' El cliente en la venta, elegido en la lista de clientes (su credito disponible: 25).
        CAPA_NEGOCIO.Datos.opcionlistadoCliente = 0
        Dim clientes As New CAPA_PRESENTACION.ListadoClienteVenta
        clientes.TextBox1.Text = nombre
        clientes.Show()
        ' The row is found by CodClie rather than by position, once Show has loaded the list for
        ' the typed name.
        clientes.Seleccionar_Cliente(clientes.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(
            Function(r) Convert.ToString(r.Cells("CodClie").Value) = cliente).Index)
        Dim codigo = NuevoProducto(15D, 10D)
        Vender(codigo, 2)

        ' 30 on credit exceeds the 25 available and is rejected; 10 cash plus 20 credit covers the
        ' 30 and is accepted.
        Assert.StartsWith("EL CREDITO DISPONIBLE", p.Cobrar_Venta(0D, 0D, 30D))
        Assert.Equal("", p.Cobrar_Venta(10D, 0D, 20D))

        Dim adeudo = Function() CDec(BaseDatos.Consultar("SELECT Adeudo FROM CLIENTE WHERE CodClie = @p0", CInt(cliente)).Rows(0)(0))
        Assert.Equal(20D, CDec(Documento("A", CAPA_NEGOCIO.Datos.numerodedocumento)("Credito")))
        Assert.Equal(20D, adeudo())
        ' Debt is 20, so a 25 payment is refused and 15 leaves 5.
        Assert.StartsWith("EL ABONO NO PUEDE PASAR EL SALDO", p.Guardar_Abono(cliente, nombre, "25"))
        Assert.Equal("", p.Guardar_Abono(cliente, nombre, "15"))
        Assert.Equal(5D, adeudo())
    End Sub

    <Fact>
    Public Sub Cotizacion_SeGuardaSinMoverExistenciaYSeImprimeComoF()
        Dim codigo = NuevoProducto(15D, 10D)
        Vender(codigo, 3)
        Dim antes = BaseDatos.Pdfs()

        ' A quote is stored as type F for 3 × 15 = 45 and leaves stock at 10.
        Assert.Equal("", p.Guardar_Cotizacion())

        Dim numero = CAPA_NEGOCIO.Datos.numerodedocumento
        Assert.Equal(45D, CDec(Documento("F", numero)("MtoTotal")))
        Assert.Equal(10D, BaseDatos.Existencia(codigo))
        Assert.Equal(0, p.txtsaldoDataGrid.RowCount)
        Assert.NotEqual("", BaseDatos.Impreso(antes, "F | " & numero & " | 1 | " & codigo & " | PRODUCTO " & codigo & " |"))
    End Sub

    <Fact>
    Public Sub Devolucion_DevuelveLoQueQuedaDelTicketYSeImprimeComoB()
        Dim codigo = NuevoProducto(15D, 10D)
        Vender(codigo, 3)
        Assert.Equal("", p.Cobrar_Venta(45D, 0D, 0D))
        Dim venta = CAPA_NEGOCIO.Datos.numerodedocumento
        ' An unknown ticket number is answered with a message ending in NO EXISTE.
        Assert.EndsWith("NO EXISTE", p.Cargar_Devolucion("99999999"))

        Assert.Equal("", p.Cargar_Devolucion(venta))
        Assert.True(p.Es_Devolucion())
        Dim fila = p.txtsaldoDataGrid.Rows(0)
        ' Cell 4 is the quantity loaded from the ticket; cell 24 also holds 3, and asking for 4 is
        ' refused, so the return cannot exceed what the ticket still has.
        Assert.Equal(3D, CDec(fila.Cells(4).Value))
        Assert.Equal(3D, CDec(fila.Cells(24).Value))
        Assert.NotEqual("", p.Cambiar_Cantidad(fila, "4"))
        Assert.Equal("", p.Cambiar_Cantidad(fila, "2"))
        Dim antes = BaseDatos.Pdfs()
        ' Returning 2 gives 2 × 15 = 30, stored as type B linked to the sale through ONumero;
        ' stock goes 10 − 3 + 2 = 9.
        Assert.Equal("", p.Guardar_Devolucion())

        Dim devolucion = CAPA_NEGOCIO.Datos.numerodedocumento
        Dim b = Documento("B", devolucion)
        Assert.Equal(venta, CStr(b("ONumero")))
        Assert.Equal(30D, CDec(b("MtoTotal")))
        Assert.Equal(9D, BaseDatos.Existencia(codigo))
        Assert.False(p.Es_Devolucion())
        Assert.NotEqual("", BaseDatos.Impreso(antes, "B | " & devolucion & " | 1 | " & codigo & " | PRODUCTO " & codigo & " |"))
        ' Del ticket queda 1 por devolver.
        Assert.Equal("", p.Cargar_Devolucion(venta))
        Assert.Equal(1D, CDec(p.txtsaldoDataGrid.Rows(0).Cells(4).Value))
        ' Empties the sale so the loaded return does not carry into the next test.
        p.Terminar_Documento()
    End Sub

    <Fact>
    Public Sub TicketEspera_SeGuardaYVuelveALaCaja()
        Dim codigo = NuevoProducto(15D, 10D)
        Vender(codigo, 2)

        ' A ticket on hold is stored as type E with the total 30 and no stock change; its number
        ' comes from NumeroDE.
        Assert.Equal("", p.Guardar_Espera())
        Dim espera = p.NumeroDE
        Assert.Equal(0, p.txtsaldoDataGrid.RowCount)
        Assert.Equal(30D, CDec(Documento("E", espera)("MtoTotal")))
        Assert.Equal(10D, BaseDatos.Existencia(codigo))

        ' Con la venta vacia, la lista de tickets en espera lo trae de vuelta.
        Dim lista As New CAPA_PRESENTACION.ListadoDocumentoVenta
        ' Option 1 lists tickets on hold; option 0, used in the reprint test, lists issued
        ' tickets.
        lista.OpcionDocumento = 1
        lista.Show()
        Dim fila = lista.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("DOCUMENTO").Value) = espera)
        ' Selecting the ticket reloads its line and total into the grid and deletes the E row.
        lista.Seleccionar_Documento(fila.Index)

        Assert.Equal(1, p.txtsaldoDataGrid.RowCount)
        Assert.Equal(codigo, CStr(p.txtsaldoDataGrid.Rows(0).Cells(0).Value))
        Assert.Equal(2D, CDec(p.txtsaldoDataGrid.Rows(0).Cells(4).Value))
        Assert.Equal(30D, CDec(p.Label82.Text))
        Assert.Null(Documento("E", espera))
        p.Terminar_Documento()
    End Sub

    <Fact>
    Public Sub ReImprimir_ElTicketElegidoSaleOtraVez()
        Dim codigo = NuevoProducto(15D, 10D)
        Vender(codigo, 1)
        Assert.Equal("", p.Cobrar_Venta(15D, 0D, 0D))
        Dim numero = CAPA_NEGOCIO.Datos.numerodedocumento
        Dim antes = BaseDatos.Pdfs()

        Dim lista As New CAPA_PRESENTACION.ListadoDocumentoVenta
        lista.OpcionDocumento = 0
        lista.Show()
        ' TipoFac A is required as well as the number, so a row of another type carrying the same
        ' number is not picked.
        Dim fila = lista.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(
            Function(r) CStr(r.Cells("DOCUMENTO").Value) = numero And CStr(r.Cells("TipoFac").Value) = "A")
        lista.Seleccionar_Documento(fila.Index)

        Assert.NotEqual("", BaseDatos.Impreso(antes, "A | " & numero & " | 1 | " & codigo & " | PRODUCTO " & codigo & " |"))
    End Sub

    <Fact>
    Public Sub CierreCaja_CuentaEntradasYSalidasYLosDocumentosDelTurno()
        ' Un turno propio: se cierra el abierto y el siguiente ingreso abre otro.
        p.Cerrar_Caja()
        Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar("ADMIN", "admin"))
        Dim turno = CInt(p.txtturnocodigo.Text)
        Dim codigo = NuevoProducto(15D, 10D)
        Vender(codigo, 2)
        ' Sale of 30 paid with 50 (change 20), then a return of 1 unit worth 15.
        Assert.Equal("", p.Cobrar_Venta(50D, 0D, 0D))
        Assert.Equal("", p.Cargar_Devolucion(CAPA_NEGOCIO.Datos.numerodedocumento))
        Assert.Equal("", p.Cambiar_Cantidad(p.txtsaldoDataGrid.Rows(0), "1"))
        Assert.Equal("", p.Guardar_Devolucion())
        ' Cash in 100, cash out 40; the call with an empty reason is refused and adds nothing.
        Assert.Equal("", p.Movimiento_Efectivo(1, "100", "fondo de caja"))
        Assert.Equal("", p.Movimiento_Efectivo(-1, "40", "pago a proveedor"))
        Assert.Equal("INGRESE EL MOTIVO", p.Movimiento_Efectivo(-1, "5", ""))
        Dim antes = BaseDatos.Pdfs()

        p.Cerrar_Caja()

        ' The closed shift's row is read back by its number.
        Dim t = BaseDatos.Consultar("SELECT * FROM CDP_Turno WHERE NroTurno = @p0", turno).Rows(0)
        Dim suma = Function(sql As String) CDec(BaseDatos.Consultar(sql, turno).Rows(0)(0))
        Assert.False(IsDBNull(t("FechaV")))
        Assert.Equal(100D, CDec(t("EntradaEfectivo")))
        Assert.Equal(40D, CDec(t("SalidaEfectivo")))
        Assert.Equal(30D, CDec(t("VentasEfectivo")))
        Assert.Equal(15D, CDec(t("DevolucionEfectivo")))
        Assert.Equal(suma("SELECT ISNULL(SUM(CancelE - Cambio), 0) FROM STFACT WHERE TipoFac = 'A' AND NroTurno = @p0"), CDec(t("VentasEfectivo")))
        Assert.Equal(suma("SELECT ISNULL(SUM(MtoTotal), 0) FROM STFACT WHERE TipoFac = 'A' AND NroTurno = @p0"), CDec(t("VBVentaTotal")))
        Assert.Equal(suma("SELECT ISNULL(SUM(MtoTotal), 0) FROM STFACT WHERE TipoFac = 'B' AND NroTurno = @p0"), CDec(t("VDevolucion")))
        ' TotalCaja = CancelEA + 30 sales − 15 returns + 100 in − 40 out, that is CancelEA + 75.
        Assert.Equal(CDec(t("CancelEA")) + 30D - 15D + 100D - 40D, CDec(t("TotalCaja")))
        Assert.Equal(turno.ToString(), CAPA_NEGOCIO.Datos.reportenumerodeturno)
        Assert.Equal("ADMIN", CAPA_NEGOCIO.Datos.reportecodigousuario)
        ' The closing report line starts with the shift number, station code and user.
        Assert.NotEqual("", BaseDatos.Impreso(antes, turno & " | " & CStr(t("CodEsta")) & " | ADMIN |"))
        ' El siguiente ingreso abre un turno nuevo.
        Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar("ADMIN", "admin"))
        ' The next login must open a shift with a different number.
        Assert.NotEqual(turno, CInt(p.txtturnocodigo.Text))
    End Sub
End Class
