''' <summary>
''' Log User: the LOG rows of the calling user (AZI_User) only, shown as File di log shows them.
''' </summary>
Public Class log_user
    Inherits log_file

    Public Sub New()
        MyBase.New()
        Me.Text = "Log User"
        Me.ToolStripLabel1.Text = "Log User"
    End Sub

    Private Sub log_user_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LOGBindingSource.Filter = "(LOG_UTENTE='" & Replace(Trim(AZI_User), "'", "''") & "')"
    End Sub

End Class
