'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ClcampDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ClcampDS
    Inherits Global.System.Data.DataSet
    
    Private tableCL_CAMPEGGIO As CL_CAMPEGGIODataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("CL_CAMPEGGIO")) Is Nothing) Then
                MyBase.Tables.Add(New CL_CAMPEGGIODataTable(ds.Tables("CL_CAMPEGGIO")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CL_CAMPEGGIO() As CL_CAMPEGGIODataTable
        Get
            Return Me.tableCL_CAMPEGGIO
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ClcampDS = CType(MyBase.Clone,ClcampDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("CL_CAMPEGGIO")) Is Nothing) Then
                MyBase.Tables.Add(New CL_CAMPEGGIODataTable(ds.Tables("CL_CAMPEGGIO")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCL_CAMPEGGIO = CType(MyBase.Tables("CL_CAMPEGGIO"),CL_CAMPEGGIODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCL_CAMPEGGIO) Is Nothing) Then
                Me.tableCL_CAMPEGGIO.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ClcampDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ClcampDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCL_CAMPEGGIO = New CL_CAMPEGGIODataTable()
        MyBase.Tables.Add(Me.tableCL_CAMPEGGIO)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCL_CAMPEGGIO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ClcampDS = New ClcampDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CL_CAMPEGGIORowChangeEventHandler(ByVal sender As Object, ByVal e As CL_CAMPEGGIORowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class CL_CAMPEGGIODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCL_CODICE As Global.System.Data.DataColumn
        
        Private columnCL_COGNOME As Global.System.Data.DataColumn
        
        Private columnCL_NOME As Global.System.Data.DataColumn
        
        Private columnCL_CITNAS As Global.System.Data.DataColumn
        
        Private columnCL_PRONAS As Global.System.Data.DataColumn
        
        Private columnCL_NAZNAS As Global.System.Data.DataColumn
        
        Private columnCL_DATNAS As Global.System.Data.DataColumn
        
        Private columnCL_CITRES As Global.System.Data.DataColumn
        
        Private columnCL_PRORES As Global.System.Data.DataColumn
        
        Private columnCL_NAZRES As Global.System.Data.DataColumn
        
        Private columnCL_TIPDOC As Global.System.Data.DataColumn
        
        Private columnCL_NUMDOC As Global.System.Data.DataColumn
        
        Private columnCL_DATDOC As Global.System.Data.DataColumn
        
        Private columnCL_RILDOC As Global.System.Data.DataColumn
        
        Private columnCL_LUODOC As Global.System.Data.DataColumn
        
        Private columnCL_NAZDOC As Global.System.Data.DataColumn
        
        Private columnCL_LINGUA As Global.System.Data.DataColumn
        
        Private columnCL_NAZIONALITA As Global.System.Data.DataColumn
        
        Private columnCL_EMAIL As Global.System.Data.DataColumn
        
        Private columnCL_CELL As Global.System.Data.DataColumn
        
        Private columnCL_SESSO As Global.System.Data.DataColumn
        
        Private columnCL_PRIVACY As Global.System.Data.DataColumn
        
        Private columnCL_PA As Global.System.Data.DataColumn
        
        Private columnCL_INDESIDERATO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CL_CAMPEGGIO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_CODICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_CODICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_COGNOMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_COGNOME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_NOMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_NOME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_CITNASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_CITNAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_PRONASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_PRONAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_NAZNASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_NAZNAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_DATNASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_DATNAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_CITRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_CITRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_PRORESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_PRORES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_NAZRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_NAZRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_TIPDOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_TIPDOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_NUMDOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_NUMDOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_DATDOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_DATDOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_RILDOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_RILDOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_LUODOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_LUODOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_NAZDOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_NAZDOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_LINGUAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_LINGUA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_NAZIONALITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_NAZIONALITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_EMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_CELLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_CELL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_SESSOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_SESSO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_PRIVACYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_PRIVACY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_PAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_PA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CL_INDESIDERATOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_INDESIDERATO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CL_CAMPEGGIORow
            Get
                Return CType(Me.Rows(index),CL_CAMPEGGIORow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CL_CAMPEGGIORowChanging As CL_CAMPEGGIORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CL_CAMPEGGIORowChanged As CL_CAMPEGGIORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CL_CAMPEGGIORowDeleting As CL_CAMPEGGIORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CL_CAMPEGGIORowDeleted As CL_CAMPEGGIORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCL_CAMPEGGIORow(ByVal row As CL_CAMPEGGIORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCL_CAMPEGGIORow( _
                    ByVal CL_CODICE As Integer,  _
                    ByVal CL_COGNOME As String,  _
                    ByVal CL_NOME As String,  _
                    ByVal CL_CITNAS As String,  _
                    ByVal CL_PRONAS As String,  _
                    ByVal CL_NAZNAS As String,  _
                    ByVal CL_DATNAS As Date,  _
                    ByVal CL_CITRES As String,  _
                    ByVal CL_PRORES As String,  _
                    ByVal CL_NAZRES As String,  _
                    ByVal CL_TIPDOC As String,  _
                    ByVal CL_NUMDOC As String,  _
                    ByVal CL_DATDOC As Date,  _
                    ByVal CL_RILDOC As String,  _
                    ByVal CL_LUODOC As String,  _
                    ByVal CL_NAZDOC As String,  _
                    ByVal CL_LINGUA As String,  _
                    ByVal CL_NAZIONALITA As String,  _
                    ByVal CL_EMAIL As String,  _
                    ByVal CL_CELL As String,  _
                    ByVal CL_SESSO As String,  _
                    ByVal CL_PRIVACY As Boolean,  _
                    ByVal CL_PA As String,  _
                    ByVal CL_INDESIDERATO As Boolean) As CL_CAMPEGGIORow
            Dim rowCL_CAMPEGGIORow As CL_CAMPEGGIORow = CType(Me.NewRow,CL_CAMPEGGIORow)
            Dim columnValuesArray() As Object = New Object() {CL_CODICE, CL_COGNOME, CL_NOME, CL_CITNAS, CL_PRONAS, CL_NAZNAS, CL_DATNAS, CL_CITRES, CL_PRORES, CL_NAZRES, CL_TIPDOC, CL_NUMDOC, CL_DATDOC, CL_RILDOC, CL_LUODOC, CL_NAZDOC, CL_LINGUA, CL_NAZIONALITA, CL_EMAIL, CL_CELL, CL_SESSO, CL_PRIVACY, CL_PA, CL_INDESIDERATO}
            rowCL_CAMPEGGIORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCL_CAMPEGGIORow)
            Return rowCL_CAMPEGGIORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCL_CODICE(ByVal CL_CODICE As Integer) As CL_CAMPEGGIORow
            Return CType(Me.Rows.Find(New Object() {CL_CODICE}),CL_CAMPEGGIORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CL_CAMPEGGIODataTable = CType(MyBase.Clone,CL_CAMPEGGIODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CL_CAMPEGGIODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCL_CODICE = MyBase.Columns("CL_CODICE")
            Me.columnCL_COGNOME = MyBase.Columns("CL_COGNOME")
            Me.columnCL_NOME = MyBase.Columns("CL_NOME")
            Me.columnCL_CITNAS = MyBase.Columns("CL_CITNAS")
            Me.columnCL_PRONAS = MyBase.Columns("CL_PRONAS")
            Me.columnCL_NAZNAS = MyBase.Columns("CL_NAZNAS")
            Me.columnCL_DATNAS = MyBase.Columns("CL_DATNAS")
            Me.columnCL_CITRES = MyBase.Columns("CL_CITRES")
            Me.columnCL_PRORES = MyBase.Columns("CL_PRORES")
            Me.columnCL_NAZRES = MyBase.Columns("CL_NAZRES")
            Me.columnCL_TIPDOC = MyBase.Columns("CL_TIPDOC")
            Me.columnCL_NUMDOC = MyBase.Columns("CL_NUMDOC")
            Me.columnCL_DATDOC = MyBase.Columns("CL_DATDOC")
            Me.columnCL_RILDOC = MyBase.Columns("CL_RILDOC")
            Me.columnCL_LUODOC = MyBase.Columns("CL_LUODOC")
            Me.columnCL_NAZDOC = MyBase.Columns("CL_NAZDOC")
            Me.columnCL_LINGUA = MyBase.Columns("CL_LINGUA")
            Me.columnCL_NAZIONALITA = MyBase.Columns("CL_NAZIONALITA")
            Me.columnCL_EMAIL = MyBase.Columns("CL_EMAIL")
            Me.columnCL_CELL = MyBase.Columns("CL_CELL")
            Me.columnCL_SESSO = MyBase.Columns("CL_SESSO")
            Me.columnCL_PRIVACY = MyBase.Columns("CL_PRIVACY")
            Me.columnCL_PA = MyBase.Columns("CL_PA")
            Me.columnCL_INDESIDERATO = MyBase.Columns("CL_INDESIDERATO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCL_CODICE = New Global.System.Data.DataColumn("CL_CODICE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_CODICE)
            Me.columnCL_COGNOME = New Global.System.Data.DataColumn("CL_COGNOME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_COGNOME)
            Me.columnCL_NOME = New Global.System.Data.DataColumn("CL_NOME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_NOME)
            Me.columnCL_CITNAS = New Global.System.Data.DataColumn("CL_CITNAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_CITNAS)
            Me.columnCL_PRONAS = New Global.System.Data.DataColumn("CL_PRONAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_PRONAS)
            Me.columnCL_NAZNAS = New Global.System.Data.DataColumn("CL_NAZNAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_NAZNAS)
            Me.columnCL_DATNAS = New Global.System.Data.DataColumn("CL_DATNAS", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_DATNAS)
            Me.columnCL_CITRES = New Global.System.Data.DataColumn("CL_CITRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_CITRES)
            Me.columnCL_PRORES = New Global.System.Data.DataColumn("CL_PRORES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_PRORES)
            Me.columnCL_NAZRES = New Global.System.Data.DataColumn("CL_NAZRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_NAZRES)
            Me.columnCL_TIPDOC = New Global.System.Data.DataColumn("CL_TIPDOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_TIPDOC)
            Me.columnCL_NUMDOC = New Global.System.Data.DataColumn("CL_NUMDOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_NUMDOC)
            Me.columnCL_DATDOC = New Global.System.Data.DataColumn("CL_DATDOC", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_DATDOC)
            Me.columnCL_RILDOC = New Global.System.Data.DataColumn("CL_RILDOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_RILDOC)
            Me.columnCL_LUODOC = New Global.System.Data.DataColumn("CL_LUODOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_LUODOC)
            Me.columnCL_NAZDOC = New Global.System.Data.DataColumn("CL_NAZDOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_NAZDOC)
            Me.columnCL_LINGUA = New Global.System.Data.DataColumn("CL_LINGUA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_LINGUA)
            Me.columnCL_NAZIONALITA = New Global.System.Data.DataColumn("CL_NAZIONALITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_NAZIONALITA)
            Me.columnCL_EMAIL = New Global.System.Data.DataColumn("CL_EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_EMAIL)
            Me.columnCL_CELL = New Global.System.Data.DataColumn("CL_CELL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_CELL)
            Me.columnCL_SESSO = New Global.System.Data.DataColumn("CL_SESSO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_SESSO)
            Me.columnCL_PRIVACY = New Global.System.Data.DataColumn("CL_PRIVACY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_PRIVACY)
            Me.columnCL_PA = New Global.System.Data.DataColumn("CL_PA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_PA)
            Me.columnCL_INDESIDERATO = New Global.System.Data.DataColumn("CL_INDESIDERATO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_INDESIDERATO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCL_CODICE}, true))
            Me.columnCL_CODICE.AllowDBNull = false
            Me.columnCL_CODICE.Unique = true
            Me.columnCL_COGNOME.MaxLength = 40
            Me.columnCL_NOME.MaxLength = 40
            Me.columnCL_CITNAS.MaxLength = 40
            Me.columnCL_PRONAS.MaxLength = 3
            Me.columnCL_NAZNAS.MaxLength = 25
            Me.columnCL_CITRES.MaxLength = 40
            Me.columnCL_PRORES.MaxLength = 3
            Me.columnCL_NAZRES.MaxLength = 20
            Me.columnCL_TIPDOC.MaxLength = 20
            Me.columnCL_NUMDOC.MaxLength = 20
            Me.columnCL_RILDOC.MaxLength = 40
            Me.columnCL_LUODOC.MaxLength = 40
            Me.columnCL_NAZDOC.MaxLength = 20
            Me.columnCL_LINGUA.MaxLength = 20
            Me.columnCL_NAZIONALITA.MaxLength = 25
            Me.columnCL_EMAIL.MaxLength = 50
            Me.columnCL_CELL.MaxLength = 15
            Me.columnCL_SESSO.MaxLength = 1
            Me.columnCL_PA.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCL_CAMPEGGIORow() As CL_CAMPEGGIORow
            Return CType(Me.NewRow,CL_CAMPEGGIORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CL_CAMPEGGIORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CL_CAMPEGGIORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CL_CAMPEGGIORowChangedEvent) Is Nothing) Then
                RaiseEvent CL_CAMPEGGIORowChanged(Me, New CL_CAMPEGGIORowChangeEvent(CType(e.Row,CL_CAMPEGGIORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CL_CAMPEGGIORowChangingEvent) Is Nothing) Then
                RaiseEvent CL_CAMPEGGIORowChanging(Me, New CL_CAMPEGGIORowChangeEvent(CType(e.Row,CL_CAMPEGGIORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CL_CAMPEGGIORowDeletedEvent) Is Nothing) Then
                RaiseEvent CL_CAMPEGGIORowDeleted(Me, New CL_CAMPEGGIORowChangeEvent(CType(e.Row,CL_CAMPEGGIORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CL_CAMPEGGIORowDeletingEvent) Is Nothing) Then
                RaiseEvent CL_CAMPEGGIORowDeleting(Me, New CL_CAMPEGGIORowChangeEvent(CType(e.Row,CL_CAMPEGGIORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCL_CAMPEGGIORow(ByVal row As CL_CAMPEGGIORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ClcampDS = New ClcampDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CL_CAMPEGGIODataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CL_CAMPEGGIORow
        Inherits Global.System.Data.DataRow
        
        Private tableCL_CAMPEGGIO As CL_CAMPEGGIODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCL_CAMPEGGIO = CType(Me.Table,CL_CAMPEGGIODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_CODICE() As Integer
            Get
                Return CType(Me(Me.tableCL_CAMPEGGIO.CL_CODICEColumn),Integer)
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_CODICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_COGNOME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_COGNOMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_COGNOME' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_COGNOMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_NOME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_NOMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_NOME' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_NOMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_CITNAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_CITNASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_CITNAS' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_CITNASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_PRONAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_PRONASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_PRONAS' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_PRONASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_NAZNAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_NAZNASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_NAZNAS' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_NAZNASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_DATNAS() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_DATNASColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_DATNAS' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_DATNASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_CITRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_CITRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_CITRES' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_CITRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_PRORES() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_PRORESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_PRORES' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_PRORESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_NAZRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_NAZRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_NAZRES' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_NAZRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_TIPDOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_TIPDOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_TIPDOC' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_TIPDOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_NUMDOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_NUMDOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_NUMDOC' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_NUMDOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_DATDOC() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_DATDOCColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_DATDOC' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_DATDOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_RILDOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_RILDOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_RILDOC' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_RILDOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_LUODOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_LUODOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_LUODOC' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_LUODOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_NAZDOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_NAZDOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_NAZDOC' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_NAZDOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_LINGUA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_LINGUAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_LINGUA' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_LINGUAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_NAZIONALITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_NAZIONALITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_NAZIONALITA' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_NAZIONALITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_EMAIL' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_CELL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_CELLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_CELL' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_CELLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_SESSO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_SESSOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_SESSO' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_SESSOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_PRIVACY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_PRIVACYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_PRIVACY' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_PRIVACYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_PA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_PAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_PA' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_PAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CL_INDESIDERATO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCL_CAMPEGGIO.CL_INDESIDERATOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CL_INDESIDERATO' nella tabella 'CL_CAMPEGGIO' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_CAMPEGGIO.CL_INDESIDERATOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_COGNOMENull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_COGNOMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_COGNOMENull()
            Me(Me.tableCL_CAMPEGGIO.CL_COGNOMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_NOMENull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_NOMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_NOMENull()
            Me(Me.tableCL_CAMPEGGIO.CL_NOMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_CITNASNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_CITNASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_CITNASNull()
            Me(Me.tableCL_CAMPEGGIO.CL_CITNASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_PRONASNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_PRONASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_PRONASNull()
            Me(Me.tableCL_CAMPEGGIO.CL_PRONASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_NAZNASNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_NAZNASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_NAZNASNull()
            Me(Me.tableCL_CAMPEGGIO.CL_NAZNASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_DATNASNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_DATNASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_DATNASNull()
            Me(Me.tableCL_CAMPEGGIO.CL_DATNASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_CITRESNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_CITRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_CITRESNull()
            Me(Me.tableCL_CAMPEGGIO.CL_CITRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_PRORESNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_PRORESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_PRORESNull()
            Me(Me.tableCL_CAMPEGGIO.CL_PRORESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_NAZRESNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_NAZRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_NAZRESNull()
            Me(Me.tableCL_CAMPEGGIO.CL_NAZRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_TIPDOCNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_TIPDOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_TIPDOCNull()
            Me(Me.tableCL_CAMPEGGIO.CL_TIPDOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_NUMDOCNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_NUMDOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_NUMDOCNull()
            Me(Me.tableCL_CAMPEGGIO.CL_NUMDOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_DATDOCNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_DATDOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_DATDOCNull()
            Me(Me.tableCL_CAMPEGGIO.CL_DATDOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_RILDOCNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_RILDOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_RILDOCNull()
            Me(Me.tableCL_CAMPEGGIO.CL_RILDOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_LUODOCNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_LUODOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_LUODOCNull()
            Me(Me.tableCL_CAMPEGGIO.CL_LUODOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_NAZDOCNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_NAZDOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_NAZDOCNull()
            Me(Me.tableCL_CAMPEGGIO.CL_NAZDOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_LINGUANull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_LINGUAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_LINGUANull()
            Me(Me.tableCL_CAMPEGGIO.CL_LINGUAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_NAZIONALITANull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_NAZIONALITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_NAZIONALITANull()
            Me(Me.tableCL_CAMPEGGIO.CL_NAZIONALITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_EMAILNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_EMAILNull()
            Me(Me.tableCL_CAMPEGGIO.CL_EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_CELLNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_CELLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_CELLNull()
            Me(Me.tableCL_CAMPEGGIO.CL_CELLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_SESSONull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_SESSOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_SESSONull()
            Me(Me.tableCL_CAMPEGGIO.CL_SESSOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_PRIVACYNull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_PRIVACYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_PRIVACYNull()
            Me(Me.tableCL_CAMPEGGIO.CL_PRIVACYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_PANull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_PAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_PANull()
            Me(Me.tableCL_CAMPEGGIO.CL_PAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCL_INDESIDERATONull() As Boolean
            Return Me.IsNull(Me.tableCL_CAMPEGGIO.CL_INDESIDERATOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCL_INDESIDERATONull()
            Me(Me.tableCL_CAMPEGGIO.CL_INDESIDERATOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class CL_CAMPEGGIORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CL_CAMPEGGIORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As CL_CAMPEGGIORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As CL_CAMPEGGIORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
