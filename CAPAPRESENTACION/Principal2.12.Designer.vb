Partial Class Principal2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal2))
        Me.CheckBox5.Location = New System.Drawing.Point(26, 61)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(184, 23)
        Me.CheckBox5.TabIndex = 270
        Me.CheckBox5.Text = "Movimientos Inventario"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.CheckBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox6.Location = New System.Drawing.Point(26, 32)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(89, 23)
        Me.CheckBox6.TabIndex = 269
        Me.CheckBox6.Text = "Catálogo"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox7.Location = New System.Drawing.Point(3, 3)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(121, 23)
        Me.CheckBox7.TabIndex = 268
        Me.CheckBox7.Text = "INVENTARIO"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'ShapeContainer12
        '
        Me.ShapeContainer12.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer12.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer12.Name = "ShapeContainer12"
        Me.ShapeContainer12.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape18})
        Me.ShapeContainer12.Size = New System.Drawing.Size(219, 244)
        Me.ShapeContainer12.TabIndex = 274
        Me.ShapeContainer12.TabStop = False
        '
        'LineShape18
        '
        Me.LineShape18.BorderColor = System.Drawing.Color.Silver
        Me.LineShape18.Name = "LineShape18"
        Me.LineShape18.X1 = 9
        Me.LineShape18.X2 = 9
        Me.LineShape18.Y1 = 17
        Me.LineShape18.Y2 = 242
        '
        'Panel53
        '
        Me.Panel53.Controls.Add(Me.CheckBox41)
        Me.Panel53.Controls.Add(Me.CheckBox10)
        Me.Panel53.Controls.Add(Me.CheckBox9)
        Me.Panel53.Controls.Add(Me.CheckBox8)
        Me.Panel53.Controls.Add(Me.CheckBox3)
        Me.Panel53.Controls.Add(Me.ShapeContainer14)
        Me.Panel53.Location = New System.Drawing.Point(880, 58)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(239, 175)
        Me.Panel53.TabIndex = 270
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Checked = True
        Me.CheckBox41.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox41.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.CheckBox41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox41.Location = New System.Drawing.Point(26, 119)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(148, 23)
        Me.CheckBox41.TabIndex = 273
        Me.CheckBox41.Text = "Creditos / Abonos"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.CheckBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox10.Location = New System.Drawing.Point(26, 90)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(192, 23)
        Me.CheckBox10.TabIndex = 271
        Me.CheckBox10.Text = "Movimiento por Ranking"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.CheckBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox9.Location = New System.Drawing.Point(26, 61)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(136, 23)
        Me.CheckBox9.TabIndex = 270
        Me.CheckBox9.Text = "Historial Detalle"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.CheckBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox8.Location = New System.Drawing.Point(26, 32)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(89, 23)
        Me.CheckBox8.TabIndex = 269
        Me.CheckBox8.Text = "Catálogo"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox3.Location = New System.Drawing.Point(3, 3)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(95, 23)
        Me.CheckBox3.TabIndex = 268
        Me.CheckBox3.Text = "CLIENTES"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'ShapeContainer14
        '
        Me.ShapeContainer14.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer14.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer14.Name = "ShapeContainer14"
        Me.ShapeContainer14.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape20})
        Me.ShapeContainer14.Size = New System.Drawing.Size(239, 175)
        Me.ShapeContainer14.TabIndex = 272
        Me.ShapeContainer14.TabStop = False
        '
        'LineShape20
        '
        Me.LineShape20.BorderColor = System.Drawing.Color.Silver
        Me.LineShape20.Name = "LineShape20"
        Me.LineShape20.X1 = 10
        Me.LineShape20.X2 = 10
        Me.LineShape20.Y1 = 16
        Me.LineShape20.Y2 = 156
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label185.Location = New System.Drawing.Point(230, 21)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(101, 19)
        Me.Label185.TabIndex = 264
        Me.Label185.Text = "Nivel Acceso :"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.White
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox26.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox26.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(333, 18)
        Me.TextBox26.MaxLength = 15
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(174, 27)
        Me.TextBox26.TabIndex = 263
        '
        'DataGridView23
        '
        Me.DataGridView23.AllowUserToAddRows = False
        Me.DataGridView23.AllowUserToDeleteRows = False
        Me.DataGridView23.AllowUserToResizeColumns = False
        Me.DataGridView23.AllowUserToResizeRows = False
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.White
        Me.DataGridView23.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridView23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView23.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView23.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView23.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView23.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle35.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView23.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridView23.ColumnHeadersHeight = 30
        Me.DataGridView23.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView23.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView23.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridView23.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView23.EnableHeadersVisualStyles = False
        Me.DataGridView23.Location = New System.Drawing.Point(2, 16)
        Me.DataGridView23.Name = "DataGridView23"
        Me.DataGridView23.ReadOnly = True
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView23.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView23.RowHeadersVisible = False
        Me.DataGridView23.RowHeadersWidth = 20
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.DataGridView23.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView23.RowTemplate.DividerHeight = 1
        Me.DataGridView23.RowTemplate.Height = 30
        Me.DataGridView23.RowTemplate.ReadOnly = True
        Me.DataGridView23.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView23.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView23.Size = New System.Drawing.Size(210, 520)
        Me.DataGridView23.TabIndex = 262
        Me.DataGridView23.VirtualMode = True
        '
        'ShapeContainer11
        '
        Me.ShapeContainer11.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer11.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer11.Name = "ShapeContainer11"
        Me.ShapeContainer11.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape17})
        Me.ShapeContainer11.Size = New System.Drawing.Size(1189, 545)
        Me.ShapeContainer11.TabIndex = 284
        Me.ShapeContainer11.TabStop = False
        '
        'LineShape17
        '
        Me.LineShape17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LineShape17.BorderColor = System.Drawing.Color.Silver
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 212
        Me.LineShape17.X2 = 212
        Me.LineShape17.Y1 = 17
        Me.LineShape17.Y2 = 534
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Button52.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Font = New System.Drawing.Font("Calibri", 12.25!)
        Me.Button52.ForeColor = System.Drawing.Color.White
        Me.Button52.Image = My.Resources.Resources.quitar
        Me.Button52.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button52.Location = New System.Drawing.Point(688, 399)
        Me.Button52.Name = "Button52"
        Me.Button52.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Button52.Size = New System.Drawing.Size(108, 40)
        Me.Button52.TabIndex = 345
        Me.Button52.Text = " Eliminar"
        Me.Button52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Button53.Enabled = False
        Me.Button53.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Font = New System.Drawing.Font("Calibri", 12.25!)
        Me.Button53.ForeColor = System.Drawing.Color.White
        Me.Button53.Image = My.Resources.Resources.savee
        Me.Button53.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button53.Location = New System.Drawing.Point(801, 399)
        Me.Button53.Name = "Button53"
        Me.Button53.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Button53.Size = New System.Drawing.Size(108, 40)
        Me.Button53.TabIndex = 346
        Me.Button53.Text = "Guardar"
        Me.Button53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Button54.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("Calibri", 12.25!)
        Me.Button54.ForeColor = System.Drawing.Color.White
        Me.Button54.Image = My.Resources.Resources.Nuevo
        Me.Button54.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button54.Location = New System.Drawing.Point(462, 399)
        Me.Button54.Name = "Button54"
        Me.Button54.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Button54.Size = New System.Drawing.Size(108, 40)
        Me.Button54.TabIndex = 343
        Me.Button54.Text = " Nuevo"
        Me.Button54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Button55.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("Calibri", 12.25!)
        Me.Button55.ForeColor = System.Drawing.Color.White
        Me.Button55.Image = My.Resources.Resources.update
        Me.Button55.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button55.Location = New System.Drawing.Point(575, 399)
        Me.Button55.Name = "Button55"
        Me.Button55.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.Button55.Size = New System.Drawing.Size(108, 40)
        Me.Button55.TabIndex = 344
        Me.Button55.Text = "Modificar"
        Me.Button55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button55.UseVisualStyleBackColor = False
        '
        'TabPage38
        '
        Me.TabPage38.Controls.Add(Me.Panel74)
        Me.TabPage38.Location = New System.Drawing.Point(4, 22)
        Me.TabPage38.Name = "TabPage38"
        Me.TabPage38.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage38.Size = New System.Drawing.Size(1189, 545)
        Me.TabPage38.TabIndex = 4
        Me.TabPage38.UseVisualStyleBackColor = True
        '
        'Panel74
        '
        Me.Panel74.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel74.Controls.Add(Me.PictureBox72)
        Me.Panel74.Controls.Add(Me.LinkLabel2)
        Me.Panel74.Controls.Add(Me.PictureBox67)
        Me.Panel74.Controls.Add(Me.Label277)
        Me.Panel74.Controls.Add(Me.Label272)
        Me.Panel74.Controls.Add(Me.PictureBox53)
        Me.Panel74.Controls.Add(Me.LinkLabel1)
        Me.Panel74.Controls.Add(Me.PictureBox52)
        Me.Panel74.Controls.Add(Me.Label276)
        Me.Panel74.Controls.Add(Me.Label275)
        Me.Panel74.Controls.Add(Me.Label274)
        Me.Panel74.Controls.Add(Me.PictureBox51)
        Me.Panel74.Controls.Add(Me.Label280)
        Me.Panel74.Controls.Add(Me.PictureBox50)
        Me.Panel74.Controls.Add(Me.PictureBox48)
        Me.Panel74.Controls.Add(Me.PictureBox47)
        Me.Panel74.Controls.Add(Me.Label273)
        Me.Panel74.Controls.Add(Me.PictureBox49)
        Me.Panel74.Controls.Add(Me.DataGridView34)
        Me.Panel74.Controls.Add(Me.ShapeContainer6)
        Me.Panel74.Location = New System.Drawing.Point(128, 54)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(912, 392)
        Me.Panel74.TabIndex = 1
        Me.Panel74.Visible = False
        '
        'PictureBox72
        '
        Me.PictureBox72.Image = My.Resources.Resources.Cobro
        Me.PictureBox72.Location = New System.Drawing.Point(637, 3)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(275, 387)
        Me.PictureBox72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox72.TabIndex = 297
        Me.PictureBox72.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LinkLabel2.Location = New System.Drawing.Point(520, 247)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(92, 19)
        Me.LinkLabel2.TabIndex = 295
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "RaldeRen"
        '
        'PictureBox67
        '
        Me.PictureBox67.Image = My.Resources.Resources.fac
        Me.PictureBox67.Location = New System.Drawing.Point(485, 241)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox67.TabIndex = 294
        Me.PictureBox67.TabStop = False
        '
        'Label277
        '
        Me.Label277.Font = New System.Drawing.Font("Gadugi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label277.Location = New System.Drawing.Point(3, 371)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(626, 19)
        Me.Label277.TabIndex = 293
        Me.Label277.Text = "© Copyright 2019 RaldeRen. Todos los derechos reservados."
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label272
        '
        Me.Label272.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label272.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label272.Location = New System.Drawing.Point(383, 290)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(231, 61)
        Me.Label272.TabIndex = 292
        Me.Label272.Text = "Calle Principal 100, Colonia Centro, Ciudad Ejemplo."
        '
        'PictureBox53
        '
        Me.PictureBox53.Image = My.Resources.Resources.dire
        Me.PictureBox53.Location = New System.Drawing.Point(345, 284)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox53.TabIndex = 291
        Me.PictureBox53.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LinkLabel1.Location = New System.Drawing.Point(383, 247)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(92, 19)
        Me.LinkLabel1.TabIndex = 290
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "RaldeRen"
        '
        'PictureBox52
        '
        Me.PictureBox52.Image = My.Resources.Resources.youtube
        Me.PictureBox52.Location = New System.Drawing.Point(345, 241)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox52.TabIndex = 288
        Me.PictureBox52.TabStop = False
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label276.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label276.Location = New System.Drawing.Point(383, 204)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(168, 19)
        Me.Label276.TabIndex = 287
        Me.Label276.Text = "soporte@tienda.example"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label275.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label275.Location = New System.Drawing.Point(383, 162)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(99, 19)
        Me.Label275.TabIndex = 286
        Me.Label275.Text = "5550100200"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label274.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label274.Location = New System.Drawing.Point(383, 120)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(99, 19)
        Me.Label274.TabIndex = 285
        Me.Label274.Text = "5550100200"
        '
        'PictureBox51
        '
        Me.PictureBox51.Image = My.Resources.Resources.ema
        Me.PictureBox51.Location = New System.Drawing.Point(345, 198)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox51.TabIndex = 282
        Me.PictureBox51.TabStop = False
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label280.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label280.Location = New System.Drawing.Point(383, 80)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(132, 19)
        Me.Label280.TabIndex = 259
        Me.Label280.Text = "Soporte Tecnico"
        '
        'PictureBox50
        '
        Me.PictureBox50.Image = My.Resources.Resources.whatsapp
        Me.PictureBox50.Location = New System.Drawing.Point(345, 156)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox50.TabIndex = 281
        Me.PictureBox50.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.Image = My.Resources.Resources.gerente
        Me.PictureBox48.Location = New System.Drawing.Point(345, 74)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox48.TabIndex = 280
        Me.PictureBox48.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.Image = My.Resources.Resources.telefono
        Me.PictureBox47.Location = New System.Drawing.Point(345, 114)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox47.TabIndex = 279
        Me.PictureBox47.TabStop = False
        '
        'Label273
        '
        Me.Label273.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label273.Font = New System.Drawing.Font("Gadugi", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label273.Location = New System.Drawing.Point(0, 5)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(629, 47)
        Me.Label273.TabIndex = 278
        Me.Label273.Text = "RaldeRen"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox49
        '
        Me.PictureBox49.Image = My.Resources.Resources.Logo_nuevo_002
        Me.PictureBox49.Location = New System.Drawing.Point(2, 55)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(332, 323)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox49.TabIndex = 272
        Me.PictureBox49.TabStop = False
        '
        'DataGridView34
        '
        Me.DataGridView34.AllowUserToAddRows = False
        Me.DataGridView34.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView34.Location = New System.Drawing.Point(535, 3)
        Me.DataGridView34.Name = "DataGridView34"
        Me.DataGridView34.Size = New System.Drawing.Size(55, 22)
        Me.DataGridView34.TabIndex = 271
        Me.DataGridView34.Visible = False
        '
        'ShapeContainer6
        '
        Me.ShapeContainer6.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape8})
        Me.ShapeContainer6.Size = New System.Drawing.Size(912, 392)
        Me.ShapeContainer6.TabIndex = 296
        Me.ShapeContainer6.TabStop = False
        '
        'LineShape8
        '
        Me.LineShape8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.LineShape8.BorderWidth = 4
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 628
        Me.LineShape8.X2 = 628
        Me.LineShape8.Y1 = 51
        Me.LineShape8.Y2 = 346
        '
        'txtturnofechav
        '
        Me.txtturnofechav.Location = New System.Drawing.Point(969, 5)
        Me.txtturnofechav.Name = "txtturnofechav"
        Me.txtturnofechav.Size = New System.Drawing.Size(46, 20)
        Me.txtturnofechav.TabIndex = 218
        Me.txtturnofechav.Visible = False
        '
        'txtturnocodigo
        '
        Me.txtturnocodigo.Location = New System.Drawing.Point(969, 26)
        Me.txtturnocodigo.Name = "txtturnocodigo"
        Me.txtturnocodigo.Size = New System.Drawing.Size(46, 20)
        Me.txtturnocodigo.TabIndex = 219
        Me.txtturnocodigo.Visible = False
        '
        'vendedortxt
        '
        Me.vendedortxt.AutoSize = True
        Me.vendedortxt.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vendedortxt.ForeColor = System.Drawing.Color.White
        Me.vendedortxt.Location = New System.Drawing.Point(785, 9)
        Me.vendedortxt.Name = "vendedortxt"
        Me.vendedortxt.Size = New System.Drawing.Size(66, 16)
        Me.vendedortxt.TabIndex = 200
        Me.vendedortxt.Text = "Vendedor"
        Me.vendedortxt.Visible = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Gadugi", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(5, 6)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(163, 28)
        Me.Label45.TabIndex = 4
        Me.Label45.Text = "F2 Inventario"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Panel16.Controls.Add(Me.Label45)
        Me.Panel16.Controls.Add(Me.PictureBox12)
        Me.Panel16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel16.Location = New System.Drawing.Point(209, 71)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(210, 40)
        Me.Panel16.TabIndex = 226
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.Almacen
        Me.PictureBox12.Location = New System.Drawing.Point(171, 7)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 204
        Me.PictureBox12.TabStop = False
        '
        'DataGridView24
        '
        Me.DataGridView24.AllowUserToAddRows = False
        Me.DataGridView24.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView24.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView24.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView24.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView24.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView24.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView24.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView24.Location = New System.Drawing.Point(83, 9)
        Me.DataGridView24.Name = "DataGridView24"
        Me.DataGridView24.ReadOnly = True
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView24.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView24.RowHeadersVisible = False
        Me.DataGridView24.RowHeadersWidth = 20
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Gadugi", 11.25!)
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.DataGridView24.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView24.RowTemplate.ReadOnly = True
        Me.DataGridView24.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView24.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView24.Size = New System.Drawing.Size(105, 24)
        Me.DataGridView24.TabIndex = 236
        Me.DataGridView24.VirtualMode = True
        Me.DataGridView24.Visible = False
        '
        'Panel73
        '
        Me.Panel73.Controls.Add(Me.PictureBox70)
        Me.Panel73.Controls.Add(Me.PictureBox46)
        Me.Panel73.Location = New System.Drawing.Point(260, 0)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(215, 46)
        Me.Panel73.TabIndex = 237
        Me.Panel73.Visible = False
        '
        'PictureBox70
        '
        Me.PictureBox70.Image = My.Resources.Resources.LogoSho
        Me.PictureBox70.Location = New System.Drawing.Point(-31, 17)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(59, 55)
        Me.PictureBox70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox70.TabIndex = 238
        Me.PictureBox70.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.Image = My.Resources.Resources.LogoSho
        Me.PictureBox46.Location = New System.Drawing.Point(3, 8)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(59, 55)
        Me.PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox46.TabIndex = 236
        Me.PictureBox46.TabStop = False
        '
        'Panel83
        '
        Me.Panel83.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel83.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Panel83.Controls.Add(Me.Txtnivel)
        Me.Panel83.Controls.Add(Me.usuariotxt)
        Me.Panel83.Controls.Add(Me.PictureBox11)
        Me.Panel83.Controls.Add(Me.PictureBox8)
        Me.Panel83.Controls.Add(Me.Label1)
        Me.Panel83.Controls.Add(Me.Label40)
        Me.Panel83.Controls.Add(Me.Label41)
        Me.Panel83.Location = New System.Drawing.Point(1, -1)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(1183, 56)
        Me.Panel83.TabIndex = 238
        '
        'PictureBox11
        '
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Image = My.Resources.Resources.appbar_user_tie
        Me.PictureBox11.Location = New System.Drawing.Point(-11, -5)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 224
        Me.PictureBox11.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.LogoSho
        Me.PictureBox8.Location = New System.Drawing.Point(218, 0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(59, 55)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 235
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1187, 729)
        Me.ShapeContainer1.TabIndex = 224
        Me.ShapeContainer1.TabStop = False
        '
        'PictureBox71
        '
        Me.PictureBox71.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox71.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox71.Image = My.Resources.Resources.logoprincipal
        Me.PictureBox71.Location = New System.Drawing.Point(996, 65)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(190, 34)
        Me.PictureBox71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox71.TabIndex = 236
        Me.PictureBox71.TabStop = False
        Me.PictureBox71.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.cancel
        Me.PictureBox1.Location = New System.Drawing.Point(1133, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 156
        Me.PictureBox1.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Image = My.Resources.Resources.Resize
        Me.PictureBox9.Location = New System.Drawing.Point(1079, 4)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 222
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Image = My.Resources.Resources.Resize
        Me.PictureBox10.Location = New System.Drawing.Point(1079, 4)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 223
        Me.PictureBox10.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.minus
        Me.PictureBox2.Location = New System.Drawing.Point(1025, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 217
        Me.PictureBox2.TabStop = False
        '
        'TOP_CantidadInventarioTableAdapter
        '
        Me.TOP_CantidadInventarioTableAdapter.ClearBeforeFill = True
        '
        'TOP_CostoInventarioTableAdapter
        '
        Me.TOP_CostoInventarioTableAdapter.ClearBeforeFill = True
        '
        'Dashboard_GeneralTableAdapter
        '
        Me.Dashboard_GeneralTableAdapter.ClearBeforeFill = True
        '
        'Inventario_GeneralTableAdapter
        '
        Me.Inventario_GeneralTableAdapter.ClearBeforeFill = True
        '
        'Dashboard_TopProductoTableAdapter
        '
        Me.Dashboard_TopProductoTableAdapter.ClearBeforeFill = True
        '
        'Dashboard_Mes_UtilidadTableAdapter
        '
        Me.Dashboard_Mes_UtilidadTableAdapter.ClearBeforeFill = True
        '
        'SACONFTableAdapter
        '
        Me.SACONFTableAdapter.ClearBeforeFill = True
        '
        'Encabesado_VentaTableAdapter
        '
        Me.Encabesado_VentaTableAdapter.ClearBeforeFill = True
        '
        'Detalle_VentaTableAdapter
        '
        Me.Detalle_VentaTableAdapter.ClearBeforeFill = True
        '
        'Column1
        '
        Me.Column1.FillWeight = 70.0!
        Me.Column1.HeaderText = "CLAVE"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.FillWeight = 176.0!
        Me.Column2.HeaderText = "DESCRIPCION"
        Me.Column2.Name = "Column2"
        '
        'CATEGORIA
        '
        Me.CATEGORIA.FillWeight = 65.0!
        Me.CATEGORIA.HeaderText = "CATEGORIA"
        Me.CATEGORIA.Name = "CATEGORIA"
        Me.CATEGORIA.Visible = False
        '
        'UNIDAD
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.UNIDAD.DefaultCellStyle = DataGridViewCellStyle19
        Me.UNIDAD.FillWeight = 31.0!
        Me.UNIDAD.HeaderText = "U. M."
        Me.UNIDAD.Name = "UNIDAD"
        '
        'Column4
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column4.FillWeight = 40.0!
        Me.Column4.HeaderText = "CANTIDAD"
        Me.Column4.Name = "Column4"
        '
        'Column3
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column3.FillWeight = 54.0!
        Me.Column3.HeaderText = "PRECIO U."
        Me.Column3.Name = "Column3"
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column5
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column5.FillWeight = 54.0!
        Me.Column5.HeaderText = "TOTAL"
        Me.Column5.Name = "Column5"
        '
        'Column8
        '
        Me.Column8.HeaderText = "PrecioBase"
        Me.Column8.Name = "Column8"
        Me.Column8.Visible = False
        '
        'Column6
        '
        Me.Column6.HeaderText = "ExDecimal"
        Me.Column6.Name = "Column6"
        Me.Column6.Visible = False
        '
        'Column7
        '
        Me.Column7.HeaderText = "CodAlmacen"
        Me.Column7.Name = "Column7"
        Me.Column7.Visible = False
        '
        'Imagen
        '
        Me.Imagen.HeaderText = "Column9"
        Me.Imagen.Name = "Imagen"
        Me.Imagen.Visible = False
        '
        'Existencia
        '
        Me.Existencia.HeaderText = "Column9"
        Me.Existencia.Name = "Existencia"
        Me.Existencia.Visible = False
        '
        'ProdServ
        '
        Me.ProdServ.HeaderText = "ProdServ"
        Me.ProdServ.Name = "ProdServ"
        Me.ProdServ.Visible = False
        '
        'CostoTotal
        '
        Me.CostoTotal.HeaderText = "CostoTotal"
        Me.CostoTotal.Name = "CostoTotal"
        Me.CostoTotal.Visible = False
        '
        'Menudeo
        '
        Me.Menudeo.HeaderText = "Menudeo"
        Me.Menudeo.Name = "Menudeo"
        Me.Menudeo.Visible = False
        '
        'CMenudeo
        '
        Me.CMenudeo.HeaderText = "CMenudeo"
        Me.CMenudeo.Name = "CMenudeo"
        Me.CMenudeo.Visible = False
        '
        'Mayoreo
        '
        Me.Mayoreo.HeaderText = "Mayoreo"
        Me.Mayoreo.Name = "Mayoreo"
        Me.Mayoreo.Visible = False
        '
        'CMayoreo
        '
        Me.CMayoreo.HeaderText = "CMayoreo"
        Me.CMayoreo.Name = "CMayoreo"
        Me.CMayoreo.Visible = False
        '
        'Porcentaje
        '
        Me.Porcentaje.HeaderText = "Porcentaje"
        Me.Porcentaje.Name = "Porcentaje"
        Me.Porcentaje.Visible = False
        '
        'PrecioPro
        '
        Me.PrecioPro.HeaderText = "PrecioPro"
        Me.PrecioPro.Name = "PrecioPro"
        Me.PrecioPro.Visible = False
        '
        'Bloqueo
        '
        Me.Bloqueo.HeaderText = "Bloqueo"
        Me.Bloqueo.Name = "Bloqueo"
        Me.Bloqueo.Visible = False
        '
        'Column9
        '
        Me.Column9.HeaderText = "Oferta"
        Me.Column9.Name = "Column9"
        Me.Column9.Visible = False
        '
        'Column10
        '
        Me.Column10.HeaderText = "Oferta1"
        Me.Column10.Name = "Column10"
        Me.Column10.Visible = False
        '
        'EsVencim
        '
        Me.EsVencim.HeaderText = "EsVencim"
        Me.EsVencim.Name = "EsVencim"
        Me.EsVencim.Visible = False
        '
        'CantidadDev
        '
        Me.CantidadDev.HeaderText = "CantidadDev"
        Me.CantidadDev.Name = "CantidadDev"
        Me.CantidadDev.Visible = False
        '
        'Principal2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1187, 729)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.PictureBox71)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Panel83)
        Me.Controls.Add(Me.Panel73)
        Me.Controls.Add(Me.DataGridView24)
        Me.Controls.Add(Me.txtturnofechav)
        Me.Controls.Add(Me.codusutxt)
        Me.Controls.Add(Me.vendedortxt)
        Me.Controls.Add(Me.codventxt)
        Me.Controls.Add(Me.nomven)
        Me.Controls.Add(Me.txtturnocodigo)
        Me.Controls.Add(Me.nomusu)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Principal2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RaldeRen"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Inventario_GeneralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BD_GalronexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TOP_CantidadInventarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TOP_CostoInventarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dashboard_GeneralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dashboard_TopProductoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dashboard_Mes_UtilidadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SACONFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Encabesado_VentaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Detalle_VentaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel81.ResumeLayout(False)
        Me.Panel81.PerformLayout()
        Me.FlowLayoutPanel9.ResumeLayout(False)
        Me.FlowLayoutPanel9.PerformLayout()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtsaldoDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel8.ResumeLayout(False)
        Me.FlowLayoutPanel8.PerformLayout()
        Me.FlowLayoutPanel7.ResumeLayout(False)
        Me.FlowLayoutPanel7.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel80.ResumeLayout(False)
        Me.Panel80.PerformLayout()
        Me.Panel78.ResumeLayout(False)
        Me.Panel78.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel34.ResumeLayout(False)

    End Sub

End Class
