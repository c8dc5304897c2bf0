Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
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
        
    End Class
    
End Class
