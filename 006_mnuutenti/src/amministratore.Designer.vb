<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class amministratore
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
        Me.btn_SALVA = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.grd = New System.Windows.Forms.DataGridView()
        Me.UTNOME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UTPASSWORD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UTATTIVO = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UTAMMINISTRATORE = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UTENTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UtentiDS = New mnu_utenti.UtentiDS()
        Me.UTENTITableAdapter = New mnu_utenti.UtentiDSTableAdapters.UTENTITableAdapter()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTENTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UtentiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_SALVA, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(420, 37)
        Me.ToolStrip1.TabIndex = 1
        '
        'btn_SALVA
        '
        Me.btn_SALVA.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btn_SALVA.Name = "btn_SALVA"
        Me.btn_SALVA.Text = "Salva"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "Amministratore"
        '
        'grd
        '
        Me.grd.AutoGenerateColumns = False
        Me.grd.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UTNOME, Me.UTPASSWORD, Me.UTATTIVO, Me.UTAMMINISTRATORE})
        Me.grd.DataSource = Me.UTENTIBindingSource
        Me.grd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd.Location = New System.Drawing.Point(0, 37)
        Me.grd.Name = "grd"
        Me.grd.Size = New System.Drawing.Size(420, 250)
        Me.grd.TabIndex = 2
        '
        'UTNOME
        '
        Me.UTNOME.DataPropertyName = "UT_NOME"
        Me.UTNOME.HeaderText = "Utente"
        Me.UTNOME.MaxInputLength = 15
        Me.UTNOME.Name = "UTNOME"
        '
        'UTPASSWORD
        '
        Me.UTPASSWORD.DataPropertyName = "UT_PASSWORD"
        Me.UTPASSWORD.HeaderText = "Password"
        Me.UTPASSWORD.MaxInputLength = 20
        Me.UTPASSWORD.Name = "UTPASSWORD"
        '
        'UTATTIVO
        '
        Me.UTATTIVO.DataPropertyName = "UT_ATTIVO"
        Me.UTATTIVO.HeaderText = "Attivo"
        Me.UTATTIVO.Name = "UTATTIVO"
        Me.UTATTIVO.Width = 60
        '
        'UTAMMINISTRATORE
        '
        Me.UTAMMINISTRATORE.DataPropertyName = "UT_AMMINISTRATORE"
        Me.UTAMMINISTRATORE.HeaderText = "Amministratore"
        Me.UTAMMINISTRATORE.Name = "UTAMMINISTRATORE"
        Me.UTAMMINISTRATORE.Width = 90
        '
        'UTENTIBindingSource
        '
        Me.UTENTIBindingSource.DataMember = "UTENTI"
        Me.UTENTIBindingSource.DataSource = Me.UtentiDS
        '
        'UtentiDS
        '
        Me.UtentiDS.DataSetName = "UtentiDS"
        Me.UtentiDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UTENTITableAdapter
        '
        Me.UTENTITableAdapter.ClearBeforeFill = True
        '
        'amministratore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(420, 287)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "amministratore"
        Me.Text = "Amministratore"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTENTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UtentiDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_SALVA As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents grd As System.Windows.Forms.DataGridView
    Friend WithEvents UTNOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UTPASSWORD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UTATTIVO As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents UTAMMINISTRATORE As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents UTENTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UtentiDS As mnu_utenti.UtentiDS
    Friend WithEvents UTENTITableAdapter As mnu_utenti.UtentiDSTableAdapters.UTENTITableAdapter
End Class
