Partial Public Class Principal2

    ' ---------------------------------------------------------------------------------------
    ' CONFIGURACION (TabPage5, TabControl2): 0 General (TabPage6), 1 Usuarios (TabPage7),
    ' 2 Vendedores (TabPage21), 3 Permisos (TabPage24), 4 Contacto (TabPage38). Indicators under
    ' the strip: Panel26, Panel49, Panel24, Panel51, Panel71.
    ' ---------------------------------------------------------------------------------------

    ' What Guardar does on each page: 0 nothing (Guardar disabled), 1 a new one, 2 modify.
    Private modoUsuario As Integer
    Private modoVendedor As Integer
    Private modoNivel As Integer

    ''' <summary>
    ''' Selects a TabControl2 page and shows its white indicator under the strip.
    ''' </summary>
    Private Sub Seleccionar_Configuracion(ByVal pagina As Integer)
        TabControl2.SelectedIndex = pagina
        Panel26.Visible = (pagina = 0)
        Panel49.Visible = (pagina = 1)
        Panel24.Visible = (pagina = 2)
        Panel51.Visible = (pagina = 3)
        Panel71.Visible = (pagina = 4)
    End Sub

    ''' <summary>
    ''' Configuracion > General: the saved options, with the installed printers in the lists.
    ''' </summary>
    Public Sub Configuracion_Opcion_1()
        Seleccionar_Configuracion(0)
        Cargar_Impresoras()
        Cargar_Opciones()
    End Sub

    ''' <summary>
    ''' Configuracion > Usuarios.
    ''' </summary>
    Public Sub Configuracion_Opcion_2()
        Seleccionar_Configuracion(1)
        Mostrar_Usuarios()
    End Sub

    ''' <summary>
    ''' Configuracion > Vendedores.
    ''' </summary>
    Public Sub Configuracion_Opcion_3()
        Seleccionar_Configuracion(2)
        Mostrar_Vendedores()
    End Sub

    ''' <summary>
    ''' Configuracion > Permisos.
    ''' </summary>
    Public Sub Configuracion_Opcion_4()
        Seleccionar_Configuracion(3)
        Mostrar_Niveles()
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' General: the options of STGENERAL (VEN_LISTADOS 226, VEN_REGISTROS 220). Principal2_Load
    ' reads them too, through Cargar_Opciones.
    ' ---------------------------------------------------------------------------------------

    ''' <summary>
    ''' The printers installed on this computer into cboImpresora (tickets) and cboImpresoraA4.
    ''' </summary>
    Public Sub Cargar_Impresoras()
        cboImpresora.Items.Clear()
        cboImpresoraA4.Items.Clear()
        For Each impresora As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            cboImpresora.Items.Add(impresora)
            cboImpresoraA4.Items.Add(impresora)
        Next
    End Sub

    ''' <summary>
    ''' Selects a printer by name in its list (added when it is not installed here); an empty
    ''' name leaves none selected, which prints on the default printer.
    ''' </summary>
    Private Sub Seleccionar_Impresora(ByVal lista As ComboBox, ByVal nombre As String)
        If nombre <> "" And Not lista.Items.Contains(nombre) Then
            lista.Items.Add(nombre)
        End If
        lista.SelectedIndex = lista.Items.IndexOf(nombre)
    End Sub

    ''' <summary>
    ''' The saved options into the controls of the General page.
    ''' </summary>
    Public Sub Cargar_Opciones()
        objentidade.OpcionListado = 226
        objentidade.Buscar = ""
        Dim opciones As DataTable = objnegocio.VEN_LISTADO(objentidade)
        If opciones.Rows.Count = 0 Then
            txtNombreImpresora.Text = ""
            TEMA1()
            Exit Sub
        End If
        Dim fila As DataRow = opciones.Rows(0)
        CheckBox24.Checked = Convert.ToString(fila("UsaImpresoraTicket")) = "1"
        CheckBox25.Checked = Convert.ToString(fila("UsaImpresoraA4")) = "1"
        cboImpresora.Enabled = CheckBox24.Checked
        cboImpresoraA4.Enabled = CheckBox25.Checked
        Seleccionar_Impresora(cboImpresora, Convert.ToString(fila("ImpresoraTicket")))
        Seleccionar_Impresora(cboImpresoraA4, Convert.ToString(fila("ImpresoraA4")))
        CheckBox26.Checked = Convert.ToString(fila("PermitirCantidad")) = "1"
        CheckBox39.Checked = Convert.ToString(fila("LogoTicket")) = "1"
        CheckBox40.Checked = Convert.ToString(fila("UsaBascula")) = "1"
        NumericUpDown2.Enabled = CheckBox40.Checked
        NumericUpDown2.Value = fila("PuertoBascula")
        cbcotisacion.SelectedIndex = cbcotisacion.Items.IndexOf(Convert.ToString(fila("Cotizacion")))
        NumericUpDown1.Value = fila("ValorPuntos")
        TextBox10.Text = Convert.ToString(fila("TextoTicket"))
        TextBox11.Text = Convert.ToString(fila("Simbolo"))
        TextBox30.Text = Convert.ToString(fila("Moneda"))
        If Convert.ToString(fila("Tema")) = "TEMA2" Then
            cbcolor.SelectedIndex = 1
            TEMA2()
        Else
            cbcolor.SelectedIndex = 0
            TEMA1()
        End If
        txtNombreImpresora.Text = IIf(CheckBox24.Checked, Convert.ToString(fila("ImpresoraTicket")), "")

        ' The ticket notes (NotasConfig) that a new sale starts with.
        objentidade.OpcionListado = 53
        Dim notas As DataTable = objnegocio.VEN_LISTADO(objentidade)
        If notas.Rows.Count > 0 Then
            CNota1.Text = Convert.ToString(notas.Rows(0)(0))
            CNota2.Text = Convert.ToString(notas.Rows(0)(1))
            CNota3.Text = Convert.ToString(notas.Rows(0)(2))
            CNota4.Text = Convert.ToString(notas.Rows(0)(3))
            CNota5.Text = Convert.ToString(notas.Rows(0)(4))
        End If
    End Sub

    ''' <summary>
    ''' Saves the options of the General page. A printer whose box is not checked is saved empty
    ''' (the default printer). The printers and the theme take effect at once.
    ''' </summary>
    Public Sub Guardar_Opciones()
        Dim c As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        objentidade.OpcionRegistro = 220
        objentidade.dato1 = IIf(CheckBox24.Checked, cboImpresora.Text, "")
        objentidade.dato2 = IIf(CheckBox25.Checked, cboImpresoraA4.Text, "")
        objentidade.dato3 = IIf(CheckBox24.Checked, "1", "0")
        objentidade.dato4 = IIf(CheckBox25.Checked, "1", "0")
        objentidade.dato5 = IIf(CheckBox26.Checked, "1", "0")
        objentidade.dato6 = IIf(CheckBox39.Checked, "1", "0")
        objentidade.dato7 = IIf(CheckBox40.Checked, "1", "0")
        objentidade.dato8 = NumericUpDown2.Value.ToString(c)
        objentidade.dato9 = cbcotisacion.Text
        objentidade.dato10 = NumericUpDown1.Value.ToString(c)
        objentidade.dato11 = TextBox10.Text.Trim
        objentidade.dato12 = TextBox11.Text.Trim
        objentidade.dato13 = TextBox30.Text.Trim
        objentidade.dato14 = IIf(cbcolor.SelectedIndex = 1, "TEMA2", "TEMA1")
        objnegocio.VEN_REGISTROS(objentidade)

        txtNombreImpresora.Text = objentidade.dato1
        If Not CheckBox25.Checked Then
            cboImpresoraA4.SelectedIndex = -1
        End If
        If cbcolor.SelectedIndex = 1 Then
            TEMA2()
        Else
            TEMA1()
        End If
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Usuarios (STUSRS): VEN_LISTADOS 222 list, 223 exists; VEN_REGISTROS 221 new, 222 modify,
    ' 223 delete. The level is chosen by name in ComboBox8 (VEN_LISTADOS 220).
    ' ---------------------------------------------------------------------------------------

    ''' <summary>
    ''' The users whose code or name hold TextBox12 into DataGridView7: 0 USUARIO, 1 NOMBRE,
    ''' 2 NIVEL, 3 TELEFONO, 4 EMAIL, 5 ACTIVO.
    ''' </summary>
    Public Sub Mostrar_Usuarios()
        objentidade.OpcionListado = 222
        objentidade.Buscar = TextBox12.Text.Trim
        DataGridView7.DataSource = objnegocio.VEN_LISTADO(objentidade)
    End Sub

    ''' <summary>
    ''' The access levels into ComboBox8.
    ''' </summary>
    Private Sub Cargar_Niveles_Usuario()
        objentidade.OpcionListado = 220
        objentidade.Buscar = ""
        ComboBox8.Items.Clear()
        For Each fila As DataRow In objnegocio.VEN_LISTADO(objentidade).Rows
            ComboBox8.Items.Add(Convert.ToString(fila("NIVEL")))
        Next
    End Sub

    ''' <summary>
    ''' Nuevo: empty fields, the user code editable, Guardar enabled.
    ''' </summary>
    Public Sub Nuevo_Usuario()
        Cargar_Niveles_Usuario()
        TextBox13.Text = ""
        TextBox14.Text = ""
        TextBox15.Text = ""
        TextBox16.Text = ""
        TextBox17.Text = ""
        TextBox18.Text = ""
        CheckBox1.Checked = True
        TextBox13.Enabled = True
        modoUsuario = 1
        Button45.Enabled = True
        TextBox13.Focus()
    End Sub

    ''' <summary>
    ''' Modificar: the user selected in DataGridView7 into the fields (the password boxes stay
    ''' empty: left empty, the password does not change). Returns "" or why it cannot.
    ''' </summary>
    Public Function Modificar_Usuario() As String
        If DataGridView7.CurrentRow Is Nothing Then
            Return "SELECCIONE UN USUARIO"
        End If
        Dim fila As DataGridViewRow = DataGridView7.CurrentRow
        Cargar_Niveles_Usuario()
        TextBox13.Text = Convert.ToString(fila.Cells("USUARIO").Value)
        TextBox14.Text = Convert.ToString(fila.Cells("NOMBRE").Value)
        TextBox15.Text = ""
        TextBox16.Text = ""
        ComboBox8.SelectedIndex = ComboBox8.Items.IndexOf(Convert.ToString(fila.Cells("NIVEL").Value))
        TextBox18.Text = Convert.ToString(fila.Cells("TELEFONO").Value)
        TextBox17.Text = Convert.ToString(fila.Cells("EMAIL").Value)
        CheckBox1.Checked = Convert.ToString(fila.Cells("ACTIVO").Value) = "Si"
        TextBox13.Enabled = False
        modoUsuario = 2
        Button45.Enabled = True
        Return ""
    End Function

    ''' <summary>
    ''' Guardar: checks the fields and saves the new or modified user. Returns "" when saved,
    ''' otherwise why it was refused (nothing is saved).
    ''' </summary>
    Public Function Guardar_Usuario() As String
        If TextBox13.Text.Trim = "" Then
            Return "INGRESE EL USUARIO"
        End If
        If ComboBox8.Text = "" Then
            Return "SELECCIONE EL NIVEL DE ACCESO"
        End If
        If TextBox15.Text <> TextBox16.Text Then
            Return "LA CLAVE Y SU CONFIRMACION NO COINCIDEN"
        End If
        If modoUsuario = 1 Then
            If TextBox15.Text = "" Then
                Return "INGRESE LA CLAVE"
            End If
            objentidade.OpcionListado = 223
            objentidade.Buscar = TextBox13.Text.Trim
            objnegocio.VEN_CAPTURA(objentidade)
            If objentidade.ValorSalida = "1" Then
                Return "EL USUARIO YA EXISTE"
            End If
        End If
        objentidade.OpcionRegistro = IIf(modoUsuario = 1, 221, 222)
        objentidade.dato1 = TextBox13.Text.Trim
        objentidade.dato2 = TextBox14.Text.Trim
        objentidade.dato3 = TextBox15.Text
        objentidade.dato4 = ComboBox8.Text
        objentidade.dato5 = TextBox18.Text.Trim
        objentidade.dato6 = TextBox17.Text.Trim
        objentidade.dato7 = IIf(CheckBox1.Checked, "1", "0")
        objnegocio.VEN_REGISTROS(objentidade)
        TextBox15.Text = ""
        TextBox16.Text = ""
        TextBox13.Enabled = False
        modoUsuario = 0
        Button45.Enabled = False
        Mostrar_Usuarios()
        Return ""
    End Function

    ''' <summary>
    ''' Deletes a user (after the question of Button46).
    ''' </summary>
    Public Sub Eliminar_Usuario(ByVal usuario As String)
        objentidade.OpcionRegistro = 223
        objentidade.dato1 = usuario
        objnegocio.VEN_REGISTROS(objentidade)
        modoUsuario = 0
        Button45.Enabled = False
        Mostrar_Usuarios()
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Vendedores (STVEND): VEN_LISTADOS 224 list, 225 exists; VEN_REGISTROS 224 new, 225 modify,
    ' 226 delete. The cash screen picks them through ListadoVendedorVenta (active ones).
    ' ---------------------------------------------------------------------------------------

    ''' <summary>
    ''' The sellers whose code or name hold TextBox19 into DataGridView21: 0 CODIGO, 1 NOMBRE,
    ''' 2 TELEFONO, 3 EMAIL, 4 DIRECCION, 5 ACTIVO.
    ''' </summary>
    Public Sub Mostrar_Vendedores()
        objentidade.OpcionListado = 224
        objentidade.Buscar = TextBox19.Text.Trim
        DataGridView21.DataSource = objnegocio.VEN_LISTADO(objentidade)
    End Sub

    ''' <summary>
    ''' A row of DataGridView21 into the seller's fields.
    ''' </summary>
    Public Sub Cargar_Vendedor(ByVal fila As Integer)
        If fila < 0 Or fila >= DataGridView21.RowCount Then
            Exit Sub
        End If
        Dim vendedor As DataGridViewRow = DataGridView21.Rows(fila)
        TextBox25.Text = Convert.ToString(vendedor.Cells("CODIGO").Value)
        TextBox24.Text = Convert.ToString(vendedor.Cells("NOMBRE").Value)
        TextBox20.Text = Convert.ToString(vendedor.Cells("TELEFONO").Value)
        TextBox21.Text = Convert.ToString(vendedor.Cells("EMAIL").Value)
        TextBox22.Text = Convert.ToString(vendedor.Cells("DIRECCION").Value)
        CheckBox2.Checked = Convert.ToString(vendedor.Cells("ACTIVO").Value) = "Si"
        TextBox25.Enabled = False
        modoVendedor = 0
        Button49.Enabled = False
    End Sub

    ''' <summary>
    ''' Nuevo: empty fields, the code editable, Guardar enabled.
    ''' </summary>
    Public Sub Nuevo_Vendedor()
        TextBox25.Text = ""
        TextBox24.Text = ""
        TextBox20.Text = ""
        TextBox21.Text = ""
        TextBox22.Text = ""
        CheckBox2.Checked = True
        TextBox25.Enabled = True
        modoVendedor = 1
        Button49.Enabled = True
        TextBox25.Focus()
    End Sub

    ''' <summary>
    ''' Modificar: the loaded seller can be changed (not its code). Returns "" or why it cannot.
    ''' </summary>
    Public Function Modificar_Vendedor() As String
        If TextBox25.Text.Trim = "" Then
            Return "SELECCIONE UN VENDEDOR"
        End If
        TextBox25.Enabled = False
        modoVendedor = 2
        Button49.Enabled = True
        Return ""
    End Function

    ''' <summary>
    ''' Guardar: checks the fields and saves the new or modified seller. Returns "" when saved,
    ''' otherwise why it was refused.
    ''' </summary>
    Public Function Guardar_Vendedor() As String
        If TextBox25.Text.Trim = "" Then
            Return "INGRESE EL CODIGO DEL VENDEDOR"
        End If
        If TextBox24.Text.Trim = "" Then
            Return "INGRESE EL NOMBRE DEL VENDEDOR"
        End If
        If modoVendedor = 1 Then
            objentidade.OpcionListado = 225
            objentidade.Buscar = TextBox25.Text.Trim
            objnegocio.VEN_CAPTURA(objentidade)
            If objentidade.ValorSalida = "1" Then
                Return "EL VENDEDOR YA EXISTE"
            End If
        End If
        objentidade.OpcionRegistro = IIf(modoVendedor = 1, 224, 225)
        objentidade.dato1 = TextBox25.Text.Trim
        objentidade.dato2 = TextBox24.Text.Trim
        objentidade.dato3 = TextBox20.Text.Trim
        objentidade.dato4 = TextBox21.Text.Trim
        objentidade.dato5 = TextBox22.Text.Trim
        objentidade.dato6 = IIf(CheckBox2.Checked, "1", "0")
        objnegocio.VEN_REGISTROS(objentidade)
        TextBox25.Enabled = False
        modoVendedor = 0
        Button49.Enabled = False
        Mostrar_Vendedores()
        Return ""
    End Function

    ''' <summary>
    ''' Deletes a seller (after the question of Button50) and empties the fields.
    ''' </summary>
    Public Sub Eliminar_Vendedor(ByVal vendedor As String)
        objentidade.OpcionRegistro = 226
        objentidade.dato1 = vendedor
        objnegocio.VEN_REGISTROS(objentidade)
        TextBox25.Text = ""
        TextBox24.Text = ""
        TextBox20.Text = ""
        TextBox21.Text = ""
        TextBox22.Text = ""
        modoVendedor = 0
        Button49.Enabled = False
        Mostrar_Vendedores()
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Permisos (STNIVEL): VEN_LISTADOS 220 levels, 221 one level's flags; VEN_REGISTROS_Per 1 save,
    ' 2 delete.
    ' ---------------------------------------------------------------------------------------

    ''' <summary>
    ''' The checkboxes of a level in the order of its flags (VEN_REGISTROS_Per, and the permission
    ''' row DataGridView24 that Login2 loads by VEN_LISTADOS 91): Pe, Pe1 … Pe4 the sections CAJA,
    ''' INVENTARIO, VENTAS, CLIENTES, CONFIGURACION (Principal2.Menu.vb); Pe5, Pe11 … Pe15,
    ''' Pe21 … Pe24 the CAJA items; Pe25, Pe31 … Pe33, Pe41 … Pe43 the INVENTARIO items; Pe44 … Pe50
    ''' the VENTAS items; ValorP and Pe55 two of the hidden CONFIGURACION items ("1"/"0"; CheckBox20
    ''' has no flag); Pe51 … Pe54 the CLIENTES items; Pe56 "Precios 1, 2, 3" (cell 35, Button10).
    ''' </summary>
    Private Function Casillas_Nivel() As CheckBox()
        Return New CheckBox() {CheckBox16, CheckBox7, CheckBox19, CheckBox3, CheckBox23,
            CheckBox27, CheckBox28, CheckBox29, CheckBox30, CheckBox31, CheckBox32,
            CheckBox33, CheckBox34, CheckBox35, CheckBox36,
            CheckBox6, CheckBox5, CheckBox4, CheckBox42, CheckBox43, CheckBox11, CheckBox12,
            CheckBox18, CheckBox17, CheckBox15, CheckBox14, CheckBox37, CheckBox38, CheckBox13,
            CheckBox22,
            CheckBox8, CheckBox9, CheckBox10, CheckBox41,
            CheckBox21,
            CheckBox44}
    End Function

    ''' <summary>
    ''' The names of the flags, in the same order as Casillas_Nivel.
    ''' </summary>
    Private Shared ReadOnly BanderasNivel() As String = {"Pe", "Pe1", "Pe2", "Pe3", "Pe4",
        "Pe5", "Pe11", "Pe12", "Pe13", "Pe14", "Pe15", "Pe21", "Pe22", "Pe23", "Pe24",
        "Pe25", "Pe31", "Pe32", "Pe33", "Pe41", "Pe42", "Pe43",
        "Pe44", "Pe45", "Pe46", "Pe47", "Pe48", "Pe49", "Pe50",
        "ValorP",
        "Pe51", "Pe52", "Pe53", "Pe54",
        "Pe55",
        "Pe56"}

    ''' <summary>
    ''' The access levels into DataGridView23 (0 CODIGO hidden, 1 NIVEL).
    ''' </summary>
    Public Sub Mostrar_Niveles()
        objentidade.OpcionListado = 220
        objentidade.Buscar = ""
        DataGridView23.DataSource = objnegocio.VEN_LISTADO(objentidade)
        DataGridView23.Columns(0).Visible = False
        DataGridView23.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
    End Sub

    ''' <summary>
    ''' One level into TextBox26 and the checkboxes. The group boxes come first in the flags, so
    ''' their items are set after them.
    ''' </summary>
    Public Sub Cargar_Nivel(ByVal nivel As String)
        objentidade.OpcionListado = 221
        objentidade.Buscar = nivel
        Dim banderas As DataTable = objnegocio.VEN_LISTADO(objentidade)
        If banderas.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim casillas() As CheckBox = Casillas_Nivel()
        For i As Integer = 0 To casillas.Length - 1
            casillas(i).Checked = Convert.ToString(banderas.Rows(0)(i)) = "1"
        Next
        TextBox26.Text = nivel
        TextBox26.Enabled = True
        modoNivel = 0
        Button53.Enabled = False
    End Sub

    ''' <summary>
    ''' Nuevo: an empty name, Guardar enabled; the checkboxes stay as they are.
    ''' </summary>
    Public Sub Nuevo_Nivel()
        TextBox26.Text = ""
        Label186.Text = ""
        TextBox26.Enabled = True
        modoNivel = 1
        Button53.Enabled = True
        TextBox26.Focus()
    End Sub

    ''' <summary>
    ''' Modificar: the loaded level's flags can be changed (not its name). Returns "" or why not.
    ''' </summary>
    Public Function Modificar_Nivel() As String
        If TextBox26.Text.Trim = "" Then
            Return "SELECCIONE UN NIVEL DE ACCESO"
        End If
        TextBox26.Enabled = False
        modoNivel = 2
        Button53.Enabled = True
        Return ""
    End Function

    ''' <summary>
    ''' Guardar: saves the level TextBox26 with the checkboxes' flags (VEN_REGISTROS_Per 1).
    ''' Returns "" when saved, otherwise why it was refused. A user of the level gets the new
    ''' flags at the next login.
    ''' </summary>
    Public Function Guardar_Nivel() As String
        Dim nivel As String = TextBox26.Text.Trim
        If nivel = "" Then
            Return "INGRESE EL NIVEL DE ACCESO"
        End If
        If modoNivel = 1 Then
            objentidade.OpcionListado = 221
            objentidade.Buscar = nivel
            If objnegocio.VEN_LISTADO(objentidade).Rows.Count > 0 Then
                Return "EL NIVEL DE ACCESO YA EXISTE"
            End If
        End If
        Dim casillas() As CheckBox = Casillas_Nivel()
        For i As Integer = 0 To casillas.Length - 1
            CallByName(objentidade, BanderasNivel(i), CallType.Let, IIf(casillas(i).Checked, "1", "0"))
        Next
        objentidade.OpcionRegistro = 1
        objentidade.dato1 = nivel
        objnegocio.VEN_REGISTROS_PERMISOS(objentidade)
        TextBox26.Enabled = True
        modoNivel = 0
        Button53.Enabled = False
        Mostrar_Niveles()
        Return ""
    End Function

    ''' <summary>
    ''' Deletes a level (after the question of Button52).
    ''' </summary>
    Public Sub Eliminar_Nivel(ByVal nivel As String)
        objentidade.OpcionRegistro = 2
        objentidade.dato1 = nivel
        objnegocio.VEN_REGISTROS_PERMISOS(objentidade)
        TextBox26.Text = ""
        TextBox26.Enabled = True
        modoNivel = 0
        Button53.Enabled = False
        Mostrar_Niveles()
    End Sub

    ''' <summary>
    ''' A group box (CAJA, INVENTARIO, VENTAS, CLIENTES) checks or clears every item of its panel.
    ''' </summary>
    Public Sub Marcar_Grupo(ByVal grupo As CheckBox)
        For Each control As Control In grupo.Parent.Controls
            If TypeOf control Is CheckBox And Not control Is grupo Then
                CType(control, CheckBox).Checked = grupo.Checked
            End If
        Next
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Handlers
    ' ---------------------------------------------------------------------------------------

    Private Sub Label16_Click(sender As System.Object, e As System.EventArgs) Handles Label16.Click
        Configuracion_Opcion_1()
    End Sub

    Private Sub Label161_Click(sender As System.Object, e As System.EventArgs) Handles Label161.Click
        Configuracion_Opcion_2()
    End Sub

    Private Sub Label15_Click(sender As System.Object, e As System.EventArgs) Handles Label15.Click
        Configuracion_Opcion_3()
    End Sub

    Private Sub Label184_Click(sender As System.Object, e As System.EventArgs) Handles Label184.Click
        Configuracion_Opcion_4()
    End Sub

    Private Sub Panel52_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel52.Paint

    End Sub

    Private Sub TabPage5_Click(sender As System.Object, e As System.EventArgs) Handles TabPage5.Click

    End Sub

    Private Sub TabPage6_Click(sender As System.Object, e As System.EventArgs) Handles TabPage6.Click

    End Sub

    Private Sub TabPage6_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage6.Enter
        Cargar_Impresoras()
        Cargar_Opciones()
    End Sub

    Private Sub TabPage7_Click(sender As System.Object, e As System.EventArgs) Handles TabPage7.Click

    End Sub

    Private Sub TabPage7_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage7.Enter
        Mostrar_Usuarios()
    End Sub

    Private Sub TabPage21_Click(sender As System.Object, e As System.EventArgs) Handles TabPage21.Click

    End Sub

    Private Sub TabPage21_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage21.Enter
        Mostrar_Vendedores()
    End Sub

    Private Sub TabPage24_Click(sender As System.Object, e As System.EventArgs) Handles TabPage24.Click

    End Sub

    Private Sub TabPage24_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage24.Enter
        Mostrar_Niveles()
    End Sub

    Private Sub CheckBox24_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox24.CheckedChanged
        ' cboImpresora can be chosen only while CheckBox24 is checked.
        cboImpresora.Enabled = CheckBox24.Checked
    End Sub

    Private Sub CheckBox25_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox25.CheckedChanged
        cboImpresoraA4.Enabled = CheckBox25.Checked
    End Sub

    Private Sub cboImpresora_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboImpresora.SelectedIndexChanged
        ' The ticket printer Impresor uses.
        txtNombreImpresora.Text = cboImpresora.Text
    End Sub

    Private Sub Button59_Click(sender As System.Object, e As System.EventArgs) Handles Button59.Click
        Guardar_Opciones()
        MsgBox("OPCIONES GUARDADAS", MsgBoxStyle.Information, "CONFIGURACION")
    End Sub

    Private Sub TextBox12_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox12.TextChanged
        Mostrar_Usuarios()
    End Sub

    Private Sub PictureBox32_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox32.Click
        Mostrar_Usuarios()
    End Sub

    Private Sub Button44_Click(sender As System.Object, e As System.EventArgs) Handles Button44.Click
        Nuevo_Usuario()
    End Sub

    Private Sub Button43_Click(sender As System.Object, e As System.EventArgs) Handles Button43.Click
        Dim mensaje As String = Modificar_Usuario()
        If mensaje <> "" Then
            MsgBox(mensaje, MsgBoxStyle.Exclamation, "USUARIOS")
        End If
    End Sub

    Private Sub Button45_Click(sender As System.Object, e As System.EventArgs) Handles Button45.Click
        Dim mensaje As String = Guardar_Usuario()
        If mensaje <> "" Then
            MsgBox(mensaje, MsgBoxStyle.Exclamation, "USUARIOS")
        Else
            MsgBox("USUARIO GUARDADO", MsgBoxStyle.Information, "USUARIOS")
        End If
    End Sub

    Private Sub Button46_Click(sender As System.Object, e As System.EventArgs) Handles Button46.Click
        If DataGridView7.CurrentRow Is Nothing Then
            MsgBox("SELECCIONE UN USUARIO", MsgBoxStyle.Exclamation, "USUARIOS")
            Exit Sub
        End If
        Dim usuario As String = Convert.ToString(DataGridView7.CurrentRow.Cells("USUARIO").Value)
        If MsgBox("¿DESEA ELIMINAR EL USUARIO " & usuario & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "USUARIOS") = MsgBoxResult.Yes Then
            Eliminar_Usuario(usuario)
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        CheckBox1.Text = IIf(CheckBox1.Checked, "Si", "No")
    End Sub

    Private Sub TextBox19_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox19.TextChanged
        Mostrar_Vendedores()
    End Sub

    Private Sub DataGridView21_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView21.CellContentClick
        Cargar_Vendedor(e.RowIndex)
    End Sub

    Private Sub DataGridView22_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView22.CellContentClick

    End Sub

    Private Sub Button48_Click(sender As System.Object, e As System.EventArgs) Handles Button48.Click
        Nuevo_Vendedor()
    End Sub

    Private Sub Button47_Click(sender As System.Object, e As System.EventArgs) Handles Button47.Click
        Dim mensaje As String = Modificar_Vendedor()
        If mensaje <> "" Then
            MsgBox(mensaje, MsgBoxStyle.Exclamation, "VENDEDORES")
        End If
    End Sub

    Private Sub Button49_Click(sender As System.Object, e As System.EventArgs) Handles Button49.Click
        Dim mensaje As String = Guardar_Vendedor()
        If mensaje <> "" Then
            MsgBox(mensaje, MsgBoxStyle.Exclamation, "VENDEDORES")
        Else
            MsgBox("VENDEDOR GUARDADO", MsgBoxStyle.Information, "VENDEDORES")
        End If
    End Sub

    Private Sub Button50_Click(sender As System.Object, e As System.EventArgs) Handles Button50.Click
        If TextBox25.Text.Trim = "" Then
            MsgBox("SELECCIONE UN VENDEDOR", MsgBoxStyle.Exclamation, "VENDEDORES")
            Exit Sub
        End If
        If MsgBox("¿DESEA ELIMINAR EL VENDEDOR " & TextBox24.Text & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "VENDEDORES") = MsgBoxResult.Yes Then
            Eliminar_Vendedor(TextBox25.Text.Trim)
        End If
    End Sub

    Private Sub DataGridView23_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView23.CellContentClick
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        Label186.Text = Convert.ToString(DataGridView23.Rows(e.RowIndex).Cells("CODIGO").Value)
        Cargar_Nivel(Convert.ToString(DataGridView23.Rows(e.RowIndex).Cells("NIVEL").Value))
    End Sub

    Private Sub Button54_Click(sender As System.Object, e As System.EventArgs) Handles Button54.Click
        Nuevo_Nivel()
    End Sub

    Private Sub Button55_Click(sender As System.Object, e As System.EventArgs) Handles Button55.Click
        Dim mensaje As String = Modificar_Nivel()
        If mensaje <> "" Then
            MsgBox(mensaje, MsgBoxStyle.Exclamation, "PERMISOS")
        End If
    End Sub

    Private Sub Button53_Click(sender As System.Object, e As System.EventArgs) Handles Button53.Click
        Dim mensaje As String = Guardar_Nivel()
        If mensaje <> "" Then
            MsgBox(mensaje, MsgBoxStyle.Exclamation, "PERMISOS")
        Else
            MsgBox("NIVEL DE ACCESO GUARDADO", MsgBoxStyle.Information, "PERMISOS")
        End If
    End Sub

    Private Sub Button52_Click(sender As System.Object, e As System.EventArgs) Handles Button52.Click
        If TextBox26.Text.Trim = "" Then
            MsgBox("SELECCIONE UN NIVEL DE ACCESO", MsgBoxStyle.Exclamation, "PERMISOS")
            Exit Sub
        End If
        If MsgBox("¿DESEA ELIMINAR EL NIVEL DE ACCESO " & TextBox26.Text & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "PERMISOS") = MsgBoxResult.Yes Then
            Eliminar_Nivel(TextBox26.Text.Trim)
        End If
    End Sub

    Private Sub CheckBox16_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox16.CheckedChanged
        Marcar_Grupo(CheckBox16)
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox7.CheckedChanged
        Marcar_Grupo(CheckBox7)
    End Sub

    Private Sub CheckBox19_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox19.CheckedChanged
        Marcar_Grupo(CheckBox19)
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Marcar_Grupo(CheckBox3)
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox6.CheckedChanged

    End Sub

    Private Sub CheckBox14_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox14.CheckedChanged

    End Sub

End Class
