Partial Class appuntamenti
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(appuntamenti))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_nuovo = New System.Windows.Forms.ToolStripButton()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btn_elimina = New System.Windows.Forms.ToolStripButton()
        Me.btn_stampa = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.editCO_INI1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.editCO_SVOLTO = New System.Windows.Forms.CheckBox()
        Me.CONTATTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContattiDS = New mnu_agenda.ContattiDS()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.editCO_ANNULATO = New System.Windows.Forms.CheckBox()
        Me.editCO_DC = New System.Windows.Forms.MaskedTextBox()
        Me.editCO_RIC = New System.Windows.Forms.MaskedTextBox()
        Me.editCO_CONFAPP = New System.Windows.Forms.CheckBox()
        Me.dt01 = New System.Windows.Forms.DateTimePicker()
        Me.dt02 = New System.Windows.Forms.DateTimePicker()
        Me.editCO_TIPOAPP = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.editCO_INI2 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.editCO_FIN2 = New System.Windows.Forms.ComboBox()
        Me.editCO_FIN1 = New System.Windows.Forms.ComboBox()
        Me.editCO_FONTE = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.editPLID1 = New System.Windows.Forms.TextBox()
        Me.PLANBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlanDS = New mnu_agenda.PlanDS()
        Me.coid = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.editCO_AGENTE = New System.Windows.Forms.TextBox()
        Me.editCO_NOTE = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.editCO_INTERLC = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.editCOCODAGE = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.editCOAGENTE = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.editCO_TEL = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.editCO_INDIR = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.editCO_PERSONA = New System.Windows.Forms.TextBox()
        Me.editCO_RICHI = New System.Windows.Forms.TextBox()
        Me.telric = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.desric = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.editPLID = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.spazio01 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.spazio02 = New System.Windows.Forms.StatusBarPanel()
        Me.stb02 = New System.Windows.Forms.StatusBarPanel()
        Me.spazio03 = New System.Windows.Forms.StatusBarPanel()
        Me.editCO_ID = New System.Windows.Forms.TextBox()
        Me.editPLBOOK1 = New System.Windows.Forms.TextBox()
        Me.editPLBOOK2 = New System.Windows.Forms.TextBox()
        Me.editIMID = New System.Windows.Forms.TextBox()
        Me.editIMCITTA = New System.Windows.Forms.TextBox()
        Me.editIMNUM = New System.Windows.Forms.TextBox()
        Me.editIMDESCRIZIONE = New System.Windows.Forms.TextBox()
        Me.btn_annulla = New System.Windows.Forms.Button()
        Me.btn_load = New System.Windows.Forms.Button()
        Me.editIMINDIRIZZO = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.editCO_PROFILO = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.profilo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.editCO_DESC = New System.Windows.Forms.TextBox()
        Me.editPLID2 = New System.Windows.Forms.TextBox()
        Me.grd_imm = New System.Windows.Forms.DataGridView()
        Me.COSVOLTO = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CORICDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COTIPOAPP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODESCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COREFIMMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CONOTEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COINI1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COFIN1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COINI2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COFIN2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COREFSOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COTELDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COINTERLCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COFONTEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CORICHIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODESC2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CONTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContDS = New mnu_agenda.ContDS()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RICOD = New System.Windows.Forms.TextBox()
        Me.Tcasa = New System.Windows.Forms.TextBox()
        Me.CLIENTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViscliDS = New mnu_agenda.ViscliDS()
        Me.Tcell = New System.Windows.Forms.TextBox()
        Me.Tuff = New System.Windows.Forms.TextBox()
        Me.agente = New System.Windows.Forms.TextBox()
        Me.cognome = New System.Windows.Forms.TextBox()
        Me.nome = New System.Windows.Forms.TextBox()
        Me.Celluff = New System.Windows.Forms.TextBox()
        Me.CONTATTITableAdapter = New mnu_agenda.ContattiDSTableAdapters.CONTATTITableAdapter()
        Me.PLANTableAdapter = New mnu_agenda.PlanDSTableAdapters.PLANTableAdapter()
        Me.CLIENTITableAdapter = New mnu_agenda.ViscliDSTableAdapters.CLIENTITableAdapter()
        Me.CONTTableAdapter = New mnu_agenda.ContDSTableAdapters.CONTATTITableAdapter()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContattiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PLANBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlanDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.grd_imm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.CLIENTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViscliDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_nuovo, Me.btn_salva, Me.btn_help, Me.ToolStripLabel1, Me.btn_elimina, Me.btn_stampa})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(962, 37)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btn_nuovo
        '
        Me.btn_nuovo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_nuovo.Image = CType(resources.GetObject("btn_nuovo.Image"), System.Drawing.Image)
        Me.btn_nuovo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_nuovo.Name = "btn_nuovo"
        Me.btn_nuovo.Size = New System.Drawing.Size(34, 34)
        Me.btn_nuovo.Text = "Nuovo App."
        '
        'btn_salva
        '
        Me.btn_salva.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_salva.Image = CType(resources.GetObject("btn_salva.Image"), System.Drawing.Image)
        Me.btn_salva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_salva.Name = "btn_salva"
        Me.btn_salva.Size = New System.Drawing.Size(34, 34)
        Me.btn_salva.Text = "Salva"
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
        Me.ToolStripLabel1.Size = New System.Drawing.Size(141, 34)
        Me.ToolStripLabel1.Text = "Appuntamenti"
        '
        'btn_elimina
        '
        Me.btn_elimina.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_elimina.Image = CType(resources.GetObject("btn_elimina.Image"), System.Drawing.Image)
        Me.btn_elimina.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_elimina.Name = "btn_elimina"
        Me.btn_elimina.Size = New System.Drawing.Size(34, 34)
        Me.btn_elimina.Text = "Elimina"
        '
        'btn_stampa
        '
        Me.btn_stampa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_stampa.Image = CType(resources.GetObject("btn_stampa.Image"), System.Drawing.Image)
        Me.btn_stampa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_stampa.Name = "btn_stampa"
        Me.btn_stampa.Size = New System.Drawing.Size(34, 34)
        Me.btn_stampa.Text = "Stampa"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(10, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Data Contatto"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(10, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Appuntamento"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(250, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Ora Inizio"
        Me.Label3.Visible = False
        '
        'editCO_INI1
        '
        Me.editCO_INI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_INI1.FormattingEnabled = True
        Me.editCO_INI1.Location = New System.Drawing.Point(320, 19)
        Me.editCO_INI1.Name = "editCO_INI1"
        Me.editCO_INI1.Size = New System.Drawing.Size(90, 24)
        Me.editCO_INI1.TabIndex = 4
        Me.editCO_INI1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(420, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Ora Fine"
        Me.Label4.Visible = False
        '
        'editCO_SVOLTO
        '
        Me.editCO_SVOLTO.AutoSize = True
        Me.editCO_SVOLTO.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editCO_SVOLTO.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CONTATTIBindingSource, "CO_SVOLTO", True))
        Me.editCO_SVOLTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_SVOLTO.ForeColor = System.Drawing.Color.Navy
        Me.editCO_SVOLTO.Location = New System.Drawing.Point(720, 20)
        Me.editCO_SVOLTO.Name = "editCO_SVOLTO"
        Me.editCO_SVOLTO.Size = New System.Drawing.Size(65, 20)
        Me.editCO_SVOLTO.TabIndex = 9
        Me.editCO_SVOLTO.Text = "Svolto"
        Me.editCO_SVOLTO.UseVisualStyleBackColor = True
        '
        'CONTATTIBindingSource
        '
        Me.CONTATTIBindingSource.DataMember = "CONTATTI"
        Me.CONTATTIBindingSource.DataSource = Me.ContattiDS
        '
        'ContattiDS
        '
        Me.ContattiDS.DataSetName = "ContattiDS"
        Me.ContattiDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.editCO_ANNULATO)
        Me.GroupBox1.Controls.Add(Me.editCO_DC)
        Me.GroupBox1.Controls.Add(Me.editCO_RIC)
        Me.GroupBox1.Controls.Add(Me.editCO_SVOLTO)
        Me.GroupBox1.Controls.Add(Me.editCO_CONFAPP)
        Me.GroupBox1.Controls.Add(Me.dt01)
        Me.GroupBox1.Controls.Add(Me.dt02)
        Me.GroupBox1.Controls.Add(Me.editCO_TIPOAPP)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.editCO_INI2)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.editCO_FIN2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.editCO_INI1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.editCO_FIN1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(945, 80)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        '
        'editCO_ANNULATO
        '
        Me.editCO_ANNULATO.AutoSize = True
        Me.editCO_ANNULATO.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editCO_ANNULATO.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CONTATTIBindingSource, "CO_ANNULLATO", True))
        Me.editCO_ANNULATO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_ANNULATO.ForeColor = System.Drawing.Color.Navy
        Me.editCO_ANNULATO.Location = New System.Drawing.Point(810, 20)
        Me.editCO_ANNULATO.Name = "editCO_ANNULATO"
        Me.editCO_ANNULATO.Size = New System.Drawing.Size(82, 20)
        Me.editCO_ANNULATO.TabIndex = 33
        Me.editCO_ANNULATO.Text = "Annullato"
        Me.editCO_ANNULATO.UseVisualStyleBackColor = True
        '
        'editCO_DC
        '
        Me.editCO_DC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_DC.Location = New System.Drawing.Point(110, 19)
        Me.editCO_DC.Mask = "00/00/0000"
        Me.editCO_DC.Name = "editCO_DC"
        Me.editCO_DC.Size = New System.Drawing.Size(100, 22)
        Me.editCO_DC.TabIndex = 32
        Me.editCO_DC.ValidatingType = GetType(Date)
        Me.editCO_DC.Visible = False
        '
        'editCO_RIC
        '
        Me.editCO_RIC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_RIC.Location = New System.Drawing.Point(110, 48)
        Me.editCO_RIC.Mask = "00/00/0000"
        Me.editCO_RIC.Name = "editCO_RIC"
        Me.editCO_RIC.Size = New System.Drawing.Size(100, 22)
        Me.editCO_RIC.TabIndex = 31
        Me.editCO_RIC.ValidatingType = GetType(Date)
        '
        'editCO_CONFAPP
        '
        Me.editCO_CONFAPP.AutoSize = True
        Me.editCO_CONFAPP.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editCO_CONFAPP.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CONTATTIBindingSource, "CO_CONFAPP", True))
        Me.editCO_CONFAPP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_CONFAPP.ForeColor = System.Drawing.Color.Navy
        Me.editCO_CONFAPP.Location = New System.Drawing.Point(600, 20)
        Me.editCO_CONFAPP.Name = "editCO_CONFAPP"
        Me.editCO_CONFAPP.Size = New System.Drawing.Size(96, 20)
        Me.editCO_CONFAPP.TabIndex = 9
        Me.editCO_CONFAPP.Text = "Confermato"
        Me.editCO_CONFAPP.UseVisualStyleBackColor = True
        '
        'dt01
        '
        Me.dt01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt01.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt01.Location = New System.Drawing.Point(220, 19)
        Me.dt01.Name = "dt01"
        Me.dt01.Size = New System.Drawing.Size(20, 22)
        Me.dt01.TabIndex = 30
        Me.dt01.Visible = False
        '
        'dt02
        '
        Me.dt02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt02.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt02.Location = New System.Drawing.Point(220, 48)
        Me.dt02.Name = "dt02"
        Me.dt02.Size = New System.Drawing.Size(17, 22)
        Me.dt02.TabIndex = 28
        '
        'editCO_TIPOAPP
        '
        Me.editCO_TIPOAPP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_TIPOAPP.FormattingEnabled = True
        Me.editCO_TIPOAPP.Items.AddRange(New Object() {"App. Vendita", "Telefonico", "Dimostrazione", "Installazione", "Corso"})
        Me.editCO_TIPOAPP.Location = New System.Drawing.Point(740, 48)
        Me.editCO_TIPOAPP.Name = "editCO_TIPOAPP"
        Me.editCO_TIPOAPP.Size = New System.Drawing.Size(142, 24)
        Me.editCO_TIPOAPP.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Navy
        Me.Label14.Location = New System.Drawing.Point(600, 50)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(126, 16)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Tipo Appuntamento"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(250, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 16)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Ora Inizio"
        '
        'editCO_INI2
        '
        Me.editCO_INI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_INI2.FormattingEnabled = True
        Me.editCO_INI2.Location = New System.Drawing.Point(320, 48)
        Me.editCO_INI2.Name = "editCO_INI2"
        Me.editCO_INI2.Size = New System.Drawing.Size(90, 24)
        Me.editCO_INI2.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(420, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 16)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Ora Fine"
        '
        'editCO_FIN2
        '
        Me.editCO_FIN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_FIN2.FormattingEnabled = True
        Me.editCO_FIN2.Location = New System.Drawing.Point(490, 48)
        Me.editCO_FIN2.Name = "editCO_FIN2"
        Me.editCO_FIN2.Size = New System.Drawing.Size(90, 24)
        Me.editCO_FIN2.TabIndex = 23
        '
        'editCO_FIN1
        '
        Me.editCO_FIN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_FIN1.FormattingEnabled = True
        Me.editCO_FIN1.Location = New System.Drawing.Point(490, 18)
        Me.editCO_FIN1.Name = "editCO_FIN1"
        Me.editCO_FIN1.Size = New System.Drawing.Size(90, 24)
        Me.editCO_FIN1.TabIndex = 7
        Me.editCO_FIN1.Visible = False
        '
        'editCO_FONTE
        '
        Me.editCO_FONTE.BackColor = System.Drawing.Color.Gainsboro
        Me.editCO_FONTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCO_FONTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_FONTE.Location = New System.Drawing.Point(150, 17)
        Me.editCO_FONTE.MaxLength = 40
        Me.editCO_FONTE.Name = "editCO_FONTE"
        Me.editCO_FONTE.Size = New System.Drawing.Size(190, 22)
        Me.editCO_FONTE.TabIndex = 14
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(10, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 16)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Fonte"
        '
        'editPLID1
        '
        Me.editPLID1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_ID1", True))
        Me.editPLID1.Location = New System.Drawing.Point(589, 241)
        Me.editPLID1.Name = "editPLID1"
        Me.editPLID1.Size = New System.Drawing.Size(100, 20)
        Me.editPLID1.TabIndex = 141
        '
        'PLANBindingSource
        '
        Me.PLANBindingSource.DataMember = "PLAN"
        Me.PLANBindingSource.DataSource = Me.PlanDS
        '
        'PlanDS
        '
        Me.PlanDS.DataSetName = "PlanDS"
        Me.PlanDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'coid
        '
        Me.coid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "id", True))
        Me.coid.Enabled = False
        Me.coid.Location = New System.Drawing.Point(699, 139)
        Me.coid.Name = "coid"
        Me.coid.Size = New System.Drawing.Size(61, 20)
        Me.coid.TabIndex = 31
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.editCO_AGENTE)
        Me.GroupBox2.Controls.Add(Me.editCO_NOTE)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(5, 288)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(701, 122)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Note"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Navy
        Me.Label21.Location = New System.Drawing.Point(10, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(103, 16)
        Me.Label21.TabIndex = 24
        Me.Label21.Text = "Agente Contatto"
        '
        'editCO_AGENTE
        '
        Me.editCO_AGENTE.BackColor = System.Drawing.Color.Gainsboro
        Me.editCO_AGENTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCO_AGENTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_AGENTE.Location = New System.Drawing.Point(125, 19)
        Me.editCO_AGENTE.MaxLength = 50
        Me.editCO_AGENTE.Name = "editCO_AGENTE"
        Me.editCO_AGENTE.Size = New System.Drawing.Size(236, 22)
        Me.editCO_AGENTE.TabIndex = 23
        '
        'editCO_NOTE
        '
        Me.editCO_NOTE.BackColor = System.Drawing.Color.Gainsboro
        Me.editCO_NOTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCO_NOTE.Location = New System.Drawing.Point(125, 53)
        Me.editCO_NOTE.MaxLength = 1000
        Me.editCO_NOTE.Multiline = True
        Me.editCO_NOTE.Name = "editCO_NOTE"
        Me.editCO_NOTE.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.editCO_NOTE.Size = New System.Drawing.Size(559, 60)
        Me.editCO_NOTE.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(10, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 16)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Note"
        '
        'editCO_INTERLC
        '
        Me.editCO_INTERLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_INTERLC.FormattingEnabled = True
        Me.editCO_INTERLC.Items.AddRange(New Object() {"Amministratore", "Responsabile", "Segretaria", "Impiegato", "Altro"})
        Me.editCO_INTERLC.Location = New System.Drawing.Point(150, 77)
        Me.editCO_INTERLC.Name = "editCO_INTERLC"
        Me.editCO_INTERLC.Size = New System.Drawing.Size(190, 24)
        Me.editCO_INTERLC.TabIndex = 20
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Navy
        Me.Label16.Location = New System.Drawing.Point(10, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 16)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "Interlocutore"
        '
        'editCOCODAGE
        '
        Me.editCOCODAGE.BackColor = System.Drawing.Color.Gainsboro
        Me.editCOCODAGE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCOCODAGE.Enabled = False
        Me.editCOCODAGE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCOCODAGE.Location = New System.Drawing.Point(367, 107)
        Me.editCOCODAGE.MaxLength = 50
        Me.editCOCODAGE.Name = "editCOCODAGE"
        Me.editCOCODAGE.Size = New System.Drawing.Size(40, 22)
        Me.editCOCODAGE.TabIndex = 23
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(10, 110)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 16)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "Agente"
        '
        'editCOAGENTE
        '
        Me.editCOAGENTE.BackColor = System.Drawing.Color.Gainsboro
        Me.editCOAGENTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCOAGENTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCOAGENTE.Location = New System.Drawing.Point(125, 108)
        Me.editCOAGENTE.MaxLength = 50
        Me.editCOAGENTE.Name = "editCOAGENTE"
        Me.editCOAGENTE.Size = New System.Drawing.Size(236, 22)
        Me.editCOAGENTE.TabIndex = 22
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.editCO_TEL)
        Me.GroupBox3.Controls.Add(Me.editCO_INTERLC)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.editCO_INDIR)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.editCO_PERSONA)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.editCO_FONTE)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(462, 119)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(488, 171)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(10, 140)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 16)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Telefono"
        '
        'editCO_TEL
        '
        Me.editCO_TEL.BackColor = System.Drawing.Color.Gainsboro
        Me.editCO_TEL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCO_TEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_TEL.Location = New System.Drawing.Point(150, 137)
        Me.editCO_TEL.MaxLength = 40
        Me.editCO_TEL.Name = "editCO_TEL"
        Me.editCO_TEL.Size = New System.Drawing.Size(190, 22)
        Me.editCO_TEL.TabIndex = 32
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(10, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Indirizzo"
        '
        'editCO_INDIR
        '
        Me.editCO_INDIR.BackColor = System.Drawing.Color.Gainsboro
        Me.editCO_INDIR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCO_INDIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_INDIR.Location = New System.Drawing.Point(150, 107)
        Me.editCO_INDIR.MaxLength = 40
        Me.editCO_INDIR.Name = "editCO_INDIR"
        Me.editCO_INDIR.Size = New System.Drawing.Size(190, 22)
        Me.editCO_INDIR.TabIndex = 30
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(10, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(138, 16)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Persona di riferimento"
        '
        'editCO_PERSONA
        '
        Me.editCO_PERSONA.BackColor = System.Drawing.Color.Gainsboro
        Me.editCO_PERSONA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCO_PERSONA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_PERSONA.Location = New System.Drawing.Point(150, 47)
        Me.editCO_PERSONA.MaxLength = 40
        Me.editCO_PERSONA.Name = "editCO_PERSONA"
        Me.editCO_PERSONA.Size = New System.Drawing.Size(190, 22)
        Me.editCO_PERSONA.TabIndex = 28
        '
        'editCO_RICHI
        '
        Me.editCO_RICHI.BackColor = System.Drawing.Color.Gainsboro
        Me.editCO_RICHI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCO_RICHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_RICHI.Location = New System.Drawing.Point(125, 19)
        Me.editCO_RICHI.Name = "editCO_RICHI"
        Me.editCO_RICHI.Size = New System.Drawing.Size(50, 22)
        Me.editCO_RICHI.TabIndex = 20
        '
        'telric
        '
        Me.telric.BackColor = System.Drawing.Color.Gainsboro
        Me.telric.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.telric.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.telric.Location = New System.Drawing.Point(125, 48)
        Me.telric.MaxLength = 50
        Me.telric.Name = "telric"
        Me.telric.Size = New System.Drawing.Size(237, 22)
        Me.telric.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Navy
        Me.Label18.Location = New System.Drawing.Point(10, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(62, 16)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Telefono"
        '
        'desric
        '
        Me.desric.BackColor = System.Drawing.Color.Gainsboro
        Me.desric.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.desric.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desric.Location = New System.Drawing.Point(182, 19)
        Me.desric.Name = "desric"
        Me.desric.Size = New System.Drawing.Size(225, 22)
        Me.desric.TabIndex = 11
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Navy
        Me.Label19.Location = New System.Drawing.Point(10, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(107, 16)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "Prospect/Cliente"
        '
        'editPLID
        '
        Me.editPLID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_ID", True))
        Me.editPLID.Location = New System.Drawing.Point(605, 91)
        Me.editPLID.Name = "editPLID"
        Me.editPLID.Size = New System.Drawing.Size(100, 20)
        Me.editPLID.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(604, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "ID Agenda"
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(0, 598)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.spazio01, Me.stb01, Me.spazio02, Me.stb02, Me.spazio03})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(962, 24)
        Me.stb00.SizingGrip = False
        Me.stb00.TabIndex = 136
        '
        'spazio01
        '
        Me.spazio01.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.spazio01.MinWidth = 5
        Me.spazio01.Name = "spazio01"
        Me.spazio01.Width = 5
        '
        'stb01
        '
        Me.stb01.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.stb01.Name = "stb01"
        Me.stb01.Width = 200
        '
        'spazio02
        '
        Me.spazio02.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.spazio02.MinWidth = 1
        Me.spazio02.Name = "spazio02"
        Me.spazio02.Width = 5
        '
        'stb02
        '
        Me.stb02.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.stb02.MinWidth = 100
        Me.stb02.Name = "stb02"
        '
        'spazio03
        '
        Me.spazio03.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.spazio03.MinWidth = 5
        Me.spazio03.Name = "spazio03"
        Me.spazio03.Width = 5
        '
        'editCO_ID
        '
        Me.editCO_ID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_ID", True))
        Me.editCO_ID.Location = New System.Drawing.Point(606, 166)
        Me.editCO_ID.Name = "editCO_ID"
        Me.editCO_ID.Size = New System.Drawing.Size(100, 20)
        Me.editCO_ID.TabIndex = 137
        '
        'editPLBOOK1
        '
        Me.editPLBOOK1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_BOOK1", True))
        Me.editPLBOOK1.Location = New System.Drawing.Point(716, 91)
        Me.editPLBOOK1.Name = "editPLBOOK1"
        Me.editPLBOOK1.Size = New System.Drawing.Size(100, 20)
        Me.editPLBOOK1.TabIndex = 139
        '
        'editPLBOOK2
        '
        Me.editPLBOOK2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_BOOK2", True))
        Me.editPLBOOK2.Location = New System.Drawing.Point(711, 244)
        Me.editPLBOOK2.Name = "editPLBOOK2"
        Me.editPLBOOK2.Size = New System.Drawing.Size(100, 20)
        Me.editPLBOOK2.TabIndex = 140
        '
        'editIMID
        '
        Me.editIMID.Location = New System.Drawing.Point(606, 192)
        Me.editIMID.Name = "editIMID"
        Me.editIMID.Size = New System.Drawing.Size(100, 20)
        Me.editIMID.TabIndex = 143
        '
        'editIMCITTA
        '
        Me.editIMCITTA.Location = New System.Drawing.Point(710, 218)
        Me.editIMCITTA.Name = "editIMCITTA"
        Me.editIMCITTA.Size = New System.Drawing.Size(50, 20)
        Me.editIMCITTA.TabIndex = 144
        '
        'editIMNUM
        '
        Me.editIMNUM.Location = New System.Drawing.Point(606, 218)
        Me.editIMNUM.Name = "editIMNUM"
        Me.editIMNUM.Size = New System.Drawing.Size(100, 20)
        Me.editIMNUM.TabIndex = 145
        '
        'editIMDESCRIZIONE
        '
        Me.editIMDESCRIZIONE.Location = New System.Drawing.Point(712, 192)
        Me.editIMDESCRIZIONE.Name = "editIMDESCRIZIONE"
        Me.editIMDESCRIZIONE.Size = New System.Drawing.Size(100, 20)
        Me.editIMDESCRIZIONE.TabIndex = 146
        '
        'btn_annulla
        '
        Me.btn_annulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_annulla.ForeColor = System.Drawing.Color.Black
        Me.btn_annulla.Location = New System.Drawing.Point(732, 334)
        Me.btn_annulla.Name = "btn_annulla"
        Me.btn_annulla.Size = New System.Drawing.Size(95, 23)
        Me.btn_annulla.TabIndex = 148
        Me.btn_annulla.Text = "Annulla"
        Me.btn_annulla.UseVisualStyleBackColor = True
        '
        'btn_load
        '
        Me.btn_load.BackColor = System.Drawing.SystemColors.Control
        Me.btn_load.Enabled = False
        Me.btn_load.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_load.ForeColor = System.Drawing.Color.Black
        Me.btn_load.Location = New System.Drawing.Point(732, 376)
        Me.btn_load.Name = "btn_load"
        Me.btn_load.Size = New System.Drawing.Size(97, 23)
        Me.btn_load.TabIndex = 147
        Me.btn_load.Text = "Fine Visuali."
        Me.btn_load.UseVisualStyleBackColor = False
        '
        'editIMINDIRIZZO
        '
        Me.editIMINDIRIZZO.Location = New System.Drawing.Point(766, 218)
        Me.editIMINDIRIZZO.Name = "editIMINDIRIZZO"
        Me.editIMINDIRIZZO.Size = New System.Drawing.Size(50, 20)
        Me.editIMINDIRIZZO.TabIndex = 149
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.editCO_PROFILO)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.profilo)
        Me.GroupBox4.Controls.Add(Me.editCOCODAGE)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.editCOAGENTE)
        Me.GroupBox4.Controls.Add(Me.editCO_DESC)
        Me.GroupBox4.Controls.Add(Me.editCO_RICHI)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.telric)
        Me.GroupBox4.Controls.Add(Me.desric)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(4, 119)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(452, 171)
        Me.GroupBox4.TabIndex = 31
        Me.GroupBox4.TabStop = False
        '
        'editCO_PROFILO
        '
        Me.editCO_PROFILO.BackColor = System.Drawing.Color.Gainsboro
        Me.editCO_PROFILO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCO_PROFILO.Enabled = False
        Me.editCO_PROFILO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_PROFILO.Location = New System.Drawing.Point(367, 138)
        Me.editCO_PROFILO.MaxLength = 50
        Me.editCO_PROFILO.Name = "editCO_PROFILO"
        Me.editCO_PROFILO.Size = New System.Drawing.Size(40, 22)
        Me.editCO_PROFILO.TabIndex = 31
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Location = New System.Drawing.Point(10, 139)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 16)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Profilo"
        '
        'profilo
        '
        Me.profilo.BackColor = System.Drawing.Color.Gainsboro
        Me.profilo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.profilo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.profilo.Location = New System.Drawing.Point(125, 137)
        Me.profilo.MaxLength = 50
        Me.profilo.Name = "profilo"
        Me.profilo.Size = New System.Drawing.Size(236, 22)
        Me.profilo.TabIndex = 29
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(10, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 16)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Descrizione"
        '
        'editCO_DESC
        '
        Me.editCO_DESC.BackColor = System.Drawing.Color.Gainsboro
        Me.editCO_DESC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCO_DESC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_DESC.Location = New System.Drawing.Point(125, 78)
        Me.editCO_DESC.MaxLength = 50
        Me.editCO_DESC.Name = "editCO_DESC"
        Me.editCO_DESC.Size = New System.Drawing.Size(237, 22)
        Me.editCO_DESC.TabIndex = 27
        '
        'editPLID2
        '
        Me.editPLID2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_ID2", True))
        Me.editPLID2.Location = New System.Drawing.Point(605, 267)
        Me.editPLID2.Name = "editPLID2"
        Me.editPLID2.Size = New System.Drawing.Size(100, 20)
        Me.editPLID2.TabIndex = 150
        '
        'grd_imm
        '
        Me.grd_imm.AllowUserToAddRows = False
        Me.grd_imm.AllowUserToDeleteRows = False
        Me.grd_imm.AutoGenerateColumns = False
        Me.grd_imm.BackgroundColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_imm.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.grd_imm.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_imm.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COSVOLTO, Me.id, Me.CODCDataGridViewTextBoxColumn, Me.CORICDataGridViewTextBoxColumn, Me.COTIPOAPP, Me.CODESCDataGridViewTextBoxColumn, Me.COREFIMMDataGridViewTextBoxColumn, Me.CONOTEDataGridViewTextBoxColumn, Me.COIDDataGridViewTextBoxColumn, Me.COINI1DataGridViewTextBoxColumn, Me.COFIN1DataGridViewTextBoxColumn, Me.COINI2DataGridViewTextBoxColumn, Me.COFIN2DataGridViewTextBoxColumn, Me.COREFSOCDataGridViewTextBoxColumn, Me.COTELDataGridViewTextBoxColumn, Me.COINTERLCDataGridViewTextBoxColumn, Me.COFONTEDataGridViewTextBoxColumn, Me.CORICHIDataGridViewTextBoxColumn, Me.CODESC2DataGridViewTextBoxColumn})
        Me.grd_imm.DataSource = Me.CONTBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_imm.DefaultCellStyle = DataGridViewCellStyle9
        Me.grd_imm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_imm.Location = New System.Drawing.Point(0, 0)
        Me.grd_imm.Name = "grd_imm"
        Me.grd_imm.ReadOnly = True
        Me.grd_imm.Size = New System.Drawing.Size(962, 182)
        Me.grd_imm.TabIndex = 151
        '
        'COSVOLTO
        '
        Me.COSVOLTO.DataPropertyName = "CO_SVOLTO"
        Me.COSVOLTO.HeaderText = "Svolto"
        Me.COSVOLTO.Name = "COSVOLTO"
        Me.COSVOLTO.ReadOnly = True
        Me.COSVOLTO.Width = 60
        '
        'id
        '
        Me.id.DataPropertyName = "id"
        Me.id.HeaderText = "id"
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        Me.id.Visible = False
        '
        'CODCDataGridViewTextBoxColumn
        '
        Me.CODCDataGridViewTextBoxColumn.DataPropertyName = "CO_DC"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.CODCDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.CODCDataGridViewTextBoxColumn.HeaderText = "Contatto"
        Me.CODCDataGridViewTextBoxColumn.Name = "CODCDataGridViewTextBoxColumn"
        Me.CODCDataGridViewTextBoxColumn.ReadOnly = True
        Me.CODCDataGridViewTextBoxColumn.Visible = False
        Me.CODCDataGridViewTextBoxColumn.Width = 80
        '
        'CORICDataGridViewTextBoxColumn
        '
        Me.CORICDataGridViewTextBoxColumn.DataPropertyName = "CO_RIC"
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.CORICDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.CORICDataGridViewTextBoxColumn.HeaderText = "Appuntamento"
        Me.CORICDataGridViewTextBoxColumn.Name = "CORICDataGridViewTextBoxColumn"
        Me.CORICDataGridViewTextBoxColumn.ReadOnly = True
        Me.CORICDataGridViewTextBoxColumn.Width = 90
        '
        'COTIPOAPP
        '
        Me.COTIPOAPP.DataPropertyName = "CO_TIPOAPP"
        Me.COTIPOAPP.HeaderText = "Tipo Appuntamento"
        Me.COTIPOAPP.Name = "COTIPOAPP"
        Me.COTIPOAPP.ReadOnly = True
        Me.COTIPOAPP.Width = 150
        '
        'CODESCDataGridViewTextBoxColumn
        '
        Me.CODESCDataGridViewTextBoxColumn.DataPropertyName = "CO_DESC"
        Me.CODESCDataGridViewTextBoxColumn.HeaderText = "Descrizione"
        Me.CODESCDataGridViewTextBoxColumn.Name = "CODESCDataGridViewTextBoxColumn"
        Me.CODESCDataGridViewTextBoxColumn.ReadOnly = True
        Me.CODESCDataGridViewTextBoxColumn.Width = 300
        '
        'COREFIMMDataGridViewTextBoxColumn
        '
        Me.COREFIMMDataGridViewTextBoxColumn.DataPropertyName = "CO_PROFILO"
        Me.COREFIMMDataGridViewTextBoxColumn.HeaderText = "Referente"
        Me.COREFIMMDataGridViewTextBoxColumn.Name = "COREFIMMDataGridViewTextBoxColumn"
        Me.COREFIMMDataGridViewTextBoxColumn.ReadOnly = True
        Me.COREFIMMDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COREFIMMDataGridViewTextBoxColumn.Visible = False
        '
        'CONOTEDataGridViewTextBoxColumn
        '
        Me.CONOTEDataGridViewTextBoxColumn.DataPropertyName = "CO_NOTE"
        Me.CONOTEDataGridViewTextBoxColumn.HeaderText = "Note"
        Me.CONOTEDataGridViewTextBoxColumn.Name = "CONOTEDataGridViewTextBoxColumn"
        Me.CONOTEDataGridViewTextBoxColumn.ReadOnly = True
        Me.CONOTEDataGridViewTextBoxColumn.Width = 300
        '
        'COIDDataGridViewTextBoxColumn
        '
        Me.COIDDataGridViewTextBoxColumn.DataPropertyName = "CO_ID"
        Me.COIDDataGridViewTextBoxColumn.HeaderText = "CO_ID"
        Me.COIDDataGridViewTextBoxColumn.Name = "COIDDataGridViewTextBoxColumn"
        Me.COIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.COIDDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COIDDataGridViewTextBoxColumn.Visible = False
        '
        'COINI1DataGridViewTextBoxColumn
        '
        Me.COINI1DataGridViewTextBoxColumn.DataPropertyName = "CO_INI1"
        Me.COINI1DataGridViewTextBoxColumn.HeaderText = "CO_INI1"
        Me.COINI1DataGridViewTextBoxColumn.Name = "COINI1DataGridViewTextBoxColumn"
        Me.COINI1DataGridViewTextBoxColumn.ReadOnly = True
        Me.COINI1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COINI1DataGridViewTextBoxColumn.Visible = False
        '
        'COFIN1DataGridViewTextBoxColumn
        '
        Me.COFIN1DataGridViewTextBoxColumn.DataPropertyName = "CO_FIN1"
        Me.COFIN1DataGridViewTextBoxColumn.HeaderText = "CO_FIN1"
        Me.COFIN1DataGridViewTextBoxColumn.Name = "COFIN1DataGridViewTextBoxColumn"
        Me.COFIN1DataGridViewTextBoxColumn.ReadOnly = True
        Me.COFIN1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COFIN1DataGridViewTextBoxColumn.Visible = False
        '
        'COINI2DataGridViewTextBoxColumn
        '
        Me.COINI2DataGridViewTextBoxColumn.DataPropertyName = "CO_INI2"
        Me.COINI2DataGridViewTextBoxColumn.HeaderText = "CO_INI2"
        Me.COINI2DataGridViewTextBoxColumn.Name = "COINI2DataGridViewTextBoxColumn"
        Me.COINI2DataGridViewTextBoxColumn.ReadOnly = True
        Me.COINI2DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COINI2DataGridViewTextBoxColumn.Visible = False
        '
        'COFIN2DataGridViewTextBoxColumn
        '
        Me.COFIN2DataGridViewTextBoxColumn.DataPropertyName = "CO_FIN2"
        Me.COFIN2DataGridViewTextBoxColumn.HeaderText = "CO_FIN2"
        Me.COFIN2DataGridViewTextBoxColumn.Name = "COFIN2DataGridViewTextBoxColumn"
        Me.COFIN2DataGridViewTextBoxColumn.ReadOnly = True
        Me.COFIN2DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COFIN2DataGridViewTextBoxColumn.Visible = False
        '
        'COREFSOCDataGridViewTextBoxColumn
        '
        Me.COREFSOCDataGridViewTextBoxColumn.DataPropertyName = "CO_REFSOC"
        Me.COREFSOCDataGridViewTextBoxColumn.HeaderText = "CO_REFSOC"
        Me.COREFSOCDataGridViewTextBoxColumn.Name = "COREFSOCDataGridViewTextBoxColumn"
        Me.COREFSOCDataGridViewTextBoxColumn.ReadOnly = True
        Me.COREFSOCDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COREFSOCDataGridViewTextBoxColumn.Visible = False
        '
        'COTELDataGridViewTextBoxColumn
        '
        Me.COTELDataGridViewTextBoxColumn.DataPropertyName = "CO_TEL"
        Me.COTELDataGridViewTextBoxColumn.HeaderText = "CO_TEL"
        Me.COTELDataGridViewTextBoxColumn.Name = "COTELDataGridViewTextBoxColumn"
        Me.COTELDataGridViewTextBoxColumn.ReadOnly = True
        Me.COTELDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COTELDataGridViewTextBoxColumn.Visible = False
        '
        'COINTERLCDataGridViewTextBoxColumn
        '
        Me.COINTERLCDataGridViewTextBoxColumn.DataPropertyName = "CO_INTERLC"
        Me.COINTERLCDataGridViewTextBoxColumn.HeaderText = "CO_INTERLC"
        Me.COINTERLCDataGridViewTextBoxColumn.Name = "COINTERLCDataGridViewTextBoxColumn"
        Me.COINTERLCDataGridViewTextBoxColumn.ReadOnly = True
        Me.COINTERLCDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COINTERLCDataGridViewTextBoxColumn.Visible = False
        '
        'COFONTEDataGridViewTextBoxColumn
        '
        Me.COFONTEDataGridViewTextBoxColumn.DataPropertyName = "CO_FONTE"
        Me.COFONTEDataGridViewTextBoxColumn.HeaderText = "CO_FONTE"
        Me.COFONTEDataGridViewTextBoxColumn.Name = "COFONTEDataGridViewTextBoxColumn"
        Me.COFONTEDataGridViewTextBoxColumn.ReadOnly = True
        Me.COFONTEDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COFONTEDataGridViewTextBoxColumn.Visible = False
        '
        'CORICHIDataGridViewTextBoxColumn
        '
        Me.CORICHIDataGridViewTextBoxColumn.DataPropertyName = "CO_RICHI"
        Me.CORICHIDataGridViewTextBoxColumn.HeaderText = "CO_RICHI"
        Me.CORICHIDataGridViewTextBoxColumn.Name = "CORICHIDataGridViewTextBoxColumn"
        Me.CORICHIDataGridViewTextBoxColumn.ReadOnly = True
        Me.CORICHIDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CORICHIDataGridViewTextBoxColumn.Visible = False
        '
        'CODESC2DataGridViewTextBoxColumn
        '
        Me.CODESC2DataGridViewTextBoxColumn.DataPropertyName = "CO_DESC2"
        Me.CODESC2DataGridViewTextBoxColumn.HeaderText = "CO_DESC2"
        Me.CODESC2DataGridViewTextBoxColumn.Name = "CODESC2DataGridViewTextBoxColumn"
        Me.CODESC2DataGridViewTextBoxColumn.ReadOnly = True
        Me.CODESC2DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CODESC2DataGridViewTextBoxColumn.Visible = False
        '
        'CONTBindingSource
        '
        Me.CONTBindingSource.DataMember = "CONTATTI"
        Me.CONTBindingSource.DataSource = Me.ContDS
        '
        'ContDS
        '
        Me.ContDS.DataSetName = "ContDS"
        Me.ContDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Goldenrod
        Me.Panel1.Controls.Add(Me.grd_imm)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 416)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(962, 182)
        Me.Panel1.TabIndex = 152
        '
        'RICOD
        '
        Me.RICOD.Location = New System.Drawing.Point(712, 267)
        Me.RICOD.Name = "RICOD"
        Me.RICOD.Size = New System.Drawing.Size(100, 20)
        Me.RICOD.TabIndex = 153
        '
        'Tcasa
        '
        Me.Tcasa.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTIBindingSource, "TELCASA", True))
        Me.Tcasa.Location = New System.Drawing.Point(509, 139)
        Me.Tcasa.Name = "Tcasa"
        Me.Tcasa.Size = New System.Drawing.Size(59, 20)
        Me.Tcasa.TabIndex = 154
        '
        'CLIENTIBindingSource
        '
        Me.CLIENTIBindingSource.DataMember = "CLIENTI"
        Me.CLIENTIBindingSource.DataSource = Me.ViscliDS
        '
        'ViscliDS
        '
        Me.ViscliDS.DataSetName = "ViscliDS"
        Me.ViscliDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tcell
        '
        Me.Tcell.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTIBindingSource, "CELL", True))
        Me.Tcell.Location = New System.Drawing.Point(509, 161)
        Me.Tcell.Name = "Tcell"
        Me.Tcell.Size = New System.Drawing.Size(59, 20)
        Me.Tcell.TabIndex = 155
        '
        'Tuff
        '
        Me.Tuff.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTIBindingSource, "TELUFF", True))
        Me.Tuff.Location = New System.Drawing.Point(509, 182)
        Me.Tuff.Name = "Tuff"
        Me.Tuff.Size = New System.Drawing.Size(59, 20)
        Me.Tuff.TabIndex = 156
        '
        'agente
        '
        Me.agente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTIBindingSource, "AGENTE", True))
        Me.agente.Location = New System.Drawing.Point(509, 205)
        Me.agente.Name = "agente"
        Me.agente.Size = New System.Drawing.Size(59, 20)
        Me.agente.TabIndex = 157
        '
        'cognome
        '
        Me.cognome.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTIBindingSource, "AG_COGNOME", True))
        Me.cognome.Location = New System.Drawing.Point(712, 166)
        Me.cognome.Name = "cognome"
        Me.cognome.Size = New System.Drawing.Size(33, 20)
        Me.cognome.TabIndex = 158
        '
        'nome
        '
        Me.nome.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTIBindingSource, "AG_NOME", True))
        Me.nome.Location = New System.Drawing.Point(750, 166)
        Me.nome.Name = "nome"
        Me.nome.Size = New System.Drawing.Size(28, 20)
        Me.nome.TabIndex = 159
        '
        'Celluff
        '
        Me.Celluff.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTIBindingSource, "CELLUFF", True))
        Me.Celluff.Location = New System.Drawing.Point(509, 229)
        Me.Celluff.Name = "Celluff"
        Me.Celluff.Size = New System.Drawing.Size(59, 20)
        Me.Celluff.TabIndex = 160
        '
        'CONTATTITableAdapter
        '
        Me.CONTATTITableAdapter.ClearBeforeFill = True
        '
        'PLANTableAdapter
        '
        Me.PLANTableAdapter.ClearBeforeFill = True
        '
        'CLIENTITableAdapter
        '
        Me.CLIENTITableAdapter.ClearBeforeFill = True
        '
        'CONTTableAdapter
        '
        Me.CONTTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CO_DC"
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn2.HeaderText = "Contatto"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CO_RIC"
        DataGridViewCellStyle7.Format = "d"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn3.HeaderText = "Ricontatto"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CO_TIPOAPP"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Tipo Appuntamento"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CO_DESC"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Descrizione"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 300
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "IM_INDIRIZZO"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Indirizzo"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 150
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "IM_CITTA"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Città"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 150
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CO_PROFILO"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Referente"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CO_NOTE"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Note"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 200
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CO_ID"
        Me.DataGridViewTextBoxColumn10.HeaderText = "CO_ID"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "CO_INI1"
        Me.DataGridViewTextBoxColumn11.HeaderText = "CO_INI1"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "CO_FIN1"
        Me.DataGridViewTextBoxColumn12.HeaderText = "CO_FIN1"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "CO_INI2"
        Me.DataGridViewTextBoxColumn13.HeaderText = "CO_INI2"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "CO_FIN2"
        Me.DataGridViewTextBoxColumn14.HeaderText = "CO_FIN2"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "CO_REFSOC"
        Me.DataGridViewTextBoxColumn15.HeaderText = "CO_REFSOC"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "CO_TEL"
        Me.DataGridViewTextBoxColumn16.HeaderText = "CO_TEL"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "CO_INTERLC"
        Me.DataGridViewTextBoxColumn17.HeaderText = "CO_INTERLC"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "CO_FONTE"
        Me.DataGridViewTextBoxColumn18.HeaderText = "CO_FONTE"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "CO_RICHI"
        Me.DataGridViewTextBoxColumn19.HeaderText = "CO_RICHI"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "CO_DESC2"
        Me.DataGridViewTextBoxColumn20.HeaderText = "CO_DESC2"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'appuntamenti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(962, 622)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btn_annulla)
        Me.Controls.Add(Me.btn_load)
        Me.Controls.Add(Me.stb00)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.editPLBOOK1)
        Me.Controls.Add(Me.editPLBOOK2)
        Me.Controls.Add(Me.editPLID)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.editCO_ID)
        Me.Controls.Add(Me.editIMID)
        Me.Controls.Add(Me.editIMNUM)
        Me.Controls.Add(Me.editIMCITTA)
        Me.Controls.Add(Me.editIMDESCRIZIONE)
        Me.Controls.Add(Me.editIMINDIRIZZO)
        Me.Controls.Add(Me.editPLID2)
        Me.Controls.Add(Me.RICOD)
        Me.Controls.Add(Me.Tuff)
        Me.Controls.Add(Me.Tcell)
        Me.Controls.Add(Me.Tcasa)
        Me.Controls.Add(Me.agente)
        Me.Controls.Add(Me.cognome)
        Me.Controls.Add(Me.nome)
        Me.Controls.Add(Me.Celluff)
        Me.Controls.Add(Me.coid)
        Me.Controls.Add(Me.editPLID1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "appuntamenti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Appuntamenti"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContattiDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PLANBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlanDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.grd_imm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.CLIENTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViscliDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
