<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_servizi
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
        Me.grd_servizi = New System.Windows.Forms.DataGridView()
        Me.TBSERVIZIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBservizi_DS = New Utility.TBservizi_DS()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.btn_annulla = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TB_SERVIZITableAdapter = New Utility.TBservizi_DSTableAdapters.TB_SERVIZITableAdapter()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSSERVIZIO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSDESCRI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grd_servizi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBSERVIZIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBservizi_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'grd_servizi
        '
        Me.grd_servizi.AllowUserToAddRows = False
        Me.grd_servizi.AllowUserToDeleteRows = False
        Me.grd_servizi.AutoGenerateColumns = False
        Me.grd_servizi.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd_servizi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_servizi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.TSSERVIZIO, Me.TSDESCRI})
        Me.grd_servizi.DataSource = Me.TBSERVIZIBindingSource
        Me.grd_servizi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_servizi.Location = New System.Drawing.Point(0, 0)
        Me.grd_servizi.Name = "grd_servizi"
        Me.grd_servizi.ReadOnly = True
        Me.grd_servizi.Size = New System.Drawing.Size(584, 223)
        Me.grd_servizi.TabIndex = 0
        '
        'TBSERVIZIBindingSource
        '
        Me.TBSERVIZIBindingSource.DataMember = "TB_SERVIZI"
        Me.TBSERVIZIBindingSource.DataSource = Me.TBservizi_DS
        '
        'TBservizi_DS
        '
        Me.TBservizi_DS.DataSetName = "TBservizi_DS"
        Me.TBservizi_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(418, 7)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 0
        Me.btn_ok.Text = "Ok"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'btn_annulla
        '
        Me.btn_annulla.Location = New System.Drawing.Point(499, 7)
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
        Me.Panel1.Size = New System.Drawing.Size(584, 39)
        Me.Panel1.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LawnGreen
        Me.Panel2.Controls.Add(Me.grd_servizi)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(584, 223)
        Me.Panel2.TabIndex = 3
        '
        'TB_SERVIZITableAdapter
        '
        Me.TB_SERVIZITableAdapter.ClearBeforeFill = True
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Width = 60
        '
        'TSSERVIZIO
        '
        Me.TSSERVIZIO.DataPropertyName = "TS_SERVIZIO"
        Me.TSSERVIZIO.HeaderText = "Servizio"
        Me.TSSERVIZIO.Name = "TSSERVIZIO"
        Me.TSSERVIZIO.ReadOnly = True
        Me.TSSERVIZIO.Width = 140
        '
        'TSDESCRI
        '
        Me.TSDESCRI.DataPropertyName = "TS_DESCRI"
        Me.TSDESCRI.HeaderText = "Descrizione"
        Me.TSDESCRI.Name = "TSDESCRI"
        Me.TSDESCRI.ReadOnly = True
        Me.TSDESCRI.Width = 300
        '
        'Dia_servizi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(584, 262)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(600, 300)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 300)
        Me.Name = "Dia_servizi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elenco servizi"
        CType(Me.grd_servizi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBSERVIZIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBservizi_DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd_servizi As System.Windows.Forms.DataGridView
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_annulla As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TBservizi_DS As Utility.TBservizi_DS
    Friend WithEvents TBSERVIZIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TB_SERVIZITableAdapter As Utility.TBservizi_DSTableAdapters.TB_SERVIZITableAdapter
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSSERVIZIO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSDESCRI As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
