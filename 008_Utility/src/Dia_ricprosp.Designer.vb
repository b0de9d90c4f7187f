<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_ricprosp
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
    'Non modificarla nella finestra dell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.grd_clienti = New System.Windows.Forms.DataGridView()
        Me.CODCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RAGCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RAGCLI2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CITCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EMAIL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EMAIL1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EMAIL2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EMAIL3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROSPECTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProspectDS = New Utility.ProspectDS()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblRAGCLI = New System.Windows.Forms.Label()
        Me.editRAGCLI = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PROSPECTTableAdapter = New Utility.ProspectDSTableAdapters.CLIENTITableAdapter()
        Me.fl_WEB = New System.Windows.Forms.RadioButton()
        Me.fl_ALFA = New System.Windows.Forms.RadioButton()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.grd_clienti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PROSPECTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProspectDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(776, 28)
        Me.ToolStrip1.TabIndex = 62
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(136, 25)
        Me.ToolStripLabel1.Text = "Ricerca Clienti"
        '
        'grd_clienti
        '
        Me.grd_clienti.AllowUserToAddRows = False
        Me.grd_clienti.AllowUserToDeleteRows = False
        Me.grd_clienti.AutoGenerateColumns = False
        Me.grd_clienti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_clienti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CODCLI, Me.RAGCLI, Me.RAGCLI2, Me.CITCLI, Me.EMAIL, Me.EMAIL1, Me.EMAIL2, Me.EMAIL3})
        Me.grd_clienti.DataSource = Me.PROSPECTBindingSource
        Me.grd_clienti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_clienti.Location = New System.Drawing.Point(0, 0)
        Me.grd_clienti.Name = "grd_clienti"
        Me.grd_clienti.ReadOnly = True
        Me.grd_clienti.Size = New System.Drawing.Size(776, 355)
        Me.grd_clienti.TabIndex = 63
        '
        'CODCLI
        '
        Me.CODCLI.DataPropertyName = "CODCLI"
        Me.CODCLI.HeaderText = "Cod. Cli."
        Me.CODCLI.Name = "CODCLI"
        Me.CODCLI.ReadOnly = True
        Me.CODCLI.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'RAGCLI
        '
        Me.RAGCLI.DataPropertyName = "RAGCLI"
        Me.RAGCLI.HeaderText = "Ragione Sociale"
        Me.RAGCLI.Name = "RAGCLI"
        Me.RAGCLI.ReadOnly = True
        Me.RAGCLI.Width = 200
        '
        'RAGCLI2
        '
        Me.RAGCLI2.DataPropertyName = "RAGCLI2"
        Me.RAGCLI2.HeaderText = ""
        Me.RAGCLI2.Name = "RAGCLI2"
        Me.RAGCLI2.ReadOnly = True
        Me.RAGCLI2.Visible = False
        '
        'CITCLI
        '
        Me.CITCLI.DataPropertyName = "CITCLI"
        Me.CITCLI.HeaderText = "Città"
        Me.CITCLI.Name = "CITCLI"
        Me.CITCLI.ReadOnly = True
        Me.CITCLI.Width = 150
        '
        'EMAIL
        '
        Me.EMAIL.DataPropertyName = "EMAIL"
        Me.EMAIL.HeaderText = "EMAIL"
        Me.EMAIL.Name = "EMAIL"
        Me.EMAIL.ReadOnly = True
        '
        'EMAIL1
        '
        Me.EMAIL1.DataPropertyName = "EMAIL1"
        Me.EMAIL1.HeaderText = "EMAIL1"
        Me.EMAIL1.Name = "EMAIL1"
        Me.EMAIL1.ReadOnly = True
        '
        'EMAIL2
        '
        Me.EMAIL2.DataPropertyName = "EMAIL2"
        Me.EMAIL2.HeaderText = "EMAIL2"
        Me.EMAIL2.Name = "EMAIL2"
        Me.EMAIL2.ReadOnly = True
        '
        'EMAIL3
        '
        Me.EMAIL3.DataPropertyName = "EMAIL3"
        Me.EMAIL3.HeaderText = "EMAIL3"
        Me.EMAIL3.Name = "EMAIL3"
        Me.EMAIL3.ReadOnly = True
        '
        'PROSPECTBindingSource
        '
        Me.PROSPECTBindingSource.DataMember = "CLIENTI"
        Me.PROSPECTBindingSource.DataSource = Me.ProspectDS
        '
        'ProspectDS
        '
        Me.ProspectDS.DataSetName = "ProspectDS"
        Me.ProspectDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(0, 480)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.stb01, Me.StatusBarPanel2})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(776, 24)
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(776, 97)
        Me.Panel1.TabIndex = 65
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.fl_WEB)
        Me.GroupBox1.Controls.Add(Me.fl_ALFA)
        Me.GroupBox1.Controls.Add(Me.lblRAGCLI)
        Me.GroupBox1.Controls.Add(Me.editRAGCLI)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(760, 76)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'lblRAGCLI
        '
        Me.lblRAGCLI.AutoSize = True
        Me.lblRAGCLI.BackColor = System.Drawing.Color.Transparent
        Me.lblRAGCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRAGCLI.ForeColor = System.Drawing.Color.Navy
        Me.lblRAGCLI.Location = New System.Drawing.Point(14, 31)
        Me.lblRAGCLI.Name = "lblRAGCLI"
        Me.lblRAGCLI.Size = New System.Drawing.Size(68, 13)
        Me.lblRAGCLI.TabIndex = 42
        Me.lblRAGCLI.Text = "Rag. Sociale"
        '
        'editRAGCLI
        '
        Me.editRAGCLI.BackColor = System.Drawing.Color.Gainsboro
        Me.editRAGCLI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editRAGCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editRAGCLI.Location = New System.Drawing.Point(104, 31)
        Me.editRAGCLI.MaxLength = 40
        Me.editRAGCLI.Name = "editRAGCLI"
        Me.editRAGCLI.Size = New System.Drawing.Size(358, 20)
        Me.editRAGCLI.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGreen
        Me.Panel2.Controls.Add(Me.grd_clienti)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 125)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(776, 355)
        Me.Panel2.TabIndex = 66
        '
        'PROSPECTTableAdapter
        '
        Me.PROSPECTTableAdapter.ClearBeforeFill = True
        '
        'fl_WEB
        '
        Me.fl_WEB.AutoSize = True
        Me.fl_WEB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_WEB.Location = New System.Drawing.Point(584, 34)
        Me.fl_WEB.Name = "fl_WEB"
        Me.fl_WEB.Size = New System.Drawing.Size(48, 17)
        Me.fl_WEB.TabIndex = 103
        Me.fl_WEB.Text = "Web"
        Me.fl_WEB.UseVisualStyleBackColor = True
        '
        'fl_ALFA
        '
        Me.fl_ALFA.AutoSize = True
        Me.fl_ALFA.Checked = True
        Me.fl_ALFA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_ALFA.Location = New System.Drawing.Point(488, 34)
        Me.fl_ALFA.Name = "fl_ALFA"
        Me.fl_ALFA.Size = New System.Drawing.Size(72, 17)
        Me.fl_ALFA.TabIndex = 102
        Me.fl_ALFA.TabStop = True
        Me.fl_ALFA.Text = "Alfabetico"
        Me.fl_ALFA.UseVisualStyleBackColor = True
        '
        'Dia_ricprosp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(776, 504)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.stb00)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "Dia_ricprosp"
        Me.Text = "Ricerca Clienti"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.grd_clienti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PROSPECTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProspectDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents grd_clienti As System.Windows.Forms.DataGridView
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblRAGCLI As System.Windows.Forms.Label
    Friend WithEvents editRAGCLI As System.Windows.Forms.TextBox
    Friend WithEvents ProspectDS As Utility.ProspectDS
    Friend WithEvents PROSPECTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PROSPECTTableAdapter As Utility.ProspectDSTableAdapters.CLIENTITableAdapter
    Friend WithEvents CODCLI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RAGCLI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RAGCLI2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CITCLI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMAIL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMAIL1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMAIL2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMAIL3 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents fl_WEB As System.Windows.Forms.RadioButton
    Friend WithEvents fl_ALFA As System.Windows.Forms.RadioButton
End Class
