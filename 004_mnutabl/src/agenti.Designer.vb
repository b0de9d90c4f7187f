<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class agenti
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(agenti))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.nuovo = New System.Windows.Forms.ToolStripButton()
        Me.salva = New System.Windows.Forms.ToolStripButton()
        Me.stampa = New System.Windows.Forms.ToolStripButton()
        Me.elimina = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.AGENTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AgentiDataSet = New mnu_tabl.agentiDataSet()
        Me.btn_load = New System.Windows.Forms.Button()
        Me.btnCancelAll = New System.Windows.Forms.Button()
        Me.btnNavFirst = New System.Windows.Forms.Button()
        Me.btnNavPrev = New System.Windows.Forms.Button()
        Me.lblNavLocation = New System.Windows.Forms.Label()
        Me.btnNavNext = New System.Windows.Forms.Button()
        Me.btnLast = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.editAGCODFIS = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.editAGPIVA = New System.Windows.Forms.TextBox()
        Me.editAGEMAIL = New System.Windows.Forms.TextBox()
        Me.editAGFAX = New System.Windows.Forms.TextBox()
        Me.editAGTELEFONO = New System.Windows.Forms.TextBox()
        Me.editAGPROV = New System.Windows.Forms.TextBox()
        Me.editAGCAP = New System.Windows.Forms.TextBox()
        Me.editAGCITTA = New System.Windows.Forms.TextBox()
        Me.editAGINDIRIZZO = New System.Windows.Forms.TextBox()
        Me.editAGNOME = New System.Windows.Forms.TextBox()
        Me.editAGCOGNOME = New System.Windows.Forms.TextBox()
        Me.editAGCODICE = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numage = New System.Windows.Forms.TextBox()
        Me.CodAgeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CodAgeDS = New mnu_tabl.CodAgeDS()
        Me.AGENTITableAdapter = New mnu_tabl.agentiDataSetTableAdapters.AGENTITableAdapter()
        Me.CodAageTableAdapter = New mnu_tabl.CodAgeDSTableAdapters.CODAGENTITableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AGENTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodAgeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodAgeDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.nuovo, Me.salva, Me.stampa, Me.elimina, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(679, 37)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'nuovo
        '
        Me.nuovo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.nuovo.Image = CType(resources.GetObject("nuovo.Image"), System.Drawing.Image)
        Me.nuovo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.nuovo.Name = "nuovo"
        Me.nuovo.Size = New System.Drawing.Size(34, 34)
        Me.nuovo.Text = "Nuovo"
        '
        'salva
        '
        Me.salva.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.salva.Image = CType(resources.GetObject("salva.Image"), System.Drawing.Image)
        Me.salva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.salva.Name = "salva"
        Me.salva.Size = New System.Drawing.Size(34, 34)
        Me.salva.Text = "salva"
        '
        'stampa
        '
        Me.stampa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.stampa.Image = CType(resources.GetObject("stampa.Image"), System.Drawing.Image)
        Me.stampa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stampa.Name = "stampa"
        Me.stampa.Size = New System.Drawing.Size(34, 34)
        Me.stampa.Text = "stampa"
        Me.stampa.Visible = False
        '
        'elimina
        '
        Me.elimina.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.elimina.Image = CType(resources.GetObject("elimina.Image"), System.Drawing.Image)
        Me.elimina.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.elimina.Name = "elimina"
        Me.elimina.Size = New System.Drawing.Size(34, 34)
        Me.elimina.Text = "elimina"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(172, 34)
        Me.ToolStripLabel1.Text = "Anagrafica Agenti"
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(0, 355)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.stb01, Me.StatusBarPanel2})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(679, 24)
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
        'AGENTIBindingSource
        '
        Me.AGENTIBindingSource.DataMember = "AGENTI"
        Me.AGENTIBindingSource.DataSource = Me.AgentiDataSet
        '
        'AgentiDataSet
        '
        Me.AgentiDataSet.DataSetName = "agentiDataSet"
        Me.AgentiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btn_load
        '
        Me.btn_load.BackColor = System.Drawing.SystemColors.Control
        Me.btn_load.Location = New System.Drawing.Point(4, 1)
        Me.btn_load.Name = "btn_load"
        Me.btn_load.Size = New System.Drawing.Size(96, 23)
        Me.btn_load.TabIndex = 79
        Me.btn_load.Text = "Visualizza"
        Me.btn_load.UseVisualStyleBackColor = False
        '
        'btnCancelAll
        '
        Me.btnCancelAll.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancelAll.Location = New System.Drawing.Point(451, 1)
        Me.btnCancelAll.Name = "btnCancelAll"
        Me.btnCancelAll.Size = New System.Drawing.Size(96, 23)
        Me.btnCancelAll.TabIndex = 72
        Me.btnCancelAll.Text = "A&nnulla tutto"
        Me.btnCancelAll.UseVisualStyleBackColor = False
        Me.btnCancelAll.Visible = False
        '
        'btnNavFirst
        '
        Me.btnNavFirst.BackColor = System.Drawing.SystemColors.Control
        Me.btnNavFirst.Location = New System.Drawing.Point(91, 1)
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Size = New System.Drawing.Size(40, 23)
        Me.btnNavFirst.TabIndex = 73
        Me.btnNavFirst.Text = "<<"
        Me.btnNavFirst.UseVisualStyleBackColor = False
        '
        'btnNavPrev
        '
        Me.btnNavPrev.BackColor = System.Drawing.SystemColors.Control
        Me.btnNavPrev.Location = New System.Drawing.Point(131, 1)
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.Size = New System.Drawing.Size(35, 23)
        Me.btnNavPrev.TabIndex = 74
        Me.btnNavPrev.Text = "<"
        Me.btnNavPrev.UseVisualStyleBackColor = False
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.White
        Me.lblNavLocation.Location = New System.Drawing.Point(169, 2)
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.Size = New System.Drawing.Size(95, 23)
        Me.lblNavLocation.TabIndex = 75
        Me.lblNavLocation.Text = "Nessun record"
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNavNext
        '
        Me.btnNavNext.BackColor = System.Drawing.SystemColors.Control
        Me.btnNavNext.Location = New System.Drawing.Point(267, 1)
        Me.btnNavNext.Name = "btnNavNext"
        Me.btnNavNext.Size = New System.Drawing.Size(35, 23)
        Me.btnNavNext.TabIndex = 76
        Me.btnNavNext.Text = ">"
        Me.btnNavNext.UseVisualStyleBackColor = False
        '
        'btnLast
        '
        Me.btnLast.BackColor = System.Drawing.SystemColors.Control
        Me.btnLast.Location = New System.Drawing.Point(299, 1)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(40, 23)
        Me.btnLast.TabIndex = 77
        Me.btnLast.Text = ">>"
        Me.btnLast.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Location = New System.Drawing.Point(352, 1)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(93, 23)
        Me.btnCancel.TabIndex = 78
        Me.btnCancel.Text = "Ann&ulla"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.MaskedTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox1.Location = New System.Drawing.Point(124, 268)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox1.TabIndex = 49
        Me.MaskedTextBox1.Visible = False
        '
        'editAGCODFIS
        '
        Me.editAGCODFIS.BackColor = System.Drawing.Color.Gainsboro
        Me.editAGCODFIS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAGCODFIS.Location = New System.Drawing.Point(434, 224)
        Me.editAGCODFIS.MaxLength = 16
        Me.editAGCODFIS.Name = "editAGCODFIS"
        Me.editAGCODFIS.Size = New System.Drawing.Size(150, 20)
        Me.editAGCODFIS.TabIndex = 11
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.Navy
        Me.Label22.Location = New System.Drawing.Point(24, 268)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 13)
        Me.Label22.TabIndex = 48
        Me.Label22.Text = "Provvigione"
        Me.Label22.Visible = False
        '
        'editAGPIVA
        '
        Me.editAGPIVA.BackColor = System.Drawing.Color.Gainsboro
        Me.editAGPIVA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAGPIVA.Location = New System.Drawing.Point(125, 238)
        Me.editAGPIVA.MaxLength = 11
        Me.editAGPIVA.Name = "editAGPIVA"
        Me.editAGPIVA.Size = New System.Drawing.Size(149, 20)
        Me.editAGPIVA.TabIndex = 10
        '
        'editAGEMAIL
        '
        Me.editAGEMAIL.BackColor = System.Drawing.Color.Gainsboro
        Me.editAGEMAIL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAGEMAIL.Location = New System.Drawing.Point(125, 208)
        Me.editAGEMAIL.MaxLength = 25
        Me.editAGEMAIL.Name = "editAGEMAIL"
        Me.editAGEMAIL.Size = New System.Drawing.Size(199, 20)
        Me.editAGEMAIL.TabIndex = 9
        '
        'editAGFAX
        '
        Me.editAGFAX.BackColor = System.Drawing.Color.Gainsboro
        Me.editAGFAX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAGFAX.Location = New System.Drawing.Point(434, 164)
        Me.editAGFAX.MaxLength = 20
        Me.editAGFAX.Name = "editAGFAX"
        Me.editAGFAX.Size = New System.Drawing.Size(200, 20)
        Me.editAGFAX.TabIndex = 8
        '
        'editAGTELEFONO
        '
        Me.editAGTELEFONO.BackColor = System.Drawing.Color.Gainsboro
        Me.editAGTELEFONO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAGTELEFONO.Location = New System.Drawing.Point(125, 178)
        Me.editAGTELEFONO.MaxLength = 20
        Me.editAGTELEFONO.Name = "editAGTELEFONO"
        Me.editAGTELEFONO.Size = New System.Drawing.Size(199, 20)
        Me.editAGTELEFONO.TabIndex = 7
        '
        'editAGPROV
        '
        Me.editAGPROV.BackColor = System.Drawing.Color.Gainsboro
        Me.editAGPROV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAGPROV.Location = New System.Drawing.Point(434, 134)
        Me.editAGPROV.MaxLength = 2
        Me.editAGPROV.Name = "editAGPROV"
        Me.editAGPROV.Size = New System.Drawing.Size(50, 20)
        Me.editAGPROV.TabIndex = 6
        '
        'editAGCAP
        '
        Me.editAGCAP.BackColor = System.Drawing.Color.Gainsboro
        Me.editAGCAP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAGCAP.Location = New System.Drawing.Point(125, 148)
        Me.editAGCAP.MaxLength = 6
        Me.editAGCAP.Name = "editAGCAP"
        Me.editAGCAP.Size = New System.Drawing.Size(64, 20)
        Me.editAGCAP.TabIndex = 5
        '
        'editAGCITTA
        '
        Me.editAGCITTA.BackColor = System.Drawing.Color.Gainsboro
        Me.editAGCITTA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAGCITTA.Location = New System.Drawing.Point(434, 104)
        Me.editAGCITTA.MaxLength = 20
        Me.editAGCITTA.Name = "editAGCITTA"
        Me.editAGCITTA.Size = New System.Drawing.Size(200, 20)
        Me.editAGCITTA.TabIndex = 4
        '
        'editAGINDIRIZZO
        '
        Me.editAGINDIRIZZO.BackColor = System.Drawing.Color.Gainsboro
        Me.editAGINDIRIZZO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAGINDIRIZZO.Location = New System.Drawing.Point(125, 118)
        Me.editAGINDIRIZZO.MaxLength = 25
        Me.editAGINDIRIZZO.Name = "editAGINDIRIZZO"
        Me.editAGINDIRIZZO.Size = New System.Drawing.Size(199, 20)
        Me.editAGINDIRIZZO.TabIndex = 3
        '
        'editAGNOME
        '
        Me.editAGNOME.BackColor = System.Drawing.Color.Gainsboro
        Me.editAGNOME.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAGNOME.Location = New System.Drawing.Point(434, 74)
        Me.editAGNOME.MaxLength = 30
        Me.editAGNOME.Name = "editAGNOME"
        Me.editAGNOME.Size = New System.Drawing.Size(200, 20)
        Me.editAGNOME.TabIndex = 2
        '
        'editAGCOGNOME
        '
        Me.editAGCOGNOME.BackColor = System.Drawing.Color.Gainsboro
        Me.editAGCOGNOME.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAGCOGNOME.Location = New System.Drawing.Point(125, 88)
        Me.editAGCOGNOME.MaxLength = 40
        Me.editAGCOGNOME.Name = "editAGCOGNOME"
        Me.editAGCOGNOME.Size = New System.Drawing.Size(200, 20)
        Me.editAGCOGNOME.TabIndex = 1
        '
        'editAGCODICE
        '
        Me.editAGCODICE.BackColor = System.Drawing.Color.Gainsboro
        Me.editAGCODICE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAGCODICE.Enabled = False
        Me.editAGCODICE.Location = New System.Drawing.Point(125, 56)
        Me.editAGCODICE.MaxLength = 6
        Me.editAGCODICE.Name = "editAGCODICE"
        Me.editAGCODICE.Size = New System.Drawing.Size(64, 20)
        Me.editAGCODICE.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(341, 224)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 13)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Cod. Fiscale"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(24, 238)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 13)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "Partita IVA"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(24, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "email"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(341, 164)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Fax"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(24, 178)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 13)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Telefono"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(341, 134)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "Prov."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(24, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "C.A.P."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(341, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Città"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(24, 118)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Indirizzo"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(341, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Nome"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(24, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Cognome"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(24, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Cod. Agente"
        '
        'numage
        '
        Me.numage.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CodAgeBindingSource, "NUMAGE", True))
        Me.numage.Location = New System.Drawing.Point(132, 56)
        Me.numage.Name = "numage"
        Me.numage.Size = New System.Drawing.Size(16, 20)
        Me.numage.TabIndex = 80
        '
        'CodAgeBindingSource
        '
        Me.CodAgeBindingSource.DataMember = "CODAGENTI"
        Me.CodAgeBindingSource.DataSource = Me.CodAgeDS
        '
        'CodAgeDS
        '
        Me.CodAgeDS.DataSetName = "CodAgeDS"
        Me.CodAgeDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AGENTITableAdapter
        '
        Me.AGENTITableAdapter.ClearBeforeFill = True
        '
        'CodAageTableAdapter
        '
        Me.CodAageTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btn_load)
        Me.Panel1.Controls.Add(Me.btnLast)
        Me.Panel1.Controls.Add(Me.btnNavNext)
        Me.Panel1.Controls.Add(Me.lblNavLocation)
        Me.Panel1.Controls.Add(Me.btnNavFirst)
        Me.Panel1.Controls.Add(Me.btnNavPrev)
        Me.Panel1.Controls.Add(Me.btnCancelAll)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 330)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(679, 25)
        Me.Panel1.TabIndex = 81
        '
        'agenti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(679, 379)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MaskedTextBox1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.editAGPIVA)
        Me.Controls.Add(Me.editAGEMAIL)
        Me.Controls.Add(Me.editAGTELEFONO)
        Me.Controls.Add(Me.editAGCAP)
        Me.Controls.Add(Me.editAGINDIRIZZO)
        Me.Controls.Add(Me.stb00)
        Me.Controls.Add(Me.editAGCOGNOME)
        Me.Controls.Add(Me.editAGCODICE)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.editAGNOME)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numage)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.editAGCODFIS)
        Me.Controls.Add(Me.editAGCITTA)
        Me.Controls.Add(Me.editAGPROV)
        Me.Controls.Add(Me.editAGFAX)
        Me.Name = "agenti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anagrafica Agenti"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AGENTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodAgeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodAgeDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents nuovo As System.Windows.Forms.ToolStripButton
    Friend WithEvents salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents stampa As System.Windows.Forms.ToolStripButton
    Friend WithEvents elimina As System.Windows.Forms.ToolStripButton
    Friend WithEvents AgentiDataSet As mnu_tabl.agentiDataSet
    Friend WithEvents AGENTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AGENTITableAdapter As mnu_tabl.agentiDataSetTableAdapters.AGENTITableAdapter
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents CodAgeDS As mnu_tabl.CodAgeDS
    Friend WithEvents CodAgeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodAageTableAdapter As mnu_tabl.CodAgeDSTableAdapters.CODAGENTITableAdapter
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents editAGCODFIS As System.Windows.Forms.TextBox
    Friend WithEvents editAGPIVA As System.Windows.Forms.TextBox
    Friend WithEvents editAGEMAIL As System.Windows.Forms.TextBox
    Friend WithEvents editAGFAX As System.Windows.Forms.TextBox
    Friend WithEvents editAGTELEFONO As System.Windows.Forms.TextBox
    Friend WithEvents editAGPROV As System.Windows.Forms.TextBox
    Friend WithEvents editAGCAP As System.Windows.Forms.TextBox
    Friend WithEvents editAGINDIRIZZO As System.Windows.Forms.TextBox
    Friend WithEvents editAGNOME As System.Windows.Forms.TextBox
    Friend WithEvents editAGCOGNOME As System.Windows.Forms.TextBox
    Friend WithEvents editAGCODICE As System.Windows.Forms.TextBox
    Friend WithEvents btn_load As System.Windows.Forms.Button
    Friend WithEvents btnCancelAll As System.Windows.Forms.Button
    Friend WithEvents btnNavFirst As System.Windows.Forms.Button
    Friend WithEvents btnNavPrev As System.Windows.Forms.Button
    Friend WithEvents lblNavLocation As System.Windows.Forms.Label
    Friend WithEvents btnNavNext As System.Windows.Forms.Button
    Friend WithEvents btnLast As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents editAGCITTA As System.Windows.Forms.TextBox
    Friend WithEvents numage As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
