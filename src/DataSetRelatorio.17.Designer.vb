Option Strict Off
Option Explicit On

Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_RelMovNfeOffRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCepTmdNull()
            Me(Me.tableDT_RelMovNfeOff.CepTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipDocTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.TipDocTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipDocTmdNull()
            Me(Me.tableDT_RelMovNfeOff.TipDocTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncEstCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.IncEstCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncEstCrbNull()
            Me(Me.tableDT_RelMovNfeOff.IncEstCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRzaSocialCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.RzaSocialCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRzaSocialCrbNull()
            Me(Me.tableDT_RelMovNfeOff.RzaSocialCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipDocCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.TipDocCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipDocCrbNull()
            Me(Me.tableDT_RelMovNfeOff.TipDocCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumDocCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.NumDocCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumDocCrbNull()
            Me(Me.tableDT_RelMovNfeOff.NumDocCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomCidCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.NomCidCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomCidCrbNull()
            Me(Me.tableDT_RelMovNfeOff.NomCidCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodEstCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.CodEstCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodEstCrbNull()
            Me(Me.tableDT_RelMovNfeOff.CodEstCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomEndCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.NomEndCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomEndCrbNull()
            Me(Me.tableDT_RelMovNfeOff.NomEndCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomBaiCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.NomBaiCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomBaiCrbNull()
            Me(Me.tableDT_RelMovNfeOff.NomBaiCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCepCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.CepCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCepCrbNull()
            Me(Me.tableDT_RelMovNfeOff.CepCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmlCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.EmlCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmlCrbNull()
            Me(Me.tableDT_RelMovNfeOff.EmlCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodAtiNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.CodAtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodAtiNull()
            Me(Me.tableDT_RelMovNfeOff.CodAtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesAtiNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesAtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesAtiNull()
            Me(Me.tableDT_RelMovNfeOff.DesAtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatEmsRpsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DatEmsRpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatEmsRpsNull()
            Me(Me.tableDT_RelMovNfeOff.DatEmsRpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumNotRpsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.NumNotRpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumNotRpsNull()
            Me(Me.tableDT_RelMovNfeOff.NumNotRpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc01Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc01Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc09Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc09Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc08Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc08Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc07Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc07Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc06Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc06Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc05Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc05Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc04Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc04Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc03Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc03Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc02Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc02Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc10Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc10Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc11Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc11Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt20Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt20Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt19Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt19Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt18Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt18Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt17Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt17Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt16Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt16Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt15Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt15Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt14Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt14Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt13Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt13Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt12Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt12Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt11Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt11Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt10Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt10Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt09Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt09Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt08Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt08Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt07Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt07Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt06Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt06Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt05Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt05Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt04Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt04Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt03Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt03Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt02Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt02Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt01Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrUnt01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt01Null()
            Me(Me.tableDT_RelMovNfeOff.VlrUnt01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc20Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc20Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc19Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc19Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc18Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc18Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc17Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc17Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc16Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc16Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc15Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc15Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc14Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc14Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc13Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc13Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc12Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc12Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc11Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc11Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc10Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc10Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc09Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc09Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc08Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc08Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc07Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc07Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc06Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc06Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc05Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc05Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc04Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc04Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc03Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc03Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc02Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc02Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc01Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.QdeSvc01Column)
        End Function
        
    End Class
    
End Class
