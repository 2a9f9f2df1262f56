Partial Class Principal2
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabPage13.Controls.Add(Me.Panel66)
        Me.TabPage13.Controls.Add(Me.Panel67)
        Me.TabPage13.Controls.Add(Me.Label220)
        Me.TabPage13.Controls.Add(Me.Label221)
        Me.TabPage13.Controls.Add(Me.Panel65)
        Me.TabPage13.Controls.Add(Me.Panel64)
        Me.TabPage13.Controls.Add(Me.Label214)
        Me.TabPage13.Controls.Add(Me.Label62)
        Me.TabPage13.Controls.Add(Me.ComboBox4)
        Me.TabPage13.Controls.Add(Me.Label216)
        Me.TabPage13.Controls.Add(Me.Label63)
        Me.TabPage13.Controls.Add(Me.Label66)
        Me.TabPage13.Controls.Add(Me.ComboBox5)
        Me.TabPage13.Controls.Add(Me.Label67)
        Me.TabPage13.Controls.Add(Me.Label68)
        Me.TabPage13.Controls.Add(Me.Label69)
        Me.TabPage13.Controls.Add(Me.ComboBox6)
        Me.TabPage13.Controls.Add(Me.ComboBox11)
        Me.TabPage13.Controls.Add(Me.Label210)
        Me.TabPage13.Controls.Add(Me.Label211)
        Me.TabPage13.Controls.Add(Me.DataGridView5)
        Me.TabPage13.Controls.Add(Me.TableLayoutPanel8)
        Me.TabPage13.Controls.Add(Me.Button18)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(1189, 547)
        Me.TabPage13.TabIndex = 3
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Panel66
        '
        Me.Panel66.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel66.BackColor = System.Drawing.Color.Gray
        Me.Panel66.Controls.Add(Me.Label218)
        Me.Panel66.Location = New System.Drawing.Point(1016, 9)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(25, 20)
        Me.Panel66.TabIndex = 308
        '
        'Label218
        '
        Me.Label218.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label218.Font = New System.Drawing.Font("Gadugi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.White
        Me.Label218.Location = New System.Drawing.Point(1, 1)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(25, 15)
        Me.Label218.TabIndex = 249
        Me.Label218.Text = "0"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel67
        '
        Me.Panel67.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel67.BackColor = System.Drawing.Color.Yellow
        Me.Panel67.Controls.Add(Me.Label219)
        Me.Panel67.Location = New System.Drawing.Point(1016, 35)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(25, 20)
        Me.Panel67.TabIndex = 307
        '
        'Label219
        '
        Me.Label219.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label219.Font = New System.Drawing.Font("Gadugi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.Black
        Me.Label219.Location = New System.Drawing.Point(1, 1)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(25, 15)
        Me.Label219.TabIndex = 249
        Me.Label219.Text = "0"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label220
        '
        Me.Label220.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label220.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label220.Location = New System.Drawing.Point(950, 12)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(62, 16)
        Me.Label220.TabIndex = 306
        Me.Label220.Text = "Vencido :"
        '
        'Label221
        '
        Me.Label221.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label221.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label221.Location = New System.Drawing.Point(920, 37)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(92, 16)
        Me.Label221.TabIndex = 305
        Me.Label221.Text = "Entre 90 Dias :"
        '
        'Panel65
        '
        Me.Panel65.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel65.BackColor = System.Drawing.Color.Red
        Me.Panel65.Controls.Add(Me.Label217)
        Me.Panel65.Location = New System.Drawing.Point(1152, 9)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(25, 20)
        Me.Panel65.TabIndex = 304
        '
        'Label217
        '
        Me.Label217.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label217.Font = New System.Drawing.Font("Gadugi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.White
        Me.Label217.Location = New System.Drawing.Point(1, 1)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(25, 15)
        Me.Label217.TabIndex = 249
        Me.Label217.Text = "0"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel64
        '
        Me.Panel64.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel64.BackColor = System.Drawing.Color.Orange
        Me.Panel64.Controls.Add(Me.Label215)
        Me.Panel64.ForeColor = System.Drawing.Color.Orange
        Me.Panel64.Location = New System.Drawing.Point(1152, 35)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(25, 20)
        Me.Panel64.TabIndex = 303
        '
        'Label215
        '
        Me.Label215.Font = New System.Drawing.Font("Gadugi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.White
        Me.Label215.Location = New System.Drawing.Point(1, 1)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(25, 15)
        Me.Label215.TabIndex = 249
        Me.Label215.Text = "0"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label214
        '
        Me.Label214.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label214.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label214.Location = New System.Drawing.Point(1056, 12)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(92, 16)
        Me.Label214.TabIndex = 249
        Me.Label214.Text = "Entre 45 Dias :"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(187, 7)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(17, 19)
        Me.Label62.TabIndex = 301
        Me.Label62.Text = "0"
        Me.Label62.Visible = False
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(9, 29)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(195, 27)
        Me.ComboBox4.TabIndex = 300
        '
        'Label216
        '
        Me.Label216.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label216.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label216.Location = New System.Drawing.Point(1050, 37)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(99, 16)
        Me.Label216.TabIndex = 248
        Me.Label216.Text = "Entre 135 Dias :"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(5, 7)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(184, 19)
        Me.Label63.TabIndex = 299
        Me.Label63.Text = "Selecione Almecen / Giro :"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label66.Location = New System.Drawing.Point(811, 12)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(17, 19)
        Me.Label66.TabIndex = 298
        Me.Label66.Text = "0"
        Me.Label66.Visible = False
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(629, 29)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(196, 27)
        Me.ComboBox5.TabIndex = 297
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(625, 7)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(152, 19)
        Me.Label67.TabIndex = 296
        Me.Label67.Text = "Selecione Proveedor :"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label68.Location = New System.Drawing.Point(599, 7)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(17, 19)
        Me.Label68.TabIndex = 295
        Me.Label68.Text = "0"
        Me.Label68.Visible = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(357, 7)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(17, 19)
        Me.Label69.TabIndex = 294
        Me.Label69.Text = "0"
        Me.Label69.Visible = False
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(421, 29)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(196, 27)
        Me.ComboBox6.TabIndex = 293
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(215, 29)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(195, 27)
        Me.ComboBox11.TabIndex = 292
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label210.Location = New System.Drawing.Point(417, 7)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(181, 19)
        Me.Label210.TabIndex = 291
        Me.Label210.Text = "Selecione Departamento :"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label211.Location = New System.Drawing.Point(211, 7)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(149, 19)
        Me.Label211.TabIndex = 290
        Me.Label211.Text = "Selecione Categoria :"
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToDeleteRows = False
        Me.DataGridView5.AllowUserToResizeColumns = False
        Me.DataGridView5.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Aqua
        Me.DataGridView5.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView5.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView5.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView5.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView5.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView5.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView5.ColumnHeadersHeight = 30
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView5.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView5.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView5.EnableHeadersVisualStyles = False
        Me.DataGridView5.Location = New System.Drawing.Point(1, 67)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.ReadOnly = True
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView5.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView5.RowHeadersVisible = False
        Me.DataGridView5.RowHeadersWidth = 20
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle19.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        Me.DataGridView5.RowsDefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView5.RowTemplate.Height = 26
        Me.DataGridView5.RowTemplate.ReadOnly = True
        Me.DataGridView5.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView5.Size = New System.Drawing.Size(1188, 435)
        Me.DataGridView5.TabIndex = 289
        Me.DataGridView5.VirtualMode = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.44681!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 82.55319!))
        Me.TableLayoutPanel8.Controls.Add(Me.Label64, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label65, 1, 0)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(806, 42)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(107, 22)
        Me.TableLayoutPanel8.TabIndex = 284
        Me.TableLayoutPanel8.Visible = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label64.Location = New System.Drawing.Point(92, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(12, 19)
        Me.Label64.TabIndex = 249
        Me.Label64.Text = "0"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Gadugi", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label65.Location = New System.Drawing.Point(16, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(70, 22)
        Me.Label65.TabIndex = 248
        Me.Label65.Text = ": Total Productos"
        '
        'Button18
        '
        Me.Button18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Image = My.Resources.Resources.impresoras
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button18.Location = New System.Drawing.Point(831, -1)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(51, 40)
        Me.Button18.TabIndex = 285
        Me.Button18.Text = " Exportar"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.UseVisualStyleBackColor = False
        Me.Button18.Visible = False
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.ReportViewer3)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(1189, 547)
        Me.TabPage14.TabIndex = 4
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewer3.DocumentMapWidth = 32
        ReportDataSource4.Name = "DataSet1"
        ReportDataSource4.Value = Me.Inventario_GeneralBindingSource
        ReportDataSource5.Name = "DataSet2"
        ReportDataSource5.Value = Me.TOP_CantidadInventarioBindingSource
        ReportDataSource6.Name = "DataSet3"
        ReportDataSource6.Value = Me.TOP_CostoInventarioBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "CAPA_PRESENTACION.Report_EstaditicaInventario.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(32, 1)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(1125, 541)
        Me.ReportViewer3.TabIndex = 1
        '
        'TabPage40
        '
        Me.TabPage40.Controls.Add(Me.PictureBox60)
        Me.TabPage40.Controls.Add(Me.Label44)
        Me.TabPage40.Controls.Add(Me.PictureBox61)
        Me.TabPage40.Controls.Add(Me.TableLayoutPanel13)
        Me.TabPage40.Controls.Add(Me.DataGridView35)
        Me.TabPage40.Location = New System.Drawing.Point(4, 22)
        Me.TabPage40.Name = "TabPage40"
        Me.TabPage40.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage40.Size = New System.Drawing.Size(1189, 547)
        Me.TabPage40.TabIndex = 5
        Me.TabPage40.UseVisualStyleBackColor = True
        '
        'PictureBox60
        '
        Me.PictureBox60.AccessibleDescription = "Busqueda"
        Me.PictureBox60.AccessibleName = "Busqueda"
        Me.PictureBox60.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox60.Image = My.Resources.Resources.export
        Me.PictureBox60.Location = New System.Drawing.Point(1137, 6)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(42, 42)
        Me.PictureBox60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox60.TabIndex = 292
        Me.PictureBox60.TabStop = False
        Me.PictureBox60.Tag = "Busqueda"
        Me.ToolTip1.SetToolTip(Me.PictureBox60, "Exportar")
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label44.Font = New System.Drawing.Font("Gadugi", 10.25!)
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label44.Image = My.Resources.Resources.canc
        Me.Label44.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label44.Location = New System.Drawing.Point(45, 23)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(62, 17)
        Me.Label44.TabIndex = 291
        Me.Label44.Text = "Filtro :    "
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label44, "Borrar Filtro")
        Me.Label44.Visible = False
        '
        'PictureBox61
        '
        Me.PictureBox61.AccessibleDescription = "Busqueda"
        Me.PictureBox61.AccessibleName = "Busqueda"
        Me.PictureBox61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox61.Image = My.Resources.Resources.Filtr
        Me.PictureBox61.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox61.TabIndex = 290
        Me.PictureBox61.TabStop = False
        Me.PictureBox61.Tag = "Busqueda"
        Me.ToolTip1.SetToolTip(Me.PictureBox61, "Filtrar Busqueda")
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.12048!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 69.87952!))
        Me.TableLayoutPanel13.Controls.Add(Me.Label54, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label55, 1, 0)
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(881, 33)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(249, 20)
        Me.TableLayoutPanel13.TabIndex = 289
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(231, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(15, 16)
        Me.Label54.TabIndex = 249
        Me.Label54.Text = "0"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(65, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(107, 16)
        Me.Label55.TabIndex = 248
        Me.Label55.Text = ": Total Productos"
        '
        'DataGridView35
        '
        Me.DataGridView35.AllowUserToAddRows = False
        Me.DataGridView35.AllowUserToDeleteRows = False
        Me.DataGridView35.AllowUserToResizeColumns = False
        Me.DataGridView35.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        Me.DataGridView35.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView35.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView35.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView35.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView35.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView35.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView35.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView35.ColumnHeadersHeight = 30
        Me.DataGridView35.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView35.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView35.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView35.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView35.EnableHeadersVisualStyles = False
        Me.DataGridView35.Location = New System.Drawing.Point(1, 57)
        Me.DataGridView35.Name = "DataGridView35"
        Me.DataGridView35.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView35.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView35.RowHeadersVisible = False
        Me.DataGridView35.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Calibri Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.DataGridView35.RowsDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView35.RowTemplate.DividerHeight = 1
        Me.DataGridView35.RowTemplate.Height = 25
        Me.DataGridView35.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView35.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView35.Size = New System.Drawing.Size(1186, 472)
        Me.DataGridView35.TabIndex = 288
        '
        'TabPage41
        '
        Me.TabPage41.Controls.Add(Me.PictureBox62)
        Me.TabPage41.Controls.Add(Me.PictureBox29)
        Me.TabPage41.Controls.Add(Me.TableLayoutPanel16)
        Me.TabPage41.Controls.Add(Me.DataGridView36)
        Me.TabPage41.Controls.Add(Me.Label180)
        Me.TabPage41.Controls.Add(Me.TextBox28)
        Me.TabPage41.Controls.Add(Me.DateTimePicker16)
        Me.TabPage41.Controls.Add(Me.Label60)
        Me.TabPage41.Controls.Add(Me.DateTimePicker17)
        Me.TabPage41.Controls.Add(Me.Label104)
        Me.TabPage41.Location = New System.Drawing.Point(4, 22)
        Me.TabPage41.Name = "TabPage41"
        Me.TabPage41.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage41.Size = New System.Drawing.Size(1189, 547)
        Me.TabPage41.TabIndex = 6
        Me.TabPage41.UseVisualStyleBackColor = True
        '
        'PictureBox62
        '
        Me.PictureBox62.AccessibleDescription = "Busqueda"
        Me.PictureBox62.AccessibleName = "Busqueda"
        Me.PictureBox62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox62.Image = My.Resources.Resources.Filtr
        Me.PictureBox62.Location = New System.Drawing.Point(684, 14)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox62.TabIndex = 303
        Me.PictureBox62.TabStop = False
        Me.PictureBox62.Tag = "Busqueda"
        Me.ToolTip1.SetToolTip(Me.PictureBox62, "Filtrar Busqueda")
        '
        'PictureBox29
        '
        Me.PictureBox29.AccessibleDescription = "Busqueda"
        Me.PictureBox29.AccessibleName = "Busqueda"
        Me.PictureBox29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox29.Image = My.Resources.Resources.export
        Me.PictureBox29.Location = New System.Drawing.Point(1137, 6)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(42, 42)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox29.TabIndex = 302
        Me.PictureBox29.TabStop = False
        Me.PictureBox29.Tag = "Busqueda"
        Me.ToolTip1.SetToolTip(Me.PictureBox29, "Exportar")
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel16.ColumnCount = 2
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel16.Controls.Add(Me.Label59, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label181, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label282, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label283, 1, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.Label284, 1, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label285, 0, 2)
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(727, 1)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 3
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(404, 58)
        Me.TableLayoutPanel16.TabIndex = 301
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(3, 19)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(83, 16)
        Me.Label59.TabIndex = 249
        Me.Label59.Text = "Descripcion :"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label181.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label181.Location = New System.Drawing.Point(3, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(46, 16)
        Me.Label181.TabIndex = 249
        Me.Label181.Text = "Clave :"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label282.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label282.Location = New System.Drawing.Point(116, 0)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(13, 17)
        Me.Label282.TabIndex = 249
        Me.Label282.Text = "-"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label283.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label283.Location = New System.Drawing.Point(116, 38)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(13, 17)
        Me.Label283.TabIndex = 248
        Me.Label283.Text = "-"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Label284.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label284.Location = New System.Drawing.Point(116, 19)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(13, 17)
        Me.Label284.TabIndex = 248
        Me.Label284.Text = "-"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Me.Label285.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label285.Location = New System.Drawing.Point(3, 38)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(107, 16)
        Me.Label285.TabIndex = 249
        Me.Label285.Text = "Existencia Inicial :"
        '
        'DataGridView36
        '
        Me.DataGridView36.AllowUserToAddRows = False
        Me.DataGridView36.AllowUserToDeleteRows = False
        Me.DataGridView36.AllowUserToResizeColumns = False
        Me.DataGridView36.AllowUserToResizeRows = False
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        Me.DataGridView36.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView36.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView36.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView36.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView36.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView36.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle24.Padding = New System.Windows.Forms.Padding(0, 0, 0, 6)
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView36.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView36.ColumnHeadersHeight = 60
        Me.DataGridView36.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView36.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView36.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView36.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView36.EnableHeadersVisualStyles = False
        Me.DataGridView36.Location = New System.Drawing.Point(1, 62)
        Me.DataGridView36.Name = "DataGridView36"
        Me.DataGridView36.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView36.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView36.RowHeadersVisible = False
        Me.DataGridView36.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Calibri Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.DataGridView36.RowsDefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView36.RowTemplate.DividerHeight = 1
        Me.DataGridView36.RowTemplate.Height = 25
        Me.DataGridView36.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView36.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView36.Size = New System.Drawing.Size(1188, 480)
        Me.DataGridView36.TabIndex = 300
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label180.Location = New System.Drawing.Point(395, 19)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(76, 19)
        Me.Label180.TabIndex = 299
        Me.Label180.Text = "Producto :"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.White
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox28.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox28.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(473, 15)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(204, 27)
        Me.TextBox28.TabIndex = 298
        Me.ToolTip1.SetToolTip(Me.TextBox28, "Ingrese Busqueda")
        '
        'DateTimePicker16
        '
        Me.DateTimePicker16.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker16.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker16.Location = New System.Drawing.Point(261, 14)
        Me.DateTimePicker16.Name = "DateTimePicker16"
        Me.DateTimePicker16.Size = New System.Drawing.Size(127, 27)
        Me.DateTimePicker16.TabIndex = 295
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(205, 19)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(54, 19)
        Me.Label60.TabIndex = 294
        Me.Label60.Text = "Hasta :"
        '
        'DateTimePicker17
        '
        Me.DateTimePicker17.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker17.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker17.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker17.Location = New System.Drawing.Point(64, 14)
        Me.DateTimePicker17.Name = "DateTimePicker17"
        Me.DateTimePicker17.Size = New System.Drawing.Size(127, 27)
        Me.DateTimePicker17.TabIndex = 293
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label104.Location = New System.Drawing.Point(4, 19)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(58, 19)
        Me.Label104.TabIndex = 292
        Me.Label104.Text = "Desde :"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Silver
        Me.TabPage3.Controls.Add(Me.Panel75)
        Me.TabPage3.Controls.Add(Me.Panel76)
        Me.TabPage3.Controls.Add(Me.Panel61)
        Me.TabPage3.Controls.Add(Me.Panel62)
        Me.TabPage3.Controls.Add(Me.Panel47)
        Me.TabPage3.Controls.Add(Me.Panel48)
        Me.TabPage3.Controls.Add(Me.Panel45)
        Me.TabPage3.Controls.Add(Me.Panel46)
        Me.TabPage3.Controls.Add(Me.Panel11)
        Me.TabPage3.Controls.Add(Me.Panel12)
        Me.TabPage3.Controls.Add(Me.Label92)
        Me.TabPage3.Controls.Add(Me.Panel41)
        Me.TabPage3.Controls.Add(Me.Panel42)
        Me.TabPage3.Controls.Add(Me.Panel43)
        Me.TabPage3.Controls.Add(Me.Panel44)
        Me.TabPage3.Controls.Add(Me.Panel59)
        Me.TabPage3.Controls.Add(Me.TabControl5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1192, 598)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "c"
        '
        'Panel75
        '
        Me.Panel75.BackColor = System.Drawing.Color.White
        Me.Panel75.Location = New System.Drawing.Point(736, 8)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(101, 4)
        Me.Panel75.TabIndex = 295
        Me.Panel75.Visible = False
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.Panel76.Controls.Add(Me.Label278)
        Me.Panel76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel76.Location = New System.Drawing.Point(736, 13)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(101, 32)
        Me.Panel76.TabIndex = 294
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.ForeColor = System.Drawing.Color.White
        Me.Label278.Location = New System.Drawing.Point(12, 4)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(77, 24)
        Me.Label278.TabIndex = 4
        Me.Label278.Text = "Tickets"
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.White
        Me.Panel61.Location = New System.Drawing.Point(580, 8)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(155, 4)
        Me.Panel61.TabIndex = 292
        Me.Panel61.Visible = False
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.Panel62.Controls.Add(Me.Label202)
        Me.Panel62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel62.Location = New System.Drawing.Point(580, 13)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(155, 32)
        Me.Panel62.TabIndex = 291
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.White
        Me.Label202.Location = New System.Drawing.Point(6, 4)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(141, 24)
        Me.Label202.TabIndex = 4
        Me.Label202.Text = "Cierre de Caja"
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.White
        Me.Panel47.Location = New System.Drawing.Point(838, 8)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(128, 4)
        Me.Panel47.TabIndex = 289
        Me.Panel47.Visible = False
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.Panel48.Controls.Add(Me.Label160)
        Me.Panel48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel48.Location = New System.Drawing.Point(838, 13)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(128, 32)
        Me.Panel48.TabIndex = 288
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.White
        Me.Label160.Location = New System.Drawing.Point(8, 4)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(112, 24)
        Me.Label160.TabIndex = 4
        Me.Label160.Text = "Dashboard"
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.White
        Me.Panel45.Location = New System.Drawing.Point(273, 8)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(108, 4)
        Me.Panel45.TabIndex = 287
        Me.Panel45.Visible = False
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.Panel46.Controls.Add(Me.Label143)
        Me.Panel46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel46.Location = New System.Drawing.Point(273, 13)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(108, 32)
        Me.Panel46.TabIndex = 286
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.White
        Me.Label143.Location = New System.Drawing.Point(12, 4)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(85, 24)
        Me.Label143.TabIndex = 4
        Me.Label143.Text = "Utilidad"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.Location = New System.Drawing.Point(382, 8)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(197, 4)
        Me.Panel11.TabIndex = 285
        Me.Panel11.Visible = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.Panel12.Controls.Add(Me.Label127)
        Me.Panel12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel12.Location = New System.Drawing.Point(382, 13)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(197, 32)
        Me.Panel12.TabIndex = 284
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Location = New System.Drawing.Point(4, 4)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(186, 24)
        Me.Label127.TabIndex = 4
        Me.Label127.Text = "Utilidad Productos"
        '
        'Label92
        '
        Me.Label92.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Gadugi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(1032, 11)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(154, 22)
        Me.Label92.TabIndex = 283
        Me.Label92.Text = "Consultas Ventas"
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.White
        Me.Panel41.Location = New System.Drawing.Point(154, 8)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(118, 4)
        Me.Panel41.TabIndex = 252
        Me.Panel41.Visible = False
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.Panel42.Controls.Add(Me.Label85)
        Me.Panel42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel42.Location = New System.Drawing.Point(154, 13)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(118, 32)
        Me.Panel42.TabIndex = 251
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(6, 4)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(105, 24)
        Me.Label85.TabIndex = 4
        Me.Label85.Text = "Productos"
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.White
        Me.Panel43.Location = New System.Drawing.Point(1, 8)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(152, 4)
        Me.Panel43.TabIndex = 250
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.Panel44.Controls.Add(Me.Label90)
        Me.Panel44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel44.Location = New System.Drawing.Point(1, 13)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(152, 32)
        Me.Panel44.TabIndex = 249
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(4, 4)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(143, 24)
        Me.Label90.TabIndex = 4
        Me.Label90.Text = "Transacciones"
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.Silver
        Me.Panel59.Location = New System.Drawing.Point(3, 11)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(830, 33)
        Me.Panel59.TabIndex = 290
        '
        'TabControl5
        '
        Me.TabControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl5.Controls.Add(Me.TabPage15)
        Me.TabControl5.Controls.Add(Me.TabPage16)
        Me.TabControl5.Controls.Add(Me.TabPage19)
        Me.TabControl5.Controls.Add(Me.TabPage9)
        Me.TabControl5.Controls.Add(Me.TabPage20)
        Me.TabControl5.Controls.Add(Me.TabPage25)
        Me.TabControl5.Controls.Add(Me.TabPage39)
        Me.TabControl5.Location = New System.Drawing.Point(-6, 24)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(1197, 571)
        Me.TabControl5.TabIndex = 248
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.PictureBox3)
        Me.TabPage15.Controls.Add(Me.Label108)
        Me.TabPage15.Controls.Add(Me.PictureBox55)
        Me.TabPage15.Controls.Add(Me.TableLayoutPanel34)
        Me.TabPage15.Controls.Add(Me.TableLayoutPanel38)
        Me.TabPage15.Controls.Add(Me.ComboBox7)
        Me.TabPage15.Controls.Add(Me.DateTimePicker3)
        Me.TabPage15.Controls.Add(Me.Label42)
        Me.TabPage15.Controls.Add(Me.DateTimePicker4)
        Me.TabPage15.Controls.Add(Me.Label91)
        Me.TabPage15.Controls.Add(Me.DataGridView9)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(1189, 545)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.AccessibleDescription = "Busqueda"
        Me.PictureBox3.AccessibleName = "Busqueda"
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = My.Resources.Resources.export
        Me.PictureBox3.Location = New System.Drawing.Point(1137, 8)
    End Sub

End Class
