Partial Class Principal2
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
		Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		DataGridViewCellStyle52.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
		DataGridViewCellStyle52.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
		DataGridViewCellStyle52.ForeColor = System.Drawing.Color.White
		DataGridViewCellStyle52.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle52.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.DataGridView28.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle52
		Me.DataGridView28.ColumnHeadersHeight = 30
		Me.DataGridView28.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
		Me.DataGridView28.Cursor = System.Windows.Forms.Cursors.Hand
		Me.DataGridView28.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
		Me.DataGridView28.EnableHeadersVisualStyles = False
		Me.DataGridView28.Location = New System.Drawing.Point(-2, 44)
		Me.DataGridView28.Name = "DataGridView28"
		Me.DataGridView28.ReadOnly = True
		DataGridViewCellStyle53.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle53.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
		DataGridViewCellStyle53.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle53.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle53.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.DataGridView28.RowHeadersDefaultCellStyle = DataGridViewCellStyle53
		Me.DataGridView28.RowHeadersVisible = False
		Me.DataGridView28.RowHeadersWidth = 20
		DataGridViewCellStyle54.BackColor = System.Drawing.Color.White
		DataGridViewCellStyle54.Font = New System.Drawing.Font("Calibri Light", 11.25!)
		DataGridViewCellStyle54.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
		Me.DataGridView28.RowsDefaultCellStyle = DataGridViewCellStyle54
		Me.DataGridView28.RowTemplate.DividerHeight = 1
		Me.DataGridView28.RowTemplate.Height = 25
		Me.DataGridView28.RowTemplate.ReadOnly = True
		Me.DataGridView28.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
		Me.DataGridView28.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.DataGridView28.Size = New System.Drawing.Size(720, 426)
		Me.DataGridView28.TabIndex = 299
		Me.DataGridView28.VirtualMode = True
		'
		'Label223
		'
		Me.Label223.AutoSize = True
		Me.Label223.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label223.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label223.Location = New System.Drawing.Point(5, 16)
		Me.Label223.Name = "Label223"
		Me.Label223.Size = New System.Drawing.Size(109, 19)
		Me.Label223.TabIndex = 293
		Me.Label223.Text = "Buscar Cliente :"
		'
		'TextBox27
		'
		Me.TextBox27.BackColor = System.Drawing.Color.White
		Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TextBox27.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.TextBox27.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox27.Location = New System.Drawing.Point(122, 11)
		Me.TextBox27.Name = "TextBox27"
		Me.TextBox27.Size = New System.Drawing.Size(243, 27)
		Me.TextBox27.TabIndex = 291
		Me.ToolTip1.SetToolTip(Me.TextBox27, "Ingrese Busqueda")
		'
		'ShapeContainer17
		'
		Me.ShapeContainer17.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer17.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer17.Name = "ShapeContainer17"
		Me.ShapeContainer17.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape23})
		Me.ShapeContainer17.Size = New System.Drawing.Size(1189, 547)
		Me.ShapeContainer17.TabIndex = 294
		Me.ShapeContainer17.TabStop = False
		'
		'LineShape23
		'
		Me.LineShape23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.LineShape23.BorderColor = System.Drawing.Color.Silver
		Me.LineShape23.Name = "LineShape23"
		Me.LineShape23.Visible = False
		Me.LineShape23.X1 = 456
		Me.LineShape23.X2 = 456
		Me.LineShape23.Y1 = 49
		Me.LineShape23.Y2 = 545
		'
		'PictureBox38
		'
		Me.PictureBox38.Image = My.Resources.Resources.clientes
		Me.PictureBox38.Location = New System.Drawing.Point(478, 9)
		Me.PictureBox38.Name = "PictureBox38"
		Me.PictureBox38.Size = New System.Drawing.Size(32, 32)
		Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox38.TabIndex = 299
		Me.PictureBox38.TabStop = False
		'
		'TabPage5
		'
		Me.TabPage5.BackColor = System.Drawing.Color.Silver
		Me.TabPage5.Controls.Add(Me.Panel71)
		Me.TabPage5.Controls.Add(Me.Panel72)
		Me.TabPage5.Controls.Add(Me.Panel51)
		Me.TabPage5.Controls.Add(Me.Panel52)
		Me.TabPage5.Controls.Add(Me.Panel49)
		Me.TabPage5.Controls.Add(Me.Panel50)
		Me.TabPage5.Controls.Add(Me.Panel13)
		Me.TabPage5.Controls.Add(Me.Panel23)
		Me.TabPage5.Controls.Add(Me.Panel24)
		Me.TabPage5.Controls.Add(Me.Panel25)
		Me.TabPage5.Controls.Add(Me.Panel26)
		Me.TabPage5.Controls.Add(Me.Panel27)
		Me.TabPage5.Controls.Add(Me.TabControl2)
		Me.TabPage5.Location = New System.Drawing.Point(4, 22)
		Me.TabPage5.Name = "TabPage5"
		Me.TabPage5.Size = New System.Drawing.Size(1192, 598)
		Me.TabPage5.TabIndex = 4
		Me.TabPage5.Text = "e"
		'
		'Panel71
		'
		Me.Panel71.BackColor = System.Drawing.Color.White
		Me.Panel71.Location = New System.Drawing.Point(480, 8)
		Me.Panel71.Name = "Panel71"
		Me.Panel71.Size = New System.Drawing.Size(115, 4)
		Me.Panel71.TabIndex = 253
		Me.Panel71.Visible = False
		'
		'Panel72
		'
		Me.Panel72.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
		Me.Panel72.Controls.Add(Me.Label271)
		Me.Panel72.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Panel72.Location = New System.Drawing.Point(480, 13)
		Me.Panel72.Name = "Panel72"
		Me.Panel72.Size = New System.Drawing.Size(115, 32)
		Me.Panel72.TabIndex = 252
		Me.Panel72.Visible = False
		'
		'Label271
		'
		Me.Label271.AutoSize = True
		Me.Label271.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label271.ForeColor = System.Drawing.Color.White
		Me.Label271.Location = New System.Drawing.Point(10, 3)
		Me.Label271.Name = "Label271"
		Me.Label271.Size = New System.Drawing.Size(95, 24)
		Me.Label271.TabIndex = 4
		Me.Label271.Text = "Contacto"
		'
		'Panel51
		'
		Me.Panel51.BackColor = System.Drawing.Color.White
		Me.Panel51.Location = New System.Drawing.Point(114, 8)
		Me.Panel51.Name = "Panel51"
		Me.Panel51.Size = New System.Drawing.Size(115, 4)
		Me.Panel51.TabIndex = 251
		Me.Panel51.Visible = False
		'
		'Panel52
		'
		Me.Panel52.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
		Me.Panel52.Controls.Add(Me.Label184)
		Me.Panel52.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Panel52.Location = New System.Drawing.Point(114, 13)
		Me.Panel52.Name = "Panel52"
		Me.Panel52.Size = New System.Drawing.Size(115, 32)
		Me.Panel52.TabIndex = 250
		'
		'Label184
		'
		Me.Label184.AutoSize = True
		Me.Label184.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label184.ForeColor = System.Drawing.Color.White
		Me.Label184.Location = New System.Drawing.Point(10, 3)
		Me.Label184.Name = "Label184"
		Me.Label184.Size = New System.Drawing.Size(95, 24)
		Me.Label184.TabIndex = 4
		Me.Label184.Text = "Permisos"
		'
		'Panel49
		'
		Me.Panel49.BackColor = System.Drawing.Color.White
		Me.Panel49.Location = New System.Drawing.Point(230, 8)
		Me.Panel49.Name = "Panel49"
		Me.Panel49.Size = New System.Drawing.Size(118, 4)
		Me.Panel49.TabIndex = 249
		Me.Panel49.Visible = False
		'
		'Panel50
		'
		Me.Panel50.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
		Me.Panel50.Controls.Add(Me.Label161)
		Me.Panel50.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Panel50.Location = New System.Drawing.Point(230, 13)
		Me.Panel50.Name = "Panel50"
		Me.Panel50.Size = New System.Drawing.Size(118, 32)
		Me.Panel50.TabIndex = 248
		'
		'Label161
		'
		Me.Label161.AutoSize = True
		Me.Label161.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label161.ForeColor = System.Drawing.Color.White
		Me.Label161.Location = New System.Drawing.Point(14, 3)
		Me.Label161.Name = "Label161"
		Me.Label161.Size = New System.Drawing.Size(91, 24)
		Me.Label161.TabIndex = 4
		Me.Label161.Text = "Usuarios"
		'
		'Panel13
		'
		Me.Panel13.BackColor = System.Drawing.Color.White
		Me.Panel13.Location = New System.Drawing.Point(775, 7)
		Me.Panel13.Name = "Panel13"
		Me.Panel13.Size = New System.Drawing.Size(253, 4)
		Me.Panel13.TabIndex = 247
		Me.Panel13.Visible = False
		'
		'Panel23
		'
		Me.Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(166, Byte), Integer))
		Me.Panel23.Controls.Add(Me.Label12)
		Me.Panel23.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Panel23.Location = New System.Drawing.Point(775, 13)
		Me.Panel23.Name = "Panel23"
		Me.Panel23.Size = New System.Drawing.Size(253, 32)
		Me.Panel23.TabIndex = 246
		Me.Panel23.Visible = False
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.Color.White
		Me.Label12.Location = New System.Drawing.Point(10, 2)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(235, 24)
		Me.Label12.TabIndex = 4
		Me.Label12.Text = "Movimientos por Periodo"
		'
		'Panel24
		'
		Me.Panel24.BackColor = System.Drawing.Color.White
		Me.Panel24.Location = New System.Drawing.Point(349, 8)
		Me.Panel24.Name = "Panel24"
		Me.Panel24.Size = New System.Drawing.Size(130, 4)
		Me.Panel24.TabIndex = 245
		Me.Panel24.Visible = False
		'
		'Panel25
		'
		Me.Panel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
		Me.Panel25.Controls.Add(Me.Label15)
		Me.Panel25.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Panel25.Location = New System.Drawing.Point(349, 13)
		Me.Panel25.Name = "Panel25"
		Me.Panel25.Size = New System.Drawing.Size(130, 32)
		Me.Panel25.TabIndex = 244
		'
		'Label15
		'
		Me.Label15.AutoSize = True
		Me.Label15.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.Color.White
		Me.Label15.Location = New System.Drawing.Point(6, 3)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(121, 24)
		Me.Label15.TabIndex = 4
		Me.Label15.Text = "Vendedores"
		'
		'Panel26
		'
		Me.Panel26.BackColor = System.Drawing.Color.White
		Me.Panel26.Location = New System.Drawing.Point(1, 8)
		Me.Panel26.Name = "Panel26"
		Me.Panel26.Size = New System.Drawing.Size(112, 4)
		Me.Panel26.TabIndex = 243
		'
		'Panel27
		'
		Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
		Me.Panel27.Controls.Add(Me.Label16)
		Me.Panel27.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Panel27.Location = New System.Drawing.Point(1, 13)
		Me.Panel27.Name = "Panel27"
		Me.Panel27.Size = New System.Drawing.Size(112, 32)
		Me.Panel27.TabIndex = 242
		'
		'Label16
		'
		Me.Label16.AutoSize = True
		Me.Label16.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.Color.White
		Me.Label16.Location = New System.Drawing.Point(14, 3)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(83, 24)
		Me.Label16.TabIndex = 4
		Me.Label16.Text = "General"
		'
		'TabControl2
		'
		Me.TabControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TabControl2.Controls.Add(Me.TabPage6)
		Me.TabControl2.Controls.Add(Me.TabPage7)
		Me.TabControl2.Controls.Add(Me.TabPage21)
		Me.TabControl2.Controls.Add(Me.TabPage24)
		Me.TabControl2.Controls.Add(Me.TabPage38)
		Me.TabControl2.Location = New System.Drawing.Point(-5, 24)
		Me.TabControl2.Name = "TabControl2"
		Me.TabControl2.SelectedIndex = 0
		Me.TabControl2.Size = New System.Drawing.Size(1197, 571)
		Me.TabControl2.TabIndex = 0
		'
		'TabPage6
		'
		Me.TabPage6.AutoScroll = True
		Me.TabPage6.Controls.Add(Me.Panel82)
		Me.TabPage6.Controls.Add(Me.Panel63)
		Me.TabPage6.Controls.Add(Me.Panel2)
		Me.TabPage6.Location = New System.Drawing.Point(4, 22)
		Me.TabPage6.Name = "TabPage6"
		Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage6.Size = New System.Drawing.Size(1189, 545)
		Me.TabPage6.TabIndex = 0
		Me.TabPage6.UseVisualStyleBackColor = True
		'
		'Panel82
		'
		Me.Panel82.Controls.Add(Me.Label141)
		Me.Panel82.Controls.Add(Me.Label142)
		Me.Panel82.Controls.Add(Me.Label235)
		Me.Panel82.Controls.Add(Me.Label296)
		Me.Panel82.Controls.Add(Me.Label297)
		Me.Panel82.Controls.Add(Me.CNota5)
		Me.Panel82.Controls.Add(Me.CNota4)
		Me.Panel82.Controls.Add(Me.CNota3)
		Me.Panel82.Controls.Add(Me.CNota2)
		Me.Panel82.Controls.Add(Me.CNota1)
		Me.Panel82.Location = New System.Drawing.Point(434, 393)
		Me.Panel82.Name = "Panel82"
		Me.Panel82.Size = New System.Drawing.Size(151, 102)
		Me.Panel82.TabIndex = 330
		Me.Panel82.Visible = False
		'
		'Label141
		'
		Me.Label141.AutoSize = True
		Me.Label141.Location = New System.Drawing.Point(30, 86)
		Me.Label141.Name = "Label141"
		Me.Label141.Size = New System.Drawing.Size(13, 13)
		Me.Label141.TabIndex = 333
		Me.Label141.Text = "0"
		'
		'Label142
		'
		Me.Label142.AutoSize = True
		Me.Label142.Location = New System.Drawing.Point(30, 52)
		Me.Label142.Name = "Label142"
		Me.Label142.Size = New System.Drawing.Size(13, 13)
		Me.Label142.TabIndex = 332
		Me.Label142.Text = "0"
		'
		'Label235
		'
		Me.Label235.AutoSize = True
		Me.Label235.Location = New System.Drawing.Point(30, 39)
		Me.Label235.Name = "Label235"
		Me.Label235.Size = New System.Drawing.Size(13, 13)
		Me.Label235.TabIndex = 331
		Me.Label235.Text = "0"
		'
		'Label296
		'
		Me.Label296.AutoSize = True
		Me.Label296.Location = New System.Drawing.Point(30, 25)
		Me.Label296.Name = "Label296"
		Me.Label296.Size = New System.Drawing.Size(13, 13)
		Me.Label296.TabIndex = 330
		Me.Label296.Text = "0"
		'
		'Label297
		'
		Me.Label297.AutoSize = True
		Me.Label297.Location = New System.Drawing.Point(30, 10)
		Me.Label297.Name = "Label297"
		Me.Label297.Size = New System.Drawing.Size(13, 13)
		Me.Label297.TabIndex = 329
		Me.Label297.Text = "0"
		'
		'CNota5
		'
		Me.CNota5.Location = New System.Drawing.Point(101, 86)
		Me.CNota5.Name = "CNota5"
		Me.CNota5.Size = New System.Drawing.Size(100, 20)
		Me.CNota5.TabIndex = 328
		Me.CNota5.Visible = False
		'
		'CNota4
		'
		Me.CNota4.Location = New System.Drawing.Point(101, 64)
		Me.CNota4.Name = "CNota4"
		Me.CNota4.Size = New System.Drawing.Size(100, 20)
		Me.CNota4.TabIndex = 327
		Me.CNota4.Visible = False
		'
		'CNota3
		'
		Me.CNota3.Location = New System.Drawing.Point(101, 42)
		Me.CNota3.Name = "CNota3"
		Me.CNota3.Size = New System.Drawing.Size(100, 20)
		Me.CNota3.TabIndex = 326
		Me.CNota3.Visible = False
		'
		'CNota2
		'
		Me.CNota2.Location = New System.Drawing.Point(101, 25)
		Me.CNota2.Name = "CNota2"
		Me.CNota2.Size = New System.Drawing.Size(100, 20)
		Me.CNota2.TabIndex = 325
		Me.CNota2.Visible = False
		'
		'CNota1
		'
		Me.CNota1.Location = New System.Drawing.Point(103, 3)
		Me.CNota1.Name = "CNota1"
		Me.CNota1.Size = New System.Drawing.Size(100, 20)
		Me.CNota1.TabIndex = 324
		Me.CNota1.Visible = False
		'
		'Panel63
		'
		Me.Panel63.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.Panel63.Controls.Add(Me.TextBox30)
		Me.Panel63.Controls.Add(Me.Label23)
		Me.Panel63.Controls.Add(Me.TextBox11)
		Me.Panel63.Controls.Add(Me.Label21)
		Me.Panel63.Controls.Add(Me.NumericUpDown2)
		Me.Panel63.Controls.Add(Me.Label137)
		Me.Panel63.Controls.Add(Me.CheckBox40)
		Me.Panel63.Controls.Add(Me.Button42)
		Me.Panel63.Controls.Add(Me.Label139)
		Me.Panel63.Controls.Add(Me.Label140)
		Me.Panel63.Controls.Add(Me.Label93)
		Me.Panel63.Controls.Add(Me.TextBox10)
		Me.Panel63.Controls.Add(Me.Label136)
		Me.Panel63.Controls.Add(Me.Label135)
		Me.Panel63.Controls.Add(Me.CheckBox39)
		Me.Panel63.Controls.Add(Me.Label132)
		Me.Panel63.Controls.Add(Me.Label133)
		Me.Panel63.Controls.Add(Me.cbcolor)
		Me.Panel63.Controls.Add(Me.Label131)
		Me.Panel63.Controls.Add(Me.Label130)
		Me.Panel63.Controls.Add(Me.cbcotisacion)
		Me.Panel63.Controls.Add(Me.NumericUpDown1)
		Me.Panel63.Controls.Add(Me.Label95)
		Me.Panel63.Controls.Add(Me.Label192)
		Me.Panel63.Controls.Add(Me.Label191)
		Me.Panel63.Controls.Add(Me.Label188)
		Me.Panel63.Controls.Add(Me.Label187)
		Me.Panel63.Controls.Add(Me.CheckBox26)
		Me.Panel63.Controls.Add(Me.Button59)
		Me.Panel63.Controls.Add(Me.DataGridView25)
		Me.Panel63.Controls.Add(Me.cboImpresoraA4)
		Me.Panel63.Controls.Add(Me.cboImpresora)
		Me.Panel63.Controls.Add(Me.CheckBox25)
		Me.Panel63.Controls.Add(Me.CheckBox24)
		Me.Panel63.Controls.Add(Me.ShapeContainer15)
		Me.Panel63.Location = New System.Drawing.Point(604, -12)
		Me.Panel63.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
		Me.Panel63.Name = "Panel63"
		Me.Panel63.Size = New System.Drawing.Size(462, 557)
		Me.Panel63.TabIndex = 0
		'
		'TextBox30
		'
		Me.TextBox30.BackColor = System.Drawing.Color.White
		Me.TextBox30.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.TextBox30.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox30.Location = New System.Drawing.Point(195, 482)
		Me.TextBox30.Name = "TextBox30"
		Me.TextBox30.Size = New System.Drawing.Size(250, 27)
		Me.TextBox30.TabIndex = 314
		'
		'Label23
		'
		Me.Label23.AutoSize = True
		Me.Label23.Font = New System.Drawing.Font("Gadugi", 11.0!)
		Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label23.Location = New System.Drawing.Point(40, 484)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(130, 19)
		Me.Label23.TabIndex = 313
		Me.Label23.Text = "Nombre Moneda :"
		'
		'TextBox11
		'
		Me.TextBox11.BackColor = System.Drawing.Color.White
		Me.TextBox11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.TextBox11.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox11.Location = New System.Drawing.Point(195, 446)
		Me.TextBox11.MaxLength = 3
		Me.TextBox11.Name = "TextBox11"
		Me.TextBox11.Size = New System.Drawing.Size(56, 27)
		Me.TextBox11.TabIndex = 312
		'
		'Label21
		'
		Me.Label21.AutoSize = True
		Me.Label21.Font = New System.Drawing.Font("Gadugi", 11.0!)
		Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label21.Location = New System.Drawing.Point(40, 448)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(131, 19)
		Me.Label21.TabIndex = 311
		Me.Label21.Text = "Simbolo Moneda :"
		'
		'NumericUpDown2
		'
		Me.NumericUpDown2.Enabled = False
		Me.NumericUpDown2.Font = New System.Drawing.Font("Gadugi", 10.0!)
		Me.NumericUpDown2.Location = New System.Drawing.Point(195, 266)
		Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown2.Name = "NumericUpDown2"
		Me.NumericUpDown2.Size = New System.Drawing.Size(55, 25)
		Me.NumericUpDown2.TabIndex = 310
		Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'Label137
		'
		Me.Label137.Font = New System.Drawing.Font("Gadugi", 8.0!)
		Me.Label137.ForeColor = System.Drawing.Color.DarkGray
		Me.Label137.Location = New System.Drawing.Point(41, 287)
		Me.Label137.Name = "Label137"
		Me.Label137.Size = New System.Drawing.Size(324, 19)
		Me.Label137.TabIndex = 309
		Me.Label137.Text = "Para prodcutos a granel"
		'
		'CheckBox40
		'
		Me.CheckBox40.AutoSize = True
		Me.CheckBox40.Font = New System.Drawing.Font("Gadugi", 11.0!)
		Me.CheckBox40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.CheckBox40.Location = New System.Drawing.Point(22, 267)
		Me.CheckBox40.Name = "CheckBox40"
		Me.CheckBox40.Size = New System.Drawing.Size(174, 23)
		Me.CheckBox40.TabIndex = 308
		Me.CheckBox40.Text = "Bascula Config.   COM"
		Me.CheckBox40.UseVisualStyleBackColor = True
		'
		'Button42
		'
		Me.Button42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Button42.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
		Me.Button42.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
		Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button42.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button42.ForeColor = System.Drawing.Color.White
		Me.Button42.Image = My.Resources.Resources.agregar
		Me.Button42.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Button42.Location = New System.Drawing.Point(194, 357)
		Me.Button42.Name = "Button42"
		Me.Button42.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
		Me.Button42.Size = New System.Drawing.Size(37, 32)
		Me.Button42.TabIndex = 307
		Me.Button42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Button42.UseVisualStyleBackColor = False
		'
		'Label139
		'
		Me.Label139.AutoSize = True
		Me.Label139.Font = New System.Drawing.Font("Gadugi", 11.0!)
		Me.Label139.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label139.Location = New System.Drawing.Point(38, 364)
		Me.Label139.Name = "Label139"
		Me.Label139.Size = New System.Drawing.Size(131, 19)
		Me.Label139.TabIndex = 306
		Me.Label139.Text = "Notas Ticket Caja :"
		'
		'Label140
		'
		Me.Label140.Font = New System.Drawing.Font("Gadugi", 8.0!)
		Me.Label140.ForeColor = System.Drawing.Color.DarkGray
		Me.Label140.Location = New System.Drawing.Point(232, 371)
		Me.Label140.Name = "Label140"
		Me.Label140.Size = New System.Drawing.Size(324, 19)
		Me.Label140.TabIndex = 305
		Me.Label140.Text = "Personalizar notas al ingresar en CAJA"
		'
		'Label93
		'
		Me.Label93.Font = New System.Drawing.Font("Gadugi", 8.0!)
		Me.Label93.ForeColor = System.Drawing.Color.DarkGray
		Me.Label93.Location = New System.Drawing.Point(41, 335)
		Me.Label93.Name = "Label93"
		Me.Label93.Size = New System.Drawing.Size(288, 19)
		Me.Label93.TabIndex = 287
		Me.Label93.Text = "Valor Puntos x Puntos Acomulados"
		'
		'TextBox10
		'
		Me.TextBox10.BackColor = System.Drawing.Color.White
		Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TextBox10.Font = New System.Drawing.Font("Gadugi", 10.0!)
		Me.TextBox10.Location = New System.Drawing.Point(194, 399)
		Me.TextBox10.MaxLength = 100
		Me.TextBox10.Multiline = True
		Me.TextBox10.Name = "TextBox10"
		Me.TextBox10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.TextBox10.Size = New System.Drawing.Size(264, 38)
		Me.TextBox10.TabIndex = 304
		'
		'Label136
		'
		Me.Label136.AutoSize = True
		Me.Label136.Font = New System.Drawing.Font("Gadugi", 11.0!)
		Me.Label136.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label136.Location = New System.Drawing.Point(38, 401)
		Me.Label136.Name = "Label136"
		Me.Label136.Size = New System.Drawing.Size(131, 19)
		Me.Label136.TabIndex = 303
		Me.Label136.Text = "Texto Final Ticket :"
		'
		'Label135
		'
		Me.Label135.Font = New System.Drawing.Font("Gadugi", 8.0!)
		Me.Label135.ForeColor = System.Drawing.Color.DarkGray
		Me.Label135.Location = New System.Drawing.Point(41, 202)
		Me.Label135.Name = "Label135"
		Me.Label135.Size = New System.Drawing.Size(324, 19)
		Me.Label135.TabIndex = 298
		Me.Label135.Text = "Mostrar el Logo de la empresa en el encabezado del Ticket"
		'
		'CheckBox39
		'
		Me.CheckBox39.AutoSize = True
		Me.CheckBox39.Font = New System.Drawing.Font("Gadugi", 11.0!)
		Me.CheckBox39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.CheckBox39.Location = New System.Drawing.Point(22, 182)
		Me.CheckBox39.Name = "CheckBox39"
		Me.CheckBox39.Size = New System.Drawing.Size(180, 23)
		Me.CheckBox39.TabIndex = 297
		Me.CheckBox39.Text = "Mostrar Logo en Ticket"
		Me.CheckBox39.UseVisualStyleBackColor = True
		'
		'Label132
		'
		Me.Label132.AutoSize = True
		Me.Label132.Font = New System.Drawing.Font("Gadugi", 11.0!)
		Me.Label132.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label132.Location = New System.Drawing.Point(273, 310)
		Me.Label132.Name = "Label132"
		Me.Label132.Size = New System.Drawing.Size(147, 19)
		Me.Label132.TabIndex = 296
		Me.Label132.Text = "Colores del Sistema :"
		Me.Label132.Visible = False
		'
		'Label133
		'
		Me.Label133.Font = New System.Drawing.Font("Gadugi", 8.0!)
		Me.Label133.ForeColor = System.Drawing.Color.DarkGray
		Me.Label133.Location = New System.Drawing.Point(276, 332)
		Me.Label133.Name = "Label133"
		Me.Label133.Size = New System.Drawing.Size(324, 19)
		Me.Label133.TabIndex = 295
		Me.Label133.Text = "Selecione un tema para los colores del sistema"
		Me.Label133.Visible = False
		'
		'cbcolor
		'
		Me.cbcolor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbcolor.Font = New System.Drawing.Font("Gadugi", 10.0!)
		Me.cbcolor.FormattingEnabled = True
		Me.cbcolor.Items.AddRange(New Object() {"Color Tema 1", "Color Tema 2"})
		Me.cbcolor.Location = New System.Drawing.Point(430, 308)
		Me.cbcolor.Name = "cbcolor"
		Me.cbcolor.Size = New System.Drawing.Size(193, 24)
		Me.cbcolor.TabIndex = 294
		Me.cbcolor.Visible = False
		'
		'Label131
		'
		Me.Label131.AutoSize = True
		Me.Label131.Font = New System.Drawing.Font("Gadugi", 11.0!)
		Me.Label131.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label131.Location = New System.Drawing.Point(38, 142)
		Me.Label131.Name = "Label131"
		Me.Label131.Size = New System.Drawing.Size(146, 19)
		Me.Label131.TabIndex = 293
		Me.Label131.Text = "Formato Cotizacion :"
		'
		'Label130
		'
		Me.Label130.Font = New System.Drawing.Font("Gadugi", 8.0!)
		Me.Label130.ForeColor = System.Drawing.Color.DarkGray
		Me.Label130.Location = New System.Drawing.Point(41, 163)
		Me.Label130.Name = "Label130"
		Me.Label130.Size = New System.Drawing.Size(324, 19)
		Me.Label130.TabIndex = 292
		Me.Label130.Text = "Selecione el formato a imprimir la cotizacion"
		'
		'cbcotisacion
		'
		Me.cbcotisacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbcotisacion.Font = New System.Drawing.Font("Gadugi", 10.0!)
		Me.cbcotisacion.FormattingEnabled = True
		Me.cbcotisacion.Items.AddRange(New Object() {"IMPRIME EN TICKET", "IMPRIME EN A4"})
		Me.cbcotisacion.Location = New System.Drawing.Point(195, 139)
		Me.cbcotisacion.Name = "cbcotisacion"
		Me.cbcotisacion.Size = New System.Drawing.Size(195, 24)
		Me.cbcotisacion.TabIndex = 291
		'
		'NumericUpDown1
		'
		Me.NumericUpDown1.DecimalPlaces = 2
		Me.NumericUpDown1.Font = New System.Drawing.Font("Gadugi", 10.0!)
		Me.NumericUpDown1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
		Me.NumericUpDown1.Location = New System.Drawing.Point(195, 310)
		Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown1.Name = "NumericUpDown1"
		Me.NumericUpDown1.Size = New System.Drawing.Size(55, 25)
		Me.NumericUpDown1.TabIndex = 289
		Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label95
		'
		Me.Label95.AutoSize = True
		Me.Label95.Font = New System.Drawing.Font("Gadugi", 11.0!)
		Me.Label95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label95.Location = New System.Drawing.Point(38, 313)
		Me.Label95.Name = "Label95"
		Me.Label95.Size = New System.Drawing.Size(120, 19)
		Me.Label95.TabIndex = 288
		Me.Label95.Text = "Valor de Puntos :"
		'
		'Label192
		'
		Me.Label192.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
		Me.Label192.Font = New System.Drawing.Font("Gadugi", 12.0!)
		Me.Label192.ForeColor = System.Drawing.Color.White
		Me.Label192.Location = New System.Drawing.Point(0, 15)
		Me.Label192.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
		Me.Label192.Name = "Label192"
		Me.Label192.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
		Me.Label192.Size = New System.Drawing.Size(603, 27)
		Me.Label192.TabIndex = 284
		Me.Label192.Text = " Opciones del Sistema"
		Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label191
		'
		Me.Label191.Font = New System.Drawing.Font("Gadugi", 8.0!)
		Me.Label191.ForeColor = System.Drawing.Color.DarkGray
		Me.Label191.Location = New System.Drawing.Point(41, 243)
		Me.Label191.Name = "Label191"
		Me.Label191.Size = New System.Drawing.Size(324, 19)
		Me.Label191.TabIndex = 283
		Me.Label191.Text = "Mostrar Formulario para Ingresar Cantidad en la Venta"
		'
		'Label188
		'
		Me.Label188.Font = New System.Drawing.Font("Gadugi", 8.0!)
		Me.Label188.ForeColor = System.Drawing.Color.DarkGray
		Me.Label188.Location = New System.Drawing.Point(41, 118)
		Me.Label188.Name = "Label188"
		Me.Label188.Size = New System.Drawing.Size(324, 19)
		Me.Label188.TabIndex = 282
		Me.Label188.Text = "Selecione la Impresora para todos los formatos en A4"
		'
		'Label187
		'
		Me.Label187.Font = New System.Drawing.Font("Gadugi", 8.0!)
		Me.Label187.ForeColor = System.Drawing.Color.DarkGray
		Me.Label187.Location = New System.Drawing.Point(40, 74)
		Me.Label187.Name = "Label187"
		Me.Label187.Size = New System.Drawing.Size(324, 19)
		Me.Label187.TabIndex = 281
		Me.Label187.Text = "Selecione la Impresora para todos los formatos en Ticket"
		'
		'CheckBox26
		'
		Me.CheckBox26.AutoSize = True
		Me.CheckBox26.Font = New System.Drawing.Font("Gadugi", 11.0!)
		Me.CheckBox26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.CheckBox26.Location = New System.Drawing.Point(22, 223)
		Me.CheckBox26.Name = "CheckBox26"
		Me.CheckBox26.Size = New System.Drawing.Size(201, 23)
		Me.CheckBox26.TabIndex = 280
		Me.CheckBox26.Text = "Permitir Ingresar Cantidad"
		Me.CheckBox26.UseVisualStyleBackColor = True
		'
		'Button59
		'
		Me.Button59.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Button59.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
		Me.Button59.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
		Me.Button59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button59.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button59.ForeColor = System.Drawing.Color.White
		Me.Button59.Image = My.Resources.Resources.savee
		Me.Button59.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Button59.Location = New System.Drawing.Point(189, 528)
		Me.Button59.Name = "Button59"
		Me.Button59.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
		Me.Button59.Size = New System.Drawing.Size(119, 40)
		Me.Button59.TabIndex = 279
		Me.Button59.Text = "  Guardar"
		Me.Button59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Button59.UseVisualStyleBackColor = False
		'
		'DataGridView25
		'
		Me.DataGridView25.AllowUserToAddRows = False
		Me.DataGridView25.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.DataGridView25.Location = New System.Drawing.Point(395, 56)
		Me.DataGridView25.Name = "DataGridView25"
		Me.DataGridView25.Size = New System.Drawing.Size(55, 22)
		Me.DataGridView25.TabIndex = 274
		Me.DataGridView25.Visible = False
		'
		'cboImpresoraA4
		'
		Me.cboImpresoraA4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboImpresoraA4.Font = New System.Drawing.Font("Gadugi", 10.0!)
		Me.cboImpresoraA4.FormattingEnabled = True
		Me.cboImpresoraA4.Location = New System.Drawing.Point(195, 94)
		Me.cboImpresoraA4.Name = "cboImpresoraA4"
		Me.cboImpresoraA4.Size = New System.Drawing.Size(197, 24)
		Me.cboImpresoraA4.TabIndex = 273
		'
		'cboImpresora
		'
		Me.cboImpresora.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboImpresora.Font = New System.Drawing.Font("Gadugi", 10.0!)
		Me.cboImpresora.FormattingEnabled = True
		Me.cboImpresora.Location = New System.Drawing.Point(195, 50)
		Me.cboImpresora.Name = "cboImpresora"
		Me.cboImpresora.Size = New System.Drawing.Size(197, 24)
		Me.cboImpresora.TabIndex = 272
		'
		'CheckBox25
		'
		Me.CheckBox25.AutoSize = True
		Me.CheckBox25.Font = New System.Drawing.Font("Gadugi", 11.0!)
		Me.CheckBox25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.CheckBox25.Location = New System.Drawing.Point(22, 96)
		Me.CheckBox25.Name = "CheckBox25"
		Me.CheckBox25.Size = New System.Drawing.Size(124, 23)
		Me.CheckBox25.TabIndex = 271
		Me.CheckBox25.Text = "Impresora A4 :"
		Me.CheckBox25.UseVisualStyleBackColor = True
		'
		'CheckBox24
		'
		Me.CheckBox24.AutoSize = True
		Me.CheckBox24.Font = New System.Drawing.Font("Gadugi", 11.0!)
		Me.CheckBox24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.CheckBox24.Location = New System.Drawing.Point(22, 52)
		Me.CheckBox24.Name = "CheckBox24"
		Me.CheckBox24.Size = New System.Drawing.Size(149, 23)
		Me.CheckBox24.TabIndex = 270
		Me.CheckBox24.Text = "Impresora Ticket : "
		Me.CheckBox24.UseVisualStyleBackColor = True
		'
		'ShapeContainer15
		'
		Me.ShapeContainer15.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer15.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer15.Name = "ShapeContainer15"
		Me.ShapeContainer15.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape21})
		Me.ShapeContainer15.Size = New System.Drawing.Size(462, 557)
		Me.ShapeContainer15.TabIndex = 285
		Me.ShapeContainer15.TabStop = False
		'
		'LineShape21
		'
		Me.LineShape21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.LineShape21.BorderColor = System.Drawing.Color.Silver
		Me.LineShape21.Name = "LineShape21"
		Me.LineShape21.X1 = 2
		Me.LineShape21.X2 = 2
		Me.LineShape21.Y1 = 38
		Me.LineShape21.Y2 = 555
		'
		'Panel2
		'
		Me.Panel2.Controls.Add(Me.Button7)
		Me.Panel2.Controls.Add(Me.PictureBox6)
		Me.Panel2.Controls.Add(Me.PictureBox7)
		Me.Panel2.Controls.Add(Me.TextBox1)
		Me.Panel2.Controls.Add(Me.Label27)
		Me.Panel2.Controls.Add(Me.Label26)
		Me.Panel2.Controls.Add(Me.Label25)
		Me.Panel2.Controls.Add(Me.PictureBox5)
		Me.Panel2.Controls.Add(Me.DataGridView2)
		Me.Panel2.Controls.Add(Me.Label3)
		Me.Panel2.Controls.Add(Me.Label4)
		Me.Panel2.Controls.Add(Me.TextBox7)
		Me.Panel2.Controls.Add(Me.Label17)
		Me.Panel2.Controls.Add(Me.TextBox6)
		Me.Panel2.Controls.Add(Me.Label18)
		Me.Panel2.Controls.Add(Me.TextBox5)
		Me.Panel2.Controls.Add(Me.Label19)
		Me.Panel2.Controls.Add(Me.TextBox4)
		Me.Panel2.Controls.Add(Me.Label24)
		Me.Panel2.Location = New System.Drawing.Point(2, -12)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(602, 403)
		Me.Panel2.TabIndex = 0
		'
		'Button7
		'
		Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
		Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
		Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button7.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button7.ForeColor = System.Drawing.Color.White
		Me.Button7.Image = My.Resources.Resources.savee
		Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Button7.Location = New System.Drawing.Point(256, 344)
		Me.Button7.Name = "Button7"
		Me.Button7.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
		Me.Button7.Size = New System.Drawing.Size(119, 40)
		Me.Button7.TabIndex = 278
		Me.Button7.Text = "  Guardar"
		Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Button7.UseVisualStyleBackColor = False
		'
		'PictureBox6
		'
		Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
		Me.PictureBox6.Image = My.Resources.Resources.minus1
		Me.PictureBox6.Location = New System.Drawing.Point(538, 56)
		Me.PictureBox6.Name = "PictureBox6"
		Me.PictureBox6.Size = New System.Drawing.Size(33, 33)
		Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox6.TabIndex = 277
		Me.PictureBox6.TabStop = False
		'
		'PictureBox7
		'
		Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
		Me.PictureBox7.Image = My.Resources.Resources.add1
		Me.PictureBox7.Location = New System.Drawing.Point(499, 56)
		Me.PictureBox7.Name = "PictureBox7"
		Me.PictureBox7.Size = New System.Drawing.Size(33, 33)
		Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox7.TabIndex = 276
		Me.PictureBox7.TabStop = False
		'
		'TextBox1
		'
		Me.TextBox1.BackColor = System.Drawing.Color.White
		Me.TextBox1.Font = New System.Drawing.Font("Gadugi", 11.25!)
		Me.TextBox1.Location = New System.Drawing.Point(104, 198)
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Size = New System.Drawing.Size(237, 27)
		Me.TextBox1.TabIndex = 261
		'
		'Label27
		'
		Me.Label27.AutoSize = True
		Me.Label27.Font = New System.Drawing.Font("Gadugi", 12.0!)
		Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label27.Location = New System.Drawing.Point(17, 200)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(54, 19)
		Me.Label27.TabIndex = 275
		Me.Label27.Text = "Email :"
		'
		'Label26
		'
		Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
		Me.Label26.Font = New System.Drawing.Font("Gadugi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label26.ForeColor = System.Drawing.Color.Gainsboro
		Me.Label26.Location = New System.Drawing.Point(139, 20)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(366, 19)
		Me.Label26.TabIndex = 274
		Me.Label26.Text = "Personaliza el programa con los datos de tu negocio y logo"
		'
		'Label25
		'
		Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
		Me.Label25.Font = New System.Drawing.Font("Gadugi", 12.0!)
		Me.Label25.ForeColor = System.Drawing.Color.White
		Me.Label25.Location = New System.Drawing.Point(-1, 15)
		Me.Label25.Name = "Label25"
		Me.Label25.Padding = New System.Windows.Forms.Padding(4, 0, 0, 2)
		Me.Label25.Size = New System.Drawing.Size(603, 27)
		Me.Label25.TabIndex = 273
		Me.Label25.Text = "Datos del Negocio"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox5
		'
		Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox5.Location = New System.Drawing.Point(363, 92)
		Me.PictureBox5.Name = "PictureBox5"
		Me.PictureBox5.Size = New System.Drawing.Size(210, 208)
		Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox5.TabIndex = 272
		Me.PictureBox5.TabStop = False
		'
		'DataGridView2
		'
		Me.DataGridView2.AllowUserToAddRows = False
		Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.DataGridView2.Location = New System.Drawing.Point(535, 3)
		Me.DataGridView2.Name = "DataGridView2"
		Me.DataGridView2.Size = New System.Drawing.Size(55, 22)
		Me.DataGridView2.TabIndex = 271
		Me.DataGridView2.Visible = False
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Font = New System.Drawing.Font("Gadugi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.Gray
		Me.Label3.Location = New System.Drawing.Point(360, 303)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(217, 16)
		Me.Label3.TabIndex = 268
		Me.Label3.Text = "* Se recomienda cuadrangular 200 x 200"
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Font = New System.Drawing.Font("Gadugi", 12.0!)
		Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label4.Location = New System.Drawing.Point(359, 64)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(51, 19)
		Me.Label4.TabIndex = 267
		Me.Label4.Text = "Logo :"
		'
		'TextBox7
		'
		Me.TextBox7.BackColor = System.Drawing.Color.White
		Me.TextBox7.Font = New System.Drawing.Font("Gadugi", 11.25!)
		Me.TextBox7.Location = New System.Drawing.Point(104, 154)
		Me.TextBox7.Name = "TextBox7"
		Me.TextBox7.Size = New System.Drawing.Size(237, 27)
		Me.TextBox7.TabIndex = 260
		'
		'Label17
		'
		Me.Label17.AutoSize = True
		Me.Label17.Font = New System.Drawing.Font("Gadugi", 12.0!)
		Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label17.Location = New System.Drawing.Point(17, 156)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(76, 19)
		Me.Label17.TabIndex = 265
		Me.Label17.Text = "Telefono :"
		'
		'TextBox6
		'
		Me.TextBox6.BackColor = System.Drawing.Color.White
		Me.TextBox6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.TextBox6.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox6.Location = New System.Drawing.Point(104, 108)
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.Size = New System.Drawing.Size(237, 27)
		Me.TextBox6.TabIndex = 259
		'
		'Label18
		'
		Me.Label18.AutoSize = True
		Me.Label18.Font = New System.Drawing.Font("Gadugi", 12.0!)
		Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label18.Location = New System.Drawing.Point(17, 115)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(46, 19)
		Me.Label18.TabIndex = 263
		Me.Label18.Text = "R.U.C"
		'
		'TextBox5
		'
		Me.TextBox5.BackColor = System.Drawing.Color.White
		Me.TextBox5.Font = New System.Drawing.Font("Gadugi", 11.25!)
		Me.TextBox5.Location = New System.Drawing.Point(104, 245)
		Me.TextBox5.Multiline = True
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.TextBox5.Size = New System.Drawing.Size(237, 55)
		Me.TextBox5.TabIndex = 262
		'
		'Label19
		'
		Me.Label19.AutoSize = True
		Me.Label19.Font = New System.Drawing.Font("Gadugi", 12.0!)
		Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label19.Location = New System.Drawing.Point(17, 247)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(81, 19)
		Me.Label19.TabIndex = 260
		Me.Label19.Text = "Direccion :"
		'
		'TextBox4
		'
		Me.TextBox4.BackColor = System.Drawing.Color.White
		Me.TextBox4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.TextBox4.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox4.Location = New System.Drawing.Point(104, 64)
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Size = New System.Drawing.Size(237, 27)
		Me.TextBox4.TabIndex = 258
		'
		'Label24
		'
		Me.Label24.AutoSize = True
		Me.Label24.Font = New System.Drawing.Font("Gadugi", 12.0!)
		Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label24.Location = New System.Drawing.Point(17, 69)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(74, 19)
		Me.Label24.TabIndex = 259
		Me.Label24.Text = "Nombre :"
		'
		'TabPage7
		'
		Me.TabPage7.Controls.Add(Me.DataGridView7)
		Me.TabPage7.Controls.Add(Me.txtcodnivel)
		Me.TabPage7.Controls.Add(Me.CheckBox1)
		Me.TabPage7.Controls.Add(Me.Label170)
		Me.TabPage7.Controls.Add(Me.Label169)
		Me.TabPage7.Controls.Add(Me.TextBox18)
		Me.TabPage7.Controls.Add(Me.Label168)
		Me.TabPage7.Controls.Add(Me.TextBox17)
		Me.TabPage7.Controls.Add(Me.ComboBox8)
		Me.TabPage7.Controls.Add(Me.Label167)
		Me.TabPage7.Controls.Add(Me.Label166)
		Me.TabPage7.Controls.Add(Me.TextBox16)
		Me.TabPage7.Controls.Add(Me.Label165)
		Me.TabPage7.Controls.Add(Me.TextBox15)
		Me.TabPage7.Controls.Add(Me.Label164)
		Me.TabPage7.Controls.Add(Me.TextBox14)
		Me.TabPage7.Controls.Add(Me.Label163)
		Me.TabPage7.Controls.Add(Me.TextBox13)
		Me.TabPage7.Controls.Add(Me.Label162)
		Me.TabPage7.Controls.Add(Me.TextBox12)
		Me.TabPage7.Controls.Add(Me.ShapeContainer9)
		Me.TabPage7.Controls.Add(Me.PictureBox32)
		Me.TabPage7.Controls.Add(Me.Button43)
		Me.TabPage7.Controls.Add(Me.Button44)
		Me.TabPage7.Controls.Add(Me.Button45)
		Me.TabPage7.Controls.Add(Me.Button46)
		Me.TabPage7.Location = New System.Drawing.Point(4, 22)
		Me.TabPage7.Name = "TabPage7"
		Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage7.Size = New System.Drawing.Size(1189, 545)
		Me.TabPage7.TabIndex = 1
		Me.TabPage7.UseVisualStyleBackColor = True
		'
		'DataGridView7
		'
		Me.DataGridView7.AllowUserToAddRows = False
		Me.DataGridView7.AllowUserToDeleteRows = False
		Me.DataGridView7.AllowUserToResizeColumns = False
		Me.DataGridView7.AllowUserToResizeRows = False
		DataGridViewCellStyle58.BackColor = System.Drawing.Color.White
		Me.DataGridView7.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle58
		Me.DataGridView7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.DataGridView7.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Me.DataGridView7.BackgroundColor = System.Drawing.Color.White
		Me.DataGridView7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.DataGridView7.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
		Me.DataGridView7.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
		DataGridViewCellStyle59.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
		DataGridViewCellStyle59.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
		DataGridViewCellStyle59.ForeColor = System.Drawing.Color.White
		DataGridViewCellStyle59.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle59.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.DataGridView7.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle59
		Me.DataGridView7.ColumnHeadersHeight = 30
		Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
		Me.DataGridView7.Cursor = System.Windows.Forms.Cursors.Hand
		DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle60.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle60.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle60.ForeColor = System.Drawing.SystemColors.ControlText
		DataGridViewCellStyle60.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle60.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.DataGridView7.DefaultCellStyle = DataGridViewCellStyle60
		Me.DataGridView7.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
		Me.DataGridView7.EnableHeadersVisualStyles = False
		Me.DataGridView7.Location = New System.Drawing.Point(1, 49)
		Me.DataGridView7.Name = "DataGridView7"
		Me.DataGridView7.ReadOnly = True
		DataGridViewCellStyle61.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle61.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
		DataGridViewCellStyle61.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle61.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle61.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle61.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.DataGridView7.RowHeadersDefaultCellStyle = DataGridViewCellStyle61
		Me.DataGridView7.RowHeadersVisible = False
		Me.DataGridView7.RowHeadersWidth = 20
		DataGridViewCellStyle62.BackColor = System.Drawing.Color.White
		DataGridViewCellStyle62.Font = New System.Drawing.Font("Calibri Light", 11.25!)
		DataGridViewCellStyle62.Padding = New System.Windows.Forms.Padding(3, 0, 1, 0)
		Me.DataGridView7.RowsDefaultCellStyle = DataGridViewCellStyle62
		Me.DataGridView7.RowTemplate.DividerHeight = 1
		Me.DataGridView7.RowTemplate.Height = 26
		Me.DataGridView7.RowTemplate.ReadOnly = True
		Me.DataGridView7.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
		Me.DataGridView7.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.DataGridView7.Size = New System.Drawing.Size(452, 494)
		Me.DataGridView7.TabIndex = 318
		Me.DataGridView7.VirtualMode = True
		'
		'txtcodnivel
		'
		Me.txtcodnivel.AutoSize = True
		Me.txtcodnivel.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtcodnivel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.txtcodnivel.Location = New System.Drawing.Point(804, 214)
		Me.txtcodnivel.Name = "txtcodnivel"
		Me.txtcodnivel.Size = New System.Drawing.Size(17, 19)
		Me.txtcodnivel.TabIndex = 315
		Me.txtcodnivel.Text = "0"
		Me.txtcodnivel.Visible = False
		'
		'CheckBox1
		'
		Me.CheckBox1.AutoSize = True
		Me.CheckBox1.Checked = True
		Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBox1.Font = New System.Drawing.Font("Gadugi", 11.25!)
		Me.CheckBox1.ForeColor = System.Drawing.Color.Black
		Me.CheckBox1.Location = New System.Drawing.Point(598, 335)
		Me.CheckBox1.Name = "CheckBox1"
		Me.CheckBox1.Size = New System.Drawing.Size(40, 23)
		Me.CheckBox1.TabIndex = 309
		Me.CheckBox1.Text = "Si"
		Me.CheckBox1.UseVisualStyleBackColor = True
		'
		'Label170
		'
		Me.Label170.AutoSize = True
		Me.Label170.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label170.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label170.Location = New System.Drawing.Point(471, 337)
		Me.Label170.Name = "Label170"
		Me.Label170.Size = New System.Drawing.Size(58, 19)
		Me.Label170.TabIndex = 310
		Me.Label170.Text = "Activo :"
		'
		'Label169
		'
		Me.Label169.AutoSize = True
		Me.Label169.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label169.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label169.Location = New System.Drawing.Point(471, 256)
		Me.Label169.Name = "Label169"
		Me.Label169.Size = New System.Drawing.Size(75, 19)
		Me.Label169.TabIndex = 308
		Me.Label169.Text = "Telefono :"
		'
		'TextBox18
		'
		Me.TextBox18.BackColor = System.Drawing.Color.White
		Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TextBox18.Font = New System.Drawing.Font("Calibri", 12.25!)
		Me.TextBox18.Location = New System.Drawing.Point(598, 251)
		Me.TextBox18.MaxLength = 15
		Me.TextBox18.Name = "TextBox18"
		Me.TextBox18.Size = New System.Drawing.Size(162, 27)
		Me.TextBox18.TabIndex = 305
		'
		'Label168
		'
		Me.Label168.AutoSize = True
		Me.Label168.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label168.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label168.Location = New System.Drawing.Point(471, 297)
		Me.Label168.Name = "Label168"
		Me.Label168.Size = New System.Drawing.Size(53, 19)
		Me.Label168.TabIndex = 306
		Me.Label168.Text = "Email :"
		'
		'TextBox17
		'
		Me.TextBox17.BackColor = System.Drawing.Color.White
		Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TextBox17.Font = New System.Drawing.Font("Calibri", 12.25!)
		Me.TextBox17.Location = New System.Drawing.Point(598, 292)
		Me.TextBox17.MaxLength = 100
		Me.TextBox17.Name = "TextBox17"
		Me.TextBox17.Size = New System.Drawing.Size(298, 27)
		Me.TextBox17.TabIndex = 307
		'
		'ComboBox8
		'
		Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox8.Font = New System.Drawing.Font("Calibri", 12.25!)
		Me.ComboBox8.FormattingEnabled = True
		Me.ComboBox8.Items.AddRange(New Object() {"Todos los Tipos", "EFECTIVO", "TARJETA", "CHEQUE"})
		Me.ComboBox8.Location = New System.Drawing.Point(598, 209)
		Me.ComboBox8.Name = "ComboBox8"
		Me.ComboBox8.Size = New System.Drawing.Size(162, 27)
		Me.ComboBox8.TabIndex = 304
		'
		'Label167
		'
		Me.Label167.AutoSize = True
		Me.Label167.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label167.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label167.Location = New System.Drawing.Point(471, 215)
		Me.Label167.Name = "Label167"
		Me.Label167.Size = New System.Drawing.Size(50, 19)
		Me.Label167.TabIndex = 303
	End Sub
End Class
