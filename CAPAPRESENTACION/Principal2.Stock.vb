Partial Public Class Principal2

    ''' <summary>
    ''' Opens the inventory movement form (MovimientoInventario) for one type: O entrada, P salida,
    ''' Q ajuste, N traslado, M merma. The form saves, prints the document and reloads the movements.
    ''' Also "Entrada Rap." of the cash screen (type O).
    ''' </summary>
    Public Sub Abrir_Movimiento_Inventario(tipo As String)
        MovimientoInventario.TipoMovimiento = tipo
        MovimientoInventario.ShowDialog()
    End Sub

    ''' <summary>
    ''' The type letter of a movement from the TIPO text of the movements listing (ENTRADA O,
    ''' SALIDA P, AJUSTE Q, TRASLADO N, MERMA M); "" for any other text.
    ''' </summary>
    Public Function Tipo_Movimiento(texto As String) As String
        Select Case texto.Trim.ToUpper
            Case "ENTRADA" : Return "O"
            Case "SALIDA" : Return "P"
            Case "AJUSTE" : Return "Q"
            Case "TRASLADO" : Return "N"
            Case "MERMA" : Return "M"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Prints the inventory document of type tipo and number numero on the A4 printer:
    ''' ReporteDocumento_M_IT for a transfer (N, it shows both warehouses), ReporteDocumento_M_I
    ''' for the others, filled as their Load fills them (Datos.TipodeOperacionReporte and
    ''' Datos.NumeroDocumentoInventario).
    ''' </summary>
    Public Sub Imprimir_Movimiento_Inventario(tipo As String, numero As String)
        Datos.TipodeOperacionReporte = tipo
        Datos.NumeroDocumentoInventario = numero
        Try
            Dim impresor As New Impresor
            If tipo = "N" Then
                With ReporteDocumento_M_IT
                    .DetalleInventarioTableAdapter.Connection.ConnectionString = mm
                    .DetalleInventarioTableAdapter.Fill(.BD_GalronexDataSet.DetalleInventario, tipo, numero)
                    .SACONFTableAdapter.Connection.ConnectionString = mm
                    .SACONFTableAdapter.Fill(.BD_GalronexDataSet.SACONF)
                    .EncabesadoInventarioTableAdapter.Connection.ConnectionString = mm
                    .EncabesadoInventarioTableAdapter.Fill(.BD_GalronexDataSet.EncabesadoInventario, tipo, numero)
                    impresor.Imprime1(.ReportViewer1.LocalReport)
                End With
            Else
                With ReporteDocumento_M_I
                    .DetalleInventarioTableAdapter.Connection.ConnectionString = mm
                    .DetalleInventarioTableAdapter.Fill(.BD_GalronexDataSet.DetalleInventario, tipo, numero)
                    .SACONFTableAdapter.Connection.ConnectionString = mm
                    .SACONFTableAdapter.Fill(.BD_GalronexDataSet.SACONF)
                    .EncabesadoInventarioTableAdapter.Connection.ConnectionString = mm
                    .EncabesadoInventarioTableAdapter.Fill(.BD_GalronexDataSet.EncabesadoInventario, tipo, numero)
                    impresor.Imprime1(.ReportViewer1.LocalReport)
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Comuniquese con el Administrador", MsgBoxStyle.Exclamation, "INVENTARIO")
        End Try
    End Sub

    ''' <summary>
    ''' Prints again the movement of the given row of DataGridView6 (cell 0 TIPO, cell 9 NumeroD).
    ''' </summary>
    Public Sub Reimprimir_Movimiento_Inventario(fila As Integer)
        Imprimir_Movimiento_Inventario(Tipo_Movimiento(Convert.ToString(DataGridView6.Rows(fila).Cells(0).Value)),
                                       Convert.ToString(DataGridView6.Rows(fila).Cells(9).Value))
    End Sub

    ''' <summary>
    ''' Lists only the movements of one type (ENTRADA, SALIDA, AJUSTE, TRASLADO, MERMA or its
    ''' letter) or of one product key, and shows the filter in Label75, whose click clears it.
    ''' </summary>
    Public Sub Filtrar_Movimiento_Inventario(filtro As String)
        filtro = filtro.Trim.ToUpper
        Dim codigo As String = Tipo_Movimiento(filtro)
        If codigo = "" Then codigo = filtro
        MostrarMovimientoInventario(codigo)
        Label75.Text = "Filtro :    " & filtro
        Label75.Visible = True
    End Sub

    ''' <summary>
    ''' Inventario > I. Minimo: the products at or under their minimum stock (VEN_LISTADOS option
    ''' 180, the 11 columns ReporteInventarioBajo reads) in DataGridView4 and their count in Label57.
    ''' filtro (key, description, category or supplier) is shown in Label103, whose click clears it.
    ''' </summary>
    Public Sub Inventario_Minimo(Optional ByVal filtro As String = "")
        If filtro = "" Then
            Label103.Visible = False
        Else
            Label103.Text = "Filtro :    " & filtro
            Label103.Visible = True
        End If
        objentidade.OpcionListado = 180
        objentidade.Buscar = filtro
        DataGridView4.DataSource = objnegocio.VEN_LISTADO(objentidade)
        Label57.Text = DataGridView4.RowCount
    End Sub

    ''' <summary>
    ''' Inventario > I. Maximo: the products over their maximum stock (VEN_LISTADOS option 181, the
    ''' 11 columns ReporteInventarioAlto reads) in DataGridView35 and their count in Label54. filtro
    ''' is shown in Label44, whose click clears it.
    ''' </summary>
    Public Sub Inventario_Maximo(Optional ByVal filtro As String = "")
        If filtro = "" Then
            Label44.Visible = False
        Else
            Label44.Text = "Filtro :    " & filtro
            Label44.Visible = True
        End If
        objentidade.OpcionListado = 181
        objentidade.Buscar = filtro
        DataGridView35.DataSource = objnegocio.VEN_LISTADO(objentidade)
        Label54.Text = DataGridView35.RowCount
    End Sub

    ''' <summary>
    ''' A list of the product catalogue (VEN_LISTADOS 160 departamentos, 161 categorias,
    ''' 162 proveedores, 163 almacenes: CODIGO, DESCRIPCION) in a filter combo, after a first
    ''' "TODOS" row of code 0. The choice made before is kept.
    ''' </summary>
    Private Sub Llenar_Filtro_Caducidad(combo As ComboBox, opcion As Integer)
        Dim anterior As Object = combo.SelectedValue
        objentidade.OpcionListado = opcion
        objentidade.Buscar = ""
        Dim tabla As DataTable = objnegocio.VEN_LISTADO(objentidade)
        Dim todos As DataRow = tabla.NewRow
        todos("CODIGO") = 0
        todos("DESCRIPCION") = "TODOS"
        tabla.Rows.InsertAt(todos, 0)
        combo.DataSource = tabla
        combo.DisplayMember = "DESCRIPCION"
        combo.ValueMember = "CODIGO"
        If anterior IsNot Nothing Then combo.SelectedValue = anterior
        If combo.SelectedIndex < 0 Then combo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Inventario > I. Caducidad: fills the filter combos (Almacen/Giro, Categoria, Departamento,
    ''' Proveedor; their codes in the hidden Label62, Label69, Label68, Label66, "0" = all) and lists
    ''' in DataGridView5 the stock of the products with an expiry date (VEN_LISTADOS option 182) that
    ''' match them. Each row takes the colour of its legend and is counted in it: Label218 vencido,
    ''' Label217 within 45 days, Label219 within 90, Label215 within 135.
    ''' </summary>
    Public Sub Inventario_Caducidad()
        Llenar_Filtro_Caducidad(ComboBox4, 163)
        Llenar_Filtro_Caducidad(ComboBox11, 161)
        Llenar_Filtro_Caducidad(ComboBox6, 160)
        Llenar_Filtro_Caducidad(ComboBox5, 162)
        Label62.Text = Convert.ToString(ComboBox4.SelectedValue)
        Label69.Text = Convert.ToString(ComboBox11.SelectedValue)
        Label68.Text = Convert.ToString(ComboBox6.SelectedValue)
        Label66.Text = Convert.ToString(ComboBox5.SelectedValue)

        objentidade.OpcionListado = 182
        objentidade.Buscar = ""
        Dim tabla As DataTable = objnegocio.VEN_LISTADO(objentidade)
        ' Products keep their department by name.
        For i As Integer = tabla.Rows.Count - 1 To 0 Step -1
            Dim fila As DataRow = tabla.Rows(i)
            If (Label62.Text <> "0" AndAlso Convert.ToString(fila("CODUBIC")) <> Label62.Text) OrElse
               (Label69.Text <> "0" AndAlso Convert.ToString(fila("CODINST")) <> Label69.Text) OrElse
               (Label68.Text <> "0" AndAlso Convert.ToString(fila("DEPARTAMENTO")) <> ComboBox6.Text) OrElse
               (Label66.Text <> "0" AndAlso Convert.ToString(fila("CODPROVE")) <> Label66.Text) Then
                tabla.Rows.RemoveAt(i)
            End If
        Next
        DataGridView5.DataSource = tabla
        DataGridView5.Columns(9).Visible = False
        DataGridView5.Columns(10).Visible = False
        DataGridView5.Columns(11).Visible = False

        Dim vencidos, dias45, dias90, dias135 As Integer
        For Each fila As DataGridViewRow In DataGridView5.Rows
            Dim dias As Integer = fila.Cells(8).Value
            If dias < 0 Then
                vencidos = vencidos + 1
                fila.DefaultCellStyle.BackColor = Panel66.BackColor
            ElseIf dias <= 45 Then
                dias45 = dias45 + 1
                fila.DefaultCellStyle.BackColor = Panel65.BackColor
            ElseIf dias <= 90 Then
                dias90 = dias90 + 1
                fila.DefaultCellStyle.BackColor = Panel67.BackColor
            ElseIf dias <= 135 Then
                dias135 = dias135 + 1
                fila.DefaultCellStyle.BackColor = Panel64.BackColor
            End If
        Next
        Label218.Text = vencidos
        Label217.Text = dias45
        Label219.Text = dias90
        Label215.Text = dias135
        Label64.Text = DataGridView5.RowCount
    End Sub

    ''' <summary>
    ''' Inventario > Estadisticas: fills the three tables of Report_EstaditicaInventario
    ''' (Inventario_General, TOP_CantidadInventario, TOP_CostoInventario) and redraws ReportViewer3,
    ''' as ComboBox1 does for the sales dashboard.
    ''' </summary>
    Public Sub Inventario_Estadisticas()
        Inventario_GeneralTableAdapter.Connection.ConnectionString = mm
        Me.Inventario_GeneralTableAdapter.Fill(Me.BD_GalronexDataSet.Inventario_General)
        TOP_CantidadInventarioTableAdapter.Connection.ConnectionString = mm
        Me.TOP_CantidadInventarioTableAdapter.Fill(Me.BD_GalronexDataSet.TOP_CantidadInventario)
        TOP_CostoInventarioTableAdapter.Connection.ConnectionString = mm
        Me.TOP_CostoInventarioTableAdapter.Fill(Me.BD_GalronexDataSet.TOP_CostoInventario)
        ReportViewer3.RefreshReport()
    End Sub

    ''' <summary>
    ''' Selects page indice of TabControl4 (the Inventario strip) and shows only its white indicator:
    ''' 0 Catalogo (Panel29), 1 Movimientos I. (Panel6), 2 I. Minimo (Panel4), 3 I. Caducidad
    ''' (Panel35), 4 Estadisticas (Panel31), 5 I. Maximo (Panel77), 6 Kardex (Panel79).
    ''' </summary>
    Private Sub Seleccionar_Pagina_Inventario(ByVal indice As Integer)
        TabControl4.SelectedIndex = indice
        Panel29.Visible = (indice = 0)
        Panel6.Visible = (indice = 1)
        Panel4.Visible = (indice = 2)
        Panel35.Visible = (indice = 3)
        Panel31.Visible = (indice = 4)
        Panel77.Visible = (indice = 5)
        Panel79.Visible = (indice = 6)
    End Sub

    ''' <summary>
    ''' Inventario > I. Maximo: selects TabPage40, moves the white indicator under "I. Maximo" and
    ''' loads it.
    ''' </summary>
    Public Sub Invetarion_Opcion_6()
        Seleccionar_Pagina_Inventario(5)
        Inventario_Maximo()
    End Sub

    ''' <summary>
    ''' Inventario > I. Caducidad: selects TabPage13, moves the white indicator under
    ''' "I. Caducidad" and loads it.
    ''' </summary>
    Public Sub Invetarion_Opcion_4()
        Seleccionar_Pagina_Inventario(3)
        Inventario_Caducidad()
    End Sub

    ''' <summary>
    ''' Inventario > Movimientos I.: selects TabPage11, moves the white indicator under
    ''' "Movimientos I." and lists the movements.
    ''' </summary>
    Public Sub Invetarion_Opcion_2()
        Seleccionar_Pagina_Inventario(1)
        MostrarMovimientoInventario()
    End Sub

    ''' <summary>
    ''' Inventario > I. Minimo: selects TabPage12, moves the white indicator under "I. Minimo" and
    ''' loads it.
    ''' </summary>
    Public Sub Invetarion_Opcion_3()
        Seleccionar_Pagina_Inventario(2)
        Inventario_Minimo()
    End Sub

    ''' <summary>
    ''' Inventario > Estadisticas: selects TabPage14, moves the white indicator under
    ''' "Estadísticas" and fills it.
    ''' </summary>
    Public Sub Invetarion_Opcion_5()
        Seleccionar_Pagina_Inventario(4)
        Inventario_Estadisticas()
    End Sub

    Private Sub Label29_Click(sender As System.Object, e As System.EventArgs) Handles Label29.Click
        Invetarion_Opcion_2()
    End Sub

    Private Sub Panel28_Click(sender As System.Object, e As System.EventArgs) Handles Panel28.Click
        Invetarion_Opcion_2()
    End Sub

    Private Sub Label28_Click(sender As System.Object, e As System.EventArgs) Handles Label28.Click
        Invetarion_Opcion_3()
    End Sub

    Private Sub Panel5_Click(sender As System.Object, e As System.EventArgs) Handles Panel5.Click
        Invetarion_Opcion_3()
    End Sub

    Private Sub Label31_Click(sender As System.Object, e As System.EventArgs) Handles Label31.Click
        Invetarion_Opcion_5()
    End Sub

    Private Sub Panel32_Click(sender As System.Object, e As System.EventArgs) Handles Panel32.Click
        Invetarion_Opcion_5()
    End Sub

    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        Abrir_Movimiento_Inventario("O")
    End Sub

    Private Sub Button21_Click(sender As System.Object, e As System.EventArgs) Handles Button21.Click
        Abrir_Movimiento_Inventario("P")
    End Sub

    Private Sub Button22_Click(sender As System.Object, e As System.EventArgs) Handles Button22.Click
        Abrir_Movimiento_Inventario("Q")
    End Sub

    Private Sub Button24_Click(sender As System.Object, e As System.EventArgs) Handles Button24.Click
        Abrir_Movimiento_Inventario("N")
    End Sub

    Private Sub Button26_Click(sender As System.Object, e As System.EventArgs) Handles Button26.Click
        Abrir_Movimiento_Inventario("M")
    End Sub

    Private Sub Button23_Click(sender As System.Object, e As System.EventArgs) Handles Button23.Click
        ReporteMovimientoInventarioP.ShowDialog()
    End Sub

    Private Sub Button25_Click(sender As System.Object, e As System.EventArgs) Handles Button25.Click
        If DataGridView6.CurrentRow Is Nothing Then
            MsgBox("SELECCIONE UN MOVIMIENTO", MsgBoxStyle.Exclamation, "INVENTARIO")
            Exit Sub
        End If
        Reimprimir_Movimiento_Inventario(DataGridView6.CurrentRow.Index)
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        MostrarMovimientoInventario()
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        MostrarMovimientoInventario()
    End Sub

    Private Sub PictureBox19_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox19.Click
        Dim filtro As String = InputBox("TIPO DE MOVIMIENTO O CLAVE :", "FILTRAR MOVIMIENTOS")
        If filtro.Trim <> "" Then
            Filtrar_Movimiento_Inventario(filtro)
        End If
    End Sub

    Private Sub PictureBox16_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox16.Click
        Dim filtro As String = InputBox("PRODUCTO, CATEGORIA O PROVEEDOR :", "FILTRAR INVENTARIO MINIMO")
        If filtro.Trim <> "" Then
            Inventario_Minimo(filtro.Trim.ToUpper)
        End If
    End Sub

    Private Sub PictureBox61_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox61.Click
        Dim filtro As String = InputBox("PRODUCTO, CATEGORIA O PROVEEDOR :", "FILTRAR INVENTARIO MAXIMO")
        If filtro.Trim <> "" Then
            Inventario_Maximo(filtro.Trim.ToUpper)
        End If
    End Sub

    Private Sub PictureBox56_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox56.Click
        ReporteInventarioBajo.ShowDialog()
    End Sub

    Private Sub PictureBox60_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox60.Click
        ReporteInventarioAlto.ShowDialog()
    End Sub

    Private Sub Label103_Click(sender As System.Object, e As System.EventArgs) Handles Label103.Click
        Inventario_Minimo()
    End Sub

    Private Sub Label44_Click(sender As System.Object, e As System.EventArgs) Handles Label44.Click
        Inventario_Maximo()
    End Sub

    Private Sub Label56_Click(sender As System.Object, e As System.EventArgs) Handles Label56.Click
        Invetarion_Opcion_6()
    End Sub

    Private Sub Panel78_Click(sender As System.Object, e As System.EventArgs) Handles Panel78.Click
        Invetarion_Opcion_6()
    End Sub

    Private Sub Panel78_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel78.Paint

    End Sub

    Private Sub Label61_Click(sender As System.Object, e As System.EventArgs) Handles Label61.Click
        Invetarion_Opcion_4()
    End Sub

    Private Sub Panel36_Click(sender As System.Object, e As System.EventArgs) Handles Panel36.Click
        Invetarion_Opcion_4()
    End Sub

    Private Sub Panel36_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel36.Paint

    End Sub

    ''' <summary>
    ''' A filter of I. Caducidad chosen lists the page again with it.
    ''' </summary>
    Private Sub ComboBox4_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles ComboBox4.SelectionChangeCommitted, ComboBox11.SelectionChangeCommitted, ComboBox6.SelectionChangeCommitted, ComboBox5.SelectionChangeCommitted
        Inventario_Caducidad()
    End Sub

    Private Sub DataGridView4_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4.CellContentClick

    End Sub

    Private Sub TabPage12_Click(sender As System.Object, e As System.EventArgs) Handles TabPage12.Click

    End Sub

    Private Sub TabPage12_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage12.Enter
        Inventario_Minimo()
    End Sub

    Private Sub TabPage13_Click(sender As System.Object, e As System.EventArgs) Handles TabPage13.Click

    End Sub

    Private Sub TabPage13_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage13.Enter
        Inventario_Caducidad()
    End Sub

    Private Sub TabPage14_Click(sender As System.Object, e As System.EventArgs) Handles TabPage14.Click

    End Sub

    Private Sub TabPage14_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage14.Enter
        Inventario_Estadisticas()
    End Sub

    Private Sub TabPage40_Click(sender As System.Object, e As System.EventArgs) Handles TabPage40.Click

    End Sub

    Private Sub TabPage40_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage40.Enter
        Inventario_Maximo()
    End Sub
End Class
