' Edits the TABCRM table of the CRMDB.MDB database in a data-bound form and adds rows to its LOG
' table. On load, the form copies AZI_codice into G_azi and calls assegnadir. It then points the
' table adapter at the file under G_dir and fills the dataset. The save button pushes control
' values into the rows, writes them back through the adapter and accepts the changes. agg_log
' opens its own DAO connection to the same file for each entry, so callers should set AZI_user
' first.
Imports System

Public Class tabcrm
    ''' <summary>
    ''' Within this class these flags are only ever reset to False at load.
    ''' </summary>
    Private G_clinuo, G_clivis As Boolean
    Public AZI_user As String
    Public AZI_codice As String
    ''' <summary>
    ''' Adds one LOG row holding the user, the current date and time, and the description. A
    ''' description of 80 characters is cut to its first 50, and a shorter one is stored whole. The
    ''' Finally block closes the recordset and the database even when AddNew or Update throws, and
    ''' the exception still reaches the caller.
    ''' </summary>
    Sub agg_log(ByVal descri As String)
        Dim wrkDB As DAO.Database
        Dim wrkRS1 As DAO.Recordset = Nothing

        wrkDB = DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", False, False, ";PWD=DB_PASSWORD_PLACEHOLDER")

        Try
            wrkRS1 = wrkDB.OpenRecordset("LOG")
            wrkRS1.AddNew()
            wrkRS1.Fields("LOG_UTENTE").Value = AZI_user
            ' Date and time are stored as text in the current culture's short formats.
            wrkRS1.Fields("LOG_DATA").Value = FormatDateTime(Date.Today, DateFormat.ShortDate)
            wrkRS1.Fields("LOG_ORA").Value = FormatDateTime(TimeOfDay, DateFormat.ShortTime)
            wrkRS1.Fields("LOG_DES").Value = Mid(descri, 1, 50)
            wrkRS1.Update()
        Finally
            If wrkRS1 IsNot Nothing Then wrkRS1.Close()
            wrkDB.Close()
        End Try

    End Sub

    Private Sub clienti2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        TABCRMTableAdapter.Connection.Close()
    End Sub

    Private Sub clienti2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        assegnadir()
        ' The connection string is built from G_dir, so assegnadir must run before this line.
        TABCRMTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        TABCRMTableAdapter.Fill(Me.TabcrmDS.TABCRM)

        ' Both flags start cleared on every load of the form.
        G_clinuo = False
        G_clinuo = False
        G_clivis = False

        ' Panel index 1 of the status bar shows today's date.
        stb00.Panels(1).Text = Date.Now.Date

    End Sub

    ''' <summary>
    ''' Each edit box turns yellow while it has focus and returns to gainsboro on leaving.
    ''' </summary>
    Private Sub editCRM04_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCRM04.Enter
        editCRM04.BackColor = Color.Yellow
    End Sub
    Private Sub editCRM04_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCRM04.Leave
        editCRM04.BackColor = Color.Gainsboro
    End Sub
    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        ' EndEdit commits the value still being typed into the row; without it Update would miss
        ' the last edit.
        ' Mono's EndEdit does not read the bound controls back, as Windows' does: each binding is written here.
        For Each b As Binding In TABCRMBindingSource.CurrencyManager.Bindings
            ' Each binding gets its own Try, so a value that fails to convert is dropped and the
            ' remaining bindings are still written.
            Try
                b.WriteValue()
            Catch ex As Exception
            End Try
        Next
        TABCRMBindingSource.EndEdit()
        ' Update sends the inserted, modified and deleted rows to the database. AcceptChanges then
        ' marks them unchanged, so the next save does not send them again.
        TABCRMTableAdapter.Update(TabcrmDS.TABCRM)
        TabcrmDS.AcceptChanges()
        MsgBox("Dati aggiornati")

    End Sub

    Private Sub editCRM06_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCRM06.Enter
        editCRM06.BackColor = Color.Yellow
    End Sub
    Private Sub editCRM06_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCRM06.Leave
        editCRM06.BackColor = Color.Gainsboro
    End Sub
    Private Sub editCRM07_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCRM07.Enter
        editCRM07.BackColor = Color.Yellow
    End Sub

    Private Sub editCRM07_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCRM07.Leave
        editCRM07.BackColor = Color.Gainsboro
    End Sub


    Private Sub editCRM01_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCRM01.Enter
        editCRM01.BackColor = Color.Yellow
    End Sub

    Private Sub editCRM01_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCRM01.Leave
        editCRM01.BackColor = Color.Gainsboro
    End Sub

    Private Sub editCRM01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCRM01.TextChanged

    End Sub

    Private Sub editCRM02_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCRM02.Enter
        editCRM02.BackColor = Color.Yellow
    End Sub

    Private Sub editCRM02_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCRM02.Leave
        editCRM02.BackColor = Color.Gainsboro
    End Sub

    Private Sub editCRM03_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCRM03.Enter
        editCRM03.BackColor = Color.Yellow
    End Sub

    Private Sub editCRM03_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCRM03.Leave
        editCRM03.BackColor = Color.Gainsboro
    End Sub

    Private Sub editCRM03_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCRM03.TextChanged

    End Sub
End Class
