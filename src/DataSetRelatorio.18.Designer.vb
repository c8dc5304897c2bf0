Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub DT_RelMovRpsRowChangeEventHandler(ByVal sender As Object, ByVal e As DT_RelMovRpsRowChangeEvent)
    
    Public Delegate Sub DT_RelRelacaolRpsRowChangeEventHandler(ByVal sender As Object, ByVal e As DT_RelRelacaolRpsRowChangeEvent)
    
    Public Delegate Sub DT_RelRelacaoRetornoRPSRowChangeEventHandler(ByVal sender As Object, ByVal e As DT_RelRelacaoRetornoRPSRowChangeEvent)
    
    Public Delegate Sub DT_RelRelacaoNFERowChangeEventHandler(ByVal sender As Object, ByVal e As DT_RelRelacaoNFERowChangeEvent)
    
    Public Delegate Sub DT_RelRelacaoAIDFRowChangeEventHandler(ByVal sender As Object, ByVal e As DT_RelRelacaoAIDFRowChangeEvent)
    
    Public Delegate Sub DT_RelMovNfeOffRowChangeEventHandler(ByVal sender As Object, ByVal e As DT_RelMovNfeOffRowChangeEvent)
    
    Partial Public Class DT_RelMovNfeOffRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQdeSvc01Null()
            Me(Me.tableDT_RelMovNfeOff.QdeSvc01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc20Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc20Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc19Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc19Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc18Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc18Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc17Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc17Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc16Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc16Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc15Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc15Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc14Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc14Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc13Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc13Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc12Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesSvc12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc12Null()
            Me(Me.tableDT_RelMovNfeOff.DesSvc12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrDedNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrDedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrDedNull()
            Me(Me.tableDT_RelMovNfeOff.VlrDedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssRetNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.IssRetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssRetNull()
            Me(Me.tableDT_RelMovNfeOff.IssRetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImagemNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.ImagemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImagemNull()
            Me(Me.tableDT_RelMovNfeOff.ImagemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrDscNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VlrDscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrDscNull()
            Me(Me.tableDT_RelMovNfeOff.VlrDscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaTributacaoNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.FormaTributacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaTributacaoNull()
            Me(Me.tableDT_RelMovNfeOff.FormaTributacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumNotNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.NumNotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumNotNull()
            Me(Me.tableDT_RelMovNfeOff.NumNotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodVerNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.CodVerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodVerNull()
            Me(Me.tableDT_RelMovNfeOff.CodVerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPerAlqNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.PerAlqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPerAlqNull()
            Me(Me.tableDT_RelMovNfeOff.PerAlqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsEstTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.InsEstTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsEstTmdNull()
            Me(Me.tableDT_RelMovNfeOff.InsEstTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.VrsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrsNull()
            Me(Me.tableDT_RelMovNfeOff.VrsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.ObsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObsNull()
            Me(Me.tableDT_RelMovNfeOff.ObsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsMunTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.InsMunTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsMunTmdNull()
            Me(Me.tableDT_RelMovNfeOff.InsMunTmdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DT_RelMovRpsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DT_RelMovRpsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DT_RelMovRpsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DT_RelMovRpsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DT_RelRelacaolRpsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DT_RelRelacaolRpsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DT_RelRelacaolRpsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DT_RelRelacaolRpsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DT_RelRelacaoRetornoRPSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DT_RelRelacaoRetornoRPSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DT_RelRelacaoRetornoRPSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DT_RelRelacaoRetornoRPSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DT_RelRelacaoNFERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DT_RelRelacaoNFERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DT_RelRelacaoNFERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DT_RelRelacaoNFERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DT_RelRelacaoAIDFRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DT_RelRelacaoAIDFRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DT_RelRelacaoAIDFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DT_RelRelacaoAIDFRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DT_RelMovNfeOffRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DT_RelMovNfeOffRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DT_RelMovNfeOffRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DT_RelMovNfeOffRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
