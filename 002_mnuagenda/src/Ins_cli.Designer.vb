<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ins_cli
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.editRAGCLI = New System.Windows.Forms.TextBox()
        Me.btn_salva = New System.Windows.Forms.Button()
        Me.btn_annulla = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Ragione Sociale"
        '
        'editRAGCLI
        '
        Me.editRAGCLI.Location = New System.Drawing.Point(110, 12)
        Me.editRAGCLI.MaxLength = 255
        Me.editRAGCLI.Name = "editRAGCLI"
        Me.editRAGCLI.Size = New System.Drawing.Size(300, 20)
        Me.editRAGCLI.TabIndex = 0
        '
        'btn_salva
        '
        Me.btn_salva.Location = New System.Drawing.Point(254, 45)
        Me.btn_salva.Name = "btn_salva"
        Me.btn_salva.Size = New System.Drawing.Size(75, 23)
        Me.btn_salva.TabIndex = 1
        Me.btn_salva.Text = "Salva"
        '
        'btn_annulla
        '
        Me.btn_annulla.Location = New System.Drawing.Point(335, 45)
        Me.btn_annulla.Name = "btn_annulla"
        Me.btn_annulla.Size = New System.Drawing.Size(75, 23)
        Me.btn_annulla.TabIndex = 2
        Me.btn_annulla.Text = "Annulla"
        '
        'Ins_cli
        '
        Me.ClientSize = New System.Drawing.Size(424, 80)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.editRAGCLI)
        Me.Controls.Add(Me.btn_salva)
        Me.Controls.Add(Me.btn_annulla)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Ins_cli"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nuovo Prospect"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editRAGCLI As System.Windows.Forms.TextBox
    Friend WithEvents btn_salva As System.Windows.Forms.Button
    Friend WithEvents btn_annulla As System.Windows.Forms.Button
End Class
