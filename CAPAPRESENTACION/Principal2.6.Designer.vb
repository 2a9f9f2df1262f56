Partial Class Principal2
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle111 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle112 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle113 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle114 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle115 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle116 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle117 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle118 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle119 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle120 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle121 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle122 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle123 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle124 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle125 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(42, 42)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 301
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Tag = "Busqueda"
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Exportar")
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label108.Font = New System.Drawing.Font("Gadugi", 10.25!)
        Me.Label108.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label108.Image = My.Resources.Resources.canc
        Me.Label108.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label108.Location = New System.Drawing.Point(425, 24)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(62, 17)
        Me.Label108.TabIndex = 300
        Me.Label108.Text = "Filtro :    "
        Me.Label108.Visible = False
        '
        'PictureBox55
        '
        Me.PictureBox55.AccessibleDescription = "Busqueda"
        Me.PictureBox55.AccessibleName = "Busqueda"
        Me.PictureBox55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox55.Image = My.Resources.Resources.Filtr
        Me.PictureBox55.Location = New System.Drawing.Point(392, 13)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox55.TabIndex = 299
        Me.PictureBox55.TabStop = False
        Me.PictureBox55.Tag = "Busqueda"
        Me.ToolTip1.SetToolTip(Me.PictureBox55, "Filtrar Busqueda")
        '
        'TableLayoutPanel34
        '
        Me.TableLayoutPanel34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel34.ColumnCount = 2
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.8673!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.1327!))
        Me.TableLayoutPanel34.Controls.Add(Me.Label198, 0, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label94, 1, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.Label96, 1, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label98, 1, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label200, 0, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label204, 0, 2)
        Me.TableLayoutPanel34.Location = New System.Drawing.Point(740, 1)
        Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
        Me.TableLayoutPanel34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel34.RowCount = 3
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel34.Size = New System.Drawing.Size(211, 58)
        Me.TableLayoutPanel34.TabIndex = 293
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label198.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label198.Location = New System.Drawing.Point(193, 19)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(15, 16)
        Me.Label198.TabIndex = 249
        Me.Label198.Text = "0"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label94.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label94.Location = New System.Drawing.Point(15, 38)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(93, 17)
        Me.Label94.TabIndex = 248
        Me.Label94.Text = ": Monto Total"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label96.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label96.Location = New System.Drawing.Point(26, 19)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(82, 16)
        Me.Label96.TabIndex = 248
        Me.Label96.Text = ": Descuentos"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label98.Location = New System.Drawing.Point(54, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(54, 16)
        Me.Label98.TabIndex = 248
        Me.Label98.Text = ": Monto"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label200.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label200.Location = New System.Drawing.Point(193, 0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(15, 16)
        Me.Label200.TabIndex = 249
        Me.Label200.Text = "0"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label204.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label204.Location = New System.Drawing.Point(193, 38)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(15, 17)
        Me.Label204.TabIndex = 249
        Me.Label204.Text = "0"
        '
        'TableLayoutPanel38
        '
        Me.TableLayoutPanel38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel38.ColumnCount = 2
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.28571!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.71429!))
        Me.TableLayoutPanel38.Controls.Add(Me.Label213, 0, 3)
        Me.TableLayoutPanel38.Controls.Add(Me.Label195, 0, 1)
        Me.TableLayoutPanel38.Controls.Add(Me.Label197, 0, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.Label199, 1, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.Label194, 1, 2)
        Me.TableLayoutPanel38.Controls.Add(Me.Label196, 1, 1)
        Me.TableLayoutPanel38.Controls.Add(Me.Label193, 0, 2)
        Me.TableLayoutPanel38.Controls.Add(Me.Label212, 1, 3)
        Me.TableLayoutPanel38.Location = New System.Drawing.Point(956, 0)
        Me.TableLayoutPanel38.Name = "TableLayoutPanel38"
        Me.TableLayoutPanel38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel38.RowCount = 4
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel38.Size = New System.Drawing.Size(175, 58)
        Me.TableLayoutPanel38.TabIndex = 292
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Gadugi", 8.5!)
        Me.Label213.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label213.Location = New System.Drawing.Point(158, 42)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(14, 16)
        Me.Label213.TabIndex = 251
        Me.Label213.Text = "0"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Gadugi", 8.5!)
        Me.Label195.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label195.Location = New System.Drawing.Point(158, 14)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(14, 14)
        Me.Label195.TabIndex = 249
        Me.Label195.Text = "0"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Gadugi", 8.5!)
        Me.Label197.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label197.Location = New System.Drawing.Point(158, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(14, 14)
        Me.Label197.TabIndex = 249
        Me.Label197.Text = "0"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Gadugi", 8.5!)
        Me.Label199.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label199.Location = New System.Drawing.Point(15, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(56, 14)
        Me.Label199.TabIndex = 249
        Me.Label199.Text = ": Efectivo"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Gadugi", 8.5!)
        Me.Label194.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label194.Location = New System.Drawing.Point(18, 28)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(53, 14)
        Me.Label194.TabIndex = 248
        Me.Label194.Text = ": Credito"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Gadugi", 8.5!)
        Me.Label196.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label196.Location = New System.Drawing.Point(21, 14)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(50, 14)
        Me.Label196.TabIndex = 248
        Me.Label196.Text = ": Tarjeta"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Gadugi", 8.5!)
        Me.Label193.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label193.Location = New System.Drawing.Point(158, 28)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(14, 14)
        Me.Label193.TabIndex = 249
        Me.Label193.Text = "0"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Gadugi", 8.5!)
        Me.Label212.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label212.Location = New System.Drawing.Point(20, 42)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(51, 16)
        Me.Label212.TabIndex = 250
        Me.Label212.Text = ": Puntos"
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Todos los Tipos", "EFECTIVO", "TARJETA", "CREDITO", "PUNTOS"})
        Me.ComboBox7.Location = New System.Drawing.Point(714, 3)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(23, 27)
        Me.ComboBox7.TabIndex = 288
        Me.ComboBox7.Visible = False
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(256, 14)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(127, 27)
        Me.DateTimePicker3.TabIndex = 281
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(200, 19)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(54, 19)
        Me.Label42.TabIndex = 280
        Me.Label42.Text = "Hasta :"
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker4.Location = New System.Drawing.Point(64, 14)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(127, 27)
        Me.DateTimePicker4.TabIndex = 279
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label91.Location = New System.Drawing.Point(4, 19)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(58, 19)
        Me.Label91.TabIndex = 278
        Me.Label91.Text = "Desde :"
        '
        'DataGridView9
        '
        Me.DataGridView9.AllowUserToAddRows = False
        Me.DataGridView9.AllowUserToDeleteRows = False
        Me.DataGridView9.AllowUserToResizeColumns = False
        Me.DataGridView9.AllowUserToResizeRows = False
        DataGridViewCellStyle106.BackColor = System.Drawing.Color.White
        Me.DataGridView9.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle106
        Me.DataGridView9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView9.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView9.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView9.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView9.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle107.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        DataGridViewCellStyle107.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle107.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle107.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle107.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle107.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView9.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle107
        Me.DataGridView9.ColumnHeadersHeight = 30
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView9.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle108.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle108.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle108.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle108.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle108.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle108.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle108.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView9.DefaultCellStyle = DataGridViewCellStyle108
        Me.DataGridView9.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView9.EnableHeadersVisualStyles = False
        Me.DataGridView9.Location = New System.Drawing.Point(1, 59)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.ReadOnly = True
        DataGridViewCellStyle109.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle109.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle109.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle109.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle109.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle109.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView9.RowHeadersDefaultCellStyle = DataGridViewCellStyle109
        Me.DataGridView9.RowHeadersVisible = False
        Me.DataGridView9.RowHeadersWidth = 20
        DataGridViewCellStyle110.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle110.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle110.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        Me.DataGridView9.RowsDefaultCellStyle = DataGridViewCellStyle110
        Me.DataGridView9.RowTemplate.DividerHeight = 1
        Me.DataGridView9.RowTemplate.Height = 24
        Me.DataGridView9.RowTemplate.ReadOnly = True
        Me.DataGridView9.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView9.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView9.Size = New System.Drawing.Size(1189, 485)
        Me.DataGridView9.TabIndex = 262
        Me.DataGridView9.VirtualMode = True
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.Label270)
        Me.TabPage16.Controls.Add(Me.PictureBox28)
        Me.TabPage16.Controls.Add(Me.Label107)
        Me.TabPage16.Controls.Add(Me.TextBox2)
        Me.TabPage16.Controls.Add(Me.TableLayoutPanel14)
        Me.TabPage16.Controls.Add(Me.TableLayoutPanel15)
        Me.TabPage16.Controls.Add(Me.DateTimePicker5)
        Me.TabPage16.Controls.Add(Me.Label105)
        Me.TabPage16.Controls.Add(Me.DateTimePicker6)
        Me.TabPage16.Controls.Add(Me.Label106)
        Me.TabPage16.Controls.Add(Me.DataGridView10)
        Me.TabPage16.Controls.Add(Me.PictureBox45)
        Me.TabPage16.Controls.Add(Me.Button39)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(1189, 545)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label270.Font = New System.Drawing.Font("Gadugi", 10.25!)
        Me.Label270.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label270.Image = My.Resources.Resources.canc
        Me.Label270.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label270.Location = New System.Drawing.Point(712, 24)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(62, 17)
        Me.Label270.TabIndex = 299
        Me.Label270.Text = "Filtro :    "
        Me.Label270.Visible = False
        '
        'PictureBox28
        '
        Me.PictureBox28.AccessibleDescription = "Busqueda"
        Me.PictureBox28.AccessibleName = "Busqueda"
        Me.PictureBox28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox28.Image = My.Resources.Resources.export
        Me.PictureBox28.Location = New System.Drawing.Point(1137, 8)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(42, 42)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox28.TabIndex = 302
        Me.PictureBox28.TabStop = False
        Me.PictureBox28.Tag = "Busqueda"
        Me.ToolTip1.SetToolTip(Me.PictureBox28, "Exportar")
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label107.Location = New System.Drawing.Point(389, 18)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(76, 19)
        Me.Label107.TabIndex = 296
        Me.Label107.Text = "Producto :"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(465, 14)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(205, 27)
        Me.TextBox2.TabIndex = 295
        Me.ToolTip1.SetToolTip(Me.TextBox2, "Ingrese Busqueda")
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel14.ColumnCount = 2
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.25532!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.74468!))
        Me.TableLayoutPanel14.Controls.Add(Me.Label99, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label100, 1, 0)
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(896, 32)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(235, 20)
        Me.TableLayoutPanel14.TabIndex = 294
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label99.Location = New System.Drawing.Point(217, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(15, 17)
        Me.Label99.TabIndex = 249
        Me.Label99.Text = "0"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label100.Location = New System.Drawing.Point(32, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(96, 17)
        Me.Label100.TabIndex = 248
        Me.Label100.Text = ": Total Precios"
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel15.ColumnCount = 2
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.68085!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.31915!))
        Me.TableLayoutPanel15.Controls.Add(Me.Label101, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label102, 1, 0)
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(896, 7)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(235, 20)
        Me.TableLayoutPanel15.TabIndex = 293
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label101.Location = New System.Drawing.Point(217, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(15, 16)
        Me.Label101.TabIndex = 249
        Me.Label101.Text = "0"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label102.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label102.Location = New System.Drawing.Point(40, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(88, 16)
        Me.Label102.TabIndex = 248
        Me.Label102.Text = ": Total Costos"
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker5.Location = New System.Drawing.Point(256, 14)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(127, 27)
        Me.DateTimePicker5.TabIndex = 290
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label105.Location = New System.Drawing.Point(200, 19)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(54, 19)
        Me.Label105.TabIndex = 289
        Me.Label105.Text = "Hasta :"
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker6.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker6.Location = New System.Drawing.Point(64, 14)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.DateTimePicker6.Size = New System.Drawing.Size(127, 27)
        Me.DateTimePicker6.TabIndex = 288
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label106.Location = New System.Drawing.Point(4, 19)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(58, 19)
        Me.Label106.TabIndex = 287
        Me.Label106.Text = "Desde :"
        '
        'DataGridView10
        '
        Me.DataGridView10.AllowUserToAddRows = False
        Me.DataGridView10.AllowUserToDeleteRows = False
        Me.DataGridView10.AllowUserToResizeColumns = False
        Me.DataGridView10.AllowUserToResizeRows = False
        DataGridViewCellStyle111.BackColor = System.Drawing.Color.White
        Me.DataGridView10.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle111
        Me.DataGridView10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView10.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView10.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView10.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView10.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle112.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        DataGridViewCellStyle112.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle112.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle112.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle112.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle112.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView10.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle112
        Me.DataGridView10.ColumnHeadersHeight = 30
        Me.DataGridView10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView10.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle113.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle113.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle113.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle113.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle113.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle113.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView10.DefaultCellStyle = DataGridViewCellStyle113
        Me.DataGridView10.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView10.EnableHeadersVisualStyles = False
        Me.DataGridView10.Location = New System.Drawing.Point(1, 59)
        Me.DataGridView10.Name = "DataGridView10"
        Me.DataGridView10.ReadOnly = True
        DataGridViewCellStyle114.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle114.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle114.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle114.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle114.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle114.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView10.RowHeadersDefaultCellStyle = DataGridViewCellStyle114
        Me.DataGridView10.RowHeadersVisible = False
        Me.DataGridView10.RowHeadersWidth = 20
        DataGridViewCellStyle115.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle115.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle115.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        Me.DataGridView10.RowsDefaultCellStyle = DataGridViewCellStyle115
        Me.DataGridView10.RowTemplate.DividerHeight = 1
        Me.DataGridView10.RowTemplate.Height = 24
        Me.DataGridView10.RowTemplate.ReadOnly = True
        Me.DataGridView10.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView10.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView10.Size = New System.Drawing.Size(1189, 481)
        Me.DataGridView10.TabIndex = 286
        Me.DataGridView10.VirtualMode = True
        '
        'PictureBox45
        '
        Me.PictureBox45.AccessibleDescription = "Busqueda"
        Me.PictureBox45.AccessibleName = "Busqueda"
        Me.PictureBox45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox45.Image = My.Resources.Resources.Filtr
        Me.PictureBox45.Location = New System.Drawing.Point(679, 12)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox45.TabIndex = 298
        Me.PictureBox45.TabStop = False
        Me.PictureBox45.Tag = "Busqueda"
        Me.ToolTip1.SetToolTip(Me.PictureBox45, "Filtrar Busqueda")
        '
        'Button39
        '
        Me.Button39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button39.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.Button39.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.White
        Me.Button39.Image = My.Resources.Resources.impresoras
        Me.Button39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button39.Location = New System.Drawing.Point(1141, 8)
        Me.Button39.Name = "Button39"
        Me.Button39.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Button39.Size = New System.Drawing.Size(38, 38)
        Me.Button39.TabIndex = 297
        Me.Button39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button39, "Exportar e Imprimir")
        Me.Button39.UseVisualStyleBackColor = False
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.TableLayoutPanel31)
        Me.TabPage19.Controls.Add(Me.TableLayoutPanel32)
        Me.TabPage19.Controls.Add(Me.TableLayoutPanel33)
        Me.TabPage19.Controls.Add(Me.TableLayoutPanel28)
        Me.TabPage19.Controls.Add(Me.TableLayoutPanel29)
        Me.TabPage19.Controls.Add(Me.TableLayoutPanel30)
        Me.TabPage19.Controls.Add(Me.Label147)
        Me.TabPage19.Controls.Add(Me.DataGridView19)
        Me.TabPage19.Controls.Add(Me.DataGridView18)
        Me.TabPage19.Controls.Add(Me.DateTimePicker9)
        Me.TabPage19.Controls.Add(Me.Label145)
        Me.TabPage19.Controls.Add(Me.DateTimePicker10)
        Me.TabPage19.Controls.Add(Me.Label146)
        Me.TabPage19.Controls.Add(Me.ShapeContainer8)
        Me.TabPage19.Controls.Add(Me.PictureBox31)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(1189, 545)
        Me.TabPage19.TabIndex = 3
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.ColumnCount = 2
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel31.Controls.Add(Me.Label154, 0, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label155, 1, 0)
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(357, 4)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel31.RowCount = 1
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(235, 20)
        Me.TableLayoutPanel31.TabIndex = 325
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label154.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label154.Location = New System.Drawing.Point(217, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(15, 16)
        Me.Label154.TabIndex = 349
        Me.Label154.Text = "0"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label155.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label155.Location = New System.Drawing.Point(56, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(82, 16)
        Me.Label155.TabIndex = 348
        Me.Label155.Text = ": Costo Total"
        '
        'TableLayoutPanel32
        '
        Me.TableLayoutPanel32.ColumnCount = 2
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel32.Controls.Add(Me.Label156, 0, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label157, 1, 0)
        Me.TableLayoutPanel32.Location = New System.Drawing.Point(357, 24)
        Me.TableLayoutPanel32.Name = "TableLayoutPanel32"
        Me.TableLayoutPanel32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel32.RowCount = 1
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel32.Size = New System.Drawing.Size(235, 20)
        Me.TableLayoutPanel32.TabIndex = 324
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label156.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label156.Location = New System.Drawing.Point(217, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(15, 16)
        Me.Label156.TabIndex = 349
        Me.Label156.Text = "0"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label157.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label157.Location = New System.Drawing.Point(57, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(81, 16)
        Me.Label157.TabIndex = 348
        Me.Label157.Text = ": Venta Total"
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.ColumnCount = 2
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel33.Controls.Add(Me.Label158, 0, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label159, 1, 0)
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(357, 44)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel33.RowCount = 1
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(235, 20)
        Me.TableLayoutPanel33.TabIndex = 323
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label158.ForeColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Label158.Location = New System.Drawing.Point(217, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(15, 17)
        Me.Label158.TabIndex = 349
        Me.Label158.Text = "0"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label159.ForeColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Label159.Location = New System.Drawing.Point(37, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(101, 17)
        Me.Label159.TabIndex = 348
        Me.Label159.Text = ": Utilidad Total"
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel28.ColumnCount = 2
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.Label148, 0, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.Label149, 1, 0)
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(951, 4)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel28.RowCount = 1
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(235, 20)
        Me.TableLayoutPanel28.TabIndex = 322
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label148.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label148.Location = New System.Drawing.Point(217, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(15, 16)
        Me.Label148.TabIndex = 349
        Me.Label148.Text = "0"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label149.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label149.Location = New System.Drawing.Point(56, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(82, 16)
        Me.Label149.TabIndex = 348
        Me.Label149.Text = ": Costo Total"
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel29.ColumnCount = 2
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel29.Controls.Add(Me.Label150, 0, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Label151, 1, 0)
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(951, 24)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel29.RowCount = 1
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(235, 20)
        Me.TableLayoutPanel29.TabIndex = 321
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label150.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label150.Location = New System.Drawing.Point(217, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(15, 16)
        Me.Label150.TabIndex = 349
        Me.Label150.Text = "0"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label151.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label151.Location = New System.Drawing.Point(57, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(81, 16)
        Me.Label151.TabIndex = 348
        Me.Label151.Text = ": Venta Total"
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel30.ColumnCount = 2
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.Label152, 0, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label153, 1, 0)
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(951, 44)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel30.RowCount = 1
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(235, 20)
        Me.TableLayoutPanel30.TabIndex = 320
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label152.ForeColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Label152.Location = New System.Drawing.Point(217, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(15, 17)
        Me.Label152.TabIndex = 349
        Me.Label152.Text = "0"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label153.ForeColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Label153.Location = New System.Drawing.Point(37, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(101, 17)
        Me.Label153.TabIndex = 348
        Me.Label153.Text = ": Utilidad Total"
        '
        'Label147
        '
        Me.Label147.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Gadugi", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label147.ForeColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Label147.Location = New System.Drawing.Point(597, 294)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(17, 17)
        Me.Label147.TabIndex = 319
        Me.Label147.Text = ">"
        '
        'DataGridView19
        '
        Me.DataGridView19.AllowUserToAddRows = False
        Me.DataGridView19.AllowUserToDeleteRows = False
        Me.DataGridView19.AllowUserToResizeColumns = False
        Me.DataGridView19.AllowUserToResizeRows = False
        DataGridViewCellStyle116.BackColor = System.Drawing.Color.White
        Me.DataGridView19.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle116
        Me.DataGridView19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView19.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView19.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView19.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView19.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle117.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        DataGridViewCellStyle117.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle117.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle117.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle117.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle117.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView19.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle117
        Me.DataGridView19.ColumnHeadersHeight = 30
        Me.DataGridView19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView19.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle118.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle118.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle118.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle118.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle118.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle118.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle118.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView19.DefaultCellStyle = DataGridViewCellStyle118
        Me.DataGridView19.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView19.EnableHeadersVisualStyles = False
        Me.DataGridView19.Location = New System.Drawing.Point(616, 64)
        Me.DataGridView19.Name = "DataGridView19"
        Me.DataGridView19.ReadOnly = True
        DataGridViewCellStyle119.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle119.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle119.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle119.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle119.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle119.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView19.RowHeadersDefaultCellStyle = DataGridViewCellStyle119
        Me.DataGridView19.RowHeadersVisible = False
        Me.DataGridView19.RowHeadersWidth = 20
        DataGridViewCellStyle120.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle120.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle120.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        Me.DataGridView19.RowsDefaultCellStyle = DataGridViewCellStyle120
        Me.DataGridView19.RowTemplate.DividerHeight = 1
        Me.DataGridView19.RowTemplate.Height = 24
        Me.DataGridView19.RowTemplate.ReadOnly = True
        Me.DataGridView19.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView19.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView19.Size = New System.Drawing.Size(573, 481)
        Me.DataGridView19.TabIndex = 299
        Me.DataGridView19.VirtualMode = True
        '
        'DataGridView18
        '
        Me.DataGridView18.AllowUserToAddRows = False
        Me.DataGridView18.AllowUserToDeleteRows = False
        Me.DataGridView18.AllowUserToResizeColumns = False
        Me.DataGridView18.AllowUserToResizeRows = False
        DataGridViewCellStyle121.BackColor = System.Drawing.Color.White
        Me.DataGridView18.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle121
        Me.DataGridView18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView18.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView18.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView18.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView18.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle122.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        DataGridViewCellStyle122.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle122.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle122.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle122.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle122.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView18.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle122
        Me.DataGridView18.ColumnHeadersHeight = 30
        Me.DataGridView18.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView18.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle123.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle123.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle123.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle123.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle123.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle123.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle123.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView18.DefaultCellStyle = DataGridViewCellStyle123
        Me.DataGridView18.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView18.EnableHeadersVisualStyles = False
        Me.DataGridView18.Location = New System.Drawing.Point(1, 64)
        Me.DataGridView18.Name = "DataGridView18"
        Me.DataGridView18.ReadOnly = True
        DataGridViewCellStyle124.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle124.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle124.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle124.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle124.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle124.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView18.RowHeadersDefaultCellStyle = DataGridViewCellStyle124
        Me.DataGridView18.RowHeadersVisible = False
        Me.DataGridView18.RowHeadersWidth = 20
        DataGridViewCellStyle125.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle125.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle125.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        Me.DataGridView18.RowsDefaultCellStyle = DataGridViewCellStyle125
        Me.DataGridView18.RowTemplate.DividerHeight = 1
        Me.DataGridView18.RowTemplate.Height = 24
        Me.DataGridView18.RowTemplate.ReadOnly = True
        Me.DataGridView18.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView18.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView18.Size = New System.Drawing.Size(592, 481)
        Me.DataGridView18.TabIndex = 297
        Me.DataGridView18.VirtualMode = True
        '
        'DateTimePicker9
        '
        Me.DateTimePicker9.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker9.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.DateTimePicker9.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker9.Location = New System.Drawing.Point(64, 34)
        Me.DateTimePicker9.Name = "DateTimePicker9"
        Me.DateTimePicker9.Size = New System.Drawing.Size(127, 25)
        Me.DateTimePicker9.TabIndex = 295
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Gadugi", 10.25!)
        Me.Label145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label145.Location = New System.Drawing.Point(8, 39)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(50, 17)
        Me.Label145.TabIndex = 294
        Me.Label145.Text = "Hasta :"
        '
        'DateTimePicker10
        '
        Me.DateTimePicker10.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker10.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.DateTimePicker10.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker10.Location = New System.Drawing.Point(64, 6)
        Me.DateTimePicker10.Name = "DateTimePicker10"
        Me.DateTimePicker10.Size = New System.Drawing.Size(127, 25)
        Me.DateTimePicker10.TabIndex = 293
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Gadugi", 10.25!)
        Me.Label146.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label146.Location = New System.Drawing.Point(4, 11)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(53, 17)
        Me.Label146.TabIndex = 292
        Me.Label146.Text = "Desde :"
        '
        'ShapeContainer8
        '
        Me.ShapeContainer8.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer8.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer8.Name = "ShapeContainer8"
        Me.ShapeContainer8.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape14, Me.LineShape13})
        Me.ShapeContainer8.Size = New System.Drawing.Size(1189, 545)
        Me.ShapeContainer8.TabIndex = 298
        Me.ShapeContainer8.TabStop = False
        '
        'LineShape14
        '
        Me.LineShape14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LineShape14.BorderColor = System.Drawing.Color.Silver
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 615
        Me.LineShape14.X2 = 615
        Me.LineShape14.Y1 = 65
        Me.LineShape14.Y2 = 547
        '
        'LineShape13
        '
        Me.LineShape13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LineShape13.BorderColor = System.Drawing.Color.Silver
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 593
        Me.LineShape13.X2 = 593
        Me.LineShape13.Y1 = 65
        Me.LineShape13.Y2 = 547
        '
        'PictureBox31
        '
        Me.PictureBox31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox31.Image = My.Resources.Resources.Buscari
        Me.PictureBox31.Location = New System.Drawing.Point(197, 17)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(30, 30)
    End Sub
End Class
