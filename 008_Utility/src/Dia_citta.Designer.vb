<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_citta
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
        Me.GEOCOMUNIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABELLEDataSet = New Utility.TABELLEDataSet()
        Me.GEO_COMUNITableAdapter = New Utility.TABELLEDataSetTableAdapters.GEO_COMUNITableAdapter()
        Me.grd_citta = New System.Windows.Forms.DataGridView()
        Me.COMUNE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAP2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.editCITTA = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.btn_annulla = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        CType(Me.GEOCOMUNIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABELLEDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_citta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GEOCOMUNIBindingSource
        '
        Me.GEOCOMUNIBindingSource.DataMember = "GEO_COMUNI"
        Me.GEOCOMUNIBindingSource.DataSource = Me.TABELLEDataSet
        '
        'TABELLEDataSet
        '
        Me.TABELLEDataSet.DataSetName = "TABELLEDataSet"
        Me.TABELLEDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GEO_COMUNITableAdapter
        '
        Me.GEO_COMUNITableAdapter.ClearBeforeFill = True
        '
        'grd_citta
        '
        Me.grd_citta.AllowUserToAddRows = False
        Me.grd_citta.AllowUserToDeleteRows = False
        Me.grd_citta.AutoGenerateColumns = False
        Me.grd_citta.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd_citta.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_citta.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COMUNE, Me.CAP2, Me.PR, Me.IDDataGridViewTextBoxColumn})
        Me.grd_citta.DataSource = Me.GEOCOMUNIBindingSource
        Me.grd_citta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_citta.Location = New System.Drawing.Point(0, 0)
        Me.grd_citta.Name = "grd_citta"
        Me.grd_citta.ReadOnly = True
        Me.grd_citta.Size = New System.Drawing.Size(419, 336)
        Me.grd_citta.TabIndex = 5
        '
        'COMUNE
        '
        Me.COMUNE.DataPropertyName = "COMUNE"
        Me.COMUNE.HeaderText = "Città"
        Me.COMUNE.Name = "COMUNE"
        Me.COMUNE.ReadOnly = True
        Me.COMUNE.Width = 200
        '
        'CAP2
        '
        Me.CAP2.DataPropertyName = "CAP"
        Me.CAP2.HeaderText = "CAP"
        Me.CAP2.Name = "CAP2"
        Me.CAP2.ReadOnly = True
        Me.CAP2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CAP2.Width = 80
        '
        'PR
        '
        Me.PR.DataPropertyName = "SIGLA"
        Me.PR.HeaderText = "Prov."
        Me.PR.Name = "PR"
        Me.PR.ReadOnly = True
        Me.PR.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PR.Width = 80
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.editCITTA)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(419, 58)
        Me.Panel1.TabIndex = 124
        '
        'editCITTA
        '
        Me.editCITTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCITTA.Location = New System.Drawing.Point(62, 20)
        Me.editCITTA.Name = "editCITTA"
        Me.editCITTA.Size = New System.Drawing.Size(212, 22)
        Me.editCITTA.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(12, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Città"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.btn_ok)
        Me.Panel2.Controls.Add(Me.btn_annulla)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 394)
        Me.Panel2.MaximumSize = New System.Drawing.Size(0, 34)
        Me.Panel2.MinimumSize = New System.Drawing.Size(0, 34)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(419, 34)
        Me.Panel2.TabIndex = 125
        '
        'btn_ok
        '
        Me.btn_ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ok.Location = New System.Drawing.Point(251, 6)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 2
        Me.btn_ok.Text = "OK"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'btn_annulla
        '
        Me.btn_annulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_annulla.Location = New System.Drawing.Point(332, 6)
        Me.btn_annulla.Name = "btn_annulla"
        Me.btn_annulla.Size = New System.Drawing.Size(75, 23)
        Me.btn_annulla.TabIndex = 1
        Me.btn_annulla.Text = "Annulla"
        Me.btn_annulla.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.grd_citta)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 58)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(419, 336)
        Me.Panel3.TabIndex = 126
        '
        'Dia_citta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(419, 428)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dia_citta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elenco comuni"
        CType(Me.GEOCOMUNIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABELLEDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_citta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TABELLEDataSet As Utility.TABELLEDataSet
    Friend WithEvents GEOCOMUNIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GEO_COMUNITableAdapter As Utility.TABELLEDataSetTableAdapters.GEO_COMUNITableAdapter
    Friend WithEvents grd_citta As System.Windows.Forms.DataGridView
    Friend WithEvents COMUNE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAP2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents editCITTA As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btn_annulla As System.Windows.Forms.Button
    Friend WithEvents btn_ok As System.Windows.Forms.Button

End Class
