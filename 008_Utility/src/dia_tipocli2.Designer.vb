<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_tipocli2
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGridView
    Friend WithEvents TIPOCLIDataSet1 As Utility.TIPOCLIDataSet1
    Friend WithEvents TBTIPOCLIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TB_TIPOCLITableAdapter As Utility.TIPOCLIDataSet1TableAdapters.TB_TIPOCLITableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TCIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TCDESC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGrid1 = New System.Windows.Forms.DataGridView()
        Me.TCIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TCDESC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBTIPOCLIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TIPOCLIDataSet1 = New Utility.TIPOCLIDataSet1()
        Me.TB_TIPOCLITableAdapter = New Utility.TIPOCLIDataSet1TableAdapters.TB_TIPOCLITableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBTIPOCLIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIPOCLIDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_ok
        '
        Me.btn_ok.BackColor = System.Drawing.SystemColors.Control
        Me.btn_ok.Location = New System.Drawing.Point(95, 11)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(80, 30)
        Me.btn_ok.TabIndex = 1
        Me.btn_ok.Text = "Ok"
        Me.btn_ok.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Location = New System.Drawing.Point(181, 11)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 30)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "&Annulla"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'DataGrid1
        '
        Me.DataGrid1.AllowUserToAddRows = False
        Me.DataGrid1.AllowUserToDeleteRows = False
        Me.DataGrid1.AutoGenerateColumns = False
        Me.DataGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TCIDDataGridViewTextBoxColumn, Me.TCDESC})
        Me.DataGrid1.DataSource = Me.TBTIPOCLIBindingSource
        Me.DataGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid1.Location = New System.Drawing.Point(0, 0)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.Size = New System.Drawing.Size(284, 229)
        Me.DataGrid1.TabIndex = 3
        '
        'TCIDDataGridViewTextBoxColumn
        '
        Me.TCIDDataGridViewTextBoxColumn.DataPropertyName = "TC_ID"
        Me.TCIDDataGridViewTextBoxColumn.HeaderText = "Codice"
        Me.TCIDDataGridViewTextBoxColumn.Name = "TCIDDataGridViewTextBoxColumn"
        Me.TCIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.TCIDDataGridViewTextBoxColumn.Visible = False
        '
        'TCDESC
        '
        Me.TCDESC.DataPropertyName = "TC_DESC"
        Me.TCDESC.HeaderText = "Descrizione"
        Me.TCDESC.Name = "TCDESC"
        Me.TCDESC.ReadOnly = True
        Me.TCDESC.Width = 200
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
        'TB_TIPOCLITableAdapter
        '
        Me.TB_TIPOCLITableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.btn_ok)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 229)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 53)
        Me.Panel1.TabIndex = 4
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DataGrid1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(284, 229)
        Me.Panel2.TabIndex = 5
        '
        'Dia_tipocli2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(284, 282)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(300, 320)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(300, 320)
        Me.Name = "Dia_tipocli2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleziona tipologia clienti"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBTIPOCLIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIPOCLIDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
