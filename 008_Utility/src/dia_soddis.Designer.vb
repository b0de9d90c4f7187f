<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_soddis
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
        Me.grd_agenti = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SODESC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBSODDISBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBsoddisf_DS = New Utility.TBsoddisf_DS()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.btn_annulla = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TB_SODDISTableAdapter = New Utility.TBsoddisf_DSTableAdapters.TB_SODDISTableAdapter()
        CType(Me.grd_agenti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBSODDISBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBsoddisf_DS, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.grd_agenti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.SODESC})
        Me.grd_agenti.DataSource = Me.TBSODDISBindingSource
        Me.grd_agenti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_agenti.Location = New System.Drawing.Point(0, 0)
        Me.grd_agenti.Name = "grd_agenti"
        Me.grd_agenti.ReadOnly = True
        Me.grd_agenti.Size = New System.Drawing.Size(384, 223)
        Me.grd_agenti.TabIndex = 0
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Width = 60
        '
        'SODESC
        '
        Me.SODESC.DataPropertyName = "SO_DESC"
        Me.SODESC.HeaderText = "Descrizione"
        Me.SODESC.Name = "SODESC"
        Me.SODESC.ReadOnly = True
        Me.SODESC.Width = 250
        '
        'TBSODDISBindingSource
        '
        Me.TBSODDISBindingSource.DataMember = "TB_SODDIS"
        Me.TBSODDISBindingSource.DataSource = Me.TBsoddisf_DS
        '
        'TBsoddisf_DS
        '
        Me.TBsoddisf_DS.DataSetName = "TBsoddisf_DS"
        Me.TBsoddisf_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TB_SODDISTableAdapter
        '
        Me.TB_SODDISTableAdapter.ClearBeforeFill = True
        '
        'Dia_soddis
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
        Me.Name = "Dia_soddis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Soddisfazione"
        CType(Me.grd_agenti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBSODDISBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBsoddisf_DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd_agenti As System.Windows.Forms.DataGridView
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_annulla As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TBsoddisf_DS As Utility.TBsoddisf_DS
    Friend WithEvents TBSODDISBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TB_SODDISTableAdapter As Utility.TBsoddisf_DSTableAdapters.TB_SODDISTableAdapter
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SODESC As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
