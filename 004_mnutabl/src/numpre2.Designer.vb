<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class numpre2
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.editNUMCLI = New System.Windows.Forms.TextBox()
        Me.editNUMAGE = New System.Windows.Forms.TextBox()
        Me.CODCLIENTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NumcliDS = New mnu_tabe.NumcliDS()
        Me.CodAgeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CodAgeDS = New mnu_tabl.CodAgeDS()
        Me.CODCLIENTITableAdapter = New mnu_tabe.NumcliDSTableAdapters.CODCLIENTITableAdapter()
        Me.CODAGENTITableAdapter = New mnu_tabl.CodAgeDSTableAdapters.CODAGENTITableAdapter()
        CType(Me.CODCLIENTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumcliDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodAgeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodAgeDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_salva, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(300, 37)
        Me.ToolStrip1.TabIndex = 0
        '
        'btn_salva
        '
        Me.btn_salva.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btn_salva.Name = "btn_salva"
        Me.btn_salva.Text = "Salva"
        Me.btn_salva.ToolTipText = "Salva"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "Progressivi"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(20, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Clienti"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(20, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Agenti"
        '
        'editNUMCLI
        '
        Me.editNUMCLI.BackColor = System.Drawing.Color.Gainsboro
        Me.editNUMCLI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CODCLIENTIBindingSource, "NUMCLI", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editNUMCLI.Location = New System.Drawing.Point(120, 57)
        Me.editNUMCLI.Name = "editNUMCLI"
        Me.editNUMCLI.Size = New System.Drawing.Size(80, 20)
        Me.editNUMCLI.TabIndex = 1
        '
        'editNUMAGE
        '
        Me.editNUMAGE.BackColor = System.Drawing.Color.Gainsboro
        Me.editNUMAGE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CodAgeBindingSource, "NUMAGE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editNUMAGE.Location = New System.Drawing.Point(120, 92)
        Me.editNUMAGE.Name = "editNUMAGE"
        Me.editNUMAGE.Size = New System.Drawing.Size(80, 20)
        Me.editNUMAGE.TabIndex = 2
        '
        'CODCLIENTIBindingSource
        '
        Me.CODCLIENTIBindingSource.DataMember = "CODCLIENTI"
        Me.CODCLIENTIBindingSource.DataSource = Me.NumcliDS
        '
        'NumcliDS
        '
        Me.NumcliDS.DataSetName = "NumcliDS"
        Me.NumcliDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CodAgeBindingSource
        '
        Me.CodAgeBindingSource.DataMember = "CODAGENTI"
        Me.CodAgeBindingSource.DataSource = Me.CodAgeDS
        '
        'CodAgeDS
        '
        Me.CodAgeDS.DataSetName = "CodAgeDS"
        Me.CodAgeDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CODCLIENTITableAdapter
        '
        Me.CODCLIENTITableAdapter.ClearBeforeFill = True
        '
        'CODAGENTITableAdapter
        '
        Me.CODAGENTITableAdapter.ClearBeforeFill = True
        '
        'numpre2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(300, 140)
        Me.Controls.Add(Me.editNUMAGE)
        Me.Controls.Add(Me.editNUMCLI)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "numpre2"
        Me.Text = "Progressivi"
        CType(Me.CODCLIENTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumcliDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodAgeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodAgeDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editNUMCLI As System.Windows.Forms.TextBox
    Friend WithEvents editNUMAGE As System.Windows.Forms.TextBox
    Friend WithEvents CODCLIENTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NumcliDS As mnu_tabe.NumcliDS
    Friend WithEvents CodAgeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodAgeDS As mnu_tabl.CodAgeDS
    Friend WithEvents CODCLIENTITableAdapter As mnu_tabe.NumcliDSTableAdapters.CODCLIENTITableAdapter
    Friend WithEvents CODAGENTITableAdapter As mnu_tabl.CodAgeDSTableAdapters.CODAGENTITableAdapter
End Class
