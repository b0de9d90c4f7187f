' Loads the INDAGINI table from CRMDB.MDB and shows only unclosed records whose IN_SCAD date has
' arrived, with the user and today's date in the status bar.
Imports System.Data.OleDb


Public Class Dia_scadcont
    Public AZI_codice As String
    Public AZI_user As String
    Private Sub Dia_scadcont_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        assegnadir()
        INDAGINITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
        ' Switches off constraint checks so that Fill does not fail on rows breaking dataset
        ' constraints.
        Me.Indagini_DS.EnforceConstraints = False
        INDAGINITableAdapter.Fill(Me.Indagini_DS.INDAGINI)
        stb00.Panels("stb01").Text = "Utente : " & AZI_user
        stb00.Panels("stb02").Text = Date.Now.Date
        ' Keeps rows with IN_SCAD on or before today and IN_CLOSE not True.
        INDAGINIBindingSource.Filter = "(IN_SCAD <=" & "'" & System.DateTime.Today.ToString & "' AND IN_CLOSE <>" & True & ")"

    End Sub

    Private Sub btn_help_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_help.Click
        Help.ShowHelp(Parent, "c:\brinebex.net\Help\gs_crm.chm", "contscad.html")
    End Sub
End Class
