<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tb_promozioni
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
        Dim DataGridViewCellStyle169 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle170 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(tb_promozioni))
        Me.grd = New System.Windows.Forms.DataGridView()
        Me.Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROMNOME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROMDESCRI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROMDATA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROMOGGETTO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROMTEL = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PROMMAIL = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PROMPOSTA = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PROMIDMAIL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROMFB = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PROMTW = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TBPROMOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBpromo_DS = New tab_immo.TBpromo_DS()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.TB_PROMOTableAdapter = New tab_immo.TBpromo_DSTableAdapters.TB_PROMOTableAdapter()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBPROMOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBpromo_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grd
        '
        Me.grd.AutoGenerateColumns = False
        Me.grd.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id, Me.PROMNOME, Me.PROMDESCRI, Me.PROMDATA, Me.PROMOGGETTO, Me.PROMTEL, Me.PROMMAIL, Me.PROMPOSTA, Me.PROMIDMAIL, Me.PROMFB, Me.PROMTW})
        Me.grd.DataSource = Me.TBPROMOBindingSource
        Me.grd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd.Location = New System.Drawing.Point(0, 37)
        Me.grd.Name = "grd"
        Me.grd.Size = New System.Drawing.Size(664, 285)
        Me.grd.TabIndex = 134
        '
        'Id
        '
        Me.Id.DataPropertyName = "id"
        DataGridViewCellStyle169.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Id.DefaultCellStyle = DataGridViewCellStyle169
        Me.Id.HeaderText = "ID"
        Me.Id.Name = "Id"
        Me.Id.Visible = False
        Me.Id.Width = 60
        '
        'PROMNOME
        '
        Me.PROMNOME.DataPropertyName = "PROM_NOME"
        Me.PROMNOME.HeaderText = "Nome"
        Me.PROMNOME.Name = "PROMNOME"
        '
        'PROMDESCRI
        '
        Me.PROMDESCRI.DataPropertyName = "PROM_DESCRI"
        Me.PROMDESCRI.HeaderText = "Descrizione"
        Me.PROMDESCRI.Name = "PROMDESCRI"
        Me.PROMDESCRI.Width = 250
        '
        'PROMDATA
        '
        Me.PROMDATA.DataPropertyName = "PROM_DATA"
        DataGridViewCellStyle170.Format = "d"
        DataGridViewCellStyle170.NullValue = Nothing
        Me.PROMDATA.DefaultCellStyle = DataGridViewCellStyle170
        Me.PROMDATA.HeaderText = "Data"
        Me.PROMDATA.Name = "PROMDATA"
        Me.PROMDATA.Width = 80
        '
        'PROMOGGETTO
        '
        Me.PROMOGGETTO.DataPropertyName = "PROM_OGGETTO"
        Me.PROMOGGETTO.HeaderText = "Ogg. Email"
        Me.PROMOGGETTO.Name = "PROMOGGETTO"
        '
        'PROMTEL
        '
        Me.PROMTEL.DataPropertyName = "PROM_TEL"
        Me.PROMTEL.HeaderText = "Telefono"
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
        'PROMIDMAIL
        '
        Me.PROMIDMAIL.DataPropertyName = "PROM_IDMAIL"
        Me.PROMIDMAIL.HeaderText = "PROM_IDMAIL"
        Me.PROMIDMAIL.Name = "PROMIDMAIL"
        Me.PROMIDMAIL.ReadOnly = True
        Me.PROMIDMAIL.Visible = False
        '
        'PROMFB
        '
        Me.PROMFB.DataPropertyName = "PROM_FB"
        Me.PROMFB.HeaderText = "Facebook"
        Me.PROMFB.Name = "PROMFB"
        Me.PROMFB.Width = 60
        '
        'PROMTW
        '
        Me.PROMTW.DataPropertyName = "PROM_TW"
        Me.PROMTW.HeaderText = "Twitter"
        Me.PROMTW.Name = "PROMTW"
        Me.PROMTW.Width = 60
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
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_salva, Me.btn_help, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(664, 37)
        Me.ToolStrip1.TabIndex = 131
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btn_salva
        '
        Me.btn_salva.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_salva.Image = CType(resources.GetObject("btn_salva.Image"), System.Drawing.Image)
        Me.btn_salva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_salva.Name = "btn_salva"
        Me.btn_salva.Size = New System.Drawing.Size(34, 34)
        Me.btn_salva.Text = "6"
        Me.btn_salva.ToolTipText = "Salva"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(179, 34)
        Me.ToolStripLabel1.Text = "Elenco promozioni"
        '
        'TB_PROMOTableAdapter
        '
        Me.TB_PROMOTableAdapter.ClearBeforeFill = True
        '
        'btn_help
        '
        Me.btn_help.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btn_help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_help.Image = CType(resources.GetObject("btn_help.Image"), System.Drawing.Image)
        Me.btn_help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_help.Name = "btn_help"
        Me.btn_help.Size = New System.Drawing.Size(34, 34)
        Me.btn_help.Text = "Help"
        '
        'tb_promozioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(664, 322)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "tb_promozioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elenco promozioni"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBPROMOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBpromo_DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents grd As System.Windows.Forms.DataGridView
    Friend WithEvents TBpromo_DS As tab_immo.TBpromo_DS
    Friend WithEvents TBPROMOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TB_PROMOTableAdapter As tab_immo.TBpromo_DSTableAdapters.TB_PROMOTableAdapter
    Friend WithEvents Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROMNOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROMDESCRI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROMDATA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROMOGGETTO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROMTEL As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PROMMAIL As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PROMPOSTA As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PROMIDMAIL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROMFB As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PROMTW As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
End Class
