<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_giorno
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
        Me.CONTATTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContattiDS = New mnu_agenda.ContattiDS()
        Me.CONTATTITableAdapter = New mnu_agenda.ContattiDSTableAdapters.CONTATTITableAdapter()
        Me.grd_cont = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.btn_ANN = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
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
        Me.COCONFAPPDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.COSVOLTODataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.COANNULLATO = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CODESCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CONOTEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COINI1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COFIN1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COINI2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COFIN2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COREFIMMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COREFSOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COTELDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COINTERLCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COFONTEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CORICHI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODESC2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COTIPOAPPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CORICDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COAGENTEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COINDIRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COPERSONADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContattiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_cont, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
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
        'grd_cont
        '
        Me.grd_cont.AllowUserToAddRows = False
        Me.grd_cont.AllowUserToDeleteRows = False
        Me.grd_cont.AutoGenerateColumns = False
        Me.grd_cont.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_cont.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COCONFAPPDataGridViewCheckBoxColumn, Me.COSVOLTODataGridViewCheckBoxColumn, Me.COANNULLATO, Me.CODESCDataGridViewTextBoxColumn, Me.CONOTEDataGridViewTextBoxColumn, Me.COINI1DataGridViewTextBoxColumn, Me.COFIN1DataGridViewTextBoxColumn, Me.COINI2DataGridViewTextBoxColumn, Me.COFIN2DataGridViewTextBoxColumn, Me.COREFIMMDataGridViewTextBoxColumn, Me.COREFSOCDataGridViewTextBoxColumn, Me.COTELDataGridViewTextBoxColumn, Me.COINTERLCDataGridViewTextBoxColumn, Me.COFONTEDataGridViewTextBoxColumn, Me.CORICHI, Me.CODESC2DataGridViewTextBoxColumn, Me.COIDDataGridViewTextBoxColumn, Me.COTIPOAPPDataGridViewTextBoxColumn, Me.Id, Me.CODCDataGridViewTextBoxColumn, Me.CORICDataGridViewTextBoxColumn, Me.COAGENTEDataGridViewTextBoxColumn, Me.COINDIRDataGridViewTextBoxColumn, Me.COPERSONADataGridViewTextBoxColumn})
        Me.grd_cont.DataSource = Me.CONTATTIBindingSource
        Me.grd_cont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_cont.Location = New System.Drawing.Point(0, 0)
        Me.grd_cont.Name = "grd_cont"
        Me.grd_cont.ReadOnly = True
        Me.grd_cont.Size = New System.Drawing.Size(778, 325)
        Me.grd_cont.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btn_OK)
        Me.Panel1.Controls.Add(Me.btn_ANN)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 325)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(778, 39)
        Me.Panel1.TabIndex = 1
        '
        'btn_OK
        '
        Me.btn_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_OK.Location = New System.Drawing.Point(609, 8)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(75, 23)
        Me.btn_OK.TabIndex = 1
        Me.btn_OK.Text = "Ok"
        Me.btn_OK.UseVisualStyleBackColor = True
        '
        'btn_ANN
        '
        Me.btn_ANN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_ANN.Location = New System.Drawing.Point(690, 8)
        Me.btn_ANN.Name = "btn_ANN"
        Me.btn_ANN.Size = New System.Drawing.Size(75, 23)
        Me.btn_ANN.TabIndex = 0
        Me.btn_ANN.Text = "Annulla"
        Me.btn_ANN.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.grd_cont)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(778, 325)
        Me.Panel2.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CO_INI1"
        Me.DataGridViewTextBoxColumn1.HeaderText = "CO_INI1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CO_FIN1"
        Me.DataGridViewTextBoxColumn2.HeaderText = "CO_FIN1"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CO_INI2"
        Me.DataGridViewTextBoxColumn3.HeaderText = "CO_INI2"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CO_FIN2"
        Me.DataGridViewTextBoxColumn4.HeaderText = "CO_FIN2"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CO_PROFILO"
        Me.DataGridViewTextBoxColumn5.HeaderText = "CO_PROFILO"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "CO_REFSOC"
        Me.DataGridViewTextBoxColumn6.HeaderText = "CO_REFSOC"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CO_TEL"
        Me.DataGridViewTextBoxColumn7.HeaderText = "CO_TEL"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CO_INTERLC"
        Me.DataGridViewTextBoxColumn8.HeaderText = "CO_INTERLC"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CO_FONTE"
        Me.DataGridViewTextBoxColumn9.HeaderText = "CO_FONTE"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CO_RICHI"
        Me.DataGridViewTextBoxColumn10.HeaderText = "CO_RICHI"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "CO_DESC2"
        Me.DataGridViewTextBoxColumn11.HeaderText = "CO_DESC2"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "CO_ID"
        Me.DataGridViewTextBoxColumn12.HeaderText = "CO_ID"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "CO_TIPOAPP"
        Me.DataGridViewTextBoxColumn13.HeaderText = "CO_TIPOAPP"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "CO_DESC"
        Me.DataGridViewTextBoxColumn14.HeaderText = "CO_DESC"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn15.HeaderText = "id"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "CO_DC"
        Me.DataGridViewTextBoxColumn16.HeaderText = "CO_DC"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "CO_RIC"
        Me.DataGridViewTextBoxColumn17.HeaderText = "CO_RIC"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "CO_NOTE"
        Me.DataGridViewTextBoxColumn18.HeaderText = "CO_NOTE"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "CO_AGENTE"
        Me.DataGridViewTextBoxColumn19.HeaderText = "CO_AGENTE"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "CO_INDIR"
        Me.DataGridViewTextBoxColumn20.HeaderText = "CO_INDIR"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "CO_PERSONA"
        Me.DataGridViewTextBoxColumn21.HeaderText = "CO_PERSONA"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'COCONFAPPDataGridViewCheckBoxColumn
        '
        Me.COCONFAPPDataGridViewCheckBoxColumn.DataPropertyName = "CO_CONFAPP"
        Me.COCONFAPPDataGridViewCheckBoxColumn.HeaderText = "Confermato"
        Me.COCONFAPPDataGridViewCheckBoxColumn.Name = "COCONFAPPDataGridViewCheckBoxColumn"
        Me.COCONFAPPDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'COSVOLTODataGridViewCheckBoxColumn
        '
        Me.COSVOLTODataGridViewCheckBoxColumn.DataPropertyName = "CO_SVOLTO"
        Me.COSVOLTODataGridViewCheckBoxColumn.HeaderText = "Svolto"
        Me.COSVOLTODataGridViewCheckBoxColumn.Name = "COSVOLTODataGridViewCheckBoxColumn"
        Me.COSVOLTODataGridViewCheckBoxColumn.ReadOnly = True
        '
        'COANNULLATO
        '
        Me.COANNULLATO.DataPropertyName = "CO_ANNULLATO"
        Me.COANNULLATO.HeaderText = "Annullato"
        Me.COANNULLATO.Name = "COANNULLATO"
        Me.COANNULLATO.ReadOnly = True
        '
        'CODESCDataGridViewTextBoxColumn
        '
        Me.CODESCDataGridViewTextBoxColumn.DataPropertyName = "CO_DESC"
        Me.CODESCDataGridViewTextBoxColumn.HeaderText = "Descrizione"
        Me.CODESCDataGridViewTextBoxColumn.Name = "CODESCDataGridViewTextBoxColumn"
        Me.CODESCDataGridViewTextBoxColumn.ReadOnly = True
        Me.CODESCDataGridViewTextBoxColumn.Width = 200
        '
        'CONOTEDataGridViewTextBoxColumn
        '
        Me.CONOTEDataGridViewTextBoxColumn.DataPropertyName = "CO_NOTE"
        Me.CONOTEDataGridViewTextBoxColumn.HeaderText = "Note"
        Me.CONOTEDataGridViewTextBoxColumn.Name = "CONOTEDataGridViewTextBoxColumn"
        Me.CONOTEDataGridViewTextBoxColumn.ReadOnly = True
        Me.CONOTEDataGridViewTextBoxColumn.Width = 200
        '
        'COINI1DataGridViewTextBoxColumn
        '
        Me.COINI1DataGridViewTextBoxColumn.DataPropertyName = "CO_INI1"
        Me.COINI1DataGridViewTextBoxColumn.HeaderText = "CO_INI1"
        Me.COINI1DataGridViewTextBoxColumn.Name = "COINI1DataGridViewTextBoxColumn"
        Me.COINI1DataGridViewTextBoxColumn.ReadOnly = True
        Me.COINI1DataGridViewTextBoxColumn.Visible = False
        '
        'COFIN1DataGridViewTextBoxColumn
        '
        Me.COFIN1DataGridViewTextBoxColumn.DataPropertyName = "CO_FIN1"
        Me.COFIN1DataGridViewTextBoxColumn.HeaderText = "CO_FIN1"
        Me.COFIN1DataGridViewTextBoxColumn.Name = "COFIN1DataGridViewTextBoxColumn"
        Me.COFIN1DataGridViewTextBoxColumn.ReadOnly = True
        Me.COFIN1DataGridViewTextBoxColumn.Visible = False
        '
        'COINI2DataGridViewTextBoxColumn
        '
        Me.COINI2DataGridViewTextBoxColumn.DataPropertyName = "CO_INI2"
        Me.COINI2DataGridViewTextBoxColumn.HeaderText = "CO_INI2"
        Me.COINI2DataGridViewTextBoxColumn.Name = "COINI2DataGridViewTextBoxColumn"
        Me.COINI2DataGridViewTextBoxColumn.ReadOnly = True
        Me.COINI2DataGridViewTextBoxColumn.Visible = False
        '
        'COFIN2DataGridViewTextBoxColumn
        '
        Me.COFIN2DataGridViewTextBoxColumn.DataPropertyName = "CO_FIN2"
        Me.COFIN2DataGridViewTextBoxColumn.HeaderText = "CO_FIN2"
        Me.COFIN2DataGridViewTextBoxColumn.Name = "COFIN2DataGridViewTextBoxColumn"
        Me.COFIN2DataGridViewTextBoxColumn.ReadOnly = True
        Me.COFIN2DataGridViewTextBoxColumn.Visible = False
        '
        'COREFIMMDataGridViewTextBoxColumn
        '
        Me.COREFIMMDataGridViewTextBoxColumn.DataPropertyName = "CO_PROFILO"
        Me.COREFIMMDataGridViewTextBoxColumn.HeaderText = "CO_PROFILO"
        Me.COREFIMMDataGridViewTextBoxColumn.Name = "COREFIMMDataGridViewTextBoxColumn"
        Me.COREFIMMDataGridViewTextBoxColumn.ReadOnly = True
        Me.COREFIMMDataGridViewTextBoxColumn.Visible = False
        '
        'COREFSOCDataGridViewTextBoxColumn
        '
        Me.COREFSOCDataGridViewTextBoxColumn.DataPropertyName = "CO_REFSOC"
        Me.COREFSOCDataGridViewTextBoxColumn.HeaderText = "CO_REFSOC"
        Me.COREFSOCDataGridViewTextBoxColumn.Name = "COREFSOCDataGridViewTextBoxColumn"
        Me.COREFSOCDataGridViewTextBoxColumn.ReadOnly = True
        Me.COREFSOCDataGridViewTextBoxColumn.Visible = False
        '
        'COTELDataGridViewTextBoxColumn
        '
        Me.COTELDataGridViewTextBoxColumn.DataPropertyName = "CO_TEL"
        Me.COTELDataGridViewTextBoxColumn.HeaderText = "CO_TEL"
        Me.COTELDataGridViewTextBoxColumn.Name = "COTELDataGridViewTextBoxColumn"
        Me.COTELDataGridViewTextBoxColumn.ReadOnly = True
        Me.COTELDataGridViewTextBoxColumn.Visible = False
        '
        'COINTERLCDataGridViewTextBoxColumn
        '
        Me.COINTERLCDataGridViewTextBoxColumn.DataPropertyName = "CO_INTERLC"
        Me.COINTERLCDataGridViewTextBoxColumn.HeaderText = "CO_INTERLC"
        Me.COINTERLCDataGridViewTextBoxColumn.Name = "COINTERLCDataGridViewTextBoxColumn"
        Me.COINTERLCDataGridViewTextBoxColumn.ReadOnly = True
        Me.COINTERLCDataGridViewTextBoxColumn.Visible = False
        '
        'COFONTEDataGridViewTextBoxColumn
        '
        Me.COFONTEDataGridViewTextBoxColumn.DataPropertyName = "CO_FONTE"
        Me.COFONTEDataGridViewTextBoxColumn.HeaderText = "CO_FONTE"
        Me.COFONTEDataGridViewTextBoxColumn.Name = "COFONTEDataGridViewTextBoxColumn"
        Me.COFONTEDataGridViewTextBoxColumn.ReadOnly = True
        Me.COFONTEDataGridViewTextBoxColumn.Visible = False
        '
        'CORICHI
        '
        Me.CORICHI.DataPropertyName = "CO_RICHI"
        Me.CORICHI.HeaderText = "CO_RICHI"
        Me.CORICHI.Name = "CORICHI"
        Me.CORICHI.ReadOnly = True
        Me.CORICHI.Visible = False
        '
        'CODESC2DataGridViewTextBoxColumn
        '
        Me.CODESC2DataGridViewTextBoxColumn.DataPropertyName = "CO_DESC2"
        Me.CODESC2DataGridViewTextBoxColumn.HeaderText = "CO_DESC2"
        Me.CODESC2DataGridViewTextBoxColumn.Name = "CODESC2DataGridViewTextBoxColumn"
        Me.CODESC2DataGridViewTextBoxColumn.ReadOnly = True
        Me.CODESC2DataGridViewTextBoxColumn.Visible = False
        '
        'COIDDataGridViewTextBoxColumn
        '
        Me.COIDDataGridViewTextBoxColumn.DataPropertyName = "CO_ID"
        Me.COIDDataGridViewTextBoxColumn.HeaderText = "CO_ID"
        Me.COIDDataGridViewTextBoxColumn.Name = "COIDDataGridViewTextBoxColumn"
        Me.COIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.COIDDataGridViewTextBoxColumn.Visible = False
        '
        'COTIPOAPPDataGridViewTextBoxColumn
        '
        Me.COTIPOAPPDataGridViewTextBoxColumn.DataPropertyName = "CO_TIPOAPP"
        Me.COTIPOAPPDataGridViewTextBoxColumn.HeaderText = "CO_TIPOAPP"
        Me.COTIPOAPPDataGridViewTextBoxColumn.Name = "COTIPOAPPDataGridViewTextBoxColumn"
        Me.COTIPOAPPDataGridViewTextBoxColumn.ReadOnly = True
        Me.COTIPOAPPDataGridViewTextBoxColumn.Visible = False
        '
        'Id
        '
        Me.Id.DataPropertyName = "id"
        Me.Id.HeaderText = "id"
        Me.Id.Name = "id"
        Me.Id.ReadOnly = True
        Me.Id.Visible = False
        '
        'CODCDataGridViewTextBoxColumn
        '
        Me.CODCDataGridViewTextBoxColumn.DataPropertyName = "CO_DC"
        Me.CODCDataGridViewTextBoxColumn.HeaderText = "CO_DC"
        Me.CODCDataGridViewTextBoxColumn.Name = "CODCDataGridViewTextBoxColumn"
        Me.CODCDataGridViewTextBoxColumn.ReadOnly = True
        Me.CODCDataGridViewTextBoxColumn.Visible = False
        '
        'CORICDataGridViewTextBoxColumn
        '
        Me.CORICDataGridViewTextBoxColumn.DataPropertyName = "CO_RIC"
        Me.CORICDataGridViewTextBoxColumn.HeaderText = "CO_RIC"
        Me.CORICDataGridViewTextBoxColumn.Name = "CORICDataGridViewTextBoxColumn"
        Me.CORICDataGridViewTextBoxColumn.ReadOnly = True
        Me.CORICDataGridViewTextBoxColumn.Visible = False
        '
        'COAGENTEDataGridViewTextBoxColumn
        '
        Me.COAGENTEDataGridViewTextBoxColumn.DataPropertyName = "CO_AGENTE"
        Me.COAGENTEDataGridViewTextBoxColumn.HeaderText = "CO_AGENTE"
        Me.COAGENTEDataGridViewTextBoxColumn.Name = "COAGENTEDataGridViewTextBoxColumn"
        Me.COAGENTEDataGridViewTextBoxColumn.ReadOnly = True
        Me.COAGENTEDataGridViewTextBoxColumn.Visible = False
        '
        'COINDIRDataGridViewTextBoxColumn
        '
        Me.COINDIRDataGridViewTextBoxColumn.DataPropertyName = "CO_INDIR"
        Me.COINDIRDataGridViewTextBoxColumn.HeaderText = "CO_INDIR"
        Me.COINDIRDataGridViewTextBoxColumn.Name = "COINDIRDataGridViewTextBoxColumn"
        Me.COINDIRDataGridViewTextBoxColumn.ReadOnly = True
        Me.COINDIRDataGridViewTextBoxColumn.Visible = False
        '
        'COPERSONADataGridViewTextBoxColumn
        '
        Me.COPERSONADataGridViewTextBoxColumn.DataPropertyName = "CO_PERSONA"
        Me.COPERSONADataGridViewTextBoxColumn.HeaderText = "CO_PERSONA"
        Me.COPERSONADataGridViewTextBoxColumn.Name = "COPERSONADataGridViewTextBoxColumn"
        Me.COPERSONADataGridViewTextBoxColumn.ReadOnly = True
        Me.COPERSONADataGridViewTextBoxColumn.Visible = False
        '
        'Dia_giorno
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(778, 364)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Dia_giorno"
        Me.Text = "Eventi "
        CType(Me.CONTATTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContattiDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_cont, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CONTATTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContattiDS As ContattiDS
    Friend WithEvents CONTATTITableAdapter As ContattiDSTableAdapters.CONTATTITableAdapter
    Friend WithEvents grd_cont As System.Windows.Forms.DataGridView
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents btn_ANN As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents COCONFAPPDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents COSVOLTODataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents COANNULLATO As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CODESCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONOTEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINI1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COFIN1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINI2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COFIN2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COREFIMMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COREFSOCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COTELDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINTERLCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COFONTEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CORICHI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODESC2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COTIPOAPPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CORICDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COAGENTEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COINDIRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COPERSONADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
