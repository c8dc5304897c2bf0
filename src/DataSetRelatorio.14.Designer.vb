Option Strict Off
Option Explicit On

Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_RelRelacaoRetornoRPSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaTributacao() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.FormaTributacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaTributacao' in table 'DT_RelRelacaoRetornoRPS' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.FormaTributacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumNot() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.NumNotColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumNot' in table 'DT_RelRelacaoRetornoRPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.NumNotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodVer() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.CodVerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodVer' in table 'DT_RelRelacaoRetornoRPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.CodVerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrDsc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.VlrDscColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrDsc' in table 'DT_RelRelacaoRetornoRPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.VlrDscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.VlrDedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrDed' in table 'DT_RelRelacaoRetornoRPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.VlrDedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatEmsRps() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.DatEmsRpsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatEmsRps' in table 'DT_RelRelacaoRetornoRPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.DatEmsRpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotRtc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.TotRtcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotRtc' in table 'DT_RelRelacaoRetornoRPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.TotRtcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipRec() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.TipRecColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipRec' in table 'DT_RelRelacaoRetornoRPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.TipRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PerAlq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.PerAlqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerAlq' in table 'DT_RelRelacaoRetornoRPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.PerAlqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRzaSocialCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.RzaSocialCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRzaSocialCrbNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.RzaSocialCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumDocTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.NumDocTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumDocTmdNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.NumDocTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumNotRpsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.NumNotRpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumNotRpsNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.NumNotRpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatTrsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.DatTrsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatTrsNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.DatTrsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalServicoNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.TotalServicoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalServicoNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.TotalServicoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatIniNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.DatIniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatIniNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.DatIniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatFinNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.DatFinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatFinNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.DatFinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaTributacaoNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.FormaTributacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaTributacaoNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.FormaTributacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumNotNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.NumNotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumNotNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.NumNotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodVerNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.CodVerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodVerNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.CodVerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrDscNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.VlrDscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrDscNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.VlrDscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrDedNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.VlrDedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrDedNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.VlrDedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatEmsRpsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.DatEmsRpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatEmsRpsNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.DatEmsRpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotRtcNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.TotRtcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotRtcNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.TotRtcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipRecNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.TipRecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipRecNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.TipRecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPerAlqNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoRetornoRPS.PerAlqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPerAlqNull()
            Me(Me.tableDT_RelRelacaoRetornoRPS.PerAlqColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DT_RelRelacaoAIDFRow
        Inherits Global.System.Data.DataRow
        
        Private tableDT_RelRelacaoAIDF As DT_RelRelacaoAIDFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDT_RelRelacaoAIDF = CType(Me.Table,DT_RelRelacaoAIDFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RzaSocialCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoAIDF.RzaSocialCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RzaSocialCrb' in table 'DT_RelRelacaoAIDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoAIDF.RzaSocialCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumRps() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoAIDF.NumRpsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumRps' in table 'DT_RelRelacaoAIDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoAIDF.NumRpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodVer() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoAIDF.CodVerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodVer' in table 'DT_RelRelacaoAIDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoAIDF.CodVerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRzaSocialCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoAIDF.RzaSocialCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRzaSocialCrbNull()
            Me(Me.tableDT_RelRelacaoAIDF.RzaSocialCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumRpsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoAIDF.NumRpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumRpsNull()
            Me(Me.tableDT_RelRelacaoAIDF.NumRpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodVerNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoAIDF.CodVerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodVerNull()
            Me(Me.tableDT_RelRelacaoAIDF.CodVerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DT_RelMovNfeOffRow
        Inherits Global.System.Data.DataRow
        
        Private tableDT_RelMovNfeOff As DT_RelMovNfeOffDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDT_RelMovNfeOff = CType(Me.Table,DT_RelMovNfeOffDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodCadBic() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.CodCadBicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodCadBic' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.CodCadBicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumDocTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.NumDocTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumDocTmd' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.NumDocTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.NomTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomTmd' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.NomTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomCidTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.NomCidTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomCidTmd' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.NomCidTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesEndTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesEndTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesEndTmd' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesEndTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomBaiTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.NomBaiTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomBaiTmd' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.NomBaiTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodEstTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.CodEstTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodEstTmd' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.CodEstTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CepTmd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.CepTmdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CepTmd' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.CepTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipDocTmd() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.TipDocTmdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipDocTmd' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.TipDocTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncEstCrb() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.IncEstCrbColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncEstCrb' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.IncEstCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RzaSocialCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.RzaSocialCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RzaSocialCrb' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.RzaSocialCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipDocCrb() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.TipDocCrbColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipDocCrb' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.TipDocCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumDocCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.NumDocCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumDocCrb' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.NumDocCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomCidCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.NomCidCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomCidCrb' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.NomCidCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodEstCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.CodEstCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodEstCrb' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.CodEstCrbColumn) = value
            End Set
        End Property
        
     End Class
    
End Class
