<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_riccli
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dia_riccli))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btn_cerca = New System.Windows.Forms.ToolStripButton()
        Me.grd_clienti = New System.Windows.Forms.DataGridView()
        Me.CODCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RAGCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RAGCLI2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COGNOME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INDCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NUM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CITCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TELCASA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TELUFF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CELL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CELLUFF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FAX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PIVADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODFISDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EMAIL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOTE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TIPO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATANASCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATASCADDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FLPRIVACYDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FLSATISDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FLMERCATODataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FLPROMODataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AGENTE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NAZIONEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FLPSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLIENTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RiccliDS = New Utility.RiccliDS()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblTELDES = New System.Windows.Forms.Label()
        Me.editCELLUFF = New System.Windows.Forms.TextBox()
        Me.lblCITDEST = New System.Windows.Forms.Label()
        Me.editFAX = New System.Windows.Forms.TextBox()
        Me.lblINDDEST = New System.Windows.Forms.Label()
        Me.editCELL = New System.Windows.Forms.TextBox()
        Me.lblDEST = New System.Windows.Forms.Label()
        Me.editTELUFF = New System.Windows.Forms.TextBox()
        Me.editEMAIL = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.editCL_TIPO = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.editRAGCLI2b = New System.Windows.Forms.TextBox()
        Me.editCAP = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblCODFIS = New System.Windows.Forms.Label()
        Me.editCODFIS = New System.Windows.Forms.TextBox()
        Me.lblPIVA = New System.Windows.Forms.Label()
        Me.editPIVA = New System.Windows.Forms.TextBox()
        Me.lblINDCLI = New System.Windows.Forms.Label()
        Me.editINDCLI = New System.Windows.Forms.TextBox()
        Me.lblCITCLI = New System.Windows.Forms.Label()
        Me.editCITCLI = New System.Windows.Forms.TextBox()
        Me.lblPR = New System.Windows.Forms.Label()
        Me.editPR = New System.Windows.Forms.TextBox()
        Me.lblRAGCLI = New System.Windows.Forms.Label()
        Me.editRAGCLI = New System.Windows.Forms.TextBox()
        Me.lblCODCLI = New System.Windows.Forms.Label()
        Me.editCODCLI = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CLIENTITableAdapter = New Utility.RiccliDSTableAdapters.CLIENTITableAdapter()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.grd_clienti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RiccliDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.btn_cerca})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(776, 37)
        Me.ToolStrip1.TabIndex = 62
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(136, 34)
        Me.ToolStripLabel1.Text = "Ricerca Clienti"
        '
        'btn_cerca
        '
        Me.btn_cerca.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_cerca.Image = CType(resources.GetObject("btn_cerca.Image"), System.Drawing.Image)
        Me.btn_cerca.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_cerca.Name = "btn_cerca"
        Me.btn_cerca.Size = New System.Drawing.Size(34, 34)
        Me.btn_cerca.Text = "Cerca"
        '
        'grd_clienti
        '
        Me.grd_clienti.AllowUserToAddRows = False
        Me.grd_clienti.AllowUserToDeleteRows = False
        Me.grd_clienti.AutoGenerateColumns = False
        Me.grd_clienti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_clienti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CODCLI, Me.RAGCLI, Me.RAGCLI2, Me.COGNOME, Me.NOME, Me.STR, Me.INDCLI, Me.NUM, Me.CITCLI, Me.CAP, Me.PR, Me.TELCASA, Me.TELUFF, Me.CELL, Me.CELLUFF, Me.FAX, Me.PIVADataGridViewTextBoxColumn, Me.CODFISDataGridViewTextBoxColumn, Me.EMAIL, Me.NOTE, Me.TIPO, Me.DATANASCDataGridViewTextBoxColumn, Me.DATASCADDataGridViewTextBoxColumn, Me.FLPRIVACYDataGridViewCheckBoxColumn, Me.FLSATISDataGridViewCheckBoxColumn, Me.FLMERCATODataGridViewCheckBoxColumn, Me.FLPROMODataGridViewCheckBoxColumn, Me.AGENTE, Me.NAZIONEDataGridViewTextBoxColumn, Me.FLPSDataGridViewTextBoxColumn})
        Me.grd_clienti.DataSource = Me.CLIENTIBindingSource
        Me.grd_clienti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_clienti.Location = New System.Drawing.Point(0, 0)
        Me.grd_clienti.Name = "grd_clienti"
        Me.grd_clienti.ReadOnly = True
        Me.grd_clienti.Size = New System.Drawing.Size(776, 197)
        Me.grd_clienti.TabIndex = 17
        '
        'CODCLI
        '
        Me.CODCLI.DataPropertyName = "CODCLI"
        Me.CODCLI.HeaderText = "Cod. Cli."
        Me.CODCLI.Name = "CODCLI"
        Me.CODCLI.ReadOnly = True
        Me.CODCLI.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'RAGCLI
        '
        Me.RAGCLI.DataPropertyName = "RAGCLI"
        Me.RAGCLI.HeaderText = "Ragione Sociale/Cognome None"
        Me.RAGCLI.Name = "RAGCLI"
        Me.RAGCLI.ReadOnly = True
        Me.RAGCLI.Width = 200
        '
        'RAGCLI2
        '
        Me.RAGCLI2.DataPropertyName = "RAGCLI2"
        Me.RAGCLI2.HeaderText = ""
        Me.RAGCLI2.Name = "RAGCLI2"
        Me.RAGCLI2.ReadOnly = True
        Me.RAGCLI2.Visible = False
        '
        'COGNOME
        '
        Me.COGNOME.DataPropertyName = "COGNOME"
        Me.COGNOME.HeaderText = "Cognome"
        Me.COGNOME.Name = "COGNOME"
        Me.COGNOME.ReadOnly = True
        Me.COGNOME.Visible = False
        Me.COGNOME.Width = 150
        '
        'NOME
        '
        Me.NOME.DataPropertyName = "NOME"
        Me.NOME.HeaderText = "Nome"
        Me.NOME.Name = "NOME"
        Me.NOME.ReadOnly = True
        Me.NOME.Visible = False
        Me.NOME.Width = 150
        '
        'STR
        '
        Me.STR.DataPropertyName = "STR"
        Me.STR.HeaderText = "Strada"
        Me.STR.Name = "STR"
        Me.STR.ReadOnly = True
        Me.STR.Width = 80
        '
        'INDCLI
        '
        Me.INDCLI.DataPropertyName = "INDCLI"
        Me.INDCLI.HeaderText = "Indirizzo"
        Me.INDCLI.Name = "INDCLI"
        Me.INDCLI.ReadOnly = True
        Me.INDCLI.Width = 150
        '
        'NUM
        '
        Me.NUM.DataPropertyName = "NUM"
        Me.NUM.HeaderText = "Num."
        Me.NUM.Name = "NUM"
        Me.NUM.ReadOnly = True
        Me.NUM.Width = 70
        '
        'CITCLI
        '
        Me.CITCLI.DataPropertyName = "CITCLI"
        Me.CITCLI.HeaderText = "Città"
        Me.CITCLI.Name = "CITCLI"
        Me.CITCLI.ReadOnly = True
        Me.CITCLI.Width = 150
        '
        'CAP
        '
        Me.CAP.DataPropertyName = "CAP"
        Me.CAP.HeaderText = "CAP"
        Me.CAP.Name = "CAP"
        Me.CAP.ReadOnly = True
        Me.CAP.Width = 60
        '
        'PR
        '
        Me.PR.DataPropertyName = "PR"
        Me.PR.HeaderText = "PR"
        Me.PR.Name = "PR"
        Me.PR.ReadOnly = True
        Me.PR.Width = 50
        '
        'TELCASA
        '
        Me.TELCASA.DataPropertyName = "TELCASA"
        Me.TELCASA.HeaderText = "Tel. Casa"
        Me.TELCASA.Name = "TELCASA"
        Me.TELCASA.ReadOnly = True
        '
        'TELUFF
        '
        Me.TELUFF.DataPropertyName = "TELUFF"
        Me.TELUFF.HeaderText = "Tel. Uff."
        Me.TELUFF.Name = "TELUFF"
        Me.TELUFF.ReadOnly = True
        '
        'CELL
        '
        Me.CELL.DataPropertyName = "CELL"
        Me.CELL.HeaderText = "Cellulare"
        Me.CELL.Name = "CELL"
        Me.CELL.ReadOnly = True
        '
        'CELLUFF
        '
        Me.CELLUFF.DataPropertyName = "CELLUFF"
        Me.CELLUFF.HeaderText = "Cell.Uff."
        Me.CELLUFF.Name = "CELLUFF"
        Me.CELLUFF.ReadOnly = True
        '
        'FAX
        '
        Me.FAX.DataPropertyName = "FAX"
        Me.FAX.HeaderText = "FAX"
        Me.FAX.Name = "FAX"
        Me.FAX.ReadOnly = True
        '
        'PIVADataGridViewTextBoxColumn
        '
        Me.PIVADataGridViewTextBoxColumn.DataPropertyName = "PIVA"
        Me.PIVADataGridViewTextBoxColumn.HeaderText = "PIVA"
        Me.PIVADataGridViewTextBoxColumn.Name = "PIVADataGridViewTextBoxColumn"
        Me.PIVADataGridViewTextBoxColumn.ReadOnly = True
        Me.PIVADataGridViewTextBoxColumn.Visible = False
        '
        'CODFISDataGridViewTextBoxColumn
        '
        Me.CODFISDataGridViewTextBoxColumn.DataPropertyName = "CODFIS"
        Me.CODFISDataGridViewTextBoxColumn.HeaderText = "CODFIS"
        Me.CODFISDataGridViewTextBoxColumn.Name = "CODFISDataGridViewTextBoxColumn"
        Me.CODFISDataGridViewTextBoxColumn.ReadOnly = True
        Me.CODFISDataGridViewTextBoxColumn.Visible = False
        '
        'EMAIL
        '
        Me.EMAIL.DataPropertyName = "EMAIL"
        Me.EMAIL.HeaderText = "EMAIL"
        Me.EMAIL.Name = "EMAIL"
        Me.EMAIL.ReadOnly = True
        '
        'NOTE
        '
        Me.NOTE.DataPropertyName = "NOTE"
        Me.NOTE.HeaderText = "NOTE"
        Me.NOTE.Name = "NOTE"
        Me.NOTE.ReadOnly = True
        '
        'TIPO
        '
        Me.TIPO.DataPropertyName = "TIPO"
        Me.TIPO.HeaderText = "TIPO"
        Me.TIPO.Name = "TIPO"
        Me.TIPO.ReadOnly = True
        Me.TIPO.Visible = False
        '
        'DATANASCDataGridViewTextBoxColumn
        '
        Me.DATANASCDataGridViewTextBoxColumn.DataPropertyName = "DATANASC"
        Me.DATANASCDataGridViewTextBoxColumn.HeaderText = "DATANASC"
        Me.DATANASCDataGridViewTextBoxColumn.Name = "DATANASCDataGridViewTextBoxColumn"
        Me.DATANASCDataGridViewTextBoxColumn.ReadOnly = True
        Me.DATANASCDataGridViewTextBoxColumn.Visible = False
        '
        'DATASCADDataGridViewTextBoxColumn
        '
        Me.DATASCADDataGridViewTextBoxColumn.DataPropertyName = "DATASCAD"
        Me.DATASCADDataGridViewTextBoxColumn.HeaderText = "DATASCAD"
        Me.DATASCADDataGridViewTextBoxColumn.Name = "DATASCADDataGridViewTextBoxColumn"
        Me.DATASCADDataGridViewTextBoxColumn.ReadOnly = True
        Me.DATASCADDataGridViewTextBoxColumn.Visible = False
        '
        'FLPRIVACYDataGridViewCheckBoxColumn
        '
        Me.FLPRIVACYDataGridViewCheckBoxColumn.DataPropertyName = "FL_PRIVACY"
        Me.FLPRIVACYDataGridViewCheckBoxColumn.HeaderText = "FL_PRIVACY"
        Me.FLPRIVACYDataGridViewCheckBoxColumn.Name = "FLPRIVACYDataGridViewCheckBoxColumn"
        Me.FLPRIVACYDataGridViewCheckBoxColumn.ReadOnly = True
        Me.FLPRIVACYDataGridViewCheckBoxColumn.Visible = False
        '
        'FLSATISDataGridViewCheckBoxColumn
        '
        Me.FLSATISDataGridViewCheckBoxColumn.DataPropertyName = "FL_SATIS"
        Me.FLSATISDataGridViewCheckBoxColumn.HeaderText = "FL_SATIS"
        Me.FLSATISDataGridViewCheckBoxColumn.Name = "FLSATISDataGridViewCheckBoxColumn"
        Me.FLSATISDataGridViewCheckBoxColumn.ReadOnly = True
        Me.FLSATISDataGridViewCheckBoxColumn.Visible = False
        '
        'FLMERCATODataGridViewCheckBoxColumn
        '
        Me.FLMERCATODataGridViewCheckBoxColumn.DataPropertyName = "FL_MERCATO"
        Me.FLMERCATODataGridViewCheckBoxColumn.HeaderText = "FL_MERCATO"
        Me.FLMERCATODataGridViewCheckBoxColumn.Name = "FLMERCATODataGridViewCheckBoxColumn"
        Me.FLMERCATODataGridViewCheckBoxColumn.ReadOnly = True
        Me.FLMERCATODataGridViewCheckBoxColumn.Visible = False
        '
        'FLPROMODataGridViewCheckBoxColumn
        '
        Me.FLPROMODataGridViewCheckBoxColumn.DataPropertyName = "FL_PROMO"
        Me.FLPROMODataGridViewCheckBoxColumn.HeaderText = "FL_PROMO"
        Me.FLPROMODataGridViewCheckBoxColumn.Name = "FLPROMODataGridViewCheckBoxColumn"
        Me.FLPROMODataGridViewCheckBoxColumn.ReadOnly = True
        Me.FLPROMODataGridViewCheckBoxColumn.Visible = False
        '
        'AGENTE
        '
        Me.AGENTE.DataPropertyName = "AGENTE"
        Me.AGENTE.HeaderText = "Cod. Agente"
        Me.AGENTE.Name = "AGENTE"
        Me.AGENTE.ReadOnly = True
        Me.AGENTE.Visible = False
        '
        'NAZIONEDataGridViewTextBoxColumn
        '
        Me.NAZIONEDataGridViewTextBoxColumn.DataPropertyName = "NAZIONE"
        Me.NAZIONEDataGridViewTextBoxColumn.HeaderText = "NAZIONE"
        Me.NAZIONEDataGridViewTextBoxColumn.Name = "NAZIONEDataGridViewTextBoxColumn"
        Me.NAZIONEDataGridViewTextBoxColumn.ReadOnly = True
        Me.NAZIONEDataGridViewTextBoxColumn.Visible = False
        '
        'FLPSDataGridViewTextBoxColumn
        '
        Me.FLPSDataGridViewTextBoxColumn.DataPropertyName = "FL_PS"
        Me.FLPSDataGridViewTextBoxColumn.HeaderText = "FL_PS"
        Me.FLPSDataGridViewTextBoxColumn.Name = "FLPSDataGridViewTextBoxColumn"
        Me.FLPSDataGridViewTextBoxColumn.ReadOnly = True
        Me.FLPSDataGridViewTextBoxColumn.Visible = False
        '
        'CLIENTIBindingSource
        '
        Me.CLIENTIBindingSource.DataMember = "CLIENTI"
        Me.CLIENTIBindingSource.DataSource = Me.RiccliDS
        '
        'RiccliDS
        '
        Me.RiccliDS.DataSetName = "RiccliDS"
        Me.RiccliDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(0, 480)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.stb01, Me.StatusBarPanel2})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(776, 24)
        Me.stb00.SizingGrip = False
        Me.stb00.TabIndex = 64
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel1.MinWidth = 5
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 5
        '
        'stb01
        '
        Me.stb01.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.stb01.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.stb01.Name = "stb01"
        Me.stb01.Text = "F3 - Ricerca"
        Me.stb01.Width = 150
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.StatusBarPanel2.MinWidth = 1
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 5
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 37)
        Me.Panel1.MaximumSize = New System.Drawing.Size(776, 246)
        Me.Panel1.MinimumSize = New System.Drawing.Size(776, 246)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(776, 246)
        Me.Panel1.TabIndex = 65
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.lblTELDES)
        Me.GroupBox2.Controls.Add(Me.editCELLUFF)
        Me.GroupBox2.Controls.Add(Me.lblCITDEST)
        Me.GroupBox2.Controls.Add(Me.editFAX)
        Me.GroupBox2.Controls.Add(Me.lblINDDEST)
        Me.GroupBox2.Controls.Add(Me.editCELL)
        Me.GroupBox2.Controls.Add(Me.lblDEST)
        Me.GroupBox2.Controls.Add(Me.editTELUFF)
        Me.GroupBox2.Controls.Add(Me.editEMAIL)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox2.Location = New System.Drawing.Point(5, 150)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(760, 85)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Recapiti"
        '
        'lblTELDES
        '
        Me.lblTELDES.AutoSize = True
        Me.lblTELDES.BackColor = System.Drawing.Color.Transparent
        Me.lblTELDES.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTELDES.ForeColor = System.Drawing.Color.Navy
        Me.lblTELDES.Location = New System.Drawing.Point(268, 53)
        Me.lblTELDES.Name = "lblTELDES"
        Me.lblTELDES.Size = New System.Drawing.Size(57, 13)
        Me.lblTELDES.TabIndex = 47
        Me.lblTELDES.Text = "Cell.Ufficio"
        '
        'editCELLUFF
        '
        Me.editCELLUFF.BackColor = System.Drawing.Color.Gainsboro
        Me.editCELLUFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCELLUFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCELLUFF.Location = New System.Drawing.Point(331, 50)
        Me.editCELLUFF.MaxLength = 10
        Me.editCELLUFF.Name = "editCELLUFF"
        Me.editCELLUFF.Size = New System.Drawing.Size(140, 20)
        Me.editCELLUFF.TabIndex = 14
        '
        'lblCITDEST
        '
        Me.lblCITDEST.AutoSize = True
        Me.lblCITDEST.BackColor = System.Drawing.Color.Transparent
        Me.lblCITDEST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCITDEST.ForeColor = System.Drawing.Color.Navy
        Me.lblCITDEST.Location = New System.Drawing.Point(478, 53)
        Me.lblCITDEST.Name = "lblCITDEST"
        Me.lblCITDEST.Size = New System.Drawing.Size(24, 13)
        Me.lblCITDEST.TabIndex = 45
        Me.lblCITDEST.Text = "Fax"
        '
        'editFAX
        '
        Me.editFAX.BackColor = System.Drawing.Color.Gainsboro
        Me.editFAX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editFAX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editFAX.Location = New System.Drawing.Point(536, 50)
        Me.editFAX.MaxLength = 20
        Me.editFAX.Name = "editFAX"
        Me.editFAX.Size = New System.Drawing.Size(200, 20)
        Me.editFAX.TabIndex = 15
        '
        'lblINDDEST
        '
        Me.lblINDDEST.AutoSize = True
        Me.lblINDDEST.BackColor = System.Drawing.Color.Transparent
        Me.lblINDDEST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblINDDEST.ForeColor = System.Drawing.Color.Navy
        Me.lblINDDEST.Location = New System.Drawing.Point(10, 53)
        Me.lblINDDEST.Name = "lblINDDEST"
        Me.lblINDDEST.Size = New System.Drawing.Size(47, 13)
        Me.lblINDDEST.TabIndex = 43
        Me.lblINDDEST.Text = "Cellulare"
        '
        'editCELL
        '
        Me.editCELL.BackColor = System.Drawing.Color.Gainsboro
        Me.editCELL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCELL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCELL.Location = New System.Drawing.Point(86, 50)
        Me.editCELL.MaxLength = 10
        Me.editCELL.Name = "editCELL"
        Me.editCELL.Size = New System.Drawing.Size(174, 20)
        Me.editCELL.TabIndex = 13
        '
        'lblDEST
        '
        Me.lblDEST.AutoSize = True
        Me.lblDEST.BackColor = System.Drawing.Color.Transparent
        Me.lblDEST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDEST.ForeColor = System.Drawing.Color.Navy
        Me.lblDEST.Location = New System.Drawing.Point(475, 23)
        Me.lblDEST.Name = "lblDEST"
        Me.lblDEST.Size = New System.Drawing.Size(58, 13)
        Me.lblDEST.TabIndex = 41
        Me.lblDEST.Text = "Tel. Ufficio"
        '
        'editTELUFF
        '
        Me.editTELUFF.BackColor = System.Drawing.Color.Gainsboro
        Me.editTELUFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editTELUFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTELUFF.Location = New System.Drawing.Point(539, 20)
        Me.editTELUFF.MaxLength = 20
        Me.editTELUFF.Name = "editTELUFF"
        Me.editTELUFF.Size = New System.Drawing.Size(200, 20)
        Me.editTELUFF.TabIndex = 16
        '
        'editEMAIL
        '
        Me.editEMAIL.BackColor = System.Drawing.Color.Gainsboro
        Me.editEMAIL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editEMAIL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editEMAIL.Location = New System.Drawing.Point(86, 20)
        Me.editEMAIL.MaxLength = 30
        Me.editEMAIL.Name = "editEMAIL"
        Me.editEMAIL.Size = New System.Drawing.Size(100, 20)
        Me.editEMAIL.TabIndex = 12
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Navy
        Me.Label56.Location = New System.Drawing.Point(10, 23)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(32, 13)
        Me.Label56.TabIndex = 61
        Me.Label56.Text = "Email"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.editCL_TIPO)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.editRAGCLI2b)
        Me.GroupBox1.Controls.Add(Me.editCAP)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.lblCODFIS)
        Me.GroupBox1.Controls.Add(Me.editCODFIS)
        Me.GroupBox1.Controls.Add(Me.lblPIVA)
        Me.GroupBox1.Controls.Add(Me.editPIVA)
        Me.GroupBox1.Controls.Add(Me.lblINDCLI)
        Me.GroupBox1.Controls.Add(Me.editINDCLI)
        Me.GroupBox1.Controls.Add(Me.lblCITCLI)
        Me.GroupBox1.Controls.Add(Me.editCITCLI)
        Me.GroupBox1.Controls.Add(Me.lblPR)
        Me.GroupBox1.Controls.Add(Me.editPR)
        Me.GroupBox1.Controls.Add(Me.lblRAGCLI)
        Me.GroupBox1.Controls.Add(Me.editRAGCLI)
        Me.GroupBox1.Controls.Add(Me.lblCODCLI)
        Me.GroupBox1.Controls.Add(Me.editCODCLI)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(760, 146)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Anagrafica"
        '
        'editCL_TIPO
        '
        Me.editCL_TIPO.BackColor = System.Drawing.Color.Gainsboro
        Me.editCL_TIPO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCL_TIPO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCL_TIPO.Location = New System.Drawing.Point(368, 25)
        Me.editCL_TIPO.Name = "editCL_TIPO"
        Me.editCL_TIPO.Size = New System.Drawing.Size(152, 20)
        Me.editCL_TIPO.TabIndex = 2
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Navy
        Me.Label51.Location = New System.Drawing.Point(322, 25)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(28, 13)
        Me.Label51.TabIndex = 57
        Me.Label51.Text = "Tipo"
        '
        'editRAGCLI2b
        '
        Me.editRAGCLI2b.BackColor = System.Drawing.Color.Gainsboro
        Me.editRAGCLI2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editRAGCLI2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editRAGCLI2b.Location = New System.Drawing.Point(486, 55)
        Me.editRAGCLI2b.MaxLength = 30
        Me.editRAGCLI2b.Name = "editRAGCLI2b"
        Me.editRAGCLI2b.Size = New System.Drawing.Size(200, 20)
        Me.editRAGCLI2b.TabIndex = 4
        Me.editRAGCLI2b.Visible = False
        '
        'editCAP
        '
        Me.editCAP.BackColor = System.Drawing.Color.Gainsboro
        Me.editCAP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCAP.Location = New System.Drawing.Point(616, 85)
        Me.editCAP.MaxLength = 5
        Me.editCAP.Name = "editCAP"
        Me.editCAP.Size = New System.Drawing.Size(40, 20)
        Me.editCAP.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(576, 85)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 13)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "Cap"
        '
        'lblCODFIS
        '
        Me.lblCODFIS.AutoSize = True
        Me.lblCODFIS.BackColor = System.Drawing.Color.Transparent
        Me.lblCODFIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCODFIS.ForeColor = System.Drawing.Color.Navy
        Me.lblCODFIS.Location = New System.Drawing.Point(280, 119)
        Me.lblCODFIS.Name = "lblCODFIS"
        Me.lblCODFIS.Size = New System.Drawing.Size(65, 13)
        Me.lblCODFIS.TabIndex = 54
        Me.lblCODFIS.Text = "Cod. Fiscale"
        '
        'editCODFIS
        '
        Me.editCODFIS.BackColor = System.Drawing.Color.Gainsboro
        Me.editCODFIS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCODFIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCODFIS.Location = New System.Drawing.Point(372, 119)
        Me.editCODFIS.MaxLength = 16
        Me.editCODFIS.Name = "editCODFIS"
        Me.editCODFIS.Size = New System.Drawing.Size(150, 20)
        Me.editCODFIS.TabIndex = 10
        '
        'lblPIVA
        '
        Me.lblPIVA.AutoSize = True
        Me.lblPIVA.BackColor = System.Drawing.Color.Transparent
        Me.lblPIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIVA.ForeColor = System.Drawing.Color.Navy
        Me.lblPIVA.Location = New System.Drawing.Point(10, 119)
        Me.lblPIVA.Name = "lblPIVA"
        Me.lblPIVA.Size = New System.Drawing.Size(57, 13)
        Me.lblPIVA.TabIndex = 52
        Me.lblPIVA.Text = "Partita IVA"
        '
        'editPIVA
        '
        Me.editPIVA.BackColor = System.Drawing.Color.Gainsboro
        Me.editPIVA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editPIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPIVA.Location = New System.Drawing.Point(100, 119)
        Me.editPIVA.MaxLength = 11
        Me.editPIVA.Name = "editPIVA"
        Me.editPIVA.Size = New System.Drawing.Size(150, 20)
        Me.editPIVA.TabIndex = 9
        '
        'lblINDCLI
        '
        Me.lblINDCLI.AutoSize = True
        Me.lblINDCLI.BackColor = System.Drawing.Color.Transparent
        Me.lblINDCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblINDCLI.ForeColor = System.Drawing.Color.Navy
        Me.lblINDCLI.Location = New System.Drawing.Point(10, 85)
        Me.lblINDCLI.Name = "lblINDCLI"
        Me.lblINDCLI.Size = New System.Drawing.Size(45, 13)
        Me.lblINDCLI.TabIndex = 48
        Me.lblINDCLI.Text = "Indirizzo"
        '
        'editINDCLI
        '
        Me.editINDCLI.BackColor = System.Drawing.Color.Gainsboro
        Me.editINDCLI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editINDCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editINDCLI.Location = New System.Drawing.Point(100, 85)
        Me.editINDCLI.MaxLength = 30
        Me.editINDCLI.Name = "editINDCLI"
        Me.editINDCLI.Size = New System.Drawing.Size(200, 20)
        Me.editINDCLI.TabIndex = 5
        '
        'lblCITCLI
        '
        Me.lblCITCLI.AutoSize = True
        Me.lblCITCLI.BackColor = System.Drawing.Color.Transparent
        Me.lblCITCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCITCLI.ForeColor = System.Drawing.Color.Navy
        Me.lblCITCLI.Location = New System.Drawing.Point(320, 85)
        Me.lblCITCLI.Name = "lblCITCLI"
        Me.lblCITCLI.Size = New System.Drawing.Size(28, 13)
        Me.lblCITCLI.TabIndex = 46
        Me.lblCITCLI.Text = "Città"
        '
        'editCITCLI
        '
        Me.editCITCLI.BackColor = System.Drawing.Color.Gainsboro
        Me.editCITCLI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCITCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCITCLI.Location = New System.Drawing.Point(368, 85)
        Me.editCITCLI.MaxLength = 25
        Me.editCITCLI.Name = "editCITCLI"
        Me.editCITCLI.Size = New System.Drawing.Size(200, 20)
        Me.editCITCLI.TabIndex = 6
        '
        'lblPR
        '
        Me.lblPR.AutoSize = True
        Me.lblPR.BackColor = System.Drawing.Color.Transparent
        Me.lblPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPR.ForeColor = System.Drawing.Color.Navy
        Me.lblPR.Location = New System.Drawing.Point(664, 85)
        Me.lblPR.Name = "lblPR"
        Me.lblPR.Size = New System.Drawing.Size(20, 13)
        Me.lblPR.TabIndex = 44
        Me.lblPR.Text = "Pr."
        '
        'editPR
        '
        Me.editPR.BackColor = System.Drawing.Color.Gainsboro
        Me.editPR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPR.Location = New System.Drawing.Point(696, 85)
        Me.editPR.MaxLength = 2
        Me.editPR.Name = "editPR"
        Me.editPR.Size = New System.Drawing.Size(40, 20)
        Me.editPR.TabIndex = 8
        '
        'lblRAGCLI
        '
        Me.lblRAGCLI.AutoSize = True
        Me.lblRAGCLI.BackColor = System.Drawing.Color.Transparent
        Me.lblRAGCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRAGCLI.ForeColor = System.Drawing.Color.Navy
        Me.lblRAGCLI.Location = New System.Drawing.Point(10, 55)
        Me.lblRAGCLI.Name = "lblRAGCLI"
        Me.lblRAGCLI.Size = New System.Drawing.Size(68, 13)
        Me.lblRAGCLI.TabIndex = 42
        Me.lblRAGCLI.Text = "Rag. Sociale"
        '
        'editRAGCLI
        '
        Me.editRAGCLI.BackColor = System.Drawing.Color.Gainsboro
        Me.editRAGCLI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editRAGCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editRAGCLI.Location = New System.Drawing.Point(100, 55)
        Me.editRAGCLI.MaxLength = 40
        Me.editRAGCLI.Name = "editRAGCLI"
        Me.editRAGCLI.Size = New System.Drawing.Size(358, 20)
        Me.editRAGCLI.TabIndex = 1
        '
        'lblCODCLI
        '
        Me.lblCODCLI.AutoSize = True
        Me.lblCODCLI.BackColor = System.Drawing.Color.Transparent
        Me.lblCODCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCODCLI.ForeColor = System.Drawing.Color.Navy
        Me.lblCODCLI.Location = New System.Drawing.Point(10, 25)
        Me.lblCODCLI.Name = "lblCODCLI"
        Me.lblCODCLI.Size = New System.Drawing.Size(61, 13)
        Me.lblCODCLI.TabIndex = 40
        Me.lblCODCLI.Text = "Cod.Cliente"
        '
        'editCODCLI
        '
        Me.editCODCLI.BackColor = System.Drawing.Color.Gainsboro
        Me.editCODCLI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCODCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCODCLI.Location = New System.Drawing.Point(100, 25)
        Me.editCODCLI.Name = "editCODCLI"
        Me.editCODCLI.Size = New System.Drawing.Size(100, 20)
        Me.editCODCLI.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGreen
        Me.Panel2.Controls.Add(Me.grd_clienti)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 283)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(776, 197)
        Me.Panel2.TabIndex = 66
        '
        'CLIENTITableAdapter
        '
        Me.CLIENTITableAdapter.ClearBeforeFill = True
        '
        'Dia_riccli
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(776, 504)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.stb00)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "Dia_riccli"
        Me.Text = "Ricerca Clienti"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.grd_clienti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RiccliDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CLIENTIBindingSource As BindingSource
    Friend WithEvents RiccliDS As Utility.RiccliDS
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents CLIENTITableAdapter As RiccliDSTableAdapters.CLIENTITableAdapter
    Friend WithEvents grd_clienti As DataGridView
    Friend WithEvents stb00 As StatusBar
    Friend WithEvents StatusBarPanel1 As StatusBarPanel
    Friend WithEvents stb01 As StatusBarPanel
    Friend WithEvents StatusBarPanel2 As StatusBarPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents editCL_TIPO As TextBox
    Friend WithEvents Label51 As Label
    Friend WithEvents editRAGCLI2b As TextBox
    Friend WithEvents editCAP As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents lblCODFIS As Label
    Friend WithEvents editCODFIS As TextBox
    Friend WithEvents lblPIVA As Label
    Friend WithEvents editPIVA As TextBox
    Friend WithEvents lblINDCLI As Label
    Friend WithEvents editINDCLI As TextBox
    Friend WithEvents lblCITCLI As Label
    Friend WithEvents editCITCLI As TextBox
    Friend WithEvents lblPR As Label
    Friend WithEvents editPR As TextBox
    Friend WithEvents lblRAGCLI As Label
    Friend WithEvents editRAGCLI As TextBox
    Friend WithEvents lblCODCLI As Label
    Friend WithEvents editCODCLI As TextBox
    Friend WithEvents btn_cerca As ToolStripButton
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents lblTELDES As Label
    Friend WithEvents editCELLUFF As TextBox
    Friend WithEvents lblCITDEST As Label
    Friend WithEvents editFAX As TextBox
    Friend WithEvents lblINDDEST As Label
    Friend WithEvents editCELL As TextBox
    Friend WithEvents lblDEST As Label
    Friend WithEvents editTELUFF As TextBox
    Friend WithEvents editEMAIL As TextBox
    Friend WithEvents Label56 As Label
    Friend WithEvents CODCLI As DataGridViewTextBoxColumn
    Friend WithEvents RAGCLI As DataGridViewTextBoxColumn
    Friend WithEvents RAGCLI2 As DataGridViewTextBoxColumn
    Friend WithEvents COGNOME As DataGridViewTextBoxColumn
    Friend WithEvents NOME As DataGridViewTextBoxColumn
    Friend WithEvents STR As DataGridViewTextBoxColumn
    Friend WithEvents INDCLI As DataGridViewTextBoxColumn
    Friend WithEvents NUM As DataGridViewTextBoxColumn
    Friend WithEvents CITCLI As DataGridViewTextBoxColumn
    Friend WithEvents CAP As DataGridViewTextBoxColumn
    Friend WithEvents PR As DataGridViewTextBoxColumn
    Friend WithEvents TELCASA As DataGridViewTextBoxColumn
    Friend WithEvents TELUFF As DataGridViewTextBoxColumn
    Friend WithEvents CELL As DataGridViewTextBoxColumn
    Friend WithEvents CELLUFF As DataGridViewTextBoxColumn
    Friend WithEvents FAX As DataGridViewTextBoxColumn
    Friend WithEvents PIVADataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CODFISDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EMAIL As DataGridViewTextBoxColumn
    Friend WithEvents NOTE As DataGridViewTextBoxColumn
    Friend WithEvents TIPO As DataGridViewTextBoxColumn
    Friend WithEvents DATANASCDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DATASCADDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FLPRIVACYDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents FLSATISDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents FLMERCATODataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents FLPROMODataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents AGENTE As DataGridViewTextBoxColumn
    Friend WithEvents NAZIONEDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FLPSDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
