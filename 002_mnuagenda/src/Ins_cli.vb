Imports System.Data.OleDb

''' <summary>
''' Nuovo Prospect (contatti's grid menu): adds a customer to CLIENTI under the next code of
''' CODCLIENTI, as the customer master does, and hands back its code and name. Cancelling leaves
''' P_codcli 0 and P_ragsoc empty.
''' </summary>
Public Class Ins_cli
    Public AZI_codice As String
    Public AZI_user As String
    Public P_codcli As Integer
    Public P_ragsoc As String = ""

    Private Sub Ins_cli_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        assegnadir()
    End Sub

    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        Dim db As DAO.Database
        Dim rec As DAO.Recordset
        ' NUMCLI holds the next code to hand out: the new customer takes it and the table keeps it plus one.
        db = DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
        rec = db.OpenRecordset("CODCLIENTI")
        rec.Edit()
        P_codcli = rec.Fields("NUMCLI").Value
        rec.Fields("NUMCLI").Value = P_codcli + 1
        rec.Update()
        rec.Close()
        db.Close()
        P_ragsoc = Trim(editRAGCLI.Text)
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
            Dim cmd As New OleDbCommand("INSERT INTO CLIENTI (CODCLI, RAGCLI) VALUES (?, ?)", cn)
            cmd.Parameters.AddWithValue("CODCLI", P_codcli)
            cmd.Parameters.AddWithValue("RAGCLI", P_ragsoc)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
        Me.Close()
    End Sub

    Private Sub btn_annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_annulla.Click
        Me.Close()
    End Sub
End Class
