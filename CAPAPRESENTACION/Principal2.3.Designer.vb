Partial Class Principal2
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'txtsaldoDataGrid
        '
        Me.txtsaldoDataGrid.Location = New System.Drawing.Point(1, 177)
        Me.txtsaldoDataGrid.Name = "txtsaldoDataGrid"
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtsaldoDataGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.txtsaldoDataGrid.RowHeadersVisible = False
        Me.txtsaldoDataGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri Light", 14.0!)
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(1, 0, 3, 0)
        Me.txtsaldoDataGrid.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.txtsaldoDataGrid.RowTemplate.DividerHeight = 1
        Me.txtsaldoDataGrid.RowTemplate.Height = 30
        Me.txtsaldoDataGrid.RowTemplate.ReadOnly = True
        Me.txtsaldoDataGrid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.txtsaldoDataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.txtsaldoDataGrid.Size = New System.Drawing.Size(860, 364)
        Me.txtsaldoDataGrid.TabIndex = 304
        '
        'TxtCodubicacion
        '
        Me.TxtCodubicacion.AutoSize = True
        Me.TxtCodubicacion.Font = New System.Drawing.Font("Gadugi", 11.25!)
        Me.TxtCodubicacion.ForeColor = System.Drawing.Color.Black
        Me.TxtCodubicacion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtCodubicacion.Location = New System.Drawing.Point(833, 64)
        Me.TxtCodubicacion.Name = "TxtCodubicacion"
        Me.TxtCodubicacion.Size = New System.Drawing.Size(17, 19)
        Me.TxtCodubicacion.TabIndex = 303
        Me.TxtCodubicacion.Text = "1"
        Me.TxtCodubicacion.Visible = False
        '
        'TxtCodigoBarra
        '
        Me.TxtCodigoBarra.BackColor = System.Drawing.Color.Silver
        Me.TxtCodigoBarra.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCodigoBarra.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtCodigoBarra.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodigoBarra.ForeColor = System.Drawing.Color.Black
        Me.TxtCodigoBarra.Location = New System.Drawing.Point(146, 16)
        Me.TxtCodigoBarra.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.TxtCodigoBarra.Name = "TxtCodigoBarra"
        Me.TxtCodigoBarra.Size = New System.Drawing.Size(267, 30)
        Me.TxtCodigoBarra.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TxtCodigoBarra, "Codigo de Barra")
        '
        'FlowLayoutPanel8
        '
        Me.FlowLayoutPanel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.FlowLayoutPanel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel8.Controls.Add(Me.Label89)
        Me.FlowLayoutPanel8.Location = New System.Drawing.Point(760, 37)
        Me.FlowLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel8.Name = "FlowLayoutPanel8"
        Me.FlowLayoutPanel8.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.FlowLayoutPanel8.Size = New System.Drawing.Size(86, 27)
        Me.FlowLayoutPanel8.TabIndex = 298
        Me.FlowLayoutPanel8.Visible = False
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(1, 5)
        Me.Label89.Margin = New System.Windows.Forms.Padding(1, 1, 3, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(62, 18)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "Principal"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label88.Location = New System.Drawing.Point(62, 27)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(76, 19)
        Me.Label88.TabIndex = 297
        Me.Label88.Text = "Producto :"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label87.Location = New System.Drawing.Point(772, 83)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(74, 19)
        Me.Label87.TabIndex = 296
        Me.Label87.Text = "Almacen :"
        Me.Label87.Visible = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Gadugi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label86.Location = New System.Drawing.Point(62, 76)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(62, 19)
        Me.Label86.TabIndex = 295
        Me.Label86.Text = "Cliente :"
        '
        'FlowLayoutPanel7
        '
        Me.FlowLayoutPanel7.BackColor = System.Drawing.Color.Silver
        Me.FlowLayoutPanel7.Controls.Add(Me.txtdescripcioncliente)
        Me.FlowLayoutPanel7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlowLayoutPanel7.ForeColor = System.Drawing.Color.Black
        Me.FlowLayoutPanel7.Location = New System.Drawing.Point(146, 72)
        Me.FlowLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel7.Name = "FlowLayoutPanel7"
        Me.FlowLayoutPanel7.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.FlowLayoutPanel7.Size = New System.Drawing.Size(267, 30)
        Me.FlowLayoutPanel7.TabIndex = 294
        '
        'txtdescripcioncliente
        '
        Me.txtdescripcioncliente.AutoSize = True
        Me.txtdescripcioncliente.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtdescripcioncliente.ForeColor = System.Drawing.Color.Black
        Me.txtdescripcioncliente.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtdescripcioncliente.Location = New System.Drawing.Point(1, 5)
        Me.txtdescripcioncliente.Margin = New System.Windows.Forms.Padding(1, 1, 3, 0)
        Me.txtdescripcioncliente.Name = "txtdescripcioncliente"
        Me.txtdescripcioncliente.Size = New System.Drawing.Size(107, 18)
        Me.txtdescripcioncliente.TabIndex = 0
        Me.txtdescripcioncliente.Text = "Publico General"
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = My.Resources.Resources.almace
        Me.PictureBox22.Location = New System.Drawing.Point(788, 35)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 293
        Me.PictureBox22.TabStop = False
        Me.PictureBox22.Visible = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = My.Resources.Resources.clientes
        Me.PictureBox21.Location = New System.Drawing.Point(17, 65)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 292
        Me.PictureBox21.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resources.barras
        Me.PictureBox20.Location = New System.Drawing.Point(16, 15)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(38, 38)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 291
        Me.PictureBox20.TabStop = False
        '
        'Button6
        '
        Me.Button6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Image = My.Resources.Resources.cajas
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.Location = New System.Drawing.Point(173, 471)
        Me.Button6.Name = "Button6"
        Me.Button6.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Button6.Size = New System.Drawing.Size(126, 42)
        Me.Button6.TabIndex = 327
        Me.Button6.Text = " Cierre Caja"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button6, "Cierre de Caja")
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button58.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button58.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button58.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.White
        Me.Button58.Image = My.Resources.Resources.contratar
        Me.Button58.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button58.Location = New System.Drawing.Point(173, 423)
        Me.Button58.Name = "Button58"
        Me.Button58.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Button58.Size = New System.Drawing.Size(126, 42)
        Me.Button58.TabIndex = 326
        Me.Button58.Text = "   Abonos"
        Me.Button58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button58, "Realizar Abono Cliente")
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button57.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button57.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button57.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.ForeColor = System.Drawing.Color.White
        Me.Button57.Image = My.Resources.Resources.Despera
        Me.Button57.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button57.Location = New System.Drawing.Point(26, 279)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(126, 42)
        Me.Button57.TabIndex = 325
        Me.Button57.Text = "Ticket Espera"
        Me.Button57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button57, "Realizar Documento Espera")
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button56.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button56.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button56.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.ForeColor = System.Drawing.Color.White
        Me.Button56.Image = My.Resources.Resources.tiempo
        Me.Button56.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button56.Location = New System.Drawing.Point(26, 423)
        Me.Button56.Name = "Button56"
        Me.Button56.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.Button56.Size = New System.Drawing.Size(126, 42)
        Me.Button56.TabIndex = 324
        Me.Button56.Text = "P. Temporal"
        Me.Button56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button56, "Crear Producto Temporal")
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button40.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button40.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ForeColor = System.Drawing.Color.White
        Me.Button40.Image = My.Resources.Resources.devolu
        Me.Button40.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button40.Location = New System.Drawing.Point(173, 327)
        Me.Button40.Name = "Button40"
        Me.Button40.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Button40.Size = New System.Drawing.Size(126, 42)
        Me.Button40.TabIndex = 278
        Me.Button40.Text = "Devolución"
        Me.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button40, "Realizar Devolucion")
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button41.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button41.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.White
        Me.Button41.Image = My.Resources.Resources.cotisar
        Me.Button41.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button41.Location = New System.Drawing.Point(173, 279)
        Me.Button41.Name = "Button41"
        Me.Button41.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Button41.Size = New System.Drawing.Size(126, 42)
        Me.Button41.TabIndex = 277
        Me.Button41.Text = " Cotizacion"
        Me.Button41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button41, "Realizar Cotizacion")
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button51.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button51.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ForeColor = System.Drawing.Color.White
        Me.Button51.Image = My.Resources.Resources.comentario_burbuja_ovalo_blanco__2_
        Me.Button51.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button51.Location = New System.Drawing.Point(26, 471)
        Me.Button51.Name = "Button51"
        Me.Button51.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Button51.Size = New System.Drawing.Size(126, 42)
        Me.Button51.TabIndex = 322
        Me.Button51.Text = "     Notas"
        Me.Button51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button51, "Agregar Notas / Comentarios")
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button28.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.White
        Me.Button28.Image = My.Resources.Resources.Entrada
        Me.Button28.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button28.Location = New System.Drawing.Point(26, 231)
        Me.Button28.Name = "Button28"
        Me.Button28.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Button28.Size = New System.Drawing.Size(126, 42)
        Me.Button28.TabIndex = 267
        Me.Button28.Text = "  Entradas"
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button28, "Entrada Efectivo")
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button36.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.White
        Me.Button36.Image = My.Resources.Resources.guantes
        Me.Button36.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button36.Location = New System.Drawing.Point(173, 375)
        Me.Button36.Name = "Button36"
        Me.Button36.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Button36.Size = New System.Drawing.Size(126, 42)
        Me.Button36.TabIndex = 276
        Me.Button36.Text = "  Servicios"
        Me.Button36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button36, "Buscar Servicios")
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Panel37
        '
        Me.Panel37.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel37.BackColor = System.Drawing.Color.Silver
        Me.Panel37.Controls.Add(Me.Label144)
        Me.Panel37.Controls.Add(Me.LblnumeroO)
        Me.Panel37.Controls.Add(Me.TableLayoutPanel10)
        Me.Panel37.Controls.Add(Me.lblNumeroD)
        Me.Panel37.Controls.Add(Me.Label84)
        Me.Panel37.Controls.Add(Me.Label82)
        Me.Panel37.Controls.Add(Me.Label81)
        Me.Panel37.Controls.Add(Me.Label80)
        Me.Panel37.Controls.Add(Me.Panel38)
        Me.Panel37.Location = New System.Drawing.Point(0, 0)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(324, 206)
        Me.Panel37.TabIndex = 0
        '
        'Label144
        '
        Me.Label144.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label144.Font = New System.Drawing.Font("Gadugi", 16.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label144.Location = New System.Drawing.Point(158, 43)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(160, 20)
        Me.Label144.TabIndex = 293
        Me.Label144.Text = "0.00"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label144.Visible = False
        '
        'LblnumeroO
        '
        Me.LblnumeroO.AutoSize = True
        Me.LblnumeroO.Font = New System.Drawing.Font("Gadugi", 15.25!)
        Me.LblnumeroO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LblnumeroO.Location = New System.Drawing.Point(3, 37)
        Me.LblnumeroO.Name = "LblnumeroO"
        Me.LblnumeroO.Size = New System.Drawing.Size(23, 25)
        Me.LblnumeroO.TabIndex = 292
        Me.LblnumeroO.Text = "0"
        Me.LblnumeroO.Visible = False
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label79, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label78, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label76, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label83, 0, 3)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(18, 57)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 4
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.80537!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 32.21476!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 31.54362!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.77852!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(106, 149)
        Me.TableLayoutPanel10.TabIndex = 10
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Gadugi", 13.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(3, 77)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(49, 21)
        Me.Label79.TabIndex = 2
        Me.Label79.Text = "Total"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Gadugi", 13.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(3, 30)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(86, 21)
        Me.Label78.TabIndex = 1
        Me.Label78.Text = "Impuesto"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Gadugi", 13.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(3, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(85, 21)
        Me.Label76.TabIndex = 0
        Me.Label76.Text = "Sub Total"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Gadugi", 10.25!)
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(3, 123)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(83, 17)
        Me.Label83.TabIndex = 3
        Me.Label83.Text = "N° Registros"
        '
        'lblNumeroD
        '
        Me.lblNumeroD.AutoSize = True
        Me.lblNumeroD.Font = New System.Drawing.Font("Gadugi", 15.25!)
        Me.lblNumeroD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblNumeroD.Location = New System.Drawing.Point(129, 43)
        Me.lblNumeroD.Name = "lblNumeroD"
        Me.lblNumeroD.Size = New System.Drawing.Size(23, 25)
        Me.lblNumeroD.TabIndex = 291
        Me.lblNumeroD.Text = "0"
        Me.lblNumeroD.Visible = False
        '
        'Label84
        '
        Me.Label84.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label84.Font = New System.Drawing.Font("Gadugi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(157, 176)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(148, 30)
        Me.Label84.TabIndex = 9
        Me.Label84.Text = "0"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label82
        '
        Me.Label82.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label82.Font = New System.Drawing.Font("Gadugi", 28.75!, System.Drawing.FontStyle.Bold)
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(119, 122)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(193, 46)
        Me.Label82.TabIndex = 8
        Me.Label82.Text = "0.00"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label81.Font = New System.Drawing.Font("Gadugi", 16.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(145, 85)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(160, 30)
        Me.Label81.TabIndex = 7
        Me.Label81.Text = "0.00"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label80.Font = New System.Drawing.Font("Gadugi", 16.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(145, 53)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(160, 30)
        Me.Label80.TabIndex = 6
        Me.Label80.Text = "0.00"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel38
        '
        Me.Panel38.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Panel38.Controls.Add(Me.lbltipoD)
        Me.Panel38.Controls.Add(Me.Label77)
        Me.Panel38.Location = New System.Drawing.Point(0, 1)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(324, 41)
        Me.Panel38.TabIndex = 1
        '
        'lbltipoD
        '
        Me.lbltipoD.AutoSize = True
        Me.lbltipoD.Font = New System.Drawing.Font("Gadugi", 15.25!)
        Me.lbltipoD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbltipoD.Location = New System.Drawing.Point(3, 6)
        Me.lbltipoD.Name = "lbltipoD"
        Me.lbltipoD.Size = New System.Drawing.Size(23, 25)
        Me.lbltipoD.TabIndex = 294
        Me.lbltipoD.Text = "0"
        Me.lbltipoD.Visible = False
        '
        'Label77
        '
        Me.Label77.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label77.Font = New System.Drawing.Font("Gadugi", 18.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label77.Location = New System.Drawing.Point(0, 6)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(321, 30)
        Me.Label77.TabIndex = 5
        Me.Label77.Text = "TICKET N° : 0000000"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button27
        '
        Me.Button27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button27.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Image = My.Resources.Resources.Cobrar1
        Me.Button27.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button27.Location = New System.Drawing.Point(94, 519)
        Me.Button27.Name = "Button27"
        Me.Button27.Padding = New System.Windows.Forms.Padding(0, 0, 12, 0)
        Me.Button27.Size = New System.Drawing.Size(145, 50)
        Me.Button27.TabIndex = 266
        Me.Button27.Text = "  COBRAR"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button27, "Cobro Total")
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button37.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button37.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.White
        Me.Button37.Image = My.Resources.Resources.produc
        Me.Button37.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button37.Location = New System.Drawing.Point(26, 375)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(126, 42)
        Me.Button37.TabIndex = 275
        Me.Button37.Text = "Entrada Rap."
        Me.Button37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button37, "Realizar Entrada Inventario")
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Image = My.Resources.Resources.Salida
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button29.Location = New System.Drawing.Point(173, 231)
        Me.Button29.Name = "Button29"
        Me.Button29.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Button29.Size = New System.Drawing.Size(126, 42)
        Me.Button29.TabIndex = 268
        Me.Button29.Text = "   Salidas"
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button29, "Salida Efectivo")
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.Image = My.Resources.Resources.impresoras
        Me.Button31.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button31.Location = New System.Drawing.Point(26, 327)
        Me.Button31.Name = "Button31"
        Me.Button31.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.Button31.Size = New System.Drawing.Size(126, 42)
        Me.Button31.TabIndex = 269
        Me.Button31.Text = "Re Imprimir"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button31, "Re Imprimir Documentos")
        Me.Button31.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Silver
        Me.TabPage2.Controls.Add(Me.Panel79)
        Me.TabPage2.Controls.Add(Me.Panel80)
        Me.TabPage2.Controls.Add(Me.Panel77)
        Me.TabPage2.Controls.Add(Me.Panel78)
        Me.TabPage2.Controls.Add(Me.Panel35)
        Me.TabPage2.Controls.Add(Me.Panel36)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Panel31)
        Me.TabPage2.Controls.Add(Me.Panel32)
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Controls.Add(Me.Panel5)
        Me.TabPage2.Controls.Add(Me.Panel6)
        Me.TabPage2.Controls.Add(Me.Panel28)
        Me.TabPage2.Controls.Add(Me.Panel29)
        Me.TabPage2.Controls.Add(Me.Panel30)
        Me.TabPage2.Controls.Add(Me.Panel60)
        Me.TabPage2.Controls.Add(Me.TabControl4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1192, 598)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "-5,24"
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.White
        Me.Panel79.Location = New System.Drawing.Point(530, 8)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(122, 4)
        Me.Panel79.TabIndex = 305
        Me.Panel79.Visible = False
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Panel80.Controls.Add(Me.Label286)
        Me.Panel80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel80.Location = New System.Drawing.Point(530, 13)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(122, 32)
        Me.Panel80.TabIndex = 304
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.ForeColor = System.Drawing.Color.White
        Me.Label286.Location = New System.Drawing.Point(21, 3)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(76, 24)
        Me.Label286.TabIndex = 4
        Me.Label286.Text = "Kardex"
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.Color.White
        Me.Panel77.Location = New System.Drawing.Point(407, 8)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(122, 4)
        Me.Panel77.TabIndex = 287
        Me.Panel77.Visible = False
        '
        'Panel78
        '
        Me.Panel78.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Panel78.Controls.Add(Me.Label56)
        Me.Panel78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel78.Location = New System.Drawing.Point(407, 13)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(122, 32)
        Me.Panel78.TabIndex = 286
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(11, 3)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(104, 24)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "I. Maximo"
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.White
        Me.Panel35.Location = New System.Drawing.Point(654, 8)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(145, 4)
        Me.Panel35.TabIndex = 253
        Me.Panel35.Visible = False
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Panel36.Controls.Add(Me.Label61)
        Me.Panel36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel36.Location = New System.Drawing.Point(653, 13)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(145, 32)
        Me.Panel36.TabIndex = 252
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(11, 3)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(125, 24)
        Me.Label61.TabIndex = 4
        Me.Label61.Text = "I. Caducidad"
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Gadugi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(987, 11)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(195, 22)
        Me.Label33.TabIndex = 243
        Me.Label33.Text = "Controla tu Inventario"
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.White
        Me.Panel31.Location = New System.Drawing.Point(800, 8)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(143, 4)
        Me.Panel31.TabIndex = 249
        Me.Panel31.Visible = False
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Panel32.Controls.Add(Me.Label31)
        Me.Panel32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel32.Location = New System.Drawing.Point(799, 13)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(144, 32)
        Me.Panel32.TabIndex = 248
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(12, 3)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 24)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Estadísticas"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Location = New System.Drawing.Point(284, 8)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(122, 4)
        Me.Panel4.TabIndex = 247
        Me.Panel4.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel5.Location = New System.Drawing.Point(284, 13)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(122, 32)
        Me.Panel5.TabIndex = 246
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(12, 3)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 24)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "I. Minimo"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Location = New System.Drawing.Point(114, 8)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(169, 4)
        Me.Panel6.TabIndex = 245
        Me.Panel6.Visible = False
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Panel28.Controls.Add(Me.Label29)
        Me.Panel28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel28.Location = New System.Drawing.Point(114, 13)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(169, 32)
        Me.Panel28.TabIndex = 244
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(9, 3)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(151, 24)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "Movimientos I."
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.White
        Me.Panel29.Location = New System.Drawing.Point(1, 8)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(112, 4)
        Me.Panel29.TabIndex = 243
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Panel30.Controls.Add(Me.Label30)
        Me.Panel30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel30.Location = New System.Drawing.Point(1, 13)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(112, 32)
        Me.Panel30.TabIndex = 242
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Gadugi", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(8, 3)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(94, 24)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "Catálogo"
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.Silver
        Me.Panel60.Location = New System.Drawing.Point(0, 11)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(872, 33)
        Me.Panel60.TabIndex = 285
        '
        'TabControl4
        '
        Me.TabControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl4.Controls.Add(Me.TabPage10)
        Me.TabControl4.Controls.Add(Me.TabPage11)
        Me.TabControl4.Controls.Add(Me.TabPage12)
        Me.TabControl4.Controls.Add(Me.TabPage13)
        Me.TabControl4.Controls.Add(Me.TabPage14)
        Me.TabControl4.Controls.Add(Me.TabPage40)
        Me.TabControl4.Controls.Add(Me.TabPage41)
        Me.TabControl4.Location = New System.Drawing.Point(-6, 25)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(1197, 573)
        Me.TabControl4.TabIndex = 250
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Button65)
        Me.TabPage10.Controls.Add(Me.PictureBox68)
        Me.TabPage10.Controls.Add(Me.txtnombrefiltro)
        Me.TabPage10.Controls.Add(Me.txttipofiltro)
        Me.TabPage10.Controls.Add(Me.Button16)
        Me.TabPage10.Controls.Add(Me.PictureBox57)
        Me.TabPage10.Controls.Add(Me.Label72)
        Me.TabPage10.Controls.Add(Me.PictureBox18)
        Me.TabPage10.Controls.Add(Me.Button19)
        Me.TabPage10.Controls.Add(Me.Button17)
        Me.TabPage10.Controls.Add(Me.Panel34)
        Me.TabPage10.Controls.Add(Me.Panel33)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel5)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel6)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel4)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage10.Controls.Add(Me.Button15)
        Me.TabPage10.Controls.Add(Me.Button14)
        Me.TabPage10.Controls.Add(Me.Button8)
        Me.TabPage10.Controls.Add(Me.Button9)
        Me.TabPage10.Controls.Add(Me.Button11)
        Me.TabPage10.Controls.Add(Me.Button12)
        Me.TabPage10.Controls.Add(Me.Button13)
        Me.TabPage10.Controls.Add(Me.DataGridView3)
        Me.TabPage10.Controls.Add(Me.Label34)
        Me.TabPage10.Controls.Add(Me.txtbuscarProducto)
        Me.TabPage10.Controls.Add(Me.ShapeContainer2)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(1189, 547)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button65.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Button65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button65.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.ForeColor = System.Drawing.Color.White
        Me.Button65.Image = My.Resources.Resources.etiqueta
        Me.Button65.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button65.Location = New System.Drawing.Point(1069, 285)
        Me.Button65.Name = "Button65"
        Me.Button65.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.Button65.Size = New System.Drawing.Size(115, 40)
        Me.Button65.TabIndex = 293
        Me.Button65.Text = "Promocion"
        Me.Button65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button65, "Detalle Informacion")
        Me.Button65.UseVisualStyleBackColor = False
        '
        'PictureBox68
        '
        Me.PictureBox68.AccessibleDescription = "Busqueda"
        Me.PictureBox68.AccessibleName = "Busqueda"
        Me.PictureBox68.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox68.Image = My.Resources.Resources.cbarra
        Me.PictureBox68.Location = New System.Drawing.Point(1082, 6)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(48, 42)
        Me.PictureBox68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox68.TabIndex = 292
        Me.PictureBox68.TabStop = False
        Me.PictureBox68.Tag = "Busqueda"
        Me.ToolTip1.SetToolTip(Me.PictureBox68, "Etiquetas")
        Me.PictureBox68.Visible = False
        '
        'txtnombrefiltro
        '
        Me.txtnombrefiltro.AutoSize = True
        Me.txtnombrefiltro.Font = New System.Drawing.Font("Gadugi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnombrefiltro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtnombrefiltro.Location = New System.Drawing.Point(432, 4)
        Me.txtnombrefiltro.Name = "txtnombrefiltro"
        Me.txtnombrefiltro.Size = New System.Drawing.Size(14, 16)
        Me.txtnombrefiltro.TabIndex = 291
        Me.txtnombrefiltro.Text = "0"
        Me.txtnombrefiltro.Visible = False
        '
        'txttipofiltro
        '
        Me.txttipofiltro.AutoSize = True
        Me.txttipofiltro.Font = New System.Drawing.Font("Gadugi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttipofiltro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txttipofiltro.Location = New System.Drawing.Point(369, 3)
        Me.txttipofiltro.Name = "txttipofiltro"
        Me.txttipofiltro.Size = New System.Drawing.Size(14, 16)
        Me.txttipofiltro.TabIndex = 290
        Me.txttipofiltro.Text = "0"
        Me.txttipofiltro.Visible = False
        '
        'Button16
        '
        Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.Location = New System.Drawing.Point(1069, 242)
        Me.Button16.Name = "Button16"
        Me.Button16.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.Button16.Size = New System.Drawing.Size(115, 40)
        Me.Button16.TabIndex = 289
        Me.Button16.Text = "Ajuste Precio"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button16, "Detalle Informacion")
        Me.Button16.UseVisualStyleBackColor = False
        '
        'PictureBox57
        '
        Me.PictureBox57.AccessibleDescription = "Busqueda"
        Me.PictureBox57.AccessibleName = "Busqueda"
        Me.PictureBox57.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox57.Image = My.Resources.Resources.export
        Me.PictureBox57.Location = New System.Drawing.Point(1137, 6)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(42, 42)
        Me.PictureBox57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox57.TabIndex = 288
        Me.PictureBox57.TabStop = False
        Me.PictureBox57.Tag = "Busqueda"
        Me.ToolTip1.SetToolTip(Me.PictureBox57, "Exportar")
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label72.Font = New System.Drawing.Font("Gadugi", 10.25!)
        Me.Label72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label72.Image = My.Resources.Resources.canc
        Me.Label72.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label72.Location = New System.Drawing.Point(366, 23)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(62, 17)
        Me.Label72.TabIndex = 284
        Me.Label72.Text = "Filtro :    "
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label72, "Borrar Filtro")
        Me.Label72.Visible = False
        '
        'PictureBox18
        '
        Me.PictureBox18.AccessibleDescription = "Busqueda"
        Me.PictureBox18.AccessibleName = "Busqueda"
        Me.PictureBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox18.Image = My.Resources.Resources.Filtr
        Me.PictureBox18.Location = New System.Drawing.Point(333, 12)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 283
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.Tag = "Busqueda"
        Me.ToolTip1.SetToolTip(Me.PictureBox18, "Filtrar Busqueda")
        '
        'Button19
        '
        Me.Button19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Image = My.Resources.Resources.Almacenes
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button19.Location = New System.Drawing.Point(1068, 371)
        Me.Button19.Name = "Button19"
        Me.Button19.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Button19.Size = New System.Drawing.Size(115, 40)
        Me.Button19.TabIndex = 282
        Me.Button19.Text = "Alm./Giro"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button19, "Registrar Almacen")
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Image = My.Resources.Resources.equipo
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button17.Location = New System.Drawing.Point(1068, 500)
        Me.Button17.Name = "Button17"
        Me.Button17.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.Button17.Size = New System.Drawing.Size(115, 40)
        Me.Button17.TabIndex = 281
        Me.Button17.Text = "Proveedor"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button17, "Registrar Proceedor")
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Panel34
        '
        Me.Panel34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel34.BackColor = System.Drawing.Color.Tomato
        Me.Panel34.Controls.Add(Me.Label53)
        Me.Panel34.Location = New System.Drawing.Point(730, 29)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(25, 20)
        Me.Panel34.TabIndex = 280
        Me.Panel34.Visible = False
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Gadugi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(0, 1)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(24, 16)
        Me.Label53.TabIndex = 249
        Me.Label53.Text = "0"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label53.Visible = False
        '
        'Panel33
        '
        Me.Panel33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel33.BackColor = System.Drawing.Color.Red
        Me.Panel33.Controls.Add(Me.Label51)
        Me.Panel33.Location = New System.Drawing.Point(729, 5)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(25, 20)
        Me.Panel33.TabIndex = 279
        Me.Panel33.Visible = False
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Gadugi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(1, 1)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(25, 15)
        Me.Label51.TabIndex = 249
        Me.Label51.Text = "0"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label51.Visible = False
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.10638!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label50, 0, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(483, 30)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    End Sub

End Class
