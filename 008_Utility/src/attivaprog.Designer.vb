<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class attivaprog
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
        Me.editCHIAVE = New System.Windows.Forms.TextBox()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.btn_annulla = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Codice di attivazione"
        '
        'editCHIAVE
        '
        Me.editCHIAVE.Location = New System.Drawing.Point(12, 35)
        Me.editCHIAVE.Name = "editCHIAVE"
        Me.editCHIAVE.Size = New System.Drawing.Size(280, 20)
        Me.editCHIAVE.TabIndex = 0
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(136, 68)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 1
        Me.btn_ok.Text = "Ok"
        '
        'btn_annulla
        '
        Me.btn_annulla.Location = New System.Drawing.Point(217, 68)
        Me.btn_annulla.Name = "btn_annulla"
        Me.btn_annulla.Size = New System.Drawing.Size(75, 23)
        Me.btn_annulla.TabIndex = 2
        Me.btn_annulla.Text = "Annulla"
        '
        'attivaprog
        '
        Me.AcceptButton = Me.btn_ok
        Me.CancelButton = Me.btn_annulla
        Me.ClientSize = New System.Drawing.Size(304, 103)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.editCHIAVE)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.btn_annulla)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "attivaprog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Attivazione programma"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editCHIAVE As System.Windows.Forms.TextBox
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_annulla As System.Windows.Forms.Button
End Class
