<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class agenda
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(agenda))
        Me.menu_bar = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btn_stampa = New System.Windows.Forms.ToolStripButton()
        Me.btn_agg = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnu_grd = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Mnu_nuovoapp = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Conf = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Svolto = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_nota = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnu_annulla = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.grd_plan = New System.Windows.Forms.DataGridView()
        Me.editCO_DESC = New System.Windows.Forms.TextBox()
        Me.CONTATTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContattiDS = New mnu_agenda.ContattiDS()
        Me.editPL_ID = New System.Windows.Forms.TextBox()
        Me.PLANBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlanDS = New mnu_agenda.PlanDS()
        Me.editCO_ID = New System.Windows.Forms.TextBox()
        Me.editPL_BOOK1 = New System.Windows.Forms.TextBox()
        Me.editPL_BOOK2 = New System.Windows.Forms.TextBox()
        Me.editPL_ID1 = New System.Windows.Forms.TextBox()
        Me.editCO_FIN2 = New System.Windows.Forms.TextBox()
        Me.editCO_INI2 = New System.Windows.Forms.TextBox()
        Me.editCO_INI1 = New System.Windows.Forms.TextBox()
        Me.editCO_FIN1 = New System.Windows.Forms.TextBox()
        Me.editCO_DC = New System.Windows.Forms.TextBox()
        Me.editCO_RIC = New System.Windows.Forms.TextBox()
        Me.editCO_PROFILO = New System.Windows.Forms.TextBox()
        Me.editCO_RICHI = New System.Windows.Forms.TextBox()
        Me.fl_CONF = New System.Windows.Forms.CheckBox()
        Me.editCO_CONFAPP = New System.Windows.Forms.TextBox()
        Me.editCO_SVOLTO = New System.Windows.Forms.TextBox()
        Me.fl_svolto = New System.Windows.Forms.CheckBox()
        Me.editID = New System.Windows.Forms.TextBox()
        Me.editPL_ID2 = New System.Windows.Forms.TextBox()
        Me.editCO_TIPOAPP = New System.Windows.Forms.TextBox()
        Me.editCO_NOTE = New System.Windows.Forms.TextBox()
        Me.editCO_TEL = New System.Windows.Forms.TextBox()
        Me.editCO_PERSONA = New System.Windows.Forms.TextBox()
        Me.editCO_INDIR = New System.Windows.Forms.TextBox()
        Me.fl_annulla = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.editPROFILO = New System.Windows.Forms.ComboBox()
        Me.dt1 = New System.Windows.Forms.MonthCalendar()
        Me.fl_mese = New System.Windows.Forms.RadioButton()
        Me.fl_settimana = New System.Windows.Forms.RadioButton()
        Me.fl_giorno = New System.Windows.Forms.RadioButton()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLANTableAdapter = New mnu_agenda.PlanDSTableAdapters.PLANTableAdapter()
        Me.CONTATTITableAdapter = New mnu_agenda.ContattiDSTableAdapters.CONTATTITableAdapter()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        Me.menu_bar.SuspendLayout()
        Me.mnu_grd.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.grd_plan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContattiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLANBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlanDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'menu_bar
        '
        Me.menu_bar.BackColor = System.Drawing.Color.Transparent
        Me.menu_bar.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.menu_bar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_help, Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.btn_stampa, Me.btn_agg, Me.ToolStripSeparator3})
        Me.menu_bar.Location = New System.Drawing.Point(0, 0)
        Me.menu_bar.Name = "menu_bar"
        Me.menu_bar.Size = New System.Drawing.Size(1008, 37)
        Me.menu_bar.TabIndex = 5
        Me.menu_bar.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(81, 34)
        Me.ToolStripLabel1.Text = "Agenda"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 37)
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
        'btn_agg
        '
        Me.btn_agg.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_agg.Image = CType(resources.GetObject("btn_agg.Image"), System.Drawing.Image)
        Me.btn_agg.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_agg.Name = "btn_agg"
        Me.btn_agg.Size = New System.Drawing.Size(34, 34)
        Me.btn_agg.Text = "Aggiorna"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 37)
        '
        'mnu_grd
        '
        Me.mnu_grd.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_nuovoapp, Me.Mnu_Conf, Me.Mnu_Svolto, Me.mnu_nota, Me.ToolStripSeparator2, Me.mnu_annulla})
        Me.mnu_grd.Name = "ContextMenuStrip1"
        Me.mnu_grd.Size = New System.Drawing.Size(200, 120)
        '
        'Mnu_nuovoapp
        '
        Me.Mnu_nuovoapp.Name = "Mnu_nuovoapp"
        Me.Mnu_nuovoapp.Size = New System.Drawing.Size(199, 22)
        Me.Mnu_nuovoapp.Text = "Nuovo Appuntamento"
        '
        'Mnu_Conf
        '
        Me.Mnu_Conf.Name = "Mnu_Conf"
        Me.Mnu_Conf.Size = New System.Drawing.Size(199, 22)
        Me.Mnu_Conf.Text = "Conferma"
        '
        'Mnu_Svolto
        '
        Me.Mnu_Svolto.Name = "Mnu_Svolto"
        Me.Mnu_Svolto.Size = New System.Drawing.Size(199, 22)
        Me.Mnu_Svolto.Text = "Svolto"
        '
        'mnu_nota
        '
        Me.mnu_nota.Name = "mnu_nota"
        Me.mnu_nota.Size = New System.Drawing.Size(199, 22)
        Me.mnu_nota.Text = "Nota"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(196, 6)
        '
        'mnu_annulla
        '
        Me.mnu_annulla.Name = "mnu_annulla"
        Me.mnu_annulla.Size = New System.Drawing.Size(199, 22)
        Me.mnu_annulla.Text = "Annulla Appuntamento"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 615)
        Me.Panel1.TabIndex = 10
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.grd_plan)
        Me.Panel3.Controls.Add(Me.editCO_DESC)
        Me.Panel3.Controls.Add(Me.editPL_ID)
        Me.Panel3.Controls.Add(Me.editCO_ID)
        Me.Panel3.Controls.Add(Me.editPL_BOOK1)
        Me.Panel3.Controls.Add(Me.editPL_BOOK2)
        Me.Panel3.Controls.Add(Me.editPL_ID1)
        Me.Panel3.Controls.Add(Me.editCO_FIN2)
        Me.Panel3.Controls.Add(Me.editCO_INI2)
        Me.Panel3.Controls.Add(Me.editCO_INI1)
        Me.Panel3.Controls.Add(Me.editCO_FIN1)
        Me.Panel3.Controls.Add(Me.editCO_DC)
        Me.Panel3.Controls.Add(Me.editCO_RIC)
        Me.Panel3.Controls.Add(Me.editCO_PROFILO)
        Me.Panel3.Controls.Add(Me.editCO_RICHI)
        Me.Panel3.Controls.Add(Me.fl_CONF)
        Me.Panel3.Controls.Add(Me.editCO_CONFAPP)
        Me.Panel3.Controls.Add(Me.editCO_SVOLTO)
        Me.Panel3.Controls.Add(Me.fl_svolto)
        Me.Panel3.Controls.Add(Me.editID)
        Me.Panel3.Controls.Add(Me.editPL_ID2)
        Me.Panel3.Controls.Add(Me.editCO_TIPOAPP)
        Me.Panel3.Controls.Add(Me.editCO_NOTE)
        Me.Panel3.Controls.Add(Me.editCO_TEL)
        Me.Panel3.Controls.Add(Me.editCO_PERSONA)
        Me.Panel3.Controls.Add(Me.editCO_INDIR)
        Me.Panel3.Controls.Add(Me.fl_annulla)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(244, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(764, 615)
        Me.Panel3.TabIndex = 38
        '
        'grd_plan
        '
        Me.grd_plan.AllowUserToAddRows = False
        Me.grd_plan.AllowUserToDeleteRows = False
        Me.grd_plan.AllowUserToResizeColumns = False
        Me.grd_plan.AllowUserToResizeRows = False
        Me.grd_plan.BackgroundColor = System.Drawing.SystemColors.Control
        Me.grd_plan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_plan.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grd_plan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_plan.ContextMenuStrip = Me.mnu_grd
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.CadetBlue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_plan.DefaultCellStyle = DataGridViewCellStyle2
        Me.grd_plan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_plan.GridColor = System.Drawing.Color.White
        Me.grd_plan.Location = New System.Drawing.Point(0, 0)
        Me.grd_plan.Name = "grd_plan"
        Me.grd_plan.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_plan.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grd_plan.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.grd_plan.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grd_plan.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grd_plan.Size = New System.Drawing.Size(764, 615)
        Me.grd_plan.TabIndex = 1
        '
        'editCO_DESC
        '
        Me.editCO_DESC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_DESC", True))
        Me.editCO_DESC.Location = New System.Drawing.Point(42, 439)
        Me.editCO_DESC.Name = "editCO_DESC"
        Me.editCO_DESC.Size = New System.Drawing.Size(100, 20)
        Me.editCO_DESC.TabIndex = 12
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
        'editPL_ID
        '
        Me.editPL_ID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_ID", True))
        Me.editPL_ID.Location = New System.Drawing.Point(550, 359)
        Me.editPL_ID.Name = "editPL_ID"
        Me.editPL_ID.Size = New System.Drawing.Size(100, 20)
        Me.editPL_ID.TabIndex = 7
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
        'editCO_ID
        '
        Me.editCO_ID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_ID", True))
        Me.editCO_ID.Location = New System.Drawing.Point(42, 413)
        Me.editCO_ID.Name = "editCO_ID"
        Me.editCO_ID.Size = New System.Drawing.Size(100, 20)
        Me.editCO_ID.TabIndex = 11
        '
        'editPL_BOOK1
        '
        Me.editPL_BOOK1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_BOOK1", True))
        Me.editPL_BOOK1.Location = New System.Drawing.Point(42, 375)
        Me.editPL_BOOK1.Name = "editPL_BOOK1"
        Me.editPL_BOOK1.Size = New System.Drawing.Size(100, 20)
        Me.editPL_BOOK1.TabIndex = 13
        '
        'editPL_BOOK2
        '
        Me.editPL_BOOK2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_BOOK2", True))
        Me.editPL_BOOK2.Location = New System.Drawing.Point(148, 375)
        Me.editPL_BOOK2.Name = "editPL_BOOK2"
        Me.editPL_BOOK2.Size = New System.Drawing.Size(100, 20)
        Me.editPL_BOOK2.TabIndex = 15
        '
        'editPL_ID1
        '
        Me.editPL_ID1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_ID1", True))
        Me.editPL_ID1.Location = New System.Drawing.Point(148, 349)
        Me.editPL_ID1.Name = "editPL_ID1"
        Me.editPL_ID1.Size = New System.Drawing.Size(100, 20)
        Me.editPL_ID1.TabIndex = 18
        '
        'editCO_FIN2
        '
        Me.editCO_FIN2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_FIN2", True))
        Me.editCO_FIN2.Location = New System.Drawing.Point(254, 491)
        Me.editCO_FIN2.Name = "editCO_FIN2"
        Me.editCO_FIN2.Size = New System.Drawing.Size(100, 20)
        Me.editCO_FIN2.TabIndex = 21
        '
        'editCO_INI2
        '
        Me.editCO_INI2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_INI2", True))
        Me.editCO_INI2.Location = New System.Drawing.Point(148, 491)
        Me.editCO_INI2.Name = "editCO_INI2"
        Me.editCO_INI2.Size = New System.Drawing.Size(100, 20)
        Me.editCO_INI2.TabIndex = 20
        '
        'editCO_INI1
        '
        Me.editCO_INI1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_INI1", True))
        Me.editCO_INI1.Location = New System.Drawing.Point(148, 465)
        Me.editCO_INI1.Name = "editCO_INI1"
        Me.editCO_INI1.Size = New System.Drawing.Size(100, 20)
        Me.editCO_INI1.TabIndex = 19
        '
        'editCO_FIN1
        '
        Me.editCO_FIN1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_FIN1", True))
        Me.editCO_FIN1.Location = New System.Drawing.Point(254, 465)
        Me.editCO_FIN1.Name = "editCO_FIN1"
        Me.editCO_FIN1.Size = New System.Drawing.Size(100, 20)
        Me.editCO_FIN1.TabIndex = 14
        '
        'editCO_DC
        '
        Me.editCO_DC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_DC", True))
        Me.editCO_DC.Location = New System.Drawing.Point(42, 465)
        Me.editCO_DC.Name = "editCO_DC"
        Me.editCO_DC.Size = New System.Drawing.Size(100, 20)
        Me.editCO_DC.TabIndex = 16
        '
        'editCO_RIC
        '
        Me.editCO_RIC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_RIC", True))
        Me.editCO_RIC.Location = New System.Drawing.Point(42, 491)
        Me.editCO_RIC.Name = "editCO_RIC"
        Me.editCO_RIC.Size = New System.Drawing.Size(100, 20)
        Me.editCO_RIC.TabIndex = 17
        '
        'editCO_PROFILO
        '
        Me.editCO_PROFILO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_PROFILO", True))
        Me.editCO_PROFILO.Location = New System.Drawing.Point(148, 439)
        Me.editCO_PROFILO.Name = "editCO_PROFILO"
        Me.editCO_PROFILO.Size = New System.Drawing.Size(100, 20)
        Me.editCO_PROFILO.TabIndex = 152
        '
        'editCO_RICHI
        '
        Me.editCO_RICHI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_RICHI", True))
        Me.editCO_RICHI.Location = New System.Drawing.Point(254, 439)
        Me.editCO_RICHI.Name = "editCO_RICHI"
        Me.editCO_RICHI.Size = New System.Drawing.Size(100, 20)
        Me.editCO_RICHI.TabIndex = 156
        '
        'fl_CONF
        '
        Me.fl_CONF.AutoSize = True
        Me.fl_CONF.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CONTATTIBindingSource, "CO_CONFAPP", True))
        Me.fl_CONF.Location = New System.Drawing.Point(408, 448)
        Me.fl_CONF.Name = "fl_CONF"
        Me.fl_CONF.Size = New System.Drawing.Size(81, 17)
        Me.fl_CONF.TabIndex = 157
        Me.fl_CONF.Text = "CheckBox1"
        Me.fl_CONF.UseVisualStyleBackColor = True
        '
        'editCO_CONFAPP
        '
        Me.editCO_CONFAPP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_CONFAPP", True))
        Me.editCO_CONFAPP.Location = New System.Drawing.Point(350, 402)
        Me.editCO_CONFAPP.Name = "editCO_CONFAPP"
        Me.editCO_CONFAPP.Size = New System.Drawing.Size(51, 20)
        Me.editCO_CONFAPP.TabIndex = 158
        '
        'editCO_SVOLTO
        '
        Me.editCO_SVOLTO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_SVOLTO", True))
        Me.editCO_SVOLTO.Location = New System.Drawing.Point(350, 376)
        Me.editCO_SVOLTO.Name = "editCO_SVOLTO"
        Me.editCO_SVOLTO.Size = New System.Drawing.Size(51, 20)
        Me.editCO_SVOLTO.TabIndex = 157
        '
        'fl_svolto
        '
        Me.fl_svolto.AutoSize = True
        Me.fl_svolto.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CONTATTIBindingSource, "CO_SVOLTO", True))
        Me.fl_svolto.Location = New System.Drawing.Point(437, 413)
        Me.fl_svolto.Name = "fl_svolto"
        Me.fl_svolto.Size = New System.Drawing.Size(81, 17)
        Me.fl_svolto.TabIndex = 159
        Me.fl_svolto.Text = "CheckBox1"
        Me.fl_svolto.UseVisualStyleBackColor = True
        '
        'editID
        '
        Me.editID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "id", True))
        Me.editID.Location = New System.Drawing.Point(146, 413)
        Me.editID.Name = "editID"
        Me.editID.Size = New System.Drawing.Size(100, 20)
        Me.editID.TabIndex = 160
        '
        'editPL_ID2
        '
        Me.editPL_ID2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_ID2", True))
        Me.editPL_ID2.Location = New System.Drawing.Point(263, 350)
        Me.editPL_ID2.Name = "editPL_ID2"
        Me.editPL_ID2.Size = New System.Drawing.Size(100, 20)
        Me.editPL_ID2.TabIndex = 161
        '
        'editCO_TIPOAPP
        '
        Me.editCO_TIPOAPP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_TIPOAPP", True))
        Me.editCO_TIPOAPP.Location = New System.Drawing.Point(254, 517)
        Me.editCO_TIPOAPP.Name = "editCO_TIPOAPP"
        Me.editCO_TIPOAPP.Size = New System.Drawing.Size(100, 20)
        Me.editCO_TIPOAPP.TabIndex = 162
        '
        'editCO_NOTE
        '
        Me.editCO_NOTE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_NOTE", True))
        Me.editCO_NOTE.Location = New System.Drawing.Point(254, 569)
        Me.editCO_NOTE.Name = "editCO_NOTE"
        Me.editCO_NOTE.Size = New System.Drawing.Size(100, 20)
        Me.editCO_NOTE.TabIndex = 164
        '
        'editCO_TEL
        '
        Me.editCO_TEL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_TEL", True))
        Me.editCO_TEL.Location = New System.Drawing.Point(409, 553)
        Me.editCO_TEL.Name = "editCO_TEL"
        Me.editCO_TEL.Size = New System.Drawing.Size(100, 20)
        Me.editCO_TEL.TabIndex = 165
        '
        'editCO_PERSONA
        '
        Me.editCO_PERSONA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_PERSONA", True))
        Me.editCO_PERSONA.Location = New System.Drawing.Point(408, 583)
        Me.editCO_PERSONA.Name = "editCO_PERSONA"
        Me.editCO_PERSONA.Size = New System.Drawing.Size(90, 20)
        Me.editCO_PERSONA.TabIndex = 166
        '
        'editCO_INDIR
        '
        Me.editCO_INDIR.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CONTATTIBindingSource, "CO_INDIR", True))
        Me.editCO_INDIR.Location = New System.Drawing.Point(254, 543)
        Me.editCO_INDIR.Name = "editCO_INDIR"
        Me.editCO_INDIR.Size = New System.Drawing.Size(100, 20)
        Me.editCO_INDIR.TabIndex = 163
        '
        'fl_annulla
        '
        Me.fl_annulla.AutoSize = True
        Me.fl_annulla.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CONTATTIBindingSource, "CO_ANNULLATO", True))
        Me.fl_annulla.Location = New System.Drawing.Point(510, 451)
        Me.fl_annulla.Name = "fl_annulla"
        Me.fl_annulla.Size = New System.Drawing.Size(81, 17)
        Me.fl_annulla.TabIndex = 167
        Me.fl_annulla.Text = "CheckBox1"
        Me.fl_annulla.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.editPROFILO)
        Me.Panel2.Controls.Add(Me.dt1)
        Me.Panel2.Controls.Add(Me.fl_mese)
        Me.Panel2.Controls.Add(Me.fl_settimana)
        Me.Panel2.Controls.Add(Me.fl_giorno)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(244, 615)
        Me.Panel2.TabIndex = 37
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(12, 256)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 16)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Profilo"
        '
        'editPROFILO
        '
        Me.editPROFILO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPROFILO.FormattingEnabled = True
        Me.editPROFILO.Location = New System.Drawing.Point(12, 272)
        Me.editPROFILO.Name = "editPROFILO"
        Me.editPROFILO.Size = New System.Drawing.Size(219, 24)
        Me.editPROFILO.TabIndex = 8
        '
        'dt1
        '
        Me.dt1.BackColor = System.Drawing.Color.White
        Me.dt1.Location = New System.Drawing.Point(9, 18)
        Me.dt1.Name = "dt1"
        Me.dt1.TabIndex = 6
        '
        'fl_mese
        '
        Me.fl_mese.AutoSize = True
        Me.fl_mese.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_mese.ForeColor = System.Drawing.Color.Navy
        Me.fl_mese.Location = New System.Drawing.Point(180, 200)
        Me.fl_mese.Name = "fl_mese"
        Me.fl_mese.Size = New System.Drawing.Size(60, 20)
        Me.fl_mese.TabIndex = 3
        Me.fl_mese.Text = "Mese"
        Me.fl_mese.UseVisualStyleBackColor = True
        '
        'fl_settimana
        '
        Me.fl_settimana.AutoSize = True
        Me.fl_settimana.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_settimana.ForeColor = System.Drawing.Color.Navy
        Me.fl_settimana.Location = New System.Drawing.Point(85, 200)
        Me.fl_settimana.Name = "fl_settimana"
        Me.fl_settimana.Size = New System.Drawing.Size(86, 20)
        Me.fl_settimana.TabIndex = 2
        Me.fl_settimana.Text = "Settimana"
        Me.fl_settimana.UseVisualStyleBackColor = True
        '
        'fl_giorno
        '
        Me.fl_giorno.AutoSize = True
        Me.fl_giorno.Checked = True
        Me.fl_giorno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_giorno.ForeColor = System.Drawing.Color.Navy
        Me.fl_giorno.Location = New System.Drawing.Point(9, 200)
        Me.fl_giorno.Name = "fl_giorno"
        Me.fl_giorno.Size = New System.Drawing.Size(66, 20)
        Me.fl_giorno.TabIndex = 1
        Me.fl_giorno.TabStop = True
        Me.fl_giorno.Text = "Giorno"
        Me.fl_giorno.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "BK_TIPO"
        Me.DataGridViewTextBoxColumn1.HeaderText = "BK_TIPO"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "BK_CODCLI"
        Me.DataGridViewTextBoxColumn2.HeaderText = "BK_CODCLI"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "BK_CIND"
        Me.DataGridViewTextBoxColumn3.HeaderText = "BK_CIND"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "RAGCLI"
        Me.DataGridViewTextBoxColumn4.HeaderText = "RAGCLI"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "BK_INIZIO"
        Me.DataGridViewTextBoxColumn5.HeaderText = "BK_INIZIO"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "BK_FINE"
        Me.DataGridViewTextBoxColumn6.HeaderText = "BK_FINE"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "BK_STR"
        Me.DataGridViewTextBoxColumn7.HeaderText = "BK_STR"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'PLANTableAdapter
        '
        Me.PLANTableAdapter.ClearBeforeFill = True
        '
        'CONTATTITableAdapter
        '
        Me.CONTATTITableAdapter.ClearBeforeFill = True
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
        'agenda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(1008, 652)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.menu_bar)
        Me.ForeColor = System.Drawing.Color.CadetBlue
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "agenda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agenda"
        Me.menu_bar.ResumeLayout(False)
        Me.menu_bar.PerformLayout()
        Me.mnu_grd.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.grd_plan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContattiDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLANBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlanDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents menu_bar As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_stampa As System.Windows.Forms.ToolStripButton
    Friend WithEvents PlanDS As mnu_agenda.PlanDS
    Friend WithEvents PLANBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PLANTableAdapter As mnu_agenda.PlanDSTableAdapters.PLANTableAdapter
    Friend WithEvents mnu_grd As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Mnu_nuovoapp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_agg As System.Windows.Forms.ToolStripButton
    Friend WithEvents Mnu_Conf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents fl_mese As System.Windows.Forms.RadioButton
    Friend WithEvents fl_settimana As System.Windows.Forms.RadioButton
    Friend WithEvents fl_giorno As System.Windows.Forms.RadioButton
    Friend WithEvents dt1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents editPL_ID As System.Windows.Forms.TextBox
    Friend WithEvents editCO_DESC As System.Windows.Forms.TextBox
    Friend WithEvents CONTATTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContattiDS As mnu_agenda.ContattiDS
    Friend WithEvents editCO_ID As System.Windows.Forms.TextBox
    Friend WithEvents CONTATTITableAdapter As mnu_agenda.ContattiDSTableAdapters.CONTATTITableAdapter
    Friend WithEvents editPL_BOOK1 As System.Windows.Forms.TextBox
    Friend WithEvents editCO_FIN1 As System.Windows.Forms.TextBox
    Friend WithEvents editPL_BOOK2 As System.Windows.Forms.TextBox
    Friend WithEvents editCO_DC As System.Windows.Forms.TextBox
    Friend WithEvents editCO_RIC As System.Windows.Forms.TextBox
    Friend WithEvents editPL_ID1 As System.Windows.Forms.TextBox
    Friend WithEvents editCO_FIN2 As System.Windows.Forms.TextBox
    Friend WithEvents editCO_INI2 As System.Windows.Forms.TextBox
    Friend WithEvents editCO_INI1 As System.Windows.Forms.TextBox
    Friend WithEvents editCO_PROFILO As System.Windows.Forms.TextBox
    Friend WithEvents editCO_RICHI As System.Windows.Forms.TextBox
    Friend WithEvents editCO_CONFAPP As System.Windows.Forms.TextBox
    Friend WithEvents editCO_SVOLTO As System.Windows.Forms.TextBox
    Friend WithEvents fl_CONF As System.Windows.Forms.CheckBox
    Friend WithEvents Mnu_Svolto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fl_svolto As System.Windows.Forms.CheckBox
    Friend WithEvents editID As System.Windows.Forms.TextBox
    Friend WithEvents editPL_ID2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editPROFILO As System.Windows.Forms.ComboBox
    Friend WithEvents editCO_TIPOAPP As System.Windows.Forms.TextBox
    Friend WithEvents editCO_NOTE As System.Windows.Forms.TextBox
    Friend WithEvents editCO_PERSONA As System.Windows.Forms.TextBox
    Friend WithEvents mnu_nota As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_annulla As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fl_annulla As System.Windows.Forms.CheckBox
    Friend WithEvents grd_plan As System.Windows.Forms.DataGridView
    Friend WithEvents editCO_TEL As System.Windows.Forms.TextBox
    Friend WithEvents editCO_INDIR As System.Windows.Forms.TextBox
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
End Class
