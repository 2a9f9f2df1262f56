<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReporteCierreCaja
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.SACONFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BD_GalronexDataSet = New CAPA_PRESENTACION.BD_GalronexDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.SACONFTableAdapter = New CAPA_PRESENTACION.BD_GalronexDataSetTableAdapters.SACONFTableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CierreCajaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CierreCajaTableAdapter = New CAPA_PRESENTACION.BD_GalronexDataSetTableAdapters.CierreCajaTableAdapter()
        CType(Me.SACONFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BD_GalronexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.CierreCajaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SACONFBindingSource
        '
        Me.SACONFBindingSource.DataMember = "SACONF"
        Me.SACONFBindingSource.DataSource = Me.BD_GalronexDataSet
        '
        'BD_GalronexDataSet
        '
        Me.BD_GalronexDataSet.DataSetName = "BD_GalronexDataSet"
        Me.BD_GalronexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gadugi", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Location = New System.Drawing.Point(42, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 34)
        Me.Label1.TabIndex = 225
        Me.Label1.Text = "Documento"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.back
        Me.PictureBox1.Location = New System.Drawing.Point(6, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 224
        Me.PictureBox1.TabStop = False
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.SACONFBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.CierreCajaBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "CAPA_PRESENTACION.Report_CierreCaja.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(19, 1)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowPageNavigationControls = False
        Me.ReportViewer1.Size = New System.Drawing.Size(199, 566)
        Me.ReportViewer1.TabIndex = 226
        '
        'SACONFTableAdapter
        '
        Me.SACONFTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ReportViewer1)
        Me.Panel1.Location = New System.Drawing.Point(3, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(237, 570)
        Me.Panel1.TabIndex = 227
        '
        'CierreCajaBindingSource
        '
        Me.CierreCajaBindingSource.DataMember = "CierreCaja"
        Me.CierreCajaBindingSource.DataSource = Me.BD_GalronexDataSet
        '
        'CierreCajaTableAdapter
        '
        Me.CierreCajaTableAdapter.ClearBeforeFill = True
        '
        'ReporteAbono
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(243, 614)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "ReporteAbono"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.SACONFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BD_GalronexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.CierreCajaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents SACONFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BD_GalronexDataSet As CAPA_PRESENTACION.BD_GalronexDataSet
    Friend WithEvents SACONFTableAdapter As CAPA_PRESENTACION.BD_GalronexDataSetTableAdapters.SACONFTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CierreCajaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CierreCajaTableAdapter As CAPA_PRESENTACION.BD_GalronexDataSetTableAdapters.CierreCajaTableAdapter
End Class
