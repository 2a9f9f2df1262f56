Partial Public Class Principal2

    ''' <summary>
    ''' Whether the user's access level allows a section of the top menu: 0 CAJA, 1 INVENTARIO,
    ''' 2 VENTAS, 3 CLIENTES, 4 CONFIGURACION (the TabControl1 page of the section). The permission
    ''' row (DataGridView24 row 0, VEN_LISTADOS option 91 at login) holds the flags in the order of
    ''' VEN_REGISTROS_Per: cells 0-4 (Pe, Pe1 … Pe4) are these five sections, 1 allows.
    ''' </summary>
    Public Function Permiso_Seccion(ByVal seccion As Integer) As Boolean
        If DataGridView24.RowCount = 0 Then
            Return False
        End If
        Return Convert.ToString(DataGridView24.Rows(0).Cells(seccion).Value) = "1"
    End Function

    ''' <summary>
    ''' Selects the TabControl1 page of a section and shows its white indicator (Panel14, 15, 17,
    ''' 19, 21) under the menu. A section the access level does not allow is refused with a message
    ''' and nothing changes; the result says whether the section was shown.
    ''' </summary>
    Private Function Seleccionar_Seccion(ByVal seccion As Integer, ByVal nombre As String) As Boolean
        If Not Permiso_Seccion(seccion) Then
            MsgBox("SU NIVEL DE ACCESO NO PERMITE ENTRAR A " & nombre, MsgBoxStyle.Exclamation, "ACCESO DENEGADO")
            Return False
        End If
        TabControl1.SelectedIndex = seccion
        Panel14.Visible = (seccion = 0)
        Panel15.Visible = (seccion = 1)
        Panel17.Visible = (seccion = 2)
        Panel19.Visible = (seccion = 3)
        Panel21.Visible = (seccion = 4)
        Return True
    End Function

    ''' <summary>
    ''' F1 CAJA: the cash register, with the cursor in the product box.
    ''' </summary>
    Public Sub Menu_Opcion_1()
        If Seleccionar_Seccion(0, "CAJA") Then
            TxtCodigoBarra.Focus()
        End If
    End Sub

    ''' <summary>
    ''' F2 Inventario: the catalogue is loaded when it is the page shown.
    ''' </summary>
    Public Sub Menu_Opcion_2()
        If Seleccionar_Seccion(1, "INVENTARIO") Then
            If TabControl4.SelectedIndex = 0 Then
                Mostrar_Productos()
            End If
        End If
    End Sub

    ''' <summary>
    ''' F3 Ventas: the transactions are loaded when they are the page shown.
    ''' </summary>
    Public Sub Menu_Opcion_3()
        If Seleccionar_Seccion(2, "VENTAS") Then
            If TabControl5.SelectedIndex = 0 Then
                Venta_Transacciones()
            End If
        End If
    End Sub

    ''' <summary>
    ''' F4 Clientes: the catalogue, or the account of the selected customer, is loaded when it is the page shown.
    ''' </summary>
    Public Sub Menu_Opcion_4()
        If Seleccionar_Seccion(3, "CLIENTES") Then
            If TabControl3.SelectedIndex = 0 Then
                Mostrar_Clientes()
            ElseIf TabControl3.SelectedIndex = 3 Then
                Mostrar_Cuenta_Cliente()
            End If
        End If
    End Sub

    ''' <summary>
    ''' F5 Config.
    ''' </summary>
    Public Sub Menu_Opcion_5()
        Seleccionar_Seccion(4, "CONFIGURACION")
    End Sub

    ''' <summary>
    ''' The form has KeyPreview, so F1 … F5 reach here from any control.
    ''' </summary>
    Private Sub Principal2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyData
            Case Keys.F1
                Menu_Opcion_1()
            Case Keys.F2
                Menu_Opcion_2()
            Case Keys.F3
                Menu_Opcion_3()
            Case Keys.F4
                Menu_Opcion_4()
            Case Keys.F5
                Menu_Opcion_5()
            Case Else
                Exit Sub
        End Select
        e.Handled = True
    End Sub

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        Menu_Opcion_1()
    End Sub

    Private Sub Panel3_Click(sender As System.Object, e As System.EventArgs) Handles Panel3.Click
        Menu_Opcion_1()
    End Sub

    Private Sub PictureBox4_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox4.Click
        Menu_Opcion_1()
    End Sub

    Private Sub Panel3_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint

    End Sub

    Private Sub Label45_Click(sender As System.Object, e As System.EventArgs) Handles Label45.Click
        Menu_Opcion_2()
    End Sub

    Private Sub Panel16_Click(sender As System.Object, e As System.EventArgs) Handles Panel16.Click
        Menu_Opcion_2()
    End Sub

    Private Sub PictureBox12_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox12.Click
        Menu_Opcion_2()
    End Sub

    Private Sub Panel16_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel16.Paint

    End Sub

    Private Sub Label46_Click(sender As System.Object, e As System.EventArgs) Handles Label46.Click
        Menu_Opcion_3()
    End Sub

    Private Sub Panel18_Click(sender As System.Object, e As System.EventArgs) Handles Panel18.Click
        Menu_Opcion_3()
    End Sub

    Private Sub PictureBox13_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox13.Click
        Menu_Opcion_3()
    End Sub

    Private Sub Label47_Click(sender As System.Object, e As System.EventArgs) Handles Label47.Click
        Menu_Opcion_4()
    End Sub

    Private Sub Panel20_Click(sender As System.Object, e As System.EventArgs) Handles Panel20.Click
        Menu_Opcion_4()
    End Sub

    Private Sub PictureBox14_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox14.Click
        Menu_Opcion_4()
    End Sub

    Private Sub Panel20_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel20.Paint

    End Sub

    Private Sub Label48_Click(sender As System.Object, e As System.EventArgs) Handles Label48.Click
        Menu_Opcion_5()
    End Sub

    Private Sub Panel22_Click(sender As System.Object, e As System.EventArgs) Handles Panel22.Click
        Menu_Opcion_5()
    End Sub

    Private Sub PictureBox15_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox15.Click
        Menu_Opcion_5()
    End Sub

    ''' <summary>
    ''' Closes the program. Login2, the main form, only hides behind Principal2.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        If MsgBox("¿DESEA SALIR DEL SISTEMA?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SALIR") = MsgBoxResult.Yes Then
            Application.Exit()
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub PictureBox10_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox10.Click
        Me.WindowState = FormWindowState.Normal
        PictureBox10.Visible = False
        PictureBox9.Visible = True
    End Sub

    Private Sub PictureBox9_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox9.Click
        Me.WindowState = FormWindowState.Maximized
        PictureBox9.Visible = False
        PictureBox10.Visible = True
    End Sub

    ''' <summary>
    ''' Ends the session: Principal2 closes (the next login gets a new one) and Login2 shows again.
    ''' </summary>
    Private Sub PictureBox11_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox11.Click
        Login2.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Selects page indice of TabControl3 (the Clientes strip) and shows only its white indicator:
    ''' 0 Catalogo (Panel7), 1 Historial Detalle (Panel9), 2 Movimientos por Ranking (Panel39),
    ''' 3 Creditos / Abonos (Panel68).
    ''' </summary>
    Private Sub Seleccionar_Pagina_Clientes(ByVal indice As Integer)
        TabControl3.SelectedIndex = indice
        Panel7.Visible = (indice = 0)
        Panel9.Visible = (indice = 1)
        Panel39.Visible = (indice = 2)
        Panel68.Visible = (indice = 3)
    End Sub

    ''' <summary>
    ''' Clientes > Catálogo: selects TabPage8, moves the white indicator under it and loads it.
    ''' </summary>
    Public Sub Clientes_Opcion_1()
        Seleccionar_Pagina_Clientes(0)
        Mostrar_Clientes()
    End Sub

    ''' <summary>
    ''' Clientes > Historial Detalle: TabPage17, loaded by its own customer box and dates.
    ''' </summary>
    Public Sub Clientes_Opcion_2()
        Seleccionar_Pagina_Clientes(1)
    End Sub

    ''' <summary>
    ''' Clientes > Movimientos por Ranking: TabPage18, loaded for its period.
    ''' </summary>
    Public Sub Clientes_Opcion_3()
        Seleccionar_Pagina_Clientes(2)
        Cliente_Ranking_Ventas()
    End Sub

    ''' <summary>
    ''' The customers whose name, RFC or barcode hold txtbuscarcliente (VEN_LISTADOS option 140).
    ''' Columns: 0 CODIGO, 1 CLIENTE, 2 RFC, 3 DOMICILIO, 4 TELEFONO, 5 LIMITE, 6 DISPONIBLE,
    ''' 7 SALDO (balance due), 8 PUNTOS. Label13 counts them, Label189 adds their balance.
    ''' </summary>
    Public Sub Mostrar_Clientes()
        objentidade.OpcionListado = 140
        objentidade.Buscar = txtbuscarcliente.Text.Trim
        DataGridView1.DataSource = objnegocio.VEN_LISTADO(objentidade)
        For i As Integer = 5 To 8
            DataGridView1.Columns(i).DefaultCellStyle.Format = "##,##0.00"
            DataGridView1.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView1.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        Dim saldo As Double
        For i As Integer = 0 To DataGridView1.RowCount - 1
            saldo = saldo + DataGridView1.Rows(i).Cells(7).Value
        Next
        Label13.Text = DataGridView1.RowCount
        Label189.Text = saldo.ToString("##,##0.00")
    End Sub

    ''' <summary>
    ''' The account of the customer selected in the catalogue, on the Créditos / Abonos page
    ''' (TabPage26): the catalogue is read again and keeps that customer selected, then Label232
    ''' its code, its limit, available credit and balance as they stand, and its statement
    ''' (VEN_LISTADOS option 141: 0 FECHA, 1 TIPO, 2 DOCUMENTO, 3 USUARIO, 4 VENTA, 5 ABONO, 6 SALDO)
    ''' with the sums of its sales (Label234) and payments (Label239).
    ''' </summary>
    Public Sub Mostrar_Cuenta_Cliente()
        If DataGridView1.CurrentRow Is Nothing Then
            Exit Sub
        End If
        Dim codigo As String = Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value)
        Mostrar_Clientes()
        Dim fila As DataGridViewRow = Nothing
        For Each f As DataGridViewRow In DataGridView1.Rows
            If Convert.ToString(f.Cells(0).Value) = codigo Then fila = f
        Next
        If fila Is Nothing Then
            Exit Sub
        End If
        DataGridView1.CurrentCell = fila.Cells(1)
        Label232.Text = Convert.ToString(fila.Cells(0).Value)
        Label233.Text = "Cliente : " & Convert.ToString(fila.Cells(1).Value)
        Label227.Text = CDbl(fila.Cells(5).Value).ToString("##,##0.00")
        Label224.Text = CDbl(fila.Cells(6).Value).ToString("##,##0.00")
        Label229.Text = CDbl(fila.Cells(7).Value).ToString("##,##0.00")
        Seleccionar_Pagina_Clientes(3)

        objentidade.OpcionListado = 141
        objentidade.Buscar = Label232.Text
        DataGridView28.DataSource = objnegocio.VEN_LISTADO(objentidade)
        TabControl7.SelectedIndex = 1
        For i As Integer = 4 To 6
            DataGridView28.Columns(i).DefaultCellStyle.Format = "##,##0.00"
            DataGridView28.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView28.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        Dim ventas, abonos As Double
        For i As Integer = 0 To DataGridView28.RowCount - 1
            ventas = ventas + DataGridView28.Rows(i).Cells(4).Value
            abonos = abonos + DataGridView28.Rows(i).Cells(5).Value
        Next
        Label234.Text = ventas.ToString("##,##0.00")
        Label239.Text = abonos.ToString("##,##0.00")
    End Sub

    ''' <summary>
    ''' The sales of the customer chosen in the ranking (CapturaCodigoCliente) in the ranking's period,
    ''' DateTimePicker8 to DateTimePicker7 (VEN_LISTADOS2 option 140). Columns: 0 FECHA, 1 TIPO,
    ''' 2 NUMERO, 3 USUARIO, 4 TOTAL, 5 EFECTIVO, 6 TARJETA, 7 CREDITO, 8 PUNTOS; returns carry
    ''' negative amounts. Their sums go to Label119, Label245, Label241, Label240 and Label121.
    ''' </summary>
    Public Sub Detalle_Cliente_Ranking()
        objentidade.OpcionListado = 140
        objentidade.Fecha1 = DateTimePicker8.Value
        objentidade.Fecha2 = DateTimePicker7.Value
        objentidade.dato1 = CapturaCodigoCliente
        DataGridView12.DataSource = objnegocio.VEN_LISTADO_FECHAS(objentidade)
        For i As Integer = 4 To 8
            DataGridView12.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView12.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        Dim total, efectivo, tarjeta, credito, puntos As Double
        For i As Integer = 0 To DataGridView12.RowCount - 1
            total = total + DataGridView12.Rows(i).Cells(4).Value
            efectivo = efectivo + DataGridView12.Rows(i).Cells(5).Value
            tarjeta = tarjeta + DataGridView12.Rows(i).Cells(6).Value
            credito = credito + DataGridView12.Rows(i).Cells(7).Value
            puntos = puntos + DataGridView12.Rows(i).Cells(8).Value
        Next
        ' The designer puts Label121 and Label240 in the same cell; each total goes under its caption.
        TableLayoutPanel37.SetCellPosition(Label119, New TableLayoutPanelCellPosition(4, 1))
        TableLayoutPanel37.SetCellPosition(Label245, New TableLayoutPanelCellPosition(3, 1))
        TableLayoutPanel37.SetCellPosition(Label241, New TableLayoutPanelCellPosition(2, 1))
        TableLayoutPanel37.SetCellPosition(Label240, New TableLayoutPanelCellPosition(1, 1))
        TableLayoutPanel37.SetCellPosition(Label121, New TableLayoutPanelCellPosition(0, 1))
        Label119.Text = total.ToString("##,##0.00")
        Label245.Text = efectivo.ToString("##,##0.00")
        Label241.Text = tarjeta.ToString("##,##0.00")
        Label240.Text = credito.ToString("##,##0.00")
        Label121.Text = puntos.ToString("##,##0.00")
    End Sub

    ''' <summary>
    ''' The statement of Label232's customer; nothing while no customer has been chosen (Label232
    ''' still holds its placeholder).
    ''' </summary>
    Public Sub Estado_Cuenta_Cliente()
        If Label232.Text = "CodCliente" Or Label232.Text.Trim = "" Then
            Exit Sub
        End If
        Reporte_EstadoCuenta.ShowDialog()
    End Sub

    Private Sub Label6_Click(sender As System.Object, e As System.EventArgs) Handles Label6.Click
        Clientes_Opcion_1()
    End Sub

    Private Sub Panel8_Click(sender As System.Object, e As System.EventArgs) Handles Panel8.Click
        Clientes_Opcion_1()
    End Sub

    Private Sub Panel8_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel8.Paint

    End Sub

    Private Sub Label7_Click(sender As System.Object, e As System.EventArgs) Handles Label7.Click
        Clientes_Opcion_2()
    End Sub

    Private Sub Panel10_Click(sender As System.Object, e As System.EventArgs) Handles Panel10.Click
        Clientes_Opcion_2()
    End Sub

    Private Sub Panel10_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel10.Paint

    End Sub

    Private Sub Label109_Click(sender As System.Object, e As System.EventArgs) Handles Label109.Click
        Clientes_Opcion_3()
    End Sub

    Private Sub Panel40_Click(sender As System.Object, e As System.EventArgs) Handles Panel40.Click
        Clientes_Opcion_3()
    End Sub

    Private Sub Panel40_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel40.Paint

    End Sub

    ''' <summary>
    ''' Clientes > Creditos / Abonos: the account of the customer selected in the catalogue.
    ''' </summary>
    Private Sub Label222_Click(sender As System.Object, e As System.EventArgs) Handles Label222.Click
        Mostrar_Cuenta_Cliente()
    End Sub

    Private Sub Panel69_Click(sender As System.Object, e As System.EventArgs) Handles Panel69.Click
        Mostrar_Cuenta_Cliente()
    End Sub

    Private Sub TabPage8_Click(sender As System.Object, e As System.EventArgs) Handles TabPage8.Click

    End Sub

    Private Sub TabPage8_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage8.Enter
        Mostrar_Clientes()
    End Sub

    Private Sub TabPage17_Click(sender As System.Object, e As System.EventArgs) Handles TabPage17.Click

    End Sub

    Private Sub TabPage18_Click(sender As System.Object, e As System.EventArgs) Handles TabPage18.Click

    End Sub

    Private Sub TabPage18_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage18.Enter
        Cliente_Ranking_Ventas()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyData = Keys.Enter Then
            e.Handled = True
            Mostrar_Cuenta_Cliente()
        End If
    End Sub

    ''' <summary>
    ''' Cell 0 is the customer's hidden code.
    ''' </summary>
    Private Sub DataGridView11_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView11.CellContentClick
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        CapturaCodigoCliente = Convert.ToString(DataGridView11.Rows(e.RowIndex).Cells(0).Value)
        Detalle_Cliente_Ranking()
    End Sub

    Private Sub TextBox3_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox3.TextChanged
        Cliente_Ranking_Ventas()
    End Sub

    Private Sub PictureBox58_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox58.Click
        ReporteClientes.ShowDialog()
    End Sub

    Private Sub PictureBox59_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox59.Click
        Estado_Cuenta_Cliente()
    End Sub

    Private Sub Button60_Click(sender As System.Object, e As System.EventArgs) Handles Button60.Click
        Estado_Cuenta_Cliente()
    End Sub

End Class
