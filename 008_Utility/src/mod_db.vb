' Brings the CRM and statistics Access databases up to the schema the program expects by creating
' missing tables and appending missing columns in place through DAO. verifica_db is the entry
' point. It first calls crea_QCOD, then works through CRMDB.MDB in the Azi_dir folder,
' STFATTURE.MDB in the Azi_percorso folder, and CRMDB.MDB again, opening and closing a DAO
' connection for each pass. Each step is guarded by an existence test, so a run on an up-to-date
' file adds nothing. When TABCRM is created, creareccrm seeds it with one row of default labels
' over an OLE DB connection. Index and key errors are reported in message boxes and do not stop
' the run.
Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbConnection
Imports System.Windows.Forms
Imports System.Data
Imports System.IO
''' <summary>
''' Holds the folder paths the schema check works on. Every method here builds its database paths
''' from these fields instead of taking parameters, so they must be set before verifica_db is
''' called.
''' </summary>
Public Class mod_db
    Public Azi_cod As String
    ''' <summary>
    ''' Folder containing CRMDB.MDB. All three methods read it, including the OLE DB connection
    ''' string in creareccrm.
    ''' </summary>
    Public Azi_dir As String
    ''' <summary>
    ''' Folder containing STFATTURE.MDB. Only the statistics pass of verifica_db reads it.
    ''' </summary>
    Public Azi_percorso As String
    ''' <summary>
    ''' Runs the passes in a fixed order: QCOD in its own connection, CRMDB for new tables and
    ''' columns, CRMDB reopened for INDAGINI, STFATTURE for the statistics tables, and CRMDB once
    ''' more for the mail and account tables. Each connection is closed before the next one opens.
    ''' </summary>
    Sub verifica_db()
        ' QCOD is handled first and in a separate open/close, so it exists before any later pass
        ' touches CRMDB.
        crea_QCOD()
        '   verifica_in_tabella
        Dim DB As DAO.Database
        ' Reused for every field created below. Each CreateField result is appended to the current
        ' TableDef before the variable is overwritten.
        Dim CAMPO As DAO.Field
        Dim T As DAO.TableDef
        Dim I As Integer
        '
        DB = DAODBEngine_definst.OpenDatabase(Azi_dir & "\CRMDB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
        '
        '   Tabella TABCRM
        '
        Dim fl As Boolean
        fl = False
        ' Indexing TableDefs by a name that does not exist raises an error. The Catch turns that
        ' error into fl = True, which is the only signal that TABCRM has to be built. The same
        ' test is repeated for each optional table below.
        Try
            T = DB.TableDefs("TABCRM")
        Catch obError As Exception
            fl = True
        End Try
        If fl Then
            T = DB.CreateTableDef("TABCRM")
            CAMPO = T.CreateField("ID", DAO.DataTypeEnum.dbLong)
            ' Attribute value 16 is DAO's auto-increment flag, so Jet assigns ID values itself.
            ' creareccrm relies on this when it inserts without an ID.
            CAMPO.Attributes = 16
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("CRM_01", DAO.DataTypeEnum.dbText, 30)
            ' These text columns accept empty strings as well as Null, so writers can store ""
            ' without a validation error.
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("CRM_02", DAO.DataTypeEnum.dbText, 30)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("CRM_03", DAO.DataTypeEnum.dbText, 30)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("CRM_04", DAO.DataTypeEnum.dbText, 30)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("CRM_05", DAO.DataTypeEnum.dbText, 30)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("CRM_06", DAO.DataTypeEnum.dbText, 30)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("CRM_07", DAO.DataTypeEnum.dbText, 30)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            ' The TableDef becomes a real table only once it is appended. The SQL index and key
            ' statements below need the table to exist, so this append must come first.
            DB.TableDefs.Append(T)
            Try
                ' Builds an index named ID and then a primary key on the same column. Each
                ' statement has its own Try, so if one fails its message is shown and the other
                ' still runs, leaving the table usable either way.
                DB.Execute("CREATE INDEX ID  ON " & "TABCRM" & " (ID)")
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try

            Try
                DB.Execute("ALTER TABLE TABCRM  ADD PRIMARY KEY (ID)")
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try
            ' Seeds the label row only when the table was just created here, so an existing TABCRM
            ' never gets a second copy. The call opens its own OLE DB connection while DB is still
            ' open, which is possible because OpenDatabase was given False for exclusive access.
            creareccrm()
        End If
        '
        '   Tabella TABACQ
        '
        fl = False
        Try
            T = DB.TableDefs("TABACQ")
        Catch obError As Exception
            fl = True
        End Try
        If fl Then
            ' Purchase rows keyed by an auto-increment ID. Customer and service codes are Long,
            ' the price is Double, and only the description accepts empty strings.
            T = DB.CreateTableDef("TABACQ")
            CAMPO = T.CreateField("ID", DAO.DataTypeEnum.dbLong)
            CAMPO.Attributes = 16
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ACQ_CODCLI", DAO.DataTypeEnum.dbLong)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ACQ_SERCOD", DAO.DataTypeEnum.dbLong)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ACQ_SERDES", DAO.DataTypeEnum.dbText, 255)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ACQ_DATA", DAO.DataTypeEnum.dbDate)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ACQ_PREZZO", DAO.DataTypeEnum.dbDouble)
            T.Fields.Append(CAMPO)
            DB.TableDefs.Append(T)
            Try
                DB.Execute("CREATE INDEX ID  ON " & "TABACQ" & " (ID)")
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try

            Try
                DB.Execute("ALTER TABLE TABACQ  ADD PRIMARY KEY (ID)")
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try
        End If
        '
        'tabella tb_promo
        '
        Dim nomef As String
        fl = False
        ' TB_PROMO is looked up outside any Try, so it must already exist; if it is missing, the
        ' error leaves verifica_db. CLIENTI, CONTATTI, INDAGINI and the STFATTURE tables below are
        ' read the same way.
        T = DB.TableDefs("TB_PROMO")
        ' Linear scan over the field names that stops at the first match. For example, with 10
        ' fields and PROM_IDMAIL at index 7, it checks indexes 0 to 7 and sets fl.
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "PROM_IDMAIL" Then
                fl = True
                Exit For
            End If
        Next
        ' Only the first column of the pair is tested, so if PROM_IDMAIL exists, PROM_OGGETTO is
        ' taken to exist too. Appending to the Fields of a stored TableDef adds the column to the
        ' table immediately.
        If fl = False Then
            CAMPO = T.CreateField("PROM_IDMAIL", DAO.DataTypeEnum.dbLong)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("PROM_OGGETTO", DAO.DataTypeEnum.dbText, 255)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
        End If
        'tabella tb_promo
        '
        fl = False
        ' Fetches the TableDef again and scans for the next group. PROM_FB is the marker for
        ' itself and for PROM_TW.
        T = DB.TableDefs("TB_PROMO")
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "PROM_FB" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("PROM_FB", DAO.DataTypeEnum.dbBoolean)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("PROM_TW", DAO.DataTypeEnum.dbBoolean)
            T.Fields.Append(CAMPO)
        End If

        fl = False
        ' Same one-column test: PERSONA1 stands for the six contact and e-mail columns, which are
        ' added together or not at all.
        T = DB.TableDefs("CLIENTI")
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "PERSONA1" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("PERSONA1", DAO.DataTypeEnum.dbText, 70)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("PERSONA2", DAO.DataTypeEnum.dbText, 70)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("PERSONA3", DAO.DataTypeEnum.dbText, 70)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("EMAIL1", DAO.DataTypeEnum.dbText, 70)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("EMAIL2", DAO.DataTypeEnum.dbText, 70)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("EMAIL3", DAO.DataTypeEnum.dbText, 70)
            T.Fields.Append(CAMPO)
        End If

        fl = False
        ' Each CONTATTI column has its own test, so CO_AGENTE and CO_ANNULLATO are added
        ' independently of each other.
        T = DB.TableDefs("CONTATTI")
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "CO_AGENTE" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("CO_AGENTE", DAO.DataTypeEnum.dbText, 70)
            T.Fields.Append(CAMPO)
        End If
        Try
            ' Runs on every call, not only on first setup. The statement sets LOG_DES to a
            ' 100-character text column; if it fails, for example because LOG is absent, only a
            ' message is shown.
            DB.Execute("ALTER TABLE LOG ALTER COLUMN LOG_DES VARCHAR(100)")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

        fl = False
        T = DB.TableDefs("CONTATTI")
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "CO_ANNULLATO" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("CO_ANNULLATO", DAO.DataTypeEnum.dbBoolean)
            T.Fields.Append(CAMPO)
        End If
        Try
            DB.Execute("ALTER TABLE LOG ALTER COLUMN LOG_DES VARCHAR(100)")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        ' Closes CRMDB and reopens it. T is then fetched anew from the fresh connection, so no
        ' TableDef from the first pass is carried over.
        DB.Close()
        '
        DB = DAODBEngine_definst.OpenDatabase(Azi_dir & "\CRMDB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
        '
        fl = False
        ' INDAGINI must already exist, because this lookup is not guarded.
        T = DB.TableDefs("INDAGINI")
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "IN_SCAD" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("IN_SCAD", DAO.DataTypeEnum.dbDate)
            T.Fields.Append(CAMPO)
        End If

        ' The second scan reuses the same TableDef. If IN_SCAD was just appended, Fields.Count
        ' includes it, so the loop covers one more entry.
        fl = False
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "IN_CLOSE" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("IN_CLOSE", DAO.DataTypeEnum.dbBoolean)
            T.Fields.Append(CAMPO)
        End If
        DB.Close()
        '
        DB = DAODBEngine_definst.OpenDatabase(Azi_percorso & "\STFATTURE.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
        '
        fl = False
        ' From here on DB is STFATTURE.MDB under Azi_percorso, not Azi_dir. ST_CONTATTI,
        ' ST_IMMOCLI and ST_RICHIESTE must already exist there.
        T = DB.TableDefs("ST_CONTATTI")
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "ST_NUMERO" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            ' ST_NUMERO is added as a Double, not as text.
            CAMPO = T.CreateField("ST_NUMERO", DAO.DataTypeEnum.dbDouble)
            T.Fields.Append(CAMPO)
        End If
        '
        fl = False
        ' Each ST_CONTATTI column gets its own fresh lookup and test, so whichever subset is
        ' missing gets filled in column by column.
        T = DB.TableDefs("ST_CONTATTI")
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "ST_NOTE1" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("ST_NOTE1", DAO.DataTypeEnum.dbText, 255)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
        End If
        '
        fl = False
        T = DB.TableDefs("ST_CONTATTI")
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "ST_AZIENDA" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("ST_AZIENDA", DAO.DataTypeEnum.dbText, 100)
            T.Fields.Append(CAMPO)
        End If
        '
        fl = False
        T = DB.TableDefs("ST_CONTATTI")
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "ST_EMAIL" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("ST_EMAIL", DAO.DataTypeEnum.dbText, 100)
            T.Fields.Append(CAMPO)
        End If
        '
        fl = False
        ' ST_EMAIL is tested per table; finding it in ST_CONTATTI above says nothing about
        ' ST_IMMOCLI.
        T = DB.TableDefs("ST_IMMOCLI")
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "ST_EMAIL" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("ST_EMAIL", DAO.DataTypeEnum.dbText, 100)
            T.Fields.Append(CAMPO)
        End If
        '
        fl = False
        T = DB.TableDefs("ST_IMMOCLI")
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "ST_NOTE1" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("ST_NOTE1", DAO.DataTypeEnum.dbText, 255)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
        End If
        '
        fl = False
        T = DB.TableDefs("ST_RICHIESTE")
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "ST_RITEL" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("ST_RITEL", DAO.DataTypeEnum.dbText, 70)
            T.Fields.Append(CAMPO)
        End If
        '
        fl = False
        T = DB.TableDefs("ST_CONTATTI")
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "ST_SERVIZIO" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("ST_SERVIZIO", DAO.DataTypeEnum.dbText, 250)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
        End If
        '
        fl = False
        'tabella promo stat
        Try
            ' Same existence test as for the CRMDB tables, now inside STFATTURE.
            T = DB.TableDefs("ST_PROMO")
        Catch obError As Exception
            fl = True
        End Try
        If fl Then
            T = DB.CreateTableDef("ST_PROMO")
            ' Unlike the CRMDB tables, this ID has no auto-increment attribute, so each insert
            ' must supply its own ID value, and the primary key added below rejects duplicates.
            CAMPO = T.CreateField("ID", DAO.DataTypeEnum.dbLong)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_CODCLI", DAO.DataTypeEnum.dbLong)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_RAGCLI", DAO.DataTypeEnum.dbText, 250)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_CITCLI", DAO.DataTypeEnum.dbText, 250)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_INDCLI", DAO.DataTypeEnum.dbText, 250)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            ' ST_PR holds at most 5 characters; longer values do not fit the column.
            CAMPO = T.CreateField("ST_PR", DAO.DataTypeEnum.dbText, 5)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_TIPO", DAO.DataTypeEnum.dbText, 50)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_EMAIL", DAO.DataTypeEnum.dbText, 255)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_TELUFF", DAO.DataTypeEnum.dbText, 30)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_CELUFF", DAO.DataTypeEnum.dbText, 30)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_SETTORE", DAO.DataTypeEnum.dbText, 50)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_FASCIA", DAO.DataTypeEnum.dbText, 150)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_SODDISF", DAO.DataTypeEnum.dbText, 150)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            DB.TableDefs.Append(T)
            Try
                DB.Execute("CREATE INDEX ID  ON " & "ST_PROMO" & " (ID)")
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try

            Try
                DB.Execute("ALTER TABLE ST_PROMO  ADD PRIMARY KEY (ID)")
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try
        End If
        '
        fl = False
        'tabella statistiche agenti
        Try
            T = DB.TableDefs("ST_STATAGE")
        Catch obError As Exception
            fl = True
        End Try
        If fl Then
            T = DB.CreateTableDef("ST_STATAGE")
            ' Key column here is ST_ID; the index created below is named ID but covers ST_ID.
            CAMPO = T.CreateField("ST_ID", DAO.DataTypeEnum.dbLong)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_COD", DAO.DataTypeEnum.dbLong)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_SER", DAO.DataTypeEnum.dbText, 250)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_DES", DAO.DataTypeEnum.dbText, 250)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_CODFASCIA", DAO.DataTypeEnum.dbText, 250)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("ST_DESFASCIA", DAO.DataTypeEnum.dbText, 250)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            DB.TableDefs.Append(T)
            Try
                DB.Execute("CREATE INDEX ID  ON " & "ST_STATAGE" & " (ST_ID)")
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try

            Try
                DB.Execute("ALTER TABLE ST_STATAGE  ADD PRIMARY KEY (ST_ID)")
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try
        End If
        ' Final pass reopens CRMDB for the mail and account tables.
        DB.Close()
        '
        '   database azienda
        '
        DB = DAODBEngine_definst.OpenDatabase(Azi_dir & "\CRMDB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
        '
        'tabella mailbox
        '
        fl = False
        Try
            T = DB.TableDefs("MAILBOX")
        Catch obError As Exception
            fl = True
        End Try
        If fl Then
            T = DB.CreateTableDef("MAILBOX")
            CAMPO = T.CreateField("MB_ID", DAO.DataTypeEnum.dbLong)
            ' MB_ID is this table's auto-increment key, so Jet numbers the mailbox rows.
            CAMPO.Attributes = 16
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("MB_UTENTE", DAO.DataTypeEnum.dbText, 15)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("MB_ACCOUNT", DAO.DataTypeEnum.dbText, 50)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("MB_DAA", DAO.DataTypeEnum.dbText, 100)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("MB_NOME", DAO.DataTypeEnum.dbText, 100)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("MB_DATA", DAO.DataTypeEnum.dbDate, DateFormat.ShortDate)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("MB_ORA", DAO.DataTypeEnum.dbText, 8) ' text, as MailboxDS and every writer have it
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("MB_OGGETTO", DAO.DataTypeEnum.dbText, 100)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("MB_CC", DAO.DataTypeEnum.dbText, 255)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("MB_CCN", DAO.DataTypeEnum.dbText, 255)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("MB_ALLEGATI", DAO.DataTypeEnum.dbText, 255)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            ' MB_PRIORITA holds a single character.
            CAMPO = T.CreateField("MB_PRIORITA", DAO.DataTypeEnum.dbText, 1)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("MB_BODY", DAO.DataTypeEnum.dbMemo)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("EM_TIPO", DAO.DataTypeEnum.dbText, 15)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            DB.TableDefs.Append(T)
            Try
                DB.Execute("CREATE INDEX ID  ON " & "MAILBOX" & " (MB_ID)")
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try

            Try
                DB.Execute("ALTER TABLE MAILBOX  ADD PRIMARY KEY (MB_ID)")
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try
        End If
        '
        'tabella EMAIL
        '
        fl = False
        Try
            T = DB.TableDefs("EMAIL")
        Catch obError As Exception
            fl = True
        End Try
        If fl Then
            T = DB.CreateTableDef("EMAIL")
            CAMPO = T.CreateField("ID", DAO.DataTypeEnum.dbLong)
            CAMPO.Attributes = 16
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("EM_UTENTE", DAO.DataTypeEnum.dbText, 15)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("EM_DATA", DAO.DataTypeEnum.dbDate)
            T.Fields.Append(CAMPO)
            ' EM_ORA is stored as a Date column, while MAILBOX keeps its time as 8-character text.
            CAMPO = T.CreateField("EM_ORA", DAO.DataTypeEnum.dbDate)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("EM_TESTO", DAO.DataTypeEnum.dbMemo)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("EM_CLIENTE", DAO.DataTypeEnum.dbText, 50)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("EM_ALIAS", DAO.DataTypeEnum.dbText, 50)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("EM_OGGETTO", DAO.DataTypeEnum.dbText, 100)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("EM_CC", DAO.DataTypeEnum.dbText, 255)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("EM_CCN", DAO.DataTypeEnum.dbText, 255)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("EM_INOUT", DAO.DataTypeEnum.dbText, 10)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("EM_ACCOUNT", DAO.DataTypeEnum.dbText, 50)
            T.Fields.Append(CAMPO)
            DB.TableDefs.Append(T)
            Try
                DB.Execute("CREATE INDEX ID  ON " & "EMAIL" & " (ID)")
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try

            Try
                DB.Execute("ALTER TABLE EMAIL  ADD PRIMARY KEY (ID)")
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try
        End If
        '
        T = DB.TableDefs("EMAIL")
        ' Adds EM_INOUT to EMAIL tables that were created without it. A table created just above
        ' already has the column, so the scan finds it and nothing is appended. Otherwise EM_INOUT
        ' and EM_ACCOUNT are added together.
        fl = False
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "EM_INOUT" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("EM_INOUT", DAO.DataTypeEnum.dbText, 10)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("EM_ACCOUNT", DAO.DataTypeEnum.dbText, 50)
            T.Fields.Append(CAMPO)
        End If
        '
        fl = False
        Try
            ' The lookup uses ACCOUNTUT while creation names the table AccountUt. DAO collection
            ' lookups ignore case, so later runs find the table and skip this block.
            T = DB.TableDefs("ACCOUNTUT")
        Catch obError As Exception
            fl = True
        End Try
        If fl Then
            ' Holds one row per mail account. AccountC is the key, and the SQL below indexes and
            ' keys it after the append.
            T = DB.CreateTableDef("AccountUt")
            CAMPO = T.CreateField("AccountC", DAO.DataTypeEnum.dbText, 50)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("Password1", DAO.DataTypeEnum.dbText, 50)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("NomeVis", DAO.DataTypeEnum.dbText, 100)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("SMTP1", DAO.DataTypeEnum.dbText, 100)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("Psmtp", DAO.DataTypeEnum.dbInteger)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("Pop3", DAO.DataTypeEnum.dbText, 100)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("Ppop3", DAO.DataTypeEnum.dbInteger)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("sslS", DAO.DataTypeEnum.dbBoolean)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("Utente", DAO.DataTypeEnum.dbText, 50)
            T.Fields.Append(CAMPO)
            DB.TableDefs.Append(T)
            Try
                DB.Execute("CREATE INDEX AccountC  ON " & "ACCOUNTUT" & " (AccountC)")
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try

            Try
                DB.Execute("ALTER TABLE ACCOUNTUT  ADD PRIMARY KEY (AccountC)")
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try
        End If
        ' PASSWORD2 is the marker for itself and for UTENTE2. UTMAIL is tested separately below,
        ' so it can be added on its own.
        T = DB.TableDefs("ACCOUNTUT")
        fl = False
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "PASSWORD2" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("PASSWORD2", DAO.DataTypeEnum.dbText, 50)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("UTENTE2", DAO.DataTypeEnum.dbText, 50)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
        End If
        T = DB.TableDefs("ACCOUNTUT")
        fl = False
        For I = 0 To T.Fields.Count - 1
            nomef = T.Fields.Item(I).Name
            If nomef = "UTMAIL" Then
                fl = True
                Exit For
            End If
        Next
        If fl = False Then
            CAMPO = T.CreateField("UTMAIL", DAO.DataTypeEnum.dbText, 50)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
        End If
        DB.Close()
        ' Runs after the last connection is closed. CreateDirectory also creates any missing
        ' parent folders, so this single check covers the whole attachments path; if the folder
        ' already exists, nothing happens.
        If Not My.Computer.FileSystem.DirectoryExists("c:\brinebex.net\email\allegati") Then
            My.Computer.FileSystem.CreateDirectory("c:\brinebex.net\email\allegati")
        End If
    End Sub
    ''' <summary>
    ''' Makes sure CRMDB has the QCOD table with a primary key on ID. It uses its own connection so
    ''' it can run and close before verifica_db opens the same file.
    ''' </summary>
    Private Sub crea_QCOD()
        Dim DB As DAO.Database
        Dim CAMPO As DAO.Field
        Dim Indice As DAO.Index
        Dim T As DAO.TableDef
        DB = DAODBEngine_definst.OpenDatabase(Azi_dir & "\CRMDB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
        'Tabella QCOD
        Dim fl As Boolean
        fl = False
        Try
            T = DB.TableDefs("QCOD")
        Catch obError As Exception
            fl = True
        End Try
        If fl Then
            ' ID is a plain Long with no auto-increment, so whoever adds QCOD rows chooses the
            ' IDs, and the unique primary index rejects a repeated one.
            T = DB.CreateTableDef("QCOD")
            CAMPO = T.CreateField("ID", DAO.DataTypeEnum.dbLong)
            T.Fields.Append(CAMPO)
            CAMPO = T.CreateField("QDES", DAO.DataTypeEnum.dbText, 30)
            CAMPO.AllowZeroLength = True
            T.Fields.Append(CAMPO)
            DB.TableDefs.Append(T)
            ' The index is built through DAO objects rather than SQL. The table must already be
            ' appended, as it is just above, for T.Indexes.Append to create the index in the file.
            Indice = T.CreateIndex("ID")
            With Indice
                .Fields = "ID"
                .Primary = True
                .Unique = True
            End With
            T.Indexes.Append(Indice)
        End If
        DB.Close()
    End Sub
    ''' <summary>
    ''' Inserts the single default row of column captions into a newly created TABCRM. verifica_db
    ''' calls it only right after creating that table.
    ''' </summary>
    Private Sub creareccrm()
        Dim cn As New OleDb.OleDbConnection
        Dim SQL As String = ""
        Dim cm As OleDbCommand
        ' Points at the same CRMDB.MDB under Azi_dir that the DAO connection uses, through the Jet
        ' OLE DB provider and with the database password.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Azi_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        ' Open sits outside the Try, so a failure to open propagates to verifica_db instead of
        ' showing a message.
        cn.Open()
        Try
            ' If this call throws, the connection is closed and the method returns without
            ' inserting anything.
            cn.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            cn.Close()
            Exit Sub
        End Try
        cm = New OleDbCommand
        cm.Connection = cn
        '
        SQL = "INSERT INTO TABCRM"
        ' Only the seven text columns are listed, because ID is filled by the auto-increment
        ' attribute set when TABCRM was created. All values are fixed literals, so no caller input
        ' enters the SQL text.
        SQL = SQL & "(CRM_01,CRM_02,CRM_03,CRM_04,CRM_05,CRM_06,CRM_07) " & "VALUES "
        SQL = SQL & "("
        SQL = SQL & "'Settore', "
        SQL = SQL & "'Fascia', "
        SQL = SQL & "'Soddisfazione', "
        SQL = SQL & "'Agente', "
        SQL = SQL & "'N.ro dipe', "
        SQL = SQL & "'Libero 1', "
        SQL = SQL & "'Libero 2'"
        SQL = SQL & ") "
        Try
            cm.CommandText = SQL
            ' A failed insert shows the error and then falls through to cleanup, so the command
            ' and the connection are still released.
            cm.ExecuteNonQuery()
            System.Windows.Forms.Application.DoEvents()
        Catch ex As Exception
            MessageBox.Show("Errore: " & Err.Description)
        End Try
        cm.Dispose()
        cn.Close()
    End Sub
End Class
