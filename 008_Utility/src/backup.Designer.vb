<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class backup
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.editDIR = New System.Windows.Forms.TextBox()
        Me.btn_sfoglia = New System.Windows.Forms.Button()
        Me.btn_backup = New System.Windows.Forms.Button()
        Me.btn_chiudi = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Cartella di destinazione"
        '
        'editDIR
        '
        Me.editDIR.Location = New System.Drawing.Point(12, 35)
        Me.editDIR.Name = "editDIR"
        Me.editDIR.Size = New System.Drawing.Size(320, 20)
        Me.editDIR.TabIndex = 0
        '
        'btn_sfoglia
        '
        Me.btn_sfoglia.Location = New System.Drawing.Point(338, 33)
        Me.btn_sfoglia.Name = "btn_sfoglia"
        Me.btn_sfoglia.Size = New System.Drawing.Size(30, 23)
        Me.btn_sfoglia.TabIndex = 1
        Me.btn_sfoglia.Text = "..."
        '
        'btn_backup
        '
        Me.btn_backup.Location = New System.Drawing.Point(212, 68)
        Me.btn_backup.Name = "btn_backup"
        Me.btn_backup.Size = New System.Drawing.Size(75, 23)
        Me.btn_backup.TabIndex = 2
        Me.btn_backup.Text = "Backup"
        '
        'btn_chiudi
        '
        Me.btn_chiudi.Location = New System.Drawing.Point(293, 68)
        Me.btn_chiudi.Name = "btn_chiudi"
        Me.btn_chiudi.Size = New System.Drawing.Size(75, 23)
        Me.btn_chiudi.TabIndex = 3
        Me.btn_chiudi.Text = "Chiudi"
        '
        'backup
        '
        Me.ClientSize = New System.Drawing.Size(380, 103)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.editDIR)
        Me.Controls.Add(Me.btn_sfoglia)
        Me.Controls.Add(Me.btn_backup)
        Me.Controls.Add(Me.btn_chiudi)
        Me.MaximizeBox = False
        Me.Name = "backup"
        Me.Text = "Backup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editDIR As System.Windows.Forms.TextBox
    Friend WithEvents btn_sfoglia As System.Windows.Forms.Button
    Friend WithEvents btn_backup As System.Windows.Forms.Button
    Friend WithEvents btn_chiudi As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
