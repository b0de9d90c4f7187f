<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNMess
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNMess))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_Invia = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btn_Taglia = New System.Windows.Forms.ToolStripButton()
        Me.btn_Copia = New System.Windows.Forms.ToolStripButton()
        Me.btn_Incolla = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btn_Allega = New System.Windows.Forms.ToolStripButton()
        Me.btn_Prior = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AltaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NormaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BassaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pbarStatoI = New System.Windows.Forms.ToolStripProgressBar()
        Me.edit_CCN = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lsvAll = New System.Windows.Forms.ListView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboFont = New System.Windows.Forms.ComboBox()
        Me.cboDim = New System.Windows.Forms.ComboBox()
        Me.editBody = New System.Windows.Forms.RichTextBox()
        Me.MNU_body = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnu_insimg = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_cambiaimg = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_cancimg = New System.Windows.Forms.ToolStripMenuItem()
        Me.edit_Oggetto = New System.Windows.Forms.TextBox()
        Me.edit_A = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dlgApri = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.tbGrass1 = New System.Windows.Forms.ToolStripButton()
        Me.tbCors1 = New System.Windows.Forms.ToolStripButton()
        Me.tbSott1 = New System.Windows.Forms.ToolStripButton()
        Me.edit_Da = New System.Windows.Forms.Label()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.spazio01 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.spazio02 = New System.Windows.Forms.StatusBarPanel()
        Me.stb02 = New System.Windows.Forms.StatusBarPanel()
        Me.spazio03 = New System.Windows.Forms.StatusBarPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.apri_img = New System.Windows.Forms.OpenFileDialog()
        Me.save_img = New System.Windows.Forms.SaveFileDialog()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStrip1.SuspendLayout()
        Me.MNU_body.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Invia, Me.ToolStripSeparator1, Me.btn_Taglia, Me.btn_Copia, Me.btn_Incolla, Me.ToolStripSeparator2, Me.btn_Allega, Me.btn_Prior, Me.pbarStatoI, Me.btn_help, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(886, 37)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btn_Invia
        '
        Me.btn_Invia.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_Invia.Image = CType(resources.GetObject("btn_Invia.Image"), System.Drawing.Image)
        Me.btn_Invia.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Invia.Name = "btn_Invia"
        Me.btn_Invia.Size = New System.Drawing.Size(34, 34)
        Me.btn_Invia.Text = "Invia"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 37)
        '
        'btn_Taglia
        '
        Me.btn_Taglia.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_Taglia.Image = CType(resources.GetObject("btn_Taglia.Image"), System.Drawing.Image)
        Me.btn_Taglia.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Taglia.Name = "btn_Taglia"
        Me.btn_Taglia.Size = New System.Drawing.Size(34, 34)
        Me.btn_Taglia.Text = "Taglia"
        '
        'btn_Copia
        '
        Me.btn_Copia.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_Copia.Image = CType(resources.GetObject("btn_Copia.Image"), System.Drawing.Image)
        Me.btn_Copia.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Copia.Name = "btn_Copia"
        Me.btn_Copia.Size = New System.Drawing.Size(34, 34)
        Me.btn_Copia.Text = "Copia"
        '
        'btn_Incolla
        '
        Me.btn_Incolla.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_Incolla.Image = CType(resources.GetObject("btn_Incolla.Image"), System.Drawing.Image)
        Me.btn_Incolla.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Incolla.Name = "btn_Incolla"
        Me.btn_Incolla.Size = New System.Drawing.Size(34, 34)
        Me.btn_Incolla.Text = "Incolla"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 37)
        '
        'btn_Allega
        '
        Me.btn_Allega.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_Allega.Image = CType(resources.GetObject("btn_Allega.Image"), System.Drawing.Image)
        Me.btn_Allega.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Allega.Name = "btn_Allega"
        Me.btn_Allega.Size = New System.Drawing.Size(34, 34)
        Me.btn_Allega.Text = "Allega"
        '
        'btn_Prior
        '
        Me.btn_Prior.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_Prior.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AltaToolStripMenuItem, Me.NormaleToolStripMenuItem, Me.BassaToolStripMenuItem})
        Me.btn_Prior.Image = CType(resources.GetObject("btn_Prior.Image"), System.Drawing.Image)
        Me.btn_Prior.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Prior.Name = "btn_Prior"
        Me.btn_Prior.Size = New System.Drawing.Size(43, 34)
        Me.btn_Prior.Text = "Priorità"
        '
        'AltaToolStripMenuItem
        '
        Me.AltaToolStripMenuItem.CheckOnClick = True
        Me.AltaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AltaToolStripMenuItem.Name = "AltaToolStripMenuItem"
        Me.AltaToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.AltaToolStripMenuItem.Text = "Alta"
        '
        'NormaleToolStripMenuItem
        '
        Me.NormaleToolStripMenuItem.Checked = True
        Me.NormaleToolStripMenuItem.CheckOnClick = True
        Me.NormaleToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NormaleToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NormaleToolStripMenuItem.Name = "NormaleToolStripMenuItem"
        Me.NormaleToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.NormaleToolStripMenuItem.Text = "Normale"
        '
        'BassaToolStripMenuItem
        '
        Me.BassaToolStripMenuItem.CheckOnClick = True
        Me.BassaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BassaToolStripMenuItem.Name = "BassaToolStripMenuItem"
        Me.BassaToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.BassaToolStripMenuItem.Text = "Bassa"
        '
        'pbarStatoI
        '
        Me.pbarStatoI.AutoSize = False
        Me.pbarStatoI.Name = "pbarStatoI"
        Me.pbarStatoI.Size = New System.Drawing.Size(300, 25)
        Me.pbarStatoI.Visible = False
        '
        'edit_CCN
        '
        Me.edit_CCN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edit_CCN.Location = New System.Drawing.Point(90, 43)
        Me.edit_CCN.Multiline = True
        Me.edit_CCN.Name = "edit_CCN"
        Me.edit_CCN.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.edit_CCN.Size = New System.Drawing.Size(600, 44)
        Me.edit_CCN.TabIndex = 38
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 16)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "CCN"
        '
        'lsvAll
        '
        Me.lsvAll.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsvAll.Location = New System.Drawing.Point(90, 128)
        Me.lsvAll.Name = "lsvAll"
        Me.lsvAll.Size = New System.Drawing.Size(600, 78)
        Me.lsvAll.SmallImageList = Me.ImageList1
        Me.lsvAll.TabIndex = 35
        Me.lsvAll.UseCompatibleStateImageBehavior = False
        Me.lsvAll.View = System.Windows.Forms.View.List
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Nuovo.gif")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(20, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 16)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Allegati"
        '
        'cboFont
        '
        Me.cboFont.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboFont.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboFont.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFont.FormattingEnabled = True
        Me.cboFont.Location = New System.Drawing.Point(3, 3)
        Me.cboFont.Name = "cboFont"
        Me.cboFont.Size = New System.Drawing.Size(186, 24)
        Me.cboFont.TabIndex = 32
        Me.cboFont.Text = "Arial"
        '
        'cboDim
        '
        Me.cboDim.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboDim.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboDim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDim.FormattingEnabled = True
        Me.cboDim.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "20", "22", "24", "26", "28", "30", "32", "34", "36", "72"})
        Me.cboDim.Location = New System.Drawing.Point(190, 3)
        Me.cboDim.Name = "cboDim"
        Me.cboDim.Size = New System.Drawing.Size(56, 24)
        Me.cboDim.TabIndex = 33
        Me.cboDim.Text = "11"
        '
        'editBody
        '
        Me.editBody.ContextMenuStrip = Me.MNU_body
        Me.editBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.editBody.EnableAutoDragDrop = True
        Me.editBody.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editBody.Location = New System.Drawing.Point(0, 0)
        Me.editBody.Name = "editBody"
        Me.editBody.Size = New System.Drawing.Size(866, 212)
        Me.editBody.TabIndex = 31
        Me.editBody.Text = ""
        '
        'MNU_body
        '
        Me.MNU_body.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_insimg, Me.mnu_cambiaimg, Me.mnu_cancimg})
        Me.MNU_body.Name = "ContextMenuStrip1"
        Me.MNU_body.Size = New System.Drawing.Size(177, 70)
        '
        'mnu_insimg
        '
        Me.mnu_insimg.Name = "mnu_insimg"
        Me.mnu_insimg.Size = New System.Drawing.Size(176, 22)
        Me.mnu_insimg.Text = "Inserisci Immagine"
        '
        'mnu_cambiaimg
        '
        Me.mnu_cambiaimg.Name = "mnu_cambiaimg"
        Me.mnu_cambiaimg.Size = New System.Drawing.Size(176, 22)
        Me.mnu_cambiaimg.Text = "Cambia Immagine"
        Me.mnu_cambiaimg.Visible = False
        '
        'mnu_cancimg
        '
        Me.mnu_cancimg.Name = "mnu_cancimg"
        Me.mnu_cancimg.Size = New System.Drawing.Size(176, 22)
        Me.mnu_cancimg.Text = "Cancella Immagine"
        Me.mnu_cancimg.Visible = False
        '
        'edit_Oggetto
        '
        Me.edit_Oggetto.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edit_Oggetto.Location = New System.Drawing.Point(90, 98)
        Me.edit_Oggetto.Name = "edit_Oggetto"
        Me.edit_Oggetto.Size = New System.Drawing.Size(600, 22)
        Me.edit_Oggetto.TabIndex = 29
        '
        'edit_A
        '
        Me.edit_A.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edit_A.Location = New System.Drawing.Point(340, 14)
        Me.edit_A.Multiline = True
        Me.edit_A.Name = "edit_A"
        Me.edit_A.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.edit_A.Size = New System.Drawing.Size(489, 23)
        Me.edit_A.TabIndex = 28
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(310, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 16)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "A"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 16)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Oggetto"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Da"
        '
        'dlgApri
        '
        Me.dlgApri.InitialDirectory = "C:\"
        Me.dlgApri.Multiselect = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(247, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(480, 24)
        Me.Panel1.TabIndex = 40
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbGrass1, Me.tbCors1, Me.tbSott1})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(480, 24)
        Me.ToolStrip2.TabIndex = 40
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'tbGrass1
        '
        Me.tbGrass1.AccessibleRole = System.Windows.Forms.AccessibleRole.RadioButton
        Me.tbGrass1.CheckOnClick = True
        Me.tbGrass1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tbGrass1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGrass1.Image = CType(resources.GetObject("tbGrass1.Image"), System.Drawing.Image)
        Me.tbGrass1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbGrass1.Name = "tbGrass1"
        Me.tbGrass1.Size = New System.Drawing.Size(25, 21)
        Me.tbGrass1.Text = "G"
        Me.tbGrass1.ToolTipText = "Grassetto"
        '
        'tbCors1
        '
        Me.tbCors1.AccessibleRole = System.Windows.Forms.AccessibleRole.RadioButton
        Me.tbCors1.CheckOnClick = True
        Me.tbCors1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tbCors1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCors1.Image = CType(resources.GetObject("tbCors1.Image"), System.Drawing.Image)
        Me.tbCors1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbCors1.Name = "tbCors1"
        Me.tbCors1.Size = New System.Drawing.Size(25, 21)
        Me.tbCors1.Text = "C"
        Me.tbCors1.ToolTipText = "Corsivo"
        '
        'tbSott1
        '
        Me.tbSott1.AccessibleRole = System.Windows.Forms.AccessibleRole.RadioButton
        Me.tbSott1.CheckOnClick = True
        Me.tbSott1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tbSott1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSott1.Image = CType(resources.GetObject("tbSott1.Image"), System.Drawing.Image)
        Me.tbSott1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbSott1.Name = "tbSott1"
        Me.tbSott1.Size = New System.Drawing.Size(23, 21)
        Me.tbSott1.Text = "S"
        Me.tbSott1.ToolTipText = "Sottolineato"
        '
        'edit_Da
        '
        Me.edit_Da.BackColor = System.Drawing.Color.White
        Me.edit_Da.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.edit_Da.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edit_Da.Location = New System.Drawing.Point(90, 13)
        Me.edit_Da.Name = "edit_Da"
        Me.edit_Da.Size = New System.Drawing.Size(200, 22)
        Me.edit_Da.TabIndex = 42
        Me.edit_Da.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stb00
        '
        Me.stb00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stb00.Location = New System.Drawing.Point(0, 0)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.spazio01, Me.stb01, Me.spazio02, Me.stb02, Me.spazio03})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(886, 25)
        Me.stb00.SizingGrip = False
        Me.stb00.TabIndex = 137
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
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.stb00)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 497)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(886, 25)
        Me.Panel3.TabIndex = 138
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.edit_Da)
        Me.Panel4.Controls.Add(Me.lsvAll)
        Me.Panel4.Controls.Add(Me.edit_CCN)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.edit_A)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.edit_Oggetto)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 37)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(886, 218)
        Me.Panel4.TabIndex = 139
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(876, 255)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(10, 242)
        Me.Panel5.TabIndex = 140
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(0, 255)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(10, 242)
        Me.Panel6.TabIndex = 141
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.Panel1)
        Me.Panel7.Controls.Add(Me.cboDim)
        Me.Panel7.Controls.Add(Me.cboFont)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(10, 255)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(866, 30)
        Me.Panel7.TabIndex = 142
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.editBody)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(10, 285)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(866, 212)
        Me.Panel8.TabIndex = 143
        '
        'apri_img
        '
        Me.apri_img.FileName = "OpenFileDialog1"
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
        Me.ToolStripLabel1.Size = New System.Drawing.Size(172, 34)
        Me.ToolStripLabel1.Text = "Nuovo messaggio"
        '
        'frmNMess
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(886, 522)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmNMess"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nuovo messaggio"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MNU_body.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_Invia As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_Taglia As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_Copia As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_Incolla As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_Allega As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_Prior As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents AltaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NormaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BassaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents edit_CCN As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lsvAll As System.Windows.Forms.ListView
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboFont As System.Windows.Forms.ComboBox
    Friend WithEvents cboDim As System.Windows.Forms.ComboBox
    Friend WithEvents editBody As System.Windows.Forms.RichTextBox
    Friend WithEvents edit_Oggetto As System.Windows.Forms.TextBox
    Friend WithEvents edit_A As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dlgApri As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents tbGrass1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbCors1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbSott1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pbarStatoI As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents edit_Da As System.Windows.Forms.Label
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents spazio01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents spazio02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents spazio03 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents apri_img As System.Windows.Forms.OpenFileDialog
    Friend WithEvents save_img As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MNU_body As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnu_cambiaimg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_cancimg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_insimg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
End Class
