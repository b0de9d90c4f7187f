<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_promozioni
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
        Me.grd_promo = New System.Windows.Forms.DataGridView()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.btn_annulla = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TBPROMOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBpromo_DS = New Utility.TBpromo_DS()
        Me.TB_PROMOTableAdapter = New Utility.TBpromo_DSTableAdapters.TB_PROMOTableAdapter()
        Me.Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROMNOME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROMDESCRI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROMDATA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROMTEL = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PROMMAIL = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PROMPOSTA = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PROMFB = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PROMTW = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PROMIDMAIL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grd_promo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.TBPROMOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBpromo_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grd_promo
        '
        Me.grd_promo.AllowUserToAddRows = False
        Me.grd_promo.AllowUserToDeleteRows = False
        Me.grd_promo.AutoGenerateColumns = False
        Me.grd_promo.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd_promo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_promo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id, Me.PROMNOME, Me.PROMDESCRI, Me.PROMDATA, Me.PROMTEL, Me.PROMMAIL, Me.PROMPOSTA, Me.PROMFB, Me.PROMTW, Me.PROMIDMAIL})
        Me.grd_promo.DataSource = Me.TBPROMOBindingSource
        Me.grd_promo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_promo.Location = New System.Drawing.Point(0, 0)
        Me.grd_promo.Name = "grd_promo"
        Me.grd_promo.ReadOnly = True
        Me.grd_promo.Size = New System.Drawing.Size(644, 223)
        Me.grd_promo.TabIndex = 0
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(476, 6)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 0
        Me.btn_ok.Text = "Ok"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'btn_annulla
        '
        Me.btn_annulla.Location = New System.Drawing.Point(557, 6)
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
        Me.Panel1.Size = New System.Drawing.Size(644, 39)
        Me.Panel1.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LawnGreen
        Me.Panel2.Controls.Add(Me.grd_promo)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(644, 223)
        Me.Panel2.TabIndex = 3
        '
        'TBPROMOBindingSource
        '
        Me.TBPROMOBindingSource.DataMember = "TB_PROMO"
        Me.TBPROMOBindingSource.DataSource = Me.TBpromo_DS
        '
        'TBpromo_DS
        '
        Me.TBpromo_DS.DataSetName = "TBpromo_DS"
        Me.TBpromo_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TB_PROMOTableAdapter
        '
        Me.TB_PROMOTableAdapter.ClearBeforeFill = True
        '
        'Id
        '
        Me.Id.DataPropertyName = "id"
        Me.Id.HeaderText = "id"
        Me.Id.Name = "ID"
        Me.Id.ReadOnly = True
        Me.Id.Visible = False
        '
        'PROMNOME
        '
        Me.PROMNOME.DataPropertyName = "PROM_NOME"
        Me.PROMNOME.HeaderText = "Nome"
        Me.PROMNOME.Name = "PROMNOME"
        Me.PROMNOME.ReadOnly = True
        '
        'PROMDESCRI
        '
        Me.PROMDESCRI.DataPropertyName = "PROM_DESCRI"
        Me.PROMDESCRI.HeaderText = "Descrizione"
        Me.PROMDESCRI.Name = "PROMDESCRI"
        Me.PROMDESCRI.ReadOnly = True
        Me.PROMDESCRI.Width = 200
        '
        'PROMDATA
        '
        Me.PROMDATA.DataPropertyName = "PROM_DATA"
        Me.PROMDATA.HeaderText = "Data"
        Me.PROMDATA.Name = "PROMDATA"
        Me.PROMDATA.ReadOnly = True
        Me.PROMDATA.Width = 80
        '
        'PROMTEL
        '
        Me.PROMTEL.DataPropertyName = "PROM_TEL"
        Me.PROMTEL.HeaderText = "Telefonica"
        Me.PROMTEL.Name = "PROMTEL"
        Me.PROMTEL.ReadOnly = True
        Me.PROMTEL.Width = 60
        '
        'PROMMAIL
        '
        Me.PROMMAIL.DataPropertyName = "PROM_MAIL"
        Me.PROMMAIL.HeaderText = "Mailing"
        Me.PROMMAIL.Name = "PROMMAIL"
        Me.PROMMAIL.ReadOnly = True
        Me.PROMMAIL.Width = 60
        '
        'PROMPOSTA
        '
        Me.PROMPOSTA.DataPropertyName = "PROM_POSTA"
        Me.PROMPOSTA.HeaderText = "Posta"
        Me.PROMPOSTA.Name = "PROMPOSTA"
        Me.PROMPOSTA.ReadOnly = True
        Me.PROMPOSTA.Width = 60
        '
        'PROMFB
        '
        Me.PROMFB.DataPropertyName = "PROM_FB"
        Me.PROMFB.HeaderText = "Facebook"
        Me.PROMFB.Name = "PROMFB"
        Me.PROMFB.ReadOnly = True
        '
        'PROMTW
        '
        Me.PROMTW.DataPropertyName = "PROM_TW"
        Me.PROMTW.HeaderText = "Twitter"
        Me.PROMTW.Name = "PROMTW"
        Me.PROMTW.ReadOnly = True
        '
        'PROMIDMAIL
        '
        Me.PROMIDMAIL.DataPropertyName = "PROM_IDMAIL"
        Me.PROMIDMAIL.HeaderText = "PROM_IDMAIL"
        Me.PROMIDMAIL.Name = "PROMIDMAIL"
        Me.PROMIDMAIL.ReadOnly = True
        Me.PROMIDMAIL.Visible = False
        '
        'Dia_promozioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(644, 262)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(660, 300)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(660, 300)
        Me.Name = "Dia_promozioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elenco promozioni"
        CType(Me.grd_promo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.TBPROMOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBpromo_DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd_promo As System.Windows.Forms.DataGridView
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_annulla As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TBpromo_DS As Utility.TBpromo_DS
    Friend WithEvents TBPROMOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TB_PROMOTableAdapter As Utility.TBpromo_DSTableAdapters.TB_PROMOTableAdapter
    Friend WithEvents Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROMNOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROMDESCRI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROMDATA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROMTEL As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PROMMAIL As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PROMPOSTA As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PROMFB As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PROMTW As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PROMIDMAIL As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
