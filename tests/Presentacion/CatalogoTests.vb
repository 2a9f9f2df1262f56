' Exercises the Inventario > Catalogo page of Principal2 together with the product form
' MtnProducto and the list form MtnCatalogo, calling the methods their handlers use and reading
' back grids and labels. Products and list entries are created through those forms with unique
' codes, and each test narrows the main catalog with txtbuscarProducto so that only its own rows
' appear. Saving or renaming in a dialog is expected to refresh the shared Principal2 grid and
' totals. The constructor logs in as ADMIN and resets the page, because every test uses the one
' default form instance.
Imports System.Windows.Forms

''' <summary>
''' Inventario > Catalogo (Principal2.Catalogo.vb), el formulario de producto (MtnProducto) y el de
''' las listas del catalogo (MtnCatalogo), por los metodos que llaman sus manejadores. Cada prueba
''' busca en el catalogo solo sus productos (clave o descripcion unica). Sin ventanas modales.
''' </summary>
<Collection("BaseDatos")>
Public Class CatalogoTests
    Private ReadOnly p As CAPA_PRESENTACION.Principal2

    Public Sub New(base As BaseDatos)
        CAPA_NEGOCIO.Datos.mm = BaseDatos.Cadena
        ' The ADMIN login must succeed before the form is shown.
        Assert.True(CAPA_PRESENTACION.My.MyProject.Forms.Login2.Ingresar("ADMIN", "admin"))
        p = CAPA_PRESENTACION.My.MyProject.Forms.Principal2
        p.Show()
        ' Inventario > Catalogo a la vista: Label72 solo se ve en su pagina.
        p.TabControl1.SelectedIndex = 1
        p.TabControl4.SelectedIndex = 0
        ' Clears any department or category filter that a previous test left on the shared form.
        p.Quitar_Filtro_Productos()
    End Sub

    ''' <summary>
    ''' Matches the culture-dependent format of the catalog totals.
    ''' </summary>
    Private Shared Function Texto(valor As Decimal) As String
        Return valor.ToString("##,##0.00")
    End Function

    ''' <summary>Un producto nuevo guardado por MtnProducto con la categoria y el departamento dados.</summary>
    Private Shared Function NuevoProducto(codigo As String, descripcion As String, costo As String, precio As String,
                                          Optional categoria As String = Nothing, Optional departamento As String = Nothing) As CAPA_PRESENTACION.MtnProducto
        Dim f As New CAPA_PRESENTACION.MtnProducto
        ' Puts the form in new-product mode before the fields are filled.
        f.Nuevo_Producto()
        f.TextBox1.Text = codigo
        f.TextBox3.Text = descripcion
        f.TextBox5.Text = costo
        f.TextBox6.Text = precio
        If categoria IsNot Nothing Then
            ' IndexOf returns -1 for a name missing from the combo, so the assert stops the test
            ' before a product is saved without it.
            f.ComboBox1.SelectedIndex = f.ComboBox1.Items.IndexOf(categoria)
            Assert.True(f.ComboBox1.SelectedIndex >= 0)
        End If
        If departamento IsNot Nothing Then
            f.ComboBox2.SelectedIndex = f.ComboBox2.Items.IndexOf(departamento)
            Assert.True(f.ComboBox2.SelectedIndex >= 0)
        End If
        ' Guardar_Producto returns an empty string on success and the message text otherwise.
        Assert.Equal("", f.Guardar_Producto())
        Return f
    End Function

    ''' <summary>Agrega nombre a una lista de MtnCatalogo (0 departamentos, 1 categorias).</summary>
    Private Shared Function NuevaEntrada(lista As Integer, nombre As String) As CAPA_PRESENTACION.MtnCatalogo
        Dim m As New CAPA_PRESENTACION.MtnCatalogo
        ' Mantener opens list 0 or 1, and Agregar then adds the text of TextBox1.
        m.Mantener(lista)
        m.TextBox1.Text = nombre
        Assert.Equal("", m.Agregar())
        Return m
    End Function

    ''' <summary>
    ''' Returns the first row whose cell equals the value, or -1; Convert.ToString turns Nothing or
    ''' DBNull into an empty string, so blank cells don't throw.
    ''' </summary>
    Private Shared Function Renglon(grid As DataGridView, columna As Integer, valor As String) As Integer
        For i As Integer = 0 To grid.RowCount - 1
            If Convert.ToString(grid.Rows(i).Cells(columna).Value) = valor Then Return i
        Next
        Return -1
    End Function

    <Fact>
    Public Sub Producto_AgregadoModificadoYListadoConSusTotales()
        Dim codigo = BaseDatos.CodigoUnico("C")
        Dim f As New CAPA_PRESENTACION.MtnProducto
        f.Nuevo_Producto()
        f.TextBox1.Text = codigo
        f.TextBox3.Text = "PRODUCTO " & codigo
        f.TextBox5.Text = "10"
        f.TextBox6.Text = "15"
        ' The image is saved to STIPRD, as the non-null query below checks.
        f.ImagenProducto = BaseDatos.ImagenPng()
        Assert.Equal("", f.Guardar_Producto())
        Assert.False(IsDBNull(BaseDatos.Consultar("SELECT Imagen FROM STIPRD WHERE CodProd = @p0", codigo).Rows(0)(0)))

        ' Cuatro piezas en el almacen 1.
        Dim objentidade As New CAPA_ENTIDAD.Ventas
        objentidade.TipoInventario = "O"
        objentidade.EncabeDetalle = 1
        objentidade.Estacion = BaseDatos.CodigoUnico("E")
        objentidade.codusua = "ADMIN"
        objentidade.CodUbiGeneral = "1"
        objentidade.MontoTotal = 40
        objentidade.CodProd = codigo
        objentidade.DescripProd = "PRODUCTO " & codigo
        objentidade.cantidad = 4
        ' Unit cost 10 makes the entry's total 40.
        objentidade.Costo = 10
        objentidade.TotalCosto = 40
        objentidade.nrolinea = 1
        objentidade.FechaV = Date.Today
        Dim objnegocio As New CAPA_NEGOCIO.Ventas
        objnegocio.GUARDADO_INVENTARIO(objentidade)

        p.txtbuscarProducto.Text = codigo
        ' The unique code leaves one row: Label35 expects 4 units × price 15 = 60, Label37 expects
        ' 4 × cost 10 = 40, and Label39 counts rows.
        p.Mostrar_Productos()
        Assert.Equal(19, p.DataGridView3.ColumnCount)
        Assert.Equal(1, p.DataGridView3.RowCount)
        Assert.Equal(Texto(60), p.Label35.Text)
        Assert.Equal(Texto(40), p.Label37.Text)
        Assert.Equal("1", p.Label39.Text)

        Dim g As New CAPA_PRESENTACION.MtnProducto
        ' Loading an existing product makes its code read-only, so saving modifies that product.
        g.Cargar_Producto(codigo)
        Assert.True(g.TextBox1.ReadOnly)
        Assert.Equal("PRODUCTO " & codigo, g.TextBox3.Text)
        Assert.Equal("15", g.TextBox6.Text)
        g.TextBox3.Text = "CAMBIADO " & codigo
        g.TextBox6.Text = "20"
        Assert.Equal("", g.Guardar_Producto())

        ' Guardar lista otra vez el catalogo: la fila cambiada y sus totales.
        Dim fila = p.DataGridView3.Rows(0)
        Assert.Equal("CAMBIADO " & codigo, Convert.ToString(fila.Cells(1).Value))
        Assert.Equal(20D, Convert.ToDecimal(fila.Cells(7).Value))
        Assert.Equal(4D, Convert.ToDecimal(fila.Cells(10).Value))
        ' The new price gives 4 × 20 = 80, while the cost total stays 40.
        Assert.Equal(Texto(80), p.Label35.Text)
        Assert.Equal(Texto(40), p.Label37.Text)
        ' Saving a loaded product keeps a single STPROD row for its code.
        Assert.Equal(1, BaseDatos.Consultar("SELECT CodProd FROM STPROD WHERE CodProd = @p0", codigo).Rows.Count)
    End Sub

    <Fact>
    Public Sub DescripcionVacia_SeRechaza()
        Dim codigo = BaseDatos.CodigoUnico("V")
        Dim f As New CAPA_PRESENTACION.MtnProducto
        f.Nuevo_Producto()
        f.TextBox1.Text = codigo
        ' A description of only spaces counts as empty: the message comes back and nothing reaches
        ' STPROD.
        f.TextBox3.Text = "   "
        Assert.Equal("INGRESE LA DESCRIPCION DEL PRODUCTO", f.Guardar_Producto())
        Assert.Equal(0, BaseDatos.Consultar("SELECT CodProd FROM STPROD WHERE CodProd = @p0", codigo).Rows.Count)
    End Sub

    <Fact>
    Public Sub Categoria_AgregadaUsadaYRenombrada()
        Dim nombre = BaseDatos.CodigoUnico("CAT")
        ' List 1 holds categories, and the name is looked up in column 1 of the dialog grid.
        Dim m = NuevaEntrada(1, nombre)
        Dim i = Renglon(m.DataGridView1, 1, nombre)
        Assert.True(i >= 0)

        Dim codigo = BaseDatos.CodigoUnico("K")
        NuevoProducto(codigo, "PRODUCTO " & codigo, "1", "2", categoria:=nombre)
        p.txtbuscarProducto.Text = codigo
        p.Mostrar_Productos()
        Assert.Equal(nombre, Convert.ToString(p.DataGridView3.Rows(0).Cells(3).Value))

        Dim otro = BaseDatos.CodigoUnico("CAT")
        m.TextBox1.Text = otro
        ' Renombrar changes row i to the text of TextBox1, and relisting shows the product under
        ' the new name without saving it again.
        Assert.Equal("", m.Renombrar(i))
        p.Mostrar_Productos()
        Assert.Equal(otro, Convert.ToString(p.DataGridView3.Rows(0).Cells(3).Value))
    End Sub

    <Fact>
    Public Sub FiltroPorDepartamento_YSuBorrado()
        Dim departamento = BaseDatos.CodigoUnico("DEP")
        NuevaEntrada(0, departamento)
        ' A unique prefix makes the search return exactly these two products, with only the first
        ' in the new department.
        Dim marca = BaseDatos.CodigoUnico("F")
        NuevoProducto(BaseDatos.CodigoUnico("A"), marca & " A", "1", "2", departamento:=departamento)
        NuevoProducto(BaseDatos.CodigoUnico("B"), marca & " B", "1", "2")
        p.txtbuscarProducto.Text = marca
        p.Mostrar_Productos()
        Assert.Equal(2, p.DataGridView3.RowCount)

        Dim m As New CAPA_PRESENTACION.MtnCatalogo
        ' With Filtrar(1) the dialog grid is expected to list the department just added.
        m.Filtrar(1)
        Dim i = Renglon(m.DataGridView1, 1, departamento)
        Assert.True(i >= 0)
        ' Applying the filter sets type "1" and the name on the main form, shows Label72 and
        ' relists only that department's product.
        m.Aplicar_Filtro(i)
        Assert.Equal("1", p.txttipofiltro.Text)
        Assert.Equal(departamento, p.txtnombrefiltro.Text)
        Assert.True(p.Label72.Visible)
        Assert.Equal("Filtro : DEPARTAMENTO = " & departamento, p.Label72.Text.Trim)
        Assert.Equal(1, p.DataGridView3.RowCount)
        Assert.Equal(marca & " A", Convert.ToString(p.DataGridView3.Rows(0).Cells(1).Value))
        Assert.Equal("1", p.Label39.Text)

        ' Label72.Click
        p.Quitar_Filtro_Productos()
        ' Removing the filter hides the label, resets the type to "0" and brings both products
        ' back.
        Assert.False(p.Label72.Visible)
        Assert.Equal("0", p.txttipofiltro.Text)
        Assert.Equal(2, p.DataGridView3.RowCount)
    End Sub
End Class
