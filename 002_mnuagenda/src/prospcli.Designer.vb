<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prospcli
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(prospcli))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.btn_stampa = New System.Windows.Forms.ToolStripButton()
        Me.btn_elimina = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.lblRAGCLI = New System.Windows.Forms.Label()
        Me.editRAGCLI = New System.Windows.Forms.TextBox()
        Me.editTIPO = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.lblCODCLI = New System.Windows.Forms.Label()
        Me.editCODCLI = New System.Windows.Forms.TextBox()
        Me.dt1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grd_propos = New System.Windows.Forms.DataGridView()
        Me.ACQSERDES = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ACQPREZZO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ACQDATA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ACQSERCOD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ACQCODCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNU_SERPRO = New System.Windows.Forms.ContextMenuStrip()
        Me.mnu_inspro = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_modpro = New System.Windows.Forms.ToolStripMenuItem()
        Me.TABACQBindingSource = New System.Windows.Forms.BindingSource()
        Me.TabacqDS = New mnu_agenda.TabacqDS()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TABACQTableAdapter = New mnu_agenda.TabacqDSTableAdapters.TABACQTableAdapter()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_propos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MNU_SERPRO.SuspendLayout()
        CType(Me.TABACQBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabacqDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_salva, Me.btn_stampa, Me.btn_elimina, Me.btn_help, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(740, 37)
        Me.ToolStrip1.TabIndex = 63
        Me.ToolStrip1.Text = "ToolStrip1"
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
        'btn_elimina
        '
        Me.btn_elimina.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_elimina.Image = CType(resources.GetObject("btn_elimina.Image"), System.Drawing.Image)
        Me.btn_elimina.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_elimina.Name = "btn_elimina"
        Me.btn_elimina.Size = New System.Drawing.Size(34, 34)
        Me.btn_elimina.Text = "Elimina"
        Me.btn_elimina.Visible = False
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(161, 34)
        Me.ToolStripLabel1.Text = "Acquisisci cliente"
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(0, 433)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.stb01, Me.StatusBarPanel2})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(740, 24)
        Me.stb00.SizingGrip = False
        Me.stb00.TabIndex = 64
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
        'lblRAGCLI
        '
        Me.lblRAGCLI.AutoSize = True
        Me.lblRAGCLI.BackColor = System.Drawing.Color.Transparent
        Me.lblRAGCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRAGCLI.ForeColor = System.Drawing.Color.Navy
        Me.lblRAGCLI.Location = New System.Drawing.Point(26, 87)
        Me.lblRAGCLI.Name = "lblRAGCLI"
        Me.lblRAGCLI.Size = New System.Drawing.Size(86, 16)
        Me.lblRAGCLI.TabIndex = 66
        Me.lblRAGCLI.Text = "Rag. Sociale"
        '
        'editRAGCLI
        '
        Me.editRAGCLI.BackColor = System.Drawing.Color.Gainsboro
        Me.editRAGCLI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editRAGCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editRAGCLI.Location = New System.Drawing.Point(113, 84)
        Me.editRAGCLI.MaxLength = 255
        Me.editRAGCLI.Name = "editRAGCLI"
        Me.editRAGCLI.Size = New System.Drawing.Size(300, 22)
        Me.editRAGCLI.TabIndex = 65
        '
        'editTIPO
        '
        Me.editTIPO.BackColor = System.Drawing.Color.Gainsboro
        Me.editTIPO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editTIPO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTIPO.Location = New System.Drawing.Point(113, 122)
        Me.editTIPO.MaxLength = 30
        Me.editTIPO.Name = "editTIPO"
        Me.editTIPO.Size = New System.Drawing.Size(152, 22)
        Me.editTIPO.TabIndex = 68
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Navy
        Me.Label51.Location = New System.Drawing.Point(26, 124)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(36, 16)
        Me.Label51.TabIndex = 67
        Me.Label51.Text = "Tipo"
        '
        'lblCODCLI
        '
        Me.lblCODCLI.AutoSize = True
        Me.lblCODCLI.BackColor = System.Drawing.Color.Transparent
        Me.lblCODCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCODCLI.ForeColor = System.Drawing.Color.Navy
        Me.lblCODCLI.Location = New System.Drawing.Point(26, 56)
        Me.lblCODCLI.Name = "lblCODCLI"
        Me.lblCODCLI.Size = New System.Drawing.Size(77, 16)
        Me.lblCODCLI.TabIndex = 70
        Me.lblCODCLI.Text = "Cod.Cliente"
        '
        'editCODCLI
        '
        Me.editCODCLI.BackColor = System.Drawing.Color.Gainsboro
        Me.editCODCLI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCODCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCODCLI.Location = New System.Drawing.Point(112, 53)
        Me.editCODCLI.Name = "editCODCLI"
        Me.editCODCLI.Size = New System.Drawing.Size(100, 22)
        Me.editCODCLI.TabIndex = 69
        '
        'dt1
        '
        Me.dt1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt1.Location = New System.Drawing.Point(396, 55)
        Me.dt1.Name = "dt1"
        Me.dt1.Size = New System.Drawing.Size(99, 20)
        Me.dt1.TabIndex = 71
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(246, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 16)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Data acquisizione"
        '
        'grd_propos
        '
        Me.grd_propos.AutoGenerateColumns = False
        Me.grd_propos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_propos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ACQSERDES, Me.ACQPREZZO, Me.ACQDATA, Me.ACQSERCOD, Me.ACQCODCLI})
        Me.grd_propos.ContextMenuStrip = Me.MNU_SERPRO
        Me.grd_propos.DataSource = Me.TABACQBindingSource
        Me.grd_propos.Location = New System.Drawing.Point(12, 187)
        Me.grd_propos.Name = "grd_propos"
        Me.grd_propos.Size = New System.Drawing.Size(709, 230)
        Me.grd_propos.TabIndex = 74
        '
        'ACQSERDES
        '
        Me.ACQSERDES.DataPropertyName = "ACQ_SERDES"
        Me.ACQSERDES.HeaderText = "Descrizione"
        Me.ACQSERDES.Name = "ACQSERDES"
        Me.ACQSERDES.ReadOnly = True
        Me.ACQSERDES.Width = 250
        '
        'ACQPREZZO
        '
        Me.ACQPREZZO.DataPropertyName = "ACQ_PREZZO"
        Me.ACQPREZZO.HeaderText = "Prezzo"
        Me.ACQPREZZO.Name = "ACQPREZZO"
        '
        'ACQDATA
        '
        Me.ACQDATA.DataPropertyName = "ACQ_DATA"
        Me.ACQDATA.HeaderText = "Data"
        Me.ACQDATA.Name = "ACQDATA"
        '
        'ACQSERCOD
        '
        Me.ACQSERCOD.DataPropertyName = "ACQ_SERCOD"
        Me.ACQSERCOD.HeaderText = "ACQ_SERCOD"
        Me.ACQSERCOD.Name = "ACQSERCOD"
        Me.ACQSERCOD.ReadOnly = True
        Me.ACQSERCOD.Visible = False
        '
        'ACQCODCLI
        '
        Me.ACQCODCLI.DataPropertyName = "ACQ_CODCLI"
        Me.ACQCODCLI.HeaderText = "ACQ_CODCLI"
        Me.ACQCODCLI.Name = "ACQCODCLI"
        Me.ACQCODCLI.ReadOnly = True
        Me.ACQCODCLI.Visible = False
        '
        'MNU_SERPRO
        '
        Me.MNU_SERPRO.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_inspro, Me.mnu_modpro})
        Me.MNU_SERPRO.Name = "MNU_SERPRO"
        Me.MNU_SERPRO.Size = New System.Drawing.Size(175, 48)
        '
        'mnu_inspro
        '
        Me.mnu_inspro.Name = "mnu_inspro"
        Me.mnu_inspro.Size = New System.Drawing.Size(174, 22)
        Me.mnu_inspro.Text = "Inserisci elemento"
        '
        'mnu_modpro
        '
        Me.mnu_modpro.Name = "mnu_modpro"
        Me.mnu_modpro.Size = New System.Drawing.Size(174, 22)
        Me.mnu_modpro.Text = "Modifica elemento"
        '
        'TABACQBindingSource
        '
        Me.TABACQBindingSource.DataMember = "TABACQ"
        Me.TABACQBindingSource.DataSource = Me.TabacqDS
        '
        'TabacqDS
        '
        Me.TabacqDS.DataSetName = "TabacqDS"
        Me.TabacqDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(12, 168)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(141, 16)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "Servizi o prodotti forniti"
        '
        'TABACQTableAdapter
        '
        Me.TABACQTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ACQ_CODCLI"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ACQ_CODCLI"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 250
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ACQ_SERCOD"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ACQ_SERCOD"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ACD_SERDES"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Descrizione"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 250
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ACQ_DATA"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ACQ_PREZZO"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Prezzo"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ACQ_DATA"
        Me.DataGridViewTextBoxColumn6.HeaderText = "ACQ_DATA"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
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
        'prospcli
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(740, 457)
        Me.Controls.Add(Me.grd_propos)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dt1)
        Me.Controls.Add(Me.lblCODCLI)
        Me.Controls.Add(Me.editCODCLI)
        Me.Controls.Add(Me.editTIPO)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.lblRAGCLI)
        Me.Controls.Add(Me.editRAGCLI)
        Me.Controls.Add(Me.stb00)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "prospcli"
        Me.Text = "Acquisisci cliente"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_propos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MNU_SERPRO.ResumeLayout(False)
        CType(Me.TABACQBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabacqDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_stampa As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_elimina As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents lblRAGCLI As System.Windows.Forms.Label
    Friend WithEvents editRAGCLI As System.Windows.Forms.TextBox
    Friend WithEvents editTIPO As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lblCODCLI As System.Windows.Forms.Label
    Friend WithEvents editCODCLI As System.Windows.Forms.TextBox
    Friend WithEvents dt1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grd_propos As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TabacqDS As mnu_agenda.TabacqDS
    Friend WithEvents TABACQBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABACQTableAdapter As mnu_agenda.TabacqDSTableAdapters.TABACQTableAdapter
    Friend WithEvents ACDSERDES As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MNU_SERPRO As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnu_inspro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_modpro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACQSERDES As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACQPREZZO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACQDATA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACQSERCOD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACQCODCLI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
End Class
