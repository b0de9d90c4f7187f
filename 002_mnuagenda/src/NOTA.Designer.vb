<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class nota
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
    'è possibile modificarla in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(nota))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_nuovo = New System.Windows.Forms.ToolStripButton()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btn_elimina = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.editCO_RICHI = New System.Windows.Forms.TextBox()
        Me.fl_svolto = New System.Windows.Forms.CheckBox()
        Me.CONTATTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContattiDS = New mnu_agenda.ContattiDS()
        Me.editCO_RIC = New System.Windows.Forms.MaskedTextBox()
        Me.dt01 = New System.Windows.Forms.DateTimePicker()
        Me.t1 = New System.Windows.Forms.MaskedTextBox()
        Me.dt02 = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.editCO_INI2 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.editCO_FIN2 = New System.Windows.Forms.ComboBox()
        Me.editPLID1 = New System.Windows.Forms.TextBox()
        Me.PLANBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlanDS = New mnu_agenda.PlanDS()
        Me.coid = New System.Windows.Forms.TextBox()
        Me.editCO_NOTE = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.editPLID = New System.Windows.Forms.TextBox()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.spazio01 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.spazio02 = New System.Windows.Forms.StatusBarPanel()
        Me.stb02 = New System.Windows.Forms.StatusBarPanel()
        Me.spazio03 = New System.Windows.Forms.StatusBarPanel()
        Me.editCO_ID = New System.Windows.Forms.TextBox()
        Me.editPLBOOK1 = New System.Windows.Forms.TextBox()
        Me.editPLBOOK2 = New System.Windows.Forms.TextBox()
        Me.btn_annulla = New System.Windows.Forms.Button()
        Me.btn_load = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.editCO_DESC = New System.Windows.Forms.TextBox()
        Me.editPLID2 = New System.Windows.Forms.TextBox()
        Me.RICOD = New System.Windows.Forms.TextBox()
        Me.cognome = New System.Windows.Forms.TextBox()
        Me.editCO_DC = New System.Windows.Forms.MaskedTextBox()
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
        Me.CONTATTITableAdapter = New mnu_agenda.ContattiDSTableAdapters.CONTATTITableAdapter()
        Me.PLANTableAdapter = New mnu_agenda.PlanDSTableAdapters.PLANTableAdapter()
        Me.editCO_PROFILO = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.profilo = New System.Windows.Forms.TextBox()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContattiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLANBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlanDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_nuovo, Me.btn_salva, Me.ToolStripLabel1, Me.btn_elimina})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(610, 37)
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
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 34)
        Me.ToolStripLabel1.Text = "Nota"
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(10, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Data Scadenza"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(10, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Data Nota"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.editCO_RICHI)
        Me.GroupBox1.Controls.Add(Me.fl_svolto)
        Me.GroupBox1.Controls.Add(Me.editCO_RIC)
        Me.GroupBox1.Controls.Add(Me.dt01)
        Me.GroupBox1.Controls.Add(Me.t1)
        Me.GroupBox1.Controls.Add(Me.dt02)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.editCO_INI2)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.editCO_FIN2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(600, 80)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Nota"
        '
        'editCO_RICHI
        '
        Me.editCO_RICHI.Enabled = False
        Me.editCO_RICHI.Location = New System.Drawing.Point(555, 16)
        Me.editCO_RICHI.Name = "editCO_RICHI"
        Me.editCO_RICHI.Size = New System.Drawing.Size(25, 22)
        Me.editCO_RICHI.TabIndex = 159
        '
        'fl_svolto
        '
        Me.fl_svolto.AutoSize = True
        Me.fl_svolto.BackColor = System.Drawing.Color.Transparent
        Me.fl_svolto.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CONTATTIBindingSource, "CO_SVOLTO", True))
        Me.fl_svolto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_svolto.ForeColor = System.Drawing.Color.Navy
        Me.fl_svolto.Location = New System.Drawing.Point(320, 22)
        Me.fl_svolto.Name = "fl_svolto"
        Me.fl_svolto.Size = New System.Drawing.Size(68, 20)
        Me.fl_svolto.TabIndex = 161
        Me.fl_svolto.Text = "Chiuso"
        Me.fl_svolto.UseVisualStyleBackColor = False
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
        'editCO_RIC
        '
        Me.editCO_RIC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_RIC.Location = New System.Drawing.Point(114, 48)
        Me.editCO_RIC.Mask = "00/00/0000"
        Me.editCO_RIC.Name = "editCO_RIC"
        Me.editCO_RIC.Size = New System.Drawing.Size(100, 22)
        Me.editCO_RIC.TabIndex = 31
        Me.editCO_RIC.ValidatingType = GetType(Date)
        '
        'dt01
        '
        Me.dt01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt01.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt01.Location = New System.Drawing.Point(220, 19)
        Me.dt01.Name = "dt01"
        Me.dt01.Size = New System.Drawing.Size(20, 22)
        Me.dt01.TabIndex = 30
        '
        't1
        '
        Me.t1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.Location = New System.Drawing.Point(114, 18)
        Me.t1.Mask = "00/00/0000"
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(100, 22)
        Me.t1.TabIndex = 160
        Me.t1.ValidatingType = GetType(Date)
        '
        'dt02
        '
        Me.dt02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt02.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt02.Location = New System.Drawing.Point(220, 48)
        Me.dt02.Name = "dt02"
        Me.dt02.Size = New System.Drawing.Size(20, 22)
        Me.dt02.TabIndex = 28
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
        'editPLID1
        '
        Me.editPLID1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_ID1", True))
        Me.editPLID1.Location = New System.Drawing.Point(18, 165)
        Me.editPLID1.Name = "editPLID1"
        Me.editPLID1.Size = New System.Drawing.Size(46, 20)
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
        Me.coid.Location = New System.Drawing.Point(154, 139)
        Me.coid.Name = "coid"
        Me.coid.Size = New System.Drawing.Size(61, 20)
        Me.coid.TabIndex = 31
        '
        'editCO_NOTE
        '
        Me.editCO_NOTE.BackColor = System.Drawing.Color.Gainsboro
        Me.editCO_NOTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCO_NOTE.Location = New System.Drawing.Point(86, 70)
        Me.editCO_NOTE.MaxLength = 1000
        Me.editCO_NOTE.Multiline = True
        Me.editCO_NOTE.Name = "editCO_NOTE"
        Me.editCO_NOTE.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.editCO_NOTE.Size = New System.Drawing.Size(325, 60)
        Me.editCO_NOTE.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(11, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 16)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Note"
        '
        'editPLID
        '
        Me.editPLID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_ID", True))
        Me.editPLID.Location = New System.Drawing.Point(12, 139)
        Me.editPLID.Name = "editPLID"
        Me.editPLID.Size = New System.Drawing.Size(42, 20)
        Me.editPLID.TabIndex = 22
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(0, 316)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.spazio01, Me.stb01, Me.spazio02, Me.stb02, Me.spazio03})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(610, 24)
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
        Me.editCO_ID.Location = New System.Drawing.Point(236, 139)
        Me.editCO_ID.Name = "editCO_ID"
        Me.editCO_ID.Size = New System.Drawing.Size(44, 20)
        Me.editCO_ID.TabIndex = 137
        '
        'editPLBOOK1
        '
        Me.editPLBOOK1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_BOOK1", True))
        Me.editPLBOOK1.Location = New System.Drawing.Point(73, 139)
        Me.editPLBOOK1.Name = "editPLBOOK1"
        Me.editPLBOOK1.Size = New System.Drawing.Size(58, 20)
        Me.editPLBOOK1.TabIndex = 139
        '
        'editPLBOOK2
        '
        Me.editPLBOOK2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_BOOK2", True))
        Me.editPLBOOK2.Location = New System.Drawing.Point(79, 165)
        Me.editPLBOOK2.Name = "editPLBOOK2"
        Me.editPLBOOK2.Size = New System.Drawing.Size(31, 20)
        Me.editPLBOOK2.TabIndex = 140
        '
        'btn_annulla
        '
        Me.btn_annulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_annulla.ForeColor = System.Drawing.Color.Black
        Me.btn_annulla.Location = New System.Drawing.Point(501, 219)
        Me.btn_annulla.Name = "btn_annulla"
        Me.btn_annulla.Size = New System.Drawing.Size(97, 23)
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
        Me.btn_load.Location = New System.Drawing.Point(501, 248)
        Me.btn_load.Name = "btn_load"
        Me.btn_load.Size = New System.Drawing.Size(97, 23)
        Me.btn_load.TabIndex = 147
        Me.btn_load.Text = "Fine Visuali."
        Me.btn_load.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.editCO_NOTE)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.editCO_DESC)
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(5, 122)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(452, 149)
        Me.GroupBox4.TabIndex = 31
        Me.GroupBox4.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(10, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Oggetto"
        '
        'editCO_DESC
        '
        Me.editCO_DESC.BackColor = System.Drawing.Color.Gainsboro
        Me.editCO_DESC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCO_DESC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_DESC.Location = New System.Drawing.Point(86, 29)
        Me.editCO_DESC.MaxLength = 50
        Me.editCO_DESC.Name = "editCO_DESC"
        Me.editCO_DESC.Size = New System.Drawing.Size(244, 22)
        Me.editCO_DESC.TabIndex = 27
        '
        'editPLID2
        '
        Me.editPLID2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_ID2", True))
        Me.editPLID2.Location = New System.Drawing.Point(130, 165)
        Me.editPLID2.Name = "editPLID2"
        Me.editPLID2.Size = New System.Drawing.Size(53, 20)
        Me.editPLID2.TabIndex = 150
        '
        'RICOD
        '
        Me.RICOD.Location = New System.Drawing.Point(206, 165)
        Me.RICOD.Name = "RICOD"
        Me.RICOD.Size = New System.Drawing.Size(100, 20)
        Me.RICOD.TabIndex = 153
        '
        'cognome
        '
        Me.cognome.Location = New System.Drawing.Point(286, 139)
        Me.cognome.Name = "cognome"
        Me.cognome.Size = New System.Drawing.Size(33, 20)
        Me.cognome.TabIndex = 158
        '
        'editCO_DC
        '
        Me.editCO_DC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_DC.Location = New System.Drawing.Point(454, 56)
        Me.editCO_DC.Mask = "00/00/0000"
        Me.editCO_DC.Name = "editCO_DC"
        Me.editCO_DC.ResetOnPrompt = False
        Me.editCO_DC.ResetOnSpace = False
        Me.editCO_DC.Size = New System.Drawing.Size(91, 20)
        Me.editCO_DC.TabIndex = 32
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
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "Contatto"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CO_RIC"
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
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
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "IM_INDIRIZZO"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Indirizzo"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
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
        'CONTATTITableAdapter
        '
        Me.CONTATTITableAdapter.ClearBeforeFill = True
        '
        'PLANTableAdapter
        '
        Me.PLANTableAdapter.ClearBeforeFill = True
        '
        'editCO_PROFILO
        '
        Me.editCO_PROFILO.BackColor = System.Drawing.Color.Gainsboro
        Me.editCO_PROFILO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCO_PROFILO.Enabled = False
        Me.editCO_PROFILO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_PROFILO.Location = New System.Drawing.Point(225, 282)
        Me.editCO_PROFILO.MaxLength = 50
        Me.editCO_PROFILO.Name = "editCO_PROFILO"
        Me.editCO_PROFILO.Size = New System.Drawing.Size(40, 22)
        Me.editCO_PROFILO.TabIndex = 34
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Location = New System.Drawing.Point(9, 288)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 16)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Profilo"
        '
        'profilo
        '
        Me.profilo.BackColor = System.Drawing.Color.Gainsboro
        Me.profilo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.profilo.Enabled = False
        Me.profilo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.profilo.Location = New System.Drawing.Point(91, 282)
        Me.profilo.MaxLength = 50
        Me.profilo.Name = "profilo"
        Me.profilo.Size = New System.Drawing.Size(110, 22)
        Me.profilo.TabIndex = 32
        '
        'nota
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(610, 340)
        Me.Controls.Add(Me.editCO_PROFILO)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btn_annulla)
        Me.Controls.Add(Me.profilo)
        Me.Controls.Add(Me.btn_load)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.stb00)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.editPLBOOK1)
        Me.Controls.Add(Me.editPLBOOK2)
        Me.Controls.Add(Me.editPLID)
        Me.Controls.Add(Me.editCO_ID)
        Me.Controls.Add(Me.editPLID2)
        Me.Controls.Add(Me.RICOD)
        Me.Controls.Add(Me.cognome)
        Me.Controls.Add(Me.coid)
        Me.Controls.Add(Me.editPLID1)
        Me.Controls.Add(Me.editCO_DC)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "nota"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nota"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContattiDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLANBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlanDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_nuovo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents editCO_NOTE As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents editCO_INI2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents editCO_FIN2 As System.Windows.Forms.ComboBox
    Friend WithEvents editPLID As System.Windows.Forms.TextBox
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents spazio01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents spazio02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents spazio03 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ContattiDS As mnu_agenda.ContattiDS
    Friend WithEvents CONTATTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CONTATTITableAdapter As mnu_agenda.ContattiDSTableAdapters.CONTATTITableAdapter
    Friend WithEvents editCO_ID As System.Windows.Forms.TextBox
    Friend WithEvents PLANBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlanDS As mnu_agenda.PlanDS
    Friend WithEvents PLANTableAdapter As mnu_agenda.PlanDSTableAdapters.PLANTableAdapter
    Friend WithEvents editPLBOOK1 As System.Windows.Forms.TextBox
    Friend WithEvents editPLBOOK2 As System.Windows.Forms.TextBox
    Friend WithEvents editPLID1 As System.Windows.Forms.TextBox
    Friend WithEvents btn_annulla As System.Windows.Forms.Button
    Friend WithEvents btn_load As System.Windows.Forms.Button
    Friend WithEvents btn_elimina As System.Windows.Forms.ToolStripButton
    Friend WithEvents dt01 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dt02 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents editPLID2 As System.Windows.Forms.TextBox
    Friend WithEvents RICOD As System.Windows.Forms.TextBox
    Friend WithEvents coid As System.Windows.Forms.TextBox
    Friend WithEvents cognome As System.Windows.Forms.TextBox
    Friend WithEvents editCO_RIC As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents editCO_DESC As System.Windows.Forms.TextBox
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
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents editCO_DC As System.Windows.Forms.MaskedTextBox
    Friend WithEvents fl_svolto As System.Windows.Forms.CheckBox
    Friend WithEvents editCO_RICHI As System.Windows.Forms.TextBox
    Friend WithEvents editCO_PROFILO As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents profilo As System.Windows.Forms.TextBox
End Class
