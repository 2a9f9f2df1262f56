Partial Class Principal2
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource37 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource38 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource39 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox31.TabIndex = 296
        PictureBox31.TabStop = False
        TabPage9.Controls.Add(PictureBox66)
        TabPage9.Controls.Add(TableLayoutPanel17)
        TabPage9.Controls.Add(Label114)
        TabPage9.Controls.Add(TextBox9)
        TabPage9.Controls.Add(DateTimePicker15)
        TabPage9.Controls.Add(Label115)
        TabPage9.Controls.Add(DateTimePicker20)
        TabPage9.Controls.Add(Label116)
        TabPage9.Controls.Add(DataGridView16)
        TabPage9.Controls.Add(Label8)
        TabPage9.Controls.Add(PictureBox65)
        TabPage9.Location = New System.Drawing.Point(4, 22)
        TabPage9.Name = "TabPage9"
        TabPage9.Size = New System.Drawing.Size(1189, 545)
        TabPage9.TabIndex = 2
        TabPage9.UseVisualStyleBackColor = True
        '
        'PictureBox66
        '
        PictureBox66.AccessibleDescription = "Busqueda"
        PictureBox66.AccessibleName = "Busqueda"
        PictureBox66.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PictureBox66.Cursor = System.Windows.Forms.Cursors.Hand
        PictureBox66.Image = My.Resources.Resources.export
        PictureBox66.Location = New System.Drawing.Point(1137, 8)
        PictureBox66.Name = "PictureBox66"
        PictureBox66.Size = New System.Drawing.Size(42, 42)
        PictureBox66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox66.TabIndex = 328
        PictureBox66.TabStop = False
        PictureBox66.Tag = "Busqueda"
        ToolTip1.SetToolTip(PictureBox66, "Exportar")
        '
        'TableLayoutPanel17
        '
        TableLayoutPanel17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TableLayoutPanel17.ColumnCount = 2
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.8673!))
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.1327!))
        TableLayoutPanel17.Controls.Add(Label117, 0, 1)
        TableLayoutPanel17.Controls.Add(Label118, 1, 2)
        TableLayoutPanel17.Controls.Add(Label123, 1, 1)
        TableLayoutPanel17.Controls.Add(Label126, 1, 0)
        TableLayoutPanel17.Controls.Add(Label128, 0, 0)
        TableLayoutPanel17.Controls.Add(Label129, 0, 2)
        TableLayoutPanel17.Location = New System.Drawing.Point(918, 1)
        TableLayoutPanel17.Name = "TableLayoutPanel17"
        TableLayoutPanel17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TableLayoutPanel17.RowCount = 3
        TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        TableLayoutPanel17.Size = New System.Drawing.Size(211, 58)
        TableLayoutPanel17.TabIndex = 327
        '
        'Label117
        '
        Label117.AutoSize = True
        Label117.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Label117.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label117.Location = New System.Drawing.Point(193, 19)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(15, 16)
        Label117.TabIndex = 249
        Label117.Text = "0"
        '
        'Label118
        '
        Label118.AutoSize = True
        Label118.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Label118.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label118.Location = New System.Drawing.Point(7, 38)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(101, 17)
        Label118.TabIndex = 248
        Label118.Text = ": Utilidad Total"
        '
        'Label123
        '
        Label123.AutoSize = True
        Label123.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Label123.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label123.Location = New System.Drawing.Point(18, 19)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(90, 16)
        Label123.TabIndex = 248
        Label123.Text = ": Precios Total"
        '
        'Label126
        '
        Label126.AutoSize = True
        Label126.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Label126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label126.Location = New System.Drawing.Point(20, 0)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(88, 16)
        Label126.TabIndex = 248
        Label126.Text = ": Costos Total"
        '
        'Label128
        '
        Label128.AutoSize = True
        Label128.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Label128.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label128.Location = New System.Drawing.Point(193, 0)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(15, 16)
        Label128.TabIndex = 249
        Label128.Text = "0"
        '
        'Label129
        '
        Label129.AutoSize = True
        Label129.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Label129.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label129.Location = New System.Drawing.Point(193, 38)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(15, 17)
        Label129.TabIndex = 249
        Label129.Text = "0"
        '
        'Label114
        '
        Label114.AutoSize = True
        Label114.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label114.Location = New System.Drawing.Point(389, 18)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(76, 19)
        Label114.TabIndex = 324
        Label114.Text = "Producto :"
        '
        'TextBox9
        '
        TextBox9.BackColor = System.Drawing.Color.White
        TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        TextBox9.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox9.Location = New System.Drawing.Point(465, 14)
        TextBox9.Name = "TextBox9"
        TextBox9.Size = New System.Drawing.Size(205, 27)
        TextBox9.TabIndex = 323
        ToolTip1.SetToolTip(TextBox9, "Ingrese Busqueda")
        '
        'DateTimePicker15
        '
        DateTimePicker15.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimePicker15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimePicker15.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        DateTimePicker15.Location = New System.Drawing.Point(256, 14)
        DateTimePicker15.Name = "DateTimePicker15"
        DateTimePicker15.Size = New System.Drawing.Size(127, 27)
        DateTimePicker15.TabIndex = 322
        '
        'Label115
        '
        Label115.AutoSize = True
        Label115.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label115.Location = New System.Drawing.Point(200, 19)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(54, 19)
        Label115.TabIndex = 321
        Label115.Text = "Hasta :"
        '
        'DateTimePicker20
        '
        DateTimePicker20.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimePicker20.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimePicker20.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        DateTimePicker20.Location = New System.Drawing.Point(64, 14)
        DateTimePicker20.Name = "DateTimePicker20"
        DateTimePicker20.Size = New System.Drawing.Size(127, 27)
        DateTimePicker20.TabIndex = 320
        '
        'Label116
        '
        Label116.AutoSize = True
        Label116.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label116.Location = New System.Drawing.Point(4, 19)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(58, 19)
        Label116.TabIndex = 319
        Label116.Text = "Desde :"
        '
        'DataGridView16
        '
        DataGridView16.AllowUserToAddRows = False
        DataGridView16.AllowUserToDeleteRows = False
        DataGridView16.AllowUserToResizeColumns = False
        DataGridView16.AllowUserToResizeRows = False
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.White
        DataGridView16.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle47
        DataGridView16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        DataGridView16.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridView16.BackgroundColor = System.Drawing.Color.White
        DataGridView16.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridView16.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridView16.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle48.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView16.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle48
        DataGridView16.ColumnHeadersHeight = 30
        DataGridView16.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView16.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle49.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView16.DefaultCellStyle = DataGridViewCellStyle49
        DataGridView16.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        DataGridView16.EnableHeadersVisualStyles = False
        DataGridView16.Location = New System.Drawing.Point(1, 59)
        DataGridView16.Name = "DataGridView16"
        DataGridView16.ReadOnly = True
        DataGridViewCellStyle50.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle50.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView16.RowHeadersDefaultCellStyle = DataGridViewCellStyle50
        DataGridView16.RowHeadersVisible = False
        DataGridView16.RowHeadersWidth = 20
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle51.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        DataGridView16.RowsDefaultCellStyle = DataGridViewCellStyle51
        DataGridView16.RowTemplate.DividerHeight = 1
        DataGridView16.RowTemplate.Height = 24
        DataGridView16.RowTemplate.ReadOnly = True
        DataGridView16.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView16.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView16.Size = New System.Drawing.Size(1189, 481)
        DataGridView16.TabIndex = 308
        DataGridView16.VirtualMode = True
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Label8.Font = New System.Drawing.Font("Gadugi", 10.25!)
        Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label8.Image = My.Resources.Resources.canc
        Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Label8.Location = New System.Drawing.Point(711, 24)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(62, 17)
        Label8.TabIndex = 326
        Label8.Text = "Filtro :    "
        Label8.Visible = False
        '
        'PictureBox65
        '
        PictureBox65.AccessibleDescription = "Busqueda"
        PictureBox65.AccessibleName = "Busqueda"
        PictureBox65.Cursor = System.Windows.Forms.Cursors.Hand
        PictureBox65.Image = My.Resources.Resources.Filtr
        PictureBox65.Location = New System.Drawing.Point(678, 12)
        PictureBox65.Name = "PictureBox65"
        PictureBox65.Size = New System.Drawing.Size(30, 30)
        PictureBox65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox65.TabIndex = 325
        PictureBox65.TabStop = False
        PictureBox65.Tag = "Busqueda"
        ToolTip1.SetToolTip(PictureBox65, "Filtrar Busqueda")
        '
        'TabPage20
        '
        TabPage20.BackColor = System.Drawing.Color.Gainsboro
        TabPage20.Controls.Add(Label134)
        TabPage20.Controls.Add(ComboBox1)
        TabPage20.Controls.Add(ReportViewer2)
        TabPage20.Location = New System.Drawing.Point(4, 22)
        TabPage20.Name = "TabPage20"
        TabPage20.Size = New System.Drawing.Size(1189, 545)
        TabPage20.TabIndex = 4
        '
        'Label134
        '
        Label134.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label134.AutoSize = True
        Label134.BackColor = System.Drawing.Color.WhiteSmoke
        Label134.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label134.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label134.Location = New System.Drawing.Point(660, 4)
        Label134.Name = "Label134"
        Label134.Size = New System.Drawing.Size(43, 19)
        Label134.TabIndex = 315
        Label134.Text = "Año :"
        '
        'ComboBox1
        '
        ComboBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox1.Font = New System.Drawing.Font("Gadugi", 10.25!, System.Drawing.FontStyle.Bold)
        ComboBox1.FormattingEnabled = True
        ComboBox1.Items.AddRange(New Object() {"2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025"})
        ComboBox1.Location = New System.Drawing.Point(709, 1)
        ComboBox1.Name = "ComboBox1"
        ComboBox1.Size = New System.Drawing.Size(84, 26)
        ComboBox1.TabIndex = 314
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer2.BackColor = System.Drawing.Color.Gainsboro
        Me.ReportViewer2.BorderStyle = System.Windows.Forms.BorderStyle.None
        ReportDataSource37.Name = "DataSet1"
        ReportDataSource37.Value = Me.Dashboard_GeneralBindingSource
        ReportDataSource38.Name = "DataSet2"
        ReportDataSource38.Value = Me.Dashboard_TopProductoBindingSource
        ReportDataSource39.Name = "DataSet3"
        ReportDataSource39.Value = Me.Dashboard_Mes_UtilidadBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource37)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource38)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource39)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "CAPA_PRESENTACION.Report_Dashboard.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(32, 1)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(1125, 539)
        Me.ReportViewer2.TabIndex = 0
        '
        'TabPage25
        '
        TabPage25.Controls.Add(PictureBox36)
        TabPage25.Controls.Add(TabControl8)
        TabPage25.Controls.Add(DataGridView20)
        TabPage25.Controls.Add(DateTimePicker11)
        TabPage25.Controls.Add(Label97)
        TabPage25.Controls.Add(DateTimePicker12)
        TabPage25.Controls.Add(Label201)
        TabPage25.Controls.Add(PictureBox35)
        TabPage25.Location = New System.Drawing.Point(4, 22)
        TabPage25.Name = "TabPage25"
        TabPage25.Size = New System.Drawing.Size(1189, 545)
        TabPage25.TabIndex = 5
        TabPage25.UseVisualStyleBackColor = True
        '
        'PictureBox36
        '
        PictureBox36.Cursor = System.Windows.Forms.Cursors.Hand
        PictureBox36.Image = My.Resources.Resources.impresoran
        PictureBox36.Location = New System.Drawing.Point(490, 12)
        PictureBox36.Name = "PictureBox36"
        PictureBox36.Size = New System.Drawing.Size(30, 30)
        PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox36.TabIndex = 298
        PictureBox36.TabStop = False
        ToolTip1.SetToolTip(PictureBox36, "Imprimir Cierre Turno")
        '
        'TabControl8
        '
        TabControl8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TabControl8.Controls.Add(TabPage29)
        TabControl8.Controls.Add(TabPage32)
        TabControl8.Controls.Add(TabPage31)
        TabControl8.Controls.Add(TabPage30)
        TabControl8.Controls.Add(TabPage35)
        TabControl8.Font = New System.Drawing.Font("Gadugi", 10.5!, System.Drawing.FontStyle.Bold)
        TabControl8.Location = New System.Drawing.Point(528, 12)
        TabControl8.Name = "TabControl8"
        TabControl8.SelectedIndex = 0
        TabControl8.Size = New System.Drawing.Size(664, 533)
        TabControl8.TabIndex = 299
        '
        'TabPage29
        '
        TabPage29.Controls.Add(Panel70)
        TabPage29.Controls.Add(Label248)
        TabPage29.Location = New System.Drawing.Point(4, 27)
        TabPage29.Name = "TabPage29"
        TabPage29.Padding = New System.Windows.Forms.Padding(3)
        TabPage29.Size = New System.Drawing.Size(656, 502)
        TabPage29.TabIndex = 0
        TabPage29.Text = "  Dinero Caja   "
        TabPage29.UseVisualStyleBackColor = True
        '
        'Panel70
        '
        Panel70.Anchor = System.Windows.Forms.AnchorStyles.Top
        Panel70.Controls.Add(PictureBox44)
        Panel70.Controls.Add(PictureBox43)
        Panel70.Controls.Add(PictureBox42)
        Panel70.Controls.Add(PictureBox41)
        Panel70.Controls.Add(PictureBox40)
        Panel70.Controls.Add(Label122)
        Panel70.Controls.Add(Label124)
        Panel70.Controls.Add(lblVentasEfectivo)
        Panel70.Controls.Add(Label125)
        Panel70.Controls.Add(Label259)
        Panel70.Controls.Add(lblApertura)
        Panel70.Controls.Add(Label258)
        Panel70.Controls.Add(Label237)
        Panel70.Controls.Add(Label257)
        Panel70.Controls.Add(Label247)
        Panel70.Controls.Add(Label256)
        Panel70.Controls.Add(Label255)
        Panel70.Controls.Add(Label249)
        Panel70.Controls.Add(lblDineroCaja)
        Panel70.Controls.Add(lblDevolucion)
        Panel70.Controls.Add(lblentrada)
        Panel70.Controls.Add(lblSalida)
        Panel70.Controls.Add(lblAbono)
        Panel70.Controls.Add(Label250)
        Panel70.Controls.Add(Label254)
        Panel70.Controls.Add(Label251)
        Panel70.Controls.Add(Label253)
        Panel70.Controls.Add(Label252)
        Panel70.Controls.Add(ShapeContainer18)
        Panel70.Location = New System.Drawing.Point(63, 7)
        Panel70.Name = "Panel70"
        Panel70.Size = New System.Drawing.Size(513, 376)
        Panel70.TabIndex = 344
        '
        'PictureBox44
        '
        PictureBox44.Cursor = System.Windows.Forms.Cursors.Hand
        PictureBox44.Image = My.Resources.Resources.lista
        PictureBox44.Location = New System.Drawing.Point(448, 256)
        PictureBox44.Name = "PictureBox44"
        PictureBox44.Size = New System.Drawing.Size(22, 22)
        PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox44.TabIndex = 349
        PictureBox44.TabStop = False
        ToolTip1.SetToolTip(PictureBox44, "Detalle")
        '
        'PictureBox43
        '
        PictureBox43.Cursor = System.Windows.Forms.Cursors.Hand
        PictureBox43.Image = My.Resources.Resources.lista
        PictureBox43.Location = New System.Drawing.Point(448, 216)
        PictureBox43.Name = "PictureBox43"
        PictureBox43.Size = New System.Drawing.Size(22, 22)
        PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox43.TabIndex = 348
        PictureBox43.TabStop = False
        ToolTip1.SetToolTip(PictureBox43, "Detalle")
        '
        'PictureBox42
        '
        PictureBox42.Cursor = System.Windows.Forms.Cursors.Hand
        PictureBox42.Image = My.Resources.Resources.lista
        PictureBox42.Location = New System.Drawing.Point(448, 176)
        PictureBox42.Name = "PictureBox42"
        PictureBox42.Size = New System.Drawing.Size(22, 22)
        PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox42.TabIndex = 347
        PictureBox42.TabStop = False
        ToolTip1.SetToolTip(PictureBox42, "Detalle")
        '
        'PictureBox41
        '
        PictureBox41.Cursor = System.Windows.Forms.Cursors.Hand
        PictureBox41.Image = My.Resources.Resources.lista
        PictureBox41.Location = New System.Drawing.Point(448, 136)
        PictureBox41.Name = "PictureBox41"
        PictureBox41.Size = New System.Drawing.Size(22, 22)
        PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox41.TabIndex = 346
        PictureBox41.TabStop = False
        ToolTip1.SetToolTip(PictureBox41, "Detalle")
        '
        'PictureBox40
        '
        PictureBox40.Cursor = System.Windows.Forms.Cursors.Hand
        PictureBox40.Image = My.Resources.Resources.lista
        PictureBox40.Location = New System.Drawing.Point(448, 94)
        PictureBox40.Name = "PictureBox40"
        PictureBox40.Size = New System.Drawing.Size(22, 22)
        PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox40.TabIndex = 345
        PictureBox40.TabStop = False
        ToolTip1.SetToolTip(PictureBox40, "Detalle")
        '
        'Label122
        '
        Label122.Font = New System.Drawing.Font("Gadugi", 13.75!, System.Drawing.FontStyle.Bold)
        Label122.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label122.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label122.Location = New System.Drawing.Point(1, 11)
        Label122.Margin = New System.Windows.Forms.Padding(1, 0, 3, 0)
        Label122.Name = "Label122"
        Label122.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Label122.Size = New System.Drawing.Size(509, 23)
        Label122.TabIndex = 320
        Label122.Text = "USUARIO"
        Label122.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label124
        '
        Label124.AutoSize = True
        Label124.Font = New System.Drawing.Font("Gadugi", 12.25!)
        Label124.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label124.Location = New System.Drawing.Point(39, 58)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(147, 20)
        Label124.TabIndex = 322
        Label124.Text = "Apertura de Caja :"
        '
        'lblVentasEfectivo
        '
        lblVentasEfectivo.BackColor = System.Drawing.Color.White
        lblVentasEfectivo.Font = New System.Drawing.Font("Gadugi", 20.25!)
        lblVentasEfectivo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        lblVentasEfectivo.Location = New System.Drawing.Point(226, 90)
        lblVentasEfectivo.Name = "lblVentasEfectivo"
        lblVentasEfectivo.Size = New System.Drawing.Size(218, 28)
        lblVentasEfectivo.TabIndex = 329
        lblVentasEfectivo.Text = "0.00"
        lblVentasEfectivo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label125
        '
        Label125.AutoSize = True
        Label125.BackColor = System.Drawing.Color.White
        Label125.Font = New System.Drawing.Font("Gadugi", 21.25!, System.Drawing.FontStyle.Bold)
        Label125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        Label125.Location = New System.Drawing.Point(205, 304)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(35, 35)
        Label125.TabIndex = 343
        Label125.Text = "A"
        Label125.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label259
        '
        Label259.AutoSize = True
        Label259.BackColor = System.Drawing.Color.White
        Label259.Font = New System.Drawing.Font("Gadugi", 20.25!)
        Label259.ForeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        Label259.Location = New System.Drawing.Point(205, 50)
        Label259.Name = "Label259"
        Label259.Size = New System.Drawing.Size(31, 31)
        Label259.TabIndex = 337
        Label259.Text = "A"
        Label259.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblApertura
        '
        lblApertura.BackColor = System.Drawing.Color.White
        lblApertura.Font = New System.Drawing.Font("Gadugi", 20.25!)
        lblApertura.ForeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        lblApertura.Location = New System.Drawing.Point(226, 49)
        lblApertura.Name = "lblApertura"
        lblApertura.Size = New System.Drawing.Size(218, 28)
        lblApertura.TabIndex = 323
        lblApertura.Text = "0.00"
        lblApertura.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label258
        '
        Label258.Font = New System.Drawing.Font("Gadugi", 8.25!)
        Label258.ForeColor = System.Drawing.Color.Gray
        Label258.Location = New System.Drawing.Point(39, 343)
        Label258.Name = "Label258"
        Label258.Size = New System.Drawing.Size(410, 27)
        Label258.TabIndex = 336
        Label258.Text = "Monto Letras"
        Label258.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label237
        '
        Label237.AutoSize = True
        Label237.BackColor = System.Drawing.Color.White
        Label237.Font = New System.Drawing.Font("Gadugi", 20.25!)
        Label237.ForeColor = System.Drawing.Color.Red
        Label237.Location = New System.Drawing.Point(205, 253)
        Label237.Name = "Label237"
        Label237.Size = New System.Drawing.Size(31, 31)
        Label237.TabIndex = 342
        Label237.Text = "A"
        Label237.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label257
        '
        Label257.AutoSize = True
        Label257.Font = New System.Drawing.Font("Gadugi", 12.25!)
        Label257.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label257.Location = New System.Drawing.Point(39, 99)
        Label257.Name = "Label257"
        Label257.Size = New System.Drawing.Size(158, 20)
        Label257.TabIndex = 328
        Label257.Text = "Ventas en Efectivo :"
        '
        'Label247
        '
        Label247.AutoSize = True
        Label247.Font = New System.Drawing.Font("Gadugi", 12.25!)
        Label247.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label247.Location = New System.Drawing.Point(39, 221)
        Label247.Name = "Label247"
        Label247.Size = New System.Drawing.Size(127, 20)
        Label247.TabIndex = 324
        Label247.Text = "Salida Efectivo :"
        '
        'Label256
        '
        Label256.AutoSize = True
        Label256.Font = New System.Drawing.Font("Gadugi", 12.25!)
        Label256.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label256.Location = New System.Drawing.Point(39, 141)
        Label256.Name = "Label256"
        Label256.Size = New System.Drawing.Size(158, 20)
        Label256.TabIndex = 330
        Label256.Text = "Abono de Clientes :"
        '
        'Label255
        '
        Label255.AutoSize = True
        Label255.BackColor = System.Drawing.Color.White
        Label255.Font = New System.Drawing.Font("Gadugi", 20.25!)
        Label255.ForeColor = System.Drawing.Color.Red
        Label255.Location = New System.Drawing.Point(205, 213)
        Label255.Name = "Label255"
        Label255.Size = New System.Drawing.Size(31, 31)
        Label255.TabIndex = 338
        Label255.Text = "A"
        Label255.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label249
        '
        Label249.AutoSize = True
        Label249.BackColor = System.Drawing.Color.White
        Label249.Font = New System.Drawing.Font("Gadugi", 20.25!)
        Label249.ForeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        Label249.Location = New System.Drawing.Point(205, 133)
        Label249.Name = "Label249"
        Label249.Size = New System.Drawing.Size(31, 31)
        Label249.TabIndex = 341
        Label249.Text = "A"
        Label249.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDineroCaja
        '
        lblDineroCaja.BackColor = System.Drawing.Color.White
        lblDineroCaja.Font = New System.Drawing.Font("Gadugi", 21.25!, System.Drawing.FontStyle.Bold)
        lblDineroCaja.ForeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        lblDineroCaja.Location = New System.Drawing.Point(226, 304)
        lblDineroCaja.Name = "lblDineroCaja"
        lblDineroCaja.Size = New System.Drawing.Size(221, 37)
        lblDineroCaja.TabIndex = 335
        lblDineroCaja.Text = "0.00"
        lblDineroCaja.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDevolucion
        '
        lblDevolucion.BackColor = System.Drawing.Color.White
        lblDevolucion.Font = New System.Drawing.Font("Gadugi", 20.25!)
        lblDevolucion.ForeColor = System.Drawing.Color.Red
        lblDevolucion.Location = New System.Drawing.Point(226, 252)
        lblDevolucion.Name = "lblDevolucion"
        lblDevolucion.Size = New System.Drawing.Size(218, 28)
        lblDevolucion.TabIndex = 333
        lblDevolucion.Text = "0.00"
        lblDevolucion.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblentrada
        '
        lblentrada.BackColor = System.Drawing.Color.White
        lblentrada.Font = New System.Drawing.Font("Gadugi", 20.25!)
        lblentrada.ForeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        lblentrada.Location = New System.Drawing.Point(226, 172)
        lblentrada.Name = "lblentrada"
        lblentrada.Size = New System.Drawing.Size(218, 28)
        lblentrada.TabIndex = 327
        lblentrada.Text = "0.00"
        lblentrada.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSalida
        '
        lblSalida.BackColor = System.Drawing.Color.White
        lblSalida.Font = New System.Drawing.Font("Gadugi", 20.25!)
        lblSalida.ForeColor = System.Drawing.Color.Red
        lblSalida.Location = New System.Drawing.Point(226, 212)
        lblSalida.Name = "lblSalida"
        lblSalida.Size = New System.Drawing.Size(218, 28)
        lblSalida.TabIndex = 325
        lblSalida.Text = "0.00"
        lblSalida.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAbono
        '
        lblAbono.BackColor = System.Drawing.Color.White
        lblAbono.Font = New System.Drawing.Font("Gadugi", 20.25!)
        lblAbono.ForeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        lblAbono.Location = New System.Drawing.Point(226, 132)
        lblAbono.Name = "lblAbono"
        lblAbono.Size = New System.Drawing.Size(218, 28)
        lblAbono.TabIndex = 331
        lblAbono.Text = "0.00"
        lblAbono.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label250
        '
        Label250.AutoSize = True
        Label250.BackColor = System.Drawing.Color.White
        Label250.Font = New System.Drawing.Font("Gadugi", 20.25!)
        Label250.ForeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        Label250.Location = New System.Drawing.Point(205, 91)
        Label250.Name = "Label250"
        Label250.Size = New System.Drawing.Size(31, 31)
        Label250.TabIndex = 340
        Label250.Text = "A"
        Label250.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label254
        '
        Label254.AutoSize = True
        Label254.BackColor = System.Drawing.Color.White
        Label254.Font = New System.Drawing.Font("Gadugi", 20.25!)
        Label254.ForeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        Label254.Location = New System.Drawing.Point(205, 173)
        Label254.Name = "Label254"
        Label254.Size = New System.Drawing.Size(31, 31)
        Label254.TabIndex = 339
        Label254.Text = "A"
        Label254.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label251
        '
        Label251.AutoSize = True
        Label251.Font = New System.Drawing.Font("Gadugi", 12.25!)
        Label251.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label251.Location = New System.Drawing.Point(39, 261)
        Label251.Name = "Label251"
        Label251.Size = New System.Drawing.Size(167, 20)
        Label251.TabIndex = 332
        Label251.Text = "Devolucion Efectivo :"
        '
        'Label253
        '
        Label253.AutoSize = True
        Label253.Font = New System.Drawing.Font("Gadugi", 15.25!, System.Drawing.FontStyle.Bold)
        Label253.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label253.Location = New System.Drawing.Point(38, 309)
        Label253.Name = "Label253"
        Label253.Size = New System.Drawing.Size(167, 25)
        Label253.TabIndex = 334
        Label253.Text = "Dinero en Caja :"
        '
        'Label252
        '
        Label252.AutoSize = True
        Label252.Font = New System.Drawing.Font("Gadugi", 12.25!)
        Label252.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label252.Location = New System.Drawing.Point(39, 181)
        Label252.Name = "Label252"
        Label252.Size = New System.Drawing.Size(141, 20)
        Label252.TabIndex = 326
        Label252.Text = "Entrada Efectivo :"
        '
        'ShapeContainer18
        '
        ShapeContainer18.Location = New System.Drawing.Point(0, 0)
        ShapeContainer18.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer18.Name = "ShapeContainer18"
        ShapeContainer18.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {LineShape7})
        ShapeContainer18.Size = New System.Drawing.Size(513, 376)
        ShapeContainer18.TabIndex = 344
        ShapeContainer18.TabStop = False
        '
        'LineShape7
        '
        LineShape7.BorderColor = System.Drawing.Color.Silver
        LineShape7.Name = "LineShape7"
        LineShape7.X1 = 44
        LineShape7.X2 = 462
        LineShape7.Y1 = 294
        LineShape7.Y2 = 294
        '
        'Label248
        '
        Label248.AutoSize = True
        Label248.Font = New System.Drawing.Font("Gadugi", 12.25!)
        Label248.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label248.Location = New System.Drawing.Point(6, 93)
        Label248.Name = "Label248"
        Label248.Size = New System.Drawing.Size(76, 20)
        Label248.TabIndex = 321
        Label248.Text = "Usuario :"
        Label248.Visible = False
        '
        'TabPage32
        '
        TabPage32.Controls.Add(TableLayoutPanel21)
        TabPage32.Controls.Add(TabControl9)
        TabPage32.Location = New System.Drawing.Point(4, 27)
        TabPage32.Name = "TabPage32"
        TabPage32.Padding = New System.Windows.Forms.Padding(3)
        TabPage32.Size = New System.Drawing.Size(656, 502)
        TabPage32.TabIndex = 3
        TabPage32.Text = "  Ventas Efectivo  "
        TabPage32.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel21
        '
        TableLayoutPanel21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TableLayoutPanel21.ColumnCount = 2
        TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.083!))
        TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 56.917!))
        TableLayoutPanel21.Controls.Add(Label260, 1, 0)
        TableLayoutPanel21.Controls.Add(Label262, 0, 0)
        TableLayoutPanel21.Location = New System.Drawing.Point(364, 7)
        TableLayoutPanel21.Name = "TableLayoutPanel21"
        TableLayoutPanel21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TableLayoutPanel21.RowCount = 1
        TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        TableLayoutPanel21.Size = New System.Drawing.Size(289, 21)
        TableLayoutPanel21.TabIndex = 301
        '
        'Label260
        '
        Label260.AutoSize = True
        Label260.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Label260.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label260.Location = New System.Drawing.Point(26, 0)
        Label260.Name = "Label260"
        Label260.Size = New System.Drawing.Size(136, 16)
        Label260.TabIndex = 248
        Label260.Text = ": Total Monto Efectivo"
        '
        'Label262
        '
        Label262.AutoSize = True
        Label262.Font = New System.Drawing.Font("Gadugi", 11.5!, System.Drawing.FontStyle.Bold)
        Label262.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label262.Location = New System.Drawing.Point(246, 0)
        Label262.Name = "Label262"
        Label262.Size = New System.Drawing.Size(40, 19)
        Label262.TabIndex = 249
        Label262.Text = "0.00"
        '
        'TabControl9
        '
        TabControl9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TabControl9.Controls.Add(TabPage33)
        TabControl9.Controls.Add(TabPage34)
        TabControl9.Font = New System.Drawing.Font("Gadugi", 10.0!, System.Drawing.FontStyle.Bold)
        TabControl9.Location = New System.Drawing.Point(-2, 6)
        TabControl9.Name = "TabControl9"
        TabControl9.SelectedIndex = 0
        TabControl9.Size = New System.Drawing.Size(661, 500)
        TabControl9.TabIndex = 0
        '
        'TabPage33
        '
        TabPage33.Controls.Add(DataGridView30)
        TabPage33.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        TabPage33.Location = New System.Drawing.Point(4, 26)
        TabPage33.Name = "TabPage33"
        TabPage33.Padding = New System.Windows.Forms.Padding(3)
        TabPage33.Size = New System.Drawing.Size(653, 470)
        TabPage33.TabIndex = 0
        TabPage33.Text = "  Ventas  "
        TabPage33.UseVisualStyleBackColor = True
        '
        'DataGridView30
        '
        DataGridView30.AllowUserToAddRows = False
        DataGridView30.AllowUserToDeleteRows = False
        DataGridView30.AllowUserToResizeColumns = False
        DataGridView30.AllowUserToResizeRows = False
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.White
        DataGridView30.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle52
        DataGridView30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        DataGridView30.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridView30.BackgroundColor = System.Drawing.Color.White
        DataGridView30.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridView30.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridView30.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle53.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        DataGridViewCellStyle53.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle53.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView30.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle53
        DataGridView30.ColumnHeadersHeight = 30
        DataGridView30.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView30.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridView30.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        DataGridView30.EnableHeadersVisualStyles = False
        DataGridView30.Location = New System.Drawing.Point(0, 7)
        DataGridView30.Name = "DataGridView30"
        DataGridView30.ReadOnly = True
        DataGridViewCellStyle54.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle54.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView30.RowHeadersDefaultCellStyle = DataGridViewCellStyle54
        DataGridView30.RowHeadersVisible = False
        DataGridView30.RowHeadersWidth = 20
        DataGridViewCellStyle55.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle55.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle55.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        DataGridView30.RowsDefaultCellStyle = DataGridViewCellStyle55
        DataGridView30.RowTemplate.DividerHeight = 1
        DataGridView30.RowTemplate.Height = 25
        DataGridView30.RowTemplate.ReadOnly = True
        DataGridView30.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView30.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView30.Size = New System.Drawing.Size(654, 460)
        DataGridView30.TabIndex = 300
        DataGridView30.VirtualMode = True
        '
        'TabPage34
        '
        TabPage34.Controls.Add(DataGridView31)
        TabPage34.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        TabPage34.Location = New System.Drawing.Point(4, 26)
        TabPage34.Name = "TabPage34"
        TabPage34.Padding = New System.Windows.Forms.Padding(3)
        TabPage34.Size = New System.Drawing.Size(653, 470)
        TabPage34.TabIndex = 1
        TabPage34.Text = "  Productos  "
        TabPage34.UseVisualStyleBackColor = True
        '
        'DataGridView31
        '
        DataGridView31.AllowUserToAddRows = False
        DataGridView31.AllowUserToDeleteRows = False
        DataGridView31.AllowUserToResizeColumns = False
        DataGridView31.AllowUserToResizeRows = False
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.White
        DataGridView31.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle56
        DataGridView31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        DataGridView31.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridView31.BackgroundColor = System.Drawing.Color.White
        DataGridView31.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridView31.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridView31.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle57.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView31.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle57
        DataGridView31.ColumnHeadersHeight = 30
        DataGridView31.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView31.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridView31.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        DataGridView31.EnableHeadersVisualStyles = False
        DataGridView31.Location = New System.Drawing.Point(0, 7)
        DataGridView31.Name = "DataGridView31"
        DataGridView31.ReadOnly = True
        DataGridViewCellStyle58.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle58.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView31.RowHeadersDefaultCellStyle = DataGridViewCellStyle58
        DataGridView31.RowHeadersVisible = False
        DataGridView31.RowHeadersWidth = 20
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle59.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        DataGridView31.RowsDefaultCellStyle = DataGridViewCellStyle59
        DataGridView31.RowTemplate.DividerHeight = 1
        DataGridView31.RowTemplate.Height = 25
        DataGridView31.RowTemplate.ReadOnly = True
        DataGridView31.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView31.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView31.Size = New System.Drawing.Size(654, 460)
        DataGridView31.TabIndex = 301
        DataGridView31.VirtualMode = True
        '
        'TabPage31
        '
        TabPage31.Controls.Add(TableLayoutPanel20)
        TabPage31.Controls.Add(DataGridView29)
        TabPage31.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        TabPage31.Location = New System.Drawing.Point(4, 27)
        TabPage31.Name = "TabPage31"
        TabPage31.Padding = New System.Windows.Forms.Padding(3)
        TabPage31.Size = New System.Drawing.Size(656, 502)
        TabPage31.TabIndex = 2
        TabPage31.Text = "  Abono Clientes  "
        TabPage31.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel20
        '
        TableLayoutPanel20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TableLayoutPanel20.ColumnCount = 2
        TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.083!))
        TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 56.917!))
        TableLayoutPanel20.Controls.Add(Label266, 1, 0)
        TableLayoutPanel20.Controls.Add(Label267, 0, 0)
        TableLayoutPanel20.Location = New System.Drawing.Point(364, 9)
        TableLayoutPanel20.Name = "TableLayoutPanel20"
        TableLayoutPanel20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TableLayoutPanel20.RowCount = 1
        TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        TableLayoutPanel20.Size = New System.Drawing.Size(289, 21)
        TableLayoutPanel20.TabIndex = 300
        '
        'Label266
        '
        Label266.AutoSize = True
        Label266.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Label266.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label266.Location = New System.Drawing.Point(32, 0)
        Label266.Name = "Label266"
        Label266.Size = New System.Drawing.Size(130, 16)
        Label266.TabIndex = 248
        Label266.Text = ": Total Monto Abono"
        '
        'Label267
        '
        Label267.AutoSize = True
        Label267.Font = New System.Drawing.Font("Gadugi", 11.5!, System.Drawing.FontStyle.Bold)
        Label267.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label267.Location = New System.Drawing.Point(246, 0)
        Label267.Name = "Label267"
        Label267.Size = New System.Drawing.Size(40, 19)
        Label267.TabIndex = 249
        Label267.Text = "0.00"
        '
        'DataGridView29
        '
        DataGridView29.AllowUserToAddRows = False
        DataGridView29.AllowUserToDeleteRows = False
        DataGridView29.AllowUserToResizeColumns = False
        DataGridView29.AllowUserToResizeRows = False
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.White
        DataGridView29.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle60
        DataGridView29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        DataGridView29.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridView29.BackgroundColor = System.Drawing.Color.White
        DataGridView29.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridView29.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridView29.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle61.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle61.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle61.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle61.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView29.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle61
        DataGridView29.ColumnHeadersHeight = 30
        DataGridView29.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView29.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridView29.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        DataGridView29.EnableHeadersVisualStyles = False
        DataGridView29.Location = New System.Drawing.Point(2, 39)
        DataGridView29.Name = "DataGridView29"
        DataGridView29.ReadOnly = True
        DataGridViewCellStyle62.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle62.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle62.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView29.RowHeadersDefaultCellStyle = DataGridViewCellStyle62
        DataGridView29.RowHeadersVisible = False
        DataGridView29.RowHeadersWidth = 20
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle63.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle63.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        DataGridView29.RowsDefaultCellStyle = DataGridViewCellStyle63
        DataGridView29.RowTemplate.DividerHeight = 1
        DataGridView29.RowTemplate.Height = 25
        DataGridView29.RowTemplate.ReadOnly = True
        DataGridView29.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView29.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView29.Size = New System.Drawing.Size(654, 460)
        DataGridView29.TabIndex = 299
        DataGridView29.VirtualMode = True
        '
        'TabPage30
        '
        TabPage30.Controls.Add(TableLayoutPanel19)
        TabPage30.Controls.Add(DataGridView13)
        TabPage30.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        TabPage30.Location = New System.Drawing.Point(4, 27)
        TabPage30.Name = "TabPage30"
        TabPage30.Padding = New System.Windows.Forms.Padding(3)
        TabPage30.Size = New System.Drawing.Size(656, 502)
        TabPage30.TabIndex = 1
        TabPage30.Text = "  Entrada / Salida  "
        TabPage30.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel19
        '
        TableLayoutPanel19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TableLayoutPanel19.ColumnCount = 2
        TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.083!))
        TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 56.917!))
        TableLayoutPanel19.Controls.Add(Label261, 1, 1)
        TableLayoutPanel19.Controls.Add(Label263, 0, 1)
        TableLayoutPanel19.Controls.Add(Label264, 1, 0)
        TableLayoutPanel19.Controls.Add(Label265, 0, 0)
        TableLayoutPanel19.Location = New System.Drawing.Point(364, 1)
        TableLayoutPanel19.Name = "TableLayoutPanel19"
        TableLayoutPanel19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TableLayoutPanel19.RowCount = 2
        TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel19.Size = New System.Drawing.Size(289, 38)
        TableLayoutPanel19.TabIndex = 299
        '
        'Label261
        '
        Label261.AutoSize = True
        Label261.Font = New System.Drawing.Font("Gadugi", 9.5!)
    End Sub

End Class
