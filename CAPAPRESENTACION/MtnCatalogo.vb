''' <summary>
''' One list of the product catalogue, told which by Mantener (Principal2 buttons Depto.,
''' Categoria, Proveedor, Alm./Giro): 0 departments, 1 categories, 2 suppliers, 3 warehouses.
''' It lists them (VEN_LISTADOS 160 + lista), adds a name (VEN_REGISTROS 160 + lista) and renames
''' the chosen row (VEN_REGISTROS 164 + lista). Filtrar (Principal2.PictureBox18) shows instead
''' the department, category or supplier list to filter the catalogue with.
''' </summary>
Public Class MtnCatalogo

    Public Lista As Integer

    ''' <summary>
    ''' Keeps the list lista: the name box and the Agregar / Modificar buttons.
    ''' </summary>
    Public Sub Mantener(ByVal lista As Integer)
        Me.Lista = lista
        Label1.Text = Choose(lista + 1, "Departamentos", "Categorías", "Proveedores", "Almacenes / Giros")
        Me.Text = Label1.Text
        ComboBox1.Visible = False
        Button3.Visible = False
        Label2.Visible = True
        TextBox1.Visible = True
        Button1.Visible = True
        Button2.Visible = True
        TextBox1.Text = ""
        Listar()
    End Sub

    ''' <summary>
    ''' Picks the catalogue filter: tipo 1 department, 2 category, 3 supplier (ComboBox1 changes it).
    ''' </summary>
    Public Sub Filtrar(ByVal tipo As Integer)
        Label1.Text = "Filtrar Productos"
        Me.Text = Label1.Text
        Label2.Visible = False
        TextBox1.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        ComboBox1.Visible = True
        Button3.Visible = True
        If ComboBox1.Items.Count = 0 Then
            ComboBox1.Items.AddRange(New Object() {"DEPARTAMENTO", "CATEGORIA", "PROVEEDOR"})
        End If
        If ComboBox1.SelectedIndex = tipo - 1 Then
            Listar()
        Else
            ComboBox1.SelectedIndex = tipo - 1
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex >= 0 Then
            Lista = ComboBox1.SelectedIndex
            Listar()
        End If
    End Sub

    ''' <summary>
    ''' CODIGO and DESCRIPCION of the list.
    ''' </summary>
    Public Sub Listar()
        Principal2.objentidade.OpcionListado = 160 + Lista
        Principal2.objentidade.Buscar = ""
        DataGridView1.DataSource = Principal2.objnegocio.VEN_LISTADO(Principal2.objentidade)
        If DataGridView1.ColumnCount > 1 Then
            DataGridView1.Columns(0).FillWeight = 30
        End If
    End Sub

    ''' <summary>
    ''' Adds the name written in TextBox1. Returns "" when added, otherwise why not.
    ''' </summary>
    Public Function Agregar() As String
        If TextBox1.Text.Trim = "" Then
            Return "ESCRIBA EL NOMBRE"
        End If
        Principal2.objentidade.OpcionRegistro = 160 + Lista
        Principal2.objentidade.dato1 = TextBox1.Text.Trim
        Principal2.objnegocio.VEN_REGISTROS(Principal2.objentidade)
        TextBox1.Text = ""
        Listar()
        Return ""
    End Function

    ''' <summary>
    ''' Gives the row fila the name written in TextBox1. Returns "" when renamed, otherwise why not.
    ''' </summary>
    Public Function Renombrar(ByVal fila As Integer) As String
        If fila < 0 Or fila >= DataGridView1.RowCount Then
            Return "SELECCIONE EL RENGLON A MODIFICAR"
        End If
        If TextBox1.Text.Trim = "" Then
            Return "ESCRIBA EL NOMBRE"
        End If
        Principal2.objentidade.OpcionRegistro = 164 + Lista
        Principal2.objentidade.dato1 = Convert.ToString(DataGridView1.Rows(fila).Cells(0).Value)
        Principal2.objentidade.dato2 = TextBox1.Text.Trim
        Principal2.objnegocio.VEN_REGISTROS(Principal2.objentidade)
        TextBox1.Text = ""
        Listar()
        Return ""
    End Function

    ''' <summary>
    ''' Filters the catalogue by the name of row fila and closes.
    ''' </summary>
    Public Sub Aplicar_Filtro(ByVal fila As Integer)
        If fila < 0 Or fila >= DataGridView1.RowCount Then
            Exit Sub
        End If
        Principal2.Filtrar_Productos(Lista + 1, Convert.ToString(DataGridView1.Rows(fila).Cells(1).Value))
        Me.Close()
        Me.Dispose()
    End Sub

    Private Function Fila_Elegida() As Integer
        If DataGridView1.CurrentRow Is Nothing Then
            Return -1
        End If
        Return DataGridView1.CurrentRow.Index
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim aviso As String = Agregar()
        If aviso <> "" Then
            MsgBox(aviso, MsgBoxStyle.Exclamation, Label1.Text.ToUpper)
        End If
        TextBox1.Focus()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim aviso As String = Renombrar(Fila_Elegida())
        If aviso <> "" Then
            MsgBox(aviso, MsgBoxStyle.Exclamation, Label1.Text.ToUpper)
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Fila_Elegida() < 0 Then
            MsgBox("SELECCIONE UN RENGLON", MsgBoxStyle.Exclamation, "FILTRO")
        Else
            Aplicar_Filtro(Fila_Elegida())
        End If
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 And TextBox1.Visible Then
            TextBox1.Text = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(1).Value)
        End If
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If Button3.Visible Then
            Aplicar_Filtro(e.RowIndex)
        End If
    End Sub

    Private Sub MtnCatalogo_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
