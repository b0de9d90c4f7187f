''' <summary>Utility.mod_db.verifica_db: the schema upgrade that the program runs at every start.</summary>
Public Class ModDbTest
    Inherits CrmTest

    ''' <summary>
    ''' The WHERE 1=0 query returns no rows but the full column schema, so the table's column names
    ''' are read without loading its data.
    ''' </summary>
    Private Function Columns(ByVal db As String, ByVal table As String) As List(Of String)
        Dim l As New List(Of String)
        For Each c As DataColumn In Rows(db, "SELECT * FROM " & table & " WHERE 1=0").Columns
            l.Add(c.ColumnName)
        Next
        Return l
    End Function

    <Fact>
    Public Sub CreatesTheTablesAndColumnsOnceAndSeedsTheLabelsOnce()
        VerificaDb()
        ' After one upgrade run, TABCRM holds exactly one row with the seven default labels in
        ' column order.
        Dim labels As DataTable = Rows(Crmdb, "SELECT CRM_01, CRM_02, CRM_03, CRM_04, CRM_05, CRM_06, CRM_07 FROM TABCRM")
        Assert.Equal(1, labels.Rows.Count)
        Assert.Equal(New Object() {"Settore", "Fascia", "Soddisfazione", "Agente", "N.ro dipe", "Libero 1", "Libero 2"}, labels.Rows(0).ItemArray)
        ' Each of these tables must exist, since a SELECT on a missing table throws, and must
        ' still be empty.
        For Each t As String In New String() {"QCOD", "TABACQ", "MAILBOX", "EMAIL", "AccountUt"}
            Assert.Equal(0, Rows(Crmdb, "SELECT * FROM " & t).Rows.Count)
        Next
        ' Assert.Subset checks that the listed columns are all among the table's columns; other
        ' columns may exist too.
        Assert.Subset(New HashSet(Of String)(Columns(Crmdb, "CLIENTI")), New HashSet(Of String)({"PERSONA1", "PERSONA2", "PERSONA3", "EMAIL1", "EMAIL2", "EMAIL3"}))
        Assert.Subset(New HashSet(Of String)(Columns(Crmdb, "TB_PROMO")), New HashSet(Of String)({"PROM_IDMAIL", "PROM_OGGETTO", "PROM_FB", "PROM_TW"}))
        Assert.Subset(New HashSet(Of String)(Columns(Crmdb, "CONTATTI")), New HashSet(Of String)({"CO_AGENTE", "CO_ANNULLATO"}))
        Assert.Subset(New HashSet(Of String)(Columns(Crmdb, "INDAGINI")), New HashSet(Of String)({"IN_SCAD", "IN_CLOSE"}))
        Assert.Subset(New HashSet(Of String)(Columns(Crmdb, "AccountUt")), New HashSet(Of String)({"PASSWORD2", "UTENTE2", "UTMAIL"}))
        Assert.Subset(New HashSet(Of String)(Columns(Stfatture, "ST_CONTATTI")), New HashSet(Of String)({"ST_NUMERO", "ST_NOTE1", "ST_AZIENDA", "ST_EMAIL", "ST_SERVIZIO"}))
        Assert.Equal(0, Rows(Stfatture, "SELECT * FROM ST_PROMO").Rows.Count + Rows(Stfatture, "SELECT * FROM ST_STATAGE").Rows.Count)
        ' The upgrade also creates the folder for mail attachments on disk.
        Assert.True(Directory.Exists("c:\brinebex.net\email\allegati"))

        ' A second run must add neither a second label row nor any column, so the upgrade can run
        ' at every start.
        Dim before As Integer = Columns(Crmdb, "CLIENTI").Count
        VerificaDb()
        Assert.Equal(1, Rows(Crmdb, "SELECT * FROM TABCRM").Rows.Count)
        Assert.Equal(before, Columns(Crmdb, "CLIENTI").Count)
    End Sub

    <Fact>
    Public Sub StopsWhenATableThatAnInstallShipsIsMissing()
        ' TB_PROMO is dropped before any upgrade run, and the upgrade must then throw instead of
        ' rebuilding it.
        Exec(Crmdb, "DROP TABLE TB_PROMO")
        Assert.ThrowsAny(Of Exception)(Sub() VerificaDb())
        ' Even after the failed run, TABCRM holds a single label row.
        Assert.Equal(1, Rows(Crmdb, "SELECT * FROM TABCRM").Rows.Count)
    End Sub
End Class
