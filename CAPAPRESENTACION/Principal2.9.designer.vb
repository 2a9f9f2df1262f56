Partial Class Principal2
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Label287
        '
        Me.Label287.TabIndex = 249
        Me.Label287.Text = "Descripcion :"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label290.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label290.Location = New System.Drawing.Point(96, 23)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(33, 17)
        Me.Label290.TabIndex = 248
        Me.Label290.Text = "0.00"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label291.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label291.Location = New System.Drawing.Point(96, 0)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(13, 17)
        Me.Label291.TabIndex = 248
        Me.Label291.Text = "-"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label292.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label292.Location = New System.Drawing.Point(3, 23)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(87, 16)
        Me.Label292.TabIndex = 249
        Me.Label292.Text = "Monto Total :"
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label293.Location = New System.Drawing.Point(396, 15)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(62, 19)
        Me.Label293.TabIndex = 316
        Me.Label293.Text = "Cliente :"
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox29.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox29.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(464, 12)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(204, 27)
        Me.TextBox29.TabIndex = 315
        Me.ToolTip1.SetToolTip(Me.TextBox29, "Ingrese Busqueda")
        '
        'DateTimePicker18
        '
        Me.DateTimePicker18.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker18.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker18.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker18.Location = New System.Drawing.Point(260, 11)
        Me.DateTimePicker18.Name = "DateTimePicker18"
        Me.DateTimePicker18.Size = New System.Drawing.Size(127, 27)
        Me.DateTimePicker18.TabIndex = 314
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label294.Location = New System.Drawing.Point(204, 15)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(54, 19)
        Me.Label294.TabIndex = 313
        Me.Label294.Text = "Hasta :"
        '
        'DateTimePicker19
        '
        Me.DateTimePicker19.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker19.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker19.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker19.Location = New System.Drawing.Point(63, 11)
        Me.DateTimePicker19.Name = "DateTimePicker19"
        Me.DateTimePicker19.Size = New System.Drawing.Size(127, 27)
        Me.DateTimePicker19.TabIndex = 312
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label295.Location = New System.Drawing.Point(3, 15)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(58, 19)
        Me.Label295.TabIndex = 311
        Me.Label295.Text = "Desde :"
        '
        'DataGridView15
        '
        Me.DataGridView15.AllowUserToAddRows = False
        Me.DataGridView15.AllowUserToDeleteRows = False
        Me.DataGridView15.AllowUserToResizeColumns = False
        Me.DataGridView15.AllowUserToResizeRows = False
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.White
        Me.DataGridView15.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle57
        Me.DataGridView15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView15.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView15.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView15.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView15.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle58.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView15.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle58
        Me.DataGridView15.ColumnHeadersHeight = 30
        Me.DataGridView15.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView15.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle59.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle59.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView15.DefaultCellStyle = DataGridViewCellStyle59
        Me.DataGridView15.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView15.EnableHeadersVisualStyles = False
        Me.DataGridView15.Location = New System.Drawing.Point(1, 49)
        Me.DataGridView15.Name = "DataGridView15"
        Me.DataGridView15.ReadOnly = True
        DataGridViewCellStyle60.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle60.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView15.RowHeadersDefaultCellStyle = DataGridViewCellStyle60
        Me.DataGridView15.RowHeadersVisible = False
        Me.DataGridView15.RowHeadersWidth = 20
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle61.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        Me.DataGridView15.RowsDefaultCellStyle = DataGridViewCellStyle61
        Me.DataGridView15.RowTemplate.DividerHeight = 1
        Me.DataGridView15.RowTemplate.Height = 24
        Me.DataGridView15.RowTemplate.ReadOnly = True
        Me.DataGridView15.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView15.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView15.Size = New System.Drawing.Size(1186, 492)
        Me.DataGridView15.TabIndex = 297
        Me.DataGridView15.VirtualMode = True
        '
        'PictureBox63
        '
        Me.PictureBox63.AccessibleDescription = "Busqueda"
        Me.PictureBox63.AccessibleName = "Busqueda"
        Me.PictureBox63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox63.Image = My.Resources.Resources.Filtr
        Me.PictureBox63.Location = New System.Drawing.Point(675, 10)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox63.TabIndex = 319
        Me.PictureBox63.TabStop = False
        Me.PictureBox63.Tag = "Busqueda"
        Me.ToolTip1.SetToolTip(Me.PictureBox63, "Filtrar Busqueda")
        '
        'PictureBox64
        '
        Me.PictureBox64.AccessibleDescription = "Busqueda"
        Me.PictureBox64.AccessibleName = "Busqueda"
        Me.PictureBox64.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox64.Image = My.Resources.Resources.export
        Me.PictureBox64.Location = New System.Drawing.Point(1136, 4)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(42, 42)
        Me.PictureBox64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox64.TabIndex = 318
        Me.PictureBox64.TabStop = False
        Me.PictureBox64.Tag = "Busqueda"
        Me.ToolTip1.SetToolTip(Me.PictureBox64, "Exportar")
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.PictureBox30)
        Me.TabPage18.Controls.Add(Me.TableLayoutPanel37)
        Me.TabPage18.Controls.Add(Me.Label113)
        Me.TabPage18.Controls.Add(Me.DataGridView12)
        Me.TabPage18.Controls.Add(Me.Label112)
        Me.TabPage18.Controls.Add(Me.TextBox3)
        Me.TabPage18.Controls.Add(Me.DateTimePicker7)
        Me.TabPage18.Controls.Add(Me.Label110)
        Me.TabPage18.Controls.Add(Me.DateTimePicker8)
        Me.TabPage18.Controls.Add(Me.Label111)
        Me.TabPage18.Controls.Add(Me.DataGridView11)
        Me.TabPage18.Controls.Add(Me.ShapeContainer5)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(1189, 547)
        Me.TabPage18.TabIndex = 3
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'PictureBox30
        '
        Me.PictureBox30.AccessibleDescription = "Busqueda"
        Me.PictureBox30.AccessibleName = "Busqueda"
        Me.PictureBox30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox30.Image = My.Resources.Resources.export
        Me.PictureBox30.Location = New System.Drawing.Point(1136, 4)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(42, 42)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox30.TabIndex = 319
        Me.PictureBox30.TabStop = False
        Me.PictureBox30.Tag = "Busqueda"
        Me.ToolTip1.SetToolTip(Me.PictureBox30, "Exportar")
        '
        'TableLayoutPanel37
        '
        Me.TableLayoutPanel37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel37.ColumnCount = 5
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.23077!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.23077!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.23077!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.23077!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.07692!))
        Me.TableLayoutPanel37.Controls.Add(Me.Label121, 0, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.Label119, 3, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.Label240, 0, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.Label241, 1, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.Label246, 0, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label245, 2, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.Label243, 1, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label244, 2, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label242, 3, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label120, 4, 0)
        Me.TableLayoutPanel37.Location = New System.Drawing.Point(608, 4)
        Me.TableLayoutPanel37.Name = "TableLayoutPanel37"
        Me.TableLayoutPanel37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel37.RowCount = 2
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel37.Size = New System.Drawing.Size(520, 42)
        Me.TableLayoutPanel37.TabIndex = 310
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label121.Location = New System.Drawing.Point(485, 21)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(32, 16)
        Me.Label121.TabIndex = 252
        Me.Label121.Text = "0.00"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label119.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label119.Location = New System.Drawing.Point(84, 21)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(33, 17)
        Me.Label119.TabIndex = 249
        Me.Label119.Text = "0.00"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label240.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label240.Location = New System.Drawing.Point(385, 21)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(32, 16)
        Me.Label240.TabIndex = 249
        Me.Label240.Text = "0.00"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label241.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label241.Location = New System.Drawing.Point(285, 21)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(32, 16)
        Me.Label241.TabIndex = 249
        Me.Label241.Text = "0.00"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label246.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label246.Location = New System.Drawing.Point(463, 0)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(54, 16)
        Me.Label246.TabIndex = 250
        Me.Label246.Text = ": Puntos"
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label245.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label245.Location = New System.Drawing.Point(185, 21)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(32, 16)
        Me.Label245.TabIndex = 249
        Me.Label245.Text = "0.00"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label243.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label243.Location = New System.Drawing.Point(359, 0)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(58, 16)
        Me.Label243.TabIndex = 248
        Me.Label243.Text = ": Credito"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label244.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label244.Location = New System.Drawing.Point(262, 0)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(55, 16)
        Me.Label244.TabIndex = 248
        Me.Label244.Text = ": Tarjeta"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label242.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label242.Location = New System.Drawing.Point(157, 0)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(60, 16)
        Me.Label242.TabIndex = 249
        Me.Label242.Text = ": Efectivo"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label120.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label120.Location = New System.Drawing.Point(24, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(93, 17)
        Me.Label120.TabIndex = 251
        Me.Label120.Text = ": Monto Total"
        '
        'Label113
        '
        Me.Label113.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.Label113.Location = New System.Drawing.Point(458, 275)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(25, 19)
        Me.Label113.TabIndex = 294
        Me.Label113.Text = "->"
        '
        'DataGridView12
        '
        Me.DataGridView12.AllowUserToAddRows = False
        Me.DataGridView12.AllowUserToDeleteRows = False
        Me.DataGridView12.AllowUserToResizeColumns = False
        Me.DataGridView12.AllowUserToResizeRows = False
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.White
        Me.DataGridView12.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle62
        Me.DataGridView12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView12.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView12.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView12.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView12.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        DataGridViewCellStyle63.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle63.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle63.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView12.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle63
        Me.DataGridView12.ColumnHeadersHeight = 30
        Me.DataGridView12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView12.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle64.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle64.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle64.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle64.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle64.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle64.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView12.DefaultCellStyle = DataGridViewCellStyle64
        Me.DataGridView12.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView12.EnableHeadersVisualStyles = False
        Me.DataGridView12.Location = New System.Drawing.Point(484, 49)
        Me.DataGridView12.Name = "DataGridView12"
        Me.DataGridView12.ReadOnly = True
        DataGridViewCellStyle65.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle65.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle65.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle65.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle65.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle65.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView12.RowHeadersDefaultCellStyle = DataGridViewCellStyle65
        Me.DataGridView12.RowHeadersVisible = False
        Me.DataGridView12.RowHeadersWidth = 20
        DataGridViewCellStyle66.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle66.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle66.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        Me.DataGridView12.RowsDefaultCellStyle = DataGridViewCellStyle66
        Me.DataGridView12.RowTemplate.DividerHeight = 1
        Me.DataGridView12.RowTemplate.Height = 24
        Me.DataGridView12.RowTemplate.ReadOnly = True
        Me.DataGridView12.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView12.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView12.Size = New System.Drawing.Size(705, 492)
        Me.DataGridView12.TabIndex = 293
        Me.DataGridView12.VirtualMode = True
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label112.Location = New System.Drawing.Point(397, 15)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(109, 19)
        Me.Label112.TabIndex = 290
        Me.Label112.Text = "Buscar Cliente :"
        Me.Label112.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox3.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(514, 10)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(43, 27)
        Me.TextBox3.TabIndex = 289
        Me.ToolTip1.SetToolTip(Me.TextBox3, "Ingrese Busqueda")
        Me.TextBox3.Visible = False
        '
        'DateTimePicker7
        '
        Me.DateTimePicker7.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker7.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker7.Location = New System.Drawing.Point(260, 11)
        Me.DateTimePicker7.Name = "DateTimePicker7"
        Me.DateTimePicker7.Size = New System.Drawing.Size(127, 27)
        Me.DateTimePicker7.TabIndex = 292
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label110.Location = New System.Drawing.Point(204, 15)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(54, 19)
        Me.Label110.TabIndex = 286
        Me.Label110.Text = "Hasta :"
        '
        'DateTimePicker8
        '
        Me.DateTimePicker8.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker8.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker8.Location = New System.Drawing.Point(63, 11)
        Me.DateTimePicker8.Name = "DateTimePicker8"
        Me.DateTimePicker8.Size = New System.Drawing.Size(127, 27)
        Me.DateTimePicker8.TabIndex = 291
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label111.Location = New System.Drawing.Point(3, 15)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(58, 19)
        Me.Label111.TabIndex = 284
        Me.Label111.Text = "Desde :"
        '
        'DataGridView11
        '
        Me.DataGridView11.AllowUserToAddRows = False
        Me.DataGridView11.AllowUserToDeleteRows = False
        Me.DataGridView11.AllowUserToResizeColumns = False
        Me.DataGridView11.AllowUserToResizeRows = False
        DataGridViewCellStyle67.BackColor = System.Drawing.Color.White
        Me.DataGridView11.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle67
        Me.DataGridView11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView11.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView11.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView11.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView11.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle68.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        DataGridViewCellStyle68.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle68.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle68.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle68.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle68.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle68
        Me.DataGridView11.ColumnHeadersHeight = 30
        Me.DataGridView11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView11.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle69.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle69.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle69.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle69.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle69.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle69.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView11.DefaultCellStyle = DataGridViewCellStyle69
        Me.DataGridView11.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView11.EnableHeadersVisualStyles = False
        Me.DataGridView11.Location = New System.Drawing.Point(1, 49)
        Me.DataGridView11.Name = "DataGridView11"
        Me.DataGridView11.ReadOnly = True
        DataGridViewCellStyle70.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle70.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle70.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle70.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle70.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle70.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView11.RowHeadersDefaultCellStyle = DataGridViewCellStyle70
        Me.DataGridView11.RowHeadersVisible = False
        Me.DataGridView11.RowHeadersWidth = 20
        DataGridViewCellStyle71.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle71.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle71.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        Me.DataGridView11.RowsDefaultCellStyle = DataGridViewCellStyle71
        Me.DataGridView11.RowTemplate.DividerHeight = 1
        Me.DataGridView11.RowTemplate.Height = 24
        Me.DataGridView11.RowTemplate.ReadOnly = True
        Me.DataGridView11.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView11.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView11.Size = New System.Drawing.Size(456, 492)
        Me.DataGridView11.TabIndex = 290
        Me.DataGridView11.VirtualMode = True
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape6, Me.LineShape5})
        Me.ShapeContainer5.Size = New System.Drawing.Size(1189, 547)
        Me.ShapeContainer5.TabIndex = 291
        Me.ShapeContainer5.TabStop = False
        '
        'LineShape6
        '
        Me.LineShape6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LineShape6.BorderColor = System.Drawing.Color.Silver
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 483
        Me.LineShape6.X2 = 483
        Me.LineShape6.Y1 = 50
        Me.LineShape6.Y2 = 553
        '
        'LineShape5
        '
        Me.LineShape5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LineShape5.BorderColor = System.Drawing.Color.Silver
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 457
        Me.LineShape5.X2 = 457
        Me.LineShape5.Y1 = 50
        Me.LineShape5.Y2 = 546
        '
        'TabPage26
        '
        Me.TabPage26.Controls.Add(Me.PictureBox59)
        Me.TabPage26.Controls.Add(Me.Button60)
        Me.TabPage26.Controls.Add(Me.Label233)
        Me.TabPage26.Controls.Add(Me.TableLayoutPanel12)
        Me.TabPage26.Controls.Add(Me.Label232)
        Me.TabPage26.Controls.Add(Me.DataGridView26)
        Me.TabPage26.Controls.Add(Me.TabControl7)
        Me.TabPage26.Controls.Add(Me.Label223)
        Me.TabPage26.Controls.Add(Me.TextBox27)
        Me.TabPage26.Controls.Add(Me.ShapeContainer17)
        Me.TabPage26.Controls.Add(Me.PictureBox38)
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(1189, 547)
        Me.TabPage26.TabIndex = 4
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'PictureBox59
        '
        Me.PictureBox59.AccessibleDescription = "Busqueda"
        Me.PictureBox59.AccessibleName = "Busqueda"
        Me.PictureBox59.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox59.Image = My.Resources.Resources.export
        Me.PictureBox59.Location = New System.Drawing.Point(1136, 4)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(42, 42)
        Me.PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox59.TabIndex = 302
        Me.PictureBox59.TabStop = False
        Me.PictureBox59.Tag = "Busqueda"
        Me.ToolTip1.SetToolTip(Me.PictureBox59, "Exportar")
        '
        'Button60
        '
        Me.Button60.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button60.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button60.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button60.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.ForeColor = System.Drawing.Color.White
        Me.Button60.Image = My.Resources.Resources.impresoras
        Me.Button60.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button60.Location = New System.Drawing.Point(812, 47)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(29, 23)
        Me.Button60.TabIndex = 301
        Me.Button60.Text = " Exportar"
        Me.Button60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button60.UseVisualStyleBackColor = False
        Me.Button60.Visible = False
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label233.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label233.Location = New System.Drawing.Point(516, 16)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(59, 17)
        Me.Label233.TabIndex = 300
        Me.Label233.Text = "Cliente :"
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel12.ColumnCount = 2
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.083!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 56.917!))
        Me.TableLayoutPanel12.Controls.Add(Me.Label227, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label225, 1, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.Label230, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label229, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.Label226, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label224, 0, 1)
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(875, 3)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel12.RowCount = 3
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(253, 68)
        Me.TableLayoutPanel12.TabIndex = 295
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Gadugi", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label227.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label227.Location = New System.Drawing.Point(234, 0)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(16, 18)
        Me.Label227.TabIndex = 249
        Me.Label227.Text = "0"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Gadugi", 10.5!)
        Me.Label225.ForeColor = System.Drawing.Color.Red
        Me.Label225.Location = New System.Drawing.Point(29, 44)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(113, 17)
        Me.Label225.TabIndex = 248
        Me.Label225.Text = ": Saldo Pendiente"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Gadugi", 10.5!)
        Me.Label230.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label230.Location = New System.Drawing.Point(41, 0)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(101, 17)
        Me.Label230.TabIndex = 248
        Me.Label230.Text = ": Limite Credito"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Gadugi", 11.5!, System.Drawing.FontStyle.Bold)
        Me.Label229.ForeColor = System.Drawing.Color.Red
        Me.Label229.Location = New System.Drawing.Point(232, 44)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(18, 19)
        Me.Label229.TabIndex = 249
        Me.Label229.Text = "0"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Gadugi", 10.5!)
        Me.Label226.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label226.Location = New System.Drawing.Point(14, 22)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(128, 17)
        Me.Label226.TabIndex = 248
        Me.Label226.Text = ": Credito Disponible"
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Gadugi", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label224.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label224.Location = New System.Drawing.Point(234, 22)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(16, 18)
        Me.Label224.TabIndex = 249
        Me.Label224.Text = "0"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label232.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label232.Location = New System.Drawing.Point(371, 11)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(75, 17)
        Me.Label232.TabIndex = 298
        Me.Label232.Text = "CodCliente"
        Me.Label232.Visible = False
        '
        'DataGridView26
        '
        Me.DataGridView26.AllowUserToAddRows = False
        Me.DataGridView26.AllowUserToDeleteRows = False
        Me.DataGridView26.AllowUserToResizeColumns = False
        Me.DataGridView26.AllowUserToResizeRows = False
        DataGridViewCellStyle72.BackColor = System.Drawing.Color.White
        Me.DataGridView26.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle72
        Me.DataGridView26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView26.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView26.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView26.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView26.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle73.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        DataGridViewCellStyle73.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle73.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle73.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle73.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle73.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView26.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle73
        Me.DataGridView26.ColumnHeadersHeight = 30
        Me.DataGridView26.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView26.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle74.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle74.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle74.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle74.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle74.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle74.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView26.DefaultCellStyle = DataGridViewCellStyle74
        Me.DataGridView26.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView26.EnableHeadersVisualStyles = False
        Me.DataGridView26.Location = New System.Drawing.Point(1, 49)
        Me.DataGridView26.Name = "DataGridView26"
        Me.DataGridView26.ReadOnly = True
        DataGridViewCellStyle75.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle75.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle75.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle75.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle75.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle75.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView26.RowHeadersDefaultCellStyle = DataGridViewCellStyle75
        Me.DataGridView26.RowHeadersVisible = False
        Me.DataGridView26.RowHeadersWidth = 20
        DataGridViewCellStyle76.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle76.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle76.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        Me.DataGridView26.RowsDefaultCellStyle = DataGridViewCellStyle76
        Me.DataGridView26.RowTemplate.DividerHeight = 1
        Me.DataGridView26.RowTemplate.Height = 25
        Me.DataGridView26.RowTemplate.ReadOnly = True
        Me.DataGridView26.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView26.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView26.Size = New System.Drawing.Size(455, 492)
        Me.DataGridView26.TabIndex = 292
        Me.DataGridView26.VirtualMode = True
        '
        'TabControl7
        '
        Me.TabControl7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl7.Controls.Add(Me.TabPage27)
        Me.TabControl7.Controls.Add(Me.TabPage28)
        Me.TabControl7.Font = New System.Drawing.Font("Gadugi", 10.5!, System.Drawing.FontStyle.Bold)
        Me.TabControl7.Location = New System.Drawing.Point(465, 49)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(728, 500)
        Me.TabControl7.TabIndex = 297
        '
        'TabPage27
        '
        Me.TabPage27.Controls.Add(Me.PictureBox39)
        Me.TabPage27.Controls.Add(Me.DataGridView27)
        Me.TabPage27.Controls.Add(Me.DateTimePicker13)
        Me.TabPage27.Controls.Add(Me.Label228)
        Me.TabPage27.Controls.Add(Me.DateTimePicker14)
        Me.TabPage27.Controls.Add(Me.Label231)
        Me.TabPage27.Controls.Add(Me.PictureBox37)
        Me.TabPage27.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TabPage27.Location = New System.Drawing.Point(4, 27)
        Me.TabPage27.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Padding = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.TabPage27.Size = New System.Drawing.Size(720, 469)
        Me.TabPage27.TabIndex = 0
        Me.TabPage27.Text = " Abonos  "
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'PictureBox39
        '
        Me.PictureBox39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox39.Image = My.Resources.Resources.impresoran
        Me.PictureBox39.Location = New System.Drawing.Point(676, 6)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox39.TabIndex = 299
        Me.PictureBox39.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox39, "Imprimir Abono")
        '
        'DataGridView27
        '
        Me.DataGridView27.AllowUserToAddRows = False
        Me.DataGridView27.AllowUserToDeleteRows = False
        Me.DataGridView27.AllowUserToResizeColumns = False
        Me.DataGridView27.AllowUserToResizeRows = False
        DataGridViewCellStyle77.BackColor = System.Drawing.Color.White
        Me.DataGridView27.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle77
        Me.DataGridView27.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView27.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView27.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView27.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView27.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle78.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        DataGridViewCellStyle78.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle78.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle78.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle78.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle78.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView27.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle78
        Me.DataGridView27.ColumnHeadersHeight = 30
        Me.DataGridView27.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView27.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView27.EnableHeadersVisualStyles = False
        Me.DataGridView27.Location = New System.Drawing.Point(-2, 44)
        Me.DataGridView27.Name = "DataGridView27"
        Me.DataGridView27.ReadOnly = True
        DataGridViewCellStyle79.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle79.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle79.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle79.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle79.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle79.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView27.RowHeadersDefaultCellStyle = DataGridViewCellStyle79
        Me.DataGridView27.RowHeadersVisible = False
        Me.DataGridView27.RowHeadersWidth = 20
        DataGridViewCellStyle80.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle80.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle80.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        Me.DataGridView27.RowsDefaultCellStyle = DataGridViewCellStyle80
        Me.DataGridView27.RowTemplate.DividerHeight = 1
        Me.DataGridView27.RowTemplate.Height = 25
        Me.DataGridView27.RowTemplate.ReadOnly = True
        Me.DataGridView27.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView27.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView27.Size = New System.Drawing.Size(719, 425)
        Me.DataGridView27.TabIndex = 298
        Me.DataGridView27.VirtualMode = True
        '
        'DateTimePicker13
        '
        Me.DateTimePicker13.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker13.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker13.Location = New System.Drawing.Point(263, 8)
        Me.DateTimePicker13.Name = "DateTimePicker13"
        Me.DateTimePicker13.Size = New System.Drawing.Size(127, 27)
        Me.DateTimePicker13.TabIndex = 297
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label228.Location = New System.Drawing.Point(204, 13)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(54, 19)
        Me.Label228.TabIndex = 294
        Me.Label228.Text = "Hasta :"
        '
        'DateTimePicker14
        '
        Me.DateTimePicker14.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker14.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker14.Location = New System.Drawing.Point(66, 8)
        Me.DateTimePicker14.Name = "DateTimePicker14"
        Me.DateTimePicker14.Size = New System.Drawing.Size(127, 27)
        Me.DateTimePicker14.TabIndex = 296
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label231.Location = New System.Drawing.Point(3, 13)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(58, 19)
        Me.Label231.TabIndex = 293
        Me.Label231.Text = "Desde :"
        '
        'PictureBox37
        '
        Me.PictureBox37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox37.Image = My.Resources.Resources.Buscari
        Me.PictureBox37.Location = New System.Drawing.Point(395, 7)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabIndex = 295
        Me.PictureBox37.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox37, "Busqueda")
        '
        'TabPage28
        '
        Me.TabPage28.Controls.Add(Me.TableLayoutPanel36)
        Me.TabPage28.Controls.Add(Me.DataGridView28)
        Me.TabPage28.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TabPage28.Location = New System.Drawing.Point(4, 27)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Size = New System.Drawing.Size(720, 469)
        Me.TabPage28.TabIndex = 1
        Me.TabPage28.Text = " Estado de Cuenta "
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel36
        '
        Me.TableLayoutPanel36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel36.ColumnCount = 2
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.083!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 56.917!))
        Me.TableLayoutPanel36.Controls.Add(Me.Label234, 0, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label236, 1, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label238, 1, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.Label239, 0, 1)
        Me.TableLayoutPanel36.Location = New System.Drawing.Point(464, 3)
        Me.TableLayoutPanel36.Name = "TableLayoutPanel36"
        Me.TableLayoutPanel36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel36.RowCount = 2
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel36.Size = New System.Drawing.Size(253, 37)
        Me.TableLayoutPanel36.TabIndex = 300
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label234.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label234.Location = New System.Drawing.Point(235, 0)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(15, 16)
        Me.Label234.TabIndex = 249
        Me.Label234.Text = "0"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label236.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label236.Location = New System.Drawing.Point(45, 0)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(97, 16)
        Me.Label236.TabIndex = 248
        Me.Label236.Text = ": Monto Ventas"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label238.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label238.Location = New System.Drawing.Point(39, 18)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(103, 16)
        Me.Label238.TabIndex = 248
        Me.Label238.Text = ": Monto Abonos"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label239.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label239.Location = New System.Drawing.Point(235, 18)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(15, 16)
        Me.Label239.TabIndex = 249
        Me.Label239.Text = "0"
        '
        'DataGridView28
        '
        Me.DataGridView28.AllowUserToAddRows = False
        Me.DataGridView28.AllowUserToDeleteRows = False
        Me.DataGridView28.AllowUserToResizeColumns = False
        Me.DataGridView28.AllowUserToResizeRows = False
        DataGridViewCellStyle81.BackColor = System.Drawing.Color.White
        Me.DataGridView28.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle81
        Me.DataGridView28.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView28.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView28.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView28.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView28.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
    End Sub

End Class
