<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class contatti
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
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(contatti))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btn_cerca = New System.Windows.Forms.ToolStripButton()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.btn_stampa = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.fl_filtro = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.editRS = New System.Windows.Forms.TextBox()
        Me.dt02 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.editDESCRI = New System.Windows.Forms.TextBox()
        Me.dt01 = New System.Windows.Forms.DateTimePicker()
        Me.btn_azz = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.spazio01 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.spazio02 = New System.Windows.Forms.StatusBarPanel()
        Me.stb02 = New System.Windows.Forms.StatusBarPanel()
        Me.spazio03 = New System.Windows.Forms.StatusBarPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.grd_cont2 = New System.Windows.Forms.DataGridView()
        Me.INCLOSE = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INDATA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INDESC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INCOD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RAGCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INAGENTE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COGNOME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IN_SCAD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNU_grd = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnu_prospect = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_ricpro = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_app = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_VISPRO = New System.Windows.Forms.ToolStripMenuItem()
        Me.INDAGINIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IndaginiDS = New mnu_agenda.IndaginiDS()
        Me.INDAGINITableAdapter = New mnu_agenda.IndaginiDSTableAdapters.INDAGINITableAdapter()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.grd_cont2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MNU_grd.SuspendLayout()
        CType(Me.INDAGINIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IndaginiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_help, Me.ToolStripLabel1, Me.btn_cerca, Me.btn_salva, Me.btn_stampa})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(866, 37)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(84, 34)
        Me.ToolStripLabel1.Text = "Contatti"
        '
        'btn_cerca
        '
        Me.btn_cerca.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_cerca.Image = CType(resources.GetObject("btn_cerca.Image"), System.Drawing.Image)
        Me.btn_cerca.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_cerca.Name = "btn_cerca"
        Me.btn_cerca.Size = New System.Drawing.Size(34, 34)
        Me.btn_cerca.Text = "Cerca"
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.fl_filtro)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.editRS)
        Me.Panel1.Controls.Add(Me.dt02)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.editDESCRI)
        Me.Panel1.Controls.Add(Me.dt01)
        Me.Panel1.Controls.Add(Me.btn_azz)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(866, 119)
        Me.Panel1.TabIndex = 2
        '
        'fl_filtro
        '
        Me.fl_filtro.AutoSize = True
        Me.fl_filtro.Enabled = False
        Me.fl_filtro.Location = New System.Drawing.Point(703, 53)
        Me.fl_filtro.Name = "fl_filtro"
        Me.fl_filtro.Size = New System.Drawing.Size(77, 17)
        Me.fl_filtro.TabIndex = 55
        Me.fl_filtro.Text = "Filtro attivo"
        Me.fl_filtro.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(280, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Ragione Sociale"
        '
        'editRS
        '
        Me.editRS.BackColor = System.Drawing.Color.Gainsboro
        Me.editRS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editRS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editRS.Location = New System.Drawing.Point(380, 50)
        Me.editRS.MaxLength = 50
        Me.editRS.Name = "editRS"
        Me.editRS.Size = New System.Drawing.Size(317, 20)
        Me.editRS.TabIndex = 54
        '
        'dt02
        '
        Me.dt02.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt02.Location = New System.Drawing.Point(120, 50)
        Me.dt02.Name = "dt02"
        Me.dt02.Size = New System.Drawing.Size(110, 20)
        Me.dt02.TabIndex = 52
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(20, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Data Contatto"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(280, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "Descrizione"
        '
        'editDESCRI
        '
        Me.editDESCRI.BackColor = System.Drawing.Color.Gainsboro
        Me.editDESCRI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editDESCRI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDESCRI.Location = New System.Drawing.Point(380, 20)
        Me.editDESCRI.MaxLength = 50
        Me.editDESCRI.Name = "editDESCRI"
        Me.editDESCRI.Size = New System.Drawing.Size(317, 20)
        Me.editDESCRI.TabIndex = 50
        '
        'dt01
        '
        Me.dt01.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt01.Location = New System.Drawing.Point(120, 20)
        Me.dt01.Name = "dt01"
        Me.dt01.Size = New System.Drawing.Size(110, 20)
        Me.dt01.TabIndex = 47
        '
        'btn_azz
        '
        Me.btn_azz.Location = New System.Drawing.Point(703, 21)
        Me.btn_azz.Name = "btn_azz"
        Me.btn_azz.Size = New System.Drawing.Size(75, 23)
        Me.btn_azz.TabIndex = 33
        Me.btn_azz.Text = "Azzera Sel."
        Me.btn_azz.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Data Contatto"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.stb00)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 586)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(866, 30)
        Me.Panel2.TabIndex = 3
        '
        'stb00
        '
        Me.stb00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stb00.Location = New System.Drawing.Point(0, 0)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.spazio01, Me.stb01, Me.spazio02, Me.stb02, Me.spazio03})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(866, 30)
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
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.grd_cont2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 156)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(866, 430)
        Me.Panel3.TabIndex = 138
        '
        'grd_cont2
        '
        Me.grd_cont2.AutoGenerateColumns = False
        Me.grd_cont2.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd_cont2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_cont2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.INCLOSE, Me.IDDataGridViewTextBoxColumn, Me.INDATA, Me.INDESC, Me.INCOD, Me.RAGCLI, Me.INAGENTE, Me.COGNOME, Me.NOME, Me.IN_SCAD})
        Me.grd_cont2.ContextMenuStrip = Me.MNU_grd
        Me.grd_cont2.DataSource = Me.INDAGINIBindingSource
        Me.grd_cont2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_cont2.Location = New System.Drawing.Point(0, 0)
        Me.grd_cont2.Name = "grd_cont2"
        Me.grd_cont2.RowTemplate.Height = 40
        Me.grd_cont2.Size = New System.Drawing.Size(866, 430)
        Me.grd_cont2.TabIndex = 2
        '
        'INCLOSE
        '
        Me.INCLOSE.DataPropertyName = "IN_CLOSE"
        Me.INCLOSE.HeaderText = "Chiuso"
        Me.INCLOSE.Name = "INCLOSE"
        Me.INCLOSE.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'INDATA
        '
        Me.INDATA.DataPropertyName = "IN_DATA"
        DataGridViewCellStyle22.Format = "d"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.INDATA.DefaultCellStyle = DataGridViewCellStyle22
        Me.INDATA.HeaderText = "Data"
        Me.INDATA.Name = "INDATA"
        '
        'INDESC
        '
        Me.INDESC.DataPropertyName = "IN_DESC"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.INDESC.DefaultCellStyle = DataGridViewCellStyle23
        Me.INDESC.HeaderText = "Descrizione"
        Me.INDESC.MaxInputLength = 255
        Me.INDESC.Name = "INDESC"
        Me.INDESC.Width = 250
        '
        'INCOD
        '
        Me.INCOD.DataPropertyName = "IN_COD"
        Me.INCOD.HeaderText = "IN_COD"
        Me.INCOD.Name = "INCOD"
        Me.INCOD.ReadOnly = True
        Me.INCOD.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.INCOD.Visible = False
        '
        'RAGCLI
        '
        Me.RAGCLI.DataPropertyName = "RAGCLI"
        Me.RAGCLI.HeaderText = "Ragione Sociale"
        Me.RAGCLI.Name = "RAGCLI"
        Me.RAGCLI.Width = 250
        '
        'INAGENTE
        '
        Me.INAGENTE.DataPropertyName = "IN_AGENTE"
        Me.INAGENTE.HeaderText = "IN_AGENTE"
        Me.INAGENTE.Name = "INAGENTE"
        Me.INAGENTE.ReadOnly = True
        Me.INAGENTE.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.INAGENTE.Visible = False
        '
        'COGNOME
        '
        Me.COGNOME.DataPropertyName = "COGNOME"
        Me.COGNOME.HeaderText = "Cognome"
        Me.COGNOME.Name = "COGNOME"
        Me.COGNOME.ReadOnly = True
        Me.COGNOME.Visible = False
        Me.COGNOME.Width = 150
        '
        'NOME
        '
        Me.NOME.DataPropertyName = "NOME"
        Me.NOME.HeaderText = "Nome"
        Me.NOME.Name = "NOME"
        Me.NOME.ReadOnly = True
        Me.NOME.Visible = False
        Me.NOME.Width = 150
        '
        'IN_SCAD
        '
        Me.IN_SCAD.DataPropertyName = "IN_SCAD"
        DataGridViewCellStyle24.Format = "d"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.IN_SCAD.DefaultCellStyle = DataGridViewCellStyle24
        Me.IN_SCAD.HeaderText = "Scadenza"
        Me.IN_SCAD.Name = "IN_SCAD"
        '
        'MNU_grd
        '
        Me.MNU_grd.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_prospect, Me.mnu_ricpro, Me.mnu_app, Me.mnu_VISPRO})
        Me.MNU_grd.Name = "MNU_grd"
        Me.MNU_grd.Size = New System.Drawing.Size(174, 92)
        '
        'mnu_prospect
        '
        Me.mnu_prospect.Name = "mnu_prospect"
        Me.mnu_prospect.Size = New System.Drawing.Size(173, 22)
        Me.mnu_prospect.Text = "Nuovo Prospect"
        '
        'mnu_ricpro
        '
        Me.mnu_ricpro.Name = "mnu_ricpro"
        Me.mnu_ricpro.Size = New System.Drawing.Size(173, 22)
        Me.mnu_ricpro.Text = "Ricerca Prospect"
        '
        'mnu_app
        '
        Me.mnu_app.Name = "mnu_app"
        Me.mnu_app.Size = New System.Drawing.Size(173, 22)
        Me.mnu_app.Text = "Appuntamento"
        '
        'mnu_VISPRO
        '
        Me.mnu_VISPRO.Name = "mnu_VISPRO"
        Me.mnu_VISPRO.Size = New System.Drawing.Size(173, 22)
        Me.mnu_VISPRO.Text = "Visualizza Prospect"
        '
        'INDAGINIBindingSource
        '
        Me.INDAGINIBindingSource.DataMember = "INDAGINI"
        Me.INDAGINIBindingSource.DataSource = Me.IndaginiDS
        '
        'IndaginiDS
        '
        Me.IndaginiDS.DataSetName = "IndaginiDS"
        Me.IndaginiDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'INDAGINITableAdapter
        '
        Me.INDAGINITableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "IN_DATA"
        DataGridViewCellStyle25.Format = "d"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn2.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "IN_DESC"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn3.HeaderText = "Descrizione"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 255
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 400
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "IN_COD"
        Me.DataGridViewTextBoxColumn4.HeaderText = "IN_COD"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "IN_AGENTE"
        Me.DataGridViewTextBoxColumn5.HeaderText = "IN_AGENTE"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 250
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "COGNOME"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Cognome"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 150
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "NOME"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 150
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "IN_SCAD"
        Me.DataGridViewTextBoxColumn8.HeaderText = "IN_SCAD"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "IN_SCAD"
        DataGridViewCellStyle26.Format = "d"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn9.HeaderText = "IN_SCAD"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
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
        'contatti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(866, 616)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "contatti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contatti"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.grd_cont2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MNU_grd.ResumeLayout(False)
        CType(Me.INDAGINIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IndaginiDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents spazio01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents spazio02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents spazio03 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btn_cerca As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_azz As System.Windows.Forms.Button
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents grd_cont2 As System.Windows.Forms.DataGridView
    Friend WithEvents btn_stampa As System.Windows.Forms.ToolStripButton
    Friend WithEvents IndaginiDS As mnu_agenda.IndaginiDS
    Friend WithEvents INDAGINIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents INDAGINITableAdapter As mnu_agenda.IndaginiDSTableAdapters.INDAGINITableAdapter
    Friend WithEvents dt01 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editDESCRI As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dt02 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents editRS As System.Windows.Forms.TextBox
    Friend WithEvents MNU_grd As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnu_prospect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_ricpro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_app As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_VISPRO As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents INCLOSE As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INDATA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INDESC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INCOD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RAGCLI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INAGENTE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COGNOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IN_SCAD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fl_filtro As System.Windows.Forms.CheckBox
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
End Class
