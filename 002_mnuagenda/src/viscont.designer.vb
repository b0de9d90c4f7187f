<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class viscont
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(viscont))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.btn_cerca = New System.Windows.Forms.ToolStripButton
        Me.grd_cont = New System.Windows.Forms.DataGridView
        Me.CONTATTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContattiDS = New mnu_agenda.ContattiDS
        Me.CONTATTITableAdapter = New mnu_agenda.ContattiDSTableAdapters.CONTATTITableAdapter
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.dt1 = New System.Windows.Forms.MaskedTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.stb00 = New System.Windows.Forms.StatusBar
        Me.spazio01 = New System.Windows.Forms.StatusBarPanel
        Me.stb01 = New System.Windows.Forms.StatusBarPanel
        Me.spazio02 = New System.Windows.Forms.StatusBarPanel
        Me.stb02 = New System.Windows.Forms.StatusBarPanel
        Me.spazio03 = New System.Windows.Forms.StatusBarPanel
        Me.Panel3 = New System.Windows.Forms.Panel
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
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COSVOLTO = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.COCONFAPP = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.CODC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COINI1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CORIC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COINI2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CODESC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CONOTE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COFIN1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COFIN2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COREFIMM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COREFSOC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COTEL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COINTERLC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COFONTE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CORICHI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CODESC2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btn_help = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1.SuspendLayout()
        CType(Me.grd_cont, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContattiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_help, Me.ToolStripLabel1, Me.btn_cerca})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(801, 37)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(322, 34)
        Me.ToolStripLabel1.Text = "Visualizza appuntamenti non svolti"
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
        'grd_cont
        '
        Me.grd_cont.AllowUserToAddRows = False
        Me.grd_cont.AllowUserToDeleteRows = False
        Me.grd_cont.AutoGenerateColumns = False
        Me.grd_cont.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd_cont.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_cont.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COSVOLTO, Me.COCONFAPP, Me.CODC, Me.id, Me.COINI1, Me.CORIC, Me.COINI2, Me.CODESC, Me.CONOTE, Me.COFIN1, Me.COFIN2, Me.COREFIMM, Me.COREFSOC, Me.COTEL, Me.COINTERLC, Me.COFONTE, Me.CORICHI, Me.CODESC2, Me.COID})
        Me.grd_cont.DataSource = Me.CONTATTIBindingSource
        Me.grd_cont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_cont.Location = New System.Drawing.Point(0, 0)
        Me.grd_cont.Name = "grd_cont"
        Me.grd_cont.RowTemplate.Height = 40
        Me.grd_cont.Size = New System.Drawing.Size(801, 359)
        Me.grd_cont.TabIndex = 1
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
        'CONTATTITableAdapter
        '
        Me.CONTATTITableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.dt1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(801, 50)
        Me.Panel1.TabIndex = 2
        '
        'dt1
        '
        Me.dt1.BackColor = System.Drawing.Color.Gainsboro
        Me.dt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dt1.Location = New System.Drawing.Point(100, 20)
        Me.dt1.Mask = "00/00/0000"
        Me.dt1.Name = "dt1"
        Me.dt1.Size = New System.Drawing.Size(76, 20)
        Me.dt1.TabIndex = 31
        Me.dt1.ValidatingType = GetType(Date)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(10, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Data Ricerca"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.stb00)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 446)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(801, 30)
        Me.Panel2.TabIndex = 3
        '
        'stb00
        '
        Me.stb00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stb00.Location = New System.Drawing.Point(0, 0)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.spazio01, Me.stb01, Me.spazio02, Me.stb02, Me.spazio03})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(801, 30)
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
        Me.Panel3.Controls.Add(Me.grd_cont)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 87)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(801, 359)
        Me.Panel3.TabIndex = 138
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CO_DC"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Contatto"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn2.HeaderText = "id"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CO_INI1"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Ore"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CO_RIC"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Ricontatto"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CO_INI2"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Ore"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.Width = 60
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "CO_DESC"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Descrizione"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.Width = 200
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CO_NOTE"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Note"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CO_FIN1"
        Me.DataGridViewTextBoxColumn8.HeaderText = "CO_FIN1"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CO_FIN2"
        Me.DataGridViewTextBoxColumn9.HeaderText = "CO_FIN2"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CO_PROFILO"
        Me.DataGridViewTextBoxColumn10.HeaderText = "CO_PROFILO"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "CO_REFSOC"
        Me.DataGridViewTextBoxColumn11.HeaderText = "CO_REFSOC"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "CO_TEL"
        Me.DataGridViewTextBoxColumn12.HeaderText = "CO_TEL"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "CO_INTERLC"
        Me.DataGridViewTextBoxColumn13.HeaderText = "CO_INTERLC"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "CO_FONTE"
        Me.DataGridViewTextBoxColumn14.HeaderText = "CO_FONTE"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "CO_RICHI"
        Me.DataGridViewTextBoxColumn15.HeaderText = "CO_RICHI"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "CO_DESC2"
        Me.DataGridViewTextBoxColumn16.HeaderText = "CO_DESC2"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "CO_ID"
        Me.DataGridViewTextBoxColumn17.HeaderText = "CO_ID"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'COSVOLTO
        '
        Me.COSVOLTO.DataPropertyName = "CO_SVOLTO"
        Me.COSVOLTO.HeaderText = "Svolto"
        Me.COSVOLTO.Name = "COSVOLTO"
        Me.COSVOLTO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COSVOLTO.Width = 60
        '
        'COCONFAPP
        '
        Me.COCONFAPP.DataPropertyName = "CO_CONFAPP"
        Me.COCONFAPP.HeaderText = "Confermato"
        Me.COCONFAPP.Name = "COCONFAPP"
        '
        'CODC
        '
        Me.CODC.DataPropertyName = "CO_DC"
        Me.CODC.HeaderText = "Contatto"
        Me.CODC.Name = "CODC"
        Me.CODC.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CODC.Visible = False
        Me.CODC.Width = 80
        '
        'id
        '
        Me.id.DataPropertyName = "id"
        Me.id.HeaderText = "id"
        Me.id.Name = "ID"
        Me.id.Visible = False
        '
        'COINI1
        '
        Me.COINI1.DataPropertyName = "CO_INI1"
        Me.COINI1.HeaderText = "Ore"
        Me.COINI1.Name = "COINI1"
        Me.COINI1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COINI1.Visible = False
        Me.COINI1.Width = 60
        '
        'CORIC
        '
        Me.CORIC.DataPropertyName = "CO_RIC"
        Me.CORIC.HeaderText = "Appuntamento"
        Me.CORIC.Name = "CORIC"
        Me.CORIC.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CORIC.Width = 80
        '
        'COINI2
        '
        Me.COINI2.DataPropertyName = "CO_INI2"
        Me.COINI2.HeaderText = "Ore"
        Me.COINI2.Name = "COINI2"
        Me.COINI2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COINI2.Width = 60
        '
        'CODESC
        '
        Me.CODESC.DataPropertyName = "CO_DESC"
        Me.CODESC.HeaderText = "Descrizione"
        Me.CODESC.Name = "CODESC"
        Me.CODESC.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CODESC.Width = 250
        '
        'CONOTE
        '
        Me.CONOTE.DataPropertyName = "CO_NOTE"
        Me.CONOTE.HeaderText = "Note"
        Me.CONOTE.Name = "CONOTE"
        Me.CONOTE.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CONOTE.Width = 250
        '
        'COFIN1
        '
        Me.COFIN1.DataPropertyName = "CO_FIN1"
        Me.COFIN1.HeaderText = "CO_FIN1"
        Me.COFIN1.Name = "COFIN1"
        Me.COFIN1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COFIN1.Visible = False
        '
        'COFIN2
        '
        Me.COFIN2.DataPropertyName = "CO_FIN2"
        Me.COFIN2.HeaderText = "CO_FIN2"
        Me.COFIN2.Name = "COFIN2"
        Me.COFIN2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COFIN2.Visible = False
        '
        'COREFIMM
        '
        Me.COREFIMM.DataPropertyName = "CO_PROFILO"
        Me.COREFIMM.HeaderText = "CO_PROFILO"
        Me.COREFIMM.Name = "COREFIMM"
        Me.COREFIMM.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COREFIMM.Visible = False
        '
        'COREFSOC
        '
        Me.COREFSOC.DataPropertyName = "CO_REFSOC"
        Me.COREFSOC.HeaderText = "CO_REFSOC"
        Me.COREFSOC.Name = "COREFSOC"
        Me.COREFSOC.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COREFSOC.Visible = False
        '
        'COTEL
        '
        Me.COTEL.DataPropertyName = "CO_TEL"
        Me.COTEL.HeaderText = "CO_TEL"
        Me.COTEL.Name = "COTEL"
        Me.COTEL.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COTEL.Visible = False
        '
        'COINTERLC
        '
        Me.COINTERLC.DataPropertyName = "CO_INTERLC"
        Me.COINTERLC.HeaderText = "CO_INTERLC"
        Me.COINTERLC.Name = "COINTERLC"
        Me.COINTERLC.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COINTERLC.Visible = False
        '
        'COFONTE
        '
        Me.COFONTE.DataPropertyName = "CO_FONTE"
        Me.COFONTE.HeaderText = "CO_FONTE"
        Me.COFONTE.Name = "COFONTE"
        Me.COFONTE.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COFONTE.Visible = False
        '
        'CORICHI
        '
        Me.CORICHI.DataPropertyName = "CO_RICHI"
        Me.CORICHI.HeaderText = "CO_RICHI"
        Me.CORICHI.Name = "CORICHI"
        Me.CORICHI.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CORICHI.Visible = False
        '
        'CODESC2
        '
        Me.CODESC2.DataPropertyName = "CO_DESC2"
        Me.CODESC2.HeaderText = "CO_DESC2"
        Me.CODESC2.Name = "CODESC2"
        Me.CODESC2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CODESC2.Visible = False
        '
        'COID
        '
        Me.COID.DataPropertyName = "CO_ID"
        Me.COID.HeaderText = "CO_ID"
        Me.COID.Name = "COID"
        Me.COID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.COID.Visible = False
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
        'viscont
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(801, 476)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "viscont"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visualizza appuntamenti non svolti"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.grd_cont, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContattiDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents grd_cont As System.Windows.Forms.DataGridView
    Friend WithEvents ContattiDS As mnu_agenda.ContattiDS
    Friend WithEvents CONTATTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CONTATTITableAdapter As mnu_agenda.ContattiDSTableAdapters.CONTATTITableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dt1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents spazio01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents spazio02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents spazio03 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btn_cerca As System.Windows.Forms.ToolStripButton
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
    Friend WithEvents COSVOLTO As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents COCONFAPP As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CODC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINI1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CORIC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINI2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODESC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONOTE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COFIN1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COFIN2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COREFIMM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COREFSOC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COTEL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINTERLC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COFONTE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CORICHI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODESC2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
End Class
