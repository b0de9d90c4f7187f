<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tb_fascia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(tb_fascia))
        Me.grd = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TI_DESC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBFASCIABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TB_fascia_DS = New Utility.TB_fascia_DS()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.TB_FASCIATableAdapter = New Utility.TB_fascia_DSTableAdapters.TB_FASCIATableAdapter()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBFASCIABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_fascia_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grd
        '
        Me.grd.AutoGenerateColumns = False
        Me.grd.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.TI_DESC})
        Me.grd.DataSource = Me.TBFASCIABindingSource
        Me.grd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd.Location = New System.Drawing.Point(0, 37)
        Me.grd.Name = "grd"
        Me.grd.Size = New System.Drawing.Size(336, 282)
        Me.grd.TabIndex = 134
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'TI_DESC
        '
        Me.TI_DESC.DataPropertyName = "TI_DESC"
        Me.TI_DESC.HeaderText = "Fascia"
        Me.TI_DESC.MaxInputLength = 50
        Me.TI_DESC.Name = "TI_DESC"
        '
        'TBFASCIABindingSource
        '
        Me.TBFASCIABindingSource.DataMember = "TB_FASCIA"
        Me.TBFASCIABindingSource.DataSource = Me.TB_fascia_DS
        '
        'TB_fascia_DS
        '
        Me.TB_fascia_DS.DataSetName = "TB_fascia_DS"
        Me.TB_fascia_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_salva, Me.btn_help, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(336, 37)
        Me.ToolStrip1.TabIndex = 131
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btn_salva
        '
        Me.btn_salva.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_salva.Image = CType(resources.GetObject("btn_salva.Image"), System.Drawing.Image)
        Me.btn_salva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_salva.Name = "btn_salva"
        Me.btn_salva.Size = New System.Drawing.Size(34, 34)
        Me.btn_salva.Text = "6"
        Me.btn_salva.ToolTipText = "Salva"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(77, 34)
        Me.ToolStripLabel1.Text = "Fascia"
        '
        'TB_FASCIATableAdapter
        '
        Me.TB_FASCIATableAdapter.ClearBeforeFill = True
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
        'tb_fascia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(336, 319)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "tb_fascia"
        Me.Text = "Fascia"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBFASCIABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_fascia_DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents grd As System.Windows.Forms.DataGridView
    Friend WithEvents TB_fascia_DS As Utility.TB_fascia_DS
    Friend WithEvents TBFASCIABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TB_FASCIATableAdapter As Utility.TB_fascia_DSTableAdapters.TB_FASCIATableAdapter
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TI_DESC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
End Class
