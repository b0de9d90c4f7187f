<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccount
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccount))
        Me.chksslS = New System.Windows.Forms.CheckBox()
        Me.txtPsmtp = New System.Windows.Forms.TextBox()
        Me.txtsmtp = New System.Windows.Forms.TextBox()
        Me.chkMemPass = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPass = New System.Windows.Forms.TextBox()
        Me.txtNomeVis = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.btnNavFirst = New System.Windows.Forms.Button()
        Me.btnLast = New System.Windows.Forms.Button()
        Me.btnNavNext = New System.Windows.Forms.Button()
        Me.btnNavPrev = New System.Windows.Forms.Button()
        Me.lblNavLocation = New System.Windows.Forms.TextBox()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.spazio01 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.spazio02 = New System.Windows.Forms.StatusBarPanel()
        Me.stb02 = New System.Windows.Forms.StatusBarPanel()
        Me.spazio03 = New System.Windows.Forms.StatusBarPanel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_nuovo = New System.Windows.Forms.ToolStripButton()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.btn_visualizza = New System.Windows.Forms.ToolStripButton()
        Me.btn_elimina = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.editUTMAIL = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.editUTENTE2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.editPASSWORD2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPOP3 = New System.Windows.Forms.TextBox()
        Me.txtPpop3 = New System.Windows.Forms.TextBox()
        Me.lbl_utente = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'chksslS
        '
        Me.chksslS.AutoSize = True
        Me.chksslS.BackColor = System.Drawing.Color.Transparent
        Me.chksslS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksslS.Location = New System.Drawing.Point(200, 228)
        Me.chksslS.Name = "chksslS"
        Me.chksslS.Size = New System.Drawing.Size(305, 20)
        Me.chksslS.TabIndex = 6
        Me.chksslS.Text = "Il server necessita di connessione protetta SSL"
        Me.chksslS.UseVisualStyleBackColor = False
        '
        'txtPsmtp
        '
        Me.txtPsmtp.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPsmtp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPsmtp.Location = New System.Drawing.Point(410, 198)
        Me.txtPsmtp.Name = "txtPsmtp"
        Me.txtPsmtp.Size = New System.Drawing.Size(64, 22)
        Me.txtPsmtp.TabIndex = 5
        Me.txtPsmtp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtsmtp
        '
        Me.txtsmtp.BackColor = System.Drawing.Color.Gainsboro
        Me.txtsmtp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsmtp.Location = New System.Drawing.Point(200, 198)
        Me.txtsmtp.MaxLength = 30
        Me.txtsmtp.Name = "txtsmtp"
        Me.txtsmtp.Size = New System.Drawing.Size(159, 22)
        Me.txtsmtp.TabIndex = 4
        '
        'chkMemPass
        '
        Me.chkMemPass.AutoSize = True
        Me.chkMemPass.BackColor = System.Drawing.Color.Transparent
        Me.chkMemPass.Checked = True
        Me.chkMemPass.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMemPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMemPass.Location = New System.Drawing.Point(330, 22)
        Me.chkMemPass.Name = "chkMemPass"
        Me.chkMemPass.Size = New System.Drawing.Size(154, 20)
        Me.chkMemPass.TabIndex = 19
        Me.chkMemPass.Text = "Memorizza password"
        Me.chkMemPass.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(360, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Porta"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 16)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Posta in uscita SMTP"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 140)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 16)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Nome visualizzato"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 16)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Password"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 16)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Indirizzo e-mail"
        '
        'txtPass
        '
        Me.txtPass.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPass.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPass.Location = New System.Drawing.Point(200, 108)
        Me.txtPass.MaxLength = 30
        Me.txtPass.Name = "txtPass"
        Me.txtPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtPass.Size = New System.Drawing.Size(212, 22)
        Me.txtPass.TabIndex = 2
        '
        'txtNomeVis
        '
        Me.txtNomeVis.BackColor = System.Drawing.Color.Gainsboro
        Me.txtNomeVis.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomeVis.Location = New System.Drawing.Point(200, 138)
        Me.txtNomeVis.MaxLength = 30
        Me.txtNomeVis.Name = "txtNomeVis"
        Me.txtNomeVis.Size = New System.Drawing.Size(212, 22)
        Me.txtNomeVis.TabIndex = 3
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.Gainsboro
        Me.txtEmail.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(200, 48)
        Me.txtEmail.MaxLength = 40
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(212, 22)
        Me.txtEmail.TabIndex = 1
        '
        'btnNavFirst
        '
        Me.btnNavFirst.Location = New System.Drawing.Point(5, 3)
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Size = New System.Drawing.Size(40, 33)
        Me.btnNavFirst.TabIndex = 24
        Me.btnNavFirst.Text = "|<<"
        Me.btnNavFirst.UseVisualStyleBackColor = True
        '
        'btnLast
        '
        Me.btnLast.Location = New System.Drawing.Point(194, 3)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(40, 33)
        Me.btnLast.TabIndex = 25
        Me.btnLast.Text = ">>|"
        Me.btnLast.UseVisualStyleBackColor = True
        '
        'btnNavNext
        '
        Me.btnNavNext.Location = New System.Drawing.Point(157, 3)
        Me.btnNavNext.Name = "btnNavNext"
        Me.btnNavNext.Size = New System.Drawing.Size(40, 33)
        Me.btnNavNext.TabIndex = 26
        Me.btnNavNext.Text = ">"
        Me.btnNavNext.UseVisualStyleBackColor = True
        '
        'btnNavPrev
        '
        Me.btnNavPrev.Location = New System.Drawing.Point(45, 3)
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.Size = New System.Drawing.Size(40, 33)
        Me.btnNavPrev.TabIndex = 27
        Me.btnNavPrev.Text = "<"
        Me.btnNavPrev.UseVisualStyleBackColor = True
        '
        'lblNavLocation
        '
        Me.lblNavLocation.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNavLocation.Location = New System.Drawing.Point(87, 7)
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.Size = New System.Drawing.Size(64, 25)
        Me.lblNavLocation.TabIndex = 28
        Me.lblNavLocation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(0, 442)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.spazio01, Me.stb01, Me.spazio02, Me.stb02, Me.spazio03})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(544, 30)
        Me.stb00.SizingGrip = False
        Me.stb00.TabIndex = 138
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
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_nuovo, Me.btn_salva, Me.btn_visualizza, Me.btn_elimina, Me.btn_help, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(544, 37)
        Me.ToolStrip1.TabIndex = 139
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
        'btn_visualizza
        '
        Me.btn_visualizza.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_visualizza.Image = CType(resources.GetObject("btn_visualizza.Image"), System.Drawing.Image)
        Me.btn_visualizza.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_visualizza.Name = "btn_visualizza"
        Me.btn_visualizza.Size = New System.Drawing.Size(34, 34)
        Me.btn_visualizza.Text = "Visualizza"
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
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(86, 34)
        Me.ToolStripLabel1.Text = "Account"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.editUTMAIL)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.editUTENTE2)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.editPASSWORD2)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtPOP3)
        Me.GroupBox1.Controls.Add(Me.txtPpop3)
        Me.GroupBox1.Controls.Add(Me.lbl_utente)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtEmail)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.chkMemPass)
        Me.GroupBox1.Controls.Add(Me.txtsmtp)
        Me.GroupBox1.Controls.Add(Me.txtPass)
        Me.GroupBox1.Controls.Add(Me.txtPsmtp)
        Me.GroupBox1.Controls.Add(Me.txtNomeVis)
        Me.GroupBox1.Controls.Add(Me.chksslS)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(523, 348)
        Me.GroupBox1.TabIndex = 140
        Me.GroupBox1.TabStop = False
        '
        'editUTMAIL
        '
        Me.editUTMAIL.BackColor = System.Drawing.Color.Gainsboro
        Me.editUTMAIL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editUTMAIL.Location = New System.Drawing.Point(200, 78)
        Me.editUTMAIL.MaxLength = 40
        Me.editUTMAIL.Name = "editUTMAIL"
        Me.editUTMAIL.Size = New System.Drawing.Size(212, 22)
        Me.editUTMAIL.TabIndex = 32
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 16)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Utente"
        '
        'editUTENTE2
        '
        Me.editUTENTE2.BackColor = System.Drawing.Color.Gainsboro
        Me.editUTENTE2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editUTENTE2.Location = New System.Drawing.Point(200, 258)
        Me.editUTENTE2.MaxLength = 40
        Me.editUTENTE2.Name = "editUTENTE2"
        Me.editUTENTE2.Size = New System.Drawing.Size(250, 22)
        Me.editUTENTE2.TabIndex = 31
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 260)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 16)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Utente"
        '
        'editPASSWORD2
        '
        Me.editPASSWORD2.BackColor = System.Drawing.Color.Gainsboro
        Me.editPASSWORD2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPASSWORD2.Location = New System.Drawing.Point(200, 288)
        Me.editPASSWORD2.MaxLength = 40
        Me.editPASSWORD2.Name = "editPASSWORD2"
        Me.editPASSWORD2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.editPASSWORD2.Size = New System.Drawing.Size(250, 22)
        Me.editPASSWORD2.TabIndex = 27
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(10, 290)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 16)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Password"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(205, 320)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(154, 20)
        Me.CheckBox1.TabIndex = 29
        Me.CheckBox1.Text = "Memorizza password"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 16)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Posta in entrata POP3"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(360, 170)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 16)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Porta"
        '
        'txtPOP3
        '
        Me.txtPOP3.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPOP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPOP3.Location = New System.Drawing.Point(200, 168)
        Me.txtPOP3.MaxLength = 30
        Me.txtPOP3.Name = "txtPOP3"
        Me.txtPOP3.Size = New System.Drawing.Size(159, 22)
        Me.txtPOP3.TabIndex = 23
        '
        'txtPpop3
        '
        Me.txtPpop3.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPpop3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPpop3.Location = New System.Drawing.Point(410, 168)
        Me.txtPpop3.Name = "txtPpop3"
        Me.txtPpop3.Size = New System.Drawing.Size(64, 22)
        Me.txtPpop3.TabIndex = 24
        Me.txtPpop3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_utente
        '
        Me.lbl_utente.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl_utente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_utente.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_utente.Location = New System.Drawing.Point(200, 20)
        Me.lbl_utente.Name = "lbl_utente"
        Me.lbl_utente.Size = New System.Drawing.Size(100, 22)
        Me.lbl_utente.TabIndex = 22
        Me.lbl_utente.Text = "Utente"
        Me.lbl_utente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 16)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Utente"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.btnNavFirst)
        Me.Panel1.Controls.Add(Me.btnLast)
        Me.Panel1.Controls.Add(Me.btnNavNext)
        Me.Panel1.Controls.Add(Me.btnNavPrev)
        Me.Panel1.Controls.Add(Me.lblNavLocation)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 401)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(544, 41)
        Me.Panel1.TabIndex = 141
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
        'frmAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(544, 472)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.stb00)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmAccount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Account di posta elettronica"
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chksslS As System.Windows.Forms.CheckBox
    Friend WithEvents txtPsmtp As System.Windows.Forms.TextBox
    Friend WithEvents txtsmtp As System.Windows.Forms.TextBox
    Friend WithEvents chkMemPass As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPass As System.Windows.Forms.TextBox
    Friend WithEvents txtNomeVis As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents btnNavFirst As System.Windows.Forms.Button
    Friend WithEvents btnLast As System.Windows.Forms.Button
    Friend WithEvents btnNavNext As System.Windows.Forms.Button
    Friend WithEvents btnNavPrev As System.Windows.Forms.Button
    Friend WithEvents lblNavLocation As System.Windows.Forms.TextBox
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents spazio01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents spazio02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents spazio03 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_nuovo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_elimina As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_visualizza As System.Windows.Forms.ToolStripButton
    Friend WithEvents lbl_utente As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPOP3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPpop3 As System.Windows.Forms.TextBox
    Friend WithEvents editUTENTE2 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents editPASSWORD2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents editUTMAIL As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
End Class
