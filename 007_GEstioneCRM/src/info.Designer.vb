<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class info
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_nome = New System.Windows.Forms.Label()
        Me.lbl_versione = New System.Windows.Forms.Label()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_nome
        '
        Me.lbl_nome.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_nome.ForeColor = System.Drawing.Color.Navy
        Me.lbl_nome.Location = New System.Drawing.Point(12, 15)
        Me.lbl_nome.Name = "lbl_nome"
        Me.lbl_nome.Size = New System.Drawing.Size(290, 30)
        Me.lbl_nome.Text = "Ge.A.Net - CRM"
        '
        'lbl_versione
        '
        Me.lbl_versione.Location = New System.Drawing.Point(12, 55)
        Me.lbl_versione.Name = "lbl_versione"
        Me.lbl_versione.Size = New System.Drawing.Size(290, 20)
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(227, 85)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.Text = "OK"
        '
        'info
        '
        Me.ClientSize = New System.Drawing.Size(314, 120)
        Me.Controls.Add(Me.lbl_nome)
        Me.Controls.Add(Me.lbl_versione)
        Me.Controls.Add(Me.btn_ok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "info"
        Me.Text = "Info"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents lbl_nome As System.Windows.Forms.Label
    Friend WithEvents lbl_versione As System.Windows.Forms.Label
    Friend WithEvents btn_ok As System.Windows.Forms.Button
End Class
