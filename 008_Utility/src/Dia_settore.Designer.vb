<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_settore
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
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.btn_annulla = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TB_settore_DS = New Utility.TB_settore_DS()
        Me.TBSETTOREBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TB_SETTORETableAdapter = New Utility.TB_settore_DSTableAdapters.TB_SETTORETableAdapter()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SIDESC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grd_agenti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.TB_settore_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBSETTOREBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grd_agenti
        '
        Me.grd_agenti.AllowUserToAddRows = False
        Me.grd_agenti.AllowUserToDeleteRows = False
        Me.grd_agenti.AutoGenerateColumns = False
        Me.grd_agenti.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd_agenti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_agenti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.SIDESC})
        Me.grd_agenti.DataSource = Me.TBSETTOREBindingSource
        Me.grd_agenti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_agenti.Location = New System.Drawing.Point(0, 0)
        Me.grd_agenti.Name = "grd_agenti"
        Me.grd_agenti.ReadOnly = True
        Me.grd_agenti.Size = New System.Drawing.Size(384, 223)
        Me.grd_agenti.TabIndex = 0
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
        'TB_settore_DS
        '
        Me.TB_settore_DS.DataSetName = "TB_settore_DS"
        Me.TB_settore_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBSETTOREBindingSource
        '
        Me.TBSETTOREBindingSource.DataMember = "TB_SETTORE"
        Me.TBSETTOREBindingSource.DataSource = Me.TB_settore_DS
        '
        'TB_SETTORETableAdapter
        '
        Me.TB_SETTORETableAdapter.ClearBeforeFill = True
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Width = 60
        '
        'SIDESC
        '
        Me.SIDESC.DataPropertyName = "SI_DESC"
        Me.SIDESC.HeaderText = "Descrizione"
        Me.SIDESC.Name = "SIDESC"
        Me.SIDESC.ReadOnly = True
        Me.SIDESC.Width = 250
        '
        'Dia_settore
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
        Me.Name = "Dia_agenti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elenco settori"
        CType(Me.grd_agenti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.TB_settore_DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBSETTOREBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd_agenti As System.Windows.Forms.DataGridView
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_annulla As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TB_settore_DS As Utility.TB_settore_DS
    Friend WithEvents TBSETTOREBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TB_SETTORETableAdapter As Utility.TB_settore_DSTableAdapters.TB_SETTORETableAdapter
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SIDESC As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
