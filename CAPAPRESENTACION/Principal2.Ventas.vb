Partial Public Class Principal2

    ''' <summary>
    ''' Selects page indice of TabControl5 (the Ventas strip) and shows only its white indicator:
    ''' 0 Transacciones (Panel43), 1 Productos (Panel41), 2 Utilidad (Panel45), 3 Utilidad Productos
    ''' (Panel11), 4 Dashboard (Panel47), 5 Cierre de Caja (Panel61), 6 Tickets (Panel75).
    ''' </summary>
    Private Sub Seleccionar_Pagina_Ventas(ByVal indice As Integer)
        TabControl5.SelectedIndex = indice
        Panel43.Visible = (indice = 0)
        Panel41.Visible = (indice = 1)
        Panel45.Visible = (indice = 2)
        Panel11.Visible = (indice = 3)
        Panel47.Visible = (indice = 4)
        Panel61.Visible = (indice = 5)
        Panel75.Visible = (indice = 6)
    End Sub

    ''' <summary>
    ''' Ventas > Transacciones: selects TabPage15 and loads it.
    ''' </summary>
    Public Sub Ventas_Opcion_1()
        Seleccionar_Pagina_Ventas(0)
        Venta_Transacciones()
    End Sub

    ''' <summary>
    ''' Ventas > Productos: selects TabPage16 and loads it.
    ''' </summary>
    Public Sub Ventas_Opcion_2()
        Seleccionar_Pagina_Ventas(1)
        Venta_Historicos()
    End Sub

    ''' <summary>
    ''' Ventas > Utilidad: selects TabPage19 and loads it.
    ''' </summary>
    Public Sub Ventas_Opcion_3()
        Seleccionar_Pagina_Ventas(2)
        Utilidad_Periodo()
    End Sub

    ''' <summary>
    ''' Ventas > Utilidad Productos: selects TabPage9 and loads it.
    ''' </summary>
    Public Sub Ventas_Opcion_4()
        Seleccionar_Pagina_Ventas(3)
        Producto_Periodo()
    End Sub

    ''' <summary>
    ''' Ventas > Dashboard: selects TabPage20 and loads it.
    ''' </summary>
    Public Sub Ventas_Opcion_5()
        Seleccionar_Pagina_Ventas(4)
        Mostrar_Dashboard()
    End Sub

    ''' <summary>
    ''' Ventas > Tickets: selects TabPage39, where PictureBox54 finds a ticket or a quote by number.
    ''' </summary>
    Public Sub Ventas_Opcion_7()
        Seleccionar_Pagina_Ventas(6)
    End Sub

    ''' <summary>
    ''' Dashboard: ComboBox1 lists the years that have sales (VEN_LISTADOS option 200) and the
    ''' current year, which is chosen; choosing it runs ComboBox1_SelectedIndexChanged (the three
    ''' Dashboard tables and ReportViewer2).
    ''' </summary>
    Public Sub Mostrar_Dashboard()
        objentidade.OpcionListado = 200
        objentidade.Buscar = ""
        Dim tabla As DataTable = objnegocio.VEN_LISTADO(objentidade)
        ComboBox1.Items.Clear()
        For Each fila As DataRow In tabla.Rows
            ComboBox1.Items.Add(CStr(fila(0)))
        Next
        If Not ComboBox1.Items.Contains(CStr(Year(Now))) Then
            ComboBox1.Items.Add(CStr(Year(Now)))
        End If
        ComboBox1.SelectedIndex = ComboBox1.Items.IndexOf(CStr(Year(Now)))
    End Sub

    ''' <summary>
    ''' Transacciones filtered by a payment type of ComboBox7 ("Todos los Tipos" lists them all).
    ''' </summary>
    Public Sub Filtrar_Transacciones(ByVal tipo As String)
        If tipo = "Todos los Tipos" Then
            Venta_Transacciones()
        Else
            Venta_Transacciones(tipo)
        End If
    End Sub

    ''' <summary>
    ''' Utilidad: the day of row fila of DataGridView18 becomes CapturaPeriodoUtilidad and its
    ''' documents (VEN_LISTADOS2 option 41: 0 FECHA, 1 TIPO, 2 NUMERO, 3 CLIENTE, 4 COSTO, 5 VENTA,
    ''' 6 UTILIDAD) fill DataGridView19, with their totals in Label148 (costo), Label150 (venta) and
    ''' Label152 (utilidad).
    ''' </summary>
    Public Sub Utilidad_Detalle(ByVal fila As Integer)
        If fila < 0 Then
            Exit Sub
        End If
        CapturaPeriodoUtilidad = CDate(DataGridView18.Rows(fila).Cells(0).Value)
        objentidade.OpcionListado = 41
        objentidade.Fecha1 = CapturaPeriodoUtilidad
        objentidade.Fecha2 = CapturaPeriodoUtilidad
        objentidade.dato1 = ""
        DataGridView19.DataSource = objnegocio.VEN_LISTADO_FECHAS(objentidade)
        DataGridView19.Columns(0).Width = 125
        DataGridView19.Columns(1).Width = 80
        DataGridView19.Columns(2).Width = 70
        DataGridView19.Columns(3).Width = 120
        For i As Integer = 4 To 6
            DataGridView19.Columns(i).Width = 58
            DataGridView19.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView19.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        Dim costos, ventas, utilidad As Double
        For i As Integer = 0 To DataGridView19.RowCount - 1
            costos = costos + DataGridView19.Rows(i).Cells(4).Value
            ventas = ventas + DataGridView19.Rows(i).Cells(5).Value
            utilidad = utilidad + DataGridView19.Rows(i).Cells(6).Value
        Next
        Label148.Text = costos.ToString("##,##0.00")
        Label150.Text = ventas.ToString("##,##0.00")
        Label152.Text = utilidad.ToString("##,##0.00")
    End Sub

    ''' <summary>
    ''' Utilidad Productos: keeps the product of row fila of DataGridView16 (its code, cell 0) and the
    ''' period listed (DateTimePicker20 - DateTimePicker15) in CapturaCodigoProducto and
    ''' CapturaPeriodoProducto.
    ''' </summary>
    Public Sub Capturar_Producto_Periodo(ByVal fila As Integer)
        If fila < 0 Then
            Exit Sub
        End If
        CapturaCodigoProducto = Convert.ToString(DataGridView16.Rows(fila).Cells(0).Value)
        CapturaPeriodoProducto = DateTimePicker20.Value.ToShortDateString & " - " & DateTimePicker15.Value.ToShortDateString
    End Sub

    ''' <summary>
    ''' Tickets: fills SACONF, Encabesado_Venta and Detalle_Venta with the document of type ComboBox10
    ''' ("TICKET" = A, "COTIZACION" = F) and number TextBox8, and shows it in ReportViewer4 (ticket)
    ''' or ReportViewer1 (quote). Without a type or a number nothing is done.
    ''' </summary>
    Public Sub Buscar_Documento_Venta()
        Dim tipo As String
        If ComboBox10.Text = "TICKET" Then
            tipo = "A"
        ElseIf ComboBox10.Text = "COTIZACION" Then
            tipo = "F"
        Else
            Exit Sub
        End If
        If Not IsNumeric(TextBox8.Text.Trim) Then
            Exit Sub
        End If
        SACONFTableAdapter.Connection.ConnectionString = mm
        Me.SACONFTableAdapter.Fill(Me.BD_GalronexDataSet.SACONF)
        Encabesado_VentaTableAdapter.Connection.ConnectionString = mm
        Me.Encabesado_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Encabesado_Venta, tipo, TextBox8.Text.Trim)
        Detalle_VentaTableAdapter.Connection.ConnectionString = mm
        Me.Detalle_VentaTableAdapter.Fill(Me.BD_GalronexDataSet.Detalle_Venta, tipo, TextBox8.Text.Trim)
        ReportViewer4.Visible = (tipo = "A")
        ReportViewer1.Visible = (tipo = "F")
        If tipo = "A" Then
            ReportViewer4.RefreshReport()
        Else
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Private Sub Label90_Click(sender As System.Object, e As System.EventArgs) Handles Label90.Click
        Ventas_Opcion_1()
    End Sub

    Private Sub Panel44_Click(sender As System.Object, e As System.EventArgs) Handles Panel44.Click
        Ventas_Opcion_1()
    End Sub

    Private Sub Panel44_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel44.Paint

    End Sub

    Private Sub Label85_Click(sender As System.Object, e As System.EventArgs) Handles Label85.Click
        Ventas_Opcion_2()
    End Sub

    Private Sub Panel42_Click(sender As System.Object, e As System.EventArgs) Handles Panel42.Click
        Ventas_Opcion_2()
    End Sub

    Private Sub Panel42_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel42.Paint

    End Sub

    Private Sub Label143_Click(sender As System.Object, e As System.EventArgs) Handles Label143.Click
        Ventas_Opcion_3()
    End Sub

    Private Sub Panel46_Click(sender As System.Object, e As System.EventArgs) Handles Panel46.Click
        Ventas_Opcion_3()
    End Sub

    Private Sub Panel46_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel46.Paint

    End Sub

    Private Sub Label127_Click(sender As System.Object, e As System.EventArgs) Handles Label127.Click
        Ventas_Opcion_4()
    End Sub

    Private Sub Panel12_Click(sender As System.Object, e As System.EventArgs) Handles Panel12.Click
        Ventas_Opcion_4()
    End Sub

    Private Sub Panel12_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel12.Paint

    End Sub

    Private Sub Label160_Click(sender As System.Object, e As System.EventArgs) Handles Label160.Click
        Ventas_Opcion_5()
    End Sub

    Private Sub Panel48_Click(sender As System.Object, e As System.EventArgs) Handles Panel48.Click
        Ventas_Opcion_5()
    End Sub

    Private Sub Label278_Click(sender As System.Object, e As System.EventArgs) Handles Label278.Click
        Ventas_Opcion_7()
    End Sub

    Private Sub Panel76_Click(sender As System.Object, e As System.EventArgs) Handles Panel76.Click
        Ventas_Opcion_7()
    End Sub

    Private Sub Panel48_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel48.Paint

    End Sub

    Private Sub DateTimePicker3_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker3.ValueChanged
        Venta_Transacciones()
    End Sub

    Private Sub DateTimePicker4_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker4.ValueChanged
        Venta_Transacciones()
    End Sub

    Private Sub DateTimePicker5_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker5.ValueChanged
        Venta_Historicos()
    End Sub

    Private Sub DateTimePicker6_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker6.ValueChanged
        Venta_Historicos()
    End Sub

    Private Sub TextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox2.TextChanged
        Venta_Historicos()
    End Sub

    Private Sub PictureBox55_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox55.Click
        ComboBox7.SelectedIndex = -1
        ComboBox7.DropDownWidth = 150
        ComboBox7.Visible = True
        ComboBox7.Focus()
        ComboBox7.DroppedDown = True
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        If ComboBox7.SelectedIndex < 0 Then
            Exit Sub
        End If
        ComboBox7.Visible = False
        Filtrar_Transacciones(ComboBox7.Text)
    End Sub

    Private Sub TableLayoutPanel34_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel34.Paint

    End Sub

    Private Sub Button39_Click(sender As System.Object, e As System.EventArgs) Handles Button39.Click
        ReporteVentaProductos.ShowDialog()
    End Sub

    Private Sub PictureBox31_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox31.Click
        Utilidad_Periodo()
    End Sub

    Private Sub DataGridView18_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView18.CellContentClick
        Utilidad_Detalle(e.RowIndex)
    End Sub

    Private Sub DataGridView19_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView19.CellContentClick

    End Sub

    Private Sub DataGridView16_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView16.CellContentClick
        Capturar_Producto_Periodo(e.RowIndex)
    End Sub

    Private Sub PictureBox54_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox54.Click
        Buscar_Documento_Venta()
    End Sub

    Private Sub TabPage15_Click(sender As System.Object, e As System.EventArgs) Handles TabPage15.Click

    End Sub

    Private Sub TabPage15_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage15.Enter
        Venta_Transacciones()
    End Sub

    Private Sub TabPage16_Click(sender As System.Object, e As System.EventArgs) Handles TabPage16.Click

    End Sub

    Private Sub TabPage16_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage16.Enter
        Venta_Historicos()
    End Sub

    Private Sub TabPage19_Click(sender As System.Object, e As System.EventArgs) Handles TabPage19.Click

    End Sub

    Private Sub TabPage19_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage19.Enter
        Utilidad_Periodo()
    End Sub

    Private Sub TabPage9_Click(sender As System.Object, e As System.EventArgs) Handles TabPage9.Click

    End Sub

    Private Sub TabPage9_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage9.Enter
        Producto_Periodo()
    End Sub

    Private Sub TabPage20_Click(sender As System.Object, e As System.EventArgs) Handles TabPage20.Click

    End Sub

    Private Sub TabPage20_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage20.Enter
        Mostrar_Dashboard()
    End Sub

End Class
