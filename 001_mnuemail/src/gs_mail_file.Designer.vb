<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gs_mail_file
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(gs_mail_file))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Posta in arrivo")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Posta inviata")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Bozze")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cestino")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cassetto mail", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4})
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_nuovo = New System.Windows.Forms.ToolStripButton()
        Me.btn_cerca = New System.Windows.Forms.ToolStripButton()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.btn_stampa = New System.Windows.Forms.ToolStripButton()
        Me.btn_elimina = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btn_account = New System.Windows.Forms.ToolStripButton()
        Me.btn_ricevi = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnsalva2 = New System.Windows.Forms.Button()
        Me.txtimmagine = New System.Windows.Forms.TextBox()
        Me.emaillist = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.edit_UTENTE = New System.Windows.Forms.ComboBox()
        Me.UTENTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UtentiDS = New mnu_email.UtentiDS()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lsvAll = New System.Windows.Forms.ListView()
        Me.lbl_Mitmail = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_MItt = New System.Windows.Forms.TextBox()
        Me.txtDest = New System.Windows.Forms.TextBox()
        Me.txtOg = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_msg = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EMAILBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmailDS = New mnu_email.EmailDS()
        Me.EMAILTableAdapter = New mnu_email.EmailDSTableAdapters.EMAILTableAdapter()
        Me.UTENTITableAdapter = New mnu_email.UtentiDSTableAdapters.UTENTITableAdapter()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.SB_utente = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.slblMess = New System.Windows.Forms.StatusBarPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.mnu_mail = New System.Windows.Forms.TreeView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.grd_mail = New System.Windows.Forms.DataGridView()
        Me.MBID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBUTENTE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBACCOUNT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBDAA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBNOME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBDATA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBORA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBOGGETTO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBCC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBCCN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBALLEGATI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBPRIORITA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBBODY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EMTIPO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNU_griglia = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnu_verpro = New System.Windows.Forms.ToolStripMenuItem()
        Me.MAILBOXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MailboxDS = New mnu_email.MailboxDS()
        Me.editBODY = New System.Windows.Forms.WebBrowser()
        Me.MAILBOXTableAdapter = New mnu_email.MailboxDSTableAdapters.MAILBOXTableAdapter()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.UTENTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UtentiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.EMAILBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SB_utente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slblMess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.grd_mail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MNU_griglia.SuspendLayout()
        CType(Me.MAILBOXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailboxDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_nuovo, Me.btn_cerca, Me.btn_salva, Me.btn_stampa, Me.btn_elimina, Me.btn_help, Me.ToolStripLabel1, Me.btn_account, Me.btn_ricevi})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(940, 37)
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
        Me.btn_nuovo.Text = "Nuova email"
        '
        'btn_cerca
        '
        Me.btn_cerca.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_cerca.Image = CType(resources.GetObject("btn_cerca.Image"), System.Drawing.Image)
        Me.btn_cerca.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_cerca.Name = "btn_cerca"
        Me.btn_cerca.Size = New System.Drawing.Size(34, 34)
        Me.btn_cerca.Text = "Seleziona"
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
        Me.btn_stampa.Visible = False
        '
        'btn_elimina
        '
        Me.btn_elimina.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_elimina.Image = CType(resources.GetObject("btn_elimina.Image"), System.Drawing.Image)
        Me.btn_elimina.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_elimina.Name = "btn_elimina"
        Me.btn_elimina.Size = New System.Drawing.Size(34, 34)
        Me.btn_elimina.Text = "Elimina record correnti"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(92, 34)
        Me.ToolStripLabel1.Text = "GS_Email"
        '
        'btn_account
        '
        Me.btn_account.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_account.Image = CType(resources.GetObject("btn_account.Image"), System.Drawing.Image)
        Me.btn_account.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_account.Name = "btn_account"
        Me.btn_account.Size = New System.Drawing.Size(34, 34)
        Me.btn_account.Text = "Account"
        '
        'btn_ricevi
        '
        Me.btn_ricevi.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_ricevi.Image = CType(resources.GetObject("btn_ricevi.Image"), System.Drawing.Image)
        Me.btn_ricevi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_ricevi.Name = "btn_ricevi"
        Me.btn_ricevi.Size = New System.Drawing.Size(34, 34)
        Me.btn_ricevi.Text = "Scarica posta"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.btnsalva2)
        Me.Panel1.Controls.Add(Me.txtimmagine)
        Me.Panel1.Controls.Add(Me.emaillist)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.edit_UTENTE)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(940, 193)
        Me.Panel1.TabIndex = 1
        '
        'btnsalva2
        '
        Me.btnsalva2.Enabled = False
        Me.btnsalva2.Location = New System.Drawing.Point(190, 90)
        Me.btnsalva2.Name = "btnsalva2"
        Me.btnsalva2.Size = New System.Drawing.Size(75, 23)
        Me.btnsalva2.TabIndex = 65
        Me.btnsalva2.Text = "Salva immagine"
        Me.btnsalva2.UseVisualStyleBackColor = True
        Me.btnsalva2.Visible = False
        '
        'txtimmagine
        '
        Me.txtimmagine.Enabled = False
        Me.txtimmagine.Location = New System.Drawing.Point(190, 120)
        Me.txtimmagine.Name = "txtimmagine"
        Me.txtimmagine.Size = New System.Drawing.Size(45, 20)
        Me.txtimmagine.TabIndex = 64
        Me.txtimmagine.Visible = False
        '
        'emaillist
        '
        Me.emaillist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emaillist.FormattingEnabled = True
        Me.emaillist.Location = New System.Drawing.Point(86, 48)
        Me.emaillist.Name = "emaillist"
        Me.emaillist.Size = New System.Drawing.Size(203, 24)
        Me.emaillist.TabIndex = 62
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(10, 50)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 16)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Account"
        '
        'edit_UTENTE
        '
        Me.edit_UTENTE.DataSource = Me.UTENTIBindingSource
        Me.edit_UTENTE.DisplayMember = "UT_NOME"
        Me.edit_UTENTE.Enabled = False
        Me.edit_UTENTE.FormattingEnabled = True
        Me.edit_UTENTE.Location = New System.Drawing.Point(86, 18)
        Me.edit_UTENTE.Name = "edit_UTENTE"
        Me.edit_UTENTE.Size = New System.Drawing.Size(203, 21)
        Me.edit_UTENTE.TabIndex = 3
        '
        'UTENTIBindingSource
        '
        Me.UTENTIBindingSource.DataMember = "UTENTI"
        Me.UTENTIBindingSource.DataSource = Me.UtentiDS
        '
        'UtentiDS
        '
        Me.UtentiDS.DataSetName = "UtentiDS"
        Me.UtentiDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(10, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Utente"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.lsvAll)
        Me.Panel3.Controls.Add(Me.lbl_Mitmail)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.lbl_MItt)
        Me.Panel3.Controls.Add(Me.txtDest)
        Me.Panel3.Controls.Add(Me.txtOg)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.lbl_msg)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Location = New System.Drawing.Point(295, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(648, 184)
        Me.Panel3.TabIndex = 16
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(15, 105)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(57, 16)
        Me.Label16.TabIndex = 67
        Me.Label16.Text = "Allegati"
        '
        'lsvAll
        '
        Me.lsvAll.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsvAll.Location = New System.Drawing.Point(105, 105)
        Me.lsvAll.Name = "lsvAll"
        Me.lsvAll.Size = New System.Drawing.Size(530, 73)
        Me.lsvAll.TabIndex = 66
        Me.lsvAll.UseCompatibleStateImageBehavior = False
        Me.lsvAll.View = System.Windows.Forms.View.List
        '
        'lbl_Mitmail
        '
        Me.lbl_Mitmail.BackColor = System.Drawing.Color.White
        Me.lbl_Mitmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Mitmail.Location = New System.Drawing.Point(105, 30)
        Me.lbl_Mitmail.Multiline = True
        Me.lbl_Mitmail.Name = "lbl_Mitmail"
        Me.lbl_Mitmail.ReadOnly = True
        Me.lbl_Mitmail.Size = New System.Drawing.Size(322, 20)
        Me.lbl_Mitmail.TabIndex = 65
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 16)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Email"
        '
        'lbl_MItt
        '
        Me.lbl_MItt.BackColor = System.Drawing.Color.White
        Me.lbl_MItt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_MItt.ForeColor = System.Drawing.Color.Black
        Me.lbl_MItt.Location = New System.Drawing.Point(105, 7)
        Me.lbl_MItt.Multiline = True
        Me.lbl_MItt.Name = "lbl_MItt"
        Me.lbl_MItt.ReadOnly = True
        Me.lbl_MItt.Size = New System.Drawing.Size(321, 20)
        Me.lbl_MItt.TabIndex = 6
        '
        'txtDest
        '
        Me.txtDest.BackColor = System.Drawing.Color.White
        Me.txtDest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDest.Location = New System.Drawing.Point(105, 53)
        Me.txtDest.Multiline = True
        Me.txtDest.Name = "txtDest"
        Me.txtDest.ReadOnly = True
        Me.txtDest.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDest.Size = New System.Drawing.Size(530, 23)
        Me.txtDest.TabIndex = 5
        '
        'txtOg
        '
        Me.txtOg.BackColor = System.Drawing.Color.White
        Me.txtOg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOg.Location = New System.Drawing.Point(105, 79)
        Me.txtOg.Multiline = True
        Me.txtOg.Name = "txtOg"
        Me.txtOg.ReadOnly = True
        Me.txtOg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOg.Size = New System.Drawing.Size(530, 20)
        Me.txtOg.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Oggetto"
        '
        'lbl_msg
        '
        Me.lbl_msg.BackColor = System.Drawing.Color.Transparent
        Me.lbl_msg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_msg.ForeColor = System.Drawing.Color.Red
        Me.lbl_msg.Location = New System.Drawing.Point(434, 5)
        Me.lbl_msg.Name = "lbl_msg"
        Me.lbl_msg.Size = New System.Drawing.Size(208, 38)
        Me.lbl_msg.TabIndex = 63
        Me.lbl_msg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(15, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Destinatari"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(15, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Mittente"
        '
        'EMAILBindingSource
        '
        Me.EMAILBindingSource.DataMember = "EMAIL"
        Me.EMAILBindingSource.DataSource = Me.EmailDS
        '
        'EmailDS
        '
        Me.EmailDS.DataSetName = "EmailDS"
        Me.EmailDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EMAILTableAdapter
        '
        Me.EMAILTableAdapter.ClearBeforeFill = True
        '
        'UTENTITableAdapter
        '
        Me.UTENTITableAdapter.ClearBeforeFill = True
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(0, 1)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.SB_utente, Me.StatusBarPanel1, Me.stb01, Me.StatusBarPanel2, Me.slblMess})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(940, 24)
        Me.stb00.SizingGrip = False
        Me.stb00.TabIndex = 61
        '
        'SB_utente
        '
        Me.SB_utente.Name = "SB_utente"
        Me.SB_utente.Text = "StatusBarPanel3"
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
        'slblMess
        '
        Me.slblMess.Name = "slblMess"
        Me.slblMess.Width = 400
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.stb00)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 607)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(940, 25)
        Me.Panel4.TabIndex = 62
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Panel5.Controls.Add(Me.mnu_mail)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 230)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(190, 377)
        Me.Panel5.TabIndex = 63
        '
        'mnu_mail
        '
        Me.mnu_mail.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.mnu_mail.ImageIndex = 3
        Me.mnu_mail.ImageList = Me.ImageList1
        Me.mnu_mail.Location = New System.Drawing.Point(3, 6)
        Me.mnu_mail.Name = "mnu_mail"
        TreeNode1.ImageIndex = 3
        TreeNode1.Name = "Nodo1"
        TreeNode1.SelectedImageKey = "Dossier.png"
        TreeNode1.Text = "Posta in arrivo"
        TreeNode2.ImageIndex = 3
        TreeNode2.Name = "Nodo2"
        TreeNode2.SelectedImageKey = "Dossier.png"
        TreeNode2.Text = "Posta inviata"
        TreeNode3.ImageIndex = 3
        TreeNode3.Name = "Nodo3"
        TreeNode3.SelectedImageKey = "Dossier.png"
        TreeNode3.Text = "Bozze"
        TreeNode4.ImageIndex = 1
        TreeNode4.Name = "Nodo4"
        TreeNode4.Text = "Cestino"
        TreeNode5.ImageIndex = 3
        TreeNode5.Name = "Nodo0"
        TreeNode5.Text = "Cassetto mail"
        Me.mnu_mail.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode5})
        Me.mnu_mail.SelectedImageKey = "box.png"
        Me.mnu_mail.ShowLines = False
        Me.mnu_mail.ShowPlusMinus = False
        Me.mnu_mail.Size = New System.Drawing.Size(184, 365)
        Me.mnu_mail.TabIndex = 36
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Recycle Bin Full.ico")
        Me.ImageList1.Images.SetKeyName(1, "38.png")
        Me.ImageList1.Images.SetKeyName(2, "Dossier.png")
        Me.ImageList1.Images.SetKeyName(3, "box.png")
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(190, 230)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.grd_mail)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.editBODY)
        Me.SplitContainer1.Size = New System.Drawing.Size(750, 377)
        Me.SplitContainer1.SplitterDistance = 140
        Me.SplitContainer1.TabIndex = 66
        '
        'grd_mail
        '
        Me.grd_mail.AllowUserToAddRows = False
        Me.grd_mail.AllowUserToDeleteRows = False
        Me.grd_mail.AutoGenerateColumns = False
        Me.grd_mail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_mail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MBID, Me.MBUTENTE, Me.MBACCOUNT, Me.MBDAA, Me.MBNOME, Me.MBDATA, Me.MBORA, Me.MBOGGETTO, Me.MBCC, Me.MBCCN, Me.MBALLEGATI, Me.MBPRIORITA, Me.MBBODY, Me.EMTIPO})
        Me.grd_mail.ContextMenuStrip = Me.MNU_griglia
        Me.grd_mail.DataSource = Me.MAILBOXBindingSource
        Me.grd_mail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_mail.Location = New System.Drawing.Point(0, 0)
        Me.grd_mail.Name = "grd_mail"
        Me.grd_mail.ReadOnly = True
        Me.grd_mail.Size = New System.Drawing.Size(750, 140)
        Me.grd_mail.TabIndex = 20
        '
        'MBID
        '
        Me.MBID.DataPropertyName = "MB_ID"
        Me.MBID.HeaderText = "MB_ID"
        Me.MBID.Name = "MBID"
        Me.MBID.ReadOnly = True
        Me.MBID.Visible = False
        '
        'MBUTENTE
        '
        Me.MBUTENTE.DataPropertyName = "MB_UTENTE"
        Me.MBUTENTE.HeaderText = "MB_UTENTE"
        Me.MBUTENTE.Name = "MBUTENTE"
        Me.MBUTENTE.ReadOnly = True
        Me.MBUTENTE.Visible = False
        '
        'MBACCOUNT
        '
        Me.MBACCOUNT.DataPropertyName = "MB_ACCOUNT"
        Me.MBACCOUNT.HeaderText = "MB_ACCOUNT"
        Me.MBACCOUNT.Name = "MBACCOUNT"
        Me.MBACCOUNT.ReadOnly = True
        Me.MBACCOUNT.Visible = False
        '
        'MBDAA
        '
        Me.MBDAA.DataPropertyName = "MB_DAA"
        Me.MBDAA.HeaderText = "Da "
        Me.MBDAA.Name = "MBDAA"
        Me.MBDAA.ReadOnly = True
        '
        'MBNOME
        '
        Me.MBNOME.DataPropertyName = "MB_NOME"
        Me.MBNOME.HeaderText = "Nome"
        Me.MBNOME.Name = "MBNOME"
        Me.MBNOME.ReadOnly = True
        '
        'MBDATA
        '
        Me.MBDATA.DataPropertyName = "MB_DATA"
        Me.MBDATA.HeaderText = "Data"
        Me.MBDATA.Name = "MBDATA"
        Me.MBDATA.ReadOnly = True
        '
        'MBORA
        '
        Me.MBORA.DataPropertyName = "MB_ORA"
        Me.MBORA.HeaderText = "Ora"
        Me.MBORA.Name = "MBORA"
        Me.MBORA.ReadOnly = True
        '
        'MBOGGETTO
        '
        Me.MBOGGETTO.DataPropertyName = "MB_OGGETTO"
        Me.MBOGGETTO.HeaderText = "Oggetto"
        Me.MBOGGETTO.Name = "MBOGGETTO"
        Me.MBOGGETTO.ReadOnly = True
        Me.MBOGGETTO.Width = 300
        '
        'MBCC
        '
        Me.MBCC.DataPropertyName = "MB_CC"
        Me.MBCC.HeaderText = "MB_CC"
        Me.MBCC.Name = "MBCC"
        Me.MBCC.ReadOnly = True
        Me.MBCC.Visible = False
        '
        'MBCCN
        '
        Me.MBCCN.DataPropertyName = "MB_CCN"
        Me.MBCCN.HeaderText = "MB_CCN"
        Me.MBCCN.Name = "MBCCN"
        Me.MBCCN.ReadOnly = True
        Me.MBCCN.Visible = False
        '
        'MBALLEGATI
        '
        Me.MBALLEGATI.DataPropertyName = "MB_ALLEGATI"
        Me.MBALLEGATI.HeaderText = "MB_ALLEGATI"
        Me.MBALLEGATI.Name = "MBALLEGATI"
        Me.MBALLEGATI.ReadOnly = True
        Me.MBALLEGATI.Visible = False
        '
        'MBPRIORITA
        '
        Me.MBPRIORITA.DataPropertyName = "MB_PRIORITA"
        Me.MBPRIORITA.HeaderText = "MB_PRIORITA"
        Me.MBPRIORITA.Name = "MBPRIORITA"
        Me.MBPRIORITA.ReadOnly = True
        Me.MBPRIORITA.Visible = False
        '
        'MBBODY
        '
        Me.MBBODY.DataPropertyName = "MB_BODY"
        Me.MBBODY.HeaderText = "MB_BODY"
        Me.MBBODY.Name = "MBBODY"
        Me.MBBODY.ReadOnly = True
        Me.MBBODY.Visible = False
        '
        'EMTIPO
        '
        Me.EMTIPO.DataPropertyName = "EM_TIPO"
        Me.EMTIPO.HeaderText = "EM_TIPO"
        Me.EMTIPO.Name = "EMTIPO"
        Me.EMTIPO.ReadOnly = True
        Me.EMTIPO.Visible = False
        '
        'MNU_griglia
        '
        Me.MNU_griglia.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_verpro})
        Me.MNU_griglia.Name = "MNU_griglia"
        Me.MNU_griglia.Size = New System.Drawing.Size(178, 26)
        '
        'mnu_verpro
        '
        Me.mnu_verpro.Name = "mnu_verpro"
        Me.mnu_verpro.Size = New System.Drawing.Size(177, 22)
        Me.mnu_verpro.Text = "Verifica Promozioni"
        '
        'MAILBOXBindingSource
        '
        Me.MAILBOXBindingSource.DataMember = "MAILBOX"
        Me.MAILBOXBindingSource.DataSource = Me.MailboxDS
        '
        'MailboxDS
        '
        Me.MailboxDS.DataSetName = "MailboxDS"
        Me.MailboxDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'editBODY
        '
        Me.editBODY.Dock = System.Windows.Forms.DockStyle.Fill
        Me.editBODY.Location = New System.Drawing.Point(0, 0)
        Me.editBODY.MinimumSize = New System.Drawing.Size(20, 20)
        Me.editBODY.Name = "editBODY"
        Me.editBODY.Size = New System.Drawing.Size(750, 233)
        Me.editBODY.TabIndex = 19
        '
        'MAILBOXTableAdapter
        '
        Me.MAILBOXTableAdapter.ClearBeforeFill = True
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
        'gs_mail_file
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(940, 632)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "gs_mail_file"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GS_Email"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.UTENTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UtentiDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.EMAILBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SB_utente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slblMess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.grd_mail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MNU_griglia.ResumeLayout(False)
        CType(Me.MAILBOXBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailboxDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_stampa As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_elimina As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents edit_UTENTE As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_cerca As System.Windows.Forms.ToolStripButton
    Friend WithEvents EmailDS As EmailDS
    Friend WithEvents EMAILBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EMAILTableAdapter As EmailDSTableAdapters.EMAILTableAdapter
    Friend WithEvents UTENTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UtentiDS As UtentiDS
    Friend WithEvents UTENTITableAdapter As UtentiDSTableAdapters.UTENTITableAdapter
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btn_nuovo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lbl_MItt As System.Windows.Forms.TextBox
    Friend WithEvents txtDest As System.Windows.Forms.TextBox
    Friend WithEvents txtOg As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents slblMess As System.Windows.Forms.StatusBarPanel
    Friend WithEvents SB_utente As System.Windows.Forms.StatusBarPanel
    Friend WithEvents emaillist As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btn_account As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents lbl_msg As System.Windows.Forms.Label
    Friend WithEvents txtimmagine As System.Windows.Forms.TextBox
    Friend WithEvents btnsalva2 As System.Windows.Forms.Button
    Friend WithEvents btn_ricevi As System.Windows.Forms.ToolStripButton
    Friend WithEvents editBODY As System.Windows.Forms.WebBrowser
    Friend WithEvents lbl_Mitmail As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents grd_mail As System.Windows.Forms.DataGridView
    Friend WithEvents MailboxDS As MailboxDS
    Friend WithEvents MAILBOXBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MAILBOXTableAdapter As MailboxDSTableAdapters.MAILBOXTableAdapter
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lsvAll As System.Windows.Forms.ListView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents MNU_griglia As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnu_verpro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_mail As System.Windows.Forms.TreeView
    Friend WithEvents MBID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MBUTENTE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MBACCOUNT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MBDAA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MBNOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MBDATA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MBORA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MBOGGETTO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MBCC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MBCCN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MBALLEGATI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MBPRIORITA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MBBODY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMTIPO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
End Class
