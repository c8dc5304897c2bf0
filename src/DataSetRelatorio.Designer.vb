Option Strict Off
Option Explicit On

Imports System


<Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("DataSetRelatorio"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Private tableDT_RelRelacaolRps As DT_RelRelacaolRpsDataTable
    
    Private tableDT_RelMovRps As DT_RelMovRpsDataTable
    
    Private tableDT_RelRelacaoNFE As DT_RelRelacaoNFEDataTable
    
    Private tableDT_RelRelacaoRetornoRPS As DT_RelRelacaoRetornoRPSDataTable
    
    Private tableDT_RelRelacaoAIDF As DT_RelRelacaoAIDFDataTable
    
    Private tableDT_RelMovNfeOff As DT_RelMovNfeOffDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("DT_RelRelacaolRps")) Is Nothing) Then
                MyBase.Tables.Add(New DT_RelRelacaolRpsDataTable(ds.Tables("DT_RelRelacaolRps")))
            End If
            If (Not (ds.Tables("DT_RelMovRps")) Is Nothing) Then
                MyBase.Tables.Add(New DT_RelMovRpsDataTable(ds.Tables("DT_RelMovRps")))
            End If
            If (Not (ds.Tables("DT_RelRelacaoNFE")) Is Nothing) Then
                MyBase.Tables.Add(New DT_RelRelacaoNFEDataTable(ds.Tables("DT_RelRelacaoNFE")))
            End If
            If (Not (ds.Tables("DT_RelRelacaoRetornoRPS")) Is Nothing) Then
                MyBase.Tables.Add(New DT_RelRelacaoRetornoRPSDataTable(ds.Tables("DT_RelRelacaoRetornoRPS")))
            End If
            If (Not (ds.Tables("DT_RelRelacaoAIDF")) Is Nothing) Then
                MyBase.Tables.Add(New DT_RelRelacaoAIDFDataTable(ds.Tables("DT_RelRelacaoAIDF")))
            End If
            If (Not (ds.Tables("DT_RelMovNfeOff")) Is Nothing) Then
                MyBase.Tables.Add(New DT_RelMovNfeOffDataTable(ds.Tables("DT_RelMovNfeOff")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DT_RelRelacaolRps() As DT_RelRelacaolRpsDataTable
        Get
            Return Me.tableDT_RelRelacaolRps
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DT_RelMovRps() As DT_RelMovRpsDataTable
        Get
            Return Me.tableDT_RelMovRps
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DT_RelRelacaoNFE() As DT_RelRelacaoNFEDataTable
        Get
            Return Me.tableDT_RelRelacaoNFE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DT_RelRelacaoRetornoRPS() As DT_RelRelacaoRetornoRPSDataTable
        Get
            Return Me.tableDT_RelRelacaoRetornoRPS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DT_RelRelacaoAIDF() As DT_RelRelacaoAIDFDataTable
        Get
            Return Me.tableDT_RelRelacaoAIDF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DT_RelMovNfeOff() As DT_RelMovNfeOffDataTable
        Get
            Return Me.tableDT_RelMovNfeOff
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSetRelatorio = CType(MyBase.Clone,DataSetRelatorio)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("DT_RelRelacaolRps")) Is Nothing) Then
                MyBase.Tables.Add(New DT_RelRelacaolRpsDataTable(ds.Tables("DT_RelRelacaolRps")))
            End If
            If (Not (ds.Tables("DT_RelMovRps")) Is Nothing) Then
                MyBase.Tables.Add(New DT_RelMovRpsDataTable(ds.Tables("DT_RelMovRps")))
            End If
            If (Not (ds.Tables("DT_RelRelacaoNFE")) Is Nothing) Then
                MyBase.Tables.Add(New DT_RelRelacaoNFEDataTable(ds.Tables("DT_RelRelacaoNFE")))
            End If
            If (Not (ds.Tables("DT_RelRelacaoRetornoRPS")) Is Nothing) Then
                MyBase.Tables.Add(New DT_RelRelacaoRetornoRPSDataTable(ds.Tables("DT_RelRelacaoRetornoRPS")))
            End If
            If (Not (ds.Tables("DT_RelRelacaoAIDF")) Is Nothing) Then
                MyBase.Tables.Add(New DT_RelRelacaoAIDFDataTable(ds.Tables("DT_RelRelacaoAIDF")))
            End If
            If (Not (ds.Tables("DT_RelMovNfeOff")) Is Nothing) Then
                MyBase.Tables.Add(New DT_RelMovNfeOffDataTable(ds.Tables("DT_RelMovNfeOff")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDT_RelRelacaolRps = CType(MyBase.Tables("DT_RelRelacaolRps"),DT_RelRelacaolRpsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDT_RelRelacaolRps) Is Nothing) Then
                Me.tableDT_RelRelacaolRps.InitVars
            End If
        End If
        Me.tableDT_RelMovRps = CType(MyBase.Tables("DT_RelMovRps"),DT_RelMovRpsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDT_RelMovRps) Is Nothing) Then
                Me.tableDT_RelMovRps.InitVars
            End If
        End If
        Me.tableDT_RelRelacaoNFE = CType(MyBase.Tables("DT_RelRelacaoNFE"),DT_RelRelacaoNFEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDT_RelRelacaoNFE) Is Nothing) Then
                Me.tableDT_RelRelacaoNFE.InitVars
            End If
        End If
        Me.tableDT_RelRelacaoRetornoRPS = CType(MyBase.Tables("DT_RelRelacaoRetornoRPS"),DT_RelRelacaoRetornoRPSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDT_RelRelacaoRetornoRPS) Is Nothing) Then
                Me.tableDT_RelRelacaoRetornoRPS.InitVars
            End If
        End If
        Me.tableDT_RelRelacaoAIDF = CType(MyBase.Tables("DT_RelRelacaoAIDF"),DT_RelRelacaoAIDFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDT_RelRelacaoAIDF) Is Nothing) Then
                Me.tableDT_RelRelacaoAIDF.InitVars
            End If
        End If
        Me.tableDT_RelMovNfeOff = CType(MyBase.Tables("DT_RelMovNfeOff"),DT_RelMovNfeOffDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDT_RelMovNfeOff) Is Nothing) Then
                Me.tableDT_RelMovNfeOff.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSetRelatorio"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSetRelatorio.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDT_RelRelacaolRps = New DT_RelRelacaolRpsDataTable()
        MyBase.Tables.Add(Me.tableDT_RelRelacaolRps)
        Me.tableDT_RelMovRps = New DT_RelMovRpsDataTable()
        MyBase.Tables.Add(Me.tableDT_RelMovRps)
        Me.tableDT_RelRelacaoNFE = New DT_RelRelacaoNFEDataTable()
        MyBase.Tables.Add(Me.tableDT_RelRelacaoNFE)
        Me.tableDT_RelRelacaoRetornoRPS = New DT_RelRelacaoRetornoRPSDataTable()
        MyBase.Tables.Add(Me.tableDT_RelRelacaoRetornoRPS)
        Me.tableDT_RelRelacaoAIDF = New DT_RelRelacaoAIDFDataTable()
        MyBase.Tables.Add(Me.tableDT_RelRelacaoAIDF)
        Me.tableDT_RelMovNfeOff = New DT_RelMovNfeOffDataTable()
        MyBase.Tables.Add(Me.tableDT_RelMovNfeOff)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDT_RelRelacaolRps() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDT_RelMovRps() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDT_RelRelacaoNFE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDT_RelRelacaoRetornoRPS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDT_RelRelacaoAIDF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDT_RelMovNfeOff() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSetRelatorio = New DataSetRelatorio()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DT_RelRelacaolRpsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodCadBic As Global.System.Data.DataColumn
        
        Private columnRzaSocialCrb As Global.System.Data.DataColumn
        
        Private columnNumDocTmd As Global.System.Data.DataColumn
        
        Private columnNomTmd As Global.System.Data.DataColumn
        
        Private columnNumNotRps As Global.System.Data.DataColumn
        
        Private columnDatEmsRps As Global.System.Data.DataColumn
        
        Private columnCodAti As Global.System.Data.DataColumn
        
        Private columnDesAti As Global.System.Data.DataColumn
        
        Private columnTotSvc As Global.System.Data.DataColumn
        
        Private columnVlrDed As Global.System.Data.DataColumn
        
        Private columnAlqAti As Global.System.Data.DataColumn
        
        Private columnIssRet As Global.System.Data.DataColumn
        
        Private columnDatIni As Global.System.Data.DataColumn
        
        Private columnDatFin As Global.System.Data.DataColumn
        
        Private columnFlgCan As Global.System.Data.DataColumn
        
        Private columnDesMotCan As Global.System.Data.DataColumn
        
        Private columnDatCan As Global.System.Data.DataColumn
        
        Private columnVlrDsc As Global.System.Data.DataColumn
        
        Private columnFormaTributacao As Global.System.Data.DataColumn
        
        Private columnPerAlq As Global.System.Data.DataColumn
        
        Private columnDatLan As Global.System.Data.DataColumn
        
        Private columnCodUsrIsr As Global.System.Data.DataColumn
        
        Private columnCodUsrAlt As Global.System.Data.DataColumn
        
        Private columnTotRtc As Global.System.Data.DataColumn
        
        Private columnTipRec As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DT_RelRelacaolRps"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodCadBicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCadBic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RzaSocialCrbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRzaSocialCrb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumDocTmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumDocTmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomTmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomTmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumNotRpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumNotRps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatEmsRpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatEmsRps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodAtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodAti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesAtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesAti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotSvcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotSvc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrDed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlqAtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlqAti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IssRetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssRet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatIniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatIni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatFin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlgCanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlgCan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesMotCanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesMotCan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatCanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatCan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrDscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrDsc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaTributacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaTributacao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PerAlqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerAlq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatLanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatLan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodUsrIsrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodUsrIsr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodUsrAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodUsrAlt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotRtcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotRtc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipRecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipRec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DT_RelRelacaolRpsRow
            Get
                Return CType(Me.Rows(index),DT_RelRelacaolRpsRow)
            End Get
        End Property
        
        Public Event DT_RelRelacaolRpsRowChanging As DT_RelRelacaolRpsRowChangeEventHandler
        
        Public Event DT_RelRelacaolRpsRowChanged As DT_RelRelacaolRpsRowChangeEventHandler
        
        Public Event DT_RelRelacaolRpsRowDeleting As DT_RelRelacaolRpsRowChangeEventHandler
        
        Public Event DT_RelRelacaolRpsRowDeleted As DT_RelRelacaolRpsRowChangeEventHandler
        
    End Class
    
End Class
