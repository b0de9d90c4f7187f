Imports System.Data.OleDb

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of every test: a fresh folder stands for drive C: (CRM_DRIVE_C), so the databases are created
''' from db/*.sql as a new install ships them.
''' </summary>
Public MustInherit Class CrmTest
    Implements IDisposable

    Protected ReadOnly Root As String
    Private ReadOnly _cwd As String = Directory.GetCurrentDirectory()
    Protected Const Crmdb As String = "c:\gea.net\arc\01\CRMDB.MDB"
    Protected Const Stfatture As String = "c:\gea.net\arc\STFATTURE.MDB"

    Protected Sub New()
        Root = Path.Combine(Path.GetTempPath(), "crm-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Root)
        Environment.SetEnvironmentVariable("CRM_DRIVE_C", Root)
        ' Paths that the code names without the database engine (attachments, backups) land here too.
        Directory.SetCurrentDirectory(Root)
    End Sub

    ''' <summary>What the program runs at start before any form: the database check of company 01.</summary>
    Protected Sub VerificaDb()
        Dim m As New Utility.mod_db
        m.Azi_cod = "01"
        m.Azi_dir = "c:\gea.net\arc\01"
        m.Azi_percorso = "c:\gea.net\arc"
        m.verifica_db()
    End Sub

    Protected Function Rows(ByVal db As String, ByVal sql As String, ByVal ParamArray args() As Object) As DataTable
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db)
            Dim da As New OleDbDataAdapter(sql, cn)
            For Each a As Object In args
                da.SelectCommand.Parameters.AddWithValue("p", a)
            Next
            Dim t As New DataTable
            da.Fill(t)
            Return t
        End Using
    End Function

    Protected Function Exec(ByVal db As String, ByVal sql As String, ByVal ParamArray args() As Object) As Integer
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db)
            cn.Open()
            Dim cmd As New OleDbCommand(sql, cn)
            For Each a As Object In args
                cmd.Parameters.AddWithValue("p", a)
            Next
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.SetCurrentDirectory(_cwd)
        Try
            Directory.Delete(Root, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
