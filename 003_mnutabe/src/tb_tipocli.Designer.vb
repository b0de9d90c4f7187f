<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tb_tipocli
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
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(tb_tipocli))
        Me.TBTIPOCLIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TIPOCLIDataSet1 = New mnu_tabe.TIPOCLIDataSet1()
        Me.grd_tipo = New System.Windows.Forms.DataGridView()
        Me.TCIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TCDESC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.TB_TIPOCLITableAdapter = New mnu_tabe.TIPOCLIDataSet1TableAdapters.TB_TIPOCLITableAdapter()
        CType(Me.TBTIPOCLIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIPOCLIDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_tipo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TBTIPOCLIBindingSource
        '
        Me.TBTIPOCLIBindingSource.DataMember = "TB_TIPOCLI"
        Me.TBTIPOCLIBindingSource.DataSource = Me.TIPOCLIDataSet1
        '
        'TIPOCLIDataSet1
        '
        Me.TIPOCLIDataSet1.DataSetName = "TIPOCLIDataSet1"
        Me.TIPOCLIDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grd_tipo
        '
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.PowderBlue
        Me.grd_tipo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle33
        Me.grd_tipo.AutoGenerateColumns = False
        Me.grd_tipo.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd_tipo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_tipo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TCIDDataGridViewTextBoxColumn, Me.TCDESC})
        Me.grd_tipo.DataSource = Me.TBTIPOCLIBindingSource
        Me.grd_tipo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_tipo.Location = New System.Drawing.Point(0, 37)
        Me.grd_tipo.Name = "grd_tipo"
        Me.grd_tipo.Size = New System.Drawing.Size(336, 282)
        Me.grd_tipo.TabIndex = 134
        '
        'TCIDDataGridViewTextBoxColumn
        '
        Me.TCIDDataGridViewTextBoxColumn.DataPropertyName = "TC_ID"
        Me.TCIDDataGridViewTextBoxColumn.HeaderText = "TC_ID"
        Me.TCIDDataGridViewTextBoxColumn.Name = "TCIDDataGridViewTextBoxColumn"
        Me.TCIDDataGridViewTextBoxColumn.Visible = False
        '
        'TCDESC
        '
        Me.TCDESC.DataPropertyName = "TC_DESC"
        Me.TCDESC.HeaderText = "Descrizione"
        Me.TCDESC.MaxInputLength = 30
        Me.TCDESC.Name = "TCDESC"
        Me.TCDESC.Width = 200
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_salva, Me.ToolStripLabel1})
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
        Me.ToolStripLabel1.Size = New System.Drawing.Size(157, 34)
        Me.ToolStripLabel1.Text = "Tipologia Clienti"
        '
        'TB_TIPOCLITableAdapter
        '
        Me.TB_TIPOCLITableAdapter.ClearBeforeFill = True
        '
        'tb_tipocli
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(336, 319)
        Me.Controls.Add(Me.grd_tipo)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "tb_tipocli"
        Me.Text = "Tipologia Clienti"
        CType(Me.TBTIPOCLIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIPOCLIDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_tipo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents TIPOCLIDataSet1 As mnu_tabe.TIPOCLIDataSet1
    Friend WithEvents TBTIPOCLIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TB_TIPOCLITableAdapter As mnu_tabe.TIPOCLIDataSet1TableAdapters.TB_TIPOCLITableAdapter
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents grd_tipo As System.Windows.Forms.DataGridView
    Friend WithEvents TCIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TCDESC As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
