Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_RelRelacaoRetornoRPSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event DT_RelRelacaoRetornoRPSRowChanged As DT_RelRelacaoRetornoRPSRowChangeEventHandler
        
        Public Event DT_RelRelacaoRetornoRPSRowDeleting As DT_RelRelacaoRetornoRPSRowChangeEventHandler
        
        Public Event DT_RelRelacaoRetornoRPSRowDeleted As DT_RelRelacaoRetornoRPSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDT_RelRelacaoRetornoRPSRow(ByVal row As DT_RelRelacaoRetornoRPSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDT_RelRelacaoRetornoRPSRow(ByVal RzaSocialCrb As String, ByVal NumDocTmd As String, ByVal NumNotRps As Integer, ByVal DatTrs As Date, ByVal TotalServico As Decimal, ByVal DatIni As Date, ByVal DatFin As Date, ByVal FormaTributacao As String, ByVal NumNot As Integer, ByVal CodVer As String, ByVal VlrDsc As Decimal, ByVal VlrDed As Decimal, ByVal DatEmsRps As Date, ByVal TotRtc As Decimal, ByVal TipRec As Short, ByVal PerAlq As Decimal) As DT_RelRelacaoRetornoRPSRow
            Dim rowDT_RelRelacaoRetornoRPSRow As DT_RelRelacaoRetornoRPSRow = CType(Me.NewRow,DT_RelRelacaoRetornoRPSRow)
            Dim columnValuesArray() As Object = New Object() {RzaSocialCrb, NumDocTmd, NumNotRps, DatTrs, TotalServico, DatIni, DatFin, FormaTributacao, NumNot, CodVer, VlrDsc, VlrDed, DatEmsRps, TotRtc, TipRec, PerAlq}
            rowDT_RelRelacaoRetornoRPSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDT_RelRelacaoRetornoRPSRow)
            Return rowDT_RelRelacaoRetornoRPSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DT_RelRelacaoRetornoRPSDataTable = CType(MyBase.Clone,DT_RelRelacaoRetornoRPSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DT_RelRelacaoRetornoRPSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRzaSocialCrb = MyBase.Columns("RzaSocialCrb")
            Me.columnNumDocTmd = MyBase.Columns("NumDocTmd")
            Me.columnNumNotRps = MyBase.Columns("NumNotRps")
            Me.columnDatTrs = MyBase.Columns("DatTrs")
            Me.columnTotalServico = MyBase.Columns("TotalServico")
            Me.columnDatIni = MyBase.Columns("DatIni")
            Me.columnDatFin = MyBase.Columns("DatFin")
            Me.columnFormaTributacao = MyBase.Columns("FormaTributacao")
            Me.columnNumNot = MyBase.Columns("NumNot")
            Me.columnCodVer = MyBase.Columns("CodVer")
            Me.columnVlrDsc = MyBase.Columns("VlrDsc")
            Me.columnVlrDed = MyBase.Columns("VlrDed")
            Me.columnDatEmsRps = MyBase.Columns("DatEmsRps")
            Me.columnTotRtc = MyBase.Columns("TotRtc")
            Me.columnTipRec = MyBase.Columns("TipRec")
            Me.columnPerAlq = MyBase.Columns("PerAlq")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRzaSocialCrb = New Global.System.Data.DataColumn("RzaSocialCrb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRzaSocialCrb)
            Me.columnNumDocTmd = New Global.System.Data.DataColumn("NumDocTmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumDocTmd)
            Me.columnNumNotRps = New Global.System.Data.DataColumn("NumNotRps", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumNotRps)
            Me.columnDatTrs = New Global.System.Data.DataColumn("DatTrs", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatTrs)
            Me.columnTotalServico = New Global.System.Data.DataColumn("TotalServico", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalServico)
            Me.columnDatIni = New Global.System.Data.DataColumn("DatIni", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatIni)
            Me.columnDatFin = New Global.System.Data.DataColumn("DatFin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatFin)
            Me.columnFormaTributacao = New Global.System.Data.DataColumn("FormaTributacao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaTributacao)
            Me.columnNumNot = New Global.System.Data.DataColumn("NumNot", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumNot)
            Me.columnCodVer = New Global.System.Data.DataColumn("CodVer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodVer)
            Me.columnVlrDsc = New Global.System.Data.DataColumn("VlrDsc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrDsc)
            Me.columnVlrDed = New Global.System.Data.DataColumn("VlrDed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrDed)
            Me.columnDatEmsRps = New Global.System.Data.DataColumn("DatEmsRps", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatEmsRps)
            Me.columnTotRtc = New Global.System.Data.DataColumn("TotRtc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotRtc)
            Me.columnTipRec = New Global.System.Data.DataColumn("TipRec", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipRec)
            Me.columnPerAlq = New Global.System.Data.DataColumn("PerAlq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerAlq)
            Me.columnTotalServico.Caption = "VlrSvc10"
            Me.columnNumNot.Caption = "DatLan"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDT_RelRelacaoRetornoRPSRow() As DT_RelRelacaoRetornoRPSRow
            Return CType(Me.NewRow,DT_RelRelacaoRetornoRPSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DT_RelRelacaoRetornoRPSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DT_RelRelacaoRetornoRPSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DT_RelRelacaoRetornoRPSRowChangedEvent) Is Nothing) Then
                RaiseEvent DT_RelRelacaoRetornoRPSRowChanged(Me, New DT_RelRelacaoRetornoRPSRowChangeEvent(CType(e.Row,DT_RelRelacaoRetornoRPSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DT_RelRelacaoRetornoRPSRowChangingEvent) Is Nothing) Then
                RaiseEvent DT_RelRelacaoRetornoRPSRowChanging(Me, New DT_RelRelacaoRetornoRPSRowChangeEvent(CType(e.Row,DT_RelRelacaoRetornoRPSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DT_RelRelacaoRetornoRPSRowDeletedEvent) Is Nothing) Then
                RaiseEvent DT_RelRelacaoRetornoRPSRowDeleted(Me, New DT_RelRelacaoRetornoRPSRowChangeEvent(CType(e.Row,DT_RelRelacaoRetornoRPSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DT_RelRelacaoRetornoRPSRowDeletingEvent) Is Nothing) Then
                RaiseEvent DT_RelRelacaoRetornoRPSRowDeleting(Me, New DT_RelRelacaoRetornoRPSRowChangeEvent(CType(e.Row,DT_RelRelacaoRetornoRPSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDT_RelRelacaoRetornoRPSRow(ByVal row As DT_RelRelacaoRetornoRPSRow)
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
            attribute2.FixedValue = "DT_RelRelacaoRetornoRPSDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DT_RelRelacaoAIDFDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRzaSocialCrb As Global.System.Data.DataColumn
        
        Private columnNumRps As Global.System.Data.DataColumn
        
        Private columnCodVer As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DT_RelRelacaoAIDF"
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
        Public ReadOnly Property NumRpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumRps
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DT_RelRelacaoAIDFRow
            Get
                Return CType(Me.Rows(index),DT_RelRelacaoAIDFRow)
            End Get
        End Property
        
        Public Event DT_RelRelacaoAIDFRowChanging As DT_RelRelacaoAIDFRowChangeEventHandler
        
        Public Event DT_RelRelacaoAIDFRowChanged As DT_RelRelacaoAIDFRowChangeEventHandler
        
        Public Event DT_RelRelacaoAIDFRowDeleting As DT_RelRelacaoAIDFRowChangeEventHandler
        
        Public Event DT_RelRelacaoAIDFRowDeleted As DT_RelRelacaoAIDFRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDT_RelRelacaoAIDFRow(ByVal row As DT_RelRelacaoAIDFRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDT_RelRelacaoAIDFRow(ByVal RzaSocialCrb As String, ByVal NumRps As Integer, ByVal CodVer As String) As DT_RelRelacaoAIDFRow
            Dim rowDT_RelRelacaoAIDFRow As DT_RelRelacaoAIDFRow = CType(Me.NewRow,DT_RelRelacaoAIDFRow)
            Dim columnValuesArray() As Object = New Object() {RzaSocialCrb, NumRps, CodVer}
            rowDT_RelRelacaoAIDFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDT_RelRelacaoAIDFRow)
            Return rowDT_RelRelacaoAIDFRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DT_RelRelacaoAIDFDataTable = CType(MyBase.Clone,DT_RelRelacaoAIDFDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DT_RelRelacaoAIDFDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRzaSocialCrb = MyBase.Columns("RzaSocialCrb")
            Me.columnNumRps = MyBase.Columns("NumRps")
            Me.columnCodVer = MyBase.Columns("CodVer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRzaSocialCrb = New Global.System.Data.DataColumn("RzaSocialCrb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRzaSocialCrb)
            Me.columnNumRps = New Global.System.Data.DataColumn("NumRps", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumRps)
            Me.columnCodVer = New Global.System.Data.DataColumn("CodVer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodVer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDT_RelRelacaoAIDFRow() As DT_RelRelacaoAIDFRow
            Return CType(Me.NewRow,DT_RelRelacaoAIDFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DT_RelRelacaoAIDFRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DT_RelRelacaoAIDFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DT_RelRelacaoAIDFRowChangedEvent) Is Nothing) Then
                RaiseEvent DT_RelRelacaoAIDFRowChanged(Me, New DT_RelRelacaoAIDFRowChangeEvent(CType(e.Row,DT_RelRelacaoAIDFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DT_RelRelacaoAIDFRowChangingEvent) Is Nothing) Then
                RaiseEvent DT_RelRelacaoAIDFRowChanging(Me, New DT_RelRelacaoAIDFRowChangeEvent(CType(e.Row,DT_RelRelacaoAIDFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DT_RelRelacaoAIDFRowDeletedEvent) Is Nothing) Then
                RaiseEvent DT_RelRelacaoAIDFRowDeleted(Me, New DT_RelRelacaoAIDFRowChangeEvent(CType(e.Row,DT_RelRelacaoAIDFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DT_RelRelacaoAIDFRowDeletingEvent) Is Nothing) Then
                RaiseEvent DT_RelRelacaoAIDFRowDeleting(Me, New DT_RelRelacaoAIDFRowChangeEvent(CType(e.Row,DT_RelRelacaoAIDFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDT_RelRelacaoAIDFRow(ByVal row As DT_RelRelacaoAIDFRow)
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
            attribute2.FixedValue = "DT_RelRelacaoAIDFDataTable"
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
    
End Class
