Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DT_RelMovNfeOffDataTable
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
        
        Private columnNomCidCrb As Global.System.Data.DataColumn
        
        Private columnCodEstCrb As Global.System.Data.DataColumn
        
        Private columnNomEndCrb As Global.System.Data.DataColumn
        
        Private columnNomBaiCrb As Global.System.Data.DataColumn
        
        Private columnCepCrb As Global.System.Data.DataColumn
        
        Private columnEmlCrb As Global.System.Data.DataColumn
        
        Private columnCodAti As Global.System.Data.DataColumn
        
        Private columnDesAti As Global.System.Data.DataColumn
        
        Private columnDatEmsRps As Global.System.Data.DataColumn
        
        Private columnNumNotRps As Global.System.Data.DataColumn
        
        Private columnDesSvc01 As Global.System.Data.DataColumn
        
        Private columnDesSvc09 As Global.System.Data.DataColumn
        
        Private columnDesSvc08 As Global.System.Data.DataColumn
        
        Private columnDesSvc07 As Global.System.Data.DataColumn
        
        Private columnDesSvc06 As Global.System.Data.DataColumn
        
        Private columnDesSvc05 As Global.System.Data.DataColumn
        
        Private columnDesSvc04 As Global.System.Data.DataColumn
        
        Private columnDesSvc03 As Global.System.Data.DataColumn
        
        Private columnDesSvc02 As Global.System.Data.DataColumn
        
        Private columnDesSvc10 As Global.System.Data.DataColumn
        
        Private columnDesSvc11 As Global.System.Data.DataColumn
        
        Private columnVlrUnt20 As Global.System.Data.DataColumn
        
        Private columnVlrUnt19 As Global.System.Data.DataColumn
        
        Private columnVlrUnt18 As Global.System.Data.DataColumn
        
        Private columnVlrUnt17 As Global.System.Data.DataColumn
        
        Private columnVlrUnt16 As Global.System.Data.DataColumn
        
        Private columnVlrUnt15 As Global.System.Data.DataColumn
        
        Private columnVlrUnt14 As Global.System.Data.DataColumn
        
        Private columnVlrUnt13 As Global.System.Data.DataColumn
        
        Private columnVlrUnt12 As Global.System.Data.DataColumn
        
        Private columnVlrUnt11 As Global.System.Data.DataColumn
        
        Private columnVlrUnt10 As Global.System.Data.DataColumn
        
        Private columnVlrUnt09 As Global.System.Data.DataColumn
        
        Private columnVlrUnt08 As Global.System.Data.DataColumn
        
        Private columnVlrUnt07 As Global.System.Data.DataColumn
        
        Private columnVlrUnt06 As Global.System.Data.DataColumn
        
        Private columnVlrUnt05 As Global.System.Data.DataColumn
        
        Private columnVlrUnt04 As Global.System.Data.DataColumn
        
        Private columnVlrUnt03 As Global.System.Data.DataColumn
        
        Private columnVlrUnt02 As Global.System.Data.DataColumn
        
        Private columnVlrUnt01 As Global.System.Data.DataColumn
        
        Private columnQdeSvc20 As Global.System.Data.DataColumn
        
        Private columnQdeSvc19 As Global.System.Data.DataColumn
        
        Private columnQdeSvc18 As Global.System.Data.DataColumn
        
        Private columnQdeSvc17 As Global.System.Data.DataColumn
        
        Private columnQdeSvc16 As Global.System.Data.DataColumn
        
        Private columnQdeSvc15 As Global.System.Data.DataColumn
        
        Private columnQdeSvc14 As Global.System.Data.DataColumn
        
        Private columnQdeSvc13 As Global.System.Data.DataColumn
        
        Private columnQdeSvc12 As Global.System.Data.DataColumn
        
        Private columnQdeSvc11 As Global.System.Data.DataColumn
        
        Private columnQdeSvc10 As Global.System.Data.DataColumn
        
        Private columnQdeSvc09 As Global.System.Data.DataColumn
        
        Private columnQdeSvc08 As Global.System.Data.DataColumn
        
        Private columnQdeSvc07 As Global.System.Data.DataColumn
        
        Private columnQdeSvc06 As Global.System.Data.DataColumn
        
        Private columnQdeSvc05 As Global.System.Data.DataColumn
        
        Private columnQdeSvc04 As Global.System.Data.DataColumn
        
        Private columnQdeSvc03 As Global.System.Data.DataColumn
        
        Private columnQdeSvc02 As Global.System.Data.DataColumn
        
        Private columnQdeSvc01 As Global.System.Data.DataColumn
        
        Private columnDesSvc20 As Global.System.Data.DataColumn
        
        Private columnDesSvc19 As Global.System.Data.DataColumn
        
        Private columnDesSvc18 As Global.System.Data.DataColumn
        
        Private columnDesSvc17 As Global.System.Data.DataColumn
        
        Private columnDesSvc16 As Global.System.Data.DataColumn
        
        Private columnDesSvc15 As Global.System.Data.DataColumn
        
        Private columnDesSvc14 As Global.System.Data.DataColumn
        
        Private columnDesSvc13 As Global.System.Data.DataColumn
        
        Private columnDesSvc12 As Global.System.Data.DataColumn
        
        Private columnVlrDed As Global.System.Data.DataColumn
        
        Private columnIssRet As Global.System.Data.DataColumn
        
        Private columnImagem As Global.System.Data.DataColumn
        
        Private columnVlrDsc As Global.System.Data.DataColumn
        
        Private columnFormaTributacao As Global.System.Data.DataColumn
        
        Private columnNumNot As Global.System.Data.DataColumn
        
        Private columnCodVer As Global.System.Data.DataColumn
        
        Private columnPerAlq As Global.System.Data.DataColumn
        
        Private columnInsEstTmd As Global.System.Data.DataColumn
        
        Private columnVrs As Global.System.Data.DataColumn
        
        Private columnObs As Global.System.Data.DataColumn
        
        Private columnInsMunTmd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DT_RelMovNfeOff"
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
        Public ReadOnly Property DatEmsRpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatEmsRps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumNotRpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumNotRps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc02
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
        Public ReadOnly Property VlrUnt20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrDed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IssRetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssRet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImagemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImagem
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
        Public ReadOnly Property PerAlqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerAlq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsEstTmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsEstTmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsMunTmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsMunTmd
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DT_RelMovNfeOffRow
            Get
                Return CType(Me.Rows(index),DT_RelMovNfeOffRow)
            End Get
        End Property
        
        Public Event DT_RelMovNfeOffRowChanging As DT_RelMovNfeOffRowChangeEventHandler
        
        Public Event DT_RelMovNfeOffRowChanged As DT_RelMovNfeOffRowChangeEventHandler
        
        Public Event DT_RelMovNfeOffRowDeleting As DT_RelMovNfeOffRowChangeEventHandler
        
        Public Event DT_RelMovNfeOffRowDeleted As DT_RelMovNfeOffRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDT_RelMovNfeOffRow(ByVal row As DT_RelMovNfeOffRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDT_RelMovNfeOffRow(ByVal CodCadBic As String, ByVal NumDocTmd As String, ByVal NomTmd As String, ByVal NomCidTmd As String, ByVal DesEndTmd As String, ByVal NomBaiTmd As String, ByVal CodEstTmd As String, ByVal CepTmd As Integer, ByVal TipDocTmd As Short, ByVal IncEstCrb As Integer, ByVal RzaSocialCrb As String, ByVal TipDocCrb As Short, ByVal NumDocCrb As String, ByVal NomCidCrb As String, ByVal CodEstCrb As String, ByVal NomEndCrb As String, ByVal NomBaiCrb As String, ByVal CepCrb As Integer, ByVal EmlCrb As String, ByVal CodAti As Integer, ByVal DesAti As String, ByVal DatEmsRps As Date, ByVal NumNotRps As Integer, ByVal DesSvc01 As String, ByVal DesSvc09 As String, ByVal DesSvc08 As String, ByVal DesSvc07 As String, ByVal DesSvc06 As String, ByVal DesSvc05 As String, ByVal DesSvc04 As String, ByVal DesSvc03 As String, ByVal DesSvc02 As String, ByVal DesSvc10 As String, ByVal DesSvc11 As String, ByVal VlrUnt20 As Decimal, ByVal VlrUnt19 As Decimal, ByVal VlrUnt18 As Decimal, ByVal VlrUnt17 As Decimal, ByVal VlrUnt16 As Decimal, ByVal VlrUnt15 As Decimal, ByVal VlrUnt14 As Decimal, ByVal VlrUnt13 As Decimal, ByVal VlrUnt12 As Decimal, ByVal VlrUnt11 As Decimal, ByVal VlrUnt10 As Decimal, ByVal VlrUnt09 As Decimal, ByVal VlrUnt08 As Decimal, ByVal VlrUnt07 As Decimal, ByVal VlrUnt06 As Decimal, ByVal VlrUnt05 As Decimal, ByVal VlrUnt04 As Decimal, ByVal VlrUnt03 As Decimal, ByVal VlrUnt02 As Decimal, ByVal VlrUnt01 As Decimal, ByVal QdeSvc20 As Integer, ByVal QdeSvc19 As Integer, ByVal QdeSvc18 As Integer, ByVal QdeSvc17 As Integer, ByVal QdeSvc16 As Integer, ByVal QdeSvc15 As Integer, ByVal QdeSvc14 As Integer, ByVal QdeSvc13 As Integer, ByVal QdeSvc12 As Integer, ByVal QdeSvc11 As Integer, ByVal QdeSvc10 As Integer, ByVal QdeSvc09 As Integer, ByVal QdeSvc08 As Integer, ByVal QdeSvc07 As Integer, ByVal QdeSvc06 As Integer, ByVal QdeSvc05 As Integer, ByVal QdeSvc04 As Integer, ByVal QdeSvc03 As Integer, ByVal QdeSvc02 As Integer, ByVal QdeSvc01 As Integer, ByVal DesSvc20 As String, ByVal DesSvc19 As String, ByVal DesSvc18 As String, ByVal DesSvc17 As String, ByVal DesSvc16 As String, ByVal DesSvc15 As String, ByVal DesSvc14 As String, ByVal DesSvc13 As String, ByVal DesSvc12 As String, ByVal VlrDed As Decimal, ByVal IssRet As Short, ByVal Imagem() As Byte, ByVal VlrDsc As Decimal, ByVal FormaTributacao As String, ByVal NumNot As Integer, ByVal CodVer As String, ByVal PerAlq As Decimal, ByVal InsEstTmd As String, ByVal Vrs As Char, ByVal Obs As String, ByVal InsMunTmd As String) As DT_RelMovNfeOffRow
            Dim rowDT_RelMovNfeOffRow As DT_RelMovNfeOffRow = CType(Me.NewRow,DT_RelMovNfeOffRow)
            Dim columnValuesArray() As Object = New Object() {CodCadBic, NumDocTmd, NomTmd, NomCidTmd, DesEndTmd, NomBaiTmd, CodEstTmd, CepTmd, TipDocTmd, IncEstCrb, RzaSocialCrb, TipDocCrb, NumDocCrb, NomCidCrb, CodEstCrb, NomEndCrb, NomBaiCrb, CepCrb, EmlCrb, CodAti, DesAti, DatEmsRps, NumNotRps, DesSvc01, DesSvc09, DesSvc08, DesSvc07, DesSvc06, DesSvc05, DesSvc04, DesSvc03, DesSvc02, DesSvc10, DesSvc11, VlrUnt20, VlrUnt19, VlrUnt18, VlrUnt17, VlrUnt16, VlrUnt15, VlrUnt14, VlrUnt13, VlrUnt12, VlrUnt11, VlrUnt10, VlrUnt09, VlrUnt08, VlrUnt07, VlrUnt06, VlrUnt05, VlrUnt04, VlrUnt03, VlrUnt02, VlrUnt01, QdeSvc20, QdeSvc19, QdeSvc18, QdeSvc17, QdeSvc16, QdeSvc15, QdeSvc14, QdeSvc13, QdeSvc12, QdeSvc11, QdeSvc10, QdeSvc09, QdeSvc08, QdeSvc07, QdeSvc06, QdeSvc05, QdeSvc04, QdeSvc03, QdeSvc02, QdeSvc01, DesSvc20, DesSvc19, DesSvc18, DesSvc17, DesSvc16, DesSvc15, DesSvc14, DesSvc13, DesSvc12, VlrDed, IssRet, Imagem, VlrDsc, FormaTributacao, NumNot, CodVer, PerAlq, InsEstTmd, Vrs, Obs, InsMunTmd}
            rowDT_RelMovNfeOffRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDT_RelMovNfeOffRow)
            Return rowDT_RelMovNfeOffRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DT_RelMovNfeOffDataTable = CType(MyBase.Clone,DT_RelMovNfeOffDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DT_RelMovNfeOffDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodCadBic = MyBase.Columns("CodCadBic")
            Me.columnNumDocTmd = MyBase.Columns("NumDocTmd")
            Me.columnNomTmd = MyBase.Columns("NomTmd")
            Me.columnNomCidTmd = MyBase.Columns("NomCidTmd")
            Me.columnDesEndTmd = MyBase.Columns("DesEndTmd")
            Me.columnNomBaiTmd = MyBase.Columns("NomBaiTmd")
            Me.columnCodEstTmd = MyBase.Columns("CodEstTmd")
            Me.columnCepTmd = MyBase.Columns("CepTmd")
            Me.columnTipDocTmd = MyBase.Columns("TipDocTmd")
            Me.columnIncEstCrb = MyBase.Columns("IncEstCrb")
            Me.columnRzaSocialCrb = MyBase.Columns("RzaSocialCrb")
            Me.columnTipDocCrb = MyBase.Columns("TipDocCrb")
            Me.columnNumDocCrb = MyBase.Columns("NumDocCrb")
            Me.columnNomCidCrb = MyBase.Columns("NomCidCrb")
            Me.columnCodEstCrb = MyBase.Columns("CodEstCrb")
            Me.columnNomEndCrb = MyBase.Columns("NomEndCrb")
            Me.columnNomBaiCrb = MyBase.Columns("NomBaiCrb")
            Me.columnCepCrb = MyBase.Columns("CepCrb")
            Me.columnEmlCrb = MyBase.Columns("EmlCrb")
            Me.columnCodAti = MyBase.Columns("CodAti")
            Me.columnDesAti = MyBase.Columns("DesAti")
            Me.columnDatEmsRps = MyBase.Columns("DatEmsRps")
            Me.columnNumNotRps = MyBase.Columns("NumNotRps")
            Me.columnDesSvc01 = MyBase.Columns("DesSvc01")
            Me.columnDesSvc09 = MyBase.Columns("DesSvc09")
            Me.columnDesSvc08 = MyBase.Columns("DesSvc08")
            Me.columnDesSvc07 = MyBase.Columns("DesSvc07")
            Me.columnDesSvc06 = MyBase.Columns("DesSvc06")
            Me.columnDesSvc05 = MyBase.Columns("DesSvc05")
            Me.columnDesSvc04 = MyBase.Columns("DesSvc04")
            Me.columnDesSvc03 = MyBase.Columns("DesSvc03")
            Me.columnDesSvc02 = MyBase.Columns("DesSvc02")
            Me.columnDesSvc10 = MyBase.Columns("DesSvc10")
            Me.columnDesSvc11 = MyBase.Columns("DesSvc11")
            Me.columnVlrUnt20 = MyBase.Columns("VlrUnt20")
            Me.columnVlrUnt19 = MyBase.Columns("VlrUnt19")
            Me.columnVlrUnt18 = MyBase.Columns("VlrUnt18")
            Me.columnVlrUnt17 = MyBase.Columns("VlrUnt17")
            Me.columnVlrUnt16 = MyBase.Columns("VlrUnt16")
            Me.columnVlrUnt15 = MyBase.Columns("VlrUnt15")
            Me.columnVlrUnt14 = MyBase.Columns("VlrUnt14")
            Me.columnVlrUnt13 = MyBase.Columns("VlrUnt13")
            Me.columnVlrUnt12 = MyBase.Columns("VlrUnt12")
            Me.columnVlrUnt11 = MyBase.Columns("VlrUnt11")
            Me.columnVlrUnt10 = MyBase.Columns("VlrUnt10")
            Me.columnVlrUnt09 = MyBase.Columns("VlrUnt09")
            Me.columnVlrUnt08 = MyBase.Columns("VlrUnt08")
            Me.columnVlrUnt07 = MyBase.Columns("VlrUnt07")
            Me.columnVlrUnt06 = MyBase.Columns("VlrUnt06")
            Me.columnVlrUnt05 = MyBase.Columns("VlrUnt05")
            Me.columnVlrUnt04 = MyBase.Columns("VlrUnt04")
            Me.columnVlrUnt03 = MyBase.Columns("VlrUnt03")
            Me.columnVlrUnt02 = MyBase.Columns("VlrUnt02")
            Me.columnVlrUnt01 = MyBase.Columns("VlrUnt01")
            Me.columnQdeSvc20 = MyBase.Columns("QdeSvc20")
            Me.columnQdeSvc19 = MyBase.Columns("QdeSvc19")
            Me.columnQdeSvc18 = MyBase.Columns("QdeSvc18")
            Me.columnQdeSvc17 = MyBase.Columns("QdeSvc17")
            Me.columnQdeSvc16 = MyBase.Columns("QdeSvc16")
            Me.columnQdeSvc15 = MyBase.Columns("QdeSvc15")
            Me.columnQdeSvc14 = MyBase.Columns("QdeSvc14")
            Me.columnQdeSvc13 = MyBase.Columns("QdeSvc13")
            Me.columnQdeSvc12 = MyBase.Columns("QdeSvc12")
            Me.columnQdeSvc11 = MyBase.Columns("QdeSvc11")
            Me.columnQdeSvc10 = MyBase.Columns("QdeSvc10")
            Me.columnQdeSvc09 = MyBase.Columns("QdeSvc09")
            Me.columnQdeSvc08 = MyBase.Columns("QdeSvc08")
            Me.columnQdeSvc07 = MyBase.Columns("QdeSvc07")
            Me.columnQdeSvc06 = MyBase.Columns("QdeSvc06")
            Me.columnQdeSvc05 = MyBase.Columns("QdeSvc05")
            Me.columnQdeSvc04 = MyBase.Columns("QdeSvc04")
            Me.columnQdeSvc03 = MyBase.Columns("QdeSvc03")
            Me.columnQdeSvc02 = MyBase.Columns("QdeSvc02")
            Me.columnQdeSvc01 = MyBase.Columns("QdeSvc01")
            Me.columnDesSvc20 = MyBase.Columns("DesSvc20")
            Me.columnDesSvc19 = MyBase.Columns("DesSvc19")
            Me.columnDesSvc18 = MyBase.Columns("DesSvc18")
            Me.columnDesSvc17 = MyBase.Columns("DesSvc17")
            Me.columnDesSvc16 = MyBase.Columns("DesSvc16")
            Me.columnDesSvc15 = MyBase.Columns("DesSvc15")
            Me.columnDesSvc14 = MyBase.Columns("DesSvc14")
            Me.columnDesSvc13 = MyBase.Columns("DesSvc13")
            Me.columnDesSvc12 = MyBase.Columns("DesSvc12")
            Me.columnVlrDed = MyBase.Columns("VlrDed")
            Me.columnIssRet = MyBase.Columns("IssRet")
            Me.columnImagem = MyBase.Columns("Imagem")
            Me.columnVlrDsc = MyBase.Columns("VlrDsc")
            Me.columnFormaTributacao = MyBase.Columns("FormaTributacao")
            Me.columnNumNot = MyBase.Columns("NumNot")
            Me.columnCodVer = MyBase.Columns("CodVer")
            Me.columnPerAlq = MyBase.Columns("PerAlq")
            Me.columnInsEstTmd = MyBase.Columns("InsEstTmd")
            Me.columnVrs = MyBase.Columns("Vrs")
            Me.columnObs = MyBase.Columns("Obs")
            Me.columnInsMunTmd = MyBase.Columns("InsMunTmd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodCadBic = New Global.System.Data.DataColumn("CodCadBic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCadBic)
            Me.columnNumDocTmd = New Global.System.Data.DataColumn("NumDocTmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumDocTmd)
            Me.columnNomTmd = New Global.System.Data.DataColumn("NomTmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomTmd)
            Me.columnNomCidTmd = New Global.System.Data.DataColumn("NomCidTmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomCidTmd)
            Me.columnDesEndTmd = New Global.System.Data.DataColumn("DesEndTmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesEndTmd)
            Me.columnNomBaiTmd = New Global.System.Data.DataColumn("NomBaiTmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomBaiTmd)
            Me.columnCodEstTmd = New Global.System.Data.DataColumn("CodEstTmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEstTmd)
            Me.columnCepTmd = New Global.System.Data.DataColumn("CepTmd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCepTmd)
            Me.columnTipDocTmd = New Global.System.Data.DataColumn("TipDocTmd", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipDocTmd)
            Me.columnIncEstCrb = New Global.System.Data.DataColumn("IncEstCrb", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncEstCrb)
            Me.columnRzaSocialCrb = New Global.System.Data.DataColumn("RzaSocialCrb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRzaSocialCrb)
            Me.columnTipDocCrb = New Global.System.Data.DataColumn("TipDocCrb", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipDocCrb)
            Me.columnNumDocCrb = New Global.System.Data.DataColumn("NumDocCrb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumDocCrb)
            Me.columnNomCidCrb = New Global.System.Data.DataColumn("NomCidCrb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomCidCrb)
            Me.columnCodEstCrb = New Global.System.Data.DataColumn("CodEstCrb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEstCrb)
            Me.columnNomEndCrb = New Global.System.Data.DataColumn("NomEndCrb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomEndCrb)
            Me.columnNomBaiCrb = New Global.System.Data.DataColumn("NomBaiCrb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomBaiCrb)
            Me.columnCepCrb = New Global.System.Data.DataColumn("CepCrb", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCepCrb)
            Me.columnEmlCrb = New Global.System.Data.DataColumn("EmlCrb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmlCrb)
            Me.columnCodAti = New Global.System.Data.DataColumn("CodAti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAti)
            Me.columnDesAti = New Global.System.Data.DataColumn("DesAti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesAti)
            Me.columnDatEmsRps = New Global.System.Data.DataColumn("DatEmsRps", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatEmsRps)
            Me.columnNumNotRps = New Global.System.Data.DataColumn("NumNotRps", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumNotRps)
            Me.columnDesSvc01 = New Global.System.Data.DataColumn("DesSvc01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc01)
            Me.columnDesSvc09 = New Global.System.Data.DataColumn("DesSvc09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc09)
            Me.columnDesSvc08 = New Global.System.Data.DataColumn("DesSvc08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc08)
            Me.columnDesSvc07 = New Global.System.Data.DataColumn("DesSvc07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc07)
            Me.columnDesSvc06 = New Global.System.Data.DataColumn("DesSvc06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc06)
            Me.columnDesSvc05 = New Global.System.Data.DataColumn("DesSvc05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc05)
            Me.columnDesSvc04 = New Global.System.Data.DataColumn("DesSvc04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc04)
            Me.columnDesSvc03 = New Global.System.Data.DataColumn("DesSvc03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc03)
            Me.columnDesSvc02 = New Global.System.Data.DataColumn("DesSvc02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc02)
            Me.columnDesSvc10 = New Global.System.Data.DataColumn("DesSvc10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc10)
            Me.columnDesSvc11 = New Global.System.Data.DataColumn("DesSvc11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc11)
            Me.columnVlrUnt20 = New Global.System.Data.DataColumn("VlrUnt20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt20)
            Me.columnVlrUnt19 = New Global.System.Data.DataColumn("VlrUnt19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt19)
            Me.columnVlrUnt18 = New Global.System.Data.DataColumn("VlrUnt18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt18)
            Me.columnVlrUnt17 = New Global.System.Data.DataColumn("VlrUnt17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt17)
            Me.columnVlrUnt16 = New Global.System.Data.DataColumn("VlrUnt16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt16)
            Me.columnVlrUnt15 = New Global.System.Data.DataColumn("VlrUnt15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt15)
            Me.columnVlrUnt14 = New Global.System.Data.DataColumn("VlrUnt14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt14)
            Me.columnVlrUnt13 = New Global.System.Data.DataColumn("VlrUnt13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt13)
            Me.columnVlrUnt12 = New Global.System.Data.DataColumn("VlrUnt12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt12)
            Me.columnVlrUnt11 = New Global.System.Data.DataColumn("VlrUnt11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt11)
            Me.columnVlrUnt10 = New Global.System.Data.DataColumn("VlrUnt10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt10)
            Me.columnVlrUnt09 = New Global.System.Data.DataColumn("VlrUnt09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt09)
            Me.columnVlrUnt08 = New Global.System.Data.DataColumn("VlrUnt08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt08)
            Me.columnVlrUnt07 = New Global.System.Data.DataColumn("VlrUnt07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt07)
            Me.columnVlrUnt06 = New Global.System.Data.DataColumn("VlrUnt06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt06)
            Me.columnVlrUnt05 = New Global.System.Data.DataColumn("VlrUnt05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt05)
            Me.columnVlrUnt04 = New Global.System.Data.DataColumn("VlrUnt04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt04)
            Me.columnVlrUnt03 = New Global.System.Data.DataColumn("VlrUnt03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt03)
            Me.columnVlrUnt02 = New Global.System.Data.DataColumn("VlrUnt02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt02)
            Me.columnVlrUnt01 = New Global.System.Data.DataColumn("VlrUnt01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt01)
            Me.columnQdeSvc20 = New Global.System.Data.DataColumn("QdeSvc20", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc20)
            Me.columnQdeSvc19 = New Global.System.Data.DataColumn("QdeSvc19", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc19)
            Me.columnQdeSvc18 = New Global.System.Data.DataColumn("QdeSvc18", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc18)
            Me.columnQdeSvc17 = New Global.System.Data.DataColumn("QdeSvc17", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc17)
            Me.columnQdeSvc16 = New Global.System.Data.DataColumn("QdeSvc16", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc16)
            Me.columnQdeSvc15 = New Global.System.Data.DataColumn("QdeSvc15", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc15)
            Me.columnQdeSvc14 = New Global.System.Data.DataColumn("QdeSvc14", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc14)
            Me.columnQdeSvc13 = New Global.System.Data.DataColumn("QdeSvc13", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc13)
            Me.columnQdeSvc12 = New Global.System.Data.DataColumn("QdeSvc12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc12)
            Me.columnQdeSvc11 = New Global.System.Data.DataColumn("QdeSvc11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc11)
            Me.columnQdeSvc10 = New Global.System.Data.DataColumn("QdeSvc10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc10)
            Me.columnQdeSvc09 = New Global.System.Data.DataColumn("QdeSvc09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc09)
            Me.columnQdeSvc08 = New Global.System.Data.DataColumn("QdeSvc08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc08)
            Me.columnQdeSvc07 = New Global.System.Data.DataColumn("QdeSvc07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc07)
            Me.columnQdeSvc06 = New Global.System.Data.DataColumn("QdeSvc06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc06)
            Me.columnQdeSvc05 = New Global.System.Data.DataColumn("QdeSvc05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc05)
            Me.columnQdeSvc04 = New Global.System.Data.DataColumn("QdeSvc04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc04)
            Me.columnQdeSvc03 = New Global.System.Data.DataColumn("QdeSvc03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc03)
            Me.columnQdeSvc02 = New Global.System.Data.DataColumn("QdeSvc02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc02)
            Me.columnQdeSvc01 = New Global.System.Data.DataColumn("QdeSvc01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc01)
            Me.columnDesSvc20 = New Global.System.Data.DataColumn("DesSvc20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc20)
            Me.columnDesSvc19 = New Global.System.Data.DataColumn("DesSvc19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc19)
            Me.columnDesSvc18 = New Global.System.Data.DataColumn("DesSvc18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc18)
            Me.columnDesSvc17 = New Global.System.Data.DataColumn("DesSvc17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc17)
            Me.columnDesSvc16 = New Global.System.Data.DataColumn("DesSvc16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc16)
            Me.columnDesSvc15 = New Global.System.Data.DataColumn("DesSvc15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc15)
            Me.columnDesSvc14 = New Global.System.Data.DataColumn("DesSvc14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc14)
            Me.columnDesSvc13 = New Global.System.Data.DataColumn("DesSvc13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc13)
            Me.columnDesSvc12 = New Global.System.Data.DataColumn("DesSvc12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc12)
            Me.columnVlrDed = New Global.System.Data.DataColumn("VlrDed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrDed)
            Me.columnIssRet = New Global.System.Data.DataColumn("IssRet", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssRet)
            Me.columnImagem = New Global.System.Data.DataColumn("Imagem", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImagem)
            Me.columnVlrDsc = New Global.System.Data.DataColumn("VlrDsc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrDsc)
            Me.columnFormaTributacao = New Global.System.Data.DataColumn("FormaTributacao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaTributacao)
            Me.columnNumNot = New Global.System.Data.DataColumn("NumNot", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumNot)
            Me.columnCodVer = New Global.System.Data.DataColumn("CodVer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodVer)
            Me.columnPerAlq = New Global.System.Data.DataColumn("PerAlq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerAlq)
            Me.columnInsEstTmd = New Global.System.Data.DataColumn("InsEstTmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsEstTmd)
            Me.columnVrs = New Global.System.Data.DataColumn("Vrs", GetType(Char), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrs)
            Me.columnObs = New Global.System.Data.DataColumn("Obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObs)
            Me.columnInsMunTmd = New Global.System.Data.DataColumn("InsMunTmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsMunTmd)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDT_RelMovNfeOffRow() As DT_RelMovNfeOffRow
            Return CType(Me.NewRow,DT_RelMovNfeOffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DT_RelMovNfeOffRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DT_RelMovNfeOffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DT_RelMovNfeOffRowChanged(Me, New DT_RelMovNfeOffRowChangeEvent(CType(e.Row,DT_RelMovNfeOffRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DT_RelMovNfeOffRowChanging(Me, New DT_RelMovNfeOffRowChangeEvent(CType(e.Row,DT_RelMovNfeOffRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DT_RelMovNfeOffRowDeleted(Me, New DT_RelMovNfeOffRowChangeEvent(CType(e.Row,DT_RelMovNfeOffRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DT_RelMovNfeOffRowDeleting(Me, New DT_RelMovNfeOffRowChangeEvent(CType(e.Row,DT_RelMovNfeOffRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDT_RelMovNfeOffRow(ByVal row As DT_RelMovNfeOffRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetRelatorio = New DataSetRelatorio()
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
            attribute2.FixedValue = "DT_RelMovNfeOffDataTable"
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
    
End Class
