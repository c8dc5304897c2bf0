Option Strict Off
Option Explicit On

Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_RelRelacaoNFEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property NumNotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumNot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodVer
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DT_RelRelacaoNFERow
            Get
                Return CType(Me.Rows(index),DT_RelRelacaoNFERow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDT_RelRelacaoNFERow(ByVal row As DT_RelRelacaoNFERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDT_RelRelacaoNFERow( _
                    ByVal CodCadBic As String,  _
                    ByVal RzaSocialCrb As String,  _
                    ByVal NumDocTmd As String,  _
                    ByVal NomTmd As String,  _
                    ByVal NumNotRps As Integer,  _
                    ByVal DatEmsRps As Date,  _
                    ByVal CodAti As Short,  _
                    ByVal DesAti As String,  _
                    ByVal TotSvc As Decimal,  _
                    ByVal VlrDed As Decimal,  _
                    ByVal AlqAti As String,  _
                    ByVal IssRet As Short,  _
                    ByVal DatIni As Date,  _
                    ByVal DatFin As Date,  _
                    ByVal FlgCan As Short,  _
                    ByVal DesMotCan As String,  _
                    ByVal DatCan As Date,  _
                    ByVal VlrDsc As Decimal,  _
                    ByVal FormaTributacao As String,  _
                    ByVal PerAlq As Decimal,  _
                    ByVal NumNot As Integer,  _
                    ByVal CodVer As String) As DT_RelRelacaoNFERow
            Dim rowDT_RelRelacaoNFERow As DT_RelRelacaoNFERow = CType(Me.NewRow,DT_RelRelacaoNFERow)
            Dim columnValuesArray() As Object = New Object() {CodCadBic, RzaSocialCrb, NumDocTmd, NomTmd, NumNotRps, DatEmsRps, CodAti, DesAti, TotSvc, VlrDed, AlqAti, IssRet, DatIni, DatFin, FlgCan, DesMotCan, DatCan, VlrDsc, FormaTributacao, PerAlq, NumNot, CodVer}
            rowDT_RelRelacaoNFERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDT_RelRelacaoNFERow)
            Return rowDT_RelRelacaoNFERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DT_RelRelacaoNFEDataTable = CType(MyBase.Clone,DT_RelRelacaoNFEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DT_RelRelacaoNFEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodCadBic = MyBase.Columns("CodCadBic")
            Me.columnRzaSocialCrb = MyBase.Columns("RzaSocialCrb")
            Me.columnNumDocTmd = MyBase.Columns("NumDocTmd")
            Me.columnNomTmd = MyBase.Columns("NomTmd")
            Me.columnNumNotRps = MyBase.Columns("NumNotRps")
            Me.columnDatEmsRps = MyBase.Columns("DatEmsRps")
            Me.columnCodAti = MyBase.Columns("CodAti")
            Me.columnDesAti = MyBase.Columns("DesAti")
            Me.columnTotSvc = MyBase.Columns("TotSvc")
            Me.columnVlrDed = MyBase.Columns("VlrDed")
            Me.columnAlqAti = MyBase.Columns("AlqAti")
            Me.columnIssRet = MyBase.Columns("IssRet")
            Me.columnDatIni = MyBase.Columns("DatIni")
            Me.columnDatFin = MyBase.Columns("DatFin")
            Me.columnFlgCan = MyBase.Columns("FlgCan")
            Me.columnDesMotCan = MyBase.Columns("DesMotCan")
            Me.columnDatCan = MyBase.Columns("DatCan")
            Me.columnVlrDsc = MyBase.Columns("VlrDsc")
            Me.columnFormaTributacao = MyBase.Columns("FormaTributacao")
            Me.columnPerAlq = MyBase.Columns("PerAlq")
            Me.columnNumNot = MyBase.Columns("NumNot")
            Me.columnCodVer = MyBase.Columns("CodVer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodCadBic = New Global.System.Data.DataColumn("CodCadBic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCadBic)
            Me.columnRzaSocialCrb = New Global.System.Data.DataColumn("RzaSocialCrb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRzaSocialCrb)
            Me.columnNumDocTmd = New Global.System.Data.DataColumn("NumDocTmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumDocTmd)
            Me.columnNomTmd = New Global.System.Data.DataColumn("NomTmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomTmd)
            Me.columnNumNotRps = New Global.System.Data.DataColumn("NumNotRps", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumNotRps)
            Me.columnDatEmsRps = New Global.System.Data.DataColumn("DatEmsRps", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatEmsRps)
            Me.columnCodAti = New Global.System.Data.DataColumn("CodAti", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAti)
            Me.columnDesAti = New Global.System.Data.DataColumn("DesAti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesAti)
            Me.columnTotSvc = New Global.System.Data.DataColumn("TotSvc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotSvc)
            Me.columnVlrDed = New Global.System.Data.DataColumn("VlrDed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrDed)
            Me.columnAlqAti = New Global.System.Data.DataColumn("AlqAti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlqAti)
            Me.columnIssRet = New Global.System.Data.DataColumn("IssRet", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssRet)
            Me.columnDatIni = New Global.System.Data.DataColumn("DatIni", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatIni)
            Me.columnDatFin = New Global.System.Data.DataColumn("DatFin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatFin)
            Me.columnFlgCan = New Global.System.Data.DataColumn("FlgCan", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlgCan)
            Me.columnDesMotCan = New Global.System.Data.DataColumn("DesMotCan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesMotCan)
            Me.columnDatCan = New Global.System.Data.DataColumn("DatCan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatCan)
            Me.columnVlrDsc = New Global.System.Data.DataColumn("VlrDsc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrDsc)
            Me.columnFormaTributacao = New Global.System.Data.DataColumn("FormaTributacao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaTributacao)
            Me.columnPerAlq = New Global.System.Data.DataColumn("PerAlq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerAlq)
            Me.columnNumNot = New Global.System.Data.DataColumn("NumNot", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumNot)
            Me.columnCodVer = New Global.System.Data.DataColumn("CodVer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodVer)
            Me.columnNumNot.Caption = "DatLan"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDT_RelRelacaoNFERow() As DT_RelRelacaoNFERow
            Return CType(Me.NewRow,DT_RelRelacaoNFERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DT_RelRelacaoNFERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DT_RelRelacaoNFERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DT_RelRelacaoNFERowChanged(Me, New DT_RelRelacaoNFERowChangeEvent(CType(e.Row,DT_RelRelacaoNFERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DT_RelRelacaoNFERowChanging(Me, New DT_RelRelacaoNFERowChangeEvent(CType(e.Row,DT_RelRelacaoNFERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DT_RelRelacaoNFERowDeleted(Me, New DT_RelRelacaoNFERowChangeEvent(CType(e.Row,DT_RelRelacaoNFERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DT_RelRelacaoNFERowDeleting(Me, New DT_RelRelacaoNFERowChangeEvent(CType(e.Row,DT_RelRelacaoNFERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDT_RelRelacaoNFERow(ByVal row As DT_RelRelacaoNFERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSetRelatorio = New DataSetRelatorio
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DT_RelRelacaoNFEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DT_RelRelacaoRetornoRPSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRzaSocialCrb As Global.System.Data.DataColumn
        
        Private columnNumDocTmd As Global.System.Data.DataColumn
        
        Private columnNumNotRps As Global.System.Data.DataColumn
        
        Private columnDatTrs As Global.System.Data.DataColumn
        
        Private columnTotalServico As Global.System.Data.DataColumn
        
        Private columnDatIni As Global.System.Data.DataColumn
        
        Private columnDatFin As Global.System.Data.DataColumn
        
        Private columnFormaTributacao As Global.System.Data.DataColumn
        
        Private columnNumNot As Global.System.Data.DataColumn
        
        Private columnCodVer As Global.System.Data.DataColumn
        
        Private columnVlrDsc As Global.System.Data.DataColumn
        
        Private columnVlrDed As Global.System.Data.DataColumn
        
        Private columnDatEmsRps As Global.System.Data.DataColumn
        
        Private columnTotRtc As Global.System.Data.DataColumn
        
        Private columnTipRec As Global.System.Data.DataColumn
        
        Private columnPerAlq As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DT_RelRelacaoRetornoRPS"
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
        Public ReadOnly Property NumNotRpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumNotRps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatTrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatTrs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalServicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalServico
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
        Public ReadOnly Property FormaTributacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaTributacao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumNotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumNot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodVer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrDscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrDsc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrDed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatEmsRpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatEmsRps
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PerAlqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerAlq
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DT_RelRelacaoRetornoRPSRow
            Get
                Return CType(Me.Rows(index),DT_RelRelacaoRetornoRPSRow)
            End Get
        End Property
        
        Public Event DT_RelRelacaoRetornoRPSRowChanging As DT_RelRelacaoRetornoRPSRowChangeEventHandler
        
    End Class
    
End Class
