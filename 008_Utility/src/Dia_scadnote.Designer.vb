<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_scadnote
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dia_scadnote))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.COSVOLTODataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CODCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODESCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CONOTEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COINI1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COFIN1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CORICDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COINI2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COFIN2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COREFIMMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COREFSOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COTELDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COINTERLCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COFONTEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CORICHIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODESC2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COCONFAPPDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.COTIPOAPPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COAGENTEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COINDIRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COPERSONADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COANNULLATODataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CONTATTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContDS = New Utility.ContDS()
        Me.CONTATTITableAdapter = New Utility.ContDSTableAdapters.CONTATTITableAdapter()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.spazio03 = New System.Windows.Forms.StatusBarPanel()
        Me.stb02 = New System.Windows.Forms.StatusBarPanel()
        Me.spazio02 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.spazio01 = New System.Windows.Forms.StatusBarPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_help, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(682, 37)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btn_help
        '
        Me.btn_help.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btn_help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_help.Image = CType(resources.GetObject("btn_help.Image"), System.Drawing.Image)
        Me.btn_help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_help.Name = "btn_help"
        Me.btn_help.Size = New System.Drawing.Size(34, 34)
        Me.btn_help.Text = "Help"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(163, 34)
        Me.ToolStripLabel1.Text = "Note in scadenza"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.DataGridView1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 37)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(682, 306)
        Me.Panel2.TabIndex = 141
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COSVOLTODataGridViewCheckBoxColumn, Me.CODCDataGridViewTextBoxColumn, Me.CODESCDataGridViewTextBoxColumn, Me.CONOTEDataGridViewTextBoxColumn, Me.IdDataGridViewTextBoxColumn, Me.COIDDataGridViewTextBoxColumn, Me.COINI1DataGridViewTextBoxColumn, Me.COFIN1DataGridViewTextBoxColumn, Me.CORICDataGridViewTextBoxColumn, Me.COINI2DataGridViewTextBoxColumn, Me.COFIN2DataGridViewTextBoxColumn, Me.COREFIMMDataGridViewTextBoxColumn, Me.COREFSOCDataGridViewTextBoxColumn, Me.COTELDataGridViewTextBoxColumn, Me.COINTERLCDataGridViewTextBoxColumn, Me.COFONTEDataGridViewTextBoxColumn, Me.CORICHIDataGridViewTextBoxColumn, Me.CODESC2DataGridViewTextBoxColumn, Me.COCONFAPPDataGridViewCheckBoxColumn, Me.COTIPOAPPDataGridViewTextBoxColumn, Me.COAGENTEDataGridViewTextBoxColumn, Me.COINDIRDataGridViewTextBoxColumn, Me.COPERSONADataGridViewTextBoxColumn, Me.COANNULLATODataGridViewCheckBoxColumn})
        Me.DataGridView1.DataSource = Me.CONTATTIBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowTemplate.Height = 40
        Me.DataGridView1.Size = New System.Drawing.Size(682, 306)
        Me.DataGridView1.TabIndex = 1
        '
        'COSVOLTODataGridViewCheckBoxColumn
        '
        Me.COSVOLTODataGridViewCheckBoxColumn.DataPropertyName = "CO_SVOLTO"
        Me.COSVOLTODataGridViewCheckBoxColumn.HeaderText = "Chiuso"
        Me.COSVOLTODataGridViewCheckBoxColumn.Name = "COSVOLTODataGridViewCheckBoxColumn"
        Me.COSVOLTODataGridViewCheckBoxColumn.ReadOnly = True
        '
        'CODCDataGridViewTextBoxColumn
        '
        Me.CODCDataGridViewTextBoxColumn.DataPropertyName = "CO_DC"
        Me.CODCDataGridViewTextBoxColumn.HeaderText = "Data"
        Me.CODCDataGridViewTextBoxColumn.Name = "CODCDataGridViewTextBoxColumn"
        Me.CODCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CODESCDataGridViewTextBoxColumn
        '
        Me.CODESCDataGridViewTextBoxColumn.DataPropertyName = "CO_DESC"
        Me.CODESCDataGridViewTextBoxColumn.HeaderText = "Descrizione"
        Me.CODESCDataGridViewTextBoxColumn.Name = "CODESCDataGridViewTextBoxColumn"
        Me.CODESCDataGridViewTextBoxColumn.ReadOnly = True
        Me.CODESCDataGridViewTextBoxColumn.Width = 200
        '
        'CONOTEDataGridViewTextBoxColumn
        '
        Me.CONOTEDataGridViewTextBoxColumn.DataPropertyName = "CO_NOTE"
        Me.CONOTEDataGridViewTextBoxColumn.HeaderText = "Note"
        Me.CONOTEDataGridViewTextBoxColumn.Name = "CONOTEDataGridViewTextBoxColumn"
        Me.CONOTEDataGridViewTextBoxColumn.ReadOnly = True
        Me.CONOTEDataGridViewTextBoxColumn.Width = 200
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'COIDDataGridViewTextBoxColumn
        '
        Me.COIDDataGridViewTextBoxColumn.DataPropertyName = "CO_ID"
        Me.COIDDataGridViewTextBoxColumn.HeaderText = "CO_ID"
        Me.COIDDataGridViewTextBoxColumn.Name = "COIDDataGridViewTextBoxColumn"
        Me.COIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.COIDDataGridViewTextBoxColumn.Visible = False
        '
        'COINI1DataGridViewTextBoxColumn
        '
        Me.COINI1DataGridViewTextBoxColumn.DataPropertyName = "CO_INI1"
        Me.COINI1DataGridViewTextBoxColumn.HeaderText = "CO_INI1"
        Me.COINI1DataGridViewTextBoxColumn.Name = "COINI1DataGridViewTextBoxColumn"
        Me.COINI1DataGridViewTextBoxColumn.ReadOnly = True
        Me.COINI1DataGridViewTextBoxColumn.Visible = False
        '
        'COFIN1DataGridViewTextBoxColumn
        '
        Me.COFIN1DataGridViewTextBoxColumn.DataPropertyName = "CO_FIN1"
        Me.COFIN1DataGridViewTextBoxColumn.HeaderText = "CO_FIN1"
        Me.COFIN1DataGridViewTextBoxColumn.Name = "COFIN1DataGridViewTextBoxColumn"
        Me.COFIN1DataGridViewTextBoxColumn.ReadOnly = True
        Me.COFIN1DataGridViewTextBoxColumn.Visible = False
        '
        'CORICDataGridViewTextBoxColumn
        '
        Me.CORICDataGridViewTextBoxColumn.DataPropertyName = "CO_RIC"
        Me.CORICDataGridViewTextBoxColumn.HeaderText = "CO_RIC"
        Me.CORICDataGridViewTextBoxColumn.Name = "CORICDataGridViewTextBoxColumn"
        Me.CORICDataGridViewTextBoxColumn.ReadOnly = True
        Me.CORICDataGridViewTextBoxColumn.Visible = False
        '
        'COINI2DataGridViewTextBoxColumn
        '
        Me.COINI2DataGridViewTextBoxColumn.DataPropertyName = "CO_INI2"
        Me.COINI2DataGridViewTextBoxColumn.HeaderText = "CO_INI2"
        Me.COINI2DataGridViewTextBoxColumn.Name = "COINI2DataGridViewTextBoxColumn"
        Me.COINI2DataGridViewTextBoxColumn.ReadOnly = True
        Me.COINI2DataGridViewTextBoxColumn.Visible = False
        '
        'COFIN2DataGridViewTextBoxColumn
        '
        Me.COFIN2DataGridViewTextBoxColumn.DataPropertyName = "CO_FIN2"
        Me.COFIN2DataGridViewTextBoxColumn.HeaderText = "CO_FIN2"
        Me.COFIN2DataGridViewTextBoxColumn.Name = "COFIN2DataGridViewTextBoxColumn"
        Me.COFIN2DataGridViewTextBoxColumn.ReadOnly = True
        Me.COFIN2DataGridViewTextBoxColumn.Visible = False
        '
        'COREFIMMDataGridViewTextBoxColumn
        '
        Me.COREFIMMDataGridViewTextBoxColumn.DataPropertyName = "CO_PROFILO"
        Me.COREFIMMDataGridViewTextBoxColumn.HeaderText = "CO_PROFILO"
        Me.COREFIMMDataGridViewTextBoxColumn.Name = "COREFIMMDataGridViewTextBoxColumn"
        Me.COREFIMMDataGridViewTextBoxColumn.ReadOnly = True
        Me.COREFIMMDataGridViewTextBoxColumn.Visible = False
        '
        'COREFSOCDataGridViewTextBoxColumn
        '
        Me.COREFSOCDataGridViewTextBoxColumn.DataPropertyName = "CO_REFSOC"
        Me.COREFSOCDataGridViewTextBoxColumn.HeaderText = "CO_REFSOC"
        Me.COREFSOCDataGridViewTextBoxColumn.Name = "COREFSOCDataGridViewTextBoxColumn"
        Me.COREFSOCDataGridViewTextBoxColumn.ReadOnly = True
        Me.COREFSOCDataGridViewTextBoxColumn.Visible = False
        '
        'COTELDataGridViewTextBoxColumn
        '
        Me.COTELDataGridViewTextBoxColumn.DataPropertyName = "CO_TEL"
        Me.COTELDataGridViewTextBoxColumn.HeaderText = "CO_TEL"
        Me.COTELDataGridViewTextBoxColumn.Name = "COTELDataGridViewTextBoxColumn"
        Me.COTELDataGridViewTextBoxColumn.ReadOnly = True
        Me.COTELDataGridViewTextBoxColumn.Visible = False
        '
        'COINTERLCDataGridViewTextBoxColumn
        '
        Me.COINTERLCDataGridViewTextBoxColumn.DataPropertyName = "CO_INTERLC"
        Me.COINTERLCDataGridViewTextBoxColumn.HeaderText = "CO_INTERLC"
        Me.COINTERLCDataGridViewTextBoxColumn.Name = "COINTERLCDataGridViewTextBoxColumn"
        Me.COINTERLCDataGridViewTextBoxColumn.ReadOnly = True
        Me.COINTERLCDataGridViewTextBoxColumn.Visible = False
        '
        'COFONTEDataGridViewTextBoxColumn
        '
        Me.COFONTEDataGridViewTextBoxColumn.DataPropertyName = "CO_FONTE"
        Me.COFONTEDataGridViewTextBoxColumn.HeaderText = "CO_FONTE"
        Me.COFONTEDataGridViewTextBoxColumn.Name = "COFONTEDataGridViewTextBoxColumn"
        Me.COFONTEDataGridViewTextBoxColumn.ReadOnly = True
        Me.COFONTEDataGridViewTextBoxColumn.Visible = False
        '
        'CORICHIDataGridViewTextBoxColumn
        '
        Me.CORICHIDataGridViewTextBoxColumn.DataPropertyName = "CO_RICHI"
        Me.CORICHIDataGridViewTextBoxColumn.HeaderText = "CO_RICHI"
        Me.CORICHIDataGridViewTextBoxColumn.Name = "CORICHIDataGridViewTextBoxColumn"
        Me.CORICHIDataGridViewTextBoxColumn.ReadOnly = True
        Me.CORICHIDataGridViewTextBoxColumn.Visible = False
        '
        'CODESC2DataGridViewTextBoxColumn
        '
        Me.CODESC2DataGridViewTextBoxColumn.DataPropertyName = "CO_DESC2"
        Me.CODESC2DataGridViewTextBoxColumn.HeaderText = "CO_DESC2"
        Me.CODESC2DataGridViewTextBoxColumn.Name = "CODESC2DataGridViewTextBoxColumn"
        Me.CODESC2DataGridViewTextBoxColumn.ReadOnly = True
        Me.CODESC2DataGridViewTextBoxColumn.Visible = False
        '
        'COCONFAPPDataGridViewCheckBoxColumn
        '
        Me.COCONFAPPDataGridViewCheckBoxColumn.DataPropertyName = "CO_CONFAPP"
        Me.COCONFAPPDataGridViewCheckBoxColumn.HeaderText = "CO_CONFAPP"
        Me.COCONFAPPDataGridViewCheckBoxColumn.Name = "COCONFAPPDataGridViewCheckBoxColumn"
        Me.COCONFAPPDataGridViewCheckBoxColumn.ReadOnly = True
        Me.COCONFAPPDataGridViewCheckBoxColumn.Visible = False
        '
        'COTIPOAPPDataGridViewTextBoxColumn
        '
        Me.COTIPOAPPDataGridViewTextBoxColumn.DataPropertyName = "CO_TIPOAPP"
        Me.COTIPOAPPDataGridViewTextBoxColumn.HeaderText = "CO_TIPOAPP"
        Me.COTIPOAPPDataGridViewTextBoxColumn.Name = "COTIPOAPPDataGridViewTextBoxColumn"
        Me.COTIPOAPPDataGridViewTextBoxColumn.ReadOnly = True
        Me.COTIPOAPPDataGridViewTextBoxColumn.Visible = False
        '
        'COAGENTEDataGridViewTextBoxColumn
        '
        Me.COAGENTEDataGridViewTextBoxColumn.DataPropertyName = "CO_AGENTE"
        Me.COAGENTEDataGridViewTextBoxColumn.HeaderText = "CO_AGENTE"
        Me.COAGENTEDataGridViewTextBoxColumn.Name = "COAGENTEDataGridViewTextBoxColumn"
        Me.COAGENTEDataGridViewTextBoxColumn.ReadOnly = True
        Me.COAGENTEDataGridViewTextBoxColumn.Visible = False
        '
        'COINDIRDataGridViewTextBoxColumn
        '
        Me.COINDIRDataGridViewTextBoxColumn.DataPropertyName = "CO_INDIR"
        Me.COINDIRDataGridViewTextBoxColumn.HeaderText = "CO_INDIR"
        Me.COINDIRDataGridViewTextBoxColumn.Name = "COINDIRDataGridViewTextBoxColumn"
        Me.COINDIRDataGridViewTextBoxColumn.ReadOnly = True
        Me.COINDIRDataGridViewTextBoxColumn.Visible = False
        '
        'COPERSONADataGridViewTextBoxColumn
        '
        Me.COPERSONADataGridViewTextBoxColumn.DataPropertyName = "CO_PERSONA"
        Me.COPERSONADataGridViewTextBoxColumn.HeaderText = "CO_PERSONA"
        Me.COPERSONADataGridViewTextBoxColumn.Name = "COPERSONADataGridViewTextBoxColumn"
        Me.COPERSONADataGridViewTextBoxColumn.ReadOnly = True
        Me.COPERSONADataGridViewTextBoxColumn.Visible = False
        '
        'COANNULLATODataGridViewCheckBoxColumn
        '
        Me.COANNULLATODataGridViewCheckBoxColumn.DataPropertyName = "CO_ANNULLATO"
        Me.COANNULLATODataGridViewCheckBoxColumn.HeaderText = "CO_ANNULLATO"
        Me.COANNULLATODataGridViewCheckBoxColumn.Name = "COANNULLATODataGridViewCheckBoxColumn"
        Me.COANNULLATODataGridViewCheckBoxColumn.ReadOnly = True
        Me.COANNULLATODataGridViewCheckBoxColumn.Visible = False
        '
        'CONTATTIBindingSource
        '
        Me.CONTATTIBindingSource.DataMember = "CONTATTI"
        Me.CONTATTIBindingSource.DataSource = Me.ContDS
        '
        'ContDS
        '
        Me.ContDS.DataSetName = "ContDS"
        Me.ContDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CONTATTITableAdapter
        '
        Me.CONTATTITableAdapter.ClearBeforeFill = True
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(0, 0)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.spazio01, Me.stb01, Me.spazio02, Me.stb02, Me.spazio03})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(682, 30)
        Me.stb00.SizingGrip = False
        Me.stb00.TabIndex = 142
        '
        'spazio03
        '
        Me.spazio03.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.spazio03.MinWidth = 5
        Me.spazio03.Name = "spazio03"
        Me.spazio03.Width = 5
        '
        'stb02
        '
        Me.stb02.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.stb02.MinWidth = 100
        Me.stb02.Name = "stb02"
        '
        'spazio02
        '
        Me.spazio02.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.spazio02.MinWidth = 1
        Me.spazio02.Name = "spazio02"
        Me.spazio02.Width = 5
        '
        'stb01
        '
        Me.stb01.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.stb01.Name = "stb01"
        Me.stb01.Width = 200
        '
        'spazio01
        '
        Me.spazio01.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.spazio01.MinWidth = 5
        Me.spazio01.Name = "spazio01"
        Me.spazio01.Width = 5
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.stb00)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 343)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(682, 30)
        Me.Panel1.TabIndex = 140
        '
        'Dia_scadnote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(682, 373)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "Dia_scadnote"
        Me.Text = "Note in scadenza"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ContDS As Utility.ContDS
    Friend WithEvents CONTATTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CONTATTITableAdapter As Utility.ContDSTableAdapters.CONTATTITableAdapter
    Friend WithEvents COSVOLTODataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CODCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODESCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONOTEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINI1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COFIN1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CORICDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINI2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COFIN2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COREFIMMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COREFSOCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COTELDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINTERLCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COFONTEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CORICHIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODESC2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COCONFAPPDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents COTIPOAPPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COAGENTEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINDIRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COPERSONADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COANNULLATODataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents spazio01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents spazio02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents spazio03 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
