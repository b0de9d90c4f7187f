<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ricapp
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
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ricapp))
    Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
    Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
    Me.btn_cerca = New System.Windows.Forms.ToolStripButton()
    Me.btn_salva = New System.Windows.Forms.ToolStripButton()
    Me.btn_stampa = New System.Windows.Forms.ToolStripButton()
    Me.btn_azz = New System.Windows.Forms.Button()
    Me.dt2 = New System.Windows.Forms.MaskedTextBox()
    Me.editCO_RICHI = New System.Windows.Forms.TextBox()
    Me.desric = New System.Windows.Forms.TextBox()
    Me.Label19 = New System.Windows.Forms.Label()
    Me.editCITTA = New System.Windows.Forms.TextBox()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Panel2 = New System.Windows.Forms.Panel()
    Me.stb00 = New System.Windows.Forms.StatusBar()
    Me.spazio01 = New System.Windows.Forms.StatusBarPanel()
    Me.stb01 = New System.Windows.Forms.StatusBarPanel()
    Me.spazio02 = New System.Windows.Forms.StatusBarPanel()
    Me.stb02 = New System.Windows.Forms.StatusBarPanel()
    Me.spazio03 = New System.Windows.Forms.StatusBarPanel()
    Me.Panel3 = New System.Windows.Forms.Panel()
    Me.dt1 = New System.Windows.Forms.MaskedTextBox()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.grd_cont2 = New System.Windows.Forms.DataGridView()
    Me.COSVOLTO2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
    Me.COCONFAPP2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
    Me.RAGCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.CORIC2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.COINI22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.CODC2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.COTIPOAPP = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.COINI12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.CITCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.INDCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.CODESC22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.CONOTE2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.COID2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.CODCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.RICCONTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.RicContDS = New mnu_agenda.RicContDS()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.RICCONTTableAdapter = New mnu_agenda.RicContDSTableAdapters.CONTATTITableAdapter()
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
    Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.btn_help = New System.Windows.Forms.ToolStripButton()
    Me.ToolStrip1.SuspendLayout()
    Me.Panel2.SuspendLayout()
    CType(Me.spazio01, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.spazio02, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.stb02, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.spazio03, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel3.SuspendLayout()
    CType(Me.grd_cont2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RICCONTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RicContDS, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel1.SuspendLayout()
    Me.SuspendLayout()
    '
    'ToolStrip1
    '
    Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
    Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
    Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_help, Me.ToolStripLabel1, Me.btn_cerca, Me.btn_salva, Me.btn_stampa})
    Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
    Me.ToolStrip1.Name = "ToolStrip1"
    Me.ToolStrip1.Size = New System.Drawing.Size(862, 37)
    Me.ToolStrip1.TabIndex = 100
    Me.ToolStrip1.Text = "ToolStrip1"
    '
    'ToolStripLabel1
    '
    Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
    Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
    Me.ToolStripLabel1.Name = "ToolStripLabel1"
    Me.ToolStripLabel1.Size = New System.Drawing.Size(209, 34)
    Me.ToolStripLabel1.Text = "Ricerca Appuntamenti"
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
    Me.btn_salva.Visible = False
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
    'btn_azz
    '
    Me.btn_azz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btn_azz.Location = New System.Drawing.Point(694, 47)
    Me.btn_azz.Name = "btn_azz"
    Me.btn_azz.Size = New System.Drawing.Size(75, 23)
    Me.btn_azz.TabIndex = 5
    Me.btn_azz.Text = "Azzera Sel."
    Me.btn_azz.UseVisualStyleBackColor = True
    '
    'dt2
    '
    Me.dt2.BackColor = System.Drawing.Color.Gainsboro
    Me.dt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.dt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.dt2.Location = New System.Drawing.Point(151, 47)
    Me.dt2.Mask = "00/00/0000"
    Me.dt2.Name = "dt2"
    Me.dt2.Size = New System.Drawing.Size(76, 22)
    Me.dt2.TabIndex = 2
    Me.dt2.ValidatingType = GetType(Date)
    '
    'editCO_RICHI
    '
    Me.editCO_RICHI.BackColor = System.Drawing.Color.Gainsboro
    Me.editCO_RICHI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.editCO_RICHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editCO_RICHI.Location = New System.Drawing.Point(333, 47)
    Me.editCO_RICHI.Name = "editCO_RICHI"
    Me.editCO_RICHI.Size = New System.Drawing.Size(80, 22)
    Me.editCO_RICHI.TabIndex = 4
    '
    'desric
    '
    Me.desric.BackColor = System.Drawing.Color.Gainsboro
    Me.desric.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.desric.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.desric.Location = New System.Drawing.Point(423, 47)
    Me.desric.Name = "desric"
    Me.desric.Size = New System.Drawing.Size(244, 22)
    Me.desric.TabIndex = 24
    Me.desric.TabStop = False
    '
    'Label19
    '
    Me.Label19.AutoSize = True
    Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label19.ForeColor = System.Drawing.Color.Navy
    Me.Label19.Location = New System.Drawing.Point(243, 50)
    Me.Label19.Name = "Label19"
    Me.Label19.Size = New System.Drawing.Size(49, 16)
    Me.Label19.TabIndex = 23
    Me.Label19.Text = "Cliente"
    '
    'editCITTA
    '
    Me.editCITTA.BackColor = System.Drawing.Color.Gainsboro
    Me.editCITTA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.editCITTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editCITTA.Location = New System.Drawing.Point(333, 17)
    Me.editCITTA.Name = "editCITTA"
    Me.editCITTA.Size = New System.Drawing.Size(334, 22)
    Me.editCITTA.TabIndex = 3
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.ForeColor = System.Drawing.Color.Navy
    Me.Label8.Location = New System.Drawing.Point(243, 20)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(34, 16)
    Me.Label8.TabIndex = 20
    Me.Label8.Text = "Città"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.BackColor = System.Drawing.Color.Transparent
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.Color.Navy
    Me.Label2.Location = New System.Drawing.Point(19, 20)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(89, 16)
    Me.Label2.TabIndex = 2
    Me.Label2.Text = "Da Data App."
    '
    'Panel2
    '
    Me.Panel2.BackColor = System.Drawing.Color.Transparent
    Me.Panel2.Controls.Add(Me.stb00)
    Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.Panel2.Location = New System.Drawing.Point(0, 586)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(862, 30)
    Me.Panel2.TabIndex = 3
    '
    'stb00
    '
    Me.stb00.Dock = System.Windows.Forms.DockStyle.Fill
    Me.stb00.Location = New System.Drawing.Point(0, 0)
    Me.stb00.Name = "stb00"
    Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.spazio01, Me.stb01, Me.spazio02, Me.stb02, Me.spazio03})
    Me.stb00.ShowPanels = True
    Me.stb00.Size = New System.Drawing.Size(862, 30)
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
    Me.Panel3.Controls.Add(Me.dt1)
    Me.Panel3.Controls.Add(Me.Label3)
    Me.Panel3.Controls.Add(Me.btn_azz)
    Me.Panel3.Controls.Add(Me.dt2)
    Me.Panel3.Controls.Add(Me.editCO_RICHI)
    Me.Panel3.Controls.Add(Me.Label2)
    Me.Panel3.Controls.Add(Me.desric)
    Me.Panel3.Controls.Add(Me.Label19)
    Me.Panel3.Controls.Add(Me.Label8)
    Me.Panel3.Controls.Add(Me.editCITTA)
    Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel3.Location = New System.Drawing.Point(0, 37)
    Me.Panel3.Name = "Panel3"
    Me.Panel3.Size = New System.Drawing.Size(862, 91)
    Me.Panel3.TabIndex = 0
    Me.Panel3.TabStop = True
    '
    'dt1
    '
    Me.dt1.BackColor = System.Drawing.Color.Gainsboro
    Me.dt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.dt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.dt1.Location = New System.Drawing.Point(151, 17)
    Me.dt1.Mask = "00/00/0000"
    Me.dt1.Name = "dt1"
    Me.dt1.Size = New System.Drawing.Size(76, 22)
    Me.dt1.TabIndex = 1
    Me.dt1.ValidatingType = GetType(Date)
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.BackColor = System.Drawing.Color.Transparent
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.Color.Navy
    Me.Label3.Location = New System.Drawing.Point(19, 50)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(80, 16)
    Me.Label3.TabIndex = 34
    Me.Label3.Text = "A Data App."
    '
    'grd_cont2
    '
    Me.grd_cont2.AllowUserToAddRows = False
    Me.grd_cont2.AllowUserToDeleteRows = False
    Me.grd_cont2.AutoGenerateColumns = False
    Me.grd_cont2.BackgroundColor = System.Drawing.Color.Gainsboro
    Me.grd_cont2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.grd_cont2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COSVOLTO2, Me.COCONFAPP2, Me.RAGCLI, Me.CORIC2, Me.COINI22, Me.CODC2, Me.COTIPOAPP, Me.COINI12, Me.CITCLI, Me.INDCLI, Me.CODESC22, Me.CONOTE2, Me.COID2, Me.id, Me.CODCLI})
    Me.grd_cont2.DataSource = Me.RICCONTBindingSource
    Me.grd_cont2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.grd_cont2.Location = New System.Drawing.Point(0, 0)
    Me.grd_cont2.Name = "grd_cont2"
    Me.grd_cont2.ReadOnly = True
    Me.grd_cont2.RowTemplate.Height = 40
    Me.grd_cont2.Size = New System.Drawing.Size(862, 458)
    Me.grd_cont2.TabIndex = 2
    '
    'COSVOLTO2
    '
    Me.COSVOLTO2.DataPropertyName = "CO_SVOLTO"
    Me.COSVOLTO2.HeaderText = "Svolto"
    Me.COSVOLTO2.Name = "COSVOLTO2"
    Me.COSVOLTO2.ReadOnly = True
    Me.COSVOLTO2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.COSVOLTO2.Width = 60
    '
    'COCONFAPP2
    '
    Me.COCONFAPP2.DataPropertyName = "CO_CONFAPP"
    Me.COCONFAPP2.HeaderText = "Confermato"
    Me.COCONFAPP2.Name = "COCONFAPP2"
    Me.COCONFAPP2.ReadOnly = True
    '
    'RAGCLI
    '
    Me.RAGCLI.DataPropertyName = "RAGCLI"
    Me.RAGCLI.HeaderText = "Raggione Sociale"
    Me.RAGCLI.Name = "RAGCLI"
    Me.RAGCLI.ReadOnly = True
    Me.RAGCLI.Width = 250
    '
    'CORIC2
    '
    Me.CORIC2.DataPropertyName = "CO_RIC"
    DataGridViewCellStyle1.Format = "d"
    DataGridViewCellStyle1.NullValue = Nothing
    Me.CORIC2.DefaultCellStyle = DataGridViewCellStyle1
    Me.CORIC2.HeaderText = "Appuntamento"
    Me.CORIC2.Name = "CORIC2"
    Me.CORIC2.ReadOnly = True
    Me.CORIC2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.CORIC2.Width = 80
    '
    'COINI22
    '
    Me.COINI22.DataPropertyName = "CO_INI2"
    Me.COINI22.HeaderText = "Ore"
    Me.COINI22.Name = "COINI22"
    Me.COINI22.ReadOnly = True
    Me.COINI22.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.COINI22.Width = 60
    '
    'CODC2
    '
    Me.CODC2.DataPropertyName = "CO_DC"
    DataGridViewCellStyle2.Format = "d"
    DataGridViewCellStyle2.NullValue = Nothing
    Me.CODC2.DefaultCellStyle = DataGridViewCellStyle2
    Me.CODC2.HeaderText = "Contatto"
    Me.CODC2.Name = "CODC2"
    Me.CODC2.ReadOnly = True
    Me.CODC2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.CODC2.Visible = False
    Me.CODC2.Width = 80
    '
    'COTIPOAPP
    '
    Me.COTIPOAPP.DataPropertyName = "CO_TIPOAPP"
    Me.COTIPOAPP.HeaderText = "Tipo Appuntamento"
    Me.COTIPOAPP.Name = "COTIPOAPP"
    Me.COTIPOAPP.ReadOnly = True
    Me.COTIPOAPP.Width = 150
    '
    'COINI12
    '
    Me.COINI12.DataPropertyName = "CO_INI1"
    Me.COINI12.HeaderText = "Ore"
    Me.COINI12.Name = "COINI12"
    Me.COINI12.ReadOnly = True
    Me.COINI12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.COINI12.Visible = False
    Me.COINI12.Width = 60
    '
    'CITCLI
    '
    Me.CITCLI.DataPropertyName = "CITCLI"
    Me.CITCLI.HeaderText = "Città"
    Me.CITCLI.Name = "CITCLI"
    Me.CITCLI.ReadOnly = True
    '
    'INDCLI
    '
    Me.INDCLI.DataPropertyName = "INDCLI"
    Me.INDCLI.HeaderText = "Indirizzo"
    Me.INDCLI.Name = "INDCLI"
    Me.INDCLI.ReadOnly = True
    '
    'CODESC22
    '
    Me.CODESC22.DataPropertyName = "CO_DESC"
    Me.CODESC22.HeaderText = "Descrizione"
    Me.CODESC22.Name = "CODESC22"
    Me.CODESC22.ReadOnly = True
    Me.CODESC22.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.CODESC22.Width = 200
    '
    'CONOTE2
    '
    Me.CONOTE2.DataPropertyName = "CO_NOTE"
    Me.CONOTE2.HeaderText = "Note"
    Me.CONOTE2.Name = "CONOTE2"
    Me.CONOTE2.ReadOnly = True
    Me.CONOTE2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    '
    'COID2
    '
    Me.COID2.DataPropertyName = "CO_ID"
    Me.COID2.HeaderText = "CO_ID"
    Me.COID2.Name = "COID2"
    Me.COID2.ReadOnly = True
    Me.COID2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.COID2.Visible = False
    '
    'id
    '
    Me.id.DataPropertyName = "id"
    Me.id.HeaderText = "id"
    Me.id.Name = "id"
    Me.id.ReadOnly = True
    Me.id.Visible = False
    '
    'CODCLI
    '
    Me.CODCLI.DataPropertyName = "CODCLI"
    Me.CODCLI.HeaderText = "CODCLI"
    Me.CODCLI.Name = "CODCLI"
    Me.CODCLI.ReadOnly = True
    Me.CODCLI.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.CODCLI.Visible = False
    '
    'RICCONTBindingSource
    '
    Me.RICCONTBindingSource.DataMember = "CONTATTI"
    Me.RICCONTBindingSource.DataSource = Me.RicContDS
    '
    'RicContDS
    '
    Me.RicContDS.DataSetName = "RicContDS"
    Me.RicContDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'Panel1
    '
    Me.Panel1.Controls.Add(Me.grd_cont2)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel1.Location = New System.Drawing.Point(0, 128)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(862, 458)
    Me.Panel1.TabIndex = 139
    '
    'RICCONTTableAdapter
    '
    Me.RICCONTTableAdapter.ClearBeforeFill = True
    '
    'DataGridViewTextBoxColumn1
    '
    Me.DataGridViewTextBoxColumn1.DataPropertyName = "RAGCLI"
    Me.DataGridViewTextBoxColumn1.HeaderText = "Richiedente"
    Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
    Me.DataGridViewTextBoxColumn1.ReadOnly = True
    Me.DataGridViewTextBoxColumn1.Visible = False
    Me.DataGridViewTextBoxColumn1.Width = 250
    '
    'DataGridViewTextBoxColumn2
    '
    Me.DataGridViewTextBoxColumn2.DataPropertyName = "CO_DC"
    DataGridViewCellStyle3.Format = "d"
    DataGridViewCellStyle3.NullValue = Nothing
    Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle3
    Me.DataGridViewTextBoxColumn2.HeaderText = "Contatto"
    Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
    Me.DataGridViewTextBoxColumn2.ReadOnly = True
    Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn2.Visible = False
    Me.DataGridViewTextBoxColumn2.Width = 80
    '
    'DataGridViewTextBoxColumn3
    '
    Me.DataGridViewTextBoxColumn3.DataPropertyName = "CO_TIPOAPP"
    DataGridViewCellStyle4.Format = "d"
    DataGridViewCellStyle4.NullValue = Nothing
    Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle4
    Me.DataGridViewTextBoxColumn3.HeaderText = "Tipo Appuntamento"
    Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
    Me.DataGridViewTextBoxColumn3.ReadOnly = True
    Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn3.Visible = False
    Me.DataGridViewTextBoxColumn3.Width = 150
    '
    'DataGridViewTextBoxColumn4
    '
    Me.DataGridViewTextBoxColumn4.DataPropertyName = "CO_INI1"
    DataGridViewCellStyle5.Format = "d"
    DataGridViewCellStyle5.NullValue = Nothing
    Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle5
    Me.DataGridViewTextBoxColumn4.HeaderText = "Ore"
    Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
    Me.DataGridViewTextBoxColumn4.ReadOnly = True
    Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn4.Visible = False
    Me.DataGridViewTextBoxColumn4.Width = 60
    '
    'DataGridViewTextBoxColumn5
    '
    Me.DataGridViewTextBoxColumn5.DataPropertyName = "CO_RIC"
    DataGridViewCellStyle6.Format = "d"
    DataGridViewCellStyle6.NullValue = Nothing
    Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle6
    Me.DataGridViewTextBoxColumn5.HeaderText = "Appuntamento"
    Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
    Me.DataGridViewTextBoxColumn5.ReadOnly = True
    Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn5.Visible = False
    Me.DataGridViewTextBoxColumn5.Width = 80
    '
    'DataGridViewTextBoxColumn6
    '
    Me.DataGridViewTextBoxColumn6.DataPropertyName = "CO_INI2"
    DataGridViewCellStyle7.Format = "d"
    DataGridViewCellStyle7.NullValue = Nothing
    Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle7
    Me.DataGridViewTextBoxColumn6.HeaderText = "Ore"
    Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
    Me.DataGridViewTextBoxColumn6.ReadOnly = True
    Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn6.Visible = False
    Me.DataGridViewTextBoxColumn6.Width = 60
    '
    'DataGridViewTextBoxColumn7
    '
    Me.DataGridViewTextBoxColumn7.DataPropertyName = "RAGCLI"
    DataGridViewCellStyle8.Format = "d"
    DataGridViewCellStyle8.NullValue = Nothing
    Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle8
    Me.DataGridViewTextBoxColumn7.HeaderText = "Proprietario"
    Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
    Me.DataGridViewTextBoxColumn7.ReadOnly = True
    Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn7.Visible = False
    Me.DataGridViewTextBoxColumn7.Width = 150
    '
    'DataGridViewTextBoxColumn8
    '
    Me.DataGridViewTextBoxColumn8.DataPropertyName = "IM_INDIRIZZO"
    Me.DataGridViewTextBoxColumn8.HeaderText = "Indirizzo"
    Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
    Me.DataGridViewTextBoxColumn8.ReadOnly = True
    Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn8.Visible = False
    Me.DataGridViewTextBoxColumn8.Width = 150
    '
    'DataGridViewTextBoxColumn9
    '
    Me.DataGridViewTextBoxColumn9.DataPropertyName = "IM_NUM"
    Me.DataGridViewTextBoxColumn9.HeaderText = "Num."
    Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
    Me.DataGridViewTextBoxColumn9.ReadOnly = True
    Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn9.Width = 60
    '
    'DataGridViewTextBoxColumn10
    '
    Me.DataGridViewTextBoxColumn10.DataPropertyName = "CO_REFSOC"
    Me.DataGridViewTextBoxColumn10.HeaderText = "CO_REFSOC"
    Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
    Me.DataGridViewTextBoxColumn10.ReadOnly = True
    Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn10.Visible = False
    Me.DataGridViewTextBoxColumn10.Width = 200
    '
    'DataGridViewTextBoxColumn11
    '
    Me.DataGridViewTextBoxColumn11.DataPropertyName = "CO_NOTE"
    Me.DataGridViewTextBoxColumn11.HeaderText = "Note"
    Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
    Me.DataGridViewTextBoxColumn11.ReadOnly = True
    Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn11.Visible = False
    '
    'DataGridViewTextBoxColumn12
    '
    Me.DataGridViewTextBoxColumn12.DataPropertyName = "IM_CITTA"
    Me.DataGridViewTextBoxColumn12.HeaderText = "Città"
    Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
    Me.DataGridViewTextBoxColumn12.ReadOnly = True
    Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn12.Visible = False
    '
    'DataGridViewTextBoxColumn13
    '
    Me.DataGridViewTextBoxColumn13.DataPropertyName = "CO_PROFILO"
    Me.DataGridViewTextBoxColumn13.HeaderText = "Referente"
    Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
    Me.DataGridViewTextBoxColumn13.ReadOnly = True
    Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn13.Visible = False
    '
    'DataGridViewTextBoxColumn14
    '
    Me.DataGridViewTextBoxColumn14.DataPropertyName = "CO_DESC"
    Me.DataGridViewTextBoxColumn14.HeaderText = "Descrizione"
    Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
    Me.DataGridViewTextBoxColumn14.ReadOnly = True
    Me.DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn14.Visible = False
    Me.DataGridViewTextBoxColumn14.Width = 200
    '
    'DataGridViewTextBoxColumn15
    '
    Me.DataGridViewTextBoxColumn15.DataPropertyName = "CO_FIN1"
    Me.DataGridViewTextBoxColumn15.HeaderText = "CO_FIN1"
    Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
    Me.DataGridViewTextBoxColumn15.ReadOnly = True
    Me.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn15.Visible = False
    Me.DataGridViewTextBoxColumn15.Width = 200
    '
    'DataGridViewTextBoxColumn16
    '
    Me.DataGridViewTextBoxColumn16.DataPropertyName = "CO_FIN2"
    Me.DataGridViewTextBoxColumn16.HeaderText = "CO_FIN2"
    Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
    Me.DataGridViewTextBoxColumn16.ReadOnly = True
    Me.DataGridViewTextBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn16.Visible = False
    Me.DataGridViewTextBoxColumn16.Width = 200
    '
    'DataGridViewTextBoxColumn17
    '
    Me.DataGridViewTextBoxColumn17.DataPropertyName = "CO_TEL"
    Me.DataGridViewTextBoxColumn17.HeaderText = "CO_TEL"
    Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
    Me.DataGridViewTextBoxColumn17.ReadOnly = True
    Me.DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn17.Visible = False
    Me.DataGridViewTextBoxColumn17.Width = 200
    '
    'DataGridViewTextBoxColumn18
    '
    Me.DataGridViewTextBoxColumn18.DataPropertyName = "CO_INTERLC"
    Me.DataGridViewTextBoxColumn18.HeaderText = "CO_INTERLC"
    Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
    Me.DataGridViewTextBoxColumn18.ReadOnly = True
    Me.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn18.Visible = False
    '
    'DataGridViewTextBoxColumn19
    '
    Me.DataGridViewTextBoxColumn19.DataPropertyName = "CO_FONTE"
    Me.DataGridViewTextBoxColumn19.HeaderText = "CO_FONTE"
    Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
    Me.DataGridViewTextBoxColumn19.ReadOnly = True
    Me.DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn19.Visible = False
    '
    'DataGridViewTextBoxColumn20
    '
    Me.DataGridViewTextBoxColumn20.DataPropertyName = "CO_RICHI"
    Me.DataGridViewTextBoxColumn20.HeaderText = "CO_RICHI"
    Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
    Me.DataGridViewTextBoxColumn20.ReadOnly = True
    Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn20.Visible = False
    '
    'DataGridViewTextBoxColumn21
    '
    Me.DataGridViewTextBoxColumn21.DataPropertyName = "CO_DESC2"
    Me.DataGridViewTextBoxColumn21.HeaderText = "CO_DESC2"
    Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
    Me.DataGridViewTextBoxColumn21.ReadOnly = True
    Me.DataGridViewTextBoxColumn21.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn21.Visible = False
    '
    'DataGridViewTextBoxColumn22
    '
    Me.DataGridViewTextBoxColumn22.DataPropertyName = "CO_ID"
    Me.DataGridViewTextBoxColumn22.HeaderText = "CO_ID"
    Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
    Me.DataGridViewTextBoxColumn22.ReadOnly = True
    Me.DataGridViewTextBoxColumn22.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn22.Visible = False
    '
    'DataGridViewTextBoxColumn23
    '
    Me.DataGridViewTextBoxColumn23.DataPropertyName = "id"
    Me.DataGridViewTextBoxColumn23.HeaderText = "id"
    Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
    Me.DataGridViewTextBoxColumn23.ReadOnly = True
    Me.DataGridViewTextBoxColumn23.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn23.Visible = False
    '
    'DataGridViewTextBoxColumn24
    '
    Me.DataGridViewTextBoxColumn24.DataPropertyName = "CODCLI"
    Me.DataGridViewTextBoxColumn24.HeaderText = "CODCLI"
    Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
    Me.DataGridViewTextBoxColumn24.ReadOnly = True
    Me.DataGridViewTextBoxColumn24.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn24.Visible = False
    '
    'DataGridViewTextBoxColumn25
    '
    Me.DataGridViewTextBoxColumn25.DataPropertyName = "AG_COGNOME"
    Me.DataGridViewTextBoxColumn25.HeaderText = "Ag.: Cognome"
    Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
    Me.DataGridViewTextBoxColumn25.ReadOnly = True
    Me.DataGridViewTextBoxColumn25.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn25.Visible = False
    '
    'DataGridViewTextBoxColumn26
    '
    Me.DataGridViewTextBoxColumn26.DataPropertyName = "AG_NOME"
    Me.DataGridViewTextBoxColumn26.HeaderText = "Nome"
    Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
    Me.DataGridViewTextBoxColumn26.ReadOnly = True
    Me.DataGridViewTextBoxColumn26.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn26.Visible = False
    '
    'DataGridViewTextBoxColumn28
    '
    Me.DataGridViewTextBoxColumn28.DataPropertyName = "AG_NOME"
    Me.DataGridViewTextBoxColumn28.HeaderText = "Nome"
    Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
    Me.DataGridViewTextBoxColumn28.ReadOnly = True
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
    'ricapp
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.PaleGoldenrod
    Me.ClientSize = New System.Drawing.Size(862, 616)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.Panel3)
    Me.Controls.Add(Me.Panel2)
    Me.Controls.Add(Me.ToolStrip1)
    Me.Name = "ricapp"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Ricerca Appuntamenti"
    Me.ToolStrip1.ResumeLayout(False)
    Me.ToolStrip1.PerformLayout()
    Me.Panel2.ResumeLayout(False)
    CType(Me.spazio01, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.spazio02, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.stb02, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.spazio03, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel3.ResumeLayout(False)
    Me.Panel3.PerformLayout()
    CType(Me.grd_cont2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RICCONTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RicContDS, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel1.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
  Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents Panel2 As System.Windows.Forms.Panel
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents editCITTA As System.Windows.Forms.TextBox
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents editCO_RICHI As System.Windows.Forms.TextBox
  Friend WithEvents desric As System.Windows.Forms.TextBox
  Friend WithEvents Label19 As System.Windows.Forms.Label
  Friend WithEvents dt2 As System.Windows.Forms.MaskedTextBox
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
  Friend WithEvents RicContDS As mnu_agenda.RicContDS
  Friend WithEvents RICCONTBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents RICCONTTableAdapter As mnu_agenda.RicContDSTableAdapters.CONTATTITableAdapter
  Friend WithEvents btn_stampa As System.Windows.Forms.ToolStripButton
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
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
  Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents dt1 As System.Windows.Forms.MaskedTextBox
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents COSVOLTO2 As System.Windows.Forms.DataGridViewCheckBoxColumn
  Friend WithEvents COCONFAPP2 As System.Windows.Forms.DataGridViewCheckBoxColumn
  Friend WithEvents RAGCLI As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents CORIC2 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents COINI22 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents CODC2 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents COTIPOAPP As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents COINI12 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents CITCLI As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents INDCLI As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents CODESC22 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents CONOTE2 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents COID2 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents CODCLI As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton

End Class
