' Tests the section menu and the Clients tab of Principal2 after a real login as ADMIN, with the
' form shown. NuevoCliente saves a client with credit through MtnCliente. NuevoProducto stocks 100
' units at cost 10. Venta saves a one-line sale at 15 and leaves any part not paid in cash on
' credit. Abono records a payment. Each test calls the methods that the handlers call, then checks
' the selected tab, the panels, the grids and the labels.
Imports System.Windows.Forms

''' <summary>
''' El menu de secciones de Principal2 y la pestana Clientes (Principal2.Menu.vb), por los metodos que
''' llaman sus manejadores, sobre clientes, ventas y abonos que cada prueba guarda con la capa de
''' datos. Cada cliente lleva un nombre unico, asi los listados filtrados solo ven los de su prueba.
''' Sin ventanas modales: el aviso de seccion negada se prueba en Permiso_Seccion y los reportes se
''' llenan con Show (no ShowDialog).
''' </summary>
<Collection("BaseDatos")>
Public Class MenuClientesTests
    Private ReadOnly objnegocio As New CAPA_NEGOCIO.Ventas
    Private ReadOnly estacion As String = BaseDatos.CodigoUnico("E")
    Private ReadOnly p As CAPA_PRESENTACION.Principal2

    ''' <summary>
    ''' Runs for every test, so each test starts logged in as ADMIN even if an earlier test logged
    ''' in as another user; showing the form prepares its business objects.
    ''' </summary>
    Public Sub New(base As BaseDatos)
        CAPA_PRESENTACION.My.MyProject.Forms.Login2.LOADC()
        Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar("ADMIN", "admin"))
        p = CAPA_PRESENTACION.My.MyProject.Forms.Principal2
        p.Show()
    End Sub

    ''' <summary>
    ''' Uses the same label format; 0 gives "0.00".
    ''' </summary>
    Private Shared Function Texto(valor As Decimal) As String
        Return valor.ToString("##,##0.00")
    End Function

    ''' <summary>Un cliente con credito guardado por MtnCliente; devuelve su codigo.</summary>
    Private Shared Function NuevoCliente(nombre As String) As String
        ' Shared state in CAPA_NEGOCIO.Datos is set to 0 before the form is built, so a value left
        ' by other code does not reach Guardar_Cliente.
        CAPA_NEGOCIO.Datos.opcionagregarmodificar = 0
        Dim m As New CAPA_PRESENTACION.MtnCliente
        m.TextBox1.Text = nombre
        m.TextBox2.Text = "RFC"
        ' Credit is enabled with a value of 1000; after a debt of 20, Label224 shows 1000 − 20 =
        ' 980.
        m.CheckBox1.Checked = True
        m.TextBox5.Text = "1000"
        m.Guardar_Cliente()
        ' Guardar_Cliente returns no code, so the code is read back as the highest CodClie with
        ' this unique name.
        Return CStr(BaseDatos.Consultar("SELECT CONVERT(VARCHAR(15), MAX(CodClie)) FROM CLIENTE WHERE Descrip = @p0", nombre).Rows(0)(0))
    End Function

    Private Function NuevoProducto() As String
        Dim codigo = BaseDatos.CodigoUnico("M")
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.OpcionRegistro = 1
        objentidade.datop1 = codigo
        objentidade.datop2 = "PRODUCTO " & codigo
        objentidade.datop6 = "PZA"
        objentidade.datop7 = "10"
        objentidade.datop8 = "15"
        objentidade.datop21 = "1"
        objnegocio.VEN_REGISTRO_PROD(objentidade)
        objentidade = New CAPA_ENTIDAD.Ventas
        objentidade.TipoInventario = "O"
        objentidade.EncabeDetalle = 1
        objentidade.Estacion = estacion
        objentidade.codusua = "ADMIN"
        objentidade.CodUbiGeneral = "1"
        ' 100 units at 10, a total of 1000, which is enough stock for every sale in these tests.
        objentidade.MontoTotal = 1000
        objentidade.CodProd = codigo
        objentidade.DescripProd = "PRODUCTO " & codigo
        objentidade.cantidad = 100
        objentidade.Costo = 10
        objentidade.TotalCosto = 1000
        objentidade.nrolinea = 1
        objentidade.FechaV = Date.Today
        objnegocio.GUARDADO_INVENTARIO(objentidade)
        Return codigo
    End Function

    ''' <summary>Una venta de una linea a precio 15; lo no pagado en efectivo queda a credito.</summary>
    Private Sub Venta(cliente As String, nombre As String, producto As String, cantidad As Decimal, efectivo As Decimal)
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.EncabeDetalle = 1
        objentidade.Estacion = estacion
        objentidade.codusua = "ADMIN"
        objentidade.codvend = "01"
        objentidade.codclie = cliente
        objentidade.desclie = nombre
        objentidade.CodUbiGeneral = "1"
        ' The total is cantidad × 15, independent of efectivo. For example, 2 units with 0 cash
        ' put 30 on credit, and 2 units with 30 cash are fully paid.
        objentidade.MontoBase = cantidad * 15D
        objentidade.MontoNeto = cantidad * 15D
        objentidade.efectivo = efectivo
        objentidade.NroTurno = 1
        objentidade.CodProd = producto
        objentidade.CodUbicaProd = "1"
        objentidade.cantidad = cantidad
        objentidade.DescripProd = "PRODUCTO " & producto
        objentidade.MontoProd = 15D
        objentidade.MontoTotalProd = cantidad * 15D
        objentidade.nrolinea = 1
        objnegocio.GUARDAD_VENTA(objentidade)
    End Sub

    Private Sub Abono(cliente As String, nombre As String, monto As Decimal)
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.Estacion = estacion
        objentidade.codusua = "ADMIN"
        objentidade.codvend = "01"
        objentidade.codclie = cliente
        objentidade.desclie = nombre
        objentidade.MontoBase = monto
        ' The entity has no line fields; only the client, the amount and this text are set.
        objentidade.MontoLetra = "ABONO"
        objentidade.NroTurno = 1
        objnegocio.GUARDAD_ABONO(objentidade)
    End Sub

    <Fact>
    Public Sub MenuOpciones_SeleccionanSuPaginaYSuIndicador()
        Dim indicadores() As Panel = {p.Panel14, p.Panel15, p.Panel17, p.Panel19, p.Panel21}
        Dim opciones() As Action = {AddressOf p.Menu_Opcion_1, AddressOf p.Menu_Opcion_2, AddressOf p.Menu_Opcion_3,
                                    AddressOf p.Menu_Opcion_4, AddressOf p.Menu_Opcion_5}
        ' The loop runs backwards, so each option is checked right after a different page was
        ' active. Only the indicator with the same index may be visible.
        For i As Integer = 4 To 0 Step -1
            opciones(i)()
            Assert.Equal(i, p.TabControl1.SelectedIndex)
            For j As Integer = 0 To 4
                Assert.Equal(i = j, indicadores(j).Visible)
            Next
        Next
    End Sub

    <Fact>
    Public Sub NivelSinClientes_NiegaEsaSeccionYPermiteLasDemas()
        Dim nivel = BaseDatos.CodigoUnico("N")
        Dim usuario = BaseDatos.CodigoUnico("U")
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.OpcionRegistro = 1
        objentidade.dato1 = nivel
        ' Pe3 is the only flag set to 0, and section 3 is the only section expected to be denied.
        objentidade.Pe = 1
        objentidade.Pe1 = 1
        objentidade.Pe2 = 1
        objentidade.Pe3 = 0
        objentidade.Pe4 = 1
        objnegocio.VEN_REGISTROS_PERMISOS(objentidade)
        ' Creates the user on the new level, found by its description, with the password 'clave'.
        BaseDatos.Consultar("INSERT INTO STUSRS (CodUsua, Descrip, Clave, CodNivel, Activo) " &
                            "SELECT @p0, @p0, 'clave', CodNivel, 1 FROM STNIVEL WHERE Descrip = @p1", usuario, nivel)
        Try
            Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar(usuario, "clave"))
            Assert.False(p.Permiso_Seccion(3))
            Assert.True(p.Permiso_Seccion(0))
            Assert.True(p.Permiso_Seccion(1))
            Assert.True(p.Permiso_Seccion(4))
        Finally
            ' The Finally block logs back in as ADMIN even if an assertion fails, so the check
            ' below and later tests have full permissions again.
            Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar("ADMIN", "admin"))
        End Try
        Assert.True(p.Permiso_Seccion(3))
    End Sub

    <Fact>
    Public Sub Catalogo_FiltraPorElBuscadorYCuentaClientesYSaldo()
        Dim marca = BaseDatos.CodigoUnico("C")
        Dim uno = NuevoCliente("CLIENTE UNO " & marca)
        NuevoCliente("CLIENTE DOS " & marca)
        ' Only client UNO buys, 2 at 15 with no cash, so Label189 shows a balance of 30 across the
        ' two listed clients.
        Venta(uno, "CLIENTE UNO " & marca, NuevoProducto(), 2D, 0D)
        p.txtbuscarcliente.Text = marca

        p.Menu_Opcion_4()
        p.Clientes_Opcion_1()
        Assert.Equal(0, p.TabControl3.SelectedIndex)
        Assert.True(p.Panel7.Visible)
        Assert.False(p.Panel39.Visible)
        Assert.Equal(2, p.DataGridView1.RowCount)
        Assert.Equal("2", p.Label13.Text)
        Assert.Equal(Texto(30D), p.Label189.Text)

        ' A narrower search leaves only client UNO.
        p.txtbuscarcliente.Text = "UNO " & marca
        p.Mostrar_Clientes()
        Assert.Equal(1, p.DataGridView1.RowCount)
        Assert.Equal(uno, Convert.ToString(p.DataGridView1.Rows(0).Cells(0).Value))
        Assert.Equal("1", p.Label13.Text)
    End Sub

    <Fact>
    Public Sub Ranking_ElClienteElegidoMuestraSusVentasDelPeriodoConTotales()
        Dim nombre = "CLIENTE " & BaseDatos.CodigoUnico("R")
        Dim cliente = NuevoCliente(nombre)
        Dim producto = NuevoProducto()
        ' The first sale of 30 is paid in cash and the second of 15 is on credit: a total of 45,
        ' with 30 shown in Label245 and 15 in Label240.
        Venta(cliente, nombre, producto, 2D, 30D)
        Venta(cliente, nombre, producto, 1D, 0D)
        p.DateTimePicker8.Value = Date.Today
        p.DateTimePicker7.Value = Date.Today
        p.TextBox3.Text = nombre

        p.Clientes_Opcion_3()
        Assert.Equal(2, p.TabControl3.SelectedIndex)
        Assert.True(p.Panel39.Visible)
        Assert.False(p.Panel7.Visible)
        Assert.Equal(1, p.DataGridView11.RowCount)

        ' DataGridView11.CellContentClick: el codigo de la celda 0 y el detalle.
        p.CapturaCodigoCliente = Convert.ToString(p.DataGridView11.Rows(0).Cells(0).Value)
        p.Detalle_Cliente_Ranking()
        Assert.Equal(cliente, p.CapturaCodigoCliente)
        Assert.Equal(2, p.DataGridView12.RowCount)
        Assert.Equal(Texto(45D), p.Label119.Text)
        Assert.Equal(Texto(30D), p.Label245.Text)
        Assert.Equal(Texto(0D), p.Label241.Text)
        Assert.Equal(Texto(15D), p.Label240.Text)

        p.DateTimePicker8.Value = Date.Today.AddDays(-3)
        p.DateTimePicker7.Value = Date.Today.AddDays(-1)
        ' The detail uses the same date pickers as the ranking, so a past range empties it.
        p.Detalle_Cliente_Ranking()
        Assert.Equal(0, p.DataGridView12.RowCount)
        Assert.Equal("0.00", p.Label119.Text)
    End Sub

    <Fact>
    Public Sub Reportes_ClientesYEstadoDeCuentaSeLlenanConElClienteElegido()
        Dim nombre = "CLIENTE " & BaseDatos.CodigoUnico("S")
        Dim cliente = NuevoCliente(nombre)
        ' A debt of 30 minus a payment of 10 leaves a balance of 20. DataGridView28 then holds the
        ' sale and the payment: charges of 30 and payments of 10.
        Venta(cliente, nombre, NuevoProducto(), 2D, 0D)
        Abono(cliente, nombre, 10D)
        p.Menu_Opcion_4()
        p.txtbuscarcliente.Text = nombre
        p.Clientes_Opcion_1()
        ' A placeholder that the call must replace with the client's code.
        p.Label232.Text = "CodCliente"
        ' Mostrar_Cuenta_Cliente works from the current row, so row 0 is selected first.
        p.DataGridView1.CurrentCell = p.DataGridView1.Rows(0).Cells(1)

        ' DataGridView1.KeyDown (Enter): la cuenta del cliente en Creditos / Abonos.
        p.Mostrar_Cuenta_Cliente()
        Assert.Equal(3, p.TabControl3.SelectedIndex)
        Assert.True(p.Panel68.Visible)
        Assert.Equal(cliente, p.Label232.Text)
        Assert.Equal(Texto(20D), p.Label229.Text)
        Assert.Equal(Texto(980D), p.Label224.Text)
        Assert.Equal(2, p.DataGridView28.RowCount)
        Assert.Equal(Texto(30D), p.Label234.Text)
        Assert.Equal(Texto(10D), p.Label239.Text)

        ' Un abono despues: F4 vuelve a la cuenta y la muestra como esta en la base.
        Abono(cliente, nombre, 5D)
        p.Menu_Opcion_4()
        Assert.Equal(Texto(15D), p.Label229.Text)
        Assert.Equal(Texto(985D), p.Label224.Text)
        Assert.Equal(cliente, p.Label232.Text)

        ' PictureBox58: ReporteClientes con el filtro de txtbuscarcliente.
        Dim clientes As New CAPA_PRESENTACION.ReporteClientes
        clientes.Show()
        Try
            Dim filas As DataTable = clientes.BD_GalronexDataSet.Tables("CLIENTE1")
            Assert.Equal(1, filas.Rows.Count)
            Assert.Equal(nombre, CStr(filas.Rows(0)("NOMBRE")))
        Finally
            clientes.Dispose()
        End Try

        ' PictureBox59 / Button60: Reporte_EstadoCuenta del cliente de Label232.
        Dim estado As New CAPA_PRESENTACION.Reporte_EstadoCuenta
        estado.Show()
        Try
            Dim filas As DataTable = estado.BD_GalronexDataSet.Tables("EstadoCuentaCliente")
            ' Three movements: the sale and the two payments, all for the client in Label232.
            Assert.Equal(3, filas.Rows.Count)
            For Each fila As DataRow In filas.Rows
                Assert.Equal(cliente, Convert.ToString(fila("CodClie")))
            Next
        Finally
            estado.Dispose()
        End Try
    End Sub
End Class
