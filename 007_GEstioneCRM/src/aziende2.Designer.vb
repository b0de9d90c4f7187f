<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class aziende2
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(aziende2))
        Me.FinestraApri = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_nuovo = New System.Windows.Forms.ToolStripButton()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tab_Anagrafica = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.editDIRFILE = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.editFISINDIR = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.editFISCITTA = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.editFISCAP = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.editFISPR = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.editAZBARCODE = New System.Windows.Forms.CheckBox()
        Me.editAZCONTFATT = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.editAZDEL = New System.Windows.Forms.DateTimePicker()
        Me.editAZREADEL = New System.Windows.Forms.DateTimePicker()
        Me.editAZALBO = New System.Windows.Forms.TextBox()
        Me.editAZREA = New System.Windows.Forms.TextBox()
        Me.editAZCODFIS = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.editAZCIT = New System.Windows.Forms.TextBox()
        Me.editAZCOD = New System.Windows.Forms.TextBox()
        Me.lblAZCOD = New System.Windows.Forms.Label()
        Me.editAZRAG = New System.Windows.Forms.TextBox()
        Me.lblAZRAG = New System.Windows.Forms.Label()
        Me.editAZANN = New System.Windows.Forms.TextBox()
        Me.lblAZANN = New System.Windows.Forms.Label()
        Me.editAZIND = New System.Windows.Forms.TextBox()
        Me.lblAZIND = New System.Windows.Forms.Label()
        Me.lblAZCIT = New System.Windows.Forms.Label()
        Me.editAZCAP = New System.Windows.Forms.TextBox()
        Me.lblAZCAP = New System.Windows.Forms.Label()
        Me.editAZPRO = New System.Windows.Forms.TextBox()
        Me.lblAZPRO = New System.Windows.Forms.Label()
        Me.lblAZIVA = New System.Windows.Forms.Label()
        Me.editAZTEL = New System.Windows.Forms.TextBox()
        Me.editAZIVA = New System.Windows.Forms.TextBox()
        Me.lblAZTEL = New System.Windows.Forms.Label()
        Me.Tab_Report = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.editAZEMAIL = New System.Windows.Forms.TextBox()
        Me.editAZSMTP = New System.Windows.Forms.TextBox()
        Me.editAZPOP3 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.editRISNOT = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.editRISPRE = New System.Windows.Forms.TextBox()
        Me.editRISIMM = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.editRISACC = New System.Windows.Forms.TextBox()
        Me.editREPNOC = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.editREPFAB = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.editREPACC = New System.Windows.Forms.TextBox()
        Me.lblREPACC = New System.Windows.Forms.Label()
        Me.editREPDDT = New System.Windows.Forms.TextBox()
        Me.lblREPPRE = New System.Windows.Forms.Label()
        Me.lblREPDDT = New System.Windows.Forms.Label()
        Me.editREPPRE = New System.Windows.Forms.TextBox()
        Me.editREPFDT = New System.Windows.Forms.TextBox()
        Me.lblREPIMM = New System.Windows.Forms.Label()
        Me.lblREPFDT = New System.Windows.Forms.Label()
        Me.editREPIMM = New System.Windows.Forms.TextBox()
        Me.crea_arc = New System.Windows.Forms.Button()
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.btnCancelAll = New System.Windows.Forms.Button()
        Me.btnNavFirst = New System.Windows.Forms.Button()
        Me.btnNavPrev = New System.Windows.Forms.Button()
        Me.lblNavLocation = New System.Windows.Forms.Label()
        Me.btnNavNext = New System.Windows.Forms.Button()
        Me.btnLast = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.AZIENDEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AziendeDS = New GEstione_CRM.AziendeDS()
        Me.AZIENDETableAdapter = New GEstione_CRM.AziendeDSTableAdapters.AZIENDETableAdapter()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Tab_Anagrafica.SuspendLayout()
        Me.Tab_Report.SuspendLayout()
        CType(Me.AZIENDEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AziendeDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_nuovo, Me.btn_salva, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(709, 37)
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
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(184, 34)
        Me.ToolStripLabel1.Text = "Anagrafica Agenzia"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tab_Anagrafica)
        Me.TabControl1.Controls.Add(Me.Tab_Report)
        Me.TabControl1.Location = New System.Drawing.Point(0, 41)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(702, 359)
        Me.TabControl1.TabIndex = 54
        '
        'Tab_Anagrafica
        '
        Me.Tab_Anagrafica.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Tab_Anagrafica.Controls.Add(Me.Button2)
        Me.Tab_Anagrafica.Controls.Add(Me.editDIRFILE)
        Me.Tab_Anagrafica.Controls.Add(Me.Label1)
        Me.Tab_Anagrafica.Controls.Add(Me.editFISINDIR)
        Me.Tab_Anagrafica.Controls.Add(Me.Label16)
        Me.Tab_Anagrafica.Controls.Add(Me.editFISCITTA)
        Me.Tab_Anagrafica.Controls.Add(Me.Label13)
        Me.Tab_Anagrafica.Controls.Add(Me.editFISCAP)
        Me.Tab_Anagrafica.Controls.Add(Me.Label14)
        Me.Tab_Anagrafica.Controls.Add(Me.editFISPR)
        Me.Tab_Anagrafica.Controls.Add(Me.Label15)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZBARCODE)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZCONTFATT)
        Me.Tab_Anagrafica.Controls.Add(Me.Button3)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZDEL)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZREADEL)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZALBO)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZREA)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZCODFIS)
        Me.Tab_Anagrafica.Controls.Add(Me.Label8)
        Me.Tab_Anagrafica.Controls.Add(Me.Label7)
        Me.Tab_Anagrafica.Controls.Add(Me.Label6)
        Me.Tab_Anagrafica.Controls.Add(Me.Label5)
        Me.Tab_Anagrafica.Controls.Add(Me.Label4)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZCIT)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZCOD)
        Me.Tab_Anagrafica.Controls.Add(Me.lblAZCOD)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZRAG)
        Me.Tab_Anagrafica.Controls.Add(Me.lblAZRAG)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZANN)
        Me.Tab_Anagrafica.Controls.Add(Me.lblAZANN)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZIND)
        Me.Tab_Anagrafica.Controls.Add(Me.lblAZIND)
        Me.Tab_Anagrafica.Controls.Add(Me.lblAZCIT)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZCAP)
        Me.Tab_Anagrafica.Controls.Add(Me.lblAZCAP)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZPRO)
        Me.Tab_Anagrafica.Controls.Add(Me.lblAZPRO)
        Me.Tab_Anagrafica.Controls.Add(Me.lblAZIVA)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZTEL)
        Me.Tab_Anagrafica.Controls.Add(Me.editAZIVA)
        Me.Tab_Anagrafica.Controls.Add(Me.lblAZTEL)
        Me.Tab_Anagrafica.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Anagrafica.Name = "Tab_Anagrafica"
        Me.Tab_Anagrafica.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Anagrafica.Size = New System.Drawing.Size(694, 333)
        Me.Tab_Anagrafica.TabIndex = 0
        Me.Tab_Anagrafica.Text = "Anagrafica"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(337, 291)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(85, 25)
        Me.Button2.TabIndex = 62
        Me.Button2.Text = "Sfoglia"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'editDIRFILE
        '
        Me.editDIRFILE.BackColor = System.Drawing.Color.Gainsboro
        Me.editDIRFILE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editDIRFILE.Location = New System.Drawing.Point(109, 294)
        Me.editDIRFILE.Name = "editDIRFILE"
        Me.editDIRFILE.Size = New System.Drawing.Size(200, 20)
        Me.editDIRFILE.TabIndex = 61
        Me.editDIRFILE.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(19, 296)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "Percorso file"
        Me.Label1.Visible = False
        '
        'editFISINDIR
        '
        Me.editFISINDIR.BackColor = System.Drawing.Color.Gainsboro
        Me.editFISINDIR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editFISINDIR.Location = New System.Drawing.Point(109, 149)
        Me.editFISINDIR.MaxLength = 30
        Me.editFISINDIR.Name = "editFISINDIR"
        Me.editFISINDIR.Size = New System.Drawing.Size(200, 20)
        Me.editFISINDIR.TabIndex = 58
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.Navy
        Me.Label16.Location = New System.Drawing.Point(19, 149)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 13)
        Me.Label16.TabIndex = 59
        Me.Label16.Text = "Indirizzo Fiscale"
        '
        'editFISCITTA
        '
        Me.editFISCITTA.BackColor = System.Drawing.Color.Gainsboro
        Me.editFISCITTA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editFISCITTA.Location = New System.Drawing.Point(109, 185)
        Me.editFISCITTA.MaxLength = 30
        Me.editFISCITTA.Name = "editFISCITTA"
        Me.editFISCITTA.Size = New System.Drawing.Size(150, 20)
        Me.editFISCITTA.TabIndex = 52
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Location = New System.Drawing.Point(19, 185)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 13)
        Me.Label13.TabIndex = 55
        Me.Label13.Text = "Città"
        '
        'editFISCAP
        '
        Me.editFISCAP.BackColor = System.Drawing.Color.Gainsboro
        Me.editFISCAP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editFISCAP.Location = New System.Drawing.Point(424, 185)
        Me.editFISCAP.MaxLength = 5
        Me.editFISCAP.Name = "editFISCAP"
        Me.editFISCAP.Size = New System.Drawing.Size(100, 20)
        Me.editFISCAP.TabIndex = 53
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.ForeColor = System.Drawing.Color.Navy
        Me.Label14.Location = New System.Drawing.Point(334, 182)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 13)
        Me.Label14.TabIndex = 56
        Me.Label14.Text = "CAP"
        '
        'editFISPR
        '
        Me.editFISPR.BackColor = System.Drawing.Color.Gainsboro
        Me.editFISPR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editFISPR.Location = New System.Drawing.Point(593, 185)
        Me.editFISPR.MaxLength = 2
        Me.editFISPR.Name = "editFISPR"
        Me.editFISPR.Size = New System.Drawing.Size(30, 20)
        Me.editFISPR.TabIndex = 54
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(545, 185)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 13)
        Me.Label15.TabIndex = 57
        Me.Label15.Text = "Prov."
        '
        'editAZBARCODE
        '
        Me.editAZBARCODE.AutoSize = True
        Me.editAZBARCODE.BackColor = System.Drawing.Color.Transparent
        Me.editAZBARCODE.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editAZBARCODE.ForeColor = System.Drawing.Color.Black
        Me.editAZBARCODE.Location = New System.Drawing.Point(411, 267)
        Me.editAZBARCODE.Name = "editAZBARCODE"
        Me.editAZBARCODE.Size = New System.Drawing.Size(97, 17)
        Me.editAZBARCODE.TabIndex = 51
        Me.editAZBARCODE.Text = "Attiva BarCode"
        Me.editAZBARCODE.UseVisualStyleBackColor = False
        Me.editAZBARCODE.Visible = False
        '
        'editAZCONTFATT
        '
        Me.editAZCONTFATT.AutoSize = True
        Me.editAZCONTFATT.BackColor = System.Drawing.Color.Transparent
        Me.editAZCONTFATT.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editAZCONTFATT.ForeColor = System.Drawing.Color.Black
        Me.editAZCONTFATT.Location = New System.Drawing.Point(409, 232)
        Me.editAZCONTFATT.Name = "editAZCONTFATT"
        Me.editAZCONTFATT.Size = New System.Drawing.Size(115, 17)
        Me.editAZCONTFATT.TabIndex = 50
        Me.editAZCONTFATT.Text = "Contabilizza fatture"
        Me.editAZCONTFATT.UseVisualStyleBackColor = False
        Me.editAZCONTFATT.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(548, 291)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(125, 25)
        Me.Button3.TabIndex = 53
        Me.Button3.Text = "Conferma Agenzia"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'editAZDEL
        '
        Me.editAZDEL.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.editAZDEL.Location = New System.Drawing.Point(281, 265)
        Me.editAZDEL.Name = "editAZDEL"
        Me.editAZDEL.Size = New System.Drawing.Size(96, 20)
        Me.editAZDEL.TabIndex = 49
        Me.editAZDEL.Visible = False
        '
        'editAZREADEL
        '
        Me.editAZREADEL.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.editAZREADEL.Location = New System.Drawing.Point(281, 233)
        Me.editAZREADEL.Name = "editAZREADEL"
        Me.editAZREADEL.Size = New System.Drawing.Size(95, 20)
        Me.editAZREADEL.TabIndex = 48
        Me.editAZREADEL.Visible = False
        '
        'editAZALBO
        '
        Me.editAZALBO.BackColor = System.Drawing.Color.Gainsboro
        Me.editAZALBO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAZALBO.Location = New System.Drawing.Point(111, 265)
        Me.editAZALBO.MaxLength = 15
        Me.editAZALBO.Name = "editAZALBO"
        Me.editAZALBO.Size = New System.Drawing.Size(100, 20)
        Me.editAZALBO.TabIndex = 47
        Me.editAZALBO.Visible = False
        '
        'editAZREA
        '
        Me.editAZREA.BackColor = System.Drawing.Color.Gainsboro
        Me.editAZREA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAZREA.Location = New System.Drawing.Point(111, 233)
        Me.editAZREA.MaxLength = 15
        Me.editAZREA.Name = "editAZREA"
        Me.editAZREA.Size = New System.Drawing.Size(100, 20)
        Me.editAZREA.TabIndex = 46
        Me.editAZREA.Visible = False
        '
        'editAZCODFIS
        '
        Me.editAZCODFIS.BackColor = System.Drawing.Color.Gainsboro
        Me.editAZCODFIS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAZCODFIS.Location = New System.Drawing.Point(525, 117)
        Me.editAZCODFIS.MaxLength = 16
        Me.editAZCODFIS.Name = "editAZCODFIS"
        Me.editAZCODFIS.Size = New System.Drawing.Size(100, 20)
        Me.editAZCODFIS.TabIndex = 45
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(21, 236)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "REA"
        Me.Label8.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(18, 268)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 13)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "Aut./Albo Rif."
        Me.Label7.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(233, 268)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 13)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "Del"
        Me.Label6.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(233, 238)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 13)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "Del"
        Me.Label5.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(443, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 13)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Codice Fisc."
        '
        'editAZCIT
        '
        Me.editAZCIT.BackColor = System.Drawing.Color.Gainsboro
        Me.editAZCIT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAZCIT.Location = New System.Drawing.Point(109, 87)
        Me.editAZCIT.MaxLength = 30
        Me.editAZCIT.Name = "editAZCIT"
        Me.editAZCIT.Size = New System.Drawing.Size(150, 20)
        Me.editAZCIT.TabIndex = 4
        '
        'editAZCOD
        '
        Me.editAZCOD.BackColor = System.Drawing.Color.Gainsboro
        Me.editAZCOD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAZCOD.Location = New System.Drawing.Point(109, 27)
        Me.editAZCOD.MaxLength = 6
        Me.editAZCOD.Name = "editAZCOD"
        Me.editAZCOD.Size = New System.Drawing.Size(100, 20)
        Me.editAZCOD.TabIndex = 0
        '
        'lblAZCOD
        '
        Me.lblAZCOD.AutoSize = True
        Me.lblAZCOD.BackColor = System.Drawing.Color.Transparent
        Me.lblAZCOD.ForeColor = System.Drawing.Color.Navy
        Me.lblAZCOD.Location = New System.Drawing.Point(19, 27)
        Me.lblAZCOD.Name = "lblAZCOD"
        Me.lblAZCOD.Size = New System.Drawing.Size(70, 13)
        Me.lblAZCOD.TabIndex = 14
        Me.lblAZCOD.Text = "Cod. Agenzia"
        '
        'editAZRAG
        '
        Me.editAZRAG.BackColor = System.Drawing.Color.Gainsboro
        Me.editAZRAG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAZRAG.Location = New System.Drawing.Point(109, 57)
        Me.editAZRAG.MaxLength = 40
        Me.editAZRAG.Name = "editAZRAG"
        Me.editAZRAG.Size = New System.Drawing.Size(200, 20)
        Me.editAZRAG.TabIndex = 2
        '
        'lblAZRAG
        '
        Me.lblAZRAG.AutoSize = True
        Me.lblAZRAG.BackColor = System.Drawing.Color.Transparent
        Me.lblAZRAG.ForeColor = System.Drawing.Color.Navy
        Me.lblAZRAG.Location = New System.Drawing.Point(19, 57)
        Me.lblAZRAG.Name = "lblAZRAG"
        Me.lblAZRAG.Size = New System.Drawing.Size(80, 13)
        Me.lblAZRAG.TabIndex = 25
        Me.lblAZRAG.Text = "Denominazione"
        '
        'editAZANN
        '
        Me.editAZANN.BackColor = System.Drawing.Color.Gainsboro
        Me.editAZANN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAZANN.Location = New System.Drawing.Point(424, 27)
        Me.editAZANN.MaxLength = 4
        Me.editAZANN.Name = "editAZANN"
        Me.editAZANN.Size = New System.Drawing.Size(100, 20)
        Me.editAZANN.TabIndex = 1
        '
        'lblAZANN
        '
        Me.lblAZANN.AutoSize = True
        Me.lblAZANN.BackColor = System.Drawing.Color.Transparent
        Me.lblAZANN.ForeColor = System.Drawing.Color.Navy
        Me.lblAZANN.Location = New System.Drawing.Point(334, 27)
        Me.lblAZANN.Name = "lblAZANN"
        Me.lblAZANN.Size = New System.Drawing.Size(32, 13)
        Me.lblAZANN.TabIndex = 27
        Me.lblAZANN.Text = "Anno"
        '
        'editAZIND
        '
        Me.editAZIND.BackColor = System.Drawing.Color.Gainsboro
        Me.editAZIND.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAZIND.Location = New System.Drawing.Point(424, 57)
        Me.editAZIND.MaxLength = 30
        Me.editAZIND.Name = "editAZIND"
        Me.editAZIND.Size = New System.Drawing.Size(200, 20)
        Me.editAZIND.TabIndex = 3
        '
        'lblAZIND
        '
        Me.lblAZIND.AutoSize = True
        Me.lblAZIND.BackColor = System.Drawing.Color.Transparent
        Me.lblAZIND.ForeColor = System.Drawing.Color.Navy
        Me.lblAZIND.Location = New System.Drawing.Point(334, 57)
        Me.lblAZIND.Name = "lblAZIND"
        Me.lblAZIND.Size = New System.Drawing.Size(45, 13)
        Me.lblAZIND.TabIndex = 29
        Me.lblAZIND.Text = "Indirizzo"
        '
        'lblAZCIT
        '
        Me.lblAZCIT.AutoSize = True
        Me.lblAZCIT.BackColor = System.Drawing.Color.Transparent
        Me.lblAZCIT.ForeColor = System.Drawing.Color.Navy
        Me.lblAZCIT.Location = New System.Drawing.Point(19, 87)
        Me.lblAZCIT.Name = "lblAZCIT"
        Me.lblAZCIT.Size = New System.Drawing.Size(28, 13)
        Me.lblAZCIT.TabIndex = 31
        Me.lblAZCIT.Text = "Città"
        '
        'editAZCAP
        '
        Me.editAZCAP.BackColor = System.Drawing.Color.Gainsboro
        Me.editAZCAP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAZCAP.Location = New System.Drawing.Point(424, 87)
        Me.editAZCAP.MaxLength = 5
        Me.editAZCAP.Name = "editAZCAP"
        Me.editAZCAP.Size = New System.Drawing.Size(100, 20)
        Me.editAZCAP.TabIndex = 5
        '
        'lblAZCAP
        '
        Me.lblAZCAP.AutoSize = True
        Me.lblAZCAP.BackColor = System.Drawing.Color.Transparent
        Me.lblAZCAP.ForeColor = System.Drawing.Color.Navy
        Me.lblAZCAP.Location = New System.Drawing.Point(334, 84)
        Me.lblAZCAP.Name = "lblAZCAP"
        Me.lblAZCAP.Size = New System.Drawing.Size(28, 13)
        Me.lblAZCAP.TabIndex = 33
        Me.lblAZCAP.Text = "CAP"
        '
        'editAZPRO
        '
        Me.editAZPRO.BackColor = System.Drawing.Color.Gainsboro
        Me.editAZPRO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAZPRO.Location = New System.Drawing.Point(593, 87)
        Me.editAZPRO.MaxLength = 2
        Me.editAZPRO.Name = "editAZPRO"
        Me.editAZPRO.Size = New System.Drawing.Size(30, 20)
        Me.editAZPRO.TabIndex = 6
        '
        'lblAZPRO
        '
        Me.lblAZPRO.AutoSize = True
        Me.lblAZPRO.BackColor = System.Drawing.Color.Transparent
        Me.lblAZPRO.ForeColor = System.Drawing.Color.Navy
        Me.lblAZPRO.Location = New System.Drawing.Point(545, 87)
        Me.lblAZPRO.Name = "lblAZPRO"
        Me.lblAZPRO.Size = New System.Drawing.Size(32, 13)
        Me.lblAZPRO.TabIndex = 35
        Me.lblAZPRO.Text = "Prov."
        '
        'lblAZIVA
        '
        Me.lblAZIVA.AutoSize = True
        Me.lblAZIVA.BackColor = System.Drawing.Color.Transparent
        Me.lblAZIVA.ForeColor = System.Drawing.Color.Navy
        Me.lblAZIVA.Location = New System.Drawing.Point(233, 117)
        Me.lblAZIVA.Name = "lblAZIVA"
        Me.lblAZIVA.Size = New System.Drawing.Size(57, 13)
        Me.lblAZIVA.TabIndex = 39
        Me.lblAZIVA.Text = "Partita IVA"
        '
        'editAZTEL
        '
        Me.editAZTEL.BackColor = System.Drawing.Color.Gainsboro
        Me.editAZTEL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAZTEL.Location = New System.Drawing.Point(109, 117)
        Me.editAZTEL.MaxLength = 16
        Me.editAZTEL.Name = "editAZTEL"
        Me.editAZTEL.Size = New System.Drawing.Size(100, 20)
        Me.editAZTEL.TabIndex = 7
        '
        'editAZIVA
        '
        Me.editAZIVA.BackColor = System.Drawing.Color.Gainsboro
        Me.editAZIVA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editAZIVA.Location = New System.Drawing.Point(317, 117)
        Me.editAZIVA.MaxLength = 16
        Me.editAZIVA.Name = "editAZIVA"
        Me.editAZIVA.Size = New System.Drawing.Size(100, 20)
        Me.editAZIVA.TabIndex = 8
        '
        'lblAZTEL
        '
        Me.lblAZTEL.AutoSize = True
        Me.lblAZTEL.BackColor = System.Drawing.Color.Transparent
        Me.lblAZTEL.ForeColor = System.Drawing.Color.Navy
        Me.lblAZTEL.Location = New System.Drawing.Point(19, 117)
        Me.lblAZTEL.Name = "lblAZTEL"
        Me.lblAZTEL.Size = New System.Drawing.Size(49, 13)
        Me.lblAZTEL.TabIndex = 37
        Me.lblAZTEL.Text = "Telefono"
        '
        'Tab_Report
        '
        Me.Tab_Report.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Tab_Report.Controls.Add(Me.TextBox1)
        Me.Tab_Report.Controls.Add(Me.Label17)
        Me.Tab_Report.Controls.Add(Me.editAZEMAIL)
        Me.Tab_Report.Controls.Add(Me.editAZSMTP)
        Me.Tab_Report.Controls.Add(Me.editAZPOP3)
        Me.Tab_Report.Controls.Add(Me.Label22)
        Me.Tab_Report.Controls.Add(Me.Label21)
        Me.Tab_Report.Controls.Add(Me.Label20)
        Me.Tab_Report.Controls.Add(Me.editRISNOT)
        Me.Tab_Report.Controls.Add(Me.Label9)
        Me.Tab_Report.Controls.Add(Me.Label10)
        Me.Tab_Report.Controls.Add(Me.editRISPRE)
        Me.Tab_Report.Controls.Add(Me.editRISIMM)
        Me.Tab_Report.Controls.Add(Me.Label11)
        Me.Tab_Report.Controls.Add(Me.Label12)
        Me.Tab_Report.Controls.Add(Me.editRISACC)
        Me.Tab_Report.Controls.Add(Me.editREPNOC)
        Me.Tab_Report.Controls.Add(Me.Label3)
        Me.Tab_Report.Controls.Add(Me.editREPFAB)
        Me.Tab_Report.Controls.Add(Me.Label2)
        Me.Tab_Report.Controls.Add(Me.editREPACC)
        Me.Tab_Report.Controls.Add(Me.lblREPACC)
        Me.Tab_Report.Controls.Add(Me.editREPDDT)
        Me.Tab_Report.Controls.Add(Me.lblREPPRE)
        Me.Tab_Report.Controls.Add(Me.lblREPDDT)
        Me.Tab_Report.Controls.Add(Me.editREPPRE)
        Me.Tab_Report.Controls.Add(Me.editREPFDT)
        Me.Tab_Report.Controls.Add(Me.lblREPIMM)
        Me.Tab_Report.Controls.Add(Me.lblREPFDT)
        Me.Tab_Report.Controls.Add(Me.editREPIMM)
        Me.Tab_Report.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Report.Name = "Tab_Report"
        Me.Tab_Report.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Report.Size = New System.Drawing.Size(694, 333)
        Me.Tab_Report.TabIndex = 1
        Me.Tab_Report.Text = "----------"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(379, 90)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox1.Size = New System.Drawing.Size(200, 22)
        Me.TextBox1.TabIndex = 78
        Me.TextBox1.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(300, 90)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(68, 16)
        Me.Label17.TabIndex = 77
        Me.Label17.Text = "Password"
        Me.Label17.Visible = False
        '
        'editAZEMAIL
        '
        Me.editAZEMAIL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAZEMAIL.Location = New System.Drawing.Point(80, 90)
        Me.editAZEMAIL.MaxLength = 50
        Me.editAZEMAIL.Name = "editAZEMAIL"
        Me.editAZEMAIL.Size = New System.Drawing.Size(200, 22)
        Me.editAZEMAIL.TabIndex = 76
        Me.editAZEMAIL.Visible = False
        '
        'editAZSMTP
        '
        Me.editAZSMTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAZSMTP.Location = New System.Drawing.Point(80, 60)
        Me.editAZSMTP.MaxLength = 50
        Me.editAZSMTP.Name = "editAZSMTP"
        Me.editAZSMTP.Size = New System.Drawing.Size(200, 22)
        Me.editAZSMTP.TabIndex = 75
        Me.editAZSMTP.Visible = False
        '
        'editAZPOP3
        '
        Me.editAZPOP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAZPOP3.Location = New System.Drawing.Point(80, 30)
        Me.editAZPOP3.MaxLength = 50
        Me.editAZPOP3.Name = "editAZPOP3"
        Me.editAZPOP3.Size = New System.Drawing.Size(200, 22)
        Me.editAZPOP3.TabIndex = 74
        Me.editAZPOP3.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Navy
        Me.Label22.Location = New System.Drawing.Point(20, 60)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 16)
        Me.Label22.TabIndex = 73
        Me.Label22.Text = "SMTP"
        Me.Label22.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Navy
        Me.Label21.Location = New System.Drawing.Point(20, 90)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 16)
        Me.Label21.TabIndex = 72
        Me.Label21.Text = "email"
        Me.Label21.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Navy
        Me.Label20.Location = New System.Drawing.Point(20, 30)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 16)
        Me.Label20.TabIndex = 71
        Me.Label20.Text = "Pop3"
        Me.Label20.Visible = False
        '
        'editRISNOT
        '
        Me.editRISNOT.BackColor = System.Drawing.Color.Gainsboro
        Me.editRISNOT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editRISNOT.Location = New System.Drawing.Point(110, 249)
        Me.editRISNOT.MaxLength = 20
        Me.editRISNOT.Name = "editRISNOT"
        Me.editRISNOT.Size = New System.Drawing.Size(100, 20)
        Me.editRISNOT.TabIndex = 64
        Me.editRISNOT.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(20, 249)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 13)
        Me.Label9.TabIndex = 63
        Me.Label9.Text = "Ristampa NC"
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(460, 220)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 62
        Me.Label10.Text = "Ristampa FP"
        Me.Label10.Visible = False
        '
        'editRISPRE
        '
        Me.editRISPRE.BackColor = System.Drawing.Color.Gainsboro
        Me.editRISPRE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editRISPRE.Location = New System.Drawing.Point(546, 219)
        Me.editRISPRE.MaxLength = 20
        Me.editRISPRE.Name = "editRISPRE"
        Me.editRISPRE.Size = New System.Drawing.Size(100, 20)
        Me.editRISPRE.TabIndex = 59
        Me.editRISPRE.Visible = False
        '
        'editRISIMM
        '
        Me.editRISIMM.BackColor = System.Drawing.Color.Gainsboro
        Me.editRISIMM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editRISIMM.Location = New System.Drawing.Point(110, 219)
        Me.editRISIMM.MaxLength = 20
        Me.editRISIMM.Name = "editRISIMM"
        Me.editRISIMM.Size = New System.Drawing.Size(100, 20)
        Me.editRISIMM.TabIndex = 57
        Me.editRISIMM.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(250, 220)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 13)
        Me.Label11.TabIndex = 61
        Me.Label11.Text = "Ristampa FA"
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(20, 219)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 13)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "Ristampa FI"
        Me.Label12.Visible = False
        '
        'editRISACC
        '
        Me.editRISACC.BackColor = System.Drawing.Color.Gainsboro
        Me.editRISACC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editRISACC.Location = New System.Drawing.Point(340, 219)
        Me.editRISACC.MaxLength = 20
        Me.editRISACC.Name = "editRISACC"
        Me.editRISACC.Size = New System.Drawing.Size(100, 20)
        Me.editRISACC.TabIndex = 58
        Me.editRISACC.Visible = False
        '
        'editREPNOC
        '
        Me.editREPNOC.BackColor = System.Drawing.Color.Gainsboro
        Me.editREPNOC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editREPNOC.Location = New System.Drawing.Point(110, 190)
        Me.editREPNOC.MaxLength = 20
        Me.editREPNOC.Name = "editREPNOC"
        Me.editREPNOC.Size = New System.Drawing.Size(100, 20)
        Me.editREPNOC.TabIndex = 56
        Me.editREPNOC.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 190)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 13)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "Rep. Nota Cred."
        Me.Label3.Visible = False
        '
        'editREPFAB
        '
        Me.editREPFAB.BackColor = System.Drawing.Color.Gainsboro
        Me.editREPFAB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editREPFAB.Location = New System.Drawing.Point(547, 134)
        Me.editREPFAB.MaxLength = 20
        Me.editREPFAB.Name = "editREPFAB"
        Me.editREPFAB.Size = New System.Drawing.Size(100, 20)
        Me.editREPFAB.TabIndex = 54
        Me.editREPFAB.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(459, 137)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "Rep. Fatt.  Abb."
        Me.Label2.Visible = False
        '
        'editREPACC
        '
        Me.editREPACC.BackColor = System.Drawing.Color.Gainsboro
        Me.editREPACC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editREPACC.Location = New System.Drawing.Point(110, 130)
        Me.editREPACC.MaxLength = 20
        Me.editREPACC.Name = "editREPACC"
        Me.editREPACC.Size = New System.Drawing.Size(100, 20)
        Me.editREPACC.TabIndex = 9
        Me.editREPACC.Visible = False
        '
        'lblREPACC
        '
        Me.lblREPACC.AutoSize = True
        Me.lblREPACC.BackColor = System.Drawing.Color.Transparent
        Me.lblREPACC.ForeColor = System.Drawing.Color.Black
        Me.lblREPACC.Location = New System.Drawing.Point(20, 130)
        Me.lblREPACC.Name = "lblREPACC"
        Me.lblREPACC.Size = New System.Drawing.Size(79, 13)
        Me.lblREPACC.TabIndex = 41
        Me.lblREPACC.Text = "Rep. Fatt. Acc."
        Me.lblREPACC.Visible = False
        '
        'editREPDDT
        '
        Me.editREPDDT.BackColor = System.Drawing.Color.Gainsboro
        Me.editREPDDT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editREPDDT.Location = New System.Drawing.Point(340, 130)
        Me.editREPDDT.MaxLength = 20
        Me.editREPDDT.Name = "editREPDDT"
        Me.editREPDDT.Size = New System.Drawing.Size(100, 20)
        Me.editREPDDT.TabIndex = 10
        Me.editREPDDT.Visible = False
        '
        'lblREPPRE
        '
        Me.lblREPPRE.AutoSize = True
        Me.lblREPPRE.BackColor = System.Drawing.Color.Transparent
        Me.lblREPPRE.ForeColor = System.Drawing.Color.Black
        Me.lblREPPRE.Location = New System.Drawing.Point(460, 161)
        Me.lblREPPRE.Name = "lblREPPRE"
        Me.lblREPPRE.Size = New System.Drawing.Size(81, 13)
        Me.lblREPPRE.TabIndex = 49
        Me.lblREPPRE.Text = "Rep. Fatt. Pres."
        Me.lblREPPRE.Visible = False
        '
        'lblREPDDT
        '
        Me.lblREPDDT.AutoSize = True
        Me.lblREPDDT.BackColor = System.Drawing.Color.Transparent
        Me.lblREPDDT.ForeColor = System.Drawing.Color.Black
        Me.lblREPDDT.Location = New System.Drawing.Point(250, 137)
        Me.lblREPDDT.Name = "lblREPDDT"
        Me.lblREPDDT.Size = New System.Drawing.Size(56, 13)
        Me.lblREPDDT.TabIndex = 43
        Me.lblREPDDT.Text = "Rep. D.d.t"
        Me.lblREPDDT.Visible = False
        '
        'editREPPRE
        '
        Me.editREPPRE.BackColor = System.Drawing.Color.Gainsboro
        Me.editREPPRE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editREPPRE.Location = New System.Drawing.Point(546, 160)
        Me.editREPPRE.MaxLength = 20
        Me.editREPPRE.Name = "editREPPRE"
        Me.editREPPRE.Size = New System.Drawing.Size(100, 20)
        Me.editREPPRE.TabIndex = 13
        Me.editREPPRE.Visible = False
        '
        'editREPFDT
        '
        Me.editREPFDT.BackColor = System.Drawing.Color.Gainsboro
        Me.editREPFDT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editREPFDT.Location = New System.Drawing.Point(110, 160)
        Me.editREPFDT.MaxLength = 20
        Me.editREPFDT.Name = "editREPFDT"
        Me.editREPFDT.Size = New System.Drawing.Size(100, 20)
        Me.editREPFDT.TabIndex = 11
        Me.editREPFDT.Visible = False
        '
        'lblREPIMM
        '
        Me.lblREPIMM.AutoSize = True
        Me.lblREPIMM.BackColor = System.Drawing.Color.Transparent
        Me.lblREPIMM.ForeColor = System.Drawing.Color.Black
        Me.lblREPIMM.Location = New System.Drawing.Point(250, 161)
        Me.lblREPIMM.Name = "lblREPIMM"
        Me.lblREPIMM.Size = New System.Drawing.Size(79, 13)
        Me.lblREPIMM.TabIndex = 47
        Me.lblREPIMM.Text = "Rep. Fatt. Imm."
        Me.lblREPIMM.Visible = False
        '
        'lblREPFDT
        '
        Me.lblREPFDT.AutoSize = True
        Me.lblREPFDT.BackColor = System.Drawing.Color.Transparent
        Me.lblREPFDT.ForeColor = System.Drawing.Color.Black
        Me.lblREPFDT.Location = New System.Drawing.Point(20, 160)
        Me.lblREPFDT.Name = "lblREPFDT"
        Me.lblREPFDT.Size = New System.Drawing.Size(74, 13)
        Me.lblREPFDT.TabIndex = 45
        Me.lblREPFDT.Text = "Rep. Fatt. Ddt"
        Me.lblREPFDT.Visible = False
        '
        'editREPIMM
        '
        Me.editREPIMM.BackColor = System.Drawing.Color.Gainsboro
        Me.editREPIMM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editREPIMM.Location = New System.Drawing.Point(340, 160)
        Me.editREPIMM.MaxLength = 20
        Me.editREPIMM.Name = "editREPIMM"
        Me.editREPIMM.Size = New System.Drawing.Size(100, 20)
        Me.editREPIMM.TabIndex = 12
        Me.editREPIMM.Visible = False
        '
        'crea_arc
        '
        Me.crea_arc.BackColor = System.Drawing.SystemColors.Control
        Me.crea_arc.Location = New System.Drawing.Point(529, 405)
        Me.crea_arc.Name = "crea_arc"
        Me.crea_arc.Size = New System.Drawing.Size(88, 24)
        Me.crea_arc.TabIndex = 53
        Me.crea_arc.Text = "Crea Archivi"
        Me.crea_arc.UseVisualStyleBackColor = False
        Me.crea_arc.Visible = False
        '
        'btnLoad
        '
        Me.btnLoad.BackColor = System.Drawing.SystemColors.Control
        Me.btnLoad.Location = New System.Drawing.Point(4, 406)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(84, 23)
        Me.btnLoad.TabIndex = 43
        Me.btnLoad.Text = "Visualizza"
        Me.btnLoad.UseVisualStyleBackColor = False
        '
        'btnCancelAll
        '
        Me.btnCancelAll.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancelAll.Location = New System.Drawing.Point(428, 409)
        Me.btnCancelAll.Name = "btnCancelAll"
        Me.btnCancelAll.Size = New System.Drawing.Size(42, 23)
        Me.btnCancelAll.TabIndex = 49
        Me.btnCancelAll.Text = "A&nnulla tutto"
        Me.btnCancelAll.UseVisualStyleBackColor = False
        Me.btnCancelAll.Visible = False
        '
        'btnNavFirst
        '
        Me.btnNavFirst.BackColor = System.Drawing.SystemColors.Control
        Me.btnNavFirst.Location = New System.Drawing.Point(85, 406)
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Size = New System.Drawing.Size(40, 23)
        Me.btnNavFirst.TabIndex = 44
        Me.btnNavFirst.Text = "<<"
        Me.btnNavFirst.UseVisualStyleBackColor = False
        '
        'btnNavPrev
        '
        Me.btnNavPrev.BackColor = System.Drawing.SystemColors.Control
        Me.btnNavPrev.Location = New System.Drawing.Point(123, 406)
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.Size = New System.Drawing.Size(35, 23)
        Me.btnNavPrev.TabIndex = 45
        Me.btnNavPrev.Text = "<"
        Me.btnNavPrev.UseVisualStyleBackColor = False
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.White
        Me.lblNavLocation.Location = New System.Drawing.Point(158, 408)
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.Size = New System.Drawing.Size(95, 19)
        Me.lblNavLocation.TabIndex = 52
        Me.lblNavLocation.Text = "Nessun record"
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNavNext
        '
        Me.btnNavNext.BackColor = System.Drawing.SystemColors.Control
        Me.btnNavNext.Location = New System.Drawing.Point(253, 406)
        Me.btnNavNext.Name = "btnNavNext"
        Me.btnNavNext.Size = New System.Drawing.Size(35, 23)
        Me.btnNavNext.TabIndex = 46
        Me.btnNavNext.Text = ">"
        Me.btnNavNext.UseVisualStyleBackColor = False
        '
        'btnLast
        '
        Me.btnLast.BackColor = System.Drawing.SystemColors.Control
        Me.btnLast.Location = New System.Drawing.Point(285, 406)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(40, 23)
        Me.btnLast.TabIndex = 47
        Me.btnLast.Text = ">>"
        Me.btnLast.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.SystemColors.Control
        Me.btnDelete.Location = New System.Drawing.Point(623, 406)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 51
        Me.btnDelete.Text = "&Elimina"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Enabled = False
        Me.btnCancel.Location = New System.Drawing.Point(321, 406)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 50
        Me.btnCancel.Text = "Ann&ulla"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'AZIENDEBindingSource
        '
        Me.AZIENDEBindingSource.DataMember = "AZIENDE"
        Me.AZIENDEBindingSource.DataSource = Me.AziendeDS
        '
        'AziendeDS
        '
        Me.AziendeDS.DataSetName = "AziendeDS"
        Me.AziendeDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AZIENDETableAdapter
        '
        Me.AZIENDETableAdapter.ClearBeforeFill = True
        '
        'aziende2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(709, 442)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.crea_arc)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.btnCancelAll)
        Me.Controls.Add(Me.btnNavFirst)
        Me.Controls.Add(Me.btnNavPrev)
        Me.Controls.Add(Me.lblNavLocation)
        Me.Controls.Add(Me.btnNavNext)
        Me.Controls.Add(Me.btnLast)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "aziende2"
        Me.Text = "Anagrafica Agenzia"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Tab_Anagrafica.ResumeLayout(False)
        Me.Tab_Anagrafica.PerformLayout()
        Me.Tab_Report.ResumeLayout(False)
        Me.Tab_Report.PerformLayout()
        CType(Me.AZIENDEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AziendeDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FinestraApri As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_nuovo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_Anagrafica As System.Windows.Forms.TabPage
    Friend WithEvents editFISINDIR As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents editFISCITTA As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents editFISCAP As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents editFISPR As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents editAZBARCODE As System.Windows.Forms.CheckBox
    Friend WithEvents editAZCONTFATT As System.Windows.Forms.CheckBox
    Friend WithEvents editAZDEL As System.Windows.Forms.DateTimePicker
    Friend WithEvents editAZREADEL As System.Windows.Forms.DateTimePicker
    Friend WithEvents editAZALBO As System.Windows.Forms.TextBox
    Friend WithEvents editAZREA As System.Windows.Forms.TextBox
    Friend WithEvents editAZCODFIS As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents editAZCIT As System.Windows.Forms.TextBox
    Friend WithEvents editAZCOD As System.Windows.Forms.TextBox
    Friend WithEvents lblAZCOD As System.Windows.Forms.Label
    Friend WithEvents editAZRAG As System.Windows.Forms.TextBox
    Friend WithEvents lblAZRAG As System.Windows.Forms.Label
    Friend WithEvents editAZANN As System.Windows.Forms.TextBox
    Friend WithEvents lblAZANN As System.Windows.Forms.Label
    Friend WithEvents editAZIND As System.Windows.Forms.TextBox
    Friend WithEvents lblAZIND As System.Windows.Forms.Label
    Friend WithEvents lblAZCIT As System.Windows.Forms.Label
    Friend WithEvents editAZCAP As System.Windows.Forms.TextBox
    Friend WithEvents lblAZCAP As System.Windows.Forms.Label
    Friend WithEvents editAZPRO As System.Windows.Forms.TextBox
    Friend WithEvents lblAZPRO As System.Windows.Forms.Label
    Friend WithEvents lblAZIVA As System.Windows.Forms.Label
    Friend WithEvents editAZTEL As System.Windows.Forms.TextBox
    Friend WithEvents editAZIVA As System.Windows.Forms.TextBox
    Friend WithEvents lblAZTEL As System.Windows.Forms.Label
    Friend WithEvents Tab_Report As System.Windows.Forms.TabPage
    Friend WithEvents editRISNOT As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents editRISPRE As System.Windows.Forms.TextBox
    Friend WithEvents editRISIMM As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents editRISACC As System.Windows.Forms.TextBox
    Friend WithEvents editREPNOC As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents editREPFAB As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editREPACC As System.Windows.Forms.TextBox
    Friend WithEvents lblREPACC As System.Windows.Forms.Label
    Friend WithEvents editREPDDT As System.Windows.Forms.TextBox
    Friend WithEvents lblREPPRE As System.Windows.Forms.Label
    Friend WithEvents lblREPDDT As System.Windows.Forms.Label
    Friend WithEvents editREPPRE As System.Windows.Forms.TextBox
    Friend WithEvents editREPFDT As System.Windows.Forms.TextBox
    Friend WithEvents lblREPIMM As System.Windows.Forms.Label
    Friend WithEvents lblREPFDT As System.Windows.Forms.Label
    Friend WithEvents editREPIMM As System.Windows.Forms.TextBox
    Friend WithEvents crea_arc As System.Windows.Forms.Button
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents btnCancelAll As System.Windows.Forms.Button
    Friend WithEvents btnNavFirst As System.Windows.Forms.Button
    Friend WithEvents btnNavPrev As System.Windows.Forms.Button
    Friend WithEvents lblNavLocation As System.Windows.Forms.Label
    Friend WithEvents btnNavNext As System.Windows.Forms.Button
    Friend WithEvents btnLast As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents AziendeDS As GEstione_CRM.AziendeDS
    Friend WithEvents AZIENDEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AZIENDETableAdapter As GEstione_CRM.AziendeDSTableAdapters.AZIENDETableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents editDIRFILE As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editAZEMAIL As System.Windows.Forms.TextBox
    Friend WithEvents editAZSMTP As System.Windows.Forms.TextBox
    Friend WithEvents editAZPOP3 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
End Class
