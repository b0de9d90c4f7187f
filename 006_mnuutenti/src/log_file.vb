''' <summary>
''' File di log: the LOG rows that the other parts write (user, date, time, what was done), for every
''' user. Log User shows the same for the calling user only.
''' </summary>
Public Class log_file

    Public AZI_User, AZI_Codice As String

    Private Sub log_file_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_Codice
        assegnadir()
        LOGTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
        LOGTableAdapter.Fill(Me.LogDS.LOG)
    End Sub

End Class
