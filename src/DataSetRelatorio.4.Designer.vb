Option Strict Off
Option Explicit On

Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_RelMovRpsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            Me.columnEmlTmd = New Global.System.Data.DataColumn("EmlTmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmlTmd)
            Me.columnNomCidCrb = New Global.System.Data.DataColumn("NomCidCrb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomCidCrb)
            Me.columnCodEstCrb = New Global.System.Data.DataColumn("CodEstCrb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEstCrb)
            Me.columnNomEndCrb = New Global.System.Data.DataColumn("NomEndCrb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomEndCrb)
            Me.columnNomBaiCrb = New Global.System.Data.DataColumn("NomBaiCrb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomBaiCrb)
            Me.columnTlfTmd = New Global.System.Data.DataColumn("TlfTmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTlfTmd)
            Me.columnCepCrb = New Global.System.Data.DataColumn("CepCrb", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCepCrb)
            Me.columnEmlCrb = New Global.System.Data.DataColumn("EmlCrb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmlCrb)
            Me.columnCodAti = New Global.System.Data.DataColumn("CodAti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAti)
            Me.columnDesAti = New Global.System.Data.DataColumn("DesAti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesAti)
            Me.columnAlqAti = New Global.System.Data.DataColumn("AlqAti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlqAti)
            Me.columnNumNotRps = New Global.System.Data.DataColumn("NumNotRps", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumNotRps)
            Me.columnDatEmsRps = New Global.System.Data.DataColumn("DatEmsRps", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatEmsRps)
            Me.columnDesSvc01 = New Global.System.Data.DataColumn("DesSvc01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc01)
            Me.columnDesSvc02 = New Global.System.Data.DataColumn("DesSvc02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc02)
            Me.columnDesSvc03 = New Global.System.Data.DataColumn("DesSvc03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc03)
            Me.columnDesSvc04 = New Global.System.Data.DataColumn("DesSvc04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc04)
            Me.columnDesSvc05 = New Global.System.Data.DataColumn("DesSvc05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc05)
            Me.columnDesSvc06 = New Global.System.Data.DataColumn("DesSvc06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc06)
            Me.columnDesSvc07 = New Global.System.Data.DataColumn("DesSvc07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc07)
            Me.columnDesSvc08 = New Global.System.Data.DataColumn("DesSvc08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc08)
            Me.columnDesSvc09 = New Global.System.Data.DataColumn("DesSvc09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc09)
            Me.columnDesSvc10 = New Global.System.Data.DataColumn("DesSvc10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc10)
            Me.columnDesSvc11 = New Global.System.Data.DataColumn("DesSvc11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc11)
            Me.columnDesSvc12 = New Global.System.Data.DataColumn("DesSvc12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc12)
            Me.columnDesSvc13 = New Global.System.Data.DataColumn("DesSvc13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc13)
            Me.columnDesSvc14 = New Global.System.Data.DataColumn("DesSvc14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc14)
            Me.columnDesSvc15 = New Global.System.Data.DataColumn("DesSvc15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc15)
            Me.columnDesSvc16 = New Global.System.Data.DataColumn("DesSvc16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc16)
            Me.columnDesSvc17 = New Global.System.Data.DataColumn("DesSvc17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc17)
            Me.columnDesSvc18 = New Global.System.Data.DataColumn("DesSvc18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc18)
            Me.columnDesSvc19 = New Global.System.Data.DataColumn("DesSvc19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc19)
            Me.columnDesSvc20 = New Global.System.Data.DataColumn("DesSvc20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSvc20)
            Me.columnQdeSvc01 = New Global.System.Data.DataColumn("QdeSvc01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc01)
            Me.columnQdeSvc02 = New Global.System.Data.DataColumn("QdeSvc02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc02)
            Me.columnQdeSvc03 = New Global.System.Data.DataColumn("QdeSvc03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc03)
            Me.columnQdeSvc04 = New Global.System.Data.DataColumn("QdeSvc04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc04)
            Me.columnQdeSvc05 = New Global.System.Data.DataColumn("QdeSvc05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc05)
            Me.columnQdeSvc06 = New Global.System.Data.DataColumn("QdeSvc06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc06)
            Me.columnQdeSvc07 = New Global.System.Data.DataColumn("QdeSvc07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc07)
            Me.columnQdeSvc08 = New Global.System.Data.DataColumn("QdeSvc08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc08)
            Me.columnQdeSvc09 = New Global.System.Data.DataColumn("QdeSvc09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc09)
            Me.columnQdeSvc10 = New Global.System.Data.DataColumn("QdeSvc10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc10)
            Me.columnQdeSvc11 = New Global.System.Data.DataColumn("QdeSvc11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc11)
            Me.columnQdeSvc12 = New Global.System.Data.DataColumn("QdeSvc12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc12)
            Me.columnQdeSvc13 = New Global.System.Data.DataColumn("QdeSvc13", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc13)
            Me.columnQdeSvc14 = New Global.System.Data.DataColumn("QdeSvc14", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc14)
            Me.columnQdeSvc15 = New Global.System.Data.DataColumn("QdeSvc15", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc15)
            Me.columnQdeSvc16 = New Global.System.Data.DataColumn("QdeSvc16", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc16)
            Me.columnQdeSvc17 = New Global.System.Data.DataColumn("QdeSvc17", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc17)
            Me.columnQdeSvc18 = New Global.System.Data.DataColumn("QdeSvc18", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc18)
            Me.columnQdeSvc19 = New Global.System.Data.DataColumn("QdeSvc19", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc19)
            Me.columnQdeSvc20 = New Global.System.Data.DataColumn("QdeSvc20", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQdeSvc20)
            Me.columnVlrUnt01 = New Global.System.Data.DataColumn("VlrUnt01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt01)
            Me.columnVlrUnt02 = New Global.System.Data.DataColumn("VlrUnt02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt02)
            Me.columnVlrUnt03 = New Global.System.Data.DataColumn("VlrUnt03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt03)
            Me.columnVlrUnt04 = New Global.System.Data.DataColumn("VlrUnt04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt04)
            Me.columnVlrUnt05 = New Global.System.Data.DataColumn("VlrUnt05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt05)
            Me.columnVlrUnt06 = New Global.System.Data.DataColumn("VlrUnt06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt06)
            Me.columnVlrUnt07 = New Global.System.Data.DataColumn("VlrUnt07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt07)
            Me.columnVlrUnt08 = New Global.System.Data.DataColumn("VlrUnt08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt08)
            Me.columnVlrUnt09 = New Global.System.Data.DataColumn("VlrUnt09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt09)
            Me.columnVlrUnt10 = New Global.System.Data.DataColumn("VlrUnt10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt10)
            Me.columnVlrUnt11 = New Global.System.Data.DataColumn("VlrUnt11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt11)
            Me.columnVlrUnt12 = New Global.System.Data.DataColumn("VlrUnt12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt12)
            Me.columnVlrUnt13 = New Global.System.Data.DataColumn("VlrUnt13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt13)
            Me.columnVlrUnt14 = New Global.System.Data.DataColumn("VlrUnt14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt14)
            Me.columnVlrUnt15 = New Global.System.Data.DataColumn("VlrUnt15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt15)
            Me.columnVlrUnt16 = New Global.System.Data.DataColumn("VlrUnt16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt16)
            Me.columnVlrUnt17 = New Global.System.Data.DataColumn("VlrUnt17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt17)
            Me.columnVlrUnt18 = New Global.System.Data.DataColumn("VlrUnt18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt18)
            Me.columnVlrUnt19 = New Global.System.Data.DataColumn("VlrUnt19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt19)
            Me.columnVlrUnt20 = New Global.System.Data.DataColumn("VlrUnt20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrUnt20)
            Me.columnVlrDed = New Global.System.Data.DataColumn("VlrDed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrDed)
            Me.columnFlgCan = New Global.System.Data.DataColumn("FlgCan", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlgCan)
            Me.columnDesMot = New Global.System.Data.DataColumn("DesMot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesMot)
            Me.columnDatCan = New Global.System.Data.DataColumn("DatCan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatCan)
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
            Me.columnInsMunTmd = New Global.System.Data.DataColumn("InsMunTmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsMunTmd)
            Me.columnVrs = New Global.System.Data.DataColumn("Vrs", GetType(Char), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrs)
            Me.columnObs = New Global.System.Data.DataColumn("Obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObs)
            Me.columnVlrPIS = New Global.System.Data.DataColumn("VlrPIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrPIS)
            Me.columnvlrCOFINS = New Global.System.Data.DataColumn("vlrCOFINS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlrCOFINS)
            Me.columnVlrINSS = New Global.System.Data.DataColumn("VlrINSS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrINSS)
            Me.columnVlrIR = New Global.System.Data.DataColumn("VlrIR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrIR)
            Me.columnVlrCSLL = New Global.System.Data.DataColumn("VlrCSLL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrCSLL)
            Me.columnVlrOtrRtn = New Global.System.Data.DataColumn("VlrOtrRtn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlrOtrRtn)
            Me.columnDesOtrRtn = New Global.System.Data.DataColumn("DesOtrRtn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesOtrRtn)
            Me.columnTipRec = New Global.System.Data.DataColumn("TipRec", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipRec)
            Me.columnQdeSvc03.Caption = "QdeSvc01"
            Me.columnQdeSvc04.Caption = "QdeSvc01"
            Me.columnQdeSvc05.Caption = "QdeSvc01"
            Me.columnQdeSvc06.Caption = "QdeSvc01"
            Me.columnQdeSvc07.Caption = "QdeSvc01"
            Me.columnQdeSvc08.Caption = "QdeSvc01"
            Me.columnQdeSvc09.Caption = "QdeSvc01"
            Me.columnQdeSvc10.Caption = "QdeSvc01"
            Me.columnQdeSvc11.Caption = "QdeSvc01"
            Me.columnQdeSvc12.Caption = "QdeSvc01"
            Me.columnQdeSvc13.Caption = "QdeSvc01"
            Me.columnQdeSvc14.Caption = "QdeSvc01"
            Me.columnQdeSvc15.Caption = "QdeSvc01"
            Me.columnQdeSvc16.Caption = "QdeSvc01"
            Me.columnQdeSvc17.Caption = "QdeSvc01"
            Me.columnQdeSvc18.Caption = "QdeSvc01"
            Me.columnQdeSvc19.Caption = "QdeSvc01"
            Me.columnQdeSvc20.Caption = "QdeSvc01"
            Me.columnVlrUnt11.Caption = "VlrUnt10"
            Me.columnVlrUnt12.Caption = "VlrUnt10"
            Me.columnVlrUnt13.Caption = "VlrUnt10"
            Me.columnVlrUnt14.Caption = "VlrUnt10"
            Me.columnVlrUnt15.Caption = "VlrUnt10"
            Me.columnVlrUnt16.Caption = "VlrUnt10"
            Me.columnVlrUnt17.Caption = "VlrUnt10"
            Me.columnVlrUnt18.Caption = "VlrUnt10"
            Me.columnVlrUnt19.Caption = "VlrUnt10"
            Me.columnVlrUnt20.Caption = "VlrUnt10"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDT_RelMovRpsRow() As DT_RelMovRpsRow
            Return CType(Me.NewRow,DT_RelMovRpsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DT_RelMovRpsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DT_RelMovRpsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DT_RelMovRpsRowChanged(Me, New DT_RelMovRpsRowChangeEvent(CType(e.Row,DT_RelMovRpsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DT_RelMovRpsRowChanging(Me, New DT_RelMovRpsRowChangeEvent(CType(e.Row,DT_RelMovRpsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DT_RelMovRpsRowDeleted(Me, New DT_RelMovRpsRowChangeEvent(CType(e.Row,DT_RelMovRpsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DT_RelMovRpsRowDeleting(Me, New DT_RelMovRpsRowChangeEvent(CType(e.Row,DT_RelMovRpsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDT_RelMovRpsRow(ByVal row As DT_RelMovRpsRow)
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
            attribute2.FixedValue = "DT_RelMovRpsDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DT_RelRelacaoNFEDataTable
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
        
        Private columnNumNot As Global.System.Data.DataColumn
        
        Private columnCodVer As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DT_RelRelacaoNFE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event DT_RelRelacaoNFERowChanging As DT_RelRelacaoNFERowChangeEventHandler
        
        Public Event DT_RelRelacaoNFERowChanged As DT_RelRelacaoNFERowChangeEventHandler
        
        Public Event DT_RelRelacaoNFERowDeleting As DT_RelRelacaoNFERowChangeEventHandler
        
        Public Event DT_RelRelacaoNFERowDeleted As DT_RelRelacaoNFERowChangeEventHandler
        
    End Class
    
End Class
