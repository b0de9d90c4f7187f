''' <summary>Utility.backup (admin menu "Backup") and st_documento, the report window of the print buttons.</summary>
Public Class BackupTest
    Inherits CrmTest

    <Fact>
    Public Sub BackupCopiesTheDatabasesIntoTheChosenFolder()
        VerificaDb()
        Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI) VALUES (?, ?)", 4, "Rossi Mario")
        ' The backup window is shown as an MDI child of a shown MDI container, the way it sits
        ' inside the main window, with the user and company code set as the menu would set them.
        Dim crm As New Form With {.IsMdiContainer = True}
        crm.Show()
        Dim b As New Utility.backup With {.AZI_User = "admin", .AZI_Codice = "01", .MdiParent = crm}
        b.Show()
        Dim folder As Control = b.Controls.Find("editDIR", True)(0)
        Dim backupButton As Button = b.Controls.Find("btn_backup", True)(0)
        ' With the folder box still empty, a click raises one message box asking for a folder;
        ' Ui.Run answers it with OK and returns its text, so the assertion checks that it was the
        ' only message.
        Assert.Equal({"Scegliere la cartella di destinazione"}, Ui.Run(Sub() backupButton.PerformClick()))

        Dim dest As String = Path.Combine(Root, "copia")
        folder.Text = dest
        Assert.Equal({"Backup eseguito in " & dest}, Ui.Run(Sub() backupButton.PerformClick()))
        ' A customer added after the first backup must appear in the copy checked below, so the
        ' second backup into the same folder replaces the files the first one wrote.
        Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI) VALUES (?, ?)", 5, "Verdi Anna")
        Assert.Equal({"Backup eseguito in " & dest}, Ui.Run(Sub() backupButton.PerformClick()))
        ' The customer database lands in a subfolder named like the company code set above ("01");
        ' the other two databases go to the folder itself.
        Assert.All({"01/CRMDB.MDB", "AZIENDE.MDB", "STFATTURE.MDB"}, Sub(f) Assert.True(File.Exists(Path.Combine(dest, f)), f))
        Assert.Equal({"Rossi Mario", "Verdi Anna"}, Rows(Path.Combine(dest, "01", "CRMDB.MDB"), "SELECT RAGCLI FROM CLIENTI ORDER BY CODCLI").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Assert.Empty(Rows(Path.Combine(dest, "STFATTURE.MDB"), "SELECT * FROM ST_PROMO").Rows)
        crm.Close()
    End Sub

    <Fact>
    Public Sub TheReportWindowShowsTheCallersTitleAndReport()
        Dim doc As New Utility.st_documento With {.P_titrep = "Elenco appuntamenti", .P_nomerep = "st_appgio2.rpt"}
        Dim shown As String = ""
        ' Ui.Run hands the report window to this lambda only once it is shown; clicking btn_chiudi
        ' must close it, or Ui.Run closes it itself.
        Ui.Run(Sub() doc.ShowDialog(), , Sub(f)
                                             shown = f.Text & " / " & f.Controls.Find("lbl_report", True)(0).Text
                                             CType(f.Controls.Find("btn_chiudi", True)(0), Button).PerformClick()
                                         End Sub)
        Assert.Equal("Elenco appuntamenti / Report: st_appgio2.rpt", shown)
        ' The window is hidden again after ShowDialog returns, which shows the close button ended
        ' the modal loop.
        Assert.False(doc.Visible)
    End Sub
End Class
