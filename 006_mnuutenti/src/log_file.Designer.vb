<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class log_file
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.grd = New System.Windows.Forms.DataGridView()
        Me.LOGUTENTE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOGDATA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOGORA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOGDES = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogDS = New mnu_utenti.LogDS()
        Me.LOGTableAdapter = New mnu_utenti.LogDSTableAdapters.LOGTableAdapter()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(560, 37)
        Me.ToolStrip1.TabIndex = 1
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "File di log"
        '
        'grd
        '
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AutoGenerateColumns = False
        Me.grd.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LOGUTENTE, Me.LOGDATA, Me.LOGORA, Me.LOGDES})
        Me.grd.DataSource = Me.LOGBindingSource
        Me.grd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd.Location = New System.Drawing.Point(0, 37)
        Me.grd.Name = "grd"
        Me.grd.ReadOnly = True
        Me.grd.Size = New System.Drawing.Size(560, 320)
        Me.grd.TabIndex = 2
        '
        'LOGUTENTE
        '
        Me.LOGUTENTE.DataPropertyName = "LOG_UTENTE"
        Me.LOGUTENTE.HeaderText = "Utente"
        Me.LOGUTENTE.Name = "LOGUTENTE"
        '
        'LOGDATA
        '
        Me.LOGDATA.DataPropertyName = "LOG_DATA"
        DataGridViewCellStyle1.Format = "d"
        Me.LOGDATA.DefaultCellStyle = DataGridViewCellStyle1
        Me.LOGDATA.HeaderText = "Data"
        Me.LOGDATA.Name = "LOGDATA"
        Me.LOGDATA.Width = 80
        '
        'LOGORA
        '
        Me.LOGORA.DataPropertyName = "LOG_ORA"
        Me.LOGORA.HeaderText = "Ora"
        Me.LOGORA.Name = "LOGORA"
        Me.LOGORA.Width = 50
        '
        'LOGDES
        '
        Me.LOGDES.DataPropertyName = "LOG_DES"
        Me.LOGDES.HeaderText = "Descrizione"
        Me.LOGDES.Name = "LOGDES"
        Me.LOGDES.Width = 280
        '
        'LOGBindingSource
        '
        Me.LOGBindingSource.DataMember = "LOG"
        Me.LOGBindingSource.DataSource = Me.LogDS
        '
        'LogDS
        '
        Me.LogDS.DataSetName = "LogDS"
        Me.LogDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LOGTableAdapter
        '
        Me.LOGTableAdapter.ClearBeforeFill = True
        '
        'log_file
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(560, 357)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "log_file"
        Me.Text = "File di log"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents grd As System.Windows.Forms.DataGridView
    Friend WithEvents LOGUTENTE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOGDATA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOGORA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOGDES As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LogDS As mnu_utenti.LogDS
    Friend WithEvents LOGTableAdapter As mnu_utenti.LogDSTableAdapters.LOGTableAdapter
End Class
