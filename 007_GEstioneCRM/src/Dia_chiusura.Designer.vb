<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_chiusura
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btn_backup = New System.Windows.Forms.Button()
        Me.btn_spegni = New System.Windows.Forms.Button()
        Me.btn_torna = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(380, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Spegni computer"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(10, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Torna a Windows"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(212, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Backup dati"
        '
        'btn_backup
        '
        Me.btn_backup.BackColor = System.Drawing.Color.Transparent
        Me.btn_backup.BackgroundImage = My.Resources.Resources.Hard_Drive
        Me.btn_backup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_backup.FlatAppearance.BorderSize = 0
        Me.btn_backup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_backup.Location = New System.Drawing.Point(205, 20)
        Me.btn_backup.Name = "btn_backup"
        Me.btn_backup.Size = New System.Drawing.Size(100, 100)
        Me.btn_backup.TabIndex = 2
        Me.btn_backup.UseVisualStyleBackColor = False
        '
        'btn_spegni
        '
        Me.btn_spegni.BackColor = System.Drawing.Color.Transparent
        Me.btn_spegni.BackgroundImage = My.Resources.Resources.Shutdown1
        Me.btn_spegni.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_spegni.FlatAppearance.BorderSize = 0
        Me.btn_spegni.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_spegni.Location = New System.Drawing.Point(395, 20)
        Me.btn_spegni.Name = "btn_spegni"
        Me.btn_spegni.Size = New System.Drawing.Size(100, 100)
        Me.btn_spegni.TabIndex = 0
        Me.btn_spegni.UseVisualStyleBackColor = False
        '
        'btn_torna
        '
        Me.btn_torna.BackColor = System.Drawing.Color.Transparent
        Me.btn_torna.BackgroundImage = My.Resources.Resources.Computer
        Me.btn_torna.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_torna.FlatAppearance.BorderSize = 0
        Me.btn_torna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_torna.Location = New System.Drawing.Point(20, 20)
        Me.btn_torna.Name = "btn_torna"
        Me.btn_torna.Size = New System.Drawing.Size(100, 100)
        Me.btn_torna.TabIndex = 1
        Me.btn_torna.UseVisualStyleBackColor = False
        '
        'Dia_chiusura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(529, 174)
        Me.Controls.Add(Me.btn_backup)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btn_spegni)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_torna)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dia_chiusura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chiusura programma"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_spegni As System.Windows.Forms.Button
    Friend WithEvents btn_backup As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_torna As System.Windows.Forms.Button
End Class
