<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class promozioni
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(promozioni))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btn_nuovo = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.btn_salva = New System.Windows.Forms.ToolStripButton
        Me.btn_ricerca = New System.Windows.Forms.ToolStripButton
        Me.btn_elimina = New System.Windows.Forms.ToolStripButton
        Me.btn_stampa = New System.Windows.Forms.ToolStripButton
        Me.btn_email = New System.Windows.Forms.ToolStripButton
        Me.btn_Excel = New System.Windows.Forms.ToolStripButton
        Me.editPROMO = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.fl_proposta = New System.Windows.Forms.RadioButton
        Me.fl_promail = New System.Windows.Forms.RadioButton
        Me.fl_protel = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.fl_facebook = New System.Windows.Forms.RadioButton
        Me.fl_twitter = New System.Windows.Forms.RadioButton
        Me.editNUMCLI = New System.Windows.Forms.Label
        Me.editCODPRO = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.editTIPO = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.editSODDISF = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.editSERINUSO = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.editSERPRO = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.btn_ann = New System.Windows.Forms.Button
        Me.btn_search = New System.Windows.Forms.Button
        Me.editFASCIA = New System.Windows.Forms.TextBox
        Me.editSETTORE = New System.Windows.Forms.TextBox
        Me.editPR = New System.Windows.Forms.TextBox
        Me.editCITCLI = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.stb00 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.stb01 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.stb02 = New System.Windows.Forms.StatusBarPanel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.grd_clienti = New System.Windows.Forms.DataGridView
        Me.RAGCLI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PR_CLI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TELUFF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CELLUFF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CITCLI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.INDCLI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EMAIL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TIPO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PR_RISPOSTA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PR_NOTE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PR_NOME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PROMOINVIATEBindingSource = New System.Windows.Forms.BindingSource
        Me.PROMOINVIATE_DS = New mnu_agenda.PROMOINVIATE_DS
        Me.PROMOINVIATETableAdapter = New mnu_agenda.PROMOINVIATE_DSTableAdapters.PROMOINVIATETableAdapter
        Me.salva = New System.Windows.Forms.SaveFileDialog
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btn_help = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.grd_clienti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PROMOINVIATEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PROMOINVIATE_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_nuovo, Me.btn_help, Me.ToolStripLabel1, Me.btn_salva, Me.btn_ricerca, Me.btn_elimina, Me.btn_stampa, Me.btn_email, Me.btn_Excel})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(806, 37)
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
        Me.btn_nuovo.Text = "Nuova promozione"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(116, 34)
        Me.ToolStripLabel1.Text = "Promozioni"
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
        'btn_ricerca
        '
        Me.btn_ricerca.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_ricerca.Image = CType(resources.GetObject("btn_ricerca.Image"), System.Drawing.Image)
        Me.btn_ricerca.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_ricerca.Name = "btn_ricerca"
        Me.btn_ricerca.Size = New System.Drawing.Size(34, 34)
        Me.btn_ricerca.Text = "Ricerca"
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
        'btn_email
        '
        Me.btn_email.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_email.Image = CType(resources.GetObject("btn_email.Image"), System.Drawing.Image)
        Me.btn_email.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_email.Name = "btn_email"
        Me.btn_email.Size = New System.Drawing.Size(34, 34)
        Me.btn_email.Text = "Email"
        '
        'btn_Excel
        '
        Me.btn_Excel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_Excel.Image = CType(resources.GetObject("btn_Excel.Image"), System.Drawing.Image)
        Me.btn_Excel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Excel.Name = "btn_Excel"
        Me.btn_Excel.Size = New System.Drawing.Size(34, 34)
        Me.btn_Excel.Text = "ToolStripButton1"
        '
        'editPROMO
        '
        Me.editPROMO.BackColor = System.Drawing.Color.Gainsboro
        Me.editPROMO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPROMO.Location = New System.Drawing.Point(100, 8)
        Me.editPROMO.Name = "editPROMO"
        Me.editPROMO.Size = New System.Drawing.Size(191, 22)
        Me.editPROMO.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Promozione"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(12, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 20)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Ricerca"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fl_proposta
        '
        Me.fl_proposta.AutoSize = True
        Me.fl_proposta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_proposta.ForeColor = System.Drawing.Color.Navy
        Me.fl_proposta.Location = New System.Drawing.Point(539, 10)
        Me.fl_proposta.Name = "fl_proposta"
        Me.fl_proposta.Size = New System.Drawing.Size(117, 20)
        Me.fl_proposta.TabIndex = 9
        Me.fl_proposta.TabStop = True
        Me.fl_proposta.Text = "Posta ordinaria"
        Me.fl_proposta.UseVisualStyleBackColor = True
        '
        'fl_promail
        '
        Me.fl_promail.AutoSize = True
        Me.fl_promail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_promail.ForeColor = System.Drawing.Color.Navy
        Me.fl_promail.Location = New System.Drawing.Point(453, 10)
        Me.fl_promail.Name = "fl_promail"
        Me.fl_promail.Size = New System.Drawing.Size(69, 20)
        Me.fl_promail.TabIndex = 8
        Me.fl_promail.TabStop = True
        Me.fl_promail.Text = "Mailing"
        Me.fl_promail.UseVisualStyleBackColor = True
        '
        'fl_protel
        '
        Me.fl_protel.AutoSize = True
        Me.fl_protel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_protel.ForeColor = System.Drawing.Color.Navy
        Me.fl_protel.Location = New System.Drawing.Point(352, 10)
        Me.fl_protel.Name = "fl_protel"
        Me.fl_protel.Size = New System.Drawing.Size(90, 20)
        Me.fl_protel.TabIndex = 7
        Me.fl_protel.TabStop = True
        Me.fl_protel.Text = "Telefonica"
        Me.fl_protel.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(250, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 16)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Città"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(500, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Prov."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(10, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 16)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Settore"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(250, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 16)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Fascia"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.fl_facebook)
        Me.Panel1.Controls.Add(Me.fl_twitter)
        Me.Panel1.Controls.Add(Me.editNUMCLI)
        Me.Panel1.Controls.Add(Me.editCODPRO)
        Me.Panel1.Controls.Add(Me.editPROMO)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.fl_protel)
        Me.Panel1.Controls.Add(Me.fl_promail)
        Me.Panel1.Controls.Add(Me.fl_proposta)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(806, 70)
        Me.Panel1.TabIndex = 15
        '
        'fl_facebook
        '
        Me.fl_facebook.AutoSize = True
        Me.fl_facebook.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_facebook.ForeColor = System.Drawing.Color.Navy
        Me.fl_facebook.Location = New System.Drawing.Point(352, 36)
        Me.fl_facebook.Name = "fl_facebook"
        Me.fl_facebook.Size = New System.Drawing.Size(88, 20)
        Me.fl_facebook.TabIndex = 22
        Me.fl_facebook.TabStop = True
        Me.fl_facebook.Text = "Facebook"
        Me.fl_facebook.UseVisualStyleBackColor = True
        '
        'fl_twitter
        '
        Me.fl_twitter.AutoSize = True
        Me.fl_twitter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_twitter.ForeColor = System.Drawing.Color.Navy
        Me.fl_twitter.Location = New System.Drawing.Point(453, 36)
        Me.fl_twitter.Name = "fl_twitter"
        Me.fl_twitter.Size = New System.Drawing.Size(65, 20)
        Me.fl_twitter.TabIndex = 23
        Me.fl_twitter.TabStop = True
        Me.fl_twitter.Text = "Twitter"
        Me.fl_twitter.UseVisualStyleBackColor = True
        '
        'editNUMCLI
        '
        Me.editNUMCLI.BackColor = System.Drawing.Color.Gainsboro
        Me.editNUMCLI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.editNUMCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNUMCLI.Location = New System.Drawing.Point(740, 8)
        Me.editNUMCLI.Name = "editNUMCLI"
        Me.editNUMCLI.Size = New System.Drawing.Size(50, 23)
        Me.editNUMCLI.TabIndex = 21
        Me.editNUMCLI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'editCODPRO
        '
        Me.editCODPRO.BackColor = System.Drawing.Color.Gainsboro
        Me.editCODPRO.Enabled = False
        Me.editCODPRO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCODPRO.Location = New System.Drawing.Point(297, 8)
        Me.editCODPRO.Name = "editCODPRO"
        Me.editCODPRO.Size = New System.Drawing.Size(48, 22)
        Me.editCODPRO.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(662, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "N.ro Clienti"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.editTIPO)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.editSODDISF)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.editSERINUSO)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.editSERPRO)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.btn_ann)
        Me.Panel2.Controls.Add(Me.btn_search)
        Me.Panel2.Controls.Add(Me.editFASCIA)
        Me.Panel2.Controls.Add(Me.editSETTORE)
        Me.Panel2.Controls.Add(Me.editPR)
        Me.Panel2.Controls.Add(Me.editCITCLI)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 107)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(806, 97)
        Me.Panel2.TabIndex = 16
        '
        'editTIPO
        '
        Me.editTIPO.BackColor = System.Drawing.Color.Gainsboro
        Me.editTIPO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTIPO.Location = New System.Drawing.Point(70, 5)
        Me.editTIPO.Name = "editTIPO"
        Me.editTIPO.Size = New System.Drawing.Size(158, 22)
        Me.editTIPO.TabIndex = 32
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(10, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 16)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "Tipo"
        '
        'editSODDISF
        '
        Me.editSODDISF.BackColor = System.Drawing.Color.Gainsboro
        Me.editSODDISF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSODDISF.Location = New System.Drawing.Point(650, 67)
        Me.editSODDISF.Name = "editSODDISF"
        Me.editSODDISF.Size = New System.Drawing.Size(150, 22)
        Me.editSODDISF.TabIndex = 30
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(550, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 16)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Soddisfazione"
        '
        'editSERINUSO
        '
        Me.editSERINUSO.BackColor = System.Drawing.Color.Gainsboro
        Me.editSERINUSO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSERINUSO.Location = New System.Drawing.Point(110, 65)
        Me.editSERINUSO.Name = "editSERINUSO"
        Me.editSERINUSO.Size = New System.Drawing.Size(150, 22)
        Me.editSERINUSO.TabIndex = 28
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(10, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 16)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Servizi in uso"
        '
        'editSERPRO
        '
        Me.editSERPRO.BackColor = System.Drawing.Color.Gainsboro
        Me.editSERPRO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSERPRO.Location = New System.Drawing.Point(390, 67)
        Me.editSERPRO.Name = "editSERPRO"
        Me.editSERPRO.Size = New System.Drawing.Size(150, 22)
        Me.editSERPRO.TabIndex = 26
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(275, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 16)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Servizi proposti"
        '
        'btn_ann
        '
        Me.btn_ann.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ann.Location = New System.Drawing.Point(723, 12)
        Me.btn_ann.Name = "btn_ann"
        Me.btn_ann.Size = New System.Drawing.Size(75, 23)
        Me.btn_ann.TabIndex = 24
        Me.btn_ann.Text = "Annulla"
        Me.btn_ann.UseVisualStyleBackColor = True
        '
        'btn_search
        '
        Me.btn_search.BackColor = System.Drawing.Color.Transparent
        Me.btn_search.BackgroundImage = CType(resources.GetObject("btn_search.BackgroundImage"), System.Drawing.Image)
        Me.btn_search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_search.Location = New System.Drawing.Point(682, 0)
        Me.btn_search.Name = "btn_search"
        Me.btn_search.Size = New System.Drawing.Size(35, 35)
        Me.btn_search.TabIndex = 19
        Me.btn_search.UseVisualStyleBackColor = False
        '
        'editFASCIA
        '
        Me.editFASCIA.BackColor = System.Drawing.Color.Gainsboro
        Me.editFASCIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editFASCIA.Location = New System.Drawing.Point(300, 35)
        Me.editFASCIA.Name = "editFASCIA"
        Me.editFASCIA.Size = New System.Drawing.Size(180, 22)
        Me.editFASCIA.TabIndex = 18
        '
        'editSETTORE
        '
        Me.editSETTORE.BackColor = System.Drawing.Color.Gainsboro
        Me.editSETTORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSETTORE.Location = New System.Drawing.Point(70, 35)
        Me.editSETTORE.Name = "editSETTORE"
        Me.editSETTORE.Size = New System.Drawing.Size(150, 22)
        Me.editSETTORE.TabIndex = 17
        '
        'editPR
        '
        Me.editPR.BackColor = System.Drawing.Color.Gainsboro
        Me.editPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPR.Location = New System.Drawing.Point(550, 5)
        Me.editPR.Name = "editPR"
        Me.editPR.Size = New System.Drawing.Size(50, 22)
        Me.editPR.TabIndex = 16
        '
        'editCITCLI
        '
        Me.editCITCLI.BackColor = System.Drawing.Color.Gainsboro
        Me.editCITCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCITCLI.Location = New System.Drawing.Point(300, 5)
        Me.editCITCLI.Name = "editCITCLI"
        Me.editCITCLI.Size = New System.Drawing.Size(180, 22)
        Me.editCITCLI.TabIndex = 15
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Orange
        Me.Panel3.Controls.Add(Me.stb00)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 537)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(806, 25)
        Me.Panel3.TabIndex = 17
        '
        'stb00
        '
        Me.stb00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stb00.Location = New System.Drawing.Point(0, 0)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.stb01, Me.StatusBarPanel2, Me.stb02})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(806, 25)
        Me.stb00.SizingGrip = False
        Me.stb00.TabIndex = 62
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
        Me.stb01.Width = 200
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.StatusBarPanel2.MinWidth = 1
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 5
        '
        'stb02
        '
        Me.stb02.Name = "stb02"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.grd_clienti)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 204)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(806, 333)
        Me.Panel4.TabIndex = 18
        '
        'grd_clienti
        '
        Me.grd_clienti.AutoGenerateColumns = False
        Me.grd_clienti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_clienti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RAGCLI, Me.PR_CLI, Me.TELUFF, Me.CELLUFF, Me.CITCLI, Me.INDCLI, Me.PR, Me.EMAIL, Me.TIPO, Me.PR_RISPOSTA, Me.PR_NOTE, Me.Id, Me.PR_NOME})
        Me.grd_clienti.DataSource = Me.PROMOINVIATEBindingSource
        Me.grd_clienti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_clienti.Location = New System.Drawing.Point(0, 0)
        Me.grd_clienti.Name = "grd_clienti"
        Me.grd_clienti.RowTemplate.Height = 40
        Me.grd_clienti.Size = New System.Drawing.Size(806, 333)
        Me.grd_clienti.TabIndex = 0
        '
        'RAGCLI
        '
        Me.RAGCLI.HeaderText = "Ragione Sociale"
        Me.RAGCLI.Name = "RAGCLI"
        Me.RAGCLI.ReadOnly = True
        Me.RAGCLI.Width = 200
        '
        'PR_CLI
        '
        Me.PR_CLI.DataPropertyName = "PR_CLI"
        Me.PR_CLI.HeaderText = "Cod. Cli."
        Me.PR_CLI.Name = "PR_CLI"
        Me.PR_CLI.ReadOnly = True
        '
        'TELUFF
        '
        Me.TELUFF.HeaderText = "Tel. Ufficio"
        Me.TELUFF.Name = "TELUFF"
        Me.TELUFF.ReadOnly = True
        '
        'CELLUFF
        '
        Me.CELLUFF.HeaderText = "Cell. Ufficio"
        Me.CELLUFF.Name = "CELLUFF"
        Me.CELLUFF.ReadOnly = True
        '
        'CITCLI
        '
        Me.CITCLI.HeaderText = "Città"
        Me.CITCLI.Name = "CITCLI"
        Me.CITCLI.ReadOnly = True
        '
        'INDCLI
        '
        Me.INDCLI.HeaderText = "Indirizzo"
        Me.INDCLI.Name = "INDCLI"
        Me.INDCLI.ReadOnly = True
        Me.INDCLI.Width = 150
        '
        'PR
        '
        Me.PR.HeaderText = "Prov."
        Me.PR.Name = "PR"
        Me.PR.ReadOnly = True
        Me.PR.Width = 60
        '
        'EMAIL
        '
        Me.EMAIL.HeaderText = "email"
        Me.EMAIL.Name = "EMAIL"
        Me.EMAIL.ReadOnly = True
        '
        'TIPO
        '
        Me.TIPO.HeaderText = "Tipo"
        Me.TIPO.Name = "TIPO"
        Me.TIPO.ReadOnly = True
        '
        'PR_RISPOSTA
        '
        Me.PR_RISPOSTA.DataPropertyName = "PR_RISPOSTA"
        Me.PR_RISPOSTA.HeaderText = "Risposta"
        Me.PR_RISPOSTA.MaxInputLength = 30
        Me.PR_RISPOSTA.Name = "PR_RISPOSTA"
        '
        'PR_NOTE
        '
        Me.PR_NOTE.DataPropertyName = "PR_NOTE"
        Me.PR_NOTE.HeaderText = "Note"
        Me.PR_NOTE.MaxInputLength = 250
        Me.PR_NOTE.Name = "PR_NOTE"
        Me.PR_NOTE.Width = 200
        '
        'Id
        '
        Me.Id.DataPropertyName = "id"
        Me.Id.HeaderText = "id"
        Me.Id.Name = "ID"
        Me.Id.ReadOnly = True
        Me.Id.Visible = False
        '
        'PR_NOME
        '
        Me.PR_NOME.DataPropertyName = "PR_NOME"
        Me.PR_NOME.HeaderText = "Promozione"
        Me.PR_NOME.Name = "PR_NOME"
        '
        'PROMOINVIATEBindingSource
        '
        Me.PROMOINVIATEBindingSource.DataMember = "PROMOINVIATE"
        Me.PROMOINVIATEBindingSource.DataSource = Me.PROMOINVIATE_DS
        '
        'PROMOINVIATE_DS
        '
        Me.PROMOINVIATE_DS.DataSetName = "PROMOINVIATE_DS"
        Me.PROMOINVIATE_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PROMOINVIATETableAdapter
        '
        Me.PROMOINVIATETableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CODCLI"
        Me.DataGridViewTextBoxColumn1.HeaderText = "CODCLI"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "RAGCLI"
        Me.DataGridViewTextBoxColumn2.HeaderText = "RAGCLI"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "TELCASA"
        Me.DataGridViewTextBoxColumn3.HeaderText = "TELCASA"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CITCLI"
        Me.DataGridViewTextBoxColumn4.HeaderText = "CITCLI"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "TELUFF"
        Me.DataGridViewTextBoxColumn5.HeaderText = "TELUFF"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "CELL"
        Me.DataGridViewTextBoxColumn6.HeaderText = "CELL"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 150
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CELLUFF"
        Me.DataGridViewTextBoxColumn7.HeaderText = "CELLUFF"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 60
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "AGENTE"
        Me.DataGridViewTextBoxColumn8.HeaderText = "AGENTE"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "AG_COGNOME"
        Me.DataGridViewTextBoxColumn9.HeaderText = "AG_COGNOME"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 60
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "AG_NOME"
        Me.DataGridViewTextBoxColumn10.HeaderText = "AG_NOME"
        Me.DataGridViewTextBoxColumn10.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "AG_CODICE"
        Me.DataGridViewTextBoxColumn11.HeaderText = "AG_CODICE"
        Me.DataGridViewTextBoxColumn11.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 200
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "RAGCLI2"
        Me.DataGridViewTextBoxColumn12.HeaderText = "RAGCLI2"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "INDCLI"
        Me.DataGridViewTextBoxColumn13.HeaderText = "INDCLI"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "PR"
        Me.DataGridViewTextBoxColumn14.HeaderText = "PR"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "EMAIL"
        Me.DataGridViewTextBoxColumn15.HeaderText = "EMAIL"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "TIPO"
        Me.DataGridViewTextBoxColumn16.HeaderText = "TIPO"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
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
        'promozioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(806, 562)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "promozioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Promozioni"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.grd_clienti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PROMOINVIATEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PROMOINVIATE_DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_nuovo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_elimina As System.Windows.Forms.ToolStripButton
    Friend WithEvents editPROMO As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents fl_proposta As System.Windows.Forms.RadioButton
    Friend WithEvents fl_promail As System.Windows.Forms.RadioButton
    Friend WithEvents fl_protel As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents editFASCIA As System.Windows.Forms.TextBox
    Friend WithEvents editSETTORE As System.Windows.Forms.TextBox
    Friend WithEvents editPR As System.Windows.Forms.TextBox
    Friend WithEvents editCITCLI As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents grd_clienti As System.Windows.Forms.DataGridView
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents editCODPRO As System.Windows.Forms.TextBox
    Friend WithEvents btn_search As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PROMOINVIATE_DS As mnu_agenda.PROMOINVIATE_DS
    Friend WithEvents PROMOINVIATEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PROMOINVIATETableAdapter As mnu_agenda.PROMOINVIATE_DSTableAdapters.PROMOINVIATETableAdapter
    Friend WithEvents btn_ricerca As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_stampa As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_email As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_ann As System.Windows.Forms.Button
    Friend WithEvents editSERINUSO As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents editSERPRO As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents editSODDISF As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents editTIPO As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents editNUMCLI As System.Windows.Forms.Label
    Friend WithEvents btn_Excel As System.Windows.Forms.ToolStripButton
    Friend WithEvents salva As System.Windows.Forms.SaveFileDialog
    Friend WithEvents fl_facebook As System.Windows.Forms.RadioButton
    Friend WithEvents fl_twitter As System.Windows.Forms.RadioButton
    Friend WithEvents RAGCLI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_CLI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TELUFF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CELLUFF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CITCLI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INDCLI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMAIL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIPO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_RISPOSTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_NOTE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_NOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stb02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
End Class
