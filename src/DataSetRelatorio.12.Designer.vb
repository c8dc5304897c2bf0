Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_RelMovRpsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc20Null()
            Me(Me.tableDT_RelMovRps.DesSvc20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc01Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc01Null()
            Me(Me.tableDT_RelMovRps.QdeSvc01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc02Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc02Null()
            Me(Me.tableDT_RelMovRps.QdeSvc02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc03Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc03Null()
            Me(Me.tableDT_RelMovRps.QdeSvc03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc04Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc04Null()
            Me(Me.tableDT_RelMovRps.QdeSvc04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc05Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc05Null()
            Me(Me.tableDT_RelMovRps.QdeSvc05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc06Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc06Null()
            Me(Me.tableDT_RelMovRps.QdeSvc06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc07Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc07Null()
            Me(Me.tableDT_RelMovRps.QdeSvc07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc08Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc08Null()
            Me(Me.tableDT_RelMovRps.QdeSvc08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc09Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc09Null()
            Me(Me.tableDT_RelMovRps.QdeSvc09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc10Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc10Null()
            Me(Me.tableDT_RelMovRps.QdeSvc10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc11Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc11Null()
            Me(Me.tableDT_RelMovRps.QdeSvc11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc12Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc12Null()
            Me(Me.tableDT_RelMovRps.QdeSvc12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc13Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc13Null()
            Me(Me.tableDT_RelMovRps.QdeSvc13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc14Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc14Null()
            Me(Me.tableDT_RelMovRps.QdeSvc14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc15Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc15Null()
            Me(Me.tableDT_RelMovRps.QdeSvc15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc16Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc16Null()
            Me(Me.tableDT_RelMovRps.QdeSvc16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc17Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc17Null()
            Me(Me.tableDT_RelMovRps.QdeSvc17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc18Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc18Null()
            Me(Me.tableDT_RelMovRps.QdeSvc18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc19Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc19Null()
            Me(Me.tableDT_RelMovRps.QdeSvc19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQdeSvc20Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.QdeSvc20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc20Null()
            Me(Me.tableDT_RelMovRps.QdeSvc20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt01Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt01Null()
            Me(Me.tableDT_RelMovRps.VlrUnt01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt02Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt02Null()
            Me(Me.tableDT_RelMovRps.VlrUnt02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt03Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt03Null()
            Me(Me.tableDT_RelMovRps.VlrUnt03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt04Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt04Null()
            Me(Me.tableDT_RelMovRps.VlrUnt04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt05Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt05Null()
            Me(Me.tableDT_RelMovRps.VlrUnt05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt06Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt06Null()
            Me(Me.tableDT_RelMovRps.VlrUnt06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt07Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt07Null()
            Me(Me.tableDT_RelMovRps.VlrUnt07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt08Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt08Null()
            Me(Me.tableDT_RelMovRps.VlrUnt08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt09Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt09Null()
            Me(Me.tableDT_RelMovRps.VlrUnt09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt10Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt10Null()
            Me(Me.tableDT_RelMovRps.VlrUnt10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt11Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt11Null()
            Me(Me.tableDT_RelMovRps.VlrUnt11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt12Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt12Null()
            Me(Me.tableDT_RelMovRps.VlrUnt12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt13Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt13Null()
            Me(Me.tableDT_RelMovRps.VlrUnt13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt14Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt14Null()
            Me(Me.tableDT_RelMovRps.VlrUnt14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt15Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt15Null()
            Me(Me.tableDT_RelMovRps.VlrUnt15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt16Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt16Null()
            Me(Me.tableDT_RelMovRps.VlrUnt16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt17Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt17Null()
            Me(Me.tableDT_RelMovRps.VlrUnt17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt18Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt18Null()
            Me(Me.tableDT_RelMovRps.VlrUnt18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt19Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt19Null()
            Me(Me.tableDT_RelMovRps.VlrUnt19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrUnt20Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrUnt20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrUnt20Null()
            Me(Me.tableDT_RelMovRps.VlrUnt20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrDedNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrDedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrDedNull()
            Me(Me.tableDT_RelMovRps.VlrDedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlgCanNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.FlgCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlgCanNull()
            Me(Me.tableDT_RelMovRps.FlgCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesMotNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesMotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesMotNull()
            Me(Me.tableDT_RelMovRps.DesMotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCanNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DatCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCanNull()
            Me(Me.tableDT_RelMovRps.DatCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssRetNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.IssRetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssRetNull()
            Me(Me.tableDT_RelMovRps.IssRetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImagemNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.ImagemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImagemNull()
            Me(Me.tableDT_RelMovRps.ImagemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrDscNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrDscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrDscNull()
            Me(Me.tableDT_RelMovRps.VlrDscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaTributacaoNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.FormaTributacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaTributacaoNull()
            Me(Me.tableDT_RelMovRps.FormaTributacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumNotNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.NumNotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumNotNull()
            Me(Me.tableDT_RelMovRps.NumNotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodVerNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.CodVerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodVerNull()
            Me(Me.tableDT_RelMovRps.CodVerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPerAlqNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.PerAlqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPerAlqNull()
            Me(Me.tableDT_RelMovRps.PerAlqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsEstTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.InsEstTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsEstTmdNull()
            Me(Me.tableDT_RelMovRps.InsEstTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsMunTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.InsMunTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsMunTmdNull()
            Me(Me.tableDT_RelMovRps.InsMunTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VrsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrsNull()
            Me(Me.tableDT_RelMovRps.VrsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.ObsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObsNull()
            Me(Me.tableDT_RelMovRps.ObsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrPISNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrPISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrPISNull()
            Me(Me.tableDT_RelMovRps.VlrPISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvlrCOFINSNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.vlrCOFINSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvlrCOFINSNull()
            Me(Me.tableDT_RelMovRps.vlrCOFINSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrINSSNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrINSSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrINSSNull()
            Me(Me.tableDT_RelMovRps.VlrINSSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrIRNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrIRNull()
            Me(Me.tableDT_RelMovRps.VlrIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrCSLLNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrCSLLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrCSLLNull()
            Me(Me.tableDT_RelMovRps.VlrCSLLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrOtrRtnNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.VlrOtrRtnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrOtrRtnNull()
            Me(Me.tableDT_RelMovRps.VlrOtrRtnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesOtrRtnNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesOtrRtnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesOtrRtnNull()
            Me(Me.tableDT_RelMovRps.DesOtrRtnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipRecNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.TipRecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipRecNull()
            Me(Me.tableDT_RelMovRps.TipRecColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DT_RelRelacaoNFERow
        Inherits Global.System.Data.DataRow
        
        Private tableDT_RelRelacaoNFE As DT_RelRelacaoNFEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDT_RelRelacaoNFE = CType(Me.Table,DT_RelRelacaoNFEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodCadBic() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.CodCadBicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodCadBic' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.CodCadBicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RzaSocialCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.RzaSocialCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RzaSocialCrb' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.RzaSocialCrbColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
