' Loads the CRM contacts table into the form and filters it to unfinished notes that are due,
' showing the user and date in the status bar.
Imports System.Xml.Serialization
Public Class Dia_scadnote

    Public AZI_codice, AZI_user As String
    ''' <summary>
    ''' AZI_codice and AZI_user must be set by the caller before the form loads.
    ''' </summary>
    Private Sub Dia_scadnote_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        assegnadir()
        Me.CONTATTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        ' Constraints are turned off before Fill so rows that break the dataset's schema rules do
        ' not stop the load.
        Me.ContDS.EnforceConstraints = False
        Me.CONTATTITableAdapter.Fill(Me.ContDS.CONTATTI)
        stb00.Panels("stb01").Text = "Utente : " & AZI_user
        stb00.Panels("stb02").Text = Date.Now.Date
        ' Keeps only rows dated today or earlier, with CO_RICHI zero or less and CO_SVOLTO not
        ' true.
        Me.CONTATTIBindingSource.Filter = "(CO_DC <='" & Date.Today.ToString & "' AND CO_RICHI<=0 AND CO_SVOLTO <>" & True & ")"


    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click

        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\gs_crm.chm", "notescad.html")
    End Sub
End Class
