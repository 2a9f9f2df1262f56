Partial Class Principal2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage32.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.TabControl9.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        CType(Me.DataGridView30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage34.SuspendLayout()
        CType(Me.DataGridView31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage31.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        CType(Me.DataGridView29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage30.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        CType(Me.DataGridView13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage35.SuspendLayout()
        Me.TableLayoutPanel39.SuspendLayout()
        Me.TabControl10.SuspendLayout()
        Me.TabPage36.SuspendLayout()
        CType(Me.DataGridView32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage37.SuspendLayout()
        CType(Me.DataGridView33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage39.SuspendLayout()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel69.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel35.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TableLayoutPanel40.SuspendLayout()
        CType(Me.DataGridView15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel37.SuspendLayout()
        CType(Me.DataGridView12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage26.SuspendLayout()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel12.SuspendLayout()
        CType(Me.DataGridView26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl7.SuspendLayout()
        Me.TabPage27.SuspendLayout()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage28.SuspendLayout()
        Me.TableLayoutPanel36.SuspendLayout()
        CType(Me.DataGridView28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Panel72.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel82.SuspendLayout()
        Me.Panel63.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage21.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        CType(Me.DataGridView22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        CType(Me.DataGridView21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage24.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.Panel53.SuspendLayout()
        CType(Me.DataGridView23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage38.SuspendLayout()
        Me.Panel74.SuspendLayout()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel73.SuspendLayout()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel83.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Inventario_GeneralBindingSource
        '
        Me.Inventario_GeneralBindingSource.DataMember = "Inventario_General"
        Me.Inventario_GeneralBindingSource.DataSource = Me.BD_GalronexDataSet
        '
        'BD_GalronexDataSet
        '
        Me.BD_GalronexDataSet.DataSetName = "BD_GalronexDataSet"
        Me.BD_GalronexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TOP_CantidadInventarioBindingSource
        '
        Me.TOP_CantidadInventarioBindingSource.DataMember = "TOP_CantidadInventario"
        Me.TOP_CantidadInventarioBindingSource.DataSource = Me.BD_GalronexDataSet
        '
        'TOP_CostoInventarioBindingSource
        '
        Me.TOP_CostoInventarioBindingSource.DataMember = "TOP_CostoInventario"
        Me.TOP_CostoInventarioBindingSource.DataSource = Me.BD_GalronexDataSet
        '
        'Dashboard_GeneralBindingSource
        '
        Me.Dashboard_GeneralBindingSource.DataMember = "Dashboard_General"
        Me.Dashboard_GeneralBindingSource.DataSource = Me.BD_GalronexDataSet
        '
        'Dashboard_TopProductoBindingSource
        '
        Me.Dashboard_TopProductoBindingSource.DataMember = "Dashboard_TopProducto"
        Me.Dashboard_TopProductoBindingSource.DataSource = Me.BD_GalronexDataSet
        '
        'Dashboard_Mes_UtilidadBindingSource
        '
        Me.Dashboard_Mes_UtilidadBindingSource.DataMember = "Dashboard_Mes_Utilidad"
        Me.Dashboard_Mes_UtilidadBindingSource.DataSource = Me.BD_GalronexDataSet
        '
        'SACONFBindingSource
        '
        Me.SACONFBindingSource.DataMember = "SACONF"
        Me.SACONFBindingSource.DataSource = Me.BD_GalronexDataSet
        '
        'Encabesado_VentaBindingSource
        '
        Me.Encabesado_VentaBindingSource.DataMember = "Encabesado_Venta"
        Me.Encabesado_VentaBindingSource.DataSource = Me.BD_GalronexDataSet
        '
        'Detalle_VentaBindingSource
        '
        Me.Detalle_VentaBindingSource.DataMember = "Detalle_Venta"
        Me.Detalle_VentaBindingSource.DataSource = Me.BD_GalronexDataSet
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Gadugi", 17.25!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1180, 26)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Nombre"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.TXTNIVEL1)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel1.Controls.Add(Me.Button66)
        Me.Panel1.Location = New System.Drawing.Point(1, 707)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1187, 24)
        Me.Panel1.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Gadugi", 8.75!)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(4, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(123, 16)
        Me.Label9.TabIndex = 228
        Me.Label9.Text = "POS Venta Version 3.7"
        '
        'TXTNIVEL1
        '
        Me.TXTNIVEL1.AutoSize = True
        Me.TXTNIVEL1.Font = New System.Drawing.Font("Gadugi", 9.75!)
        Me.TXTNIVEL1.ForeColor = System.Drawing.Color.White
        Me.TXTNIVEL1.Location = New System.Drawing.Point(210, 6)
        Me.TXTNIVEL1.Name = "TXTNIVEL1"
        Me.TXTNIVEL1.Size = New System.Drawing.Size(44, 16)
        Me.TXTNIVEL1.TabIndex = 227
        Me.TXTNIVEL1.Text = "Nivel :"
        Me.TXTNIVEL1.Visible = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label20)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label22)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(778, 2)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(358, 19)
        Me.FlowLayoutPanel1.TabIndex = 201
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gadugi", 10.25!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(317, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 17)
        Me.Label5.TabIndex = 199
        Me.Label5.Text = "Hora"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(270, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 16)
        Me.Label20.TabIndex = 199
        Me.Label20.Text = "Fecha"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(208, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 16)
        Me.Label22.TabIndex = 199
        Me.Label22.Text = "Estacion"
        Me.Label22.Visible = False
        '
        'Button66
        '
        Me.Button66.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button66.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button66.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button66.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.ForeColor = System.Drawing.Color.White
        Me.Button66.Image = My.Resources.Resources.recordatorio
        Me.Button66.Location = New System.Drawing.Point(1136, 0)
        Me.Button66.Margin = New System.Windows.Forms.Padding(0)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(50, 23)
        Me.Button66.TabIndex = 328
        Me.Button66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button66, "Recordatorio")
        Me.Button66.UseVisualStyleBackColor = False
        '
        'usuariotxt
        '
        Me.usuariotxt.AutoSize = True
        Me.usuariotxt.Font = New System.Drawing.Font("Gadugi", 9.75!)
        Me.usuariotxt.ForeColor = System.Drawing.Color.White
        Me.usuariotxt.Location = New System.Drawing.Point(51, 11)
        Me.usuariotxt.Name = "usuariotxt"
        Me.usuariotxt.Size = New System.Drawing.Size(53, 16)
        Me.usuariotxt.TabIndex = 198
        Me.usuariotxt.Text = "Usuario"
        '
        'Txtnivel
        '
        Me.Txtnivel.AutoSize = True
        Me.Txtnivel.Font = New System.Drawing.Font("Gadugi", 9.75!)
        Me.Txtnivel.ForeColor = System.Drawing.Color.White
        Me.Txtnivel.Location = New System.Drawing.Point(51, 33)
        Me.Txtnivel.Name = "Txtnivel"
        Me.Txtnivel.Size = New System.Drawing.Size(44, 16)
        Me.Txtnivel.TabIndex = 226
        Me.Txtnivel.Text = "Nivel :"
        '
        'Label41
        '
        Me.Label41.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Gadugi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label41.Location = New System.Drawing.Point(1, 39)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(1180, 16)
        Me.Label41.TabIndex = 225
        Me.Label41.Text = "-"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label40
        '
        Me.Label40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.Font = New System.Drawing.Font("Gadugi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label40.Location = New System.Drawing.Point(0, 24)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(1182, 16)
        Me.Label40.TabIndex = 224
        Me.Label40.Text = "-"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.PictureBox4)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel3.Location = New System.Drawing.Point(0, 71)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(210, 40)
        Me.Panel3.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gadugi", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(25, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 32)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "F1 CAJA"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.appbar_money
        Me.PictureBox4.Location = New System.Drawing.Point(143, -3)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 204
        Me.PictureBox4.TabStop = False
        '
        'codusutxt
        '
        Me.codusutxt.AutoSize = True
        Me.codusutxt.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codusutxt.ForeColor = System.Drawing.Color.White
        Me.codusutxt.Location = New System.Drawing.Point(856, 11)
        Me.codusutxt.Name = "codusutxt"
        Me.codusutxt.Size = New System.Drawing.Size(54, 16)
        Me.codusutxt.TabIndex = 201
        Me.codusutxt.Text = "CodUsu"
        Me.codusutxt.Visible = False
        '
        'codventxt
        '
        Me.codventxt.AutoSize = True
        Me.codventxt.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codventxt.ForeColor = System.Drawing.Color.White
        Me.codventxt.Location = New System.Drawing.Point(856, 30)
        Me.codventxt.Name = "codventxt"
        Me.codventxt.Size = New System.Drawing.Size(54, 16)
        Me.codventxt.TabIndex = 202
        Me.codventxt.Text = "CodVen"
        Me.codventxt.Visible = False
        '
        'nomusu
        '
        Me.nomusu.AutoSize = True
        Me.nomusu.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nomusu.ForeColor = System.Drawing.Color.White
        Me.nomusu.Location = New System.Drawing.Point(914, 10)
        Me.nomusu.Name = "nomusu"
        Me.nomusu.Size = New System.Drawing.Size(54, 16)
        Me.nomusu.TabIndex = 220
        Me.nomusu.Text = "nomusu"
        Me.nomusu.Visible = False
        '
        'nomven
        '
        Me.nomven.AutoSize = True
        Me.nomven.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nomven.ForeColor = System.Drawing.Color.White
        Me.nomven.Location = New System.Drawing.Point(914, 30)
        Me.nomven.Name = "nomven"
        Me.nomven.Size = New System.Drawing.Size(54, 16)
        Me.nomven.TabIndex = 221
        Me.nomven.Text = "nomven"
        Me.nomven.Visible = False
        '
        'LineShape1
        '
        Me.LineShape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.ButtonFace
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 1186
        Me.LineShape1.Y1 = 56
        Me.LineShape1.Y2 = 56
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.Location = New System.Drawing.Point(0, 64)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(210, 6)
        Me.Panel14.TabIndex = 225
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.White
        Me.Panel15.Location = New System.Drawing.Point(209, 64)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(210, 6)
        Me.Panel15.TabIndex = 227
        Me.Panel15.Visible = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.Location = New System.Drawing.Point(417, 64)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(210, 6)
        Me.Panel17.TabIndex = 229
        Me.Panel17.Visible = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.Panel18.Controls.Add(Me.Label46)
        Me.Panel18.Controls.Add(Me.PictureBox13)
        Me.Panel18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel18.Location = New System.Drawing.Point(417, 71)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(210, 40)
        Me.Panel18.TabIndex = 228
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Gadugi", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(22, 6)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(122, 28)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "F3 Ventas"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.divisa
        Me.PictureBox13.Location = New System.Drawing.Point(150, 5)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 204
        Me.PictureBox13.TabStop = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.Location = New System.Drawing.Point(627, 64)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(210, 6)
        Me.Panel19.TabIndex = 231
        Me.Panel19.Visible = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.Panel20.Controls.Add(Me.Label49)
        Me.Panel20.Controls.Add(Me.Label47)
        Me.Panel20.Controls.Add(Me.PictureBox14)
        Me.Panel20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel20.Location = New System.Drawing.Point(627, 71)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(210, 40)
        Me.Panel20.TabIndex = 230
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Gadugi", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(-343, 5)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(168, 31)
        Me.Label49.TabIndex = 4
        Me.Label49.Text = "F2 Inventario"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Gadugi", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(19, 6)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(135, 28)
        Me.Label47.TabIndex = 4
        Me.Label47.Text = "F4 Clientes"
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.cliente
        Me.PictureBox14.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 204
        Me.PictureBox14.TabStop = False
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.White
        Me.Panel21.Location = New System.Drawing.Point(837, 64)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(210, 6)
        Me.Panel21.TabIndex = 233
        Me.Panel21.Visible = False
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Panel22.Controls.Add(Me.PictureBox15)
        Me.Panel22.Controls.Add(Me.Label48)
        Me.Panel22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel22.Location = New System.Drawing.Point(837, 71)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(210, 40)
        Me.Panel22.TabIndex = 232
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resources.Configurar
        Me.PictureBox15.Location = New System.Drawing.Point(155, 5)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 204
        Me.PictureBox15.TabStop = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Gadugi", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(24, 6)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(128, 28)
        Me.Label48.TabIndex = 4
        Me.Label48.Text = "F5 Config."
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(-5, 90)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1200, 624)
        Me.TabControl1.TabIndex = 234
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.SplitContainer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1192, 598)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "a"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.SplitContainer1.Location = New System.Drawing.Point(1, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button64)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button63)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button62)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button61)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtdescuento)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel81)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button10)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtpuntos)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtspuntos)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtsaldos)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtNombreImpresora)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox23)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label171)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label172)
        Me.SplitContainer1.Panel1.Controls.Add(Me.FlowLayoutPanel9)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button33)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox33)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button32)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtcodigocliente)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button34)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox27)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button35)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button30)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox26)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtsaldoDataGrid)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TxtCodubicacion)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TxtCodigoBarra)
        Me.SplitContainer1.Panel1.Controls.Add(Me.FlowLayoutPanel8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label88)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label87)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label86)
        Me.SplitContainer1.Panel1.Controls.Add(Me.FlowLayoutPanel7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox22)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox21)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox20)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button58)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button57)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button56)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button40)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button41)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button51)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button28)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button36)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel37)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button27)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button37)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button29)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button31)
        Me.SplitContainer1.Size = New System.Drawing.Size(1187, 595)
        Me.SplitContainer1.SplitterDistance = 859
        Me.SplitContainer1.TabIndex = 293
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Button64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button64.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button64.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.ForeColor = System.Drawing.Color.White
        Me.Button64.Image = My.Resources.Resources.agregar
        Me.Button64.Location = New System.Drawing.Point(446, 72)
        Me.Button64.Margin = New System.Windows.Forms.Padding(0)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(30, 30)
        Me.Button64.TabIndex = 335
        Me.Button64.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button64, "Registrar Cliente")
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Button63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button63.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button63.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.ForeColor = System.Drawing.Color.White
        Me.Button63.Image = My.Resources.Resources.lupa
        Me.Button63.Location = New System.Drawing.Point(413, 72)
        Me.Button63.Margin = New System.Windows.Forms.Padding(0)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(30, 30)
        Me.Button63.TabIndex = 334
        Me.Button63.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button63, "Buscar")
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Button62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button62.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Button62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button62.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.ForeColor = System.Drawing.Color.White
        Me.Button62.Image = My.Resources.Resources.lupa
        Me.Button62.Location = New System.Drawing.Point(413, 125)
        Me.Button62.Margin = New System.Windows.Forms.Padding(0)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(30, 30)
        Me.Button62.TabIndex = 333
        Me.Button62.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button62, "Buscar")
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Button61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button61.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button61.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.ForeColor = System.Drawing.Color.White
        Me.Button61.Image = My.Resources.Resources.lupa
        Me.Button61.Location = New System.Drawing.Point(413, 16)
        Me.Button61.Margin = New System.Windows.Forms.Padding(0)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(30, 30)
        Me.Button61.TabIndex = 332
        Me.Button61.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button61, "Buscar")
        Me.Button61.UseVisualStyleBackColor = False
        '
        'txtdescuento
        '
        Me.txtdescuento.AutoSize = True
        Me.txtdescuento.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.txtdescuento.ForeColor = System.Drawing.Color.Black
        Me.txtdescuento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtdescuento.Location = New System.Drawing.Point(171, 53)
        Me.txtdescuento.Name = "txtdescuento"
        Me.txtdescuento.Size = New System.Drawing.Size(17, 19)
        Me.txtdescuento.TabIndex = 330
        Me.txtdescuento.Text = "0"
        Me.txtdescuento.Visible = False
        '
        'Panel81
        '
        Me.Panel81.Controls.Add(Me.lblnota5)
        Me.Panel81.Controls.Add(Me.lblnota4)
        Me.Panel81.Controls.Add(Me.lblnota3)
        Me.Panel81.Controls.Add(Me.lblnota2)
        Me.Panel81.Controls.Add(Me.lblnota1)
        Me.Panel81.Controls.Add(Me.txtnota5)
        Me.Panel81.Controls.Add(Me.txtnota4)
        Me.Panel81.Controls.Add(Me.txtnota3)
        Me.Panel81.Controls.Add(Me.txtnota2)
        Me.Panel81.Controls.Add(Me.txtnota1)
        Me.Panel81.Location = New System.Drawing.Point(274, 247)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(276, 109)
        Me.Panel81.TabIndex = 329
        Me.Panel81.Visible = False
        '
        'lblnota5
        '
        Me.lblnota5.AutoSize = True
        Me.lblnota5.Location = New System.Drawing.Point(30, 86)
        Me.lblnota5.Name = "lblnota5"
        Me.lblnota5.Size = New System.Drawing.Size(13, 13)
        Me.lblnota5.TabIndex = 333
        Me.lblnota5.Text = "0"
        '
        'lblnota4
        '
        Me.lblnota4.AutoSize = True
        Me.lblnota4.Location = New System.Drawing.Point(30, 52)
        Me.lblnota4.Name = "lblnota4"
        Me.lblnota4.Size = New System.Drawing.Size(13, 13)
        Me.lblnota4.TabIndex = 332
        Me.lblnota4.Text = "0"
        '
        'lblnota3
        '
        Me.lblnota3.AutoSize = True
        Me.lblnota3.Location = New System.Drawing.Point(30, 39)
        Me.lblnota3.Name = "lblnota3"
        Me.lblnota3.Size = New System.Drawing.Size(13, 13)
        Me.lblnota3.TabIndex = 331
        Me.lblnota3.Text = "0"
        '
        'lblnota2
        '
        Me.lblnota2.AutoSize = True
        Me.lblnota2.Location = New System.Drawing.Point(30, 25)
        Me.lblnota2.Name = "lblnota2"
        Me.lblnota2.Size = New System.Drawing.Size(13, 13)
        Me.lblnota2.TabIndex = 330
        Me.lblnota2.Text = "0"
        '
        'lblnota1
        '
        Me.lblnota1.AutoSize = True
        Me.lblnota1.Location = New System.Drawing.Point(30, 10)
        Me.lblnota1.Name = "lblnota1"
        Me.lblnota1.Size = New System.Drawing.Size(13, 13)
        Me.lblnota1.TabIndex = 329
        Me.lblnota1.Text = "0"
        '
        'txtnota5
        '
        Me.txtnota5.Location = New System.Drawing.Point(101, 86)
        Me.txtnota5.Name = "txtnota5"
        Me.txtnota5.Size = New System.Drawing.Size(100, 20)
        Me.txtnota5.TabIndex = 328
        Me.txtnota5.Visible = False
        '
        'txtnota4
        '
        Me.txtnota4.Location = New System.Drawing.Point(101, 64)
        Me.txtnota4.Name = "txtnota4"
        Me.txtnota4.Size = New System.Drawing.Size(100, 20)
        Me.txtnota4.TabIndex = 327
        Me.txtnota4.Visible = False
        '
        'txtnota3
        '
        Me.txtnota3.Location = New System.Drawing.Point(101, 42)
        Me.txtnota3.Name = "txtnota3"
        Me.txtnota3.Size = New System.Drawing.Size(100, 20)
        Me.txtnota3.TabIndex = 326
        Me.txtnota3.Visible = False
        '
        'txtnota2
        '
        Me.txtnota2.Location = New System.Drawing.Point(101, 25)
        Me.txtnota2.Name = "txtnota2"
        Me.txtnota2.Size = New System.Drawing.Size(100, 20)
        Me.txtnota2.TabIndex = 325
        Me.txtnota2.Visible = False
        '
        'txtnota1
        '
        Me.txtnota1.Location = New System.Drawing.Point(103, 3)
        Me.txtnota1.Name = "txtnota1"
        Me.txtnota1.Size = New System.Drawing.Size(100, 20)
        Me.txtnota1.TabIndex = 324
        Me.txtnota1.Visible = False
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Image = My.Resources.Resources.Precios
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.Location = New System.Drawing.Point(377, 551)
        Me.Button10.Name = "Button10"
        Me.Button10.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Button10.Size = New System.Drawing.Size(124, 42)
        Me.Button10.TabIndex = 328
        Me.Button10.Text = "Precio 1,2,3"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button10, "Informacion de Precios")
        Me.Button10.UseVisualStyleBackColor = False
        '
        'txtpuntos
        '
        Me.txtpuntos.AutoSize = True
        Me.txtpuntos.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.txtpuntos.ForeColor = System.Drawing.Color.Black
        Me.txtpuntos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtpuntos.Location = New System.Drawing.Point(39, 52)
        Me.txtpuntos.Name = "txtpuntos"
        Me.txtpuntos.Size = New System.Drawing.Size(21, 19)
        Me.txtpuntos.TabIndex = 327
        Me.txtpuntos.Text = " 0"
        Me.txtpuntos.Visible = False
        '
        'txtspuntos
        '
        Me.txtspuntos.AutoSize = True
        Me.txtspuntos.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.txtspuntos.ForeColor = System.Drawing.Color.Black
        Me.txtspuntos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtspuntos.Location = New System.Drawing.Point(58, 57)
        Me.txtspuntos.Name = "txtspuntos"
        Me.txtspuntos.Size = New System.Drawing.Size(21, 19)
        Me.txtspuntos.TabIndex = 326
        Me.txtspuntos.Text = " 0"
        Me.txtspuntos.Visible = False
        '
        'txtsaldos
        '
        Me.txtsaldos.AutoSize = True
        Me.txtsaldos.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.txtsaldos.ForeColor = System.Drawing.Color.Black
        Me.txtsaldos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtsaldos.Location = New System.Drawing.Point(89, 53)
        Me.txtsaldos.Name = "txtsaldos"
        Me.txtsaldos.Size = New System.Drawing.Size(21, 19)
        Me.txtsaldos.TabIndex = 325
        Me.txtsaldos.Text = " 0"
        Me.txtsaldos.Visible = False
        '
        'txtNombreImpresora
        '
        Me.txtNombreImpresora.AutoSize = True
        Me.txtNombreImpresora.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreImpresora.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNombreImpresora.Location = New System.Drawing.Point(38, 2)
        Me.txtNombreImpresora.Name = "txtNombreImpresora"
        Me.txtNombreImpresora.Size = New System.Drawing.Size(131, 19)
        Me.txtNombreImpresora.TabIndex = 324
        Me.txtNombreImpresora.Text = "NombreImpresora"
        Me.txtNombreImpresora.Visible = False
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(625, 525)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(100, 20)
        Me.TextBox23.TabIndex = 323
        Me.TextBox23.Visible = False
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.Label171.ForeColor = System.Drawing.Color.Black
        Me.Label171.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label171.Location = New System.Drawing.Point(77, 111)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(17, 19)
        Me.Label171.TabIndex = 321
        Me.Label171.Text = "0"
        Me.Label171.Visible = False
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label172.Location = New System.Drawing.Point(62, 130)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(81, 19)
        Me.Label172.TabIndex = 320
        Me.Label172.Text = "Vendedor :"
        '
        'FlowLayoutPanel9
        '
        Me.FlowLayoutPanel9.BackColor = System.Drawing.Color.Silver
        Me.FlowLayoutPanel9.Controls.Add(Me.Label173)
        Me.FlowLayoutPanel9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlowLayoutPanel9.ForeColor = System.Drawing.Color.Black
        Me.FlowLayoutPanel9.Location = New System.Drawing.Point(146, 125)
        Me.FlowLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel9.Name = "FlowLayoutPanel9"
        Me.FlowLayoutPanel9.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.FlowLayoutPanel9.Size = New System.Drawing.Size(267, 30)
        Me.FlowLayoutPanel9.TabIndex = 319
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label173.ForeColor = System.Drawing.Color.Black
        Me.Label173.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label173.Location = New System.Drawing.Point(1, 5)
        Me.Label173.Margin = New System.Windows.Forms.Padding(1, 1, 3, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(107, 18)
        Me.Label173.TabIndex = 0
        Me.Label173.Text = "Publico General"
        '
        'Button33
        '
        Me.Button33.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button33.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.White
        Me.Button33.Image = My.Resources.Resources.cantidades
        Me.Button33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button33.Location = New System.Drawing.Point(252, 551)
        Me.Button33.Name = "Button33"
        Me.Button33.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Button33.Size = New System.Drawing.Size(124, 42)
        Me.Button33.TabIndex = 271
        Me.Button33.Text = "  Cantidad"
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button33, "Ingresar Cantidad")
        Me.Button33.UseVisualStyleBackColor = False
        '
        'PictureBox33
        '
        Me.PictureBox33.Image = My.Resources.Resources.empleado
        Me.PictureBox33.Location = New System.Drawing.Point(17, 120)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabIndex = 318
        Me.PictureBox33.TabStop = False
        '
        'Button32
        '
        Me.Button32.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button32.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.Image = My.Resources.Resources.Detalle
        Me.Button32.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button32.Location = New System.Drawing.Point(127, 551)
        Me.Button32.Name = "Button32"
        Me.Button32.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Button32.Size = New System.Drawing.Size(124, 42)
        Me.Button32.TabIndex = 272
        Me.Button32.Text = "  Detalle"
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button32, "Informacion de Producto")
        Me.Button32.UseVisualStyleBackColor = False
        '
        'txtcodigocliente
        '
        Me.txtcodigocliente.AutoSize = True
        Me.txtcodigocliente.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.txtcodigocliente.ForeColor = System.Drawing.Color.Black
        Me.txtcodigocliente.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtcodigocliente.Location = New System.Drawing.Point(126, 64)
        Me.txtcodigocliente.Name = "txtcodigocliente"
        Me.txtcodigocliente.Size = New System.Drawing.Size(17, 19)
        Me.txtcodigocliente.TabIndex = 317
        Me.txtcodigocliente.Text = "0"
        Me.txtcodigocliente.Visible = False
        '
        'DataGridView8
        '
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView8.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView8.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView8.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView8.Location = New System.Drawing.Point(502, 20)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Gadugi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView8.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView8.RowHeadersVisible = False
        Me.DataGridView8.RowHeadersWidth = 20
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Gadugi", 11.25!)
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.DataGridView8.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView8.RowTemplate.ReadOnly = True
        Me.DataGridView8.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView8.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView8.Size = New System.Drawing.Size(28, 27)
        Me.DataGridView8.TabIndex = 316
        Me.DataGridView8.VirtualMode = True
        Me.DataGridView8.Visible = False
        '
        'Button34
        '
        Me.Button34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button34.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.White
        Me.Button34.Image = My.Resources.Resources.cancelar
        Me.Button34.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button34.Location = New System.Drawing.Point(733, 551)
        Me.Button34.Name = "Button34"
        Me.Button34.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Button34.Size = New System.Drawing.Size(124, 42)
        Me.Button34.TabIndex = 274
        Me.Button34.Text = "  Cancelar"
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button34, "Cancelar Operacion")
        Me.Button34.UseVisualStyleBackColor = False
        '
        'PictureBox27
        '
        Me.PictureBox27.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox27.Image = My.Resources.Resources.imagen_no_disponible
        Me.PictureBox27.Location = New System.Drawing.Point(565, 4)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(185, 170)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabIndex = 315
        Me.PictureBox27.TabStop = False
        '
        'Button35
        '
        Me.Button35.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Image = My.Resources.Resources.borrar
        Me.Button35.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button35.Location = New System.Drawing.Point(2, 551)
        Me.Button35.Name = "Button35"
        Me.Button35.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Button35.Size = New System.Drawing.Size(124, 42)
        Me.Button35.TabIndex = 273
        Me.Button35.Text = "Borrar Item"
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button35, "Borrar Producto")
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Image = My.Resources.Resources.etiqueta
        Me.Button30.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button30.Location = New System.Drawing.Point(502, 551)
        Me.Button30.Name = "Button30"
        Me.Button30.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Button30.Size = New System.Drawing.Size(124, 42)
        Me.Button30.TabIndex = 270
        Me.Button30.Text = "Ofer. Precio"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button30, "Informacion de Precios")
        Me.Button30.UseVisualStyleBackColor = False
        '
        'PictureBox26
        '
        Me.PictureBox26.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox26.Location = New System.Drawing.Point(565, 3)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(185, 170)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 305
        Me.PictureBox26.TabStop = False
        '
        'txtsaldoDataGrid
        '
        Me.txtsaldoDataGrid.AllowUserToAddRows = False
        Me.txtsaldoDataGrid.AllowUserToDeleteRows = False
        Me.txtsaldoDataGrid.AllowUserToResizeColumns = False
        Me.txtsaldoDataGrid.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.txtsaldoDataGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.txtsaldoDataGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtsaldoDataGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.txtsaldoDataGrid.BackgroundColor = System.Drawing.Color.White
        Me.txtsaldoDataGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtsaldoDataGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.txtsaldoDataGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtsaldoDataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.txtsaldoDataGrid.ColumnHeadersHeight = 30
        Me.txtsaldoDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.txtsaldoDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.CATEGORIA, Me.UNIDAD, Me.Column4, Me.Column3, Me.Column5, Me.Column8, Me.Column6, Me.Column7, Me.Imagen, Me.Existencia, Me.ProdServ, Me.CostoTotal, Me.Menudeo, Me.CMenudeo, Me.Mayoreo, Me.CMayoreo, Me.Porcentaje, Me.PrecioPro, Me.Bloqueo, Me.Column9, Me.Column10, Me.EsVencim, Me.CantidadDev})
        Me.txtsaldoDataGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.txtsaldoDataGrid.EnableHeadersVisualStyles = False
    End Sub

End Class
