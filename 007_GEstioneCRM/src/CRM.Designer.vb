<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CRM
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            Static fTerminateCalled As Boolean
            If Not fTerminateCalled Then
                MDIForm_Terminate_Renamed()
                fTerminateCalled = True
            End If
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents barramenu2 As System.Windows.Forms.SplitContainer
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents stat As System.Windows.Forms.ToolStripButton
    Friend WithEvents marmo As System.Windows.Forms.ToolStripButton
    Friend WithEvents rif As System.Windows.Forms.ToolStripButton
    Friend WithEvents tabe As System.Windows.Forms.ToolStripButton
    Friend WithEvents ord As System.Windows.Forms.ToolStripButton
    Friend WithEvents vend As System.Windows.Forms.ToolStripButton
    Friend WithEvents mag As System.Windows.Forms.ToolStripButton
    Friend WithEvents conta As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents barramenu As System.Windows.Forms.SplitContainer
    Friend WithEvents azi As System.Windows.Forms.ToolStripButton
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents spazio01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents stb02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents init_gea As New System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CRM))
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.barramenu2 = New System.Windows.Forms.SplitContainer
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.btn9 = New System.Windows.Forms.Button
        Me.btn8 = New System.Windows.Forms.Button
        Me.btn7 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn1 = New System.Windows.Forms.Button
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.azi = New System.Windows.Forms.ToolStripButton
        Me.stat = New System.Windows.Forms.ToolStripButton
        Me.marmo = New System.Windows.Forms.ToolStripButton
        Me.rif = New System.Windows.Forms.ToolStripButton
        Me.tabe = New System.Windows.Forms.ToolStripButton
        Me.ord = New System.Windows.Forms.ToolStripButton
        Me.vend = New System.Windows.Forms.ToolStripButton
        Me.mag = New System.Windows.Forms.ToolStripButton
        Me.conta = New System.Windows.Forms.ToolStripButton
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.barramenu = New System.Windows.Forms.SplitContainer
        Me.stb00 = New System.Windows.Forms.StatusBar
        Me.spazio01 = New System.Windows.Forms.StatusBarPanel
        Me.stb01 = New System.Windows.Forms.StatusBarPanel
        Me.stb02 = New System.Windows.Forms.StatusBarPanel
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.barramenu2.Panel1.SuspendLayout()
        Me.barramenu2.Panel2.SuspendLayout()
        Me.barramenu2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.barramenu.Panel1.SuspendLayout()
        Me.barramenu.Panel2.SuspendLayout()
        Me.barramenu.SuspendLayout()
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Public.png")
        Me.ImageList2.Images.SetKeyName(1, "Calendar 2.png")
        Me.ImageList2.Images.SetKeyName(2, "azienda.png")
        Me.ImageList2.Images.SetKeyName(3, "filedilog.png")
        Me.ImageList2.Images.SetKeyName(4, "aliquota.png")
        Me.ImageList2.Images.SetKeyName(5, "Richieste.png")
        Me.ImageList2.Images.SetKeyName(6, "contatti.png")
        Me.ImageList2.Images.SetKeyName(7, "info.png")
        Me.ImageList2.Images.SetKeyName(8, "email.png")
        Me.ImageList2.Images.SetKeyName(9, "rubrica.png")
        Me.ImageList2.Images.SetKeyName(10, "Utenti.png")
        Me.ImageList2.Images.SetKeyName(11, "backup.png")
        Me.ImageList2.Images.SetKeyName(12, "indagini.png")
        Me.ImageList2.Images.SetKeyName(13, "password.png")
        Me.ImageList2.Images.SetKeyName(14, "Stats.png")
        Me.ImageList2.Images.SetKeyName(15, "tipocli.png")
        Me.ImageList2.Images.SetKeyName(16, "Calendar.png")
        Me.ImageList2.Images.SetKeyName(17, "gruppi.png")
        Me.ImageList2.Images.SetKeyName(18, "servizi.png")
        Me.ImageList2.Images.SetKeyName(19, "Calendario.png")
        '
        'barramenu2
        '
        Me.barramenu2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.barramenu2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.barramenu2.Location = New System.Drawing.Point(0, 0)
        Me.barramenu2.Name = "barramenu2"
        Me.barramenu2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'barramenu2.Panel1
        '
        Me.barramenu2.Panel1.Controls.Add(Me.ListView1)
        '
        'barramenu2.Panel2
        '
        Me.barramenu2.Panel2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.barramenu2.Panel2.Controls.Add(Me.btn9)
        Me.barramenu2.Panel2.Controls.Add(Me.btn8)
        Me.barramenu2.Panel2.Controls.Add(Me.btn7)
        Me.barramenu2.Panel2.Controls.Add(Me.btn5)
        Me.barramenu2.Panel2.Controls.Add(Me.btn3)
        Me.barramenu2.Panel2.Controls.Add(Me.btn2)
        Me.barramenu2.Panel2.Controls.Add(Me.btn1)
        Me.barramenu2.Panel2.Controls.Add(Me.ToolStrip1)
        Me.barramenu2.Size = New System.Drawing.Size(150, 529)
        Me.barramenu2.SplitterDistance = 131
        Me.barramenu2.TabIndex = 0
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.White
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.ForeColor = System.Drawing.Color.Navy
        Me.ListView1.LargeImageList = Me.ImageList2
        Me.ListView1.Location = New System.Drawing.Point(0, 0)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(146, 127)
        Me.ListView1.TabIndex = 44
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'btn9
        '
        Me.btn9.BackColor = System.Drawing.SystemColors.Control
        Me.btn9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn9.Enabled = False
        Me.btn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btn9.Image = CType(resources.GetObject("btn9.Image"), System.Drawing.Image)
        Me.btn9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9.Location = New System.Drawing.Point(0, 120)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(146, 35)
        Me.btn9.TabIndex = 29
        Me.btn9.Text = "Contabilità"
        Me.btn9.UseVisualStyleBackColor = False
        Me.btn9.Visible = False
        '
        'btn8
        '
        Me.btn8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.ForeColor = System.Drawing.Color.DarkGreen
        Me.btn8.Image = CType(resources.GetObject("btn8.Image"), System.Drawing.Image)
        Me.btn8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8.Location = New System.Drawing.Point(0, 155)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(146, 35)
        Me.btn8.TabIndex = 28
        Me.btn8.Text = "Anagrafiche"
        Me.btn8.UseVisualStyleBackColor = True
        '
        'btn7
        '
        Me.btn7.BackColor = System.Drawing.SystemColors.Control
        Me.btn7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.ForeColor = System.Drawing.Color.DarkGreen
        Me.btn7.Image = CType(resources.GetObject("btn7.Image"), System.Drawing.Image)
        Me.btn7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn7.Location = New System.Drawing.Point(0, 190)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(146, 35)
        Me.btn7.TabIndex = 27
        Me.btn7.Text = "GS_mail"
        Me.btn7.UseVisualStyleBackColor = False
        '
        'btn5
        '
        Me.btn5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.ForeColor = System.Drawing.Color.DarkGreen
        Me.btn5.Image = CType(resources.GetObject("btn5.Image"), System.Drawing.Image)
        Me.btn5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn5.Location = New System.Drawing.Point(0, 225)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(146, 35)
        Me.btn5.TabIndex = 25
        Me.btn5.Text = "Tabelle"
        Me.btn5.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.ForeColor = System.Drawing.Color.DarkGreen
        Me.btn3.Image = CType(resources.GetObject("btn3.Image"), System.Drawing.Image)
        Me.btn3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn3.Location = New System.Drawing.Point(0, 260)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(146, 35)
        Me.btn3.TabIndex = 9
        Me.btn3.Text = "Utility"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.ForeColor = System.Drawing.Color.DarkGreen
        Me.btn2.Image = CType(resources.GetObject("btn2.Image"), System.Drawing.Image)
        Me.btn2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn2.Location = New System.Drawing.Point(0, 295)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(146, 35)
        Me.btn2.TabIndex = 8
        Me.btn2.Text = "CRM"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.ForeColor = System.Drawing.Color.DarkGreen
        Me.btn1.Image = CType(resources.GetObject("btn1.Image"), System.Drawing.Image)
        Me.btn1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn1.Location = New System.Drawing.Point(0, 330)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(146, 35)
        Me.btn1.TabIndex = 7
        Me.btn1.Text = "Azienda"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 365)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(146, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.azi, Me.stat, Me.marmo, Me.rif, Me.tabe, Me.ord, Me.vend, Me.mag, Me.conta, Me.FileToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'azi
        '
        Me.azi.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.azi.Image = CType(resources.GetObject("azi.Image"), System.Drawing.Image)
        Me.azi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.azi.Name = "azi"
        Me.azi.Size = New System.Drawing.Size(23, 22)
        Me.azi.Text = "Azienda"
        Me.azi.ToolTipText = "Azienda"
        '
        'stat
        '
        Me.stat.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.stat.Image = CType(resources.GetObject("stat.Image"), System.Drawing.Image)
        Me.stat.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stat.Name = "stat"
        Me.stat.Size = New System.Drawing.Size(23, 22)
        Me.stat.Text = "Statistica"
        Me.stat.Visible = False
        '
        'marmo
        '
        Me.marmo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.marmo.Image = CType(resources.GetObject("marmo.Image"), System.Drawing.Image)
        Me.marmo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.marmo.Name = "marmo"
        Me.marmo.Size = New System.Drawing.Size(23, 22)
        Me.marmo.Text = "Marmo"
        Me.marmo.Visible = False
        '
        'rif
        '
        Me.rif.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.rif.Image = CType(resources.GetObject("rif.Image"), System.Drawing.Image)
        Me.rif.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.rif.Name = "rif"
        Me.rif.Size = New System.Drawing.Size(23, 22)
        Me.rif.Text = "Rifiuti"
        Me.rif.Visible = False
        '
        'tabe
        '
        Me.tabe.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tabe.Image = CType(resources.GetObject("tabe.Image"), System.Drawing.Image)
        Me.tabe.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tabe.Name = "tabe"
        Me.tabe.Size = New System.Drawing.Size(23, 22)
        Me.tabe.Text = "Tabelle"
        Me.tabe.Visible = False
        '
        'ord
        '
        Me.ord.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ord.Image = CType(resources.GetObject("ord.Image"), System.Drawing.Image)
        Me.ord.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ord.Name = "ord"
        Me.ord.Size = New System.Drawing.Size(23, 22)
        Me.ord.Text = "Ordini"
        Me.ord.Visible = False
        '
        'vend
        '
        Me.vend.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.vend.Image = My.Resources.Resources.vendite
        Me.vend.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vend.Name = "vend"
        Me.vend.Size = New System.Drawing.Size(23, 22)
        Me.vend.Text = "Vendite"
        '
        'mag
        '
        Me.mag.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mag.Image = CType(resources.GetObject("mag.Image"), System.Drawing.Image)
        Me.mag.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mag.Name = "mag"
        Me.mag.Size = New System.Drawing.Size(23, 22)
        Me.mag.Text = "Magazzino"
        '
        'conta
        '
        Me.conta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.conta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.conta.Name = "conta"
        Me.conta.Size = New System.Drawing.Size(23, 22)
        Me.conta.Text = "Contabilità"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.ErrorImage = CType(resources.GetObject("PictureBox2.ErrorImage"), System.Drawing.Image)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(22, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(110, 110)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SplitContainer1.Panel1Collapsed = True
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.barramenu2)
        Me.SplitContainer1.Size = New System.Drawing.Size(150, 529)
        Me.SplitContainer1.SplitterDistance = 93
        Me.SplitContainer1.TabIndex = 0
        '
        'barramenu
        '
        Me.barramenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.barramenu.IsSplitterFixed = True
        Me.barramenu.Location = New System.Drawing.Point(0, 0)
        Me.barramenu.Name = "barramenu"
        Me.barramenu.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'barramenu.Panel1
        '
        Me.barramenu.Panel1.Controls.Add(Me.PictureBox2)
        '
        'barramenu.Panel2
        '
        Me.barramenu.Panel2.Controls.Add(Me.SplitContainer1)
        Me.barramenu.Panel2MinSize = 40
        Me.barramenu.Size = New System.Drawing.Size(150, 649)
        Me.barramenu.SplitterDistance = 115
        Me.barramenu.SplitterWidth = 5
        Me.barramenu.TabIndex = 42
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(150, 622)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.spazio01, Me.stb01, Me.stb02})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(702, 27)
        Me.stb00.SizingGrip = False
        Me.stb00.TabIndex = 117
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
        Me.stb01.Width = 150
        '
        'stb02
        '
        Me.stb02.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.stb02.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.stb02.MinWidth = 100
        Me.stb02.Name = "stb02"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EsciToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.EsciToolStripMenuItem.Text = "Esci"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'CRM
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(852, 649)
        Me.Controls.Add(Me.stb00)
        Me.Controls.Add(Me.barramenu)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(76, 101)
        Me.Name = "CRM"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agenzia - Gestione Agenzia "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.barramenu2.Panel1.ResumeLayout(False)
        Me.barramenu2.Panel2.ResumeLayout(False)
        Me.barramenu2.Panel2.PerformLayout()
        Me.barramenu2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.barramenu.Panel1.ResumeLayout(False)
        Me.barramenu.Panel2.ResumeLayout(False)
        Me.barramenu.ResumeLayout(False)
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
