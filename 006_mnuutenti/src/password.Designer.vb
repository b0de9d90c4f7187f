<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class password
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(password))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_SALVA = New System.Windows.Forms.ToolStripButton()
        Me.editUTPASSWORD = New System.Windows.Forms.TextBox()
        Me.UTENTIBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.UtentiDS = New mnu_utenti.UtentiDS()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UTENTITableAdapter = New mnu_utenti.UtentiDSTableAdapters.UTENTITableAdapter()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_image = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.confpass = New System.Windows.Forms.TextBox()
        Me.editUTNOME = New System.Windows.Forms.Label()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.UTENTIBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UtentiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_SALVA, Me.btn_help, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(323, 37)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btn_SALVA
        '
        Me.btn_SALVA.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_SALVA.Image = CType(resources.GetObject("btn_SALVA.Image"), System.Drawing.Image)
        Me.btn_SALVA.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_SALVA.Name = "btn_SALVA"
        Me.btn_SALVA.Size = New System.Drawing.Size(34, 34)
        Me.btn_SALVA.Text = "Salva"
        '
        'editUTPASSWORD
        '
        Me.editUTPASSWORD.BackColor = System.Drawing.Color.Gainsboro
        Me.editUTPASSWORD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editUTPASSWORD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UTENTIBindingSource1, "UT_PASSWORD", True))
        Me.editUTPASSWORD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editUTPASSWORD.Location = New System.Drawing.Point(169, 65)
        Me.editUTPASSWORD.MaxLength = 20
        Me.editUTPASSWORD.Name = "editUTPASSWORD"
        Me.editUTPASSWORD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.editUTPASSWORD.Size = New System.Drawing.Size(100, 22)
        Me.editUTPASSWORD.TabIndex = 1
        '
        'UTENTIBindingSource1
        '
        Me.UTENTIBindingSource1.DataMember = "UTENTI"
        Me.UTENTIBindingSource1.DataSource = Me.UtentiDS
        '
        'UtentiDS
        '
        Me.UtentiDS.DataSetName = "UtentiDS"
        Me.UtentiDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(19, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Password"
        '
        'UTENTITableAdapter
        '
        Me.UTENTITableAdapter.ClearBeforeFill = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(19, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Utente"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.lbl_image)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.confpass)
        Me.Panel1.Controls.Add(Me.editUTNOME)
        Me.Panel1.Controls.Add(Me.editUTPASSWORD)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(323, 195)
        Me.Panel1.TabIndex = 5
        '
        'lbl_image
        '
        Me.lbl_image.AutoSize = True
        Me.lbl_image.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_image.ForeColor = System.Drawing.Color.White
        Me.lbl_image.Location = New System.Drawing.Point(141, 153)
        Me.lbl_image.Name = "lbl_image"
        Me.lbl_image.Size = New System.Drawing.Size(16, 24)
        Me.lbl_image.TabIndex = 8
        Me.lbl_image.Text = "."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(23, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Conferma Password"
        '
        'confpass
        '
        Me.confpass.BackColor = System.Drawing.Color.Gainsboro
        Me.confpass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.confpass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.confpass.Location = New System.Drawing.Point(169, 110)
        Me.confpass.MaxLength = 20
        Me.confpass.Name = "confpass"
        Me.confpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.confpass.Size = New System.Drawing.Size(100, 22)
        Me.confpass.TabIndex = 6
        '
        'editUTNOME
        '
        Me.editUTNOME.BackColor = System.Drawing.Color.Gainsboro
        Me.editUTNOME.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editUTNOME.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UTENTIBindingSource1, "UT_NOME", True))
        Me.editUTNOME.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editUTNOME.Location = New System.Drawing.Point(166, 18)
        Me.editUTNOME.Name = "editUTNOME"
        Me.editUTNOME.Size = New System.Drawing.Size(100, 20)
        Me.editUTNOME.TabIndex = 5
        Me.editUTNOME.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(98, 34)
        Me.ToolStripLabel1.Text = "File di log"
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
        'password
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(323, 232)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "password"
        Me.Text = "Password"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.UTENTIBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UtentiDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents UTENTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btn_SALVA As System.Windows.Forms.ToolStripButton
    Friend WithEvents editUTPASSWORD As System.Windows.Forms.TextBox
    Friend WithEvents UTNOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UTPASSWORD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UTATTIVO As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UtentiDS As mnu_utenti.UtentiDS
    Friend WithEvents UTENTIBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents UTENTITableAdapter As mnu_utenti.UtentiDSTableAdapters.UTENTITableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents editUTNOME As System.Windows.Forms.Label
    Friend WithEvents lbl_image As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents confpass As System.Windows.Forms.TextBox
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel

End Class
