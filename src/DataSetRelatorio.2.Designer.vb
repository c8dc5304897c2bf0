Option Strict Off
Option Explicit On

Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_RelRelacaolRpsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDT_RelRelacaolRpsRow(ByVal row As DT_RelRelacaolRpsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDT_RelRelacaolRpsRow( _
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
                    ByVal DatLan As Date,  _
                    ByVal CodUsrIsr As String,  _
                    ByVal CodUsrAlt As String,  _
                    ByVal TotRtc As Decimal,  _
                    ByVal TipRec As Short) As DT_RelRelacaolRpsRow
            Dim rowDT_RelRelacaolRpsRow As DT_RelRelacaolRpsRow = CType(Me.NewRow,DT_RelRelacaolRpsRow)
            Dim columnValuesArray() As Object = New Object() {CodCadBic, RzaSocialCrb, NumDocTmd, NomTmd, NumNotRps, DatEmsRps, CodAti, DesAti, TotSvc, VlrDed, AlqAti, IssRet, DatIni, DatFin, FlgCan, DesMotCan, DatCan, VlrDsc, FormaTributacao, PerAlq, DatLan, CodUsrIsr, CodUsrAlt, TotRtc, TipRec}
            rowDT_RelRelacaolRpsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDT_RelRelacaolRpsRow)
            Return rowDT_RelRelacaolRpsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DT_RelRelacaolRpsDataTable = CType(MyBase.Clone,DT_RelRelacaolRpsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DT_RelRelacaolRpsDataTable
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
            Me.columnDatLan = MyBase.Columns("DatLan")
            Me.columnCodUsrIsr = MyBase.Columns("CodUsrIsr")
            Me.columnCodUsrAlt = MyBase.Columns("CodUsrAlt")
            Me.columnTotRtc = MyBase.Columns("TotRtc")
            Me.columnTipRec = MyBase.Columns("TipRec")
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
            Me.columnDatLan = New Global.System.Data.DataColumn("DatLan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatLan)
            Me.columnCodUsrIsr = New Global.System.Data.DataColumn("CodUsrIsr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUsrIsr)
            Me.columnCodUsrAlt = New Global.System.Data.DataColumn("CodUsrAlt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUsrAlt)
            Me.columnTotRtc = New Global.System.Data.DataColumn("TotRtc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotRtc)
            Me.columnTipRec = New Global.System.Data.DataColumn("TipRec", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipRec)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDT_RelRelacaolRpsRow() As DT_RelRelacaolRpsRow
            Return CType(Me.NewRow,DT_RelRelacaolRpsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DT_RelRelacaolRpsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DT_RelRelacaolRpsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DT_RelRelacaolRpsRowChangedEvent) Is Nothing) Then
                RaiseEvent DT_RelRelacaolRpsRowChanged(Me, New DT_RelRelacaolRpsRowChangeEvent(CType(e.Row,DT_RelRelacaolRpsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DT_RelRelacaolRpsRowChangingEvent) Is Nothing) Then
                RaiseEvent DT_RelRelacaolRpsRowChanging(Me, New DT_RelRelacaolRpsRowChangeEvent(CType(e.Row,DT_RelRelacaolRpsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DT_RelRelacaolRpsRowDeletedEvent) Is Nothing) Then
                RaiseEvent DT_RelRelacaolRpsRowDeleted(Me, New DT_RelRelacaolRpsRowChangeEvent(CType(e.Row,DT_RelRelacaolRpsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DT_RelRelacaolRpsRowDeletingEvent) Is Nothing) Then
                RaiseEvent DT_RelRelacaolRpsRowDeleting(Me, New DT_RelRelacaolRpsRowChangeEvent(CType(e.Row,DT_RelRelacaolRpsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDT_RelRelacaolRpsRow(ByVal row As DT_RelRelacaolRpsRow)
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
            attribute2.FixedValue = "DT_RelRelacaolRpsDataTable"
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
    Partial Public Class DT_RelMovRpsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodCadBic As Global.System.Data.DataColumn
        
        Private columnNumDocTmd As Global.System.Data.DataColumn
        
        Private columnNomTmd As Global.System.Data.DataColumn
        
        Private columnNomCidTmd As Global.System.Data.DataColumn
        
        Private columnDesEndTmd As Global.System.Data.DataColumn
        
        Private columnNomBaiTmd As Global.System.Data.DataColumn
        
        Private columnCodEstTmd As Global.System.Data.DataColumn
        
        Private columnCepTmd As Global.System.Data.DataColumn
        
        Private columnTipDocTmd As Global.System.Data.DataColumn
        
        Private columnIncEstCrb As Global.System.Data.DataColumn
        
        Private columnRzaSocialCrb As Global.System.Data.DataColumn
        
        Private columnTipDocCrb As Global.System.Data.DataColumn
        
        Private columnNumDocCrb As Global.System.Data.DataColumn
        
        Private columnEmlTmd As Global.System.Data.DataColumn
        
        Private columnNomCidCrb As Global.System.Data.DataColumn
        
        Private columnCodEstCrb As Global.System.Data.DataColumn
        
        Private columnNomEndCrb As Global.System.Data.DataColumn
        
        Private columnNomBaiCrb As Global.System.Data.DataColumn
        
        Private columnTlfTmd As Global.System.Data.DataColumn
        
        Private columnCepCrb As Global.System.Data.DataColumn
        
        Private columnEmlCrb As Global.System.Data.DataColumn
        
        Private columnCodAti As Global.System.Data.DataColumn
        
        Private columnDesAti As Global.System.Data.DataColumn
        
        Private columnAlqAti As Global.System.Data.DataColumn
        
        Private columnNumNotRps As Global.System.Data.DataColumn
        
        Private columnDatEmsRps As Global.System.Data.DataColumn
        
        Private columnDesSvc01 As Global.System.Data.DataColumn
        
        Private columnDesSvc02 As Global.System.Data.DataColumn
        
        Private columnDesSvc03 As Global.System.Data.DataColumn
        
        Private columnDesSvc04 As Global.System.Data.DataColumn
        
        Private columnDesSvc05 As Global.System.Data.DataColumn
        
        Private columnDesSvc06 As Global.System.Data.DataColumn
        
        Private columnDesSvc07 As Global.System.Data.DataColumn
        
        Private columnDesSvc08 As Global.System.Data.DataColumn
        
        Private columnDesSvc09 As Global.System.Data.DataColumn
        
        Private columnDesSvc10 As Global.System.Data.DataColumn
        
        Private columnDesSvc11 As Global.System.Data.DataColumn
        
        Private columnDesSvc12 As Global.System.Data.DataColumn
        
        Private columnDesSvc13 As Global.System.Data.DataColumn
        
        Private columnDesSvc14 As Global.System.Data.DataColumn
        
        Private columnDesSvc15 As Global.System.Data.DataColumn
        
        Private columnDesSvc16 As Global.System.Data.DataColumn
        
        Private columnDesSvc17 As Global.System.Data.DataColumn
        
        Private columnDesSvc18 As Global.System.Data.DataColumn
        
        Private columnDesSvc19 As Global.System.Data.DataColumn
        
        Private columnDesSvc20 As Global.System.Data.DataColumn
        
        Private columnQdeSvc01 As Global.System.Data.DataColumn
        
        Private columnQdeSvc02 As Global.System.Data.DataColumn
        
        Private columnQdeSvc03 As Global.System.Data.DataColumn
        
        Private columnQdeSvc04 As Global.System.Data.DataColumn
        
        Private columnQdeSvc05 As Global.System.Data.DataColumn
        
        Private columnQdeSvc06 As Global.System.Data.DataColumn
        
        Private columnQdeSvc07 As Global.System.Data.DataColumn
        
        Private columnQdeSvc08 As Global.System.Data.DataColumn
        
        Private columnQdeSvc09 As Global.System.Data.DataColumn
        
        Private columnQdeSvc10 As Global.System.Data.DataColumn
        
        Private columnQdeSvc11 As Global.System.Data.DataColumn
        
        Private columnQdeSvc12 As Global.System.Data.DataColumn
        
        Private columnQdeSvc13 As Global.System.Data.DataColumn
        
        Private columnQdeSvc14 As Global.System.Data.DataColumn
        
        Private columnQdeSvc15 As Global.System.Data.DataColumn
        
        Private columnQdeSvc16 As Global.System.Data.DataColumn
        
        Private columnQdeSvc17 As Global.System.Data.DataColumn
        
        Private columnQdeSvc18 As Global.System.Data.DataColumn
        
        Private columnQdeSvc19 As Global.System.Data.DataColumn
        
        Private columnQdeSvc20 As Global.System.Data.DataColumn
        
        Private columnVlrUnt01 As Global.System.Data.DataColumn
        
        Private columnVlrUnt02 As Global.System.Data.DataColumn
        
        Private columnVlrUnt03 As Global.System.Data.DataColumn
        
        Private columnVlrUnt04 As Global.System.Data.DataColumn
        
        Private columnVlrUnt05 As Global.System.Data.DataColumn
        
        Private columnVlrUnt06 As Global.System.Data.DataColumn
        
        Private columnVlrUnt07 As Global.System.Data.DataColumn
        
        Private columnVlrUnt08 As Global.System.Data.DataColumn
        
        Private columnVlrUnt09 As Global.System.Data.DataColumn
        
        Private columnVlrUnt10 As Global.System.Data.DataColumn
        
        Private columnVlrUnt11 As Global.System.Data.DataColumn
        
        Private columnVlrUnt12 As Global.System.Data.DataColumn
        
        Private columnVlrUnt13 As Global.System.Data.DataColumn
        
        Private columnVlrUnt14 As Global.System.Data.DataColumn
        
        Private columnVlrUnt15 As Global.System.Data.DataColumn
        
        Private columnVlrUnt16 As Global.System.Data.DataColumn
        
        Private columnVlrUnt17 As Global.System.Data.DataColumn
        
        Private columnVlrUnt18 As Global.System.Data.DataColumn
        
        Private columnVlrUnt19 As Global.System.Data.DataColumn
        
        Private columnVlrUnt20 As Global.System.Data.DataColumn
        
        Private columnVlrDed As Global.System.Data.DataColumn
        
        Private columnFlgCan As Global.System.Data.DataColumn
        
        Private columnDesMot As Global.System.Data.DataColumn
        
        Private columnDatCan As Global.System.Data.DataColumn
        
        Private columnIssRet As Global.System.Data.DataColumn
        
        Private columnImagem As Global.System.Data.DataColumn
        
        Private columnVlrDsc As Global.System.Data.DataColumn
        
        Private columnFormaTributacao As Global.System.Data.DataColumn
        
        Private columnNumNot As Global.System.Data.DataColumn
        
        Private columnCodVer As Global.System.Data.DataColumn
        
        Private columnPerAlq As Global.System.Data.DataColumn
        
        Private columnInsEstTmd As Global.System.Data.DataColumn
        
        Private columnInsMunTmd As Global.System.Data.DataColumn
        
        Private columnVrs As Global.System.Data.DataColumn
        
        Private columnObs As Global.System.Data.DataColumn
        
        Private columnVlrPIS As Global.System.Data.DataColumn
        
        Private columnvlrCOFINS As Global.System.Data.DataColumn
        
        Private columnVlrINSS As Global.System.Data.DataColumn
        
        Private columnVlrIR As Global.System.Data.DataColumn
        
        Private columnVlrCSLL As Global.System.Data.DataColumn
        
        Private columnVlrOtrRtn As Global.System.Data.DataColumn
        
        Private columnDesOtrRtn As Global.System.Data.DataColumn
        
        Private columnTipRec As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DT_RelMovRps"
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
        Public ReadOnly Property NomCidTmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomCidTmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesEndTmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesEndTmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomBaiTmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomBaiTmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodEstTmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEstTmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CepTmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCepTmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipDocTmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipDocTmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncEstCrbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncEstCrb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RzaSocialCrbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRzaSocialCrb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipDocCrbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipDocCrb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumDocCrbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumDocCrb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmlTmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmlTmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomCidCrbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomCidCrb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodEstCrbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEstCrb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomEndCrbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomEndCrb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomBaiCrbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomBaiCrb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TlfTmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTlfTmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CepCrbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCepCrb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmlCrbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmlCrb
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
        Public ReadOnly Property AlqAtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlqAti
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
        Public ReadOnly Property DesSvc01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc12
            End Get
        End Property
        
        Public Event DT_RelMovRpsRowChanging As DT_RelMovRpsRowChangeEventHandler
        
        Public Event DT_RelMovRpsRowChanged As DT_RelMovRpsRowChangeEventHandler
        
        Public Event DT_RelMovRpsRowDeleting As DT_RelMovRpsRowChangeEventHandler
        
        Public Event DT_RelMovRpsRowDeleted As DT_RelMovRpsRowChangeEventHandler
        
    End Class
    
End Class
