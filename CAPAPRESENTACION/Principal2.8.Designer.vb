Partial Class Principal2
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle121 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle122 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle123 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle124 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle125 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle126 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle127 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle128 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle129 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle130 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle131 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle132 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle133 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle134 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle135 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle136 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle137 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim DataGridViewCellStyle138 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle139 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle140 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle141 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle142 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Label261.ForeColor = System.Drawing.Color.Red
        Label261.Location = New System.Drawing.Point(30, 19)
        Label261.Name = "Label261"
        Label261.Size = New System.Drawing.Size(132, 16)
        Label261.TabIndex = 248
        Label261.Text = ": Total Salida Efectivo"
        '
        'Label263
        '
        Label263.AutoSize = True
        Label263.Font = New System.Drawing.Font("Gadugi", 10.5!, System.Drawing.FontStyle.Bold)
        Label263.ForeColor = System.Drawing.Color.Red
        Label263.Location = New System.Drawing.Point(250, 19)
        Label263.Name = "Label263"
        Label263.Size = New System.Drawing.Size(36, 18)
        Label263.TabIndex = 249
        Label263.Text = "0.00"
        '
        'Label264
        '
        Label264.AutoSize = True
        Label264.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Label264.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label264.Location = New System.Drawing.Point(20, 0)
        Label264.Name = "Label264"
        Label264.Size = New System.Drawing.Size(142, 16)
        Label264.TabIndex = 248
        Label264.Text = ": Total Entrada Efectivo"
        '
        'Label265
        '
        Label265.AutoSize = True
        Label265.Font = New System.Drawing.Font("Gadugi", 10.5!, System.Drawing.FontStyle.Bold)
        Label265.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label265.Location = New System.Drawing.Point(250, 0)
        Label265.Name = "Label265"
        Label265.Size = New System.Drawing.Size(36, 18)
        Label265.TabIndex = 249
        Label265.Text = "0.00"
        '
        'DataGridView13
        '
        DataGridView13.AllowUserToAddRows = False
        DataGridView13.AllowUserToDeleteRows = False
        DataGridView13.AllowUserToResizeColumns = False
        DataGridView13.AllowUserToResizeRows = False
        DataGridViewCellStyle121.BackColor = System.Drawing.Color.White
        DataGridView13.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle121
        DataGridView13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridView13.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridView13.BackgroundColor = System.Drawing.Color.White
        DataGridView13.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridView13.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridView13.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle122.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        DataGridViewCellStyle122.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle122.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle122.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle122.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle122.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView13.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle122
        DataGridView13.ColumnHeadersHeight = 30
        DataGridView13.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView13.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridView13.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        DataGridView13.EnableHeadersVisualStyles = False
        DataGridView13.Location = New System.Drawing.Point(2, 39)
        DataGridView13.Name = "DataGridView13"
        DataGridView13.ReadOnly = True
        DataGridViewCellStyle123.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle123.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle123.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle123.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle123.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle123.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView13.RowHeadersDefaultCellStyle = DataGridViewCellStyle123
        DataGridView13.RowHeadersVisible = False
        DataGridView13.RowHeadersWidth = 20
        DataGridViewCellStyle124.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle124.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle124.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        DataGridView13.RowsDefaultCellStyle = DataGridViewCellStyle124
        DataGridView13.RowTemplate.DividerHeight = 1
        DataGridView13.RowTemplate.Height = 25
        DataGridView13.RowTemplate.ReadOnly = True
        DataGridView13.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView13.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView13.Size = New System.Drawing.Size(654, 460)
        DataGridView13.TabIndex = 298
        DataGridView13.VirtualMode = True
        '
        'TabPage35
        '
        TabPage35.Controls.Add(TableLayoutPanel39)
        TabPage35.Controls.Add(TabControl10)
        TabPage35.Location = New System.Drawing.Point(4, 27)
        TabPage35.Name = "TabPage35"
        TabPage35.Size = New System.Drawing.Size(656, 502)
        TabPage35.TabIndex = 4
        TabPage35.Text = "  Devolucion Efectivo  "
        TabPage35.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel39
        '
        TableLayoutPanel39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TableLayoutPanel39.ColumnCount = 2
        TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.083!))
        TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 56.917!))
        TableLayoutPanel39.Controls.Add(Label268, 1, 0)
        TableLayoutPanel39.Controls.Add(Label269, 0, 0)
        TableLayoutPanel39.Location = New System.Drawing.Point(318, 7)
        TableLayoutPanel39.Name = "TableLayoutPanel39"
        TableLayoutPanel39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TableLayoutPanel39.RowCount = 1
        TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        TableLayoutPanel39.Size = New System.Drawing.Size(335, 21)
        TableLayoutPanel39.TabIndex = 303
        '
        'Label268
        '
        Label268.AutoSize = True
        Label268.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Label268.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label268.Location = New System.Drawing.Point(27, 0)
        Label268.Name = "Label268"
        Label268.Size = New System.Drawing.Size(161, 16)
        Label268.TabIndex = 248
        Label268.Text = ": Total Devolucion Efectivo"
        '
        'Label269
        '
        Label269.AutoSize = True
        Label269.Font = New System.Drawing.Font("Gadugi", 11.5!, System.Drawing.FontStyle.Bold)
        Label269.ForeColor = System.Drawing.Color.Red
        Label269.Location = New System.Drawing.Point(292, 0)
        Label269.Name = "Label269"
        Label269.Size = New System.Drawing.Size(40, 19)
        Label269.TabIndex = 249
        Label269.Text = "0.00"
        '
        'TabControl10
        '
        TabControl10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TabControl10.Controls.Add(TabPage36)
        TabControl10.Controls.Add(TabPage37)
        TabControl10.Font = New System.Drawing.Font("Gadugi", 10.0!, System.Drawing.FontStyle.Bold)
        TabControl10.Location = New System.Drawing.Point(-2, 6)
        TabControl10.Name = "TabControl10"
        TabControl10.SelectedIndex = 0
        TabControl10.Size = New System.Drawing.Size(661, 500)
        TabControl10.TabIndex = 302
        '
        'TabPage36
        '
        TabPage36.Controls.Add(DataGridView32)
        TabPage36.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        TabPage36.Location = New System.Drawing.Point(4, 26)
        TabPage36.Name = "TabPage36"
        TabPage36.Padding = New System.Windows.Forms.Padding(3)
        TabPage36.Size = New System.Drawing.Size(653, 470)
        TabPage36.TabIndex = 0
        TabPage36.Text = "  Devoluciones  "
        TabPage36.UseVisualStyleBackColor = True
        '
        'DataGridView32
        '
        DataGridView32.AllowUserToAddRows = False
        DataGridView32.AllowUserToDeleteRows = False
        DataGridView32.AllowUserToResizeColumns = False
        DataGridView32.AllowUserToResizeRows = False
        DataGridViewCellStyle125.BackColor = System.Drawing.Color.White
        DataGridView32.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle125
        DataGridView32.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridView32.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridView32.BackgroundColor = System.Drawing.Color.White
        DataGridView32.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridView32.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridView32.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle126.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        DataGridViewCellStyle126.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle126.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle126.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle126.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle126.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView32.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle126
        DataGridView32.ColumnHeadersHeight = 30
        DataGridView32.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView32.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridView32.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        DataGridView32.EnableHeadersVisualStyles = False
        DataGridView32.Location = New System.Drawing.Point(0, 7)
        DataGridView32.Name = "DataGridView32"
        DataGridView32.ReadOnly = True
        DataGridViewCellStyle127.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle127.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle127.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle127.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle127.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle127.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView32.RowHeadersDefaultCellStyle = DataGridViewCellStyle127
        DataGridView32.RowHeadersVisible = False
        DataGridView32.RowHeadersWidth = 20
        DataGridViewCellStyle128.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle128.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle128.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        DataGridView32.RowsDefaultCellStyle = DataGridViewCellStyle128
        DataGridView32.RowTemplate.DividerHeight = 1
        DataGridView32.RowTemplate.Height = 25
        DataGridView32.RowTemplate.ReadOnly = True
        DataGridView32.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView32.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView32.Size = New System.Drawing.Size(654, 460)
        DataGridView32.TabIndex = 300
        DataGridView32.VirtualMode = True
        '
        'TabPage37
        '
        TabPage37.Controls.Add(DataGridView33)
        TabPage37.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        TabPage37.Location = New System.Drawing.Point(4, 26)
        TabPage37.Name = "TabPage37"
        TabPage37.Padding = New System.Windows.Forms.Padding(3)
        TabPage37.Size = New System.Drawing.Size(653, 470)
        TabPage37.TabIndex = 1
        TabPage37.Text = "  Productos  "
        TabPage37.UseVisualStyleBackColor = True
        '
        'DataGridView33
        '
        DataGridView33.AllowUserToAddRows = False
        DataGridView33.AllowUserToDeleteRows = False
        DataGridView33.AllowUserToResizeColumns = False
        DataGridView33.AllowUserToResizeRows = False
        DataGridViewCellStyle129.BackColor = System.Drawing.Color.White
        DataGridView33.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle129
        DataGridView33.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridView33.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridView33.BackgroundColor = System.Drawing.Color.White
        DataGridView33.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridView33.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridView33.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle130.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        DataGridViewCellStyle130.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle130.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle130.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle130.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle130.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView33.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle130
        DataGridView33.ColumnHeadersHeight = 30
        DataGridView33.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView33.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridView33.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        DataGridView33.EnableHeadersVisualStyles = False
        DataGridView33.Location = New System.Drawing.Point(0, 7)
        DataGridView33.Name = "DataGridView33"
        DataGridView33.ReadOnly = True
        DataGridViewCellStyle131.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle131.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle131.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle131.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle131.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle131.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView33.RowHeadersDefaultCellStyle = DataGridViewCellStyle131
        DataGridView33.RowHeadersVisible = False
        DataGridView33.RowHeadersWidth = 20
        DataGridViewCellStyle132.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle132.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle132.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        DataGridView33.RowsDefaultCellStyle = DataGridViewCellStyle132
        DataGridView33.RowTemplate.DividerHeight = 1
        DataGridView33.RowTemplate.Height = 25
        DataGridView33.RowTemplate.ReadOnly = True
        DataGridView33.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView33.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView33.Size = New System.Drawing.Size(654, 425)
        DataGridView33.TabIndex = 301
        DataGridView33.VirtualMode = True
        '
        'DataGridView20
        '
        DataGridView20.AllowUserToAddRows = False
        DataGridView20.AllowUserToDeleteRows = False
        DataGridView20.AllowUserToResizeColumns = False
        DataGridView20.AllowUserToResizeRows = False
        DataGridViewCellStyle133.BackColor = System.Drawing.Color.White
        DataGridView20.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle133
        DataGridView20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        DataGridView20.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridView20.BackgroundColor = System.Drawing.Color.White
        DataGridView20.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridView20.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridView20.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle134.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        DataGridViewCellStyle134.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle134.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle134.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle134.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle134.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView20.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle134
        DataGridView20.ColumnHeadersHeight = 30
        DataGridView20.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView20.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle135.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle135.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle135.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle135.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle135.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle135.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle135.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView20.DefaultCellStyle = DataGridViewCellStyle135
        DataGridView20.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        DataGridView20.EnableHeadersVisualStyles = False
        DataGridView20.Location = New System.Drawing.Point(1, 52)
        DataGridView20.Name = "DataGridView20"
        DataGridView20.ReadOnly = True
        DataGridViewCellStyle136.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle136.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle136.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle136.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle136.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle136.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView20.RowHeadersDefaultCellStyle = DataGridViewCellStyle136
        DataGridView20.RowHeadersVisible = False
        DataGridView20.RowHeadersWidth = 20
        DataGridViewCellStyle137.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle137.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle137.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        DataGridView20.RowsDefaultCellStyle = DataGridViewCellStyle137
        DataGridView20.RowTemplate.DividerHeight = 1
        DataGridView20.RowTemplate.Height = 25
        DataGridView20.RowTemplate.ReadOnly = True
        DataGridView20.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView20.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView20.Size = New System.Drawing.Size(519, 487)
        DataGridView20.TabIndex = 297
        DataGridView20.VirtualMode = True
        '
        'DateTimePicker11
        '
        DateTimePicker11.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimePicker11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimePicker11.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        DateTimePicker11.Location = New System.Drawing.Point(261, 13)
        DateTimePicker11.Name = "DateTimePicker11"
        DateTimePicker11.Size = New System.Drawing.Size(127, 27)
        DateTimePicker11.TabIndex = 295
        '
        'Label97
        '
        Label97.AutoSize = True
        Label97.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label97.Location = New System.Drawing.Point(205, 18)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(54, 19)
        Label97.TabIndex = 294
        Label97.Text = "Hasta :"
        '
        'DateTimePicker12
        '
        DateTimePicker12.CalendarFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimePicker12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimePicker12.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        DateTimePicker12.Location = New System.Drawing.Point(64, 13)
        DateTimePicker12.Name = "DateTimePicker12"
        DateTimePicker12.Size = New System.Drawing.Size(127, 27)
        DateTimePicker12.TabIndex = 293
        '
        'Label201
        '
        Label201.AutoSize = True
        Label201.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label201.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label201.Location = New System.Drawing.Point(4, 18)
        Label201.Name = "Label201"
        Label201.Size = New System.Drawing.Size(58, 19)
        Label201.TabIndex = 292
        Label201.Text = "Desde :"
        '
        'PictureBox35
        '
        PictureBox35.Cursor = System.Windows.Forms.Cursors.Hand
        PictureBox35.Image = My.Resources.Resources.Buscari
        PictureBox35.Location = New System.Drawing.Point(393, 12)
        PictureBox35.Name = "PictureBox35"
        PictureBox35.Size = New System.Drawing.Size(30, 30)
        PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox35.TabIndex = 296
        PictureBox35.TabStop = False
        '
        'TabPage39
        '
        TabPage39.Controls.Add(ReportViewer4)
        TabPage39.Controls.Add(ComboBox10)
        TabPage39.Controls.Add(Label281)
        TabPage39.Controls.Add(TextBox8)
        TabPage39.Controls.Add(Label279)
        TabPage39.Controls.Add(ReportViewer1)
        TabPage39.Controls.Add(PictureBox54)
        TabPage39.Location = New System.Drawing.Point(4, 22)
        TabPage39.Name = "TabPage39"
        TabPage39.Padding = New System.Windows.Forms.Padding(3)
        TabPage39.Size = New System.Drawing.Size(1189, 545)
        TabPage39.TabIndex = 6
        TabPage39.UseVisualStyleBackColor = True
        '
        'ReportViewer4
        '
        ReportViewer4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        ReportViewer4.BorderStyle = System.Windows.Forms.BorderStyle.None
        ReportViewer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.SACONFBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.Encabesado_VentaBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.Detalle_VentaBindingSource
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "CAPA_PRESENTACION.Report_Ticket2.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(197, -1)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(808, 542)
        Me.ReportViewer4.TabIndex = 314
        '
        'ComboBox10
        '
        ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox10.Font = New System.Drawing.Font("Gadugi", 11.25!)
        ComboBox10.FormattingEnabled = True
        ComboBox10.Items.AddRange(New Object() {"TICKET", "COTIZACION"})
        ComboBox10.Location = New System.Drawing.Point(11, 32)
        ComboBox10.Name = "ComboBox10"
        ComboBox10.Size = New System.Drawing.Size(144, 27)
        ComboBox10.TabIndex = 312
        '
        'Label281
        '
        Label281.AutoSize = True
        Label281.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label281.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label281.Location = New System.Drawing.Point(7, 9)
        Label281.Name = "Label281"
        Label281.Size = New System.Drawing.Size(128, 19)
        Label281.TabIndex = 311
        Label281.Text = "Tipo Documento :"
        '
        'TextBox8
        '
        TextBox8.BackColor = System.Drawing.Color.White
        TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        TextBox8.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox8.Location = New System.Drawing.Point(11, 87)
        TextBox8.Name = "TextBox8"
        TextBox8.Size = New System.Drawing.Size(144, 27)
        TextBox8.TabIndex = 309
        ToolTip1.SetToolTip(TextBox8, "Ingrese Busqueda")
        '
        'Label279
        '
        Label279.AutoSize = True
        Label279.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Label279.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label279.Location = New System.Drawing.Point(8, 67)
        Label279.Name = "Label279"
        Label279.Size = New System.Drawing.Size(63, 16)
        Label279.TabIndex = 308
        Label279.Text = "Numero :"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ReportDataSource4.Name = "DataSet1"
        ReportDataSource4.Value = Me.SACONFBindingSource
        ReportDataSource5.Name = "DataSet2"
        ReportDataSource5.Value = Me.Encabesado_VentaBindingSource
        ReportDataSource6.Name = "DataSet3"
        ReportDataSource6.Value = Me.Detalle_VentaBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "CAPA_PRESENTACION.Report_Cotizacion.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(197, -1)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(808, 542)
        Me.ReportViewer1.TabIndex = 227
        '
        'PictureBox54
        '
        PictureBox54.Cursor = System.Windows.Forms.Cursors.Hand
        PictureBox54.Image = My.Resources.Resources.Buscari
        PictureBox54.Location = New System.Drawing.Point(158, 86)
        PictureBox54.Name = "PictureBox54"
        PictureBox54.Size = New System.Drawing.Size(30, 30)
        PictureBox54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox54.TabIndex = 313
        PictureBox54.TabStop = False
        ToolTip1.SetToolTip(PictureBox54, "Busqueda")
        '
        'TabPage4
        '
        TabPage4.BackColor = System.Drawing.Color.Silver
        TabPage4.Controls.Add(Panel68)
        TabPage4.Controls.Add(Panel69)
        TabPage4.Controls.Add(Panel39)
        TabPage4.Controls.Add(Panel40)
        TabPage4.Controls.Add(Label10)
        TabPage4.Controls.Add(Panel9)
        TabPage4.Controls.Add(Panel10)
        TabPage4.Controls.Add(Panel7)
        TabPage4.Controls.Add(Panel8)
        TabPage4.Controls.Add(Panel58)
        TabPage4.Controls.Add(TabControl3)
        TabPage4.Location = New System.Drawing.Point(4, 22)
        TabPage4.Name = "TabPage4"
        TabPage4.Size = New System.Drawing.Size(1192, 598)
        TabPage4.TabIndex = 3
        TabPage4.Text = "d"
        '
        'Panel68
        '
        Panel68.BackColor = System.Drawing.Color.White
        Panel68.Location = New System.Drawing.Point(557, 8)
        Panel68.Name = "Panel68"
        Panel68.Size = New System.Drawing.Size(195, 4)
        Panel68.TabIndex = 288
        Panel68.Visible = False
        '
        'Panel69
        '
        Panel69.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Panel69.Controls.Add(Label222)
        Panel69.Cursor = System.Windows.Forms.Cursors.Hand
        Panel69.Location = New System.Drawing.Point(557, 13)
        Panel69.Name = "Panel69"
        Panel69.Size = New System.Drawing.Size(195, 32)
        Panel69.TabIndex = 287
        '
        'Label222
        '
        Label222.AutoSize = True
        Label222.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label222.ForeColor = System.Drawing.Color.White
        Label222.Location = New System.Drawing.Point(7, 3)
        Label222.Name = "Label222"
        Label222.Size = New System.Drawing.Size(180, 24)
        Label222.TabIndex = 4
        Label222.Text = "Creditos / Abonos"
        '
        'Panel39
        '
        Panel39.BackColor = System.Drawing.Color.White
        Panel39.Location = New System.Drawing.Point(296, 8)
        Panel39.Name = "Panel39"
        Panel39.Size = New System.Drawing.Size(260, 4)
        Panel39.TabIndex = 244
        Panel39.Visible = False
        '
        'Panel40
        '
        Panel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Panel40.Controls.Add(Label109)
        Panel40.Cursor = System.Windows.Forms.Cursors.Hand
        Panel40.Location = New System.Drawing.Point(296, 13)
        Panel40.Name = "Panel40"
        Panel40.Size = New System.Drawing.Size(260, 32)
        Panel40.TabIndex = 243
        '
        'Label109
        '
        Label109.AutoSize = True
        Label109.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label109.ForeColor = System.Drawing.Color.White
        Label109.Location = New System.Drawing.Point(3, 3)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(255, 24)
        Label109.TabIndex = 4
        Label109.Text = "Movimientos por Ranking"
        '
        'Label10
        '
        Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Gadugi", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.White
        Label10.Location = New System.Drawing.Point(979, 11)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(203, 22)
        Label10.TabIndex = 242
        Label10.Text = "Administra tus Clientes"
        '
        'Panel9
        '
        Panel9.BackColor = System.Drawing.Color.White
        Panel9.Location = New System.Drawing.Point(114, 8)
        Panel9.Name = "Panel9"
        Panel9.Size = New System.Drawing.Size(181, 4)
        Panel9.TabIndex = 239
        Panel9.Visible = False
        '
        'Panel10
        '
        Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Panel10.Controls.Add(Label7)
        Panel10.Cursor = System.Windows.Forms.Cursors.Hand
        Panel10.Location = New System.Drawing.Point(114, 13)
        Panel10.Name = "Panel10"
        Panel10.Size = New System.Drawing.Size(181, 32)
        Panel10.TabIndex = 238
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.White
        Label7.Location = New System.Drawing.Point(7, 3)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(165, 24)
        Label7.TabIndex = 4
        Label7.Text = "Historial Detalle"
        '
        'Panel7
        '
        Panel7.BackColor = System.Drawing.Color.White
        Panel7.Location = New System.Drawing.Point(1, 8)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(112, 4)
        Panel7.TabIndex = 237
        '
        'Panel8
        '
        Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Panel8.Controls.Add(Label6)
        Panel8.Cursor = System.Windows.Forms.Cursors.Hand
        Panel8.Location = New System.Drawing.Point(1, 13)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(112, 32)
        Panel8.TabIndex = 236
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.White
        Label6.Location = New System.Drawing.Point(8, 3)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(94, 24)
        Label6.TabIndex = 4
        Label6.Text = "Catálogo"
        '
        'Panel58
        '
        Panel58.BackColor = System.Drawing.Color.Silver
        Panel58.Location = New System.Drawing.Point(3, 11)
        Panel58.Name = "Panel58"
        Panel58.Size = New System.Drawing.Size(622, 33)
        Panel58.TabIndex = 286
        '
        'TabControl3
        '
        TabControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TabControl3.Controls.Add(TabPage8)
        TabControl3.Controls.Add(TabPage17)
        TabControl3.Controls.Add(TabPage18)
        TabControl3.Controls.Add(TabPage26)
        TabControl3.Location = New System.Drawing.Point(-5, 24)
        TabControl3.Name = "TabControl3"
        TabControl3.SelectedIndex = 0
        TabControl3.Size = New System.Drawing.Size(1197, 573)
        TabControl3.TabIndex = 1
        '
        'TabPage8
        '
        TabPage8.BackColor = System.Drawing.Color.White
        TabPage8.Controls.Add(PictureBox58)
        TabPage8.Controls.Add(TableLayoutPanel35)
        TabPage8.Controls.Add(DataGridView1)
        TabPage8.Controls.Add(Label11)
        TabPage8.Controls.Add(TableLayoutPanel2)
        TabPage8.Controls.Add(Button5)
        TabPage8.Controls.Add(Button4)
        TabPage8.Controls.Add(Button3)
        TabPage8.Controls.Add(Button1)
        TabPage8.Controls.Add(Button2)
        TabPage8.Controls.Add(txtbuscarcliente)
        TabPage8.Controls.Add(ShapeContainer4)
        TabPage8.Location = New System.Drawing.Point(4, 22)
        TabPage8.Name = "TabPage8"
        TabPage8.Padding = New System.Windows.Forms.Padding(3)
        TabPage8.Size = New System.Drawing.Size(1189, 547)
        TabPage8.TabIndex = 0
        TabPage8.Text = "a"
        '
        'PictureBox58
        '
        PictureBox58.AccessibleDescription = "Busqueda"
        PictureBox58.AccessibleName = "Busqueda"
        PictureBox58.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PictureBox58.Cursor = System.Windows.Forms.Cursors.Hand
        PictureBox58.Image = My.Resources.Resources.export
        PictureBox58.Location = New System.Drawing.Point(1136, 4)
        PictureBox58.Name = "PictureBox58"
        PictureBox58.Size = New System.Drawing.Size(42, 42)
        PictureBox58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox58.TabIndex = 288
        PictureBox58.TabStop = False
        PictureBox58.Tag = "Busqueda"
        ToolTip1.SetToolTip(PictureBox58, "Exportar")
        '
        'TableLayoutPanel35
        '
        TableLayoutPanel35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TableLayoutPanel35.ColumnCount = 2
        TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.30241!))
        TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.69759!))
        TableLayoutPanel35.Controls.Add(Label189, 0, 0)
        TableLayoutPanel35.Controls.Add(Label190, 1, 0)
        TableLayoutPanel35.Font = New System.Drawing.Font("Gadugi", 9.5!)
        TableLayoutPanel35.Location = New System.Drawing.Point(769, 6)
        TableLayoutPanel35.Name = "TableLayoutPanel35"
        TableLayoutPanel35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TableLayoutPanel35.RowCount = 1
        TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel35.Size = New System.Drawing.Size(291, 20)
        TableLayoutPanel35.TabIndex = 285
        '
        'Label189
        '
        Label189.AutoSize = True
        Label189.Font = New System.Drawing.Font("Gadugi", 10.25!)
        Label189.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label189.Location = New System.Drawing.Point(272, 0)
        Label189.Name = "Label189"
        Label189.Size = New System.Drawing.Size(16, 17)
        Label189.TabIndex = 249
        Label189.Text = "0"
        '
        'Label190
        '
        Label190.AutoSize = True
        Label190.Font = New System.Drawing.Font("Gadugi", 10.25!)
        Label190.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label190.Location = New System.Drawing.Point(47, 0)
        Label190.Name = "Label190"
        Label190.Size = New System.Drawing.Size(147, 17)
        Label190.TabIndex = 248
        Label190.Text = ": Total Saldo Pendiente"
        '
        'DataGridView1
        '
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.AllowUserToDeleteRows = False
        DataGridView1.AllowUserToResizeColumns = False
        DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle138.BackColor = System.Drawing.Color.White
        DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle138
        DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle139.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        DataGridViewCellStyle139.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle139.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle139.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle139.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle139.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle139
        DataGridView1.ColumnHeadersHeight = 30
        DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle140.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle140.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle140.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle140.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle140.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle140.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle140.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView1.DefaultCellStyle = DataGridViewCellStyle140
        DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.Location = New System.Drawing.Point(1, 49)
        DataGridView1.Name = "DataGridView1"
        DataGridView1.ReadOnly = True
        DataGridViewCellStyle141.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle141.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle141.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle141.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle141.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle141.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle141
        DataGridView1.RowHeadersVisible = False
        DataGridView1.RowHeadersWidth = 20
        DataGridViewCellStyle142.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle142.Font = New System.Drawing.Font("Calibri Light", 11.25!)
        DataGridViewCellStyle142.Padding = New System.Windows.Forms.Padding(3, 0, 2, 0)
        DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle142
        DataGridView1.RowTemplate.DividerHeight = 1
        DataGridView1.RowTemplate.Height = 25
        DataGridView1.RowTemplate.ReadOnly = True
        DataGridView1.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView1.Size = New System.Drawing.Size(1057, 495)
        DataGridView1.TabIndex = 205
        DataGridView1.VirtualMode = True
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label11.Location = New System.Drawing.Point(4, 15)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(109, 19)
        Label11.TabIndex = 252
        Label11.Text = "Buscar Cliente :"
        '
        'TableLayoutPanel2
        '
        TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TableLayoutPanel2.ColumnCount = 2
        TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        TableLayoutPanel2.Controls.Add(Label13, 0, 0)
        TableLayoutPanel2.Controls.Add(Label14, 1, 0)
        TableLayoutPanel2.Location = New System.Drawing.Point(825, 26)
        TableLayoutPanel2.Name = "TableLayoutPanel2"
        TableLayoutPanel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TableLayoutPanel2.RowCount = 1
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel2.Size = New System.Drawing.Size(235, 20)
        TableLayoutPanel2.TabIndex = 251
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Gadugi", 10.25!)
        Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label13.Location = New System.Drawing.Point(216, 0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(16, 17)
        Label13.TabIndex = 249
        Label13.Text = "0"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Gadugi", 10.25!)
        Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label14.Location = New System.Drawing.Point(41, 0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(97, 17)
        Label14.TabIndex = 248
        Label14.Text = ": Total Clientes"
        '
        'Button5
        '
        Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Button5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button5.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button5.ForeColor = System.Drawing.Color.White
        Button5.Image = My.Resources.Resources.Detalle
        Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button5.Location = New System.Drawing.Point(1068, 213)
        Button5.Name = "Button5"
        Button5.Size = New System.Drawing.Size(115, 40)
        Button5.TabIndex = 209
        Button5.Text = "   Detalle"
        Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button4.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button4.ForeColor = System.Drawing.Color.White
        Button4.Image = My.Resources.Resources.impresoras
        Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button4.Location = New System.Drawing.Point(1068, 500)
        Button4.Name = "Button4"
        Button4.Size = New System.Drawing.Size(115, 40)
        Button4.TabIndex = 211
        Button4.Text = " Exportar"
        Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button4.UseVisualStyleBackColor = False
        Button4.Visible = False
        '
        'Button3
        '
        Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button3.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button3.ForeColor = System.Drawing.Color.White
        Button3.Image = My.Resources.Resources.quitar
        Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button3.Location = New System.Drawing.Point(1068, 168)
        Button3.Name = "Button3"
        Button3.Size = New System.Drawing.Size(115, 40)
        Button3.TabIndex = 208
        Button3.Text = "  Eliminar"
        Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button3.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button1.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button1.ForeColor = System.Drawing.Color.White
        Button1.Image = My.Resources.Resources.update
        Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button1.Location = New System.Drawing.Point(1068, 123)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(115, 40)
        Button1.TabIndex = 207
        Button1.Text = "Modificar"
        Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button2.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button2.ForeColor = System.Drawing.Color.White
        Button2.Image = My.Resources.Resources.agregar
        Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button2.Location = New System.Drawing.Point(1068, 78)
        Button2.Name = "Button2"
        Button2.Size = New System.Drawing.Size(115, 40)
        Button2.TabIndex = 206
        Button2.Text = " Agregar"
        Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button2.UseVisualStyleBackColor = False
        '
        'txtbuscarcliente
        '
        txtbuscarcliente.BackColor = System.Drawing.Color.White
        txtbuscarcliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtbuscarcliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtbuscarcliente.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtbuscarcliente.Location = New System.Drawing.Point(116, 11)
        txtbuscarcliente.Name = "txtbuscarcliente"
        txtbuscarcliente.Size = New System.Drawing.Size(243, 27)
        txtbuscarcliente.TabIndex = 204
        '
        'ShapeContainer4
        '
        ShapeContainer4.Location = New System.Drawing.Point(3, 3)
        ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer4.Name = "ShapeContainer4"
        ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {LineShape3})
        ShapeContainer4.Size = New System.Drawing.Size(1183, 541)
        ShapeContainer4.TabIndex = 255
        ShapeContainer4.TabStop = False
        '
        'LineShape3
        '
        LineShape3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        LineShape3.BorderColor = System.Drawing.Color.Silver
        LineShape3.Name = "LineShape3"
        LineShape3.X1 = 1055
        LineShape3.X2 = 1055
        LineShape3.Y1 = 47
        LineShape3.Y2 = 549
        '
        'TabPage17
        '
        TabPage17.Controls.Add(Label288)
        TabPage17.Controls.Add(Label289)
        TabPage17.Controls.Add(TableLayoutPanel40)
        TabPage17.Controls.Add(Label293)
        TabPage17.Controls.Add(TextBox29)
        TabPage17.Controls.Add(DateTimePicker18)
        TabPage17.Controls.Add(Label294)
        TabPage17.Controls.Add(DateTimePicker19)
        TabPage17.Controls.Add(Label295)
        TabPage17.Controls.Add(DataGridView15)
        TabPage17.Controls.Add(PictureBox63)
        TabPage17.Controls.Add(PictureBox64)
        TabPage17.Location = New System.Drawing.Point(4, 22)
        TabPage17.Name = "TabPage17"
        TabPage17.Size = New System.Drawing.Size(1189, 547)
        TabPage17.TabIndex = 2
        TabPage17.UseVisualStyleBackColor = True
        '
        'Label288
        '
        Label288.AutoSize = True
        Label288.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Label288.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label288.Location = New System.Drawing.Point(376, -1)
        Label288.Name = "Label288"
        Label288.Size = New System.Drawing.Size(46, 16)
        Label288.TabIndex = 249
        Label288.Text = "Clave :"
        Label288.Visible = False
        '
        'Label289
        '
        Label289.AutoSize = True
        Label289.Font = New System.Drawing.Font("Gadugi", 9.5!, System.Drawing.FontStyle.Bold)
        Label289.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label289.Location = New System.Drawing.Point(469, -1)
        Label289.Name = "Label289"
        Label289.Size = New System.Drawing.Size(13, 17)
        Label289.TabIndex = 249
        Label289.Text = "-"
        Label289.Visible = False
        '
        'TableLayoutPanel40
        '
        TableLayoutPanel40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TableLayoutPanel40.ColumnCount = 2
        TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        TableLayoutPanel40.Controls.Add(Label287, 0, 0)
        TableLayoutPanel40.Controls.Add(Label290, 1, 1)
        TableLayoutPanel40.Controls.Add(Label291, 1, 0)
        TableLayoutPanel40.Controls.Add(Label292, 0, 1)
        TableLayoutPanel40.Location = New System.Drawing.Point(718, 3)
        TableLayoutPanel40.Name = "TableLayoutPanel40"
        TableLayoutPanel40.RowCount = 2
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel40.Size = New System.Drawing.Size(404, 46)
        TableLayoutPanel40.TabIndex = 317
        '
        'Label287
        '
        Label287.AutoSize = True
        Label287.Font = New System.Drawing.Font("Gadugi", 9.5!)
        Label287.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label287.Location = New System.Drawing.Point(3, 0)
        Label287.Name = "Label287"
        Label287.Size = New System.Drawing.Size(83, 16)
    End Sub

End Class
