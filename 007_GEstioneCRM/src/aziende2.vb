' Maintains the company records held in AZIENDE.MDB. A typed table adapter loads the table, the
' edit controls are bound to AZIENDEBindingSource only while a mode is active, and the adapter's
' Update writes changes back. Two module-level flags hold the mode: G_AZIVis is set by btnLoad for
' viewing, G_AZINew by btn_nuovo for inserting, and btn_salva saves according to whichever is set.
' binda_campi and libera_campi must alternate strictly, because a control that is bound twice to
' the same property makes Add throw. Button3 copies the chosen company into the first PATH record,
' and CreaArticoli creates CRMDB.MDB in the company folder and hands it to mod_db.
Imports System.Data.OleDb
Imports DAO

Public Class aziende2

    ''' <summary>
    ''' Read only by the Load handler, which copies it into G_azi, so it must be set before the form
    ''' loads.
    ''' </summary>
    Public AZI_codice As String
    Public AZI_user As String

    ''' <summary>
    ''' Fills the dataset without binding any control, and clears both flags, so the form opens in
    ''' neither view nor insert mode.
    ''' </summary>
    Private Sub aziende2_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        G_azi = AZI_codice
        ' Replaces the designer's connection string with one built from Percorso, so AZIENDE.MDB
        ' must exist in that folder before Fill runs.
        AZIENDETableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
                     & Percorso & "\AZIENDE.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
        Me.AZIENDETableAdapter.Fill(Me.AziendeDS.AZIENDE)
        G_AZINew = False
        G_AZIVis = False

    End Sub

    ''' <summary>
    ''' Called by hand after each navigation and on entering view mode. Position 0 of 5 rows gives
    ''' "1 di  5"; an empty list has Position -1, which gives "0 di  0".
    ''' </summary>
    Private Sub objds_aziende_PositionChanged()
        lblNavLocation.Text = (AZIENDEBindingSource.Position + 1) & " di  " & AZIENDEBindingSource.Count
    End Sub

    Private Sub btnCancelAll_Click(ByVal sender As Object, _
      ByVal e As System.EventArgs)
        AZIENDEBindingSource.CancelEdit()
    End Sub

    ''' <summary>
    ''' Each edit control has an Enter/Leave pair: yellow while it has focus, Gainsboro after
    ''' leaving, whatever colour it had at first.
    ''' </summary>
    Private Sub editAZCOD_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZCOD.Enter
        editAZCOD.BackColor = Color.Yellow
    End Sub

    Private Sub editAZANN_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZANN.Enter
        editAZANN.BackColor = Color.Yellow
    End Sub

    Private Sub editAZCAP_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZCAP.Enter
        editAZCAP.BackColor = Color.Yellow
    End Sub

    Private Sub editAZCIT_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZCIT.Enter
        editAZCIT.BackColor = Color.Yellow
    End Sub

    Private Sub editAZIND_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZIND.Enter
        editAZIND.BackColor = Color.Yellow
    End Sub

    Private Sub editAZIVA_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZIVA.Enter
        editAZIVA.BackColor = Color.Yellow
    End Sub

    Private Sub editAZPRO_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZPRO.Enter
        editAZPRO.BackColor = Color.Yellow
    End Sub

    Private Sub editAZRAG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZRAG.Enter
        editAZRAG.BackColor = Color.Yellow
    End Sub

    Private Sub editAZTEL_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZTEL.Enter
        editAZTEL.BackColor = Color.Yellow
    End Sub

    Private Sub editREPACC_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPACC.Enter
        editREPACC.BackColor = Color.Yellow
    End Sub

    Private Sub editREPDDT_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPDDT.Enter
        editREPDDT.BackColor = Color.Yellow
    End Sub

    Private Sub editREPFDT_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPFDT.Enter
        editREPFDT.BackColor = Color.Yellow
    End Sub

    Private Sub editREPIMM_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPIMM.Enter
        editREPIMM.BackColor = Color.Yellow
    End Sub

    Private Sub editREPPRE_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPPRE.Enter
        editREPPRE.BackColor = Color.Yellow
    End Sub

    Private Sub editREPPRE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPPRE.Leave
        editREPPRE.BackColor = Color.Gainsboro

    End Sub

    Private Sub editREPIMM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPIMM.Leave
        editREPIMM.BackColor = Color.Gainsboro
    End Sub

    Private Sub editREPFDT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPFDT.Leave
        editREPFDT.BackColor = Color.Gainsboro
    End Sub

    Private Sub editREPDDT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPDDT.Leave
        editREPDDT.BackColor = Color.Gainsboro
    End Sub

    Private Sub editREPACC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPACC.Leave
        editREPACC.BackColor = Color.Gainsboro
    End Sub

    Private Sub editAZTEL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZTEL.Leave
        editAZTEL.BackColor = Color.Gainsboro
    End Sub

    Private Sub editAZRAG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZRAG.Leave
        editAZRAG.BackColor = Color.Gainsboro
    End Sub

    Private Sub editAZPRO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZPRO.Leave
        editAZPRO.BackColor = Color.Gainsboro
    End Sub

    Private Sub editAZIVA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZIVA.Leave
        editAZIVA.BackColor = Color.Gainsboro
    End Sub

    Private Sub editAZIND_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZIND.Leave
        editAZIND.BackColor = Color.Gainsboro
    End Sub

    Private Sub editAZCOD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZCOD.Leave
        editAZCOD.BackColor = Color.Gainsboro
    End Sub

    Private Sub editAZCIT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZCIT.Leave
        editAZCIT.BackColor = Color.Gainsboro
    End Sub

    Private Sub editAZCAP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZCAP.Leave
        editAZCAP.BackColor = Color.Gainsboro
    End Sub

    Private Sub editAZANN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZANN.Leave
        editAZANN.BackColor = Color.Gainsboro
    End Sub

    ''' <summary>
    ''' All of the work happens in CreaArticoli.
    ''' </summary>
    Private Sub crea_arc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles crea_arc.Click

        CreaArticoli()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The selected path replaces the field's text whether or not the dialog was confirmed.
        FinestraApri.ShowDialog()
        editDIRFILE.Text = ""
        editDIRFILE.Text = FinestraApri.SelectedPath

    End Sub

    ''' <summary>
    ''' Makes the company on screen the current one: G_dir joins editDIRFILE and the code, G_azi
    ''' takes the code, and the CRM form's caption shows the name.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        G_dir = editDIRFILE.Text & "\" & editAZCOD.Text
        CRM.Text = "Ge.A.Net - Azienda: " & editAZRAG.Text

        G_azi = editAZCOD.Text

        Dim db As Database = Nothing
        Dim db1 As Database = Nothing
        Dim r As Recordset = Nothing
        Dim r1 As Recordset = Nothing
        Try
        ' PATH.MDB sits at a fixed path. The company lookup below reads AZIENDE.MDB from the
        ' editDIRFILE folder, not from Percorso.
        db1 = UpgradeSupport.DAODBEngine_definst.OpenDatabase("c:\gea.net\arc\PATH.MDB", False, False, ";PWD=<DB_PASSWORD>")
        r = db1.OpenRecordset("PATH")
        db = UpgradeSupport.DAODBEngine_definst.OpenDatabase(editDIRFILE.Text & "\AZIENDE.MDB")
        r1 = db.OpenRecordset("AZIENDE")
        ' There is no Catch, so an error here (for example MoveFirst on an empty table) leaves the
        ' method, and Finally still closes whatever was opened.
        r1.MoveFirst()
        ' Linear scan comparing each AZCOD with G_azi. On a match, Exit While leaves r1 on that
        ' row; with no match the loop ends with EOF true.
        While r1.NoMatch = False And r1.EOF = False
            If r1.Fields("AZCOD").Value = G_azi Then
                Me.Text = "Ge.A.Net - Azienda: " & r1.Fields("AZCOD").Value & " - " & r1.Fields("AZRAG").Value
                G_rag = r1.Fields("AZRAG").Value
                Exit While
            End If
            r1.MoveNext()
        End While
        ' Exit Sub inside the Try still runs the Finally block, so both databases are closed even
        ' when the company is not found.
        If r1.EOF Then
            MsgBox("Azienda non trovata")
            Exit Sub
        End If

        ' Only the first PATH record is edited, so the table is treated as holding one row for the
        ' current company.
        r.MoveFirst()
        r.Edit()
        ' Mid keeps the first four characters: "AB12345" is stored as "AB12", and shorter codes
        ' are stored whole.
        r.Fields("COD_AZI").Value = Mid(editAZCOD.Text, 1, 4)
        ' The address fields come from the matched AZIENDE row rather than from the form's text
        ' boxes, so unsaved edits on screen are not copied.
        r.Fields("RAGSOC").Value = r1.Fields("AZRAG").Value
        r.Fields("INDIR").Value = r1.Fields("AZIND").Value
        r.Fields("CAP").Value = r1.Fields("AZCAP").Value
        r.Fields("CIT").Value = r1.Fields("AZCIT").Value
        r.Fields("PR").Value = r1.Fields("AZPRO").Value
        r.Fields("PIVA").Value = r1.Fields("AZIVA").Value
        ' CODCF is blanked each time a company is chosen.
        r.Fields("CODCF").Value = ""
        r.Update(1)
        Finally
            ' Each recordset is closed before its database, and only if it was opened, so a
            ' failure part way through closes only what exists.
            If Not r1 Is Nothing Then r1.Close()
            If Not db Is Nothing Then db.Close()

            If Not r Is Nothing Then r.Close()
            If Not db1 Is Nothing Then db1.Close()
        End Try
    End Sub

    Private Sub aziende_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub editAZREA_Enter(sender As System.Object, e As System.EventArgs) Handles editAZREA.Enter
        editAZREA.BackColor = Color.Yellow
    End Sub

    Private Sub editAZREA_Leave(sender As System.Object, e As System.EventArgs) Handles editAZREA.Leave
        editAZREA.BackColor = Color.Gainsboro
    End Sub

    Private Sub editAZALBO_Enter(sender As System.Object, e As System.EventArgs) Handles editAZALBO.Enter
        editAZALBO.BackColor = Color.Yellow
    End Sub

    Private Sub editAZALBO_Leave(sender As System.Object, e As System.EventArgs) Handles editAZALBO.Leave
        editAZALBO.BackColor = Color.Gainsboro
    End Sub

    Private Sub editREPFAB_Enter(sender As System.Object, e As System.EventArgs) Handles editREPFAB.Enter
        editREPFAB.BackColor = Color.Yellow
    End Sub

    Private Sub editREPFAB_Leave(sender As System.Object, e As System.EventArgs) Handles editREPFAB.Leave
        editREPFAB.BackColor = Color.Gainsboro
    End Sub

    Private Sub editREPNOC_Enter(sender As System.Object, e As System.EventArgs) Handles editREPNOC.Enter
        editREPNOC.BackColor = Color.Yellow
    End Sub

    Private Sub editREPNOC_Leave(sender As System.Object, e As System.EventArgs) Handles editREPNOC.Leave
        editREPNOC.BackColor = Color.Gainsboro
    End Sub

    Private Sub editRISIMM_Enter(sender As System.Object, e As System.EventArgs) Handles editRISIMM.Enter
        editRISIMM.BackColor = Color.Yellow
    End Sub

    Private Sub editRISIMM_Leave(sender As System.Object, e As System.EventArgs) Handles editRISIMM.Leave
        editRISIMM.BackColor = Color.Gainsboro
    End Sub

    Private Sub editRISACC_Enter(sender As System.Object, e As System.EventArgs) Handles editRISACC.Enter
        editRISACC.BackColor = Color.Yellow
    End Sub

    Private Sub editRISACC_Leave(sender As System.Object, e As System.EventArgs) Handles editRISACC.Leave
        editRISACC.BackColor = Color.Gainsboro
    End Sub

    Private Sub editRISPRE_Enter(sender As System.Object, e As System.EventArgs) Handles editRISPRE.Enter
        editRISPRE.BackColor = Color.Yellow
    End Sub

    Private Sub editRISPRE_Leave(sender As System.Object, e As System.EventArgs) Handles editRISPRE.Leave
        editRISPRE.BackColor = Color.Gainsboro
    End Sub

    Private Sub editRISNOT_Enter(sender As System.Object, e As System.EventArgs) Handles editRISNOT.Enter
        editRISNOT.BackColor = Color.Yellow
    End Sub

    Private Sub editRISNOT_Leave(sender As System.Object, e As System.EventArgs) Handles editRISNOT.Leave
        editRISNOT.BackColor = Color.Gainsboro
    End Sub

    Private Sub editAZCODFIS_Enter(sender As System.Object, e As System.EventArgs) Handles editAZCODFIS.Enter
        editAZCODFIS.BackColor = Color.Yellow
    End Sub

    Private Sub editAZCODFIS_Leave(sender As System.Object, e As System.EventArgs) Handles editAZCODFIS.Leave
        editAZCODFIS.BackColor = Color.Gainsboro
    End Sub

    ''' <summary>
    ''' Toggles view mode and does nothing while an insert is in progress.
    ''' </summary>
    Private Sub btnLoad_Click_1(sender As System.Object, e As System.EventArgs) Handles btnLoad.Click
        If G_AZINew = True Then : Exit Sub : End If

        If G_AZIVis = False Then
            btnLoad.Text = "Fine Visualizza"
            G_AZIVis = True
            ' Refills on every entry to view mode, so the rows shown match the database after
            ' earlier saves or a cleared dataset.
            Me.AZIENDETableAdapter.Fill(Me.AziendeDS.AZIENDE)
            ' Binding must come after the fill and before the label update, so the controls and
            ' the label both show the first row.
            binda_campi()
            objds_aziende_PositionChanged()
            G_AZIVis = True
        Else
            ' On leaving, the bindings are removed before AziendeDS.Clear and azz_campi, so
            ' emptying the list and blanking the text are never pushed through a binding.
            G_AZIVis = False
            libera_campi()
            btnLoad.Text = "Visualizza"
            Me.AziendeDS.Clear()
            lblNavLocation.Text = ""
            azz_campi()

        End If

    End Sub

    Private Sub editAZRAG_TextChanged(sender As System.Object, e As System.EventArgs) Handles editAZRAG.TextChanged

    End Sub

    Private Sub editAZCOD_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles editAZCOD.TextChanged

    End Sub

    ''' <summary>
    ''' Removes the bindings on exactly the 31 controls that binda_campi binds. It must run before
    ''' binda_campi is called again.
    ''' </summary>
    Private Sub libera_campi()
        Me.editAZALBO.DataBindings.Clear()
        Me.editAZANN.DataBindings.Clear()
        Me.editAZBARCODE.DataBindings.Clear()
        Me.editAZCAP.DataBindings.Clear()
        Me.editAZCIT.DataBindings.Clear()
        Me.editAZCOD.DataBindings.Clear()
        Me.editAZCODFIS.DataBindings.Clear()
        Me.editAZCONTFATT.DataBindings.Clear()
        Me.editAZDEL.DataBindings.Clear()
        Me.editAZIND.DataBindings.Clear()
        Me.editAZIVA.DataBindings.Clear()
        Me.editAZPRO.DataBindings.Clear()
        Me.editAZRAG.DataBindings.Clear()
        Me.editAZREA.DataBindings.Clear()
        Me.editAZREADEL.DataBindings.Clear()
        Me.editAZTEL.DataBindings.Clear()
        Me.editREPACC.DataBindings.Clear()
        Me.editREPDDT.DataBindings.Clear()
        Me.editREPFAB.DataBindings.Clear()
        Me.editREPFDT.DataBindings.Clear()
        Me.editREPIMM.DataBindings.Clear()
        Me.editREPNOC.DataBindings.Clear()
        Me.editREPPRE.DataBindings.Clear()
        Me.editRISACC.DataBindings.Clear()
        Me.editRISIMM.DataBindings.Clear()
        Me.editRISNOT.DataBindings.Clear()
        Me.editRISPRE.DataBindings.Clear()
        Me.editDIRFILE.DataBindings.Clear()

        Me.editAZPOP3.DataBindings.Clear()
        Me.editAZSMTP.DataBindings.Clear()
        Me.editAZEMAIL.DataBindings.Clear()
    End Sub
    ''' <summary>
    ''' Binds 31 controls to AZIENDEBindingSource. The two check boxes use Checked and every other
    ''' control uses Text. Calling this twice without libera_campi in between makes DataBindings.Add
    ''' throw.
    ''' </summary>
    Private Sub binda_campi()
        Me.editAZALBO.DataBindings.Add("Text", AZIENDEBindingSource, "AZALBO")
        Me.editAZANN.DataBindings.Add("Text", AZIENDEBindingSource, "AZANN")
        Me.editAZBARCODE.DataBindings.Add("Checked", AZIENDEBindingSource, "AZBARCODE")
        Me.editAZCAP.DataBindings.Add("Text", AZIENDEBindingSource, "AZCAP")
        Me.editAZCIT.DataBindings.Add("Text", AZIENDEBindingSource, "AZCIT")
        Me.editAZCOD.DataBindings.Add("Text", AZIENDEBindingSource, "AZCOD")
        Me.editAZCODFIS.DataBindings.Add("Text", AZIENDEBindingSource, "AZCODFIS")
        Me.editAZCONTFATT.DataBindings.Add("Checked", AZIENDEBindingSource, "AZCONTFATT")
        Me.editAZDEL.DataBindings.Add("Text", AZIENDEBindingSource, "AZDEL")
        Me.editAZIND.DataBindings.Add("Text", AZIENDEBindingSource, "AZIND")
        Me.editAZIVA.DataBindings.Add("Text", AZIENDEBindingSource, "AZIVA")
        Me.editAZPRO.DataBindings.Add("Text", AZIENDEBindingSource, "AZPRO")
        Me.editAZRAG.DataBindings.Add("Text", AZIENDEBindingSource, "AZRAG")
        Me.editAZREA.DataBindings.Add("Text", AZIENDEBindingSource, "AZREA")
        Me.editAZREADEL.DataBindings.Add("Text", AZIENDEBindingSource, "AZREADEL")
        Me.editAZTEL.DataBindings.Add("Text", AZIENDEBindingSource, "AZTEL")
        Me.editREPACC.DataBindings.Add("Text", AZIENDEBindingSource, "REPACC")
        Me.editREPDDT.DataBindings.Add("Text", AZIENDEBindingSource, "REPDDT")
        Me.editREPFAB.DataBindings.Add("Text", AZIENDEBindingSource, "REPFAB")
        Me.editREPFDT.DataBindings.Add("Text", AZIENDEBindingSource, "REPFDT")
        Me.editREPIMM.DataBindings.Add("Text", AZIENDEBindingSource, "REPIMM")
        Me.editREPNOC.DataBindings.Add("Text", AZIENDEBindingSource, "REPNOC")
        Me.editREPPRE.DataBindings.Add("Text", AZIENDEBindingSource, "REPPRE")
        Me.editRISACC.DataBindings.Add("Text", AZIENDEBindingSource, "RISACC")
        Me.editRISIMM.DataBindings.Add("Text", AZIENDEBindingSource, "RISIMM")
        Me.editRISNOT.DataBindings.Add("Text", AZIENDEBindingSource, "RISNOT")
        Me.editRISPRE.DataBindings.Add("Text", AZIENDEBindingSource, "RISPRE")
        Me.editDIRFILE.DataBindings.Add("Text", AZIENDEBindingSource, "DIRFILE")
        Me.editAZPOP3.DataBindings.Add("Text", AZIENDEBindingSource, "AZPOP3")
        Me.editAZSMTP.DataBindings.Add("Text", AZIENDEBindingSource, "AZSMTP")
        Me.editAZEMAIL.DataBindings.Add("Text", AZIENDEBindingSource, "AZEMAIL")
    End Sub
    ''' <summary>
    ''' Only safe after libera_campi, since it is the blanking here, not the binding, that must not
    ''' reach a row. editDIRFILE is left as it is.
    ''' </summary>
    Private Sub azz_campi()
        editAZPOP3.Text = ""
        editAZSMTP.Text = ""
        editAZEMAIL.Text = ""

        editAZALBO.Text = ""
        editAZANN.Text = ""
        editAZBARCODE.Checked = False
        editAZCAP.Text = ""
        editAZCIT.Text = ""
        editAZCOD.Text = ""
        editAZCODFIS.Text = ""
        editAZCONTFATT.Checked = False
        editAZDEL.Text = ""
        editAZIND.Text = ""
        editAZIVA.Text = ""
        editAZPRO.Text = ""
        editAZRAG.Text = ""
        editAZREA.Text = ""
        editAZREADEL.Text = ""
        editAZTEL.Text = ""
        editREPACC.Text = ""
        editREPDDT.Text = ""
        editREPFAB.Text = ""
        editREPFDT.Text = ""
        editREPIMM.Text = ""
        editREPNOC.Text = ""
        editREPPRE.Text = ""
        editRISACC.Text = ""
        editRISIMM.Text = ""
        editRISNOT.Text = ""
        editRISPRE.Text = ""
    End Sub
    ''' <summary>
    ''' A second press during an insert only shows the message.
    ''' </summary>
    Private Sub btn_nuovo_Click(sender As System.Object, e As System.EventArgs) Handles btn_nuovo.Click
        ' In a single-line If, both MsgBox and Exit Sub belong to the condition.
        If G_AZINew = True Then _
            MsgBox("Fase nuovo inserimento iniziata") : Exit Sub
        G_AZINew = True

        ' Both statements after Then are conditional. They drop the view-mode bindings so
        ' binda_campi below can add them again without a duplicate.
        If G_AZIVis = True Then libera_campi() : btnLoad.Text = "Visualizza"
        G_AZIVis = False
        ' If view mode was left earlier, AziendeDS was cleared, so the new row is the only one in
        ' the list.
        AZIENDEBindingSource.AddNew()
        ' Mono's AddNew leaves the position where it was; Windows moves it to the new row.
        AZIENDEBindingSource.Position = AZIENDEBindingSource.Count - 1

        ' Binding after the row is added and positioned makes the controls edit the new row.
        binda_campi()

    End Sub


    ''' <summary>
    ''' In insert mode the insert is saved and the form goes back to neither mode, unbound and
    ''' blank, with btnLoad still reading "Visualizza". In view mode the changes are saved and the
    ''' bindings stay. With neither flag set, the method does nothing.
    ''' </summary>
    Private Sub btn_salva_Click(sender As System.Object, e As System.EventArgs) Handles btn_salva.Click
        If G_AZINew = True Then
            ' Mono's EndEdit does not read the bound controls back, as Windows' does: each binding is written here.
            For Each b As Binding In AZIENDEBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
            ' EndEdit commits the pending row to the DataTable so that Update sees it as added or
            ' modified.
            AZIENDEBindingSource.EndEdit()
            ' Update sends every added, modified and deleted row of the table, including deletions
            ' made by btnDelete. An error here leaves the flags and the bindings unchanged.
            Me.AZIENDETableAdapter.Update(Me.AziendeDS.AZIENDE)
            ' Marks all rows unchanged, so a later Update does not send them again.
            Me.AziendeDS.AcceptChanges()
            libera_campi()
            azz_campi()
            G_AZINew = False
        ElseIf G_AZIVis = True Then
            ' Mono's EndEdit does not read the bound controls back, as Windows' does: each binding is written here.
            For Each b As Binding In AZIENDEBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
            AZIENDEBindingSource.EndEdit()
            Me.AZIENDETableAdapter.Update(Me.AziendeDS.AZIENDE)
            Me.AziendeDS.AcceptChanges()
        End If
    End Sub
    Private Sub btnDelete_Click(ByVal sender As Object, _
 ByVal e As System.EventArgs) Handles btnDelete.Click
        ' RemoveCurrent throws on an empty list, hence the guard. It only marks the row as deleted
        ' in the dataset, and the database changes when btn_salva runs Update in view mode. Before
        ' Visualizza or Nuovo no row is shown, and none is deleted.
        If (G_AZIVis Or G_AZINew) And Me.AZIENDEBindingSource.Count > 0 Then
            AZIENDEBindingSource.RemoveCurrent()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, _
      ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Discards uncommitted edits on the current item. A row from AddNew that has not been
        ' ended through EndEdit is removed.
        AZIENDEBindingSource.CancelEdit()
    End Sub

    Private Sub btnNavFirst_Click(ByVal sender As Object, _
      ByVal e As System.EventArgs) Handles btnNavFirst.Click
        ' The binding source's Move methods stop at the ends of the list, so repeated presses keep
        ' the position in range. The label is refreshed by hand after each move.
        AZIENDEBindingSource.MoveFirst()
        objds_aziende_PositionChanged()
    End Sub

    Private Sub btnNavPrev_Click(ByVal sender As Object, _
      ByVal e As System.EventArgs) Handles btnNavPrev.Click
        AZIENDEBindingSource.MovePrevious()
        objds_aziende_PositionChanged()
    End Sub

    Private Sub btnNavNext_Click(ByVal sender As Object, _
      ByVal e As System.EventArgs) Handles btnNavNext.Click
        AZIENDEBindingSource.MoveNext()
        objds_aziende_PositionChanged()
    End Sub

    Private Sub btnLast_Click(ByVal sender As Object, _
      ByVal e As System.EventArgs) Handles btnLast.Click
        AZIENDEBindingSource.MoveLast()
        objds_aziende_PositionChanged()
    End Sub



    ''' <summary>
    ''' Crea Archivi: the database of the agency on screen in the folder where the program opens it
    ''' (Percorso\AZCOD, as assegnadir), as an install ships it, brought up to date by the check that runs
    ''' at every start.
    ''' </summary>
    Private Sub CreaArticoli()
        ' The folder path is built before the check, and the check trims the code, so a code of
        ' spaces alone is rejected as well as an empty one.
        Dim cartella As String = Percorso & "\" & Trim(editAZCOD.Text)
        If Trim(editAZCOD.Text) = "" Then
            MsgBox("Indicare il codice dell'agenzia")
            Exit Sub
        End If
        Try
            ' Any error from CreateDatabase is shown and ends the method, so mod_db is reached
            ' only after the file has been created.
            Dim db As Database = UpgradeSupport.DAODBEngine_definst.CreateDatabase(cartella & "\CRMDB.MDB", ";LANGID=0x0410;CP=1252;COUNTRY=0")
            ' The handle is closed at once, and all further work on the new file goes through
            ' mod_db.
            db.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Code, folder and base path are all assigned before verifica_db is called.
        Dim dbmod As New Utility.mod_db
        dbmod.Azi_cod = Trim(editAZCOD.Text)
        dbmod.Azi_dir = cartella
        dbmod.Azi_percorso = Percorso
        dbmod.verifica_db()
        ' The message shows the folder, not the full path of the file.
        MsgBox("Archivi creati in " & cartella)
    End Sub
End Class
