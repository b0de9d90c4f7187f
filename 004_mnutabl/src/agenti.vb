' Runs a form that inserts, browses, edits and deletes agent records in an Access database through
' two table adapters: one for the agents and one for the counter table that supplies new agent
' codes. Two flags hold the mode. Insert mode (G_ageins) comes from nuovo, view mode (G_agevis)
' comes from btn_load, and idle is when both are False. No handler sets both flags True. Controls
' are bound to the agent row only while a mode is active, through binda_campi, and are unbound
' through libera_campi when the form returns to idle. salva writes the counter first and then the
' agent row.
Option Explicit On
Imports System.Data.OleDb

Public Class agenti
    ''' <summary>
    ''' True between nuovo and either salva or btnCancel. While it is set, nuovo and btn_load refuse
    ''' to run.
    ''' </summary>
    Dim G_ageins As Boolean
    ''' <summary>
    ''' True while btn_load shows "Fine Visualizza". It decides whether salva and elimina act on the
    ''' loaded rows.
    ''' </summary>
    Dim G_agevis As Boolean
    Public AZI_codice As String
    Public AZI_user As String

    ''' <summary>
    ''' Each control gets one "Text" binding. WinForms rejects a second binding on the same
    ''' property, so libera_campi must run before this is called again. Every path back to idle does
    ''' that.
    ''' </summary>
    Private Sub binda_campi()
        editAGCODICE.DataBindings.Add("Text", AGENTIBindingSource, "AG_CODICE")
        editAGCOGNOME.DataBindings.Add("Text", AGENTIBindingSource, "AG_COGNOME")
        editAGNOME.DataBindings.Add("Text", AGENTIBindingSource, "AG_NOME")
        editAGINDIRIZZO.DataBindings.Add("Text", AGENTIBindingSource, "AG_INDIRIZZO")
        editAGCAP.DataBindings.Add("Text", AGENTIBindingSource, "AG_CAP")
        editAGCITTA.DataBindings.Add("Text", AGENTIBindingSource, "AG_CITTA")
        editAGPROV.DataBindings.Add("Text", AGENTIBindingSource, "AG_PROV")
        editAGTELEFONO.DataBindings.Add("Text", AGENTIBindingSource, "AG_TELEFONO")
        editAGFAX.DataBindings.Add("Text", AGENTIBindingSource, "AG_FAX")
        editAGCODFIS.DataBindings.Add("Text", AGENTIBindingSource, "AG_CODFIS")
        editAGEMAIL.DataBindings.Add("Text", AGENTIBindingSource, "AG_EMAIL")
        editAGPIVA.DataBindings.Add("Text", AGENTIBindingSource, "AG_PIVA")
    End Sub
    Private Sub libera_campi()
        editAGCODICE.DataBindings.Clear()
        editAGCOGNOME.DataBindings.Clear()
        editAGNOME.DataBindings.Clear()
        editAGINDIRIZZO.DataBindings.Clear()
        editAGCAP.DataBindings.Clear()
        editAGCITTA.DataBindings.Clear()
        editAGPROV.DataBindings.Clear()
        editAGTELEFONO.DataBindings.Clear()
        editAGFAX.DataBindings.Clear()
        editAGEMAIL.DataBindings.Clear()
        editAGCODFIS.DataBindings.Clear()
        editAGPIVA.DataBindings.Clear()
    End Sub
    ''' <summary>
    ''' When the controls are unbound this only blanks the screen. In nuovo it runs after binding,
    ''' so it also blanks the fields of the new row.
    ''' </summary>
    Private Sub azz_campi()
        editAGCODICE.Text = ""
        editAGCOGNOME.Text = ""
        editAGNOME.Text = ""
        editAGINDIRIZZO.Text = ""
        editAGCAP.Text = ""
        editAGCITTA.Text = ""
        editAGPROV.Text = ""
        editAGTELEFONO.Text = ""
        editAGFAX.Text = ""
        editAGEMAIL.Text = ""
        editAGCODFIS.Text = ""
        editAGPIVA.Text = ""
    End Sub

    Private Sub agenti_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' G_azi is assigned before assegnadir runs, and G_dir is read only after that call. The
        ' connection strings depend on this order.
        G_azi = AZI_codice
        assegnadir()

        ' Both adapters open the same CRMDB.MDB under G_dir. Agent rows are not loaded here; they
        ' are loaded only when btn_load enters view mode.
        Me.AGENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Me.CodAageTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        CodAageTableAdapter.Fill(Me.CodAgeDS.CODAGENTI)
        ' Restricts the counter view to the row(s) keyed AGE. numage shows the next agent code
        ' from that row.
        CodAgeBindingSource.Filter = "(KEY01='AGE')"

        G_ageins = False
        G_agevis = False


        ' Shows today's date in the second status bar panel.
        stb00.Panels(1).Text = Date.Now.Date
    End Sub

    Private Sub nuovo_Click(sender As Object, e As EventArgs) Handles nuovo.Click
        If G_ageins Then
            MsgBox("Fase nuovo inserimento iniziata")
            Exit Sub
        End If
        If G_agevis Then
            MsgBox("Fase visualizzazione iniziata")
            Exit Sub
        End If

        ' Idle is the only state that reaches this point, because both flags were checked above.
        AGENTIBindingSource.AddNew()
        ' Mono's AddNew leaves the position where it was; Windows moves it to the new row.
        AGENTIBindingSource.Position = AGENTIBindingSource.Count - 1
        binda_campi()
        azz_campi()
        G_ageins = True
        G_agevis = False
        ' Shows the one-based position of the new row. For example, with no agent rows loaded the
        ' new row is the only one and the label reads "1 di 1".
        lblNavLocation.Text = (AGENTIBindingSource.Position + 1).ToString & " di " & AGENTIBindingSource.Count.ToString

        ' Fills in the proposed code shown by the counter. salva overwrites it with the same
        ' counter value when saving.
        editAGCODICE.Text = numage.Text
    End Sub

    Private Sub salva_Click(sender As Object, e As EventArgs) Handles salva.Click
        Dim sProgr As Integer

        ' This branch only warns. Nothing below runs when both flags are False.
        If (Not G_ageins And Not G_agevis) Then
            MsgBox("ATTENZIONE funzione non attiva")
        End If

        If G_ageins Then
            ' The counter text is read as the new code, and the stored counter becomes one higher.
            ' For example, numage "17" gives sProgr 17 and numage 18. The counter row is saved
            ' with 18 and the agent with code 17.
            sProgr = numage.Text
            numage.Text = numage.Text + 1
            ' Pushes the new numage text into the CODAGENTI row; without it the Update below would
            ' find no change and the counter would not advance.
            ' Mono's EndCurrentEdit does not pull the controls' values into the row as Windows does.
            numage.DataBindings("Text").WriteValue()
            Me.BindingContext(CodAgeDS, "CODAGENTI").EndCurrentEdit()
            CodAgeBindingSource.EndEdit()
            CodAageTableAdapter.Update(CodAgeDS)
            CodAgeDS.AcceptChanges()

            editAGCODICE.Text = sProgr
            ' Pushes every bound control's text into the current row so EndEdit commits what is on
            ' screen.
            For Each b As Binding In AGENTIBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
            AGENTIBindingSource.EndEdit()
            AGENTITableAdapter.Update(Me.AgentiDataSet)
            AgentiDataSet.AcceptChanges()

            G_ageins = False
            G_agevis = False
            ' Leaves the form idle and unbound. The saved row stays in AgentiDataSet until view
            ' mode is ended or the table is refilled.
            libera_campi()
            azz_campi()
            lblNavLocation.Text = "Nessun record"
        End If
        If G_agevis Then
            ' In view mode, Update sends both the edits and any rows removed by elimina since the
            ' last save.
            For Each b As Binding In AGENTIBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
            AGENTIBindingSource.EndEdit()
            AGENTITableAdapter.Update(Me.AgentiDataSet)
            AgentiDataSet.AcceptChanges()
        End If
    End Sub

    Private Sub btn_load_Click(sender As Object, e As EventArgs) Handles btn_load.Click
        ' Switching between view and idle is blocked during an insert. The button caption decides
        ' which way the switch goes.
        If G_ageins Then
            MsgBox("Fase nuovo inserimento iniziata")
            Exit Sub
        End If
        If btn_load.Text = "Visualizza" Then
            btn_load.Text = "Fine Visualizza"

            ' Fill loads the agents, and binda_campi then shows the row at the current position.
            AGENTITableAdapter.Fill(AgentiDataSet.AGENTI)

            binda_campi()

            G_ageins = False
            G_agevis = True
            ' With no agents this reads "0 di 0", since Position is -1 when the list is empty.
            lblNavLocation.Text = (AGENTIBindingSource.Position + 1).ToString & " di " & AGENTIBindingSource.Count.ToString

        Else
            btn_load.Text = "Visualizza"
            ' Clearing discards any edits or deletions not yet saved with salva.
            AgentiDataSet.Clear()
            libera_campi()
            G_ageins = False
            G_agevis = False
            azz_campi()
            lblNavLocation.Text = "Nessun record"
        End If
    End Sub


    ''' <summary>
    ''' Each editable field turns yellow on entering and back to gainsboro on leaving, to mark the
    ''' field with focus.
    ''' </summary>
    Private Sub editAGCOGNOME_Enter(sender As Object, e As EventArgs) Handles editAGCOGNOME.Enter
        editAGCOGNOME.BackColor = Color.Yellow
    End Sub
    Private Sub editAGCOGNOME_Leave(sender As Object, e As EventArgs) Handles editAGCOGNOME.Leave
        editAGCOGNOME.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAGNOME_Enter(sender As Object, e As EventArgs) Handles editAGNOME.Enter
        editAGNOME.BackColor = Color.Yellow
    End Sub
    Private Sub editAGNOME_Leave(sender As Object, e As EventArgs) Handles editAGNOME.Leave
        editAGNOME.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAGINDIRIZZO_Enter(sender As Object, e As EventArgs) Handles editAGINDIRIZZO.Enter
        editAGINDIRIZZO.BackColor = Color.Yellow
    End Sub
    Private Sub editAGINDIRIZZO_Leave(sender As Object, e As EventArgs) Handles editAGINDIRIZZO.Leave
        editAGINDIRIZZO.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAGCITTA_Enter(sender As Object, e As EventArgs) Handles editAGCITTA.Enter
        editAGCITTA.BackColor = Color.Yellow
    End Sub
    Private Sub editAGCITTA_Leave(sender As Object, e As EventArgs) Handles editAGCITTA.Leave
        editAGCITTA.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAGCAP_Enter(sender As Object, e As EventArgs) Handles editAGCAP.Enter
        editAGCAP.BackColor = Color.Yellow
    End Sub
    Private Sub editAGCAP_Leave(sender As Object, e As EventArgs) Handles editAGCAP.Leave
        editAGCAP.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAGPROV_Enter(sender As Object, e As EventArgs) Handles editAGPROV.Enter
        editAGPROV.BackColor = Color.Yellow
    End Sub
    Private Sub editAGPROV_Leave(sender As Object, e As EventArgs) Handles editAGPROV.Leave
        editAGPROV.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAGTELEFONO_Enter(sender As Object, e As EventArgs) Handles editAGTELEFONO.Enter
        editAGTELEFONO.BackColor = Color.Yellow
    End Sub
    Private Sub editAGTELEFONO_Leave(sender As Object, e As EventArgs) Handles editAGTELEFONO.Leave
        editAGTELEFONO.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAGFAX_Enter(sender As Object, e As EventArgs) Handles editAGFAX.Enter
        editAGFAX.BackColor = Color.Yellow
    End Sub
    Private Sub editAGFAX_Leave(sender As Object, e As EventArgs) Handles editAGFAX.Leave
        editAGFAX.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAGEMAIL_Enter(sender As Object, e As EventArgs) Handles editAGEMAIL.Enter
        editAGEMAIL.BackColor = Color.Yellow
    End Sub
    Private Sub editAGEMAIL_Leave(sender As Object, e As EventArgs) Handles editAGEMAIL.Leave
        editAGEMAIL.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAGPIVA_Enter(sender As Object, e As EventArgs) Handles editAGPIVA.Enter
        editAGPIVA.BackColor = Color.Yellow
    End Sub
    Private Sub editAGPIVA_Leave(sender As Object, e As EventArgs) Handles editAGPIVA.Leave
        editAGPIVA.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAGCODFIS_Enter(sender As Object, e As EventArgs) Handles editAGCODFIS.Enter
        editAGCODFIS.BackColor = Color.Yellow
    End Sub
    Private Sub editAGCODFIS_Leave(sender As Object, e As EventArgs) Handles editAGCODFIS.Leave
        editAGCODFIS.BackColor = Color.Gainsboro
    End Sub

    ' -----------------------------

    Private Sub btnNavFirst_Click(sender As Object, e As EventArgs) Handles btnNavFirst.Click
        ' The navigation buttons only move the binding position and refresh the "n di m" label.
        ' Moving past either end leaves the position where it was.
        AGENTIBindingSource.MoveFirst()
        lblNavLocation.Text = (AGENTIBindingSource.Position + 1).ToString & " di " & AGENTIBindingSource.Count
    End Sub

    Private Sub btnLast_Click(sender As Object, e As EventArgs) Handles btnLast.Click
        AGENTIBindingSource.MoveLast()
        lblNavLocation.Text = (AGENTIBindingSource.Position + 1).ToString & " di " & AGENTIBindingSource.Count
    End Sub

    Private Sub btnNavPrev_Click(sender As Object, e As EventArgs) Handles btnNavPrev.Click
        AGENTIBindingSource.MovePrevious()
        lblNavLocation.Text = (AGENTIBindingSource.Position + 1).ToString & " di " & AGENTIBindingSource.Count
    End Sub

    Private Sub btnNavNext_Click(sender As Object, e As EventArgs) Handles btnNavNext.Click
        AGENTIBindingSource.MoveNext()
        lblNavLocation.Text = (AGENTIBindingSource.Position + 1).ToString & " di " & AGENTIBindingSource.Count
    End Sub


    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Only insert mode is handled here. In view or idle mode the button does nothing.
        If G_ageins Then
            ' Drops the row that nuovo added, which the next AddNew would otherwise commit without a code.
            AGENTIBindingSource.CancelEdit()
            G_ageins = False
            G_agevis = False
            libera_campi()
            azz_campi()
            lblNavLocation.Text = "Nessun record"
            Exit Sub
        End If

    End Sub

    Private Sub elimina_Click(sender As Object, e As EventArgs) Handles elimina.Click
        ' In insert mode only the warning appears. G_agevis is False there, so no row is removed.
        If G_ageins Then
            MsgBox("ATTENZIONE funzione non attiva")
        End If
        If (Not G_ageins And Not G_agevis) Then
            MsgBox("ATTENZIONE funzione non attiva")
        End If

        If G_agevis Then
            ' The removal stays in AgentiDataSet only. It reaches the database when salva is
            ' pressed before leaving view mode. MoveNext then shows the next row, or keeps the
            ' last one if the removed row was at the end.
            AGENTIBindingSource.RemoveCurrent()
            AGENTIBindingSource.MoveNext()
            lblNavLocation.Text = (AGENTIBindingSource.Position + 1).ToString & " di " & AGENTIBindingSource.Count
        End If
    End Sub

End Class
