<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class instbpromo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(instbpromo))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.editPROM_NOME = New System.Windows.Forms.TextBox()
        Me.editPROM_DESCRI = New System.Windows.Forms.TextBox()
        Me.editPROM_DATA = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dt1 = New System.Windows.Forms.DateTimePicker()
        Me.editPROM_TEL = New System.Windows.Forms.CheckBox()
        Me.editPROM_MAIL = New System.Windows.Forms.CheckBox()
        Me.editPROM_POSTA = New System.Windows.Forms.CheckBox()
        Me.editPROM_FB = New System.Windows.Forms.CheckBox()
        Me.editPROM_TW = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.editPROM_OGGETTO = New System.Windows.Forms.TextBox()
        Me.btn_annulla = New System.Windows.Forms.Button()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_salva, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(471, 37)
        Me.ToolStrip1.TabIndex = 132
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
        Me.ToolStripLabel1.Size = New System.Drawing.Size(166, 34)
        Me.ToolStripLabel1.Text = "Crea promozione"
        '
        'editPROM_NOME
        '
        Me.editPROM_NOME.BackColor = System.Drawing.Color.Gainsboro
        Me.editPROM_NOME.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPROM_NOME.Location = New System.Drawing.Point(150, 47)
        Me.editPROM_NOME.MaxLength = 50
        Me.editPROM_NOME.Name = "editPROM_NOME"
        Me.editPROM_NOME.Size = New System.Drawing.Size(200, 22)
        Me.editPROM_NOME.TabIndex = 0
        '
        'editPROM_DESCRI
        '
        Me.editPROM_DESCRI.BackColor = System.Drawing.Color.Gainsboro
        Me.editPROM_DESCRI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPROM_DESCRI.Location = New System.Drawing.Point(150, 77)
        Me.editPROM_DESCRI.MaxLength = 250
        Me.editPROM_DESCRI.Name = "editPROM_DESCRI"
        Me.editPROM_DESCRI.Size = New System.Drawing.Size(300, 22)
        Me.editPROM_DESCRI.TabIndex = 1
        '
        'editPROM_DATA
        '
        Me.editPROM_DATA.Enabled = False
        Me.editPROM_DATA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPROM_DATA.Location = New System.Drawing.Point(150, 107)
        Me.editPROM_DATA.Name = "editPROM_DATA"
        Me.editPROM_DATA.Size = New System.Drawing.Size(100, 22)
        Me.editPROM_DATA.TabIndex = 135
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(20, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 16)
        Me.Label1.TabIndex = 136
        Me.Label1.Text = "Nome"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(20, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 16)
        Me.Label2.TabIndex = 137
        Me.Label2.Text = "Descrizione"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(20, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 16)
        Me.Label3.TabIndex = 138
        Me.Label3.Text = "Data"
        '
        'dt1
        '
        Me.dt1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt1.Location = New System.Drawing.Point(260, 107)
        Me.dt1.Name = "dt1"
        Me.dt1.Size = New System.Drawing.Size(19, 20)
        Me.dt1.TabIndex = 2
        '
        'editPROM_TEL
        '
        Me.editPROM_TEL.AutoSize = True
        Me.editPROM_TEL.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editPROM_TEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPROM_TEL.ForeColor = System.Drawing.Color.Navy
        Me.editPROM_TEL.Location = New System.Drawing.Point(20, 170)
        Me.editPROM_TEL.Name = "editPROM_TEL"
        Me.editPROM_TEL.Size = New System.Drawing.Size(146, 20)
        Me.editPROM_TEL.TabIndex = 4
        Me.editPROM_TEL.Text = "Promo telefonica      "
        Me.editPROM_TEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editPROM_TEL.UseVisualStyleBackColor = True
        '
        'editPROM_MAIL
        '
        Me.editPROM_MAIL.AutoSize = True
        Me.editPROM_MAIL.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editPROM_MAIL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPROM_MAIL.ForeColor = System.Drawing.Color.Navy
        Me.editPROM_MAIL.Location = New System.Drawing.Point(20, 200)
        Me.editPROM_MAIL.Name = "editPROM_MAIL"
        Me.editPROM_MAIL.Size = New System.Drawing.Size(146, 20)
        Me.editPROM_MAIL.TabIndex = 5
        Me.editPROM_MAIL.Text = "Promo mailing           "
        Me.editPROM_MAIL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editPROM_MAIL.UseVisualStyleBackColor = True
        '
        'editPROM_POSTA
        '
        Me.editPROM_POSTA.AutoSize = True
        Me.editPROM_POSTA.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editPROM_POSTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPROM_POSTA.ForeColor = System.Drawing.Color.Navy
        Me.editPROM_POSTA.Location = New System.Drawing.Point(20, 230)
        Me.editPROM_POSTA.Name = "editPROM_POSTA"
        Me.editPROM_POSTA.Size = New System.Drawing.Size(146, 20)
        Me.editPROM_POSTA.TabIndex = 6
        Me.editPROM_POSTA.Text = "Promo posta              "
        Me.editPROM_POSTA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editPROM_POSTA.UseVisualStyleBackColor = True
        '
        'editPROM_FB
        '
        Me.editPROM_FB.AutoSize = True
        Me.editPROM_FB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editPROM_FB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPROM_FB.ForeColor = System.Drawing.Color.Navy
        Me.editPROM_FB.Location = New System.Drawing.Point(20, 260)
        Me.editPROM_FB.Name = "editPROM_FB"
        Me.editPROM_FB.Size = New System.Drawing.Size(147, 20)
        Me.editPROM_FB.TabIndex = 7
        Me.editPROM_FB.Text = "Promo Facebook     "
        Me.editPROM_FB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editPROM_FB.UseVisualStyleBackColor = True
        '
        'editPROM_TW
        '
        Me.editPROM_TW.AutoSize = True
        Me.editPROM_TW.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editPROM_TW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPROM_TW.ForeColor = System.Drawing.Color.Navy
        Me.editPROM_TW.Location = New System.Drawing.Point(20, 290)
        Me.editPROM_TW.Name = "editPROM_TW"
        Me.editPROM_TW.Size = New System.Drawing.Size(145, 20)
        Me.editPROM_TW.TabIndex = 8
        Me.editPROM_TW.Text = "Promo Twitter            "
        Me.editPROM_TW.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editPROM_TW.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(20, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 146
        Me.Label5.Text = "Oggetto"
        '
        'editPROM_OGGETTO
        '
        Me.editPROM_OGGETTO.BackColor = System.Drawing.Color.Gainsboro
        Me.editPROM_OGGETTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPROM_OGGETTO.Location = New System.Drawing.Point(150, 137)
        Me.editPROM_OGGETTO.MaxLength = 255
        Me.editPROM_OGGETTO.Name = "editPROM_OGGETTO"
        Me.editPROM_OGGETTO.Size = New System.Drawing.Size(300, 22)
        Me.editPROM_OGGETTO.TabIndex = 3
        '
        'btn_annulla
        '
        Me.btn_annulla.Location = New System.Drawing.Point(371, 280)
        Me.btn_annulla.Name = "btn_annulla"
        Me.btn_annulla.Size = New System.Drawing.Size(75, 23)
        Me.btn_annulla.TabIndex = 147
        Me.btn_annulla.Text = "Annulla"
        Me.btn_annulla.UseVisualStyleBackColor = True
        '
        'instbpromo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(471, 329)
        Me.Controls.Add(Me.btn_annulla)
        Me.Controls.Add(Me.editPROM_OGGETTO)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.editPROM_TW)
        Me.Controls.Add(Me.editPROM_FB)
        Me.Controls.Add(Me.editPROM_POSTA)
        Me.Controls.Add(Me.editPROM_MAIL)
        Me.Controls.Add(Me.editPROM_TEL)
        Me.Controls.Add(Me.dt1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.editPROM_DATA)
        Me.Controls.Add(Me.editPROM_DESCRI)
        Me.Controls.Add(Me.editPROM_NOME)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "instbpromo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crea promozione"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents editPROM_NOME As System.Windows.Forms.TextBox
    Friend WithEvents editPROM_DESCRI As System.Windows.Forms.TextBox
    Friend WithEvents editPROM_DATA As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dt1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents editPROM_TEL As System.Windows.Forms.CheckBox
    Friend WithEvents editPROM_MAIL As System.Windows.Forms.CheckBox
    Friend WithEvents editPROM_POSTA As System.Windows.Forms.CheckBox
    Friend WithEvents editPROM_FB As System.Windows.Forms.CheckBox
    Friend WithEvents editPROM_TW As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents editPROM_OGGETTO As System.Windows.Forms.TextBox
    Friend WithEvents btn_annulla As System.Windows.Forms.Button
End Class
