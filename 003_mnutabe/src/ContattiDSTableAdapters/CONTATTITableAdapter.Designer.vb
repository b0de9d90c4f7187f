Namespace ContattiDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class CONTATTITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "CONTATTI"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("CO_ID", "CO_ID")
            tableMapping.ColumnMappings.Add("CO_INI1", "CO_INI1")
            tableMapping.ColumnMappings.Add("CO_FIN1", "CO_FIN1")
            tableMapping.ColumnMappings.Add("CO_INI2", "CO_INI2")
            tableMapping.ColumnMappings.Add("CO_FIN2", "CO_FIN2")
            tableMapping.ColumnMappings.Add("CO_DESC", "CO_DESC")
            tableMapping.ColumnMappings.Add("CO_SVOLTO", "CO_SVOLTO")
            tableMapping.ColumnMappings.Add("CO_PROFILO", "CO_PROFILO")
            tableMapping.ColumnMappings.Add("CO_REFSOC", "CO_REFSOC")
            tableMapping.ColumnMappings.Add("CO_TEL", "CO_TEL")
            tableMapping.ColumnMappings.Add("CO_INTERLC", "CO_INTERLC")
            tableMapping.ColumnMappings.Add("CO_FONTE", "CO_FONTE")
            tableMapping.ColumnMappings.Add("CO_NOTE", "CO_NOTE")
            tableMapping.ColumnMappings.Add("CO_RICHI", "CO_RICHI")
            tableMapping.ColumnMappings.Add("CO_DESC2", "CO_DESC2")
            tableMapping.ColumnMappings.Add("CO_CONFAPP", "CO_CONFAPP")
            tableMapping.ColumnMappings.Add("CO_TIPOAPP", "CO_TIPOAPP")
            tableMapping.ColumnMappings.Add("RAGCLI", "RAGCLI")
            tableMapping.ColumnMappings.Add("AG_COGNOME", "AG_COGNOME")
            tableMapping.ColumnMappings.Add("AG_NOME", "AG_NOME")
            tableMapping.ColumnMappings.Add("CO_PERSONA", "CO_PERSONA")
            tableMapping.ColumnMappings.Add("CO_RIC", "CO_RIC")
            tableMapping.ColumnMappings.Add("CO_DC", "CO_DC")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.AGENZIAConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        CONTATTI.id, CONTATTI.CO_ID, CONTATTI.CO_DC, CONTATTI.CO_INI1, CONTAT"& _ 
                "TI.CO_FIN1, CONTATTI.CO_RIC, CONTATTI.CO_INI2, CONTATTI.CO_FIN2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & _ 
                " CONTATTI.CO_DESC, CONTATTI.CO_SVOLTO, CONTATTI.CO_PROFILO, CONTATTI.CO_REFSOC, CONTATTI.CO_TEL, CONTATTI.CO_INT"& _ 
                "ERLC, CONTATTI.CO_FONTE, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CONTATTI.CO_NOTE, CONTATTI.CO_RICHI, CONTATTI.CO_DES"& _ 
                "C2, CONTATTI.CO_CONFAPP, CONTATTI.CO_TIPOAPP, CLIENTI.RAGCLI, AGENTI.AG_COGNOME, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   " & _ 
                "      AGENTI.AG_NOME, CONTATTI.CO_PERSONA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            ((CONTATTI INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CLIENTI ON C"& _ 
                "ONTATTI.CO_RICHI = CLIENTI.CODCLI) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         AGENTI ON CLIENTI.AGENTE = AG"& _ 
                "ENTI.AG_CODICE)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        CONTATTI.id, CONTATTI.CO_ID, CONTATTI.CO_DC, CONTATTI.CO_INI1, CONTAT"& _ 
                "TI.CO_FIN1, CONTATTI.CO_RIC, CONTATTI.CO_INI2, CONTATTI.CO_FIN2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & _ 
                " CONTATTI.CO_DESC, CONTATTI.CO_SVOLTO, CONTATTI.CO_PROFILO, CONTATTI.CO_REFSOC, CONTATTI.CO_TEL, CONTATTI.CO_INT"& _ 
                "ERLC, CONTATTI.CO_FONTE, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CONTATTI.CO_NOTE, CONTATTI.CO_RICHI, CONTATTI.CO_DES"& _ 
                "C2, CONTATTI.CO_CONFAPP, CONTATTI.CO_TIPOAPP, IMMOBILE.IM_INDIRIZZO, IMMOBILE.IM_NU"& _ 
                "M, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         IMMOBILE.IM_CITTA, CLIENTI.RAGCLI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            ((CONTAT"& _ 
                "TI LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CLIENTI ON CONTATTI.CO_REFSOC = CLIENTI.CODCLI AND CO"& _ 
                "NTATTI.CO_RICHI = CLIENTI.CODCLI) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         IMMOBILE ON CONTATTI.CO_PROFILO"& _ 
                " = IMMOBILE.IM_ID)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (CONTATTI.CO_RICHI = ?) OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   " & _ 
                "      (CONTATTI.CO_REFSOC = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CO_RICHI", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CO_RICHI", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CO_REFSOC", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CO_REFSOC", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        CO_ID, CO_INI1, CO_FIN1, CO_INI2, CO_FIN2, CO_DESC, CO_SVOLTO, CO_P"& _ 
                "ROFILO, CO_REFSOC, CO_TEL, CO_INTERLC, CO_FONTE, CO_NOTE, CO_RICHI, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CO_DESC"& _ 
                "2, CO_CONFAPP, CO_TIPOAPP, CO_PERSONA, CO_RIC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            CONTATTI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE       "& _ 
                " (CO_RICHI = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CO_RICHI", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CO_RICHI", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        CONTATTI.CO_ID, CONTATTI.CO_DC, CONTATTI.CO_INI1, CONTATTI.CO_FIN1,"& _ 
                " CONTATTI.CO_RIC, CONTATTI.CO_INI2, CONTATTI.CO_FIN2, CONTATTI.CO_DESC, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CONTATTI.C"& _ 
                "O_SVOLTO, CONTATTI.CO_PROFILO, CONTATTI.CO_REFSOC, CONTATTI.CO_TEL, CONTATTI.CO_INTERLC, CONTATTI.CO_FONTE, CO"& _ 
                "NTATTI.CO_NOTE, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CONTATTI.CO_RICHI, CONTATTI.CO_DESC2, CONTATTI.CO_CONFA"& _ 
                "PP, CONTATTI.CO_TIPOAPP, IMMOBILE.IM_INDIRIZZO, IMMOBILE.IM_CITTA, CONTATTI.id" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (CONTATTI" & _ 
                " LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         IMMOBILE ON CONTATTI.CO_PROFILO = IMMOBILE.IM_ID)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     "& _ 
                "   (CONTATTI.CO_PROFILO = ?)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CO_PROFILO", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CO_PROFILO", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT        CONTATTI.id, CONTATTI.CO_ID, CONTATTI.CO_DC, CONTATTI.CO_INI1, CONTAT"& _ 
                "TI.CO_FIN1, CONTATTI.CO_RIC, CONTATTI.CO_INI2, CONTATTI.CO_FIN2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & _ 
                " CONTATTI.CO_DESC, CONTATTI.CO_SVOLTO, CONTATTI.CO_PROFILO, CONTATTI.CO_REFSOC, CONTATTI.CO_TEL, CONTATTI.CO_INT"& _ 
                "ERLC, CONTATTI.CO_FONTE, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CONTATTI.CO_NOTE, CONTATTI.CO_RICHI, CONTATTI.CO_DES"& _ 
                "C2, CONTATTI.CO_CONFAPP, CONTATTI.CO_TIPOAPP, IMMOBILE.IM_INDIRIZZO, IMMOBILE.IM_NU"& _ 
                "M, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         IMMOBILE.IM_CITTA, CLIENTI.RAGCLI, AGENTI.AG_COGNOME, A"& _ 
                "GENTI.AG_NOME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (((AGENTI RIGHT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CLIENTI ON AGENTI.AG_CODIC"& _ 
                "E = CLIENTI.AGENTE) RIGHT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         IMMOBILE ON CLIENTI.CODCLI = IMM"& _ 
                "OBILE.IM_CODPRO) RIGHT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CONTATTI ON IMMOBILE.IM_ID = CONTA"& _ 
                "TTI.CO_PROFILO)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (CONTATTI.CO_REFSOC = ?)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CO_REFSOC", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CO_REFSOC", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ContattiDS.CONTATTIDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As ContattiDS.CONTATTIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ContattiDS.CONTATTIDataTable = New ContattiDS.CONTATTIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillCONT(ByVal dataTable As ContattiDS.CONTATTIDataTable, ByVal CO_RICHI As Global.System.Nullable(Of Integer), ByVal CO_REFSOC As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (CO_RICHI.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CO_RICHI.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CO_REFSOC.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CO_REFSOC.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy3(ByVal CO_RICHI As Global.System.Nullable(Of Integer), ByVal CO_REFSOC As Global.System.Nullable(Of Integer)) As ContattiDS.CONTATTIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (CO_RICHI.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CO_RICHI.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CO_REFSOC.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CO_REFSOC.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As ContattiDS.CONTATTIDataTable = New ContattiDS.CONTATTIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillCORICHI(ByVal dataTable As ContattiDS.CONTATTIDataTable, ByVal CO_RICHI As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (CO_RICHI.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CO_RICHI.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy1(ByVal CO_RICHI As Global.System.Nullable(Of Integer)) As ContattiDS.CONTATTIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (CO_RICHI.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CO_RICHI.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As ContattiDS.CONTATTIDataTable = New ContattiDS.CONTATTIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillREFIMM(ByVal dataTable As ContattiDS.CONTATTIDataTable, ByVal CO_PROFILO As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (CO_PROFILO.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CO_PROFILO.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal CO_PROFILO As Global.System.Nullable(Of Integer)) As ContattiDS.CONTATTIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (CO_PROFILO.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CO_PROFILO.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As ContattiDS.CONTATTIDataTable = New ContattiDS.CONTATTIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillREFSOC(ByVal dataTable As ContattiDS.CONTATTIDataTable, ByVal CO_REFSOC As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (CO_REFSOC.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CO_REFSOC.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy2(ByVal CO_REFSOC As Global.System.Nullable(Of Integer)) As ContattiDS.CONTATTIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (CO_REFSOC.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CO_REFSOC.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As ContattiDS.CONTATTIDataTable = New ContattiDS.CONTATTIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
