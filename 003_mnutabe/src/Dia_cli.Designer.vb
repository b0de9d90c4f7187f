<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_cli
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dia_cli))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.editCODFAS = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.AG_nome = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.editAGENTE = New System.Windows.Forms.TextBox()
        Me.editSODDISF = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.editFASCIA = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.editNUMDIPE = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.editSETTORE = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.editLIBERO2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblNOTE = New System.Windows.Forms.Label()
        Me.editLIBERO1 = New System.Windows.Forms.TextBox()
        Me.editNOTE = New System.Windows.Forms.TextBox()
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
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.grd_cont = New System.Windows.Forms.DataGridView()
        Me.COCONFAPP = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.COSVOLTO = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CO_PERSONA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COTIPOAPP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CO_RIC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COINI2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COFIN2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CONOTE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RAGCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.IM_INDIRIZZO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IM_CITTA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CONTATTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContattiDS = New mnu_tabe.ContattiDS()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btn_cercont = New System.Windows.Forms.ToolStripButton()
        Me.btn_stcont = New System.Windows.Forms.ToolStripButton()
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
        Me.CLIENTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Clienti2DS = New mnu_tabe.Clienti2DS()
        Me.CLIENTITableAdapter = New mnu_tabe.Clienti2DSTableAdapters.CLIENTITableAdapter()
        Me.CONTATTITableAdapter = New mnu_tabe.ContattiDSTableAdapters.CONTATTITableAdapter()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.grd_cont, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContattiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.CLIENTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clienti2DS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(0, 590)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.stb01, Me.StatusBarPanel2})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(787, 24)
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
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(787, 28)
        Me.ToolStrip1.TabIndex = 62
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(169, 25)
        Me.ToolStripLabel1.Text = "Anagrafica Clienti"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(0, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(780, 517)
        Me.TabControl1.TabIndex = 64
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(772, 491)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Anagrafica"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.editCODFAS)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.AG_nome)
        Me.GroupBox8.Controls.Add(Me.Label11)
        Me.GroupBox8.Controls.Add(Me.editAGENTE)
        Me.GroupBox8.Controls.Add(Me.editSODDISF)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.editFASCIA)
        Me.GroupBox8.Controls.Add(Me.Label12)
        Me.GroupBox8.Controls.Add(Me.editNUMDIPE)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.editSETTORE)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox8.Location = New System.Drawing.Point(389, 283)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(370, 193)
        Me.GroupBox8.TabIndex = 43
        Me.GroupBox8.TabStop = False
        '
        'editCODFAS
        '
        Me.editCODFAS.BackColor = System.Drawing.Color.Gainsboro
        Me.editCODFAS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCODFAS.Enabled = False
        Me.editCODFAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCODFAS.Location = New System.Drawing.Point(300, 93)
        Me.editCODFAS.Name = "editCODFAS"
        Me.editCODFAS.Size = New System.Drawing.Size(43, 20)
        Me.editCODFAS.TabIndex = 55
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Navy
        Me.Label14.Location = New System.Drawing.Point(20, 130)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(73, 13)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "Soddisfazione"
        '
        'AG_nome
        '
        Me.AG_nome.BackColor = System.Drawing.Color.Gainsboro
        Me.AG_nome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AG_nome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AG_nome.Location = New System.Drawing.Point(210, 162)
        Me.AG_nome.Name = "AG_nome"
        Me.AG_nome.Size = New System.Drawing.Size(133, 20)
        Me.AG_nome.TabIndex = 45
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(20, 165)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 13)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "Agente"
        '
        'editAGENTE
        '
        Me.editAGENTE.BackColor = System.Drawing.Color.Gainsboro
        Me.editAGENTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAGENTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAGENTE.Location = New System.Drawing.Point(127, 162)
        Me.editAGENTE.MaxLength = 50
        Me.editAGENTE.Name = "editAGENTE"
        Me.editAGENTE.Size = New System.Drawing.Size(42, 20)
        Me.editAGENTE.TabIndex = 44
        '
        'editSODDISF
        '
        Me.editSODDISF.BackColor = System.Drawing.Color.Gainsboro
        Me.editSODDISF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editSODDISF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSODDISF.Location = New System.Drawing.Point(125, 128)
        Me.editSODDISF.Name = "editSODDISF"
        Me.editSODDISF.Size = New System.Drawing.Size(124, 20)
        Me.editSODDISF.TabIndex = 53
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(20, 95)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "Fascia"
        '
        'editFASCIA
        '
        Me.editFASCIA.BackColor = System.Drawing.Color.Gainsboro
        Me.editFASCIA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editFASCIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editFASCIA.Location = New System.Drawing.Point(125, 93)
        Me.editFASCIA.Name = "editFASCIA"
        Me.editFASCIA.Size = New System.Drawing.Size(169, 20)
        Me.editFASCIA.TabIndex = 51
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(20, 60)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 50
        Me.Label12.Text = "N.ro dipe"
        '
        'editNUMDIPE
        '
        Me.editNUMDIPE.BackColor = System.Drawing.Color.Gainsboro
        Me.editNUMDIPE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editNUMDIPE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNUMDIPE.Location = New System.Drawing.Point(126, 58)
        Me.editNUMDIPE.Name = "editNUMDIPE"
        Me.editNUMDIPE.Size = New System.Drawing.Size(43, 20)
        Me.editNUMDIPE.TabIndex = 49
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Location = New System.Drawing.Point(20, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 13)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "Settore"
        '
        'editSETTORE
        '
        Me.editSETTORE.BackColor = System.Drawing.Color.Gainsboro
        Me.editSETTORE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editSETTORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSETTORE.Location = New System.Drawing.Point(127, 23)
        Me.editSETTORE.Name = "editSETTORE"
        Me.editSETTORE.Size = New System.Drawing.Size(100, 20)
        Me.editSETTORE.TabIndex = 47
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.editLIBERO2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.lblNOTE)
        Me.GroupBox3.Controls.Add(Me.editLIBERO1)
        Me.GroupBox3.Controls.Add(Me.editNOTE)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox3.Location = New System.Drawing.Point(5, 283)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(370, 193)
        Me.GroupBox3.TabIndex = 42
        Me.GroupBox3.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(18, 146)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Libero 2"
        '
        'editLIBERO2
        '
        Me.editLIBERO2.BackColor = System.Drawing.Color.Gainsboro
        Me.editLIBERO2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editLIBERO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editLIBERO2.Location = New System.Drawing.Point(94, 143)
        Me.editLIBERO2.MaxLength = 80
        Me.editLIBERO2.Name = "editLIBERO2"
        Me.editLIBERO2.Size = New System.Drawing.Size(200, 20)
        Me.editLIBERO2.TabIndex = 70
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(18, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "Libero 1"
        '
        'lblNOTE
        '
        Me.lblNOTE.AutoSize = True
        Me.lblNOTE.BackColor = System.Drawing.Color.Transparent
        Me.lblNOTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNOTE.ForeColor = System.Drawing.Color.Navy
        Me.lblNOTE.Location = New System.Drawing.Point(10, 14)
        Me.lblNOTE.Name = "lblNOTE"
        Me.lblNOTE.Size = New System.Drawing.Size(37, 13)
        Me.lblNOTE.TabIndex = 34
        Me.lblNOTE.Text = "NOTE"
        '
        'editLIBERO1
        '
        Me.editLIBERO1.BackColor = System.Drawing.Color.Gainsboro
        Me.editLIBERO1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editLIBERO1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editLIBERO1.Location = New System.Drawing.Point(94, 117)
        Me.editLIBERO1.MaxLength = 80
        Me.editLIBERO1.Name = "editLIBERO1"
        Me.editLIBERO1.Size = New System.Drawing.Size(200, 20)
        Me.editLIBERO1.TabIndex = 68
        '
        'editNOTE
        '
        Me.editNOTE.BackColor = System.Drawing.Color.Gainsboro
        Me.editNOTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editNOTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNOTE.Location = New System.Drawing.Point(53, 14)
        Me.editNOTE.MaxLength = 255
        Me.editNOTE.Multiline = True
        Me.editNOTE.Name = "editNOTE"
        Me.editNOTE.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.editNOTE.Size = New System.Drawing.Size(297, 97)
        Me.editNOTE.TabIndex = 15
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
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox2.Location = New System.Drawing.Point(5, 153)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(760, 124)
        Me.GroupBox2.TabIndex = 41
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Recapiti"
        '
        'lblTELDES
        '
        Me.lblTELDES.AutoSize = True
        Me.lblTELDES.BackColor = System.Drawing.Color.Transparent
        Me.lblTELDES.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTELDES.ForeColor = System.Drawing.Color.Navy
        Me.lblTELDES.Location = New System.Drawing.Point(308, 53)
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
        Me.editCELLUFF.Location = New System.Drawing.Point(380, 50)
        Me.editCELLUFF.MaxLength = 30
        Me.editCELLUFF.Name = "editCELLUFF"
        Me.editCELLUFF.Size = New System.Drawing.Size(200, 20)
        Me.editCELLUFF.TabIndex = 13
        '
        'lblCITDEST
        '
        Me.lblCITDEST.AutoSize = True
        Me.lblCITDEST.BackColor = System.Drawing.Color.Transparent
        Me.lblCITDEST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCITDEST.ForeColor = System.Drawing.Color.Navy
        Me.lblCITDEST.Location = New System.Drawing.Point(306, 83)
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
        Me.editFAX.Location = New System.Drawing.Point(382, 80)
        Me.editFAX.MaxLength = 30
        Me.editFAX.Name = "editFAX"
        Me.editFAX.Size = New System.Drawing.Size(200, 20)
        Me.editFAX.TabIndex = 14
        '
        'lblINDDEST
        '
        Me.lblINDDEST.AutoSize = True
        Me.lblINDDEST.BackColor = System.Drawing.Color.Transparent
        Me.lblINDDEST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblINDDEST.ForeColor = System.Drawing.Color.Navy
        Me.lblINDDEST.Location = New System.Drawing.Point(10, 83)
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
        Me.editCELL.Location = New System.Drawing.Point(86, 80)
        Me.editCELL.MaxLength = 30
        Me.editCELL.Name = "editCELL"
        Me.editCELL.Size = New System.Drawing.Size(200, 20)
        Me.editCELL.TabIndex = 12
        '
        'lblDEST
        '
        Me.lblDEST.AutoSize = True
        Me.lblDEST.BackColor = System.Drawing.Color.Transparent
        Me.lblDEST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDEST.ForeColor = System.Drawing.Color.Navy
        Me.lblDEST.Location = New System.Drawing.Point(10, 53)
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
        Me.editTELUFF.Location = New System.Drawing.Point(83, 50)
        Me.editTELUFF.MaxLength = 30
        Me.editTELUFF.Name = "editTELUFF"
        Me.editTELUFF.Size = New System.Drawing.Size(200, 20)
        Me.editTELUFF.TabIndex = 11
        '
        'lblATT
        '
        Me.lblATT.AutoSize = True
        Me.lblATT.BackColor = System.Drawing.Color.Transparent
        Me.lblATT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblATT.ForeColor = System.Drawing.Color.Navy
        Me.lblATT.Location = New System.Drawing.Point(308, 23)
        Me.lblATT.Name = "lblATT"
        Me.lblATT.Size = New System.Drawing.Size(48, 13)
        Me.lblATT.TabIndex = 14
        Me.lblATT.Text = "Sito web"
        '
        'editEMAIL
        '
        Me.editEMAIL.BackColor = System.Drawing.Color.Gainsboro
        Me.editEMAIL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editEMAIL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editEMAIL.Location = New System.Drawing.Point(86, 20)
        Me.editEMAIL.MaxLength = 80
        Me.editEMAIL.Name = "editEMAIL"
        Me.editEMAIL.Size = New System.Drawing.Size(200, 20)
        Me.editEMAIL.TabIndex = 63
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
        'editTELCASA
        '
        Me.editTELCASA.BackColor = System.Drawing.Color.Gainsboro
        Me.editTELCASA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editTELCASA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTELCASA.Location = New System.Drawing.Point(380, 20)
        Me.editTELCASA.MaxLength = 30
        Me.editTELCASA.Name = "editTELCASA"
        Me.editTELCASA.Size = New System.Drawing.Size(200, 20)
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
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(5, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(760, 146)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Anagrafica"
        '
        'editNUM
        '
        Me.editNUM.BackColor = System.Drawing.Color.Gainsboro
        Me.editNUM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editNUM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNUM.Location = New System.Drawing.Point(343, 80)
        Me.editNUM.MaxLength = 10
        Me.editNUM.Name = "editNUM"
        Me.editNUM.Size = New System.Drawing.Size(40, 20)
        Me.editNUM.TabIndex = 71
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Navy
        Me.Label58.Location = New System.Drawing.Point(315, 83)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(27, 13)
        Me.Label58.TabIndex = 72
        Me.Label58.Text = "N.ro"
        '
        'editSTR
        '
        Me.editSTR.FormattingEnabled = True
        Me.editSTR.Location = New System.Drawing.Point(86, 80)
        Me.editSTR.Name = "editSTR"
        Me.editSTR.Size = New System.Drawing.Size(72, 21)
        Me.editSTR.TabIndex = 70
        '
        'lblRESPACQ
        '
        Me.lblRESPACQ.AutoSize = True
        Me.lblRESPACQ.BackColor = System.Drawing.Color.Transparent
        Me.lblRESPACQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRESPACQ.ForeColor = System.Drawing.Color.Navy
        Me.lblRESPACQ.Location = New System.Drawing.Point(495, 113)
        Me.lblRESPACQ.Name = "lblRESPACQ"
        Me.lblRESPACQ.Size = New System.Drawing.Size(46, 13)
        Me.lblRESPACQ.TabIndex = 39
        Me.lblRESPACQ.Text = "Nazione"
        '
        'editNAZIONE
        '
        Me.editNAZIONE.BackColor = System.Drawing.Color.Gainsboro
        Me.editNAZIONE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editNAZIONE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNAZIONE.Location = New System.Drawing.Point(569, 110)
        Me.editNAZIONE.MaxLength = 30
        Me.editNAZIONE.Name = "editNAZIONE"
        Me.editNAZIONE.Size = New System.Drawing.Size(185, 20)
        Me.editNAZIONE.TabIndex = 9
        '
        'editTIPO
        '
        Me.editTIPO.BackColor = System.Drawing.Color.Gainsboro
        Me.editTIPO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editTIPO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTIPO.Location = New System.Drawing.Point(368, 20)
        Me.editTIPO.MaxLength = 30
        Me.editTIPO.Name = "editTIPO"
        Me.editTIPO.Size = New System.Drawing.Size(152, 20)
        Me.editTIPO.TabIndex = 58
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Navy
        Me.Label51.Location = New System.Drawing.Point(300, 23)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(28, 13)
        Me.Label51.TabIndex = 57
        Me.Label51.Text = "Tipo"
        '
        'editCAP
        '
        Me.editCAP.BackColor = System.Drawing.Color.Gainsboro
        Me.editCAP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCAP.Location = New System.Drawing.Point(652, 80)
        Me.editCAP.MaxLength = 7
        Me.editCAP.Name = "editCAP"
        Me.editCAP.Size = New System.Drawing.Size(40, 20)
        Me.editCAP.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(626, 83)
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
        Me.lblCODFIS.Location = New System.Drawing.Point(245, 113)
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
        Me.editCODFIS.Location = New System.Drawing.Point(322, 110)
        Me.editCODFIS.MaxLength = 16
        Me.editCODFIS.Name = "editCODFIS"
        Me.editCODFIS.Size = New System.Drawing.Size(161, 20)
        Me.editCODFIS.TabIndex = 8
        '
        'lblPIVA
        '
        Me.lblPIVA.AutoSize = True
        Me.lblPIVA.BackColor = System.Drawing.Color.Transparent
        Me.lblPIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIVA.ForeColor = System.Drawing.Color.Navy
        Me.lblPIVA.Location = New System.Drawing.Point(10, 113)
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
        Me.editPIVA.Location = New System.Drawing.Point(86, 110)
        Me.editPIVA.MaxLength = 11
        Me.editPIVA.Name = "editPIVA"
        Me.editPIVA.Size = New System.Drawing.Size(150, 20)
        Me.editPIVA.TabIndex = 7
        '
        'lblINDCLI
        '
        Me.lblINDCLI.AutoSize = True
        Me.lblINDCLI.BackColor = System.Drawing.Color.Transparent
        Me.lblINDCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblINDCLI.ForeColor = System.Drawing.Color.Navy
        Me.lblINDCLI.Location = New System.Drawing.Point(10, 83)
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
        Me.editINDCLI.Location = New System.Drawing.Point(160, 80)
        Me.editINDCLI.MaxLength = 60
        Me.editINDCLI.Name = "editINDCLI"
        Me.editINDCLI.Size = New System.Drawing.Size(149, 20)
        Me.editINDCLI.TabIndex = 2
        '
        'lblCITCLI
        '
        Me.lblCITCLI.AutoSize = True
        Me.lblCITCLI.BackColor = System.Drawing.Color.Transparent
        Me.lblCITCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCITCLI.ForeColor = System.Drawing.Color.Navy
        Me.lblCITCLI.Location = New System.Drawing.Point(390, 83)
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
        Me.editCITCLI.Location = New System.Drawing.Point(424, 80)
        Me.editCITCLI.MaxLength = 60
        Me.editCITCLI.Name = "editCITCLI"
        Me.editCITCLI.Size = New System.Drawing.Size(200, 20)
        Me.editCITCLI.TabIndex = 3
        '
        'lblPR
        '
        Me.lblPR.AutoSize = True
        Me.lblPR.BackColor = System.Drawing.Color.Transparent
        Me.lblPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPR.ForeColor = System.Drawing.Color.Navy
        Me.lblPR.Location = New System.Drawing.Point(695, 83)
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
        Me.editPR.Location = New System.Drawing.Point(715, 80)
        Me.editPR.MaxLength = 3
        Me.editPR.Name = "editPR"
        Me.editPR.Size = New System.Drawing.Size(40, 20)
        Me.editPR.TabIndex = 5
        '
        'lblRAGCLI
        '
        Me.lblRAGCLI.AutoSize = True
        Me.lblRAGCLI.BackColor = System.Drawing.Color.Transparent
        Me.lblRAGCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRAGCLI.ForeColor = System.Drawing.Color.Navy
        Me.lblRAGCLI.Location = New System.Drawing.Point(10, 53)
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
        Me.editRAGCLI.Location = New System.Drawing.Point(86, 50)
        Me.editRAGCLI.MaxLength = 255
        Me.editRAGCLI.Name = "editRAGCLI"
        Me.editRAGCLI.Size = New System.Drawing.Size(300, 20)
        Me.editRAGCLI.TabIndex = 1
        '
        'lblCODCLI
        '
        Me.lblCODCLI.AutoSize = True
        Me.lblCODCLI.BackColor = System.Drawing.Color.Transparent
        Me.lblCODCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCODCLI.ForeColor = System.Drawing.Color.Navy
        Me.lblCODCLI.Location = New System.Drawing.Point(10, 23)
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
        Me.editCODCLI.Location = New System.Drawing.Point(86, 20)
        Me.editCODCLI.Name = "editCODCLI"
        Me.editCODCLI.Size = New System.Drawing.Size(100, 20)
        Me.editCODCLI.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(772, 491)
        Me.TabPage2.TabIndex = 6
        Me.TabPage2.Text = "Contatti"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGreen
        Me.Panel2.Controls.Add(Me.grd_cont)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 42)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(772, 449)
        Me.Panel2.TabIndex = 2
        '
        'grd_cont
        '
        Me.grd_cont.AutoGenerateColumns = False
        Me.grd_cont.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_cont.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COCONFAPP, Me.COSVOLTO, Me.CO_PERSONA, Me.COTIPOAPP, Me.CODC, Me.CO_RIC, Me.COINI2, Me.COFIN2, Me.CONOTE, Me.RAGCLI, Me.IdDataGridViewTextBoxColumn, Me.CODESC, Me.COIDDataGridViewTextBoxColumn, Me.COINI1DataGridViewTextBoxColumn, Me.COFIN1DataGridViewTextBoxColumn, Me.COREFIMMDataGridViewTextBoxColumn, Me.COREFSOCDataGridViewTextBoxColumn, Me.COTELDataGridViewTextBoxColumn, Me.COINTERLCDataGridViewTextBoxColumn, Me.COFONTEDataGridViewTextBoxColumn, Me.CORICHIDataGridViewTextBoxColumn, Me.CODESC2DataGridViewTextBoxColumn, Me.IM_INDIRIZZO, Me.IM_CITTA})
        Me.grd_cont.DataSource = Me.CONTATTIBindingSource
        Me.grd_cont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_cont.Location = New System.Drawing.Point(0, 0)
        Me.grd_cont.Name = "grd_cont"
        Me.grd_cont.Size = New System.Drawing.Size(772, 449)
        Me.grd_cont.TabIndex = 0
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
        'CO_PERSONA
        '
        Me.CO_PERSONA.DataPropertyName = "CO_PERSONA"
        Me.CO_PERSONA.HeaderText = "Interlocutore"
        Me.CO_PERSONA.MaxInputLength = 50
        Me.CO_PERSONA.Name = "CO_PERSONA"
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
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.CODC.DefaultCellStyle = DataGridViewCellStyle2
        Me.CODC.HeaderText = "Data Cont."
        Me.CODC.Name = "CODC"
        Me.CODC.Visible = False
        Me.CODC.Width = 85
        '
        'CO_RIC
        '
        Me.CO_RIC.DataPropertyName = "CO_RIC"
        Me.CO_RIC.HeaderText = "Data App."
        Me.CO_RIC.Name = "CO_RIC"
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
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(772, 42)
        Me.Panel1.TabIndex = 1
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_cercont, Me.btn_stcont})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(772, 37)
        Me.ToolStrip2.TabIndex = 1
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'btn_cercont
        '
        Me.btn_cercont.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_cercont.Image = CType(resources.GetObject("btn_cercont.Image"), System.Drawing.Image)
        Me.btn_cercont.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_cercont.Name = "btn_cercont"
        Me.btn_cercont.Size = New System.Drawing.Size(34, 34)
        Me.btn_cercont.Text = "Cerca contatti"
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
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn9.HeaderText = "Data Cont."
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 85
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CO_RIC"
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle4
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
        'CLIENTITableAdapter
        '
        Me.CLIENTITableAdapter.ClearBeforeFill = True
        '
        'CONTATTITableAdapter
        '
        Me.CONTATTITableAdapter.ClearBeforeFill = True
        '
        'Dia_cli
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(787, 614)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.stb00)
        Me.Name = "Dia_cli"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anagrafica Clienti"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.grd_cont, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContattiDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.CLIENTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clienti2DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblNOTE As System.Windows.Forms.Label
    Friend WithEvents editNOTE As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTELDES As System.Windows.Forms.Label
    Friend WithEvents editCELLUFF As System.Windows.Forms.TextBox
    Friend WithEvents lblCITDEST As System.Windows.Forms.Label
    Friend WithEvents editFAX As System.Windows.Forms.TextBox
    Friend WithEvents lblINDDEST As System.Windows.Forms.Label
    Friend WithEvents editCELL As System.Windows.Forms.TextBox
    Friend WithEvents lblDEST As System.Windows.Forms.Label
    Friend WithEvents editTELUFF As System.Windows.Forms.TextBox
    Friend WithEvents lblRESPACQ As System.Windows.Forms.Label
    Friend WithEvents editNAZIONE As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents editTIPO As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents editCAP As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblCODFIS As System.Windows.Forms.Label
    Friend WithEvents editCODFIS As System.Windows.Forms.TextBox
    Friend WithEvents lblPIVA As System.Windows.Forms.Label
    Friend WithEvents editPIVA As System.Windows.Forms.TextBox
    Friend WithEvents lblINDCLI As System.Windows.Forms.Label
    Friend WithEvents editINDCLI As System.Windows.Forms.TextBox
    Friend WithEvents lblCITCLI As System.Windows.Forms.Label
    Friend WithEvents editCITCLI As System.Windows.Forms.TextBox
    Friend WithEvents lblPR As System.Windows.Forms.Label
    Friend WithEvents editPR As System.Windows.Forms.TextBox
    Friend WithEvents lblRAGCLI As System.Windows.Forms.Label
    Friend WithEvents editRAGCLI As System.Windows.Forms.TextBox
    Friend WithEvents lblCODCLI As System.Windows.Forms.Label
    Friend WithEvents editCODCLI As System.Windows.Forms.TextBox
    Friend WithEvents Clienti2DS As Clienti2DS
    Friend WithEvents CLIENTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CLIENTITableAdapter As Clienti2DSTableAdapters.CLIENTITableAdapter
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents editEMAIL As System.Windows.Forms.TextBox
    Friend WithEvents editSTR As System.Windows.Forms.ComboBox
    Friend WithEvents editNUM As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents AG_nome As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents editAGENTE As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editLIBERO2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editLIBERO1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents grd_cont As System.Windows.Forms.DataGridView
    Friend WithEvents ContattiDS As mnu_tabe.ContattiDS
    Friend WithEvents CONTATTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CONTATTITableAdapter As mnu_tabe.ContattiDSTableAdapters.CONTATTITableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_cercont As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents editFASCIA As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents editNUMDIPE As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents editSETTORE As System.Windows.Forms.TextBox
    Friend WithEvents lblATT As System.Windows.Forms.Label
    Friend WithEvents editTELCASA As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents editSODDISF As System.Windows.Forms.TextBox
    Friend WithEvents btn_stcont As System.Windows.Forms.ToolStripButton
    Friend WithEvents editCODFAS As System.Windows.Forms.TextBox
    Friend WithEvents COCONFAPP As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents COSVOLTO As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CO_PERSONA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COTIPOAPP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CO_RIC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINI2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COFIN2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONOTE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RAGCLI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODESC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINI1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COFIN1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COREFIMMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COREFSOCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COTELDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINTERLCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COFONTEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CORICHIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODESC2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IM_INDIRIZZO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IM_CITTA As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
