''' <summary>
''' A product of the inventory catalogue, new (Principal2.Button13, Nuevo_Producto) or changed
''' (Button12, Cargar_Producto with the key of the selected row). Saved with VEN_REGISTROPROD
''' option 1 and its image with VEN_REGISTROS1 option 1; the catalogue is then listed again.
''' The lists come from VEN_LISTADOS 160-163 (departments, categories, suppliers, warehouses).
''' </summary>
Public Class MtnProducto

    Private modificar As Boolean
    Private codigosCategoria, codigosProveedor, codigosAlmacen As New List(Of String)
    ' Kept from the product being changed and sent back unchanged: expiry date and offer flag.
    Private fechaVencimiento As String = ""
    Private enOferta As String = "0"
    ''' <summary>The image to save with the product (Nothing: the image is left as it is).</summary>
    Friend ImagenProducto As Byte()

    ''' <summary>
    ''' Fills a list with VEN_LISTADOS option 160 + lista (0 departments, 1 categories,
    ''' 2 suppliers, 3 warehouses); codigos receives the CODIGO of each item. The item whose code is
    ''' porOmision (or the first) is chosen; without porOmision none is.
    ''' </summary>
    Private Sub Llenar_Lista(ByVal combo As ComboBox, ByVal lista As Integer, ByVal codigos As List(Of String),
                             Optional ByVal porOmision As String = Nothing)
        Principal2.objentidade.OpcionListado = 160 + lista
        Principal2.objentidade.Buscar = ""
        combo.Items.Clear()
        If codigos IsNot Nothing Then
            codigos.Clear()
        End If
        For Each fila As DataRow In Principal2.objnegocio.VEN_LISTADO(Principal2.objentidade).Rows
            combo.Items.Add(Convert.ToString(fila("DESCRIPCION")))
            If codigos IsNot Nothing Then
                codigos.Add(Convert.ToString(fila("CODIGO")))
            End If
        Next
        If porOmision IsNot Nothing And combo.Items.Count > 0 Then
            combo.SelectedIndex = Math.Max(0, codigos.IndexOf(porOmision))
        End If
    End Sub

    ''' <summary>
    ''' Category 1 (GENERAL) and warehouse 1 unless another is chosen; no department or supplier.
    ''' </summary>
    Private Sub Cargar_Listas()
        Llenar_Lista(ComboBox1, 1, codigosCategoria, "1")
        Llenar_Lista(ComboBox2, 0, Nothing)
        Llenar_Lista(ComboBox3, 2, codigosProveedor)
        Llenar_Lista(ComboBox4, 3, codigosAlmacen, "1")
    End Sub

    ''' <summary>
    ''' Clears the form for a new product.
    ''' </summary>
    Public Sub Nuevo_Producto()
        Cargar_Listas()
        modificar = False
        Label1.Text = "Nuevo Producto"
        TextBox1.ReadOnly = False
        For Each caja As TextBox In New TextBox() {TextBox1, TextBox2, TextBox3}
            caja.Text = ""
        Next
        For Each caja As TextBox In New TextBox() {TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10,
                                                   TextBox11, TextBox12, TextBox15, TextBox16}
            caja.Text = "0"
        Next
        TextBox4.Text = "PZA"
        TextBox13.Text = "IVA"
        TextBox14.Text = "16"
        CheckBox1.Checked = True
        CheckBox2.Checked = True
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        CheckBox5.Checked = True
        fechaVencimiento = ""
        enOferta = "0"
        ImagenProducto = Nothing
        PictureBox2.Image = Nothing
    End Sub

    Private Shared Function Numero(ByVal valor As Object) As String
        Return Convert.ToDecimal(valor).ToString("0.####", Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Shared Sub Elegir(ByVal combo As ComboBox, ByVal codigos As List(Of String), ByVal valor As String)
        Dim i As Integer
        If codigos Is Nothing Then
            i = combo.Items.IndexOf(valor)
        Else
            i = codigos.IndexOf(valor)
        End If
        If i >= 0 Then
            combo.SelectedIndex = i
        End If
    End Sub

    ''' <summary>
    ''' Shows the product clave (VEN_LISTADOS option 164) to change it; the key stays fixed.
    ''' </summary>
    Public Sub Cargar_Producto(ByVal clave As String)
        Nuevo_Producto()
        Principal2.objentidade.OpcionListado = 164
        Principal2.objentidade.Buscar = clave
        Dim tabla As DataTable = Principal2.objnegocio.VEN_LISTADO(Principal2.objentidade)
        If tabla.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim p As DataRow = tabla.Rows(0)
        modificar = True
        Label1.Text = "Modificar Producto"
        TextBox1.Text = Convert.ToString(p("CodProd"))
        TextBox1.ReadOnly = True
        TextBox2.Text = Convert.ToString(p("Refere"))
        TextBox3.Text = Convert.ToString(p("Descrip"))
        Elegir(ComboBox1, codigosCategoria, Convert.ToString(p("CodInst")))
        Elegir(ComboBox2, Nothing, Convert.ToString(p("Descrip2")))
        Elegir(ComboBox3, codigosProveedor, Convert.ToString(p("CodProve")))
        Elegir(ComboBox4, codigosAlmacen, Convert.ToString(p("ALMACEN")))
        TextBox4.Text = Convert.ToString(p("Unidad"))
        TextBox5.Text = Numero(p("CostAct"))
        TextBox6.Text = Numero(p("Precio1"))
        TextBox7.Text = Numero(p("Precio2"))
        TextBox8.Text = Numero(p("Precio3"))
        TextBox9.Text = Numero(p("PrecioU2"))
        TextBox10.Text = Numero(p("CantMenudeo"))
        TextBox11.Text = Numero(p("PrecioU3"))
        TextBox12.Text = Numero(p("CantMayoreo"))
        TextBox13.Text = Convert.ToString(p("NombreImpuesto"))
        TextBox14.Text = Numero(Convert.ToDecimal(p("Porcentaje")) * 100)
        TextBox15.Text = Numero(p("Minimo"))
        TextBox16.Text = Numero(p("Maximo"))
        CheckBox1.Checked = Convert.ToString(p("Impuesto")) = "1"
        CheckBox2.Checked = Convert.ToString(p("INVENTARIO")) = "1"
        CheckBox3.Checked = Convert.ToString(p("ExDecimal")) = "1"
        CheckBox4.Checked = Convert.ToString(p("DEsVence")) = "1"
        CheckBox5.Checked = Convert.ToString(p("Activo")) = "1"
        fechaVencimiento = Convert.ToString(p("FECHAV"))
        enOferta = Convert.ToString(p("EsOferta"))
        If Not IsDBNull(p("Imagen")) Then
            Try
                PictureBox2.Image = Image.FromStream(New IO.MemoryStream(CType(p("Imagen"), Byte())))
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Shared Function Codigo(ByVal combo As ComboBox, ByVal codigos As List(Of String)) As String
        If combo.SelectedIndex < 0 Then
            Return ""
        End If
        Return codigos(combo.SelectedIndex)
    End Function

    ''' <summary>
    ''' Saves the product and its image (when one was chosen) and lists the catalogue again.
    ''' Returns "" when saved, otherwise why it was refused: a key or description missing, or a
    ''' new product with the key of another. The amounts go with a point as the decimal
    ''' separator (Str); the tax percentage as a rate (16 gives 0.16).
    ''' </summary>
    Public Function Guardar_Producto() As String
        Dim clave As String = TextBox1.Text.Trim
        If clave = "" Then
            Return "INGRESE LA CLAVE DEL PRODUCTO"
        End If
        If TextBox3.Text.Trim = "" Then
            Return "INGRESE LA DESCRIPCION DEL PRODUCTO"
        End If
        If Not modificar Then
            Principal2.objentidade.OpcionListado = 164
            Principal2.objentidade.Buscar = clave
            If Principal2.objnegocio.VEN_LISTADO(Principal2.objentidade).Rows.Count > 0 Then
                Return "LA CLAVE " & clave & " YA ES DE OTRO PRODUCTO"
            End If
        End If

        With Principal2.objentidade
            .OpcionRegistro = 1
            .datop1 = clave
            .datop2 = TextBox3.Text.Trim
            .datop3 = Codigo(ComboBox1, codigosCategoria)
            .datop4 = ComboBox2.Text
            .datop5 = TextBox2.Text.Trim
            .datop6 = TextBox4.Text.Trim
            .datop7 = Trim(Str(Val(TextBox5.Text)))
            .datop8 = Trim(Str(Val(TextBox6.Text)))
            .datop9 = Trim(Str(Val(TextBox7.Text)))
            .datop10 = Trim(Str(Val(TextBox8.Text)))
            .datop11 = Trim(Str(Val(TextBox9.Text)))
            .datop12 = Trim(Str(Val(TextBox10.Text)))
            .datop13 = Trim(Str(Val(TextBox11.Text)))
            .datop14 = Trim(Str(Val(TextBox12.Text)))
            .datop15 = IIf(CheckBox1.Checked, "1", "0")
            .datop16 = TextBox13.Text.Trim
            .datop17 = Trim(Str(Val(TextBox14.Text) / 100))
            .datop18 = IIf(CheckBox3.Checked, "1", "0")
            .datop19 = IIf(CheckBox4.Checked, "1", "0")
            .datop20 = fechaVencimiento
            .datop21 = IIf(CheckBox2.Checked, "1", "0")
            .datop22 = Trim(Str(Val(TextBox15.Text)))
            .datop23 = Trim(Str(Val(TextBox16.Text)))
            .datop24 = Codigo(ComboBox3, codigosProveedor)
            .datop25 = ComboBox3.Text
            .datop26 = IIf(CheckBox5.Checked, "1", "0")
            .datop27 = Codigo(ComboBox4, codigosAlmacen)
            .datop28 = enOferta
        End With
        Principal2.objnegocio.VEN_REGISTRO_PROD(Principal2.objentidade)

        If ImagenProducto IsNot Nothing Then
            Principal2.objentidade.OpcionRegistro = 1
            Principal2.objentidade.dato1 = clave
            Principal2.objentidade.FOTO = ImagenProducto
            Principal2.objnegocio.VEN_REGISTROIMAGEN(Principal2.objentidade)
        End If

        Principal2.Mostrar_Productos()
        Return ""
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim aviso As String = Guardar_Producto()
        If aviso <> "" Then
            MsgBox(aviso, MsgBoxStyle.Exclamation, "PRODUCTOS")
            Exit Sub
        End If
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Using dialogo As New OpenFileDialog
            dialogo.Filter = "Imagenes|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
            If dialogo.ShowDialog() = DialogResult.OK Then
                ImagenProducto = IO.File.ReadAllBytes(dialogo.FileName)
                PictureBox2.Image = Image.FromStream(New IO.MemoryStream(ImagenProducto))
            End If
        End Using
    End Sub

    Private Sub MtnProducto_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
