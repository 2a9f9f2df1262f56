' Handles events for the main form: most handlers open a modal dialog, or rerun a listing when a
' text box, date picker or combo box changes. The listing methods fill the shared objentidade with
' an option code, a date range and filter text, pass it to objnegocio, bind the returned data to a
' grid, and copy summary values from the first row into labels. Because every listing here reuses
' that one object, each call must set its own option code and fields first. The Button10 handler
' opens the price dialog either directly, when a flag in DataGridView24 allows it, or only after a
' password check through the same business object. TEMA1 and TEMA2 recolor the same set of panels
' and buttons, and the ComboBox1 handler refills three dashboard table adapters before refreshing
' the report viewer.
Partial Public Class Principal2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Opens PreciosVenta12 for the current row of txtsaldoDataGrid, passing it that row's column 0
    ''' value. Nothing happens when the grid has no rows.
    ''' </summary>
    Private Sub Button10_Click_1(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        If txtsaldoDataGrid.RowCount > 0 Then


            ' Column 35 of the first row of DataGridView24 acts as a switch: a value of 1 skips
            ' the password prompt, and any other value routes through the Contraseña check in the
            ' Else branch.
            If DataGridView24.Rows(0).Cells(35).Value = 1 Then
                Dim numero As Integer = -1

                Try
                    ' If reading the current row throws, the exception is swallowed and numero
                    ' keeps its initial value of -1, so the handler exits below.
                    numero = txtsaldoDataGrid.CurrentRow.Index
                Catch ex As Exception

                End Try

                ' A value of -1 means no current row could be read, so no dialog is opened.
                If numero = -1 Then
                    Exit Sub
                End If
                ' A DBNull key in column 0 stops here, so Label21 is never given a null value.
                If IsDBNull(txtsaldoDataGrid.Rows(numero).Cells(0).Value) Then
                    Exit Sub
                End If

                ' Rows whose column 22 holds "G" never open the dialog. Convert.ToString turns
                ' Nothing or DBNull into an empty string, so rows with no value in that column
                ' pass this check.
                If Convert.ToString(txtsaldoDataGrid.Rows(numero).Cells(22).Value) = "G" Then

                    Exit Sub
                Else
                    ' Label21 is set before ShowDialog so the value is already in place when the
                    ' dialog loads.
                    PreciosVenta12.Label21.Text = txtsaldoDataGrid.Rows(numero).Cells(0).Value
                    PreciosVenta12.ShowDialog()
                End If
            Else


                ' contraseñaverificar is a shared field that is read after the Contraseña dialog
                ' closes. Resetting it first keeps an entry from an earlier prompt from being
                ' checked again.
                contraseñaverificar = "*******"
                Contraseña.ShowDialog()
                ' Option code 88, with Buscar holding the entered text, makes VEN_CAPTURA check
                ' the entry. Its answer comes back in ValorSalida on the same object, and only 1
                ' is treated as accepted.
                objentidade.OpcionListado = 88
                objentidade.Buscar = contraseñaverificar
                objnegocio.VEN_CAPTURA(objentidade)
                If objentidade.ValorSalida = 1 Then

                    ' Applies the same current-row, null-key and column 22 checks as the branch
                    ' above, but only after the check succeeds.
                    Dim numero As Integer = -1

                    Try
                        numero = txtsaldoDataGrid.CurrentRow.Index
                    Catch ex As Exception

                    End Try

                    If numero = -1 Then
                        Exit Sub
                    End If
                    If IsDBNull(txtsaldoDataGrid.Rows(numero).Cells(0).Value) Then
                        Exit Sub
                    End If

                    If Convert.ToString(txtsaldoDataGrid.Rows(numero).Cells(22).Value) = "G" Then

                        Exit Sub
                    Else
                        PreciosVenta12.Label21.Text = txtsaldoDataGrid.Rows(numero).Cells(0).Value
                        PreciosVenta12.ShowDialog()
                    End If
                Else

                    ' Any ValorSalida other than 1 shows this error and opens nothing.
                    MsgBox("CONTRASEÑA INCORRECTA", MsgBoxStyle.Critical, "ERRROR")

                End If

            End If

        End If
    End Sub

    Private Sub PictureBox3_Click_1(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub PictureBox3_Click_2(sender As System.Object, e As System.EventArgs) Handles PictureBox3.Click
        ReporteTransaccionesV.ShowDialog()
    End Sub

    Private Sub Label108_Click(sender As System.Object, e As System.EventArgs) Handles Label108.Click
        Venta_Transacciones()

    End Sub

    Private Sub Label270_Click(sender As System.Object, e As System.EventArgs) Handles Label270.Click
        Venta_Historicos()
    End Sub

    Private Sub PictureBox28_Click_1(sender As System.Object, e As System.EventArgs) Handles PictureBox28.Click
        ReporteVentaProductos.ShowDialog()

    End Sub

    Private Sub Label75_Click(sender As System.Object, e As System.EventArgs) Handles Label75.Click
        MostrarMovimientoInventario()

    End Sub

    Private Sub PictureBox57_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox57.Click
        ReporteProductos.ShowDialog()
    End Sub

    Private Sub PictureBox17_Click_1(sender As System.Object, e As System.EventArgs) Handles PictureBox17.Click
        ReporteMovimientoInventarioP.ShowDialog()
    End Sub

    Private Sub PictureBox62_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox62.Click
        ListadoProductoVentaI.ShowDialog()

    End Sub

    ''' <summary>
    ''' Loads the listing for option 19 over the range DateTimePicker17 to DateTimePicker16,
    ''' filtered by the trimmed TextBox28 text, and binds it to DataGridView36. It is called from
    ''' TextBox28 and from both date pickers, so it runs again on every one of those changes.
    ''' </summary>
    Public Sub MostrarKardexProducto()
        objentidade.OpcionListado = 19
        objentidade.Fecha1 = DateTimePicker17.Value
        objentidade.Fecha2 = DateTimePicker16.Value
        objentidade.dato1 = TextBox28.Text.Trim
        DataGridView36.DataSource = objnegocio.VEN_LISTADO_FECHAS(objentidade)
        ' Only the first row feeds the three labels. With no rows they show "-", so values from
        ' the previous search do not stay on screen.
        If DataGridView36.RowCount > 0 Then
            Label282.Text = DataGridView36.Rows(0).Cells(0).Value
            Label284.Text = DataGridView36.Rows(0).Cells(1).Value
            Label283.Text = DataGridView36.Rows(0).Cells(2).Value
        Else
            Label282.Text = "-"
            Label284.Text = "-"
            Label283.Text = "-"
        End If
        ' Reapplied after each rebind. Bottom-aligned header text stays in the lower half of each
        ' header cell, leaving the upper half free for the group captions that
        ' DataGridView36_Paint draws.
        AjustarPropiedadesGrid()

    End Sub

    Private Sub AjustarPropiedadesGrid()

        DataGridView36.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        DataGridView36.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomCenter

    End Sub
    Private Sub DataGridView36_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView36.CellContentClick

    End Sub


    ''' <summary>
    ''' Draws group captions across the upper half of the column header: DETALLES over columns 3–4,
    ''' ENTRADAS over 6–8, SALIDAS over 9–11 and EXISTENCIA FINAL over 12–14. Each box starts at its
    ''' first column's header cell, is widened by the widths of the following cells, is shifted 1
    ''' pixel right and narrowed by 2, and is filled white before the text is drawn, so the caption
    ''' covers whatever was painted there. A column scrolled out of view has an empty display
    ''' rectangle and adds no width.
    ''' </summary>
    Private Sub DataGridView36_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles DataGridView36.Paint
        Dim stringFormat As New StringFormat()
        stringFormat.Alignment = StringAlignment.Center
        stringFormat.LineAlignment = StringAlignment.Center
        ' Assigning the Double result of "/" to an Integer rounds to the nearest even value. A
        ' 41-pixel header gives 20.5 - 2 = 18.5, which becomes 18; a 40-pixel header gives 18
        ' exactly.
        Dim altocolumnaencavbezado As Integer = DataGridView36.GetCellDisplayRectangle(3, -1, True).Height / 2 - 2
        'The -2 is because I need a small spacing between the two heading rows

        Dim r2 As Rectangle = DataGridView36.GetCellDisplayRectangle(3, -1, True)
        ' Worked example: if columns 3 and 4 are 120 and 90 pixels wide, the DETALLES box is 208
        ' wide and starts 1 pixel right of column 3's left edge.
        r2.Width = DataGridView36.GetCellDisplayRectangle(3, -1, True).Width + DataGridView36.GetCellDisplayRectangle(4, -1, True).Width - 2
        r2.Height = altocolumnaencavbezado
        r2.X += 1
        r2.Y += 0
        e.Graphics.FillRectangle(Brushes.White, r2)
        e.Graphics.DrawString("DETALLES", DataGridView36.ColumnHeadersDefaultCellStyle.Font, Brushes.Black, r2, stringFormat)

        Dim r4 As Rectangle = DataGridView36.GetCellDisplayRectangle(6, -1, True)
        r4.Width = DataGridView36.GetCellDisplayRectangle(6, -1, True).Width + DataGridView36.GetCellDisplayRectangle(7, -1, True).Width + DataGridView36.GetCellDisplayRectangle(8, -1, True).Width - 2
        r4.Height = altocolumnaencavbezado
        r4.X += 1
        r4.Y += 0
        e.Graphics.FillRectangle(Brushes.White, r4)
        e.Graphics.DrawString("ENTRADAS", DataGridView36.ColumnHeadersDefaultCellStyle.Font, Brushes.Black, r4, stringFormat)


        Dim r6 As Rectangle = DataGridView36.GetCellDisplayRectangle(9, -1, True)
        r6.Width = DataGridView36.GetCellDisplayRectangle(9, -1, True).Width + DataGridView36.GetCellDisplayRectangle(10, -1, True).Width + DataGridView36.GetCellDisplayRectangle(11, -1, True).Width - 2
        r6.Height = altocolumnaencavbezado
        r6.X += 1
        r6.Y += 0
        e.Graphics.FillRectangle(Brushes.White, r6)
        e.Graphics.DrawString("SALIDAS", DataGridView36.ColumnHeadersDefaultCellStyle.Font, Brushes.Black, r6, stringFormat)

        Dim r7 As Rectangle = DataGridView36.GetCellDisplayRectangle(12, -1, True)
        r7.Width = DataGridView36.GetCellDisplayRectangle(12, -1, True).Width + DataGridView36.GetCellDisplayRectangle(13, -1, True).Width + DataGridView36.GetCellDisplayRectangle(14, -1, True).Width - 2
        r7.Height = altocolumnaencavbezado
        r7.X += 1
        r7.Y += 0
        e.Graphics.FillRectangle(Brushes.White, r7)
        e.Graphics.DrawString("EXISTENCIA FINAL", DataGridView36.ColumnHeadersDefaultCellStyle.Font, Brushes.Black, r7, stringFormat)
        ' A new StringFormat is created on every paint, so it is disposed here at the end of each
        ' one.
        stringFormat.Dispose()
    End Sub


    ''' <summary>
    ''' e.KeyData includes modifier keys, so Shift+Enter or Ctrl+Enter does not equal Keys.Enter and
    ''' does not reload.
    ''' </summary>
    Private Sub TextBox28_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox28.KeyDown
        Dim teclaEscondida As System.Windows.Forms.Keys = e.KeyData
        If teclaEscondida = Keys.Enter Then

            If TextBox28.Text.Trim = "" Then
                MostrarKardexProducto()
            Else
                MostrarKardexProducto()

            End If


        End If
    End Sub


    ''' <summary>
    ''' Clearing the box reloads the listing with an empty filter immediately. Any other edit waits
    ''' for Enter.
    ''' </summary>
    Private Sub TextBox28_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox28.TextChanged
        If TextBox28.Text.Trim = "" Then
            MostrarKardexProducto()

        End If
    End Sub

    Private Sub Label286_Click(sender As System.Object, e As System.EventArgs) Handles Label286.Click
        Invetarion_Opcion_7()
    End Sub



    Private Sub Panel80_Click(sender As System.Object, e As System.EventArgs) Handles Panel80.Click
        Invetarion_Opcion_7()
    End Sub

    Private Sub Panel80_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel80.Paint

    End Sub

    ''' <summary>
    ''' Either date change reloads the kardex whatever TextBox28 holds.
    ''' </summary>
    Private Sub DateTimePicker17_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker17.ValueChanged
        MostrarKardexProducto()
    End Sub

    Private Sub DateTimePicker16_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker16.ValueChanged
        MostrarKardexProducto()
    End Sub

    Private Sub TabPage41_Click(sender As System.Object, e As System.EventArgs) Handles TabPage41.Click

    End Sub

    Private Sub PictureBox29_Click_1(sender As System.Object, e As System.EventArgs) Handles PictureBox29.Click
        ReporteKardex.ShowDialog()
    End Sub

    ''' <summary>
    ''' ListadoClienteVenta is also opened with 0 from Button63, so this shared value must be set
    ''' before every ShowDialog; how the dialog uses it is decided inside that form.
    ''' </summary>
    Private Sub PictureBox63_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox63.Click
        opcionlistadoCliente = 1
        ListadoClienteVenta.ShowDialog()
    End Sub
    ''' <summary>
    ''' Enter on an empty box clears the grid and resets both labels instead of querying. Otherwise
    ''' the history is loaded.
    ''' </summary>
    Private Sub TextBox29_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox29.KeyDown
        Dim teclaEscondida As System.Windows.Forms.Keys = e.KeyData
        If teclaEscondida = Keys.Enter Then

            If TextBox29.Text.Trim = "" Then
                DataGridView15.DataSource = Nothing
                Label291.Text = "-"
                Label290.Text = "0.00"
            Else
                Historial_Cliente_Productos()
            End If


        End If
    End Sub
    ''' <summary>
    ''' Loads option 20 over the range DateTimePicker19 to DateTimePicker18 for the trimmed
    ''' TextBox29 text. It then hides columns 0–1, sets pixel widths, shows column 1 of the first
    ''' row in Label291, and shows the sum of column 11 over all rows in Label290.
    ''' </summary>
    Public Sub Historial_Cliente_Productos()
        objentidade.OpcionListado = 20
        objentidade.Fecha1 = DateTimePicker19.Value
        objentidade.Fecha2 = DateTimePicker18.Value
        objentidade.dato1 = TextBox29.Text.Trim
        DataGridView15.DataSource = objnegocio.VEN_LISTADO_FECHAS(objentidade)
        ' Columns are addressed by position, so the returned table must have at least 12 columns
        ' in this order for the width and alignment settings to apply.
        DataGridView15.Columns(0).Visible = False
        DataGridView15.Columns(1).Visible = False
        DataGridView15.Columns(2).Width = 160
        DataGridView15.Columns(3).Width = 80
        DataGridView15.Columns(4).Width = 90
        DataGridView15.Columns(5).Width = 170
        DataGridView15.Columns(6).Width = 110
        DataGridView15.Columns(7).Width = 300
        DataGridView15.Columns(8).Width = 50
        DataGridView15.Columns(9).Width = 70
        DataGridView15.Columns(10).Width = 110
        DataGridView15.Columns(11).Width = 110
        ' total starts at 0. For example, rows holding 150.5 and 49.5 in column 11 give 200, shown
        ' as "200.00"; 1234567.891 would show as "1,234,567.89", with separators taken from the
        ' current culture.
        Dim total As Double
        If DataGridView15.RowCount > 0 Then
            Label291.Text = DataGridView15.Rows(0).Cells(1).Value
            For i As Integer = 0 To DataGridView15.RowCount - 1
                total = total + DataGridView15.Rows(i).Cells(11).Value
            Next

            Label290.Text = total.ToString("##,##0.00")

        Else
            Label291.Text = "-"
            Label290.Text = "0.00"

        End If
        ' Columns 8–9 are centred and columns 10–11 right-aligned, for both cells and headers, so
        ' the amounts line up.
        DataGridView15.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView15.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView15.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView15.Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView15.Columns(8).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView15.Columns(9).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView15.Columns(10).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView15.Columns(11).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub
    ''' <summary>
    ''' Clearing the text empties the results without querying, matching the empty-Enter case above.
    ''' </summary>
    Private Sub TextBox29_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox29.TextChanged
        If TextBox29.Text.Trim = "" Then
            DataGridView15.DataSource = Nothing
            Label291.Text = "-"
            Label290.Text = "0.00"
        End If
    End Sub

    Private Sub PictureBox64_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox64.Click
        ReporteHistorialCliente.ShowDialog()
    End Sub

    ''' <summary>
    ''' A date change queries again only when a client filter is present; otherwise the grid and
    ''' labels are reset.
    ''' </summary>
    Private Sub DateTimePicker19_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker19.ValueChanged
        If TextBox29.Text.Trim = "" Then
            DataGridView15.DataSource = Nothing
            Label291.Text = "-"
            Label290.Text = "0.00"
        Else
            Historial_Cliente_Productos()
        End If
    End Sub

    Private Sub DateTimePicker18_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker18.ValueChanged
        If TextBox29.Text.Trim = "" Then
            DataGridView15.DataSource = Nothing
            Label291.Text = "-"
            Label290.Text = "0.00"
        Else
            Historial_Cliente_Productos()
        End If
    End Sub
    ''' <summary>
    ''' Either ranking date reruns Cliente_Ranking_Ventas immediately.
    ''' </summary>
    Private Sub DateTimePicker8_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker8.ValueChanged
        Cliente_Ranking_Ventas()
    End Sub

    Private Sub DateTimePicker7_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker7.ValueChanged
        Cliente_Ranking_Ventas()
    End Sub

    Private Sub PictureBox30_Click_1(sender As System.Object, e As System.EventArgs) Handles PictureBox30.Click
        ReporteRankingClientes.ShowDialog()

    End Sub

    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        AumentarPrecios.ShowDialog()
    End Sub

    ''' <summary>
    ''' Producto_Periodo reruns on every keystroke in TextBox9, as well as on either date change
    ''' below.
    ''' </summary>
    Private Sub TextBox9_TextChanged_1(sender As Object, e As System.EventArgs) Handles TextBox9.TextChanged
        Producto_Periodo()
    End Sub

    Private Sub DateTimePicker20_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker20.ValueChanged
        Producto_Periodo()
    End Sub

    Private Sub DateTimePicker15_ValueChanged_1(sender As Object, e As System.EventArgs) Handles DateTimePicker15.ValueChanged
        Producto_Periodo()
    End Sub

    Private Sub PictureBox65_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox65.Click
        FiltrarBsuquedaProdVU.ShowDialog()

    End Sub

    ''' <summary>
    ''' Setting Text raises TextBox9_TextChanged, which already calls Producto_Periodo when the text
    ''' actually changes. The explicit call also covers a box that was already empty.
    ''' </summary>
    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click
        TextBox9.Text = ""
        Producto_Periodo()

    End Sub

    Private Sub PictureBox66_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox66.Click
        ReporteUtilidadProductos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Either date change reruns Utilidad_Periodo over the new range.
    ''' </summary>
    Private Sub DateTimePicker10_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker10.ValueChanged
        Utilidad_Periodo()
    End Sub

    Private Sub DateTimePicker9_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker9.ValueChanged
        Utilidad_Periodo()
    End Sub

    ''' <summary>
    ''' Process.Start with a web address opens it in the default browser.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        System.Diagnostics.Process.Start("https://www.soporte-pos.example/")
    End Sub

    Private Sub cbcolor_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbcolor.SelectedIndexChanged



    End Sub
    ''' <summary>
    ''' Applies one base color to Panel3, Panel38, SplitContainer1, the txtsaldoDataGrid header,
    ''' TxtCodigoBarra and two flow panels, and a lighter accent to Panel37. Every Button that is a
    ''' direct child of either split panel gets the base back color and the accent as its flat
    ''' border color. Buttons nested deeper inside other containers are not reached by these loops.
    ''' </summary>
    Public Sub TEMA1()
        Panel3.BackColor = Color.FromArgb(179, 95, 25)
        Panel38.BackColor = Color.FromArgb(179, 95, 25)
        SplitContainer1.BackColor = Color.FromArgb(179, 95, 25)
        txtsaldoDataGrid.ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(179, 95, 25)
        Panel37.BackColor = Color.FromArgb(243, 129, 32)
        TxtCodigoBarra.BackColor = Color.FromArgb(179, 95, 25)
        FlowLayoutPanel7.BackColor = Color.FromArgb(179, 95, 25)
        FlowLayoutPanel9.BackColor = Color.FromArgb(179, 95, 25)

        For Each c As Control In SplitContainer1.Panel2.Controls
            If TypeOf c Is Button Then
                c.BackColor = Color.FromArgb(179, 95, 25)
                ' c is already known to be a Button, so the implicit conversion succeeds and
                ' exposes FlatAppearance, which Control lacks.
                Dim b As Button = c
                b.FlatAppearance.BorderColor = Color.FromArgb(243, 129, 32)


            End If

        Next
        For Each c As Control In SplitContainer1.Panel1.Controls
            If TypeOf c Is Button Then
                c.BackColor = Color.FromArgb(179, 95, 25)
                Dim b As Button = c
                b.FlatAppearance.BorderColor = Color.FromArgb(243, 129, 32)


            End If

        Next
    End Sub
    ''' <summary>
    ''' Recolors the same controls as TEMA1 with a different base and accent pair, so a control
    ''' added to one theme must also be added to the other to keep them consistent.
    ''' </summary>
    Public Sub TEMA2()
        Panel3.BackColor = Color.FromArgb(44, 93, 121)
        Panel38.BackColor = Color.FromArgb(44, 93, 121)
        SplitContainer1.BackColor = Color.FromArgb(44, 93, 121)
        txtsaldoDataGrid.ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(44, 93, 121)
        Panel37.BackColor = Color.FromArgb(124, 155, 172)
        TxtCodigoBarra.BackColor = Color.FromArgb(44, 93, 121)
        FlowLayoutPanel7.BackColor = Color.FromArgb(44, 93, 121)
        FlowLayoutPanel9.BackColor = Color.FromArgb(44, 93, 121)


        For Each c As Control In SplitContainer1.Panel2.Controls
            If TypeOf c Is Button Then
                c.BackColor = Color.FromArgb(44, 93, 121)
                Dim b As Button = c
                b.FlatAppearance.BorderColor = Color.FromArgb(124, 155, 172)


            End If

        Next
        For Each c As Control In SplitContainer1.Panel1.Controls
            If TypeOf c Is Button Then
                c.BackColor = Color.FromArgb(44, 93, 121)
                Dim b As Button = c
                b.FlatAppearance.BorderColor = Color.FromArgb(124, 155, 172)


            End If

        Next


    End Sub
    Private Sub SplitContainer1_SplitterMoved(sender As System.Object, e As System.Windows.Forms.SplitterEventArgs) Handles SplitContainer1.SplitterMoved

    End Sub

    ''' <summary>
    ''' Each adapter gets connection string mm before its Fill, and each is filled for the selected
    ''' ComboBox1 text. Dashboard_General receives it through CDec, so a non-numeric selection
    ''' throws InvalidCastException there, after Dashboard_TopProducto has already been refilled.
    ''' The report is refreshed only after all three fills.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


        Dashboard_TopProductoTableAdapter.Connection.ConnectionString = mm
        Me.Dashboard_TopProductoTableAdapter.Fill(Me.BD_GalronexDataSet.Dashboard_TopProducto, ComboBox1.Text)

        Dashboard_GeneralTableAdapter.Connection.ConnectionString = mm
        Me.Dashboard_GeneralTableAdapter.Fill(Me.BD_GalronexDataSet.Dashboard_General, CDec(ComboBox1.Text))
        Dashboard_Mes_UtilidadTableAdapter.Connection.ConnectionString = mm
        Me.Dashboard_Mes_UtilidadTableAdapter.Fill(Me.BD_GalronexDataSet.Dashboard_Mes_Utilidad, ComboBox1.Text)
        ReportViewer2.RefreshReport()


    End Sub

    Private Sub Button38_Click_1(sender As System.Object, e As System.EventArgs) Handles Button38.Click
        Pedido.ShowDialog()
    End Sub

    Private Sub Panel63_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel63.Paint

    End Sub


    Private Sub Panel2_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub PictureBox68_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox68.Click
        ReporteProductosCodBarra.ShowDialog()
    End Sub

    ''' <summary>
    ''' Copies the five current note texts into NotasConfig before showing it, so the dialog opens
    ''' with the values now on screen.
    ''' </summary>
    Private Sub Button42_Click(sender As System.Object, e As System.EventArgs) Handles Button42.Click
        NotasConfig.txtnota1.Text = CNota1.Text
        NotasConfig.txtnota2.Text = CNota2.Text
        NotasConfig.txtnota3.Text = CNota3.Text
        NotasConfig.txtnota4.Text = CNota4.Text
        NotasConfig.txtnota5.Text = CNota5.Text
        NotasConfig.ShowDialog()
    End Sub

    Private Sub PictureBox69_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged

    End Sub



    ''' <summary>
    ''' NumericUpDown2 is usable only while CheckBox40 is checked.
    ''' </summary>
    Private Sub CheckBox40_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox40.CheckedChanged
        If CheckBox40.Checked = True Then
            NumericUpDown2.Enabled = True
        Else
            NumericUpDown2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs the barcode search only when Label89 holds non-blank text. OpcionListadoProductoVenta
    ''' is reset to 0 before the call.
    ''' </summary>
    Private Sub Button61_Click(sender As System.Object, e As System.EventArgs) Handles Button61.Click

        If Label89.Text.Trim = "" Then
        Else
            OpcionListadoProductoVenta = 0
            Buscar_Producto_Barra_VENTA()

        End If
    End Sub

    Private Sub Button62_Click(sender As System.Object, e As System.EventArgs) Handles Button62.Click
        ListadoVendedorVenta.ShowDialog()
    End Sub

    Private Sub Button63_Click(sender As System.Object, e As System.EventArgs) Handles Button63.Click
        opcionlistadoCliente = 0
        ListadoClienteVenta.ShowDialog()
    End Sub

    ''' <summary>
    ''' opcionagregarmodificar is set to 2 before MtnCliente opens, so that form reads this value
    ''' rather than one left by an earlier caller.
    ''' </summary>
    Private Sub Button64_Click(sender As System.Object, e As System.EventArgs) Handles Button64.Click
        opcionagregarmodificar = 2
        MtnCliente.ShowDialog()
    End Sub

    Private Sub Button65_Click(sender As System.Object, e As System.EventArgs) Handles Button65.Click
        Promocion.ShowDialog()

    End Sub

    Private Sub TabPage37_Enter(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub TabPage36_Click(sender As System.Object, e As System.EventArgs)

    End Sub


    Private Sub Panel53_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel53.Paint

    End Sub



    Private Sub Panel56_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel56.Paint

    End Sub

    Private Sub Button66_Click(sender As System.Object, e As System.EventArgs) Handles Button66.Click
        MtnRecordatorio.ShowDialog()
    End Sub
End Class
