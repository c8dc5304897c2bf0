Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_RelMovRpsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSvc20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSvc20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QdeSvc20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQdeSvc20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrUnt20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrUnt20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrDed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlgCanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlgCan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesMotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesMot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatCanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatCan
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
        Public ReadOnly Property InsMunTmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsMunTmd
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
        Public ReadOnly Property VlrPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrPIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlrCOFINSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlrCOFINS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrINSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrINSS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrCSLLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrCSLL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlrOtrRtnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlrOtrRtn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesOtrRtnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesOtrRtn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DT_RelMovRpsRow
            Get
                Return CType(Me.Rows(index),DT_RelMovRpsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDT_RelMovRpsRow(ByVal row As DT_RelMovRpsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDT_RelMovRpsRow( _
                    ByVal CodCadBic As String,  _
                    ByVal NumDocTmd As String,  _
                    ByVal NomTmd As String,  _
                    ByVal NomCidTmd As String,  _
                    ByVal DesEndTmd As String,  _
                    ByVal NomBaiTmd As String,  _
                    ByVal CodEstTmd As String,  _
                    ByVal CepTmd As Integer,  _
                    ByVal TipDocTmd As Short,  _
                    ByVal IncEstCrb As Integer,  _
                    ByVal RzaSocialCrb As String,  _
                    ByVal TipDocCrb As Short,  _
                    ByVal NumDocCrb As String,  _
                    ByVal EmlTmd As String,  _
                    ByVal NomCidCrb As String,  _
                    ByVal CodEstCrb As String,  _
                    ByVal NomEndCrb As String,  _
                    ByVal NomBaiCrb As String,  _
                    ByVal TlfTmd As String,  _
                    ByVal CepCrb As Integer,  _
                    ByVal EmlCrb As String,  _
                    ByVal CodAti As Integer,  _
                    ByVal DesAti As String,  _
                    ByVal AlqAti As Decimal,  _
                    ByVal NumNotRps As Integer,  _
                    ByVal DatEmsRps As Date,  _
                    ByVal DesSvc01 As String,  _
                    ByVal DesSvc02 As String,  _
                    ByVal DesSvc03 As String,  _
                    ByVal DesSvc04 As String,  _
                    ByVal DesSvc05 As String,  _
                    ByVal DesSvc06 As String,  _
                    ByVal DesSvc07 As String,  _
                    ByVal DesSvc08 As String,  _
                    ByVal DesSvc09 As String,  _
                    ByVal DesSvc10 As String,  _
                    ByVal DesSvc11 As String,  _
                    ByVal DesSvc12 As String,  _
                    ByVal DesSvc13 As String,  _
                    ByVal DesSvc14 As String,  _
                    ByVal DesSvc15 As String,  _
                    ByVal DesSvc16 As String,  _
                    ByVal DesSvc17 As String,  _
                    ByVal DesSvc18 As String,  _
                    ByVal DesSvc19 As String,  _
                    ByVal DesSvc20 As String,  _
                    ByVal QdeSvc01 As Integer,  _
                    ByVal QdeSvc02 As Integer,  _
                    ByVal QdeSvc03 As Integer,  _
                    ByVal QdeSvc04 As Integer,  _
                    ByVal QdeSvc05 As Integer,  _
                    ByVal QdeSvc06 As Integer,  _
                    ByVal QdeSvc07 As Integer,  _
                    ByVal QdeSvc08 As Integer,  _
                    ByVal QdeSvc09 As Integer,  _
                    ByVal QdeSvc10 As Integer,  _
                    ByVal QdeSvc11 As Integer,  _
                    ByVal QdeSvc12 As Integer,  _
                    ByVal QdeSvc13 As Integer,  _
                    ByVal QdeSvc14 As Integer,  _
                    ByVal QdeSvc15 As Integer,  _
                    ByVal QdeSvc16 As Integer,  _
                    ByVal QdeSvc17 As Integer,  _
                    ByVal QdeSvc18 As Integer,  _
                    ByVal QdeSvc19 As Integer,  _
                    ByVal QdeSvc20 As Integer,  _
                    ByVal VlrUnt01 As Decimal,  _
                    ByVal VlrUnt02 As Decimal,  _
                    ByVal VlrUnt03 As Decimal,  _
                    ByVal VlrUnt04 As Decimal,  _
                    ByVal VlrUnt05 As Decimal,  _
                    ByVal VlrUnt06 As Decimal,  _
                    ByVal VlrUnt07 As Decimal,  _
                    ByVal VlrUnt08 As Decimal,  _
                    ByVal VlrUnt09 As Decimal,  _
                    ByVal VlrUnt10 As Decimal,  _
                    ByVal VlrUnt11 As Decimal,  _
                    ByVal VlrUnt12 As Decimal,  _
                    ByVal VlrUnt13 As Decimal,  _
                    ByVal VlrUnt14 As Decimal,  _
                    ByVal VlrUnt15 As Decimal,  _
                    ByVal VlrUnt16 As Decimal,  _
                    ByVal VlrUnt17 As Decimal,  _
                    ByVal VlrUnt18 As Decimal,  _
                    ByVal VlrUnt19 As Decimal,  _
                    ByVal VlrUnt20 As Decimal,  _
                    ByVal VlrDed As Decimal,  _
                    ByVal FlgCan As Short,  _
                    ByVal DesMot As String,  _
                    ByVal DatCan As Date,  _
                    ByVal IssRet As Short,  _
                    ByVal Imagem() As Byte,  _
                    ByVal VlrDsc As Decimal,  _
                    ByVal FormaTributacao As String,  _
                    ByVal NumNot As Integer,  _
                    ByVal CodVer As String,  _
                    ByVal PerAlq As Decimal,  _
                    ByVal InsEstTmd As String,  _
                    ByVal InsMunTmd As String,  _
                    ByVal Vrs As Char,  _
                    ByVal Obs As String,  _
                    ByVal VlrPIS As Decimal,  _
                    ByVal vlrCOFINS As Decimal,  _
                    ByVal VlrINSS As Decimal,  _
                    ByVal VlrIR As Decimal,  _
                    ByVal VlrCSLL As Decimal,  _
                    ByVal VlrOtrRtn As Decimal,  _
                    ByVal DesOtrRtn As String,  _
                    ByVal TipRec As Short) As DT_RelMovRpsRow
            Dim rowDT_RelMovRpsRow As DT_RelMovRpsRow = CType(Me.NewRow,DT_RelMovRpsRow)
            Dim columnValuesArray() As Object = New Object() {CodCadBic, NumDocTmd, NomTmd, NomCidTmd, DesEndTmd, NomBaiTmd, CodEstTmd, CepTmd, TipDocTmd, IncEstCrb, RzaSocialCrb, TipDocCrb, NumDocCrb, EmlTmd, NomCidCrb, CodEstCrb, NomEndCrb, NomBaiCrb, TlfTmd, CepCrb, EmlCrb, CodAti, DesAti, AlqAti, NumNotRps, DatEmsRps, DesSvc01, DesSvc02, DesSvc03, DesSvc04, DesSvc05, DesSvc06, DesSvc07, DesSvc08, DesSvc09, DesSvc10, DesSvc11, DesSvc12, DesSvc13, DesSvc14, DesSvc15, DesSvc16, DesSvc17, DesSvc18, DesSvc19, DesSvc20, QdeSvc01, QdeSvc02, QdeSvc03, QdeSvc04, QdeSvc05, QdeSvc06, QdeSvc07, QdeSvc08, QdeSvc09, QdeSvc10, QdeSvc11, QdeSvc12, QdeSvc13, QdeSvc14, QdeSvc15, QdeSvc16, QdeSvc17, QdeSvc18, QdeSvc19, QdeSvc20, VlrUnt01, VlrUnt02, VlrUnt03, VlrUnt04, VlrUnt05, VlrUnt06, VlrUnt07, VlrUnt08, VlrUnt09, VlrUnt10, VlrUnt11, VlrUnt12, VlrUnt13, VlrUnt14, VlrUnt15, VlrUnt16, VlrUnt17, VlrUnt18, VlrUnt19, VlrUnt20, VlrDed, FlgCan, DesMot, DatCan, IssRet, Imagem, VlrDsc, FormaTributacao, NumNot, CodVer, PerAlq, InsEstTmd, InsMunTmd, Vrs, Obs, VlrPIS, vlrCOFINS, VlrINSS, VlrIR, VlrCSLL, VlrOtrRtn, DesOtrRtn, TipRec}
            rowDT_RelMovRpsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDT_RelMovRpsRow)
            Return rowDT_RelMovRpsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DT_RelMovRpsDataTable = CType(MyBase.Clone,DT_RelMovRpsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DT_RelMovRpsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodCadBic = Me.Columns("CodCadBic")
            Me.columnNumDocTmd = Me.Columns("NumDocTmd")
            Me.columnNomTmd = Me.Columns("NomTmd")
            Me.columnNomCidTmd = Me.Columns("NomCidTmd")
            Me.columnDesEndTmd = Me.Columns("DesEndTmd")
            Me.columnNomBaiTmd = Me.Columns("NomBaiTmd")
            Me.columnCodEstTmd = Me.Columns("CodEstTmd")
            Me.columnCepTmd = Me.Columns("CepTmd")
            Me.columnTipDocTmd = Me.Columns("TipDocTmd")
            Me.columnIncEstCrb = Me.Columns("IncEstCrb")
            Me.columnRzaSocialCrb = Me.Columns("RzaSocialCrb")
            Me.columnTipDocCrb = Me.Columns("TipDocCrb")
            Me.columnNumDocCrb = Me.Columns("NumDocCrb")
            Me.columnEmlTmd = Me.Columns("EmlTmd")
            Me.columnNomCidCrb = Me.Columns("NomCidCrb")
            Me.columnCodEstCrb = Me.Columns("CodEstCrb")
            Me.columnNomEndCrb = Me.Columns("NomEndCrb")
            Me.columnNomBaiCrb = Me.Columns("NomBaiCrb")
            Me.columnTlfTmd = Me.Columns("TlfTmd")
            Me.columnCepCrb = Me.Columns("CepCrb")
            Me.columnEmlCrb = Me.Columns("EmlCrb")
            Me.columnCodAti = Me.Columns("CodAti")
            Me.columnDesAti = Me.Columns("DesAti")
            Me.columnAlqAti = Me.Columns("AlqAti")
            Me.columnNumNotRps = Me.Columns("NumNotRps")
            Me.columnDatEmsRps = Me.Columns("DatEmsRps")
            Me.columnDesSvc01 = Me.Columns("DesSvc01")
            Me.columnDesSvc02 = Me.Columns("DesSvc02")
            Me.columnDesSvc03 = Me.Columns("DesSvc03")
            Me.columnDesSvc04 = Me.Columns("DesSvc04")
            Me.columnDesSvc05 = Me.Columns("DesSvc05")
            Me.columnDesSvc06 = Me.Columns("DesSvc06")
            Me.columnDesSvc07 = Me.Columns("DesSvc07")
            Me.columnDesSvc08 = Me.Columns("DesSvc08")
            Me.columnDesSvc09 = Me.Columns("DesSvc09")
            Me.columnDesSvc10 = Me.Columns("DesSvc10")
            Me.columnDesSvc11 = Me.Columns("DesSvc11")
            Me.columnDesSvc12 = Me.Columns("DesSvc12")
            Me.columnDesSvc13 = Me.Columns("DesSvc13")
            Me.columnDesSvc14 = Me.Columns("DesSvc14")
            Me.columnDesSvc15 = Me.Columns("DesSvc15")
            Me.columnDesSvc16 = Me.Columns("DesSvc16")
            Me.columnDesSvc17 = Me.Columns("DesSvc17")
            Me.columnDesSvc18 = Me.Columns("DesSvc18")
            Me.columnDesSvc19 = Me.Columns("DesSvc19")
            Me.columnDesSvc20 = Me.Columns("DesSvc20")
            Me.columnQdeSvc01 = Me.Columns("QdeSvc01")
            Me.columnQdeSvc02 = Me.Columns("QdeSvc02")
            Me.columnQdeSvc03 = Me.Columns("QdeSvc03")
            Me.columnQdeSvc04 = Me.Columns("QdeSvc04")
            Me.columnQdeSvc05 = Me.Columns("QdeSvc05")
            Me.columnQdeSvc06 = Me.Columns("QdeSvc06")
            Me.columnQdeSvc07 = Me.Columns("QdeSvc07")
            Me.columnQdeSvc08 = Me.Columns("QdeSvc08")
            Me.columnQdeSvc09 = Me.Columns("QdeSvc09")
            Me.columnQdeSvc10 = Me.Columns("QdeSvc10")
            Me.columnQdeSvc11 = Me.Columns("QdeSvc11")
            Me.columnQdeSvc12 = Me.Columns("QdeSvc12")
            Me.columnQdeSvc13 = Me.Columns("QdeSvc13")
            Me.columnQdeSvc14 = Me.Columns("QdeSvc14")
            Me.columnQdeSvc15 = Me.Columns("QdeSvc15")
            Me.columnQdeSvc16 = Me.Columns("QdeSvc16")
            Me.columnQdeSvc17 = Me.Columns("QdeSvc17")
            Me.columnQdeSvc18 = Me.Columns("QdeSvc18")
            Me.columnQdeSvc19 = Me.Columns("QdeSvc19")
            Me.columnQdeSvc20 = Me.Columns("QdeSvc20")
            Me.columnVlrUnt01 = Me.Columns("VlrUnt01")
            Me.columnVlrUnt02 = Me.Columns("VlrUnt02")
            Me.columnVlrUnt03 = Me.Columns("VlrUnt03")
            Me.columnVlrUnt04 = Me.Columns("VlrUnt04")
            Me.columnVlrUnt05 = Me.Columns("VlrUnt05")
            Me.columnVlrUnt06 = Me.Columns("VlrUnt06")
            Me.columnVlrUnt07 = Me.Columns("VlrUnt07")
            Me.columnVlrUnt08 = Me.Columns("VlrUnt08")
            Me.columnVlrUnt09 = Me.Columns("VlrUnt09")
            Me.columnVlrUnt10 = Me.Columns("VlrUnt10")
            Me.columnVlrUnt11 = Me.Columns("VlrUnt11")
            Me.columnVlrUnt12 = Me.Columns("VlrUnt12")
            Me.columnVlrUnt13 = Me.Columns("VlrUnt13")
            Me.columnVlrUnt14 = Me.Columns("VlrUnt14")
            Me.columnVlrUnt15 = Me.Columns("VlrUnt15")
            Me.columnVlrUnt16 = Me.Columns("VlrUnt16")
            Me.columnVlrUnt17 = Me.Columns("VlrUnt17")
            Me.columnVlrUnt18 = Me.Columns("VlrUnt18")
            Me.columnVlrUnt19 = Me.Columns("VlrUnt19")
            Me.columnVlrUnt20 = Me.Columns("VlrUnt20")
            Me.columnVlrDed = Me.Columns("VlrDed")
            Me.columnFlgCan = Me.Columns("FlgCan")
            Me.columnDesMot = Me.Columns("DesMot")
            Me.columnDatCan = Me.Columns("DatCan")
            Me.columnIssRet = Me.Columns("IssRet")
            Me.columnImagem = Me.Columns("Imagem")
            Me.columnVlrDsc = Me.Columns("VlrDsc")
            Me.columnFormaTributacao = Me.Columns("FormaTributacao")
            Me.columnNumNot = Me.Columns("NumNot")
            Me.columnCodVer = Me.Columns("CodVer")
            Me.columnPerAlq = Me.Columns("PerAlq")
            Me.columnInsEstTmd = Me.Columns("InsEstTmd")
            Me.columnInsMunTmd = Me.Columns("InsMunTmd")
            Me.columnVrs = Me.Columns("Vrs")
            Me.columnObs = Me.Columns("Obs")
            Me.columnVlrPIS = Me.Columns("VlrPIS")
            Me.columnvlrCOFINS = Me.Columns("vlrCOFINS")
            Me.columnVlrINSS = Me.Columns("VlrINSS")
            Me.columnVlrIR = Me.Columns("VlrIR")
            Me.columnVlrCSLL = Me.Columns("VlrCSLL")
            Me.columnVlrOtrRtn = Me.Columns("VlrOtrRtn")
            Me.columnDesOtrRtn = Me.Columns("DesOtrRtn")
            Me.columnTipRec = Me.Columns("TipRec")
        End Sub
        
    End Class
    
End Class
