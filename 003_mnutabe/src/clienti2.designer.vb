Partial Class clienti2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(clienti2))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_nuovo = New System.Windows.Forms.ToolStripButton()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.btn_stampa = New System.Windows.Forms.ToolStripButton()
        Me.btn_elimina = New System.Windows.Forms.ToolStripButton()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btn_load = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Anagrafica = New System.Windows.Forms.TabPage()
        Me.lblNOTE = New System.Windows.Forms.Label()
        Me.editNOTE = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.editEMAIL2 = New System.Windows.Forms.TextBox()
        Me.editEMAIL3 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.editPERSONA3 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.editPERSONA1 = New System.Windows.Forms.TextBox()
        Me.editPERSONA2 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.editEMAIL1 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblTELDES = New System.Windows.Forms.Label()
        Me.editCELLUFF = New System.Windows.Forms.TextBox()
        Me.lblCITDEST = New System.Windows.Forms.Label()
        Me.editFAX = New System.Windows.Forms.TextBox()
        Me.lblINDDEST = New System.Windows.Forms.Label()
        Me.editCELL = New System.Windows.Forms.TextBox()
        Me.lblDEST = New System.Windows.Forms.Label()
        Me.editTELUFF = New System.Windows.Forms.TextBox()
        Me.lblATT = New System.Windows.Forms.Label()
        Me.editEMAIL = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.editTELCASA = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.editNUM = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.editSTR = New System.Windows.Forms.ComboBox()
        Me.lblRESPACQ = New System.Windows.Forms.Label()
        Me.editNAZIONE = New System.Windows.Forms.TextBox()
        Me.editTIPO = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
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
        Me.CRM = New System.Windows.Forms.TabPage()
        Me.editFASCIA = New System.Windows.Forms.TextBox()
        Me.editCODFAS = New System.Windows.Forms.TextBox()
        Me.editLIBERO2 = New System.Windows.Forms.TextBox()
        Me.lbl_crm03 = New System.Windows.Forms.Label()
        Me.lbl_crm07 = New System.Windows.Forms.Label()
        Me.AG_nome = New System.Windows.Forms.TextBox()
        Me.lbl_crm06 = New System.Windows.Forms.Label()
        Me.lbl_crm04 = New System.Windows.Forms.Label()
        Me.editLIBERO1 = New System.Windows.Forms.TextBox()
        Me.editAGENTE = New System.Windows.Forms.TextBox()
        Me.editSODDISF = New System.Windows.Forms.TextBox()
        Me.editNUMDIPE = New System.Windows.Forms.TextBox()
        Me.lbl_crm02 = New System.Windows.Forms.Label()
        Me.editSETTORE = New System.Windows.Forms.TextBox()
        Me.lbl_crm01 = New System.Windows.Forms.Label()
        Me.lbl_crm05 = New System.Windows.Forms.Label()
        Me.Informazioni = New System.Windows.Forms.TabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.grd_propos = New System.Windows.Forms.DataGridView()
        Me.MNU_SERPRO = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnu_inspro = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_modpro = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.grd_uso = New System.Windows.Forms.DataGridView()
        Me.MNU_servizi = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnu_insser = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_modser = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Contatti = New System.Windows.Forms.TabPage()
        Me.grd_cont = New System.Windows.Forms.DataGridView()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.btn_searchcont = New System.Windows.Forms.ToolStripButton()
        Me.btn_stcont = New System.Windows.Forms.ToolStripButton()
        Me.Appuntamenti = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.grd_app = New System.Windows.Forms.DataGridView()
        Me.CO_PERSONA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CO_RIC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RAGCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IM_INDIRIZZO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IM_CITTA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btn_searchapp = New System.Windows.Forms.ToolStripButton()
        Me.btn_stapp = New System.Windows.Forms.ToolStripButton()
        Me.Stampe = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.btn_cont = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btn_promo = New System.Windows.Forms.Button()
        Me.btn_app = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.codserpro = New System.Windows.Forms.TextBox()
        Me.codserinuso = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.serpro = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.serinuso = New System.Windows.Forms.TextBox()
        Me.editCODF = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.pr = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.soddisfazione = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.fascia = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.settore = New System.Windows.Forms.TextBox()
        Me.destipo = New System.Windows.Forms.TextBox()
        Me.Check_Tipo = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tage = New System.Windows.Forms.TextBox()
        Me.Tcodage = New System.Windows.Forms.TextBox()
        Me.Check_Agente = New System.Windows.Forms.CheckBox()
        Me.Check_Citta = New System.Windows.Forms.CheckBox()
        Me.CodRag2 = New System.Windows.Forms.RadioButton()
        Me.CodRag1 = New System.Windows.Forms.RadioButton()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.cit1 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Cod2 = New System.Windows.Forms.TextBox()
        Me.Cod1 = New System.Windows.Forms.TextBox()
        Me.lbl_codrag2 = New System.Windows.Forms.Label()
        Me.lbl_codrag1 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.btnNavFirst = New System.Windows.Forms.Button()
        Me.btnNavPrev = New System.Windows.Forms.Button()
        Me.lblNavLocation = New System.Windows.Forms.Label()
        Me.btnNavNext = New System.Windows.Forms.Button()
        Me.btnLast = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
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
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.SPSER = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPDES = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATAPRO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATACON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATASCA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPCOD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SERPROBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Serpro_DS = New mnu_tabe.Serpro_DS()
        Me.SER = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SERDES = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SERCOD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SERCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SERVIZIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Servizi_DS = New mnu_tabe.Servizi_DS()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INDATA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INDESC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INCODDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INAGENTEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INSCAD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INCLOSE = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.INDAGINIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IndaginiDS = New mnu_tabe.IndaginiDS()
        Me.COCONFAPP = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.COSVOLTO = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.COTIPOAPP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COINI2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COFIN2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CONOTE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODESC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COINI1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COFIN1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COREFIMMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COREFSOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COTELDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COINTERLCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COFONTEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CORICHIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODESC2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CONTATTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContattiDS = New mnu_tabe.ContattiDS()
        Me.CLIENTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Clienti2DS = New mnu_tabe.Clienti2DS()
        Me.NumcliDS = New mnu_tabe.NumcliDS()
        Me.CODCLIENTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CODCLIENTITableAdapter = New mnu_tabe.NumcliDSTableAdapters.CODCLIENTITableAdapter()
        Me.SERVIZITableAdapter = New mnu_tabe.Servizi_DSTableAdapters.SERVIZITableAdapter()
        Me.SERPROTableAdapter = New mnu_tabe.Serpro_DSTableAdapters.SERPROTableAdapter()
        Me.CLIENTITableAdapter = New mnu_tabe.Clienti2DSTableAdapters.CLIENTITableAdapter()
        Me.CONTATTITableAdapter = New mnu_tabe.ContattiDSTableAdapters.CONTATTITableAdapter()
        Me.INDAGINITableAdapter = New mnu_tabe.IndaginiDSTableAdapters.INDAGINITableAdapter()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Anagrafica.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.CRM.SuspendLayout()
        Me.Informazioni.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.grd_propos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MNU_SERPRO.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.grd_uso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MNU_servizi.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Contatti.SuspendLayout()
        CType(Me.grd_cont, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip3.SuspendLayout()
        Me.Appuntamenti.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.grd_app, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.Stampe.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.SERPROBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Serpro_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SERVIZIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Servizi_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INDAGINIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IndaginiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContattiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clienti2DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumcliDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CODCLIENTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(0, 590)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.stb01, Me.StatusBarPanel2})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(805, 24)
        Me.stb00.SizingGrip = False
        Me.stb00.TabIndex = 60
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
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_nuovo, Me.btn_salva, Me.btn_stampa, Me.btn_elimina, Me.btn_help, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(805, 37)
        Me.ToolStrip1.TabIndex = 62
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btn_nuovo
        '
        Me.btn_nuovo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_nuovo.Image = CType(resources.GetObject("btn_nuovo.Image"), System.Drawing.Image)
        Me.btn_nuovo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_nuovo.Name = "btn_nuovo"
        Me.btn_nuovo.Size = New System.Drawing.Size(34, 34)
        Me.btn_nuovo.Text = "Nuovo"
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
        'btn_stampa
        '
        Me.btn_stampa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_stampa.Image = CType(resources.GetObject("btn_stampa.Image"), System.Drawing.Image)
        Me.btn_stampa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_stampa.Name = "btn_stampa"
        Me.btn_stampa.Size = New System.Drawing.Size(34, 34)
        Me.btn_stampa.Text = "Stampa"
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
        Me.ToolStripLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(169, 34)
        Me.ToolStripLabel1.Text = "Anagrafica Clienti"
        '
        'btn_load
        '
        Me.btn_load.BackColor = System.Drawing.SystemColors.Control
        Me.btn_load.Location = New System.Drawing.Point(7, 7)
        Me.btn_load.Name = "btn_load"
        Me.btn_load.Size = New System.Drawing.Size(96, 23)
        Me.btn_load.TabIndex = 71
        Me.btn_load.Text = "Visualizza"
        Me.btn_load.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Anagrafica)
        Me.TabControl1.Controls.Add(Me.CRM)
        Me.TabControl1.Controls.Add(Me.Informazioni)
        Me.TabControl1.Controls.Add(Me.Contatti)
        Me.TabControl1.Controls.Add(Me.Appuntamenti)
        Me.TabControl1.Controls.Add(Me.Stampe)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(805, 516)
        Me.TabControl1.TabIndex = 64
        '
        'Anagrafica
        '
        Me.Anagrafica.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Anagrafica.Controls.Add(Me.lblNOTE)
        Me.Anagrafica.Controls.Add(Me.editNOTE)
        Me.Anagrafica.Controls.Add(Me.GroupBox3)
        Me.Anagrafica.Controls.Add(Me.GroupBox2)
        Me.Anagrafica.Controls.Add(Me.GroupBox1)
        Me.Anagrafica.Location = New System.Drawing.Point(4, 22)
        Me.Anagrafica.Name = "Anagrafica"
        Me.Anagrafica.Size = New System.Drawing.Size(797, 490)
        Me.Anagrafica.TabIndex = 0
        Me.Anagrafica.Text = "Anagrafica"
        '
        'lblNOTE
        '
        Me.lblNOTE.AutoSize = True
        Me.lblNOTE.BackColor = System.Drawing.Color.Transparent
        Me.lblNOTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNOTE.ForeColor = System.Drawing.Color.Navy
        Me.lblNOTE.Location = New System.Drawing.Point(408, 323)
        Me.lblNOTE.Name = "lblNOTE"
        Me.lblNOTE.Size = New System.Drawing.Size(46, 16)
        Me.lblNOTE.TabIndex = 44
        Me.lblNOTE.Text = "NOTE"
        '
        'editNOTE
        '
        Me.editNOTE.BackColor = System.Drawing.Color.Gainsboro
        Me.editNOTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editNOTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNOTE.Location = New System.Drawing.Point(411, 356)
        Me.editNOTE.MaxLength = 255
        Me.editNOTE.Multiline = True
        Me.editNOTE.Name = "editNOTE"
        Me.editNOTE.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.editNOTE.Size = New System.Drawing.Size(333, 108)
        Me.editNOTE.TabIndex = 43
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.editEMAIL2)
        Me.GroupBox3.Controls.Add(Me.editEMAIL3)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.editPERSONA3)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.editPERSONA1)
        Me.GroupBox3.Controls.Add(Me.editPERSONA2)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.editEMAIL1)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox3.Location = New System.Drawing.Point(5, 277)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(370, 200)
        Me.GroupBox3.TabIndex = 42
        Me.GroupBox3.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Navy
        Me.Label22.Location = New System.Drawing.Point(10, 170)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(51, 16)
        Me.Label22.TabIndex = 81
        Me.Label22.Text = "email 3"
        '
        'editEMAIL2
        '
        Me.editEMAIL2.BackColor = System.Drawing.Color.Gainsboro
        Me.editEMAIL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editEMAIL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editEMAIL2.Location = New System.Drawing.Point(80, 106)
        Me.editEMAIL2.MaxLength = 70
        Me.editEMAIL2.Name = "editEMAIL2"
        Me.editEMAIL2.Size = New System.Drawing.Size(200, 22)
        Me.editEMAIL2.TabIndex = 83
        '
        'editEMAIL3
        '
        Me.editEMAIL3.BackColor = System.Drawing.Color.Gainsboro
        Me.editEMAIL3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editEMAIL3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editEMAIL3.Location = New System.Drawing.Point(80, 166)
        Me.editEMAIL3.MaxLength = 70
        Me.editEMAIL3.Name = "editEMAIL3"
        Me.editEMAIL3.Size = New System.Drawing.Size(200, 22)
        Me.editEMAIL3.TabIndex = 79
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Navy
        Me.Label23.Location = New System.Drawing.Point(10, 110)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 16)
        Me.Label23.TabIndex = 82
        Me.Label23.Text = "email 2"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Navy
        Me.Label24.Location = New System.Drawing.Point(10, 140)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 16)
        Me.Label24.TabIndex = 80
        Me.Label24.Text = "Rif. 3"
        '
        'editPERSONA3
        '
        Me.editPERSONA3.BackColor = System.Drawing.Color.Gainsboro
        Me.editPERSONA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editPERSONA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPERSONA3.Location = New System.Drawing.Point(80, 136)
        Me.editPERSONA3.MaxLength = 30
        Me.editPERSONA3.Name = "editPERSONA3"
        Me.editPERSONA3.Size = New System.Drawing.Size(200, 22)
        Me.editPERSONA3.TabIndex = 78
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Navy
        Me.Label19.Location = New System.Drawing.Point(10, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(37, 16)
        Me.Label19.TabIndex = 75
        Me.Label19.Text = "Rif. 2"
        '
        'editPERSONA1
        '
        Me.editPERSONA1.BackColor = System.Drawing.Color.Gainsboro
        Me.editPERSONA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editPERSONA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPERSONA1.Location = New System.Drawing.Point(80, 16)
        Me.editPERSONA1.MaxLength = 80
        Me.editPERSONA1.Name = "editPERSONA1"
        Me.editPERSONA1.Size = New System.Drawing.Size(200, 22)
        Me.editPERSONA1.TabIndex = 77
        '
        'editPERSONA2
        '
        Me.editPERSONA2.BackColor = System.Drawing.Color.Gainsboro
        Me.editPERSONA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editPERSONA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPERSONA2.Location = New System.Drawing.Point(80, 76)
        Me.editPERSONA2.MaxLength = 30
        Me.editPERSONA2.Name = "editPERSONA2"
        Me.editPERSONA2.Size = New System.Drawing.Size(200, 22)
        Me.editPERSONA2.TabIndex = 73
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Navy
        Me.Label21.Location = New System.Drawing.Point(10, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 16)
        Me.Label21.TabIndex = 76
        Me.Label21.Text = "Rif. 1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Navy
        Me.Label20.Location = New System.Drawing.Point(10, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 16)
        Me.Label20.TabIndex = 74
        Me.Label20.Text = "email1"
        '
        'editEMAIL1
        '
        Me.editEMAIL1.BackColor = System.Drawing.Color.Gainsboro
        Me.editEMAIL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editEMAIL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editEMAIL1.Location = New System.Drawing.Point(80, 46)
        Me.editEMAIL1.MaxLength = 70
        Me.editEMAIL1.Name = "editEMAIL1"
        Me.editEMAIL1.Size = New System.Drawing.Size(200, 22)
        Me.editEMAIL1.TabIndex = 72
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
        Me.GroupBox2.Controls.Add(Me.lblATT)
        Me.GroupBox2.Controls.Add(Me.editEMAIL)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Controls.Add(Me.editTELCASA)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(5, 153)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(777, 124)
        Me.GroupBox2.TabIndex = 41
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Recapiti"
        '
        'lblTELDES
        '
        Me.lblTELDES.AutoSize = True
        Me.lblTELDES.BackColor = System.Drawing.Color.Transparent
        Me.lblTELDES.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTELDES.ForeColor = System.Drawing.Color.Navy
        Me.lblTELDES.Location = New System.Drawing.Point(269, 53)
        Me.lblTELDES.Name = "lblTELDES"
        Me.lblTELDES.Size = New System.Drawing.Size(71, 16)
        Me.lblTELDES.TabIndex = 47
        Me.lblTELDES.Text = "Cell.Ufficio"
        '
        'editCELLUFF
        '
        Me.editCELLUFF.BackColor = System.Drawing.Color.Gainsboro
        Me.editCELLUFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCELLUFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCELLUFF.Location = New System.Drawing.Point(345, 50)
        Me.editCELLUFF.MaxLength = 30
        Me.editCELLUFF.Name = "editCELLUFF"
        Me.editCELLUFF.Size = New System.Drawing.Size(200, 22)
        Me.editCELLUFF.TabIndex = 13
        '
        'lblCITDEST
        '
        Me.lblCITDEST.AutoSize = True
        Me.lblCITDEST.BackColor = System.Drawing.Color.Transparent
        Me.lblCITDEST.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCITDEST.ForeColor = System.Drawing.Color.Navy
        Me.lblCITDEST.Location = New System.Drawing.Point(267, 83)
        Me.lblCITDEST.Name = "lblCITDEST"
        Me.lblCITDEST.Size = New System.Drawing.Size(30, 16)
        Me.lblCITDEST.TabIndex = 45
        Me.lblCITDEST.Text = "Fax"
        '
        'editFAX
        '
        Me.editFAX.BackColor = System.Drawing.Color.Gainsboro
        Me.editFAX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editFAX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editFAX.Location = New System.Drawing.Point(346, 80)
        Me.editFAX.MaxLength = 30
        Me.editFAX.Name = "editFAX"
        Me.editFAX.Size = New System.Drawing.Size(200, 22)
        Me.editFAX.TabIndex = 14
        '
        'lblINDDEST
        '
        Me.lblINDDEST.AutoSize = True
        Me.lblINDDEST.BackColor = System.Drawing.Color.Transparent
        Me.lblINDDEST.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblINDDEST.ForeColor = System.Drawing.Color.Navy
        Me.lblINDDEST.Location = New System.Drawing.Point(10, 83)
        Me.lblINDDEST.Name = "lblINDDEST"
        Me.lblINDDEST.Size = New System.Drawing.Size(61, 16)
        Me.lblINDDEST.TabIndex = 43
        Me.lblINDDEST.Text = "Cellulare"
        '
        'editCELL
        '
        Me.editCELL.BackColor = System.Drawing.Color.Gainsboro
        Me.editCELL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCELL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCELL.Location = New System.Drawing.Point(85, 80)
        Me.editCELL.MaxLength = 30
        Me.editCELL.Name = "editCELL"
        Me.editCELL.Size = New System.Drawing.Size(182, 22)
        Me.editCELL.TabIndex = 12
        '
        'lblDEST
        '
        Me.lblDEST.AutoSize = True
        Me.lblDEST.BackColor = System.Drawing.Color.Transparent
        Me.lblDEST.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDEST.ForeColor = System.Drawing.Color.Navy
        Me.lblDEST.Location = New System.Drawing.Point(10, 53)
        Me.lblDEST.Name = "lblDEST"
        Me.lblDEST.Size = New System.Drawing.Size(71, 16)
        Me.lblDEST.TabIndex = 41
        Me.lblDEST.Text = "Tel. Ufficio"
        '
        'editTELUFF
        '
        Me.editTELUFF.BackColor = System.Drawing.Color.Gainsboro
        Me.editTELUFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editTELUFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTELUFF.Location = New System.Drawing.Point(85, 50)
        Me.editTELUFF.MaxLength = 30
        Me.editTELUFF.Name = "editTELUFF"
        Me.editTELUFF.Size = New System.Drawing.Size(182, 22)
        Me.editTELUFF.TabIndex = 11
        '
        'lblATT
        '
        Me.lblATT.AutoSize = True
        Me.lblATT.BackColor = System.Drawing.Color.Transparent
        Me.lblATT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblATT.ForeColor = System.Drawing.Color.Navy
        Me.lblATT.Location = New System.Drawing.Point(269, 23)
        Me.lblATT.Name = "lblATT"
        Me.lblATT.Size = New System.Drawing.Size(59, 16)
        Me.lblATT.TabIndex = 14
        Me.lblATT.Text = "Sito web"
        '
        'editEMAIL
        '
        Me.editEMAIL.BackColor = System.Drawing.Color.Gainsboro
        Me.editEMAIL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editEMAIL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editEMAIL.Location = New System.Drawing.Point(88, 20)
        Me.editEMAIL.MaxLength = 80
        Me.editEMAIL.Name = "editEMAIL"
        Me.editEMAIL.Size = New System.Drawing.Size(179, 22)
        Me.editEMAIL.TabIndex = 63
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Navy
        Me.Label56.Location = New System.Drawing.Point(10, 23)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(42, 16)
        Me.Label56.TabIndex = 61
        Me.Label56.Text = "Email"
        '
        'editTELCASA
        '
        Me.editTELCASA.BackColor = System.Drawing.Color.Gainsboro
        Me.editTELCASA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editTELCASA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTELCASA.Location = New System.Drawing.Point(345, 20)
        Me.editTELCASA.MaxLength = 30
        Me.editTELCASA.Name = "editTELCASA"
        Me.editTELCASA.Size = New System.Drawing.Size(200, 22)
        Me.editTELCASA.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.editNUM)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.editSTR)
        Me.GroupBox1.Controls.Add(Me.lblRESPACQ)
        Me.GroupBox1.Controls.Add(Me.editNAZIONE)
        Me.GroupBox1.Controls.Add(Me.editTIPO)
        Me.GroupBox1.Controls.Add(Me.Label51)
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
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(777, 146)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Anagrafica"
        '
        'editNUM
        '
        Me.editNUM.BackColor = System.Drawing.Color.Gainsboro
        Me.editNUM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editNUM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNUM.Location = New System.Drawing.Point(351, 80)
        Me.editNUM.MaxLength = 10
        Me.editNUM.Name = "editNUM"
        Me.editNUM.Size = New System.Drawing.Size(40, 22)
        Me.editNUM.TabIndex = 71
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Navy
        Me.Label58.Location = New System.Drawing.Point(315, 83)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(33, 16)
        Me.Label58.TabIndex = 72
        Me.Label58.Text = "N.ro"
        '
        'editSTR
        '
        Me.editSTR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSTR.FormattingEnabled = True
        Me.editSTR.Location = New System.Drawing.Point(86, 80)
        Me.editSTR.Name = "editSTR"
        Me.editSTR.Size = New System.Drawing.Size(72, 24)
        Me.editSTR.TabIndex = 70
        '
        'lblRESPACQ
        '
        Me.lblRESPACQ.AutoSize = True
        Me.lblRESPACQ.BackColor = System.Drawing.Color.Transparent
        Me.lblRESPACQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRESPACQ.ForeColor = System.Drawing.Color.Navy
        Me.lblRESPACQ.Location = New System.Drawing.Point(514, 113)
        Me.lblRESPACQ.Name = "lblRESPACQ"
        Me.lblRESPACQ.Size = New System.Drawing.Size(58, 16)
        Me.lblRESPACQ.TabIndex = 39
        Me.lblRESPACQ.Text = "Nazione"
        '
        'editNAZIONE
        '
        Me.editNAZIONE.BackColor = System.Drawing.Color.Gainsboro
        Me.editNAZIONE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editNAZIONE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNAZIONE.Location = New System.Drawing.Point(585, 110)
        Me.editNAZIONE.MaxLength = 30
        Me.editNAZIONE.Name = "editNAZIONE"
        Me.editNAZIONE.Size = New System.Drawing.Size(185, 22)
        Me.editNAZIONE.TabIndex = 9
        '
        'editTIPO
        '
        Me.editTIPO.BackColor = System.Drawing.Color.Gainsboro
        Me.editTIPO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editTIPO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTIPO.Location = New System.Drawing.Point(368, 20)
        Me.editTIPO.MaxLength = 30
        Me.editTIPO.Name = "editTIPO"
        Me.editTIPO.Size = New System.Drawing.Size(152, 22)
        Me.editTIPO.TabIndex = 58
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Navy
        Me.Label51.Location = New System.Drawing.Point(300, 23)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(36, 16)
        Me.Label51.TabIndex = 57
        Me.Label51.Text = "Tipo"
        '
        'editCAP
        '
        Me.editCAP.BackColor = System.Drawing.Color.Gainsboro
        Me.editCAP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCAP.Location = New System.Drawing.Point(664, 80)
        Me.editCAP.MaxLength = 7
        Me.editCAP.Name = "editCAP"
        Me.editCAP.Size = New System.Drawing.Size(40, 22)
        Me.editCAP.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(626, 83)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 16)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "Cap"
        '
        'lblCODFIS
        '
        Me.lblCODFIS.AutoSize = True
        Me.lblCODFIS.BackColor = System.Drawing.Color.Transparent
        Me.lblCODFIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCODFIS.ForeColor = System.Drawing.Color.Navy
        Me.lblCODFIS.Location = New System.Drawing.Point(245, 113)
        Me.lblCODFIS.Name = "lblCODFIS"
        Me.lblCODFIS.Size = New System.Drawing.Size(83, 16)
        Me.lblCODFIS.TabIndex = 54
        Me.lblCODFIS.Text = "Cod. Fiscale"
        '
        'editCODFIS
        '
        Me.editCODFIS.BackColor = System.Drawing.Color.Gainsboro
        Me.editCODFIS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCODFIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCODFIS.Location = New System.Drawing.Point(335, 110)
        Me.editCODFIS.MaxLength = 16
        Me.editCODFIS.Name = "editCODFIS"
        Me.editCODFIS.Size = New System.Drawing.Size(161, 22)
        Me.editCODFIS.TabIndex = 8
        '
        'lblPIVA
        '
        Me.lblPIVA.AutoSize = True
        Me.lblPIVA.BackColor = System.Drawing.Color.Transparent
        Me.lblPIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIVA.ForeColor = System.Drawing.Color.Navy
        Me.lblPIVA.Location = New System.Drawing.Point(10, 113)
        Me.lblPIVA.Name = "lblPIVA"
        Me.lblPIVA.Size = New System.Drawing.Size(70, 16)
        Me.lblPIVA.TabIndex = 52
        Me.lblPIVA.Text = "Partita IVA"
        '
        'editPIVA
        '
        Me.editPIVA.BackColor = System.Drawing.Color.Gainsboro
        Me.editPIVA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editPIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPIVA.Location = New System.Drawing.Point(86, 110)
        Me.editPIVA.MaxLength = 11
        Me.editPIVA.Name = "editPIVA"
        Me.editPIVA.Size = New System.Drawing.Size(150, 22)
        Me.editPIVA.TabIndex = 7
        '
        'lblINDCLI
        '
        Me.lblINDCLI.AutoSize = True
        Me.lblINDCLI.BackColor = System.Drawing.Color.Transparent
        Me.lblINDCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblINDCLI.ForeColor = System.Drawing.Color.Navy
        Me.lblINDCLI.Location = New System.Drawing.Point(10, 83)
        Me.lblINDCLI.Name = "lblINDCLI"
        Me.lblINDCLI.Size = New System.Drawing.Size(56, 16)
        Me.lblINDCLI.TabIndex = 48
        Me.lblINDCLI.Text = "Indirizzo"
        '
        'editINDCLI
        '
        Me.editINDCLI.BackColor = System.Drawing.Color.Gainsboro
        Me.editINDCLI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editINDCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editINDCLI.Location = New System.Drawing.Point(160, 80)
        Me.editINDCLI.MaxLength = 60
        Me.editINDCLI.Name = "editINDCLI"
        Me.editINDCLI.Size = New System.Drawing.Size(149, 22)
        Me.editINDCLI.TabIndex = 2
        '
        'lblCITCLI
        '
        Me.lblCITCLI.AutoSize = True
        Me.lblCITCLI.BackColor = System.Drawing.Color.Transparent
        Me.lblCITCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCITCLI.ForeColor = System.Drawing.Color.Navy
        Me.lblCITCLI.Location = New System.Drawing.Point(390, 83)
        Me.lblCITCLI.Name = "lblCITCLI"
        Me.lblCITCLI.Size = New System.Drawing.Size(34, 16)
        Me.lblCITCLI.TabIndex = 46
        Me.lblCITCLI.Text = "Città"
        '
        'editCITCLI
        '
        Me.editCITCLI.BackColor = System.Drawing.Color.Gainsboro
        Me.editCITCLI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCITCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCITCLI.Location = New System.Drawing.Point(424, 80)
        Me.editCITCLI.MaxLength = 60
        Me.editCITCLI.Name = "editCITCLI"
        Me.editCITCLI.Size = New System.Drawing.Size(200, 22)
        Me.editCITCLI.TabIndex = 3
        '
        'lblPR
        '
        Me.lblPR.AutoSize = True
        Me.lblPR.BackColor = System.Drawing.Color.Transparent
        Me.lblPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPR.ForeColor = System.Drawing.Color.Navy
        Me.lblPR.Location = New System.Drawing.Point(703, 83)
        Me.lblPR.Name = "lblPR"
        Me.lblPR.Size = New System.Drawing.Size(24, 16)
        Me.lblPR.TabIndex = 44
        Me.lblPR.Text = "Pr."
        '
        'editPR
        '
        Me.editPR.BackColor = System.Drawing.Color.Gainsboro
        Me.editPR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPR.Location = New System.Drawing.Point(730, 80)
        Me.editPR.MaxLength = 3
        Me.editPR.Name = "editPR"
        Me.editPR.Size = New System.Drawing.Size(40, 22)
        Me.editPR.TabIndex = 5
        '
        'lblRAGCLI
        '
        Me.lblRAGCLI.AutoSize = True
        Me.lblRAGCLI.BackColor = System.Drawing.Color.Transparent
        Me.lblRAGCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRAGCLI.ForeColor = System.Drawing.Color.Navy
        Me.lblRAGCLI.Location = New System.Drawing.Point(10, 53)
        Me.lblRAGCLI.Name = "lblRAGCLI"
        Me.lblRAGCLI.Size = New System.Drawing.Size(86, 16)
        Me.lblRAGCLI.TabIndex = 42
        Me.lblRAGCLI.Text = "Rag. Sociale"
        '
        'editRAGCLI
        '
        Me.editRAGCLI.BackColor = System.Drawing.Color.Gainsboro
        Me.editRAGCLI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editRAGCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editRAGCLI.Location = New System.Drawing.Point(97, 50)
        Me.editRAGCLI.MaxLength = 255
        Me.editRAGCLI.Name = "editRAGCLI"
        Me.editRAGCLI.Size = New System.Drawing.Size(300, 22)
        Me.editRAGCLI.TabIndex = 1
        '
        'lblCODCLI
        '
        Me.lblCODCLI.AutoSize = True
        Me.lblCODCLI.BackColor = System.Drawing.Color.Transparent
        Me.lblCODCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCODCLI.ForeColor = System.Drawing.Color.Navy
        Me.lblCODCLI.Location = New System.Drawing.Point(10, 23)
        Me.lblCODCLI.Name = "lblCODCLI"
        Me.lblCODCLI.Size = New System.Drawing.Size(77, 16)
        Me.lblCODCLI.TabIndex = 40
        Me.lblCODCLI.Text = "Cod.Cliente"
        '
        'editCODCLI
        '
        Me.editCODCLI.BackColor = System.Drawing.Color.Gainsboro
        Me.editCODCLI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCODCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCODCLI.Location = New System.Drawing.Point(96, 20)
        Me.editCODCLI.Name = "editCODCLI"
        Me.editCODCLI.Size = New System.Drawing.Size(100, 22)
        Me.editCODCLI.TabIndex = 0
        '
        'CRM
        '
        Me.CRM.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.CRM.Controls.Add(Me.editFASCIA)
        Me.CRM.Controls.Add(Me.editCODFAS)
        Me.CRM.Controls.Add(Me.editLIBERO2)
        Me.CRM.Controls.Add(Me.lbl_crm03)
        Me.CRM.Controls.Add(Me.lbl_crm07)
        Me.CRM.Controls.Add(Me.AG_nome)
        Me.CRM.Controls.Add(Me.lbl_crm06)
        Me.CRM.Controls.Add(Me.lbl_crm04)
        Me.CRM.Controls.Add(Me.editLIBERO1)
        Me.CRM.Controls.Add(Me.editAGENTE)
        Me.CRM.Controls.Add(Me.editSODDISF)
        Me.CRM.Controls.Add(Me.editNUMDIPE)
        Me.CRM.Controls.Add(Me.lbl_crm02)
        Me.CRM.Controls.Add(Me.editSETTORE)
        Me.CRM.Controls.Add(Me.lbl_crm01)
        Me.CRM.Controls.Add(Me.lbl_crm05)
        Me.CRM.Location = New System.Drawing.Point(4, 22)
        Me.CRM.Name = "CRM"
        Me.CRM.Size = New System.Drawing.Size(797, 490)
        Me.CRM.TabIndex = 9
        Me.CRM.Text = "CRM"
        '
        'editFASCIA
        '
        Me.editFASCIA.BackColor = System.Drawing.Color.Gainsboro
        Me.editFASCIA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editFASCIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editFASCIA.Location = New System.Drawing.Point(120, 56)
        Me.editFASCIA.Name = "editFASCIA"
        Me.editFASCIA.Size = New System.Drawing.Size(200, 22)
        Me.editFASCIA.TabIndex = 76
        '
        'editCODFAS
        '
        Me.editCODFAS.BackColor = System.Drawing.Color.Gainsboro
        Me.editCODFAS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCODFAS.Enabled = False
        Me.editCODFAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCODFAS.Location = New System.Drawing.Point(330, 56)
        Me.editCODFAS.Name = "editCODFAS"
        Me.editCODFAS.Size = New System.Drawing.Size(43, 22)
        Me.editCODFAS.TabIndex = 55
        '
        'editLIBERO2
        '
        Me.editLIBERO2.BackColor = System.Drawing.Color.Gainsboro
        Me.editLIBERO2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editLIBERO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editLIBERO2.Location = New System.Drawing.Point(120, 176)
        Me.editLIBERO2.MaxLength = 80
        Me.editLIBERO2.Name = "editLIBERO2"
        Me.editLIBERO2.Size = New System.Drawing.Size(200, 22)
        Me.editLIBERO2.TabIndex = 74
        '
        'lbl_crm03
        '
        Me.lbl_crm03.AutoSize = True
        Me.lbl_crm03.BackColor = System.Drawing.Color.Transparent
        Me.lbl_crm03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_crm03.ForeColor = System.Drawing.Color.Navy
        Me.lbl_crm03.Location = New System.Drawing.Point(20, 90)
        Me.lbl_crm03.Name = "lbl_crm03"
        Me.lbl_crm03.Size = New System.Drawing.Size(65, 16)
        Me.lbl_crm03.TabIndex = 54
        Me.lbl_crm03.Text = "lbl_crm03"
        '
        'lbl_crm07
        '
        Me.lbl_crm07.AutoSize = True
        Me.lbl_crm07.BackColor = System.Drawing.Color.Transparent
        Me.lbl_crm07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_crm07.ForeColor = System.Drawing.Color.Navy
        Me.lbl_crm07.Location = New System.Drawing.Point(20, 180)
        Me.lbl_crm07.Name = "lbl_crm07"
        Me.lbl_crm07.Size = New System.Drawing.Size(65, 16)
        Me.lbl_crm07.TabIndex = 75
        Me.lbl_crm07.Text = "lbl_crm07"
        '
        'AG_nome
        '
        Me.AG_nome.BackColor = System.Drawing.Color.Gainsboro
        Me.AG_nome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AG_nome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AG_nome.Location = New System.Drawing.Point(170, 116)
        Me.AG_nome.Name = "AG_nome"
        Me.AG_nome.Size = New System.Drawing.Size(200, 22)
        Me.AG_nome.TabIndex = 45
        '
        'lbl_crm06
        '
        Me.lbl_crm06.AutoSize = True
        Me.lbl_crm06.BackColor = System.Drawing.Color.Transparent
        Me.lbl_crm06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_crm06.ForeColor = System.Drawing.Color.Navy
        Me.lbl_crm06.Location = New System.Drawing.Point(20, 150)
        Me.lbl_crm06.Name = "lbl_crm06"
        Me.lbl_crm06.Size = New System.Drawing.Size(65, 16)
        Me.lbl_crm06.TabIndex = 73
        Me.lbl_crm06.Text = "lbl_crm06"
        '
        'lbl_crm04
        '
        Me.lbl_crm04.AutoSize = True
        Me.lbl_crm04.BackColor = System.Drawing.Color.Transparent
        Me.lbl_crm04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_crm04.ForeColor = System.Drawing.Color.Navy
        Me.lbl_crm04.Location = New System.Drawing.Point(20, 120)
        Me.lbl_crm04.Name = "lbl_crm04"
        Me.lbl_crm04.Size = New System.Drawing.Size(65, 16)
        Me.lbl_crm04.TabIndex = 43
        Me.lbl_crm04.Text = "lbl_crm04"
        '
        'editLIBERO1
        '
        Me.editLIBERO1.BackColor = System.Drawing.Color.Gainsboro
        Me.editLIBERO1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editLIBERO1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editLIBERO1.Location = New System.Drawing.Point(120, 146)
        Me.editLIBERO1.MaxLength = 80
        Me.editLIBERO1.Name = "editLIBERO1"
        Me.editLIBERO1.Size = New System.Drawing.Size(200, 22)
        Me.editLIBERO1.TabIndex = 72
        '
        'editAGENTE
        '
        Me.editAGENTE.BackColor = System.Drawing.Color.Gainsboro
        Me.editAGENTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAGENTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAGENTE.Location = New System.Drawing.Point(120, 116)
        Me.editAGENTE.MaxLength = 50
        Me.editAGENTE.Name = "editAGENTE"
        Me.editAGENTE.Size = New System.Drawing.Size(42, 22)
        Me.editAGENTE.TabIndex = 44
        '
        'editSODDISF
        '
        Me.editSODDISF.BackColor = System.Drawing.Color.Gainsboro
        Me.editSODDISF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editSODDISF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSODDISF.Location = New System.Drawing.Point(120, 86)
        Me.editSODDISF.Name = "editSODDISF"
        Me.editSODDISF.Size = New System.Drawing.Size(200, 22)
        Me.editSODDISF.TabIndex = 53
        '
        'editNUMDIPE
        '
        Me.editNUMDIPE.BackColor = System.Drawing.Color.Gainsboro
        Me.editNUMDIPE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editNUMDIPE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNUMDIPE.Location = New System.Drawing.Point(450, 26)
        Me.editNUMDIPE.Name = "editNUMDIPE"
        Me.editNUMDIPE.Size = New System.Drawing.Size(43, 22)
        Me.editNUMDIPE.TabIndex = 49
        '
        'lbl_crm02
        '
        Me.lbl_crm02.AutoSize = True
        Me.lbl_crm02.BackColor = System.Drawing.Color.Transparent
        Me.lbl_crm02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_crm02.ForeColor = System.Drawing.Color.Navy
        Me.lbl_crm02.Location = New System.Drawing.Point(20, 60)
        Me.lbl_crm02.Name = "lbl_crm02"
        Me.lbl_crm02.Size = New System.Drawing.Size(65, 16)
        Me.lbl_crm02.TabIndex = 52
        Me.lbl_crm02.Text = "lbl_crm02"
        '
        'editSETTORE
        '
        Me.editSETTORE.BackColor = System.Drawing.Color.Gainsboro
        Me.editSETTORE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editSETTORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSETTORE.Location = New System.Drawing.Point(120, 26)
        Me.editSETTORE.Name = "editSETTORE"
        Me.editSETTORE.Size = New System.Drawing.Size(200, 22)
        Me.editSETTORE.TabIndex = 47
        '
        'lbl_crm01
        '
        Me.lbl_crm01.AutoSize = True
        Me.lbl_crm01.BackColor = System.Drawing.Color.Transparent
        Me.lbl_crm01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_crm01.ForeColor = System.Drawing.Color.Navy
        Me.lbl_crm01.Location = New System.Drawing.Point(20, 30)
        Me.lbl_crm01.Name = "lbl_crm01"
        Me.lbl_crm01.Size = New System.Drawing.Size(65, 16)
        Me.lbl_crm01.TabIndex = 48
        Me.lbl_crm01.Text = "lbl_crm01"
        '
        'lbl_crm05
        '
        Me.lbl_crm05.AutoSize = True
        Me.lbl_crm05.BackColor = System.Drawing.Color.Transparent
        Me.lbl_crm05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_crm05.ForeColor = System.Drawing.Color.Navy
        Me.lbl_crm05.Location = New System.Drawing.Point(350, 30)
        Me.lbl_crm05.Name = "lbl_crm05"
        Me.lbl_crm05.Size = New System.Drawing.Size(65, 16)
        Me.lbl_crm05.TabIndex = 50
        Me.lbl_crm05.Text = "lbl_crm05"
        '
        'Informazioni
        '
        Me.Informazioni.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Informazioni.Controls.Add(Me.Panel8)
        Me.Informazioni.Controls.Add(Me.Panel7)
        Me.Informazioni.Controls.Add(Me.Panel6)
        Me.Informazioni.Controls.Add(Me.Panel5)
        Me.Informazioni.Location = New System.Drawing.Point(4, 22)
        Me.Informazioni.Name = "Informazioni"
        Me.Informazioni.Size = New System.Drawing.Size(797, 490)
        Me.Informazioni.TabIndex = 7
        Me.Informazioni.Text = "Informazioni"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.grd_propos)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 230)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(797, 260)
        Me.Panel8.TabIndex = 55
        '
        'grd_propos
        '
        Me.grd_propos.AutoGenerateColumns = False
        Me.grd_propos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_propos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SPSER, Me.SPDES, Me.DATAPRO, Me.DATACON, Me.DATASCA, Me.ID, Me.SPCOD, Me.SPCLI})
        Me.grd_propos.ContextMenuStrip = Me.MNU_SERPRO
        Me.grd_propos.DataSource = Me.SERPROBindingSource
        Me.grd_propos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_propos.Location = New System.Drawing.Point(0, 0)
        Me.grd_propos.Name = "grd_propos"
        Me.grd_propos.Size = New System.Drawing.Size(797, 260)
        Me.grd_propos.TabIndex = 51
        '
        'MNU_SERPRO
        '
        Me.MNU_SERPRO.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_inspro, Me.mnu_modpro})
        Me.MNU_SERPRO.Name = "MNU_SERPRO"
        Me.MNU_SERPRO.Size = New System.Drawing.Size(175, 48)
        '
        'mnu_inspro
        '
        Me.mnu_inspro.Name = "mnu_inspro"
        Me.mnu_inspro.Size = New System.Drawing.Size(174, 22)
        Me.mnu_inspro.Text = "Inserisci elemento"
        '
        'mnu_modpro
        '
        Me.mnu_modpro.Name = "mnu_modpro"
        Me.mnu_modpro.Size = New System.Drawing.Size(174, 22)
        Me.mnu_modpro.Text = "Modifica elemento"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label8)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 197)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(797, 33)
        Me.Panel7.TabIndex = 54
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(11, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(159, 16)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Servizi o prodotti proposti"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.grd_uso)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 33)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(797, 164)
        Me.Panel6.TabIndex = 53
        '
        'grd_uso
        '
        Me.grd_uso.AutoGenerateColumns = False
        Me.grd_uso.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_uso.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SER, Me.SERDES, Me.SERCOD, Me.SERCLI})
        Me.grd_uso.ContextMenuStrip = Me.MNU_servizi
        Me.grd_uso.DataSource = Me.SERVIZIBindingSource
        Me.grd_uso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_uso.Location = New System.Drawing.Point(0, 0)
        Me.grd_uso.Name = "grd_uso"
        Me.grd_uso.Size = New System.Drawing.Size(797, 164)
        Me.grd_uso.TabIndex = 49
        '
        'MNU_servizi
        '
        Me.MNU_servizi.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_insser, Me.mnu_modser})
        Me.MNU_servizi.Name = "MNU_servizi"
        Me.MNU_servizi.Size = New System.Drawing.Size(175, 48)
        '
        'mnu_insser
        '
        Me.mnu_insser.Name = "mnu_insser"
        Me.mnu_insser.Size = New System.Drawing.Size(174, 22)
        Me.mnu_insser.Text = "Inserisci elemento"
        '
        'mnu_modser
        '
        Me.mnu_modser.Name = "mnu_modser"
        Me.mnu_modser.Size = New System.Drawing.Size(174, 22)
        Me.mnu_modser.Text = "Modifica elemento"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(797, 33)
        Me.Panel5.TabIndex = 52
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(12, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(145, 16)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "Servizi o prodotti in uso"
        '
        'Contatti
        '
        Me.Contatti.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Contatti.Controls.Add(Me.grd_cont)
        Me.Contatti.Controls.Add(Me.ToolStrip3)
        Me.Contatti.Location = New System.Drawing.Point(4, 22)
        Me.Contatti.Name = "Contatti"
        Me.Contatti.Size = New System.Drawing.Size(797, 490)
        Me.Contatti.TabIndex = 8
        Me.Contatti.Text = "Contatti"
        '
        'grd_cont
        '
        Me.grd_cont.AutoGenerateColumns = False
        Me.grd_cont.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_cont.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.INDATA, Me.INDESC, Me.INCODDataGridViewTextBoxColumn, Me.INAGENTEDataGridViewTextBoxColumn, Me.INSCAD, Me.INCLOSE})
        Me.grd_cont.DataSource = Me.INDAGINIBindingSource
        Me.grd_cont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_cont.Location = New System.Drawing.Point(0, 37)
        Me.grd_cont.Name = "grd_cont"
        Me.grd_cont.Size = New System.Drawing.Size(797, 453)
        Me.grd_cont.TabIndex = 3
        '
        'ToolStrip3
        '
        Me.ToolStrip3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip3.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_searchcont, Me.btn_stcont})
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(797, 37)
        Me.ToolStrip3.TabIndex = 2
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'btn_searchcont
        '
        Me.btn_searchcont.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_searchcont.Image = CType(resources.GetObject("btn_searchcont.Image"), System.Drawing.Image)
        Me.btn_searchcont.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_searchcont.Name = "btn_searchcont"
        Me.btn_searchcont.Size = New System.Drawing.Size(34, 34)
        Me.btn_searchcont.Text = "Cerca contatti"
        '
        'btn_stcont
        '
        Me.btn_stcont.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_stcont.Image = CType(resources.GetObject("btn_stcont.Image"), System.Drawing.Image)
        Me.btn_stcont.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_stcont.Name = "btn_stcont"
        Me.btn_stcont.Size = New System.Drawing.Size(34, 34)
        Me.btn_stcont.Text = "Stampa"
        '
        'Appuntamenti
        '
        Me.Appuntamenti.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Appuntamenti.Controls.Add(Me.Panel2)
        Me.Appuntamenti.Controls.Add(Me.Panel1)
        Me.Appuntamenti.Location = New System.Drawing.Point(4, 22)
        Me.Appuntamenti.Name = "Appuntamenti"
        Me.Appuntamenti.Size = New System.Drawing.Size(797, 490)
        Me.Appuntamenti.TabIndex = 6
        Me.Appuntamenti.Text = "Appuntamenti"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGreen
        Me.Panel2.Controls.Add(Me.grd_app)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 42)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(797, 448)
        Me.Panel2.TabIndex = 2
        '
        'grd_app
        '
        Me.grd_app.AutoGenerateColumns = False
        Me.grd_app.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_app.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COCONFAPP, Me.COSVOLTO, Me.CO_PERSONA, Me.COTIPOAPP, Me.CODC, Me.CO_RIC, Me.COINI2, Me.COFIN2, Me.CONOTE, Me.RAGCLI, Me.IdDataGridViewTextBoxColumn, Me.CODESC, Me.COIDDataGridViewTextBoxColumn, Me.COINI1DataGridViewTextBoxColumn, Me.COFIN1DataGridViewTextBoxColumn, Me.COREFIMMDataGridViewTextBoxColumn, Me.COREFSOCDataGridViewTextBoxColumn, Me.COTELDataGridViewTextBoxColumn, Me.COINTERLCDataGridViewTextBoxColumn, Me.COFONTEDataGridViewTextBoxColumn, Me.CORICHIDataGridViewTextBoxColumn, Me.CODESC2DataGridViewTextBoxColumn, Me.IM_INDIRIZZO, Me.IM_CITTA})
        Me.grd_app.DataSource = Me.CONTATTIBindingSource
        Me.grd_app.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_app.Location = New System.Drawing.Point(0, 0)
        Me.grd_app.Name = "grd_app"
        Me.grd_app.Size = New System.Drawing.Size(797, 448)
        Me.grd_app.TabIndex = 0
        '
        'CO_PERSONA
        '
        Me.CO_PERSONA.DataPropertyName = "CO_PERSONA"
        Me.CO_PERSONA.HeaderText = "Interlocutore"
        Me.CO_PERSONA.MaxInputLength = 50
        Me.CO_PERSONA.Name = "CO_PERSONA"
        '
        'CO_RIC
        '
        Me.CO_RIC.DataPropertyName = "CO_RIC"
        Me.CO_RIC.HeaderText = "Data App."
        Me.CO_RIC.Name = "CO_RIC"
        '
        'RAGCLI
        '
        Me.RAGCLI.DataPropertyName = "RAGCLI"
        Me.RAGCLI.HeaderText = "Nominativo"
        Me.RAGCLI.Name = "RAGCLI"
        Me.RAGCLI.ReadOnly = True
        Me.RAGCLI.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RAGCLI.Visible = False
        Me.RAGCLI.Width = 150
        '
        'IM_INDIRIZZO
        '
        Me.IM_INDIRIZZO.DataPropertyName = "IM_INDIRIZZO"
        Me.IM_INDIRIZZO.HeaderText = "Indirizzo"
        Me.IM_INDIRIZZO.Name = "IM_INDIRIZZO"
        Me.IM_INDIRIZZO.ReadOnly = True
        Me.IM_INDIRIZZO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.IM_INDIRIZZO.Visible = False
        '
        'IM_CITTA
        '
        Me.IM_CITTA.DataPropertyName = "IM_CITTA"
        Me.IM_CITTA.HeaderText = "Città"
        Me.IM_CITTA.Name = "IM_CITTA"
        Me.IM_CITTA.ReadOnly = True
        Me.IM_CITTA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.IM_CITTA.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(797, 42)
        Me.Panel1.TabIndex = 1
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_searchapp, Me.btn_stapp})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(797, 37)
        Me.ToolStrip2.TabIndex = 1
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'btn_searchapp
        '
        Me.btn_searchapp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_searchapp.Image = CType(resources.GetObject("btn_searchapp.Image"), System.Drawing.Image)
        Me.btn_searchapp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_searchapp.Name = "btn_searchapp"
        Me.btn_searchapp.Size = New System.Drawing.Size(34, 34)
        Me.btn_searchapp.Text = "Cerca contatti"
        '
        'btn_stapp
        '
        Me.btn_stapp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_stapp.Image = CType(resources.GetObject("btn_stapp.Image"), System.Drawing.Image)
        Me.btn_stapp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_stapp.Name = "btn_stapp"
        Me.btn_stapp.Size = New System.Drawing.Size(34, 34)
        Me.btn_stapp.Text = "Stampa"
        '
        'Stampe
        '
        Me.Stampe.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Stampe.Controls.Add(Me.GroupBox14)
        Me.Stampe.Controls.Add(Me.GroupBox13)
        Me.Stampe.Controls.Add(Me.Button7)
        Me.Stampe.Location = New System.Drawing.Point(4, 22)
        Me.Stampe.Name = "Stampe"
        Me.Stampe.Size = New System.Drawing.Size(797, 490)
        Me.Stampe.TabIndex = 5
        Me.Stampe.Text = "------------"
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox14.Controls.Add(Me.btn_cont)
        Me.GroupBox14.Controls.Add(Me.Button1)
        Me.GroupBox14.Controls.Add(Me.btn_promo)
        Me.GroupBox14.Controls.Add(Me.btn_app)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox14.Location = New System.Drawing.Point(603, 12)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(136, 186)
        Me.GroupBox14.TabIndex = 1
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Stampe"
        Me.GroupBox14.Visible = False
        '
        'btn_cont
        '
        Me.btn_cont.BackColor = System.Drawing.SystemColors.Control
        Me.btn_cont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cont.ForeColor = System.Drawing.Color.Black
        Me.btn_cont.Location = New System.Drawing.Point(20, 52)
        Me.btn_cont.Name = "btn_cont"
        Me.btn_cont.Size = New System.Drawing.Size(96, 26)
        Me.btn_cont.TabIndex = 5
        Me.btn_cont.Text = "Contatti"
        Me.btn_cont.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(20, 21)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 27)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Anagrafica"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btn_promo
        '
        Me.btn_promo.BackColor = System.Drawing.SystemColors.Control
        Me.btn_promo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_promo.ForeColor = System.Drawing.Color.Black
        Me.btn_promo.Location = New System.Drawing.Point(21, 85)
        Me.btn_promo.Name = "btn_promo"
        Me.btn_promo.Size = New System.Drawing.Size(96, 28)
        Me.btn_promo.TabIndex = 3
        Me.btn_promo.Text = "Promozioni"
        Me.btn_promo.UseVisualStyleBackColor = False
        '
        'btn_app
        '
        Me.btn_app.BackColor = System.Drawing.SystemColors.Control
        Me.btn_app.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_app.ForeColor = System.Drawing.Color.Black
        Me.btn_app.Location = New System.Drawing.Point(20, 119)
        Me.btn_app.Name = "btn_app"
        Me.btn_app.Size = New System.Drawing.Size(96, 26)
        Me.btn_app.TabIndex = 1
        Me.btn_app.Text = "Appuntamenti"
        Me.btn_app.UseVisualStyleBackColor = False
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.codserpro)
        Me.GroupBox13.Controls.Add(Me.codserinuso)
        Me.GroupBox13.Controls.Add(Me.Label18)
        Me.GroupBox13.Controls.Add(Me.serpro)
        Me.GroupBox13.Controls.Add(Me.Label17)
        Me.GroupBox13.Controls.Add(Me.serinuso)
        Me.GroupBox13.Controls.Add(Me.editCODF)
        Me.GroupBox13.Controls.Add(Me.Label16)
        Me.GroupBox13.Controls.Add(Me.pr)
        Me.GroupBox13.Controls.Add(Me.Label4)
        Me.GroupBox13.Controls.Add(Me.soddisfazione)
        Me.GroupBox13.Controls.Add(Me.Label5)
        Me.GroupBox13.Controls.Add(Me.fascia)
        Me.GroupBox13.Controls.Add(Me.Label6)
        Me.GroupBox13.Controls.Add(Me.TextBox3)
        Me.GroupBox13.Controls.Add(Me.Label15)
        Me.GroupBox13.Controls.Add(Me.settore)
        Me.GroupBox13.Controls.Add(Me.destipo)
        Me.GroupBox13.Controls.Add(Me.Check_Tipo)
        Me.GroupBox13.Controls.Add(Me.Label3)
        Me.GroupBox13.Controls.Add(Me.Tage)
        Me.GroupBox13.Controls.Add(Me.Tcodage)
        Me.GroupBox13.Controls.Add(Me.Check_Agente)
        Me.GroupBox13.Controls.Add(Me.Check_Citta)
        Me.GroupBox13.Controls.Add(Me.CodRag2)
        Me.GroupBox13.Controls.Add(Me.CodRag1)
        Me.GroupBox13.Controls.Add(Me.Label55)
        Me.GroupBox13.Controls.Add(Me.cit1)
        Me.GroupBox13.Controls.Add(Me.Label53)
        Me.GroupBox13.Controls.Add(Me.Cod2)
        Me.GroupBox13.Controls.Add(Me.Cod1)
        Me.GroupBox13.Controls.Add(Me.lbl_codrag2)
        Me.GroupBox13.Controls.Add(Me.lbl_codrag1)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox13.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(571, 463)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Seleziona"
        Me.GroupBox13.Visible = False
        '
        'codserpro
        '
        Me.codserpro.BackColor = System.Drawing.Color.Gainsboro
        Me.codserpro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.codserpro.Enabled = False
        Me.codserpro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codserpro.Location = New System.Drawing.Point(242, 356)
        Me.codserpro.Name = "codserpro"
        Me.codserpro.Size = New System.Drawing.Size(30, 20)
        Me.codserpro.TabIndex = 71
        '
        'codserinuso
        '
        Me.codserinuso.BackColor = System.Drawing.Color.Gainsboro
        Me.codserinuso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.codserinuso.Enabled = False
        Me.codserinuso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codserinuso.Location = New System.Drawing.Point(242, 326)
        Me.codserinuso.Name = "codserinuso"
        Me.codserinuso.Size = New System.Drawing.Size(30, 20)
        Me.codserinuso.TabIndex = 70
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Navy
        Me.Label18.Location = New System.Drawing.Point(20, 360)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 13)
        Me.Label18.TabIndex = 69
        Me.Label18.Text = "Servizi richiesti"
        '
        'serpro
        '
        Me.serpro.BackColor = System.Drawing.Color.Gainsboro
        Me.serpro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.serpro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.serpro.Location = New System.Drawing.Point(112, 356)
        Me.serpro.Name = "serpro"
        Me.serpro.Size = New System.Drawing.Size(124, 20)
        Me.serpro.TabIndex = 68
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(20, 330)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 13)
        Me.Label17.TabIndex = 67
        Me.Label17.Text = "Servizi in uso"
        '
        'serinuso
        '
        Me.serinuso.BackColor = System.Drawing.Color.Gainsboro
        Me.serinuso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.serinuso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.serinuso.Location = New System.Drawing.Point(112, 324)
        Me.serinuso.Name = "serinuso"
        Me.serinuso.Size = New System.Drawing.Size(124, 20)
        Me.serinuso.TabIndex = 66
        '
        'editCODF
        '
        Me.editCODF.BackColor = System.Drawing.Color.Gainsboro
        Me.editCODF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCODF.Enabled = False
        Me.editCODF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCODF.Location = New System.Drawing.Point(242, 266)
        Me.editCODF.Name = "editCODF"
        Me.editCODF.Size = New System.Drawing.Size(30, 20)
        Me.editCODF.TabIndex = 65
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Navy
        Me.Label16.Location = New System.Drawing.Point(20, 120)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 13)
        Me.Label16.TabIndex = 64
        Me.Label16.Text = "Pr."
        '
        'pr
        '
        Me.pr.BackColor = System.Drawing.Color.Gainsboro
        Me.pr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr.Location = New System.Drawing.Point(113, 116)
        Me.pr.MaxLength = 3
        Me.pr.Name = "pr"
        Me.pr.Size = New System.Drawing.Size(40, 20)
        Me.pr.TabIndex = 63
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(20, 300)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "Soddisfazione"
        '
        'soddisfazione
        '
        Me.soddisfazione.BackColor = System.Drawing.Color.Gainsboro
        Me.soddisfazione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soddisfazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soddisfazione.Location = New System.Drawing.Point(112, 296)
        Me.soddisfazione.Name = "soddisfazione"
        Me.soddisfazione.Size = New System.Drawing.Size(124, 20)
        Me.soddisfazione.TabIndex = 61
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(20, 270)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "Fascia"
        '
        'fascia
        '
        Me.fascia.BackColor = System.Drawing.Color.Gainsboro
        Me.fascia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fascia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fascia.Location = New System.Drawing.Point(112, 266)
        Me.fascia.Name = "fascia"
        Me.fascia.Size = New System.Drawing.Size(124, 20)
        Me.fascia.TabIndex = 59
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(20, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "N.ro dipe"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(112, 236)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(43, 20)
        Me.TextBox3.TabIndex = 57
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(20, 210)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 13)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "Settore"
        '
        'settore
        '
        Me.settore.BackColor = System.Drawing.Color.Gainsboro
        Me.settore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.settore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.settore.Location = New System.Drawing.Point(112, 206)
        Me.settore.Name = "settore"
        Me.settore.Size = New System.Drawing.Size(100, 20)
        Me.settore.TabIndex = 55
        '
        'destipo
        '
        Me.destipo.BackColor = System.Drawing.Color.Gainsboro
        Me.destipo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.destipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.destipo.Location = New System.Drawing.Point(112, 176)
        Me.destipo.Name = "destipo"
        Me.destipo.Size = New System.Drawing.Size(160, 20)
        Me.destipo.TabIndex = 25
        '
        'Check_Tipo
        '
        Me.Check_Tipo.AutoSize = True
        Me.Check_Tipo.Location = New System.Drawing.Point(330, 176)
        Me.Check_Tipo.Name = "Check_Tipo"
        Me.Check_Tipo.Size = New System.Drawing.Size(15, 14)
        Me.Check_Tipo.TabIndex = 23
        Me.Check_Tipo.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(20, 180)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Tipo"
        '
        'Tage
        '
        Me.Tage.BackColor = System.Drawing.Color.Gainsboro
        Me.Tage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tage.Location = New System.Drawing.Point(153, 146)
        Me.Tage.Name = "Tage"
        Me.Tage.Size = New System.Drawing.Size(160, 20)
        Me.Tage.TabIndex = 21
        '
        'Tcodage
        '
        Me.Tcodage.BackColor = System.Drawing.Color.Gainsboro
        Me.Tcodage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tcodage.Enabled = False
        Me.Tcodage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tcodage.Location = New System.Drawing.Point(113, 146)
        Me.Tcodage.Name = "Tcodage"
        Me.Tcodage.Size = New System.Drawing.Size(30, 20)
        Me.Tcodage.TabIndex = 20
        '
        'Check_Agente
        '
        Me.Check_Agente.AutoSize = True
        Me.Check_Agente.Location = New System.Drawing.Point(330, 146)
        Me.Check_Agente.Name = "Check_Agente"
        Me.Check_Agente.Size = New System.Drawing.Size(15, 14)
        Me.Check_Agente.TabIndex = 17
        Me.Check_Agente.UseVisualStyleBackColor = True
        '
        'Check_Citta
        '
        Me.Check_Citta.AutoSize = True
        Me.Check_Citta.Location = New System.Drawing.Point(330, 91)
        Me.Check_Citta.Name = "Check_Citta"
        Me.Check_Citta.Size = New System.Drawing.Size(15, 14)
        Me.Check_Citta.TabIndex = 15
        Me.Check_Citta.UseVisualStyleBackColor = True
        '
        'CodRag2
        '
        Me.CodRag2.AutoSize = True
        Me.CodRag2.BackColor = System.Drawing.Color.Transparent
        Me.CodRag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodRag2.ForeColor = System.Drawing.Color.Black
        Me.CodRag2.Location = New System.Drawing.Point(330, 59)
        Me.CodRag2.Name = "CodRag2"
        Me.CodRag2.Size = New System.Drawing.Size(105, 17)
        Me.CodRag2.TabIndex = 14
        Me.CodRag2.Text = "Per Rag. Sociale"
        Me.CodRag2.UseVisualStyleBackColor = False
        '
        'CodRag1
        '
        Me.CodRag1.AutoSize = True
        Me.CodRag1.BackColor = System.Drawing.Color.Transparent
        Me.CodRag1.Checked = True
        Me.CodRag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodRag1.ForeColor = System.Drawing.Color.Black
        Me.CodRag1.Location = New System.Drawing.Point(330, 29)
        Me.CodRag1.Name = "CodRag1"
        Me.CodRag1.Size = New System.Drawing.Size(77, 17)
        Me.CodRag1.TabIndex = 13
        Me.CodRag1.TabStop = True
        Me.CodRag1.Text = "Per Codice"
        Me.CodRag1.UseVisualStyleBackColor = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Navy
        Me.Label55.Location = New System.Drawing.Point(20, 150)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(41, 13)
        Me.Label55.TabIndex = 11
        Me.Label55.Text = "Agente"
        '
        'cit1
        '
        Me.cit1.BackColor = System.Drawing.Color.Gainsboro
        Me.cit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cit1.Location = New System.Drawing.Point(113, 86)
        Me.cit1.Name = "cit1"
        Me.cit1.Size = New System.Drawing.Size(200, 20)
        Me.cit1.TabIndex = 8
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Navy
        Me.Label53.Location = New System.Drawing.Point(20, 90)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(28, 13)
        Me.Label53.TabIndex = 6
        Me.Label53.Text = "Città"
        '
        'Cod2
        '
        Me.Cod2.BackColor = System.Drawing.Color.Gainsboro
        Me.Cod2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cod2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod2.Location = New System.Drawing.Point(113, 56)
        Me.Cod2.MaxLength = 5
        Me.Cod2.Name = "Cod2"
        Me.Cod2.Size = New System.Drawing.Size(200, 20)
        Me.Cod2.TabIndex = 3
        '
        'Cod1
        '
        Me.Cod1.BackColor = System.Drawing.Color.Gainsboro
        Me.Cod1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cod1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod1.Location = New System.Drawing.Point(113, 26)
        Me.Cod1.MaxLength = 5
        Me.Cod1.Name = "Cod1"
        Me.Cod1.Size = New System.Drawing.Size(200, 20)
        Me.Cod1.TabIndex = 2
        '
        'lbl_codrag2
        '
        Me.lbl_codrag2.AutoSize = True
        Me.lbl_codrag2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_codrag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_codrag2.ForeColor = System.Drawing.Color.Navy
        Me.lbl_codrag2.Location = New System.Drawing.Point(20, 60)
        Me.lbl_codrag2.Name = "lbl_codrag2"
        Me.lbl_codrag2.Size = New System.Drawing.Size(50, 13)
        Me.lbl_codrag2.TabIndex = 1
        Me.lbl_codrag2.Text = "A Codice"
        '
        'lbl_codrag1
        '
        Me.lbl_codrag1.AutoSize = True
        Me.lbl_codrag1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_codrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_codrag1.ForeColor = System.Drawing.Color.Navy
        Me.lbl_codrag1.Location = New System.Drawing.Point(20, 30)
        Me.lbl_codrag1.Name = "lbl_codrag1"
        Me.lbl_codrag1.Size = New System.Drawing.Size(57, 13)
        Me.lbl_codrag1.TabIndex = 0
        Me.lbl_codrag1.Text = "Da Codice"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(624, 236)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(97, 27)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = "Anagrafica"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'btnNavFirst
        '
        Me.btnNavFirst.BackColor = System.Drawing.SystemColors.Control
        Me.btnNavFirst.Location = New System.Drawing.Point(102, 7)
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Size = New System.Drawing.Size(40, 23)
        Me.btnNavFirst.TabIndex = 65
        Me.btnNavFirst.Text = "|<<"
        Me.btnNavFirst.UseVisualStyleBackColor = False
        '
        'btnNavPrev
        '
        Me.btnNavPrev.BackColor = System.Drawing.SystemColors.Control
        Me.btnNavPrev.Location = New System.Drawing.Point(142, 7)
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.Size = New System.Drawing.Size(35, 23)
        Me.btnNavPrev.TabIndex = 66
        Me.btnNavPrev.Text = "<"
        Me.btnNavPrev.UseVisualStyleBackColor = False
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.White
        Me.lblNavLocation.Location = New System.Drawing.Point(180, 8)
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.Size = New System.Drawing.Size(95, 23)
        Me.lblNavLocation.TabIndex = 67
        Me.lblNavLocation.Text = "Nessun record"
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNavNext
        '
        Me.btnNavNext.BackColor = System.Drawing.SystemColors.Control
        Me.btnNavNext.Location = New System.Drawing.Point(278, 7)
        Me.btnNavNext.Name = "btnNavNext"
        Me.btnNavNext.Size = New System.Drawing.Size(35, 23)
        Me.btnNavNext.TabIndex = 68
        Me.btnNavNext.Text = ">"
        Me.btnNavNext.UseVisualStyleBackColor = False
        '
        'btnLast
        '
        Me.btnLast.BackColor = System.Drawing.SystemColors.Control
        Me.btnLast.Location = New System.Drawing.Point(312, 7)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(40, 23)
        Me.btnLast.TabIndex = 69
        Me.btnLast.Text = ">>|"
        Me.btnLast.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Enabled = False
        Me.btnCancel.Location = New System.Drawing.Point(386, 7)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(93, 23)
        Me.btnCancel.TabIndex = 70
        Me.btnCancel.Text = "Ann&ulla"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Data Prposta"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Data consegna"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Data scadenza"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Servizio"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 200
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Descrizione"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 200
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CO_TIPOAPP"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Tipo App."
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 200
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CO_DC"
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn9.HeaderText = "Data Cont."
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 85
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CO_RIC"
        DataGridViewCellStyle5.Format = "d"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn10.HeaderText = "Data App."
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 85
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "CO_INI2"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Ora in."
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn11.Width = 70
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "CO_FIN2"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Ora fine"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn12.Width = 70
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "RAGCLI"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Nominativo"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn13.Width = 150
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "CO_NOTE"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Note"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 300
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn15.HeaderText = "id"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "IM_INDIRIZZO"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Indirizzo"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "IM_CITTA"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Città"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "CO_DESC"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Descrizione"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn18.Visible = False
        Me.DataGridViewTextBoxColumn18.Width = 150
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "CO_ID"
        Me.DataGridViewTextBoxColumn19.HeaderText = "CO_ID"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "CO_INI1"
        Me.DataGridViewTextBoxColumn20.HeaderText = "CO_INI1"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "CO_FIN1"
        Me.DataGridViewTextBoxColumn21.HeaderText = "CO_FIN1"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "CO_PROFILO"
        Me.DataGridViewTextBoxColumn22.HeaderText = "CO_PROFILO"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "CO_REFSOC"
        Me.DataGridViewTextBoxColumn23.HeaderText = "CO_REFSOC"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "CO_TEL"
        Me.DataGridViewTextBoxColumn24.HeaderText = "CO_TEL"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "CO_INTERLC"
        Me.DataGridViewTextBoxColumn25.HeaderText = "CO_INTERLC"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "CO_FONTE"
        Me.DataGridViewTextBoxColumn26.HeaderText = "CO_FONTE"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "CO_RICHI"
        Me.DataGridViewTextBoxColumn27.HeaderText = "CO_RICHI"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "CO_DESC2"
        Me.DataGridViewTextBoxColumn28.HeaderText = "CO_DESC2"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btn_load)
        Me.Panel3.Controls.Add(Me.btnCancel)
        Me.Panel3.Controls.Add(Me.btnLast)
        Me.Panel3.Controls.Add(Me.btnNavNext)
        Me.Panel3.Controls.Add(Me.lblNavLocation)
        Me.Panel3.Controls.Add(Me.btnNavFirst)
        Me.Panel3.Controls.Add(Me.btnNavPrev)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 553)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(805, 37)
        Me.Panel3.TabIndex = 72
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.TabControl1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 37)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(805, 516)
        Me.Panel4.TabIndex = 73
        '
        'SPSER
        '
        Me.SPSER.DataPropertyName = "SPSER"
        Me.SPSER.HeaderText = "Servizio"
        Me.SPSER.MaxInputLength = 50
        Me.SPSER.Name = "SPSER"
        Me.SPSER.Width = 150
        '
        'SPDES
        '
        Me.SPDES.DataPropertyName = "SPDES"
        Me.SPDES.HeaderText = "Descrizione"
        Me.SPDES.MaxInputLength = 255
        Me.SPDES.Name = "SPDES"
        Me.SPDES.Width = 300
        '
        'DATAPRO
        '
        Me.DATAPRO.DataPropertyName = "DATAPRO"
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DATAPRO.DefaultCellStyle = DataGridViewCellStyle6
        Me.DATAPRO.HeaderText = "Data Proposta"
        Me.DATAPRO.Name = "DATAPRO"
        '
        'DATACON
        '
        Me.DATACON.DataPropertyName = "DATACON"
        DataGridViewCellStyle7.Format = "d"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DATACON.DefaultCellStyle = DataGridViewCellStyle7
        Me.DATACON.HeaderText = "Data Consegna"
        Me.DATACON.Name = "DATACON"
        '
        'DATASCA
        '
        Me.DATASCA.DataPropertyName = "DATASCA"
        DataGridViewCellStyle8.Format = "d"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DATASCA.DefaultCellStyle = DataGridViewCellStyle8
        Me.DATASCA.HeaderText = "Data Scadenza"
        Me.DATASCA.Name = "DATASCA"
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.Visible = False
        Me.ID.Width = 5
        '
        'SPCOD
        '
        Me.SPCOD.DataPropertyName = "SPCOD"
        Me.SPCOD.HeaderText = "SPCOD"
        Me.SPCOD.Name = "SPCOD"
        Me.SPCOD.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SPCOD.Visible = False
        Me.SPCOD.Width = 5
        '
        'SPCLI
        '
        Me.SPCLI.DataPropertyName = "SPCLI"
        Me.SPCLI.HeaderText = "SPCLI"
        Me.SPCLI.Name = "SPCLI"
        Me.SPCLI.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SPCLI.Visible = False
        Me.SPCLI.Width = 5
        '
        'SERPROBindingSource
        '
        Me.SERPROBindingSource.DataMember = "SERPRO"
        Me.SERPROBindingSource.DataSource = Me.Serpro_DS
        '
        'Serpro_DS
        '
        Me.Serpro_DS.DataSetName = "Serpro_DS"
        Me.Serpro_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SER
        '
        Me.SER.DataPropertyName = "SER"
        Me.SER.HeaderText = "Servizio"
        Me.SER.MaxInputLength = 30
        Me.SER.Name = "SER"
        '
        'SERDES
        '
        Me.SERDES.DataPropertyName = "SERDES"
        Me.SERDES.HeaderText = "Descrizione"
        Me.SERDES.MaxInputLength = 255
        Me.SERDES.Name = "SERDES"
        Me.SERDES.Width = 350
        '
        'SERCOD
        '
        Me.SERCOD.DataPropertyName = "SERCOD"
        Me.SERCOD.HeaderText = "SERCOD"
        Me.SERCOD.Name = "SERCOD"
        Me.SERCOD.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SERCOD.Visible = False
        '
        'SERCLI
        '
        Me.SERCLI.DataPropertyName = "SERCLI"
        Me.SERCLI.HeaderText = "SERCLI"
        Me.SERCLI.Name = "SERCLI"
        Me.SERCLI.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SERCLI.Visible = False
        '
        'SERVIZIBindingSource
        '
        Me.SERVIZIBindingSource.DataMember = "SERVIZI"
        Me.SERVIZIBindingSource.DataSource = Me.Servizi_DS
        '
        'Servizi_DS
        '
        Me.Servizi_DS.DataSetName = "Servizi_DS"
        Me.Servizi_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.Visible = False
        '
        'INDATA
        '
        Me.INDATA.DataPropertyName = "IN_DATA"
        Me.INDATA.HeaderText = "Data"
        Me.INDATA.Name = "INDATA"
        '
        'INDESC
        '
        Me.INDESC.DataPropertyName = "IN_DESC"
        Me.INDESC.HeaderText = "Descrizione"
        Me.INDESC.Name = "INDESC"
        Me.INDESC.Width = 250
        '
        'INCODDataGridViewTextBoxColumn
        '
        Me.INCODDataGridViewTextBoxColumn.DataPropertyName = "IN_COD"
        Me.INCODDataGridViewTextBoxColumn.HeaderText = "IN_COD"
        Me.INCODDataGridViewTextBoxColumn.Name = "INCODDataGridViewTextBoxColumn"
        Me.INCODDataGridViewTextBoxColumn.Visible = False
        '
        'INAGENTEDataGridViewTextBoxColumn
        '
        Me.INAGENTEDataGridViewTextBoxColumn.DataPropertyName = "IN_AGENTE"
        Me.INAGENTEDataGridViewTextBoxColumn.HeaderText = "IN_AGENTE"
        Me.INAGENTEDataGridViewTextBoxColumn.Name = "INAGENTEDataGridViewTextBoxColumn"
        Me.INAGENTEDataGridViewTextBoxColumn.Visible = False
        '
        'INSCAD
        '
        Me.INSCAD.DataPropertyName = "IN_SCAD"
        Me.INSCAD.HeaderText = "Scadenza"
        Me.INSCAD.Name = "INSCAD"
        '
        'INCLOSE
        '
        Me.INCLOSE.DataPropertyName = "IN_CLOSE"
        Me.INCLOSE.HeaderText = "Chiuso"
        Me.INCLOSE.Name = "INCLOSE"
        '
        'INDAGINIBindingSource
        '
        Me.INDAGINIBindingSource.DataMember = "INDAGINI"
        Me.INDAGINIBindingSource.DataSource = Me.IndaginiDS
        '
        'IndaginiDS
        '
        Me.IndaginiDS.DataSetName = "IndaginiDS"
        Me.IndaginiDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'COCONFAPP
        '
        Me.COCONFAPP.DataPropertyName = "CO_CONFAPP"
        Me.COCONFAPP.HeaderText = "Confermato"
        Me.COCONFAPP.Name = "COCONFAPP"
        Me.COCONFAPP.Width = 65
        '
        'COSVOLTO
        '
        Me.COSVOLTO.DataPropertyName = "CO_SVOLTO"
        Me.COSVOLTO.HeaderText = "Svolto"
        Me.COSVOLTO.Name = "COSVOLTO"
        Me.COSVOLTO.Width = 60
        '
        'COTIPOAPP
        '
        Me.COTIPOAPP.DataPropertyName = "CO_TIPOAPP"
        Me.COTIPOAPP.HeaderText = "Tipo App."
        Me.COTIPOAPP.MaxInputLength = 30
        Me.COTIPOAPP.Name = "COTIPOAPP"
        Me.COTIPOAPP.Width = 200
        '
        'CODC
        '
        Me.CODC.DataPropertyName = "CO_DC"
        DataGridViewCellStyle9.Format = "d"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.CODC.DefaultCellStyle = DataGridViewCellStyle9
        Me.CODC.HeaderText = "Data Cont."
        Me.CODC.Name = "CODC"
        Me.CODC.Visible = False
        Me.CODC.Width = 85
        '
        'COINI2
        '
        Me.COINI2.DataPropertyName = "CO_INI2"
        Me.COINI2.HeaderText = "Ora in."
        Me.COINI2.Name = "COINI2"
        Me.COINI2.ReadOnly = True
        Me.COINI2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COINI2.Width = 70
        '
        'COFIN2
        '
        Me.COFIN2.DataPropertyName = "CO_FIN2"
        Me.COFIN2.HeaderText = "Ora fine"
        Me.COFIN2.Name = "COFIN2"
        Me.COFIN2.ReadOnly = True
        Me.COFIN2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COFIN2.Width = 70
        '
        'CONOTE
        '
        Me.CONOTE.DataPropertyName = "CO_NOTE"
        Me.CONOTE.HeaderText = "Note"
        Me.CONOTE.Name = "CONOTE"
        Me.CONOTE.Width = 300
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'CODESC
        '
        Me.CODESC.DataPropertyName = "CO_DESC"
        Me.CODESC.HeaderText = "Descrizione"
        Me.CODESC.Name = "CODESC"
        Me.CODESC.ReadOnly = True
        Me.CODESC.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CODESC.Visible = False
        Me.CODESC.Width = 150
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
        'COREFIMMDataGridViewTextBoxColumn
        '
        Me.COREFIMMDataGridViewTextBoxColumn.DataPropertyName = "CO_PROFILO"
        Me.COREFIMMDataGridViewTextBoxColumn.HeaderText = "CO_PROFILO"
        Me.COREFIMMDataGridViewTextBoxColumn.Name = "COREFIMMDataGridViewTextBoxColumn"
        Me.COREFIMMDataGridViewTextBoxColumn.Visible = False
        '
        'COREFSOCDataGridViewTextBoxColumn
        '
        Me.COREFSOCDataGridViewTextBoxColumn.DataPropertyName = "CO_REFSOC"
        Me.COREFSOCDataGridViewTextBoxColumn.HeaderText = "CO_REFSOC"
        Me.COREFSOCDataGridViewTextBoxColumn.Name = "COREFSOCDataGridViewTextBoxColumn"
        Me.COREFSOCDataGridViewTextBoxColumn.Visible = False
        '
        'COTELDataGridViewTextBoxColumn
        '
        Me.COTELDataGridViewTextBoxColumn.DataPropertyName = "CO_TEL"
        Me.COTELDataGridViewTextBoxColumn.HeaderText = "CO_TEL"
        Me.COTELDataGridViewTextBoxColumn.Name = "COTELDataGridViewTextBoxColumn"
        Me.COTELDataGridViewTextBoxColumn.Visible = False
        '
        'COINTERLCDataGridViewTextBoxColumn
        '
        Me.COINTERLCDataGridViewTextBoxColumn.DataPropertyName = "CO_INTERLC"
        Me.COINTERLCDataGridViewTextBoxColumn.HeaderText = "CO_INTERLC"
        Me.COINTERLCDataGridViewTextBoxColumn.Name = "COINTERLCDataGridViewTextBoxColumn"
        Me.COINTERLCDataGridViewTextBoxColumn.Visible = False
        '
        'COFONTEDataGridViewTextBoxColumn
        '
        Me.COFONTEDataGridViewTextBoxColumn.DataPropertyName = "CO_FONTE"
        Me.COFONTEDataGridViewTextBoxColumn.HeaderText = "CO_FONTE"
        Me.COFONTEDataGridViewTextBoxColumn.Name = "COFONTEDataGridViewTextBoxColumn"
        Me.COFONTEDataGridViewTextBoxColumn.Visible = False
        '
        'CORICHIDataGridViewTextBoxColumn
        '
        Me.CORICHIDataGridViewTextBoxColumn.DataPropertyName = "CO_RICHI"
        Me.CORICHIDataGridViewTextBoxColumn.HeaderText = "CO_RICHI"
        Me.CORICHIDataGridViewTextBoxColumn.Name = "CORICHIDataGridViewTextBoxColumn"
        Me.CORICHIDataGridViewTextBoxColumn.Visible = False
        '
        'CODESC2DataGridViewTextBoxColumn
        '
        Me.CODESC2DataGridViewTextBoxColumn.DataPropertyName = "CO_DESC2"
        Me.CODESC2DataGridViewTextBoxColumn.HeaderText = "CO_DESC2"
        Me.CODESC2DataGridViewTextBoxColumn.Name = "CODESC2DataGridViewTextBoxColumn"
        Me.CODESC2DataGridViewTextBoxColumn.Visible = False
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
        'CLIENTIBindingSource
        '
        Me.CLIENTIBindingSource.DataMember = "CLIENTI"
        Me.CLIENTIBindingSource.DataSource = Me.Clienti2DS
        '
        'Clienti2DS
        '
        Me.Clienti2DS.DataSetName = "Clienti2DS"
        Me.Clienti2DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NumcliDS
        '
        Me.NumcliDS.DataSetName = "NumcliDS"
        Me.NumcliDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CODCLIENTIBindingSource
        '
        Me.CODCLIENTIBindingSource.DataMember = "CODCLIENTI"
        Me.CODCLIENTIBindingSource.DataSource = Me.NumcliDS
        '
        'CODCLIENTITableAdapter
        '
        Me.CODCLIENTITableAdapter.ClearBeforeFill = True
        '
        'SERVIZITableAdapter
        '
        Me.SERVIZITableAdapter.ClearBeforeFill = True
        '
        'SERPROTableAdapter
        '
        Me.SERPROTableAdapter.ClearBeforeFill = True
        '
        'CLIENTITableAdapter
        '
        Me.CLIENTITableAdapter.ClearBeforeFill = True
        '
        'CONTATTITableAdapter
        '
        Me.CONTATTITableAdapter.ClearBeforeFill = True
        '
        'INDAGINITableAdapter
        '
        Me.INDAGINITableAdapter.ClearBeforeFill = True
        '
        'clienti2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(805, 614)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.stb00)
        Me.Name = "clienti2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anagrafica Clienti"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Anagrafica.ResumeLayout(False)
        Me.Anagrafica.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.CRM.ResumeLayout(False)
        Me.CRM.PerformLayout()
        Me.Informazioni.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.grd_propos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MNU_SERPRO.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        CType(Me.grd_uso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MNU_servizi.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Contatti.ResumeLayout(False)
        Me.Contatti.PerformLayout()
        CType(Me.grd_cont, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.Appuntamenti.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.grd_app, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Stampe.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.SERPROBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Serpro_DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SERVIZIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Servizi_DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INDAGINIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IndaginiDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContattiDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clienti2DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumcliDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CODCLIENTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
