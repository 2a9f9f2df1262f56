' Drives the cash-register dialogs by calling the same methods their buttons call, against the
' shared database fixture. It then checks the Principal2 controls and the shared
' CAPA_NEGOCIO.Datos fields that those dialogs write back into. Several tests set a static Datos
' field (opcionlistadoCliente, opcionagregarmodificar, contraseñaverificar) before calling a
' dialog, because the dialog reads it to decide where its result goes or what to check. Customers
' are created through the same registration option the customer dialog uses, and their new code is
' read back by their unique name.
Imports System.Windows.Forms

''' <summary>
''' Los dialogos que la caja abre por su nombre (Contraseña, PreciosVenta12, ListadoClienteVenta,
''' ListadoVendedorVenta, MtnCliente), por sus propios metodos y controles, sin ShowDialog: cada
''' prueba escribe en sus controles y llama lo que llaman sus botones.
''' </summary>
<Collection("BaseDatos")>
Public Class DialogosVentaTests
    ''' <summary>
    ''' Used by the helpers to register customers and products straight through the business layer,
    ''' apart from Principal2's own instance.
    ''' </summary>
    Private ReadOnly objnegocio As New CAPA_NEGOCIO.Ventas
    Private ReadOnly p As CAPA_PRESENTACION.Principal2

    Public Sub New(base As BaseDatos)
        p = CAPA_PRESENTACION.My.MyProject.Forms.Principal2
        ' Creates these only when missing, so objects already set on the shared default Principal2
        ' by another test are kept.
        If p.objnegocio Is Nothing Then p.objnegocio = New CAPA_NEGOCIO.Ventas
        If p.objentidade Is Nothing Then p.objentidade = New CAPA_ENTIDAD.Ventas
        ' Points the data layer at the test database before any helper or dialog touches it.
        CAPA_NEGOCIO.Datos.mm = BaseDatos.Cadena
    End Sub

    ''' <summary>Lo que hace Button10 con la clave que deja Contraseña: la opcion 88.</summary>
    Private Function ClaveValida() As String
        ' Option 88 takes the password in Buscar, and VEN_CAPTURA leaves its answer in
        ' ValorSalida: "1" for the administrator's password and "0" otherwise, as the test
        ' asserts.
        p.objentidade.OpcionListado = 88
        p.objentidade.Buscar = CAPA_NEGOCIO.Datos.contraseñaverificar
        p.objnegocio.VEN_CAPTURA(p.objentidade)
        Return p.objentidade.ValorSalida
    End Function

    ''' <summary>Un cliente guardado con la opcion de registro de MtnCliente; devuelve su codigo.</summary>
    Private Function NuevoCliente(nombre As String, credito As String, limite As String, descuento As String) As String
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        ' Option 30 maps dato1 to the name, dato5 to the credit flag, dato6 to the limit and dato7
        ' to the discount.
        objentidade.OpcionRegistro = 30
        objentidade.dato1 = nombre
        objentidade.dato5 = credito
        objentidade.dato6 = limite
        objentidade.dato7 = descuento
        objnegocio.VEN_REGISTROS(objentidade)
        ' MAX(CodClie) over a name carrying a CodigoUnico suffix picks the row just inserted.
        Return Convert.ToString(BaseDatos.Consultar("SELECT MAX(CodClie) FROM CLIENTE WHERE Descrip = @p0", nombre).Rows(0)(0))
    End Function

    ' La clave del administrador (t2.txt; su nivel permite "Precios 1,2,3") pasa la comprobacion;
    ' otra clave y el "*******" que queda al salir con Escape no.
    <Fact>
    Public Sub Contraseña_LaClaveEscritaPasaLaComprobacionSoloSiEsDeUnSupervisor()
        Dim dialogo = CAPA_PRESENTACION.My.MyProject.Forms.Contraseña
        dialogo.TextBox1.Text = "admin"
        dialogo.Aceptar_Contraseña()
        Assert.Equal("admin", CAPA_NEGOCIO.Datos.contraseñaverificar)
        Assert.Equal("1", ClaveValida())

        ' My.Forms gives back a fresh instance if the previous one was disposed, so the second
        ' attempt does not depend on what the first call did to its form.
        dialogo = CAPA_PRESENTACION.My.MyProject.Forms.Contraseña
        ' The unique suffix makes sure the password matches no user, so the check must return "0".
        dialogo.TextBox1.Text = "otra" & BaseDatos.CodigoUnico("K")
        dialogo.Aceptar_Contraseña()
        Assert.Equal("0", ClaveValida())

        ' Sets the value directly, without going through the dialog.
        CAPA_NEGOCIO.Datos.contraseñaverificar = "*******"
        Assert.Equal("0", ClaveValida())
    End Sub

    ' Precio 2 y luego precio 3 de un producto vendido dos veces: el renglon y los totales cambian.
    <Fact>
    Public Sub PreciosVenta12_ElPrecioElegidoCambiaElRenglonYLosTotales()
        Dim codigo = BaseDatos.CodigoUnico("P")
        Dim c = Globalization.CultureInfo.InvariantCulture
        Dim producto As New CAPA_ENTIDAD.Ventas
        producto.OpcionRegistro = 1
        producto.datop1 = codigo
        producto.datop2 = "PRODUCTO " & codigo
        producto.datop6 = "PZA"
        ' Cost 5 with price 1 at 20, price 2 at 18 and price 3 at 15.5, so each price choice gives
        ' a distinct total.
        producto.datop7 = 5D.ToString(c)
        producto.datop8 = 20D.ToString(c)
        producto.datop9 = 18D.ToString(c)
        producto.datop10 = 15.5D.ToString(c)
        producto.datop21 = "1"
        objnegocio.VEN_REGISTRO_PROD(producto)
        ' An entry of 10 units into warehouse 1 gives the product stock to sell.
        Dim entrada As New CAPA_ENTIDAD.Ventas
        entrada.TipoInventario = "O"
        entrada.EncabeDetalle = 1
        entrada.Estacion = BaseDatos.CodigoUnico("E")
        entrada.codusua = "ADMIN"
        entrada.CodUbiGeneral = "1"
        entrada.MontoTotal = 50D
        entrada.CodProd = codigo
        entrada.DescripProd = "PRODUCTO " & codigo
        entrada.cantidad = 10D
        entrada.Costo = 5D
        entrada.TotalCosto = 50D
        entrada.nrolinea = 1
        entrada.FechaV = Date.Today
        objnegocio.GUARDADO_INVENTARIO(entrada)
        ' Emptying the grid makes Rows(0) this product's line.
        p.txtsaldoDataGrid.Rows.Clear()
        p.TxtCodubicacion.Text = "1"
        Assert.Equal(1, p.Agregar_Producto_Venta(codigo))
        ' The second add merges into the same row: quantity 2 × price 20 = 40.00 in Label82.
        Assert.Equal(1, p.Agregar_Producto_Venta(codigo))
        Dim renglon = p.txtsaldoDataGrid.Rows(0)
        Assert.Equal("40.00", p.Label82.Text)

        Dim dialogo = CAPA_PRESENTACION.My.MyProject.Forms.PreciosVenta12
        dialogo.Label21.Text = codigo
        dialogo.Mostrar_Precios()
        Assert.Equal("PRODUCTO " & codigo, dialogo.Label3.Text)
        Assert.Contains("18.00", dialogo.Button2.Text)
        ' Price 2 rewrites the unit price (cell 5) and line total (cell 6): 2 × 18 = 36, and both
        ' total labels follow.
        dialogo.Asignar_Precio(2)
        Assert.Equal(18D, CDec(renglon.Cells(5).Value))
        Assert.Equal(36D, CDec(renglon.Cells(6).Value))
        Assert.Equal("36.00", p.Label82.Text)
        Assert.Equal("36.00", p.Label80.Text)

        dialogo = CAPA_PRESENTACION.My.MyProject.Forms.PreciosVenta12
        dialogo.Label21.Text = codigo
        dialogo.Mostrar_Precios()
        ' Price 3 gives 2 × 15.5 = 31.
        dialogo.Asignar_Precio(3)
        Assert.Equal(15.5D, CDec(renglon.Cells(5).Value))
        Assert.Equal(31D, CDec(renglon.Cells(6).Value))
        Assert.Equal("31.00", p.Label82.Text)

        ' Sin renglon actual, Button10 de la caja no abre el dialogo.
        Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar("ADMIN", "admin"))
        p.Show()
        p.Menu_Opcion_1()
        Assert.Equal(1, p.Agregar_Producto_Venta(codigo))
        ' With no current cell there is no selected line for the button to act on.
        p.txtsaldoDataGrid.CurrentCell = Nothing
        Dim abierto = False
        ' If the dialog ever opens, this handler records it and closes it at once, so a modal
        ' dialog cannot block the test.
        Dim cerrar As EventHandler = Sub(s, e)
                                         abierto = True
                                         CType(s, Form).Close()
                                     End Sub
        dialogo = CAPA_PRESENTACION.My.MyProject.Forms.PreciosVenta12
        AddHandler dialogo.Shown, cerrar
        Try
            p.Button10.PerformClick()
        Finally
            ' Detached in Finally so the handler does not stay on the default instance for later
            ' tests.
            RemoveHandler dialogo.Shown, cerrar
        End Try
        Assert.False(abierto)
    End Sub

    ' Con opcionlistadoCliente 0 (Button63) el cliente buscado y elegido pasa a la venta con su
    ' credito disponible y su descuento; con 1 (PictureBox63) pasa al historial del cliente.
    <Fact>
    Public Sub ListadoClienteVenta_ElClienteElegidoPasaALaVenta()
        Dim nombre = "CLIENTE " & BaseDatos.CodigoUnico("C")
        Dim codigo = NuevoCliente(nombre, "1", "500", "5")
        ' With 0, the chosen customer goes to the sale fields.
        CAPA_NEGOCIO.Datos.opcionlistadoCliente = 0
        Dim dialogo = CAPA_PRESENTACION.My.MyProject.Forms.ListadoClienteVenta
        dialogo.TextBox1.Text = nombre
        dialogo.Listar_Clientes()
        ' "Publico General" sits in row 0 whatever the search, so the searched customer must be at
        ' an index above 0.
        Assert.Equal("Publico General", Convert.ToString(dialogo.DataGridView1.Rows(0).Cells("CLIENTE").Value))
        Dim i = BaseDatos.Fila(dialogo.DataGridView1, "CLIENTE", nombre)
        Assert.True(i > 0)
        dialogo.Seleccionar_Cliente(i)
        Assert.Equal(codigo, p.txtcodigocliente.Text)
        Assert.Equal(nombre, p.txtdescripcioncliente.Text)
        ' txtsaldos shows the available credit: limit 500 with no debt gives 500.
        Assert.Equal(500D, CDec(p.txtsaldos.Text))
        Assert.Equal(5D, CDec(p.txtdescuento.Text))

        ' With 1, the same selection goes to the customer history field TextBox29 instead.
        CAPA_NEGOCIO.Datos.opcionlistadoCliente = 1
        dialogo = CAPA_PRESENTACION.My.MyProject.Forms.ListadoClienteVenta
        dialogo.TextBox1.Text = nombre
        dialogo.Listar_Clientes()
        dialogo.Seleccionar_Cliente(BaseDatos.Fila(dialogo.DataGridView1, "CLIENTE", nombre))
        Assert.Equal(codigo, p.TextBox29.Text)
    End Sub

    <Fact>
    Public Sub ListadoVendedorVenta_ElVendedorElegidoPasaALaVenta()
        Dim codigo = BaseDatos.CodigoUnico("V")
        ' The vendor is inserted with plain SQL, active and with class VENDEDOR.
        BaseDatos.Consultar("INSERT INTO STVEND (CodVend, Descrip, Clase, Activo) VALUES (@p0, @p1, 'VENDEDOR', 1)",
                            codigo, "VENDEDOR " & codigo)
        Dim dialogo = CAPA_PRESENTACION.My.MyProject.Forms.ListadoVendedorVenta
        dialogo.TextBox1.Text = codigo
        dialogo.Listar_Vendedores()
        ' Filtering by the unique code leaves exactly one row, so index 0 is the new vendor.
        Assert.Equal(1, dialogo.DataGridView1.RowCount)
        dialogo.Seleccionar_Vendedor(0)
        Assert.Equal(codigo, p.Label171.Text)
        Assert.Equal("VENDEDOR " & codigo, p.Label173.Text)
    End Sub

    ' Desde la venta (opcionagregarmodificar 2) el cliente guardado queda en la venta, y luego
    ' aparece en el listado de clientes.
    <Fact>
    Public Sub MtnCliente_GuardaElClienteLoPoneEnLaVentaYQuedaListado()
        Dim dialogo = CAPA_PRESENTACION.My.MyProject.Forms.MtnCliente
        Dim nombre = "CLIENTE " & BaseDatos.CodigoUnico("M")
        dialogo.TextBox1.Text = nombre
        dialogo.TextBox2.Text = "XAXX010101000"
        dialogo.TextBox4.Text = "5550000"
        dialogo.CheckBox1.Checked = True
        dialogo.TextBox5.Text = "1000"
        dialogo.TextBox6.Text = "10"
        ' With 2, saving also places the customer in the sale, with limit 1000 as credit and 10 as
        ' discount.
        CAPA_NEGOCIO.Datos.opcionagregarmodificar = 2
        dialogo.Guardar_Cliente()
        Assert.Equal(nombre, p.txtdescripcioncliente.Text)
        Assert.Equal(1000D, CDec(p.txtsaldos.Text))
        Assert.Equal(10D, CDec(p.txtdescuento.Text))

        Dim listado = CAPA_PRESENTACION.My.MyProject.Forms.ListadoClienteVenta
        listado.TextBox1.Text = nombre
        listado.Listar_Clientes()
        Dim i = BaseDatos.Fila(listado.DataGridView1, "CLIENTE", nombre)
        Assert.True(i > 0)
        ' The code in the list must equal the one placed in the sale, tying both to the same saved
        ' row.
        Assert.Equal(p.txtcodigocliente.Text, Convert.ToString(listado.DataGridView1.Rows(i).Cells("CodClie").Value))
        Assert.Equal("XAXX010101000", Convert.ToString(listado.DataGridView1.Rows(i).Cells("RFC").Value))
    End Sub
End Class
