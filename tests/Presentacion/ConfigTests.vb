''' <summary>
''' La pestana Configuracion de Principal2 (Principal2.Config.vb): opciones, usuarios, vendedores y
''' niveles de acceso, por los metodos que llaman sus botones (sin MsgBox). Cada usuario, vendedor y
''' nivel lleva un nombre unico; al final se vuelve a ingresar como ADMIN.
''' </summary>
<Collection("BaseDatos")>
Public Class ConfigTests
    Private ReadOnly p As CAPA_PRESENTACION.Principal2

    Public Sub New(base As BaseDatos)
        CAPA_NEGOCIO.Datos.mm = BaseDatos.Cadena
        Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar("ADMIN", "admin"))
        p = CAPA_PRESENTACION.My.MyProject.Forms.Principal2
        p.Show()
    End Sub

    ''' <summary>Un usuario nuevo del nivel dado, guardado como lo guarda Button45.</summary>
    Private Function NuevoUsuario(nivel As String, clave As String) As String
        Dim codigo = BaseDatos.CodigoUnico("U")
        p.Nuevo_Usuario()
        p.TextBox13.Text = codigo
        p.TextBox14.Text = "USUARIO " & codigo
        p.TextBox15.Text = clave
        p.TextBox16.Text = clave
        p.ComboBox8.SelectedIndex = p.ComboBox8.Items.IndexOf(nivel)
        Assert.Equal("", p.Guardar_Usuario())
        Return codigo
    End Function

    ' Las opciones guardadas con Button59 vuelven en otro Principal2 al abrir (Principal2_Load).
    <Fact>
    Public Sub Opciones_SeGuardanYVuelvenAlAbrir()
        p.Configuracion_Opcion_1()
        Dim usaTicket = p.CheckBox24.Checked
        Dim ticket = p.cboImpresora.Text
        Dim cotizacion = p.cbcotisacion.SelectedIndex
        Dim puntos = p.NumericUpDown1.Value
        Dim moneda = p.TextBox30.Text
        Try
            p.CheckBox24.Checked = True
            Assert.True(p.cboImpresora.Enabled)
            p.cboImpresora.Items.Add("TICKET PRUEBA")
            p.cboImpresora.SelectedItem = "TICKET PRUEBA"
            Assert.Equal("TICKET PRUEBA", p.txtNombreImpresora.Text)
            p.cbcotisacion.SelectedIndex = 1
            p.NumericUpDown1.Value = 0.25D
            p.TextBox30.Text = "BOLIVARES"
            p.Guardar_Opciones()

            Using otro As New CAPA_PRESENTACION.Principal2
                otro.Show()
                Assert.Equal("TICKET PRUEBA", otro.txtNombreImpresora.Text)
                Assert.True(otro.CheckBox24.Checked)
                Assert.Equal("IMPRIME EN A4", otro.cbcotisacion.Text)
                Assert.Equal(0.25D, otro.NumericUpDown1.Value)
                Assert.Equal("BOLIVARES", otro.TextBox30.Text)
            End Using
        Finally
            p.CheckBox24.Checked = usaTicket
            p.cboImpresora.SelectedIndex = p.cboImpresora.Items.IndexOf(ticket)
            p.cbcotisacion.SelectedIndex = cotizacion
            p.NumericUpDown1.Value = puntos
            p.TextBox30.Text = moneda
            p.Guardar_Opciones()
        End Try
    End Sub

    ' Una clave que no coincide con su confirmacion y un usuario vacio no se guardan; el usuario
    ' guardado ingresa con VEN_LOGIN.
    <Fact>
    Public Sub Usuario_ClaveDistintaSeRechaza_ElNuevoIngresa()
        Dim codigo = BaseDatos.CodigoUnico("U")
        p.Configuracion_Opcion_2()
        p.Nuevo_Usuario()
        p.TextBox14.Text = "USUARIO " & codigo
        p.ComboBox8.SelectedIndex = p.ComboBox8.Items.IndexOf("ADMINISTRADOR")
        p.TextBox15.Text = "clave1"
        p.TextBox16.Text = "clave1"
        Assert.Equal("INGRESE EL USUARIO", p.Guardar_Usuario())
        p.TextBox13.Text = codigo
        p.TextBox16.Text = "otra"
        Assert.Equal("LA CLAVE Y SU CONFIRMACION NO COINCIDEN", p.Guardar_Usuario())
        Assert.False(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar(codigo, "clave1"))

        p.TextBox16.Text = "clave1"
        Assert.Equal("", p.Guardar_Usuario())
        Try
            Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar(codigo, "clave1"))
            Assert.Equal(codigo, p.usuariot)
        Finally
            Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar("ADMIN", "admin"))
        End Try
    End Sub

    ' El vendedor guardado en Vendedores se elige en la caja (ListadoVendedorVenta).
    <Fact>
    Public Sub Vendedor_NuevoSeEligeEnLaCaja()
        Dim codigo = BaseDatos.CodigoUnico("V")
        p.Configuracion_Opcion_3()
        p.Nuevo_Vendedor()
        p.TextBox25.Text = codigo
        p.TextBox24.Text = "VENDEDOR " & codigo
        Assert.Equal("", p.Guardar_Vendedor())

        Dim dialogo = CAPA_PRESENTACION.My.MyProject.Forms.ListadoVendedorVenta
        dialogo.TextBox1.Text = codigo
        dialogo.Listar_Vendedores()
        Assert.Equal(1, dialogo.DataGridView1.RowCount)
        dialogo.Seleccionar_Vendedor(0)
        Assert.Equal(codigo, p.Label171.Text)
        Assert.Equal("VENDEDOR " & codigo, p.Label173.Text)
    End Sub

    ' Sin "Precios 1, 2, 3" la celda 35 de la fila de permisos no es 1 (Button10 pide la clave del
    ' supervisor); al modificar el nivel con ella, el mismo usuario la tiene al volver a ingresar.
    <Fact>
    Public Sub Nivel_PreciosDecideSiButton10PideClave()
        Dim nivel = BaseDatos.CodigoUnico("N")
        p.Configuracion_Opcion_4()
        p.Nuevo_Nivel()
        p.TextBox26.Text = nivel
        p.CheckBox16.Checked = True
        p.CheckBox44.Checked = False
        Assert.Equal("", p.Guardar_Nivel())
        p.Configuracion_Opcion_2()
        Dim codigo = NuevoUsuario(nivel, "clave2")
        Try
            Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar(codigo, "clave2"))
            Assert.Equal(0, CInt(p.DataGridView24.Rows(0).Cells(35).Value))
            Assert.Equal(1, CInt(p.DataGridView24.Rows(0).Cells(0).Value))

            p.CheckBox44.Checked = True
            p.Cargar_Nivel(nivel)
            Assert.False(p.CheckBox44.Checked)
            Assert.Equal("", p.Modificar_Nivel())
            p.CheckBox44.Checked = True
            Assert.Equal("", p.Guardar_Nivel())
            Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar(codigo, "clave2"))
            Assert.Equal(1, CInt(p.DataGridView24.Rows(0).Cells(35).Value))
        Finally
            Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar("ADMIN", "admin"))
        End Try
    End Sub

    ' La casilla INVENTARIO marca y desmarca todas las de su grupo.
    <Fact>
    Public Sub Grupo_MarcaYDesmarcaSusCasillas()
        p.CheckBox7.Checked = True
        p.CheckBox7.Checked = False
        Assert.False(p.CheckBox6.Checked)
        Assert.False(p.CheckBox43.Checked)
        p.CheckBox7.Checked = True
        Assert.True(p.CheckBox6.Checked)
        Assert.True(p.CheckBox5.Checked)
        Assert.True(p.CheckBox4.Checked)
        Assert.True(p.CheckBox42.Checked)
        Assert.True(p.CheckBox43.Checked)
        Assert.True(p.CheckBox11.Checked)
        Assert.True(p.CheckBox12.Checked)
    End Sub
End Class
