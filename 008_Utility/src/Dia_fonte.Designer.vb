<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_fonte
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
        Me.grd_agenti = New System.Windows.Forms.DataGridView()
        Me.TBFONTEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBfonte_DS = New Utility.TBfonte_DS()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.btn_annulla = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TB_FONTETableAdapter = New Utility.TBfonte_DSTableAdapters.TB_FONTETableAdapter()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FONTEDES = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FONTEDESDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grd_agenti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBFONTEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBfonte_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'grd_agenti
        '
        Me.grd_agenti.AllowUserToAddRows = False
        Me.grd_agenti.AllowUserToDeleteRows = False
        Me.grd_agenti.AutoGenerateColumns = False
        Me.grd_agenti.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd_agenti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_agenti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.FONTEDES, Me.IDDataGridViewTextBoxColumn, Me.FONTEDESDataGridViewTextBoxColumn})
        Me.grd_agenti.DataSource = Me.TBFONTEBindingSource
        Me.grd_agenti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_agenti.Location = New System.Drawing.Point(0, 0)
        Me.grd_agenti.Name = "grd_agenti"
        Me.grd_agenti.ReadOnly = True
        Me.grd_agenti.Size = New System.Drawing.Size(384, 223)
        Me.grd_agenti.TabIndex = 0
        '
        'TBFONTEBindingSource
        '
        Me.TBFONTEBindingSource.DataMember = "TB_FONTE"
        Me.TBFONTEBindingSource.DataSource = Me.TBfonte_DS
        '
        'TBfonte_DS
        '
        Me.TBfonte_DS.DataSetName = "TBfonte_DS"
        Me.TBfonte_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(215, 8)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 0
        Me.btn_ok.Text = "Ok"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'btn_annulla
        '
        Me.btn_annulla.Location = New System.Drawing.Point(296, 8)
        Me.btn_annulla.Name = "btn_annulla"
        Me.btn_annulla.Size = New System.Drawing.Size(75, 23)
        Me.btn_annulla.TabIndex = 1
        Me.btn_annulla.Text = "Annulla"
        Me.btn_annulla.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.btn_annulla)
        Me.Panel1.Controls.Add(Me.btn_ok)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 223)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(384, 39)
        Me.Panel1.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LawnGreen
        Me.Panel2.Controls.Add(Me.grd_agenti)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(384, 223)
        Me.Panel2.TabIndex = 3
        '
        'TB_FONTETableAdapter
        '
        Me.TB_FONTETableAdapter.ClearBeforeFill = True
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        '
        'FONTEDES
        '
        Me.FONTEDES.DataPropertyName = "FONTEDES"
        Me.FONTEDES.HeaderText = "Descrizione"
        Me.FONTEDES.Name = "FONTEDES"
        Me.FONTEDES.ReadOnly = True
        Me.FONTEDES.Width = 300
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'FONTEDESDataGridViewTextBoxColumn
        '
        Me.FONTEDESDataGridViewTextBoxColumn.DataPropertyName = "FONTEDES"
        Me.FONTEDESDataGridViewTextBoxColumn.HeaderText = "FONTEDES"
        Me.FONTEDESDataGridViewTextBoxColumn.Name = "FONTEDESDataGridViewTextBoxColumn"
        Me.FONTEDESDataGridViewTextBoxColumn.ReadOnly = True
        Me.FONTEDESDataGridViewTextBoxColumn.Visible = False
        '
        'Dia_fonte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(384, 262)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(400, 300)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(400, 300)
        Me.Name = "Dia_fonte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elenco fonte"
        CType(Me.grd_agenti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBFONTEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBfonte_DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd_agenti As System.Windows.Forms.DataGridView
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_annulla As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TBfonte_DS As Utility.TBfonte_DS
    Friend WithEvents TBFONTEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TB_FONTETableAdapter As Utility.TBfonte_DSTableAdapters.TB_FONTETableAdapter
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FONTEDES As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FONTEDESDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
