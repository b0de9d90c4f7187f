''' <summary>
''' Holds the program's shared state as public globals: the chosen company's code, name, tax and
''' address data, mail servers and data paths, plus working values for customers, articles, totals
''' and payment instalments. assegnadir needs G_azi set first; it points G_dir at that company's
''' folder and fills the company globals from the matching row of the companies database.
''' scrivi_campi does not touch these globals and copies what bound controls show into a
''' BindingSource's current row.
''' </summary>
Module Module1
    Public G_nuocli As Boolean
    Public D_codcli As Integer
    Public D_codart As String
    Public D_codmag As String
    Public D_desart As String
    Public D_um As String
    Public D_codiva As String
    Public D_pre As String
    Public D_ragsoc As String
    Public D_des As String
    Public D_codpag As String
    Public D_despag As String
    Public D_citta As String
    Public D_cap As String
    Public D_prov As String
    Public D_importo As Double
    Public D_imposta As Double
    Public G_fastam As String
    Public G_nuofat As Boolean
    Public Percorso As String
    Public G_dir As String
    Public G_ann As String
    Public G_ann1 As String
    Public G_azi As String
    Public G_rag As String
    Public G_repimm As String
    Public G_repacc As String
    Public G_repfdt As String
    Public G_repddt As String
    Public G_reppre As String
    Public G_struttura As String
    Public G_codfis As String
    Public G_Fisindir As String
    Public G_Fiscitta As String
    Public G_Fiscap As String
    Public G_Fispr As String
    Public G_Sedeindir As String
    Public G_Sedecitta As String
    Public G_Sedecap As String
    Public G_Sedepr As String
    Public G_piva As String
    Public G_ini As Integer
    Public G_ini2 As Integer
    Public G_fin As Integer
    Public G_fin2 As Integer
    Public G_row As Integer
    Public G_row2 As Integer
    Public G_bkcind As String
    Public G_str As String
    Public G_admin As Boolean
    Public G_SMTP As String
    Public G_Email As String
    Public G_pop3 As String
    Public G_viscli As Boolean = False
    ''' <summary>
    ''' An upper bound of 12 gives 13 slots, indices 0 to 12; G_impsc is sized the same way.
    ''' </summary>
    Public G_datsc(12) As String
    Public G_impsc(12) As Double
    Public G_taglia As Boolean = False

    ''' <summary>
    ''' Reads the AZIENDE table row by row and copies the fields of the first row whose AZCOD equals
    ''' G_azi into the company globals; when no row matches, those globals keep whatever they held
    ''' before.
    ''' </summary>
    Sub assegnadir()

        Dim db1 As DAO.Database
        Dim rs1 As DAO.Recordset
        G_dir = "c:\gea.net\arc\" & G_azi
        Percorso = "c:\gea.net\arc"
        ' The database is opened shared and read-write, with the password passed in the connect
        ' string.
        db1 = DAODBEngine_definst.OpenDatabase(Percorso & "\AZIENDE.MDB", False, False, ";PWD=<password>")
        rs1 = db1.OpenRecordset("AZIENDE")
        rs1.MoveFirst()
        Do While rs1.EOF = False
            If rs1.Fields("AZCOD").Value = G_azi Then
                ' Each field has its own Try, so a value that cannot be assigned to a String, such
                ' as a Null, becomes an empty string without losing the other fields.
                Try
                    G_rag = rs1.Fields("AZRAG").Value
                Catch ex As Exception
                    G_rag = ""
                End Try
                Try
                    G_piva = rs1.Fields("AZIVA").Value
                Catch ex As Exception
                    G_piva = ""
                End Try
                Try
                    G_codfis = rs1.Fields("AZCODFIS").Value
                Catch ex As Exception
                    G_codfis = ""
                End Try
                Try
                    G_Sedeindir = rs1.Fields("AZIND").Value
                Catch ex As Exception
                    G_Sedeindir = ""
                End Try
                Try
                    G_Sedecitta = rs1.Fields("AZCIT").Value
                Catch ex As Exception
                    G_Sedecitta = ""
                End Try
                Try
                    G_Sedecap = rs1.Fields("AZCAP").Value
                Catch ex As Exception
                    G_Sedecap = ""
                End Try
                Try
                    G_Sedepr = rs1.Fields("AZPRO").Value
                Catch ex As Exception
                    G_Sedepr = ""
                End Try
                Try
                    G_Fisindir = rs1.Fields("FIS_INDIR").Value
                Catch ex As Exception
                    G_Fisindir = ""
                End Try
                Try
                    G_Fiscitta = rs1.Fields("FIS_CITTA").Value
                Catch ex As Exception
                    G_Fiscitta = ""
                End Try
                Try
                    G_Fiscap = rs1.Fields("FIS_CAP").Value
                Catch ex As Exception
                    G_Fiscap = ""
                End Try
                Try
                    G_Fispr = rs1.Fields("FIS_PR").Value
                Catch ex As Exception
                    G_Fispr = ""
                End Try
                Try
                    G_SMTP = rs1.Fields("AZSMTP").Value
                Catch ex As Exception
                    G_SMTP = ""
                End Try
                Try
                    G_Email = rs1.Fields("AZEMAIL").Value
                Catch ex As Exception
                    G_Email = ""
                End Try
                Try
                    G_pop3 = rs1.Fields("AZPOP3").Value
                Catch ex As Exception
                    G_pop3 = ""
                End Try
                ' Only the first matching row is used.
                Exit Do
            End If
            rs1.MoveNext()
        Loop
        ' The recordset is closed before the database that owns it.
        rs1.Close()
        db1.Close()
    End Sub
    ''' <summary>
    ''' Writes into bs's current row what its bound controls show and it doesn't hold yet, as EndEdit
    ''' does on Windows and not on Mono; a value that does not parse is left out. On Mono a control
    ''' never shown has no handle and its binding stays idle, so its value is copied as it is.
    ''' </summary>
    Public Sub scrivi_campi(ByVal bs As BindingSource)
        ' If there is no current item, or it is not a DataRowView, riga is Nothing and nothing is
        ' written.
        Dim riga As DataRowView = TryCast(bs.Current, DataRowView)
        ' Changed bindings are collected first, so every comparison sees the row as it was before
        ' any write.
        Dim cambiati As New List(Of Binding)
        If riga Is Nothing Then Exit Sub
        For Each b As Binding In bs.CurrencyManager.Bindings
            ' Both sides are compared as text. A TextBox showing 12 bound to an integer column
            ' holding 12 gives "12" = "12" and is skipped. An empty Text against a DBNull column
            ' also matches, because Convert.ToString turns DBNull into an empty string.
            If CStr(CallByName(b.Control, b.PropertyName, CallType.Get)) <> Convert.ToString(riga(b.BindingMemberInfo.BindingField)) Then cambiati.Add(b)
        Next
        For Each b As Binding In cambiati
            Try
                If b.IsBinding Then
                    ' WriteValue uses the binding's own parsing and formatting, so the column
                    ' receives a typed value.
                    b.WriteValue()
                Else
                    ' While the binding is idle, the raw property value is stored and the DataRow
                    ' converts it to the column's type.
                    riga(b.BindingMemberInfo.BindingField) = CallByName(b.Control, b.PropertyName, CallType.Get)
                End If
            Catch ex As Exception
            End Try
        Next
    End Sub
End Module
