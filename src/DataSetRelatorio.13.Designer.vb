Option Strict Off
Option Explicit On

Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_RelRelacaoNFERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumDocTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.NumDocTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumDocTmd' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.NumDocTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.NomTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomTmd' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.NomTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumNotRps() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.NumNotRpsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumNotRps' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.NumNotRpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatEmsRps() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.DatEmsRpsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatEmsRps' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.DatEmsRpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodAti() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.CodAtiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodAti' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.CodAtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesAti() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.DesAtiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesAti' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.DesAtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotSvc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.TotSvcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotSvc' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.TotSvcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.VlrDedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrDed' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.VlrDedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlqAti() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.AlqAtiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlqAti' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.AlqAtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssRet() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.IssRetColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssRet' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.IssRetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatIni() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.DatIniColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatIni' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.DatIniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatFin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.DatFinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatFin' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.DatFinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlgCan() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.FlgCanColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlgCan' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.FlgCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesMotCan() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.DesMotCanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesMotCan' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.DesMotCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.DatCanColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCan' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.DatCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrDsc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.VlrDscColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrDsc' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.VlrDscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaTributacao() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.FormaTributacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaTributacao' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.FormaTributacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PerAlq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.PerAlqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerAlq' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.PerAlqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumNot() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.NumNotColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumNot' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.NumNotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodVer() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoNFE.CodVerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodVer' in table 'DT_RelRelacaoNFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoNFE.CodVerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodCadBicNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.CodCadBicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodCadBicNull()
            Me(Me.tableDT_RelRelacaoNFE.CodCadBicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRzaSocialCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.RzaSocialCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRzaSocialCrbNull()
            Me(Me.tableDT_RelRelacaoNFE.RzaSocialCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumDocTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.NumDocTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumDocTmdNull()
            Me(Me.tableDT_RelRelacaoNFE.NumDocTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.NomTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomTmdNull()
            Me(Me.tableDT_RelRelacaoNFE.NomTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumNotRpsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.NumNotRpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumNotRpsNull()
            Me(Me.tableDT_RelRelacaoNFE.NumNotRpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatEmsRpsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.DatEmsRpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatEmsRpsNull()
            Me(Me.tableDT_RelRelacaoNFE.DatEmsRpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodAtiNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.CodAtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodAtiNull()
            Me(Me.tableDT_RelRelacaoNFE.CodAtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesAtiNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.DesAtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesAtiNull()
            Me(Me.tableDT_RelRelacaoNFE.DesAtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotSvcNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.TotSvcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotSvcNull()
            Me(Me.tableDT_RelRelacaoNFE.TotSvcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrDedNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.VlrDedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrDedNull()
            Me(Me.tableDT_RelRelacaoNFE.VlrDedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlqAtiNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.AlqAtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlqAtiNull()
            Me(Me.tableDT_RelRelacaoNFE.AlqAtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssRetNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.IssRetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssRetNull()
            Me(Me.tableDT_RelRelacaoNFE.IssRetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatIniNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.DatIniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatIniNull()
            Me(Me.tableDT_RelRelacaoNFE.DatIniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatFinNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.DatFinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatFinNull()
            Me(Me.tableDT_RelRelacaoNFE.DatFinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlgCanNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.FlgCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlgCanNull()
            Me(Me.tableDT_RelRelacaoNFE.FlgCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesMotCanNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.DesMotCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesMotCanNull()
            Me(Me.tableDT_RelRelacaoNFE.DesMotCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCanNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.DatCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCanNull()
            Me(Me.tableDT_RelRelacaoNFE.DatCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrDscNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.VlrDscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrDscNull()
            Me(Me.tableDT_RelRelacaoNFE.VlrDscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaTributacaoNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.FormaTributacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaTributacaoNull()
            Me(Me.tableDT_RelRelacaoNFE.FormaTributacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPerAlqNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.PerAlqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPerAlqNull()
            Me(Me.tableDT_RelRelacaoNFE.PerAlqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumNotNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.NumNotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumNotNull()
            Me(Me.tableDT_RelRelacaoNFE.NumNotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodVerNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaoNFE.CodVerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodVerNull()
            Me(Me.tableDT_RelRelacaoNFE.CodVerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DT_RelRelacaoRetornoRPSRow
        Inherits Global.System.Data.DataRow
        
        Private tableDT_RelRelacaoRetornoRPS As DT_RelRelacaoRetornoRPSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDT_RelRelacaoRetornoRPS = CType(Me.Table,DT_RelRelacaoRetornoRPSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RzaSocialCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.RzaSocialCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RzaSocialCrb' in table 'DT_RelRelacaoRetornoRPS' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.RzaSocialCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumDocTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.NumDocTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumDocTmd' in table 'DT_RelRelacaoRetornoRPS' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.NumDocTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumNotRps() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.NumNotRpsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumNotRps' in table 'DT_RelRelacaoRetornoRPS' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.NumNotRpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatTrs() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.DatTrsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatTrs' in table 'DT_RelRelacaoRetornoRPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.DatTrsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalServico() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.TotalServicoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalServico' in table 'DT_RelRelacaoRetornoRPS' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.TotalServicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatIni() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.DatIniColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatIni' in table 'DT_RelRelacaoRetornoRPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.DatIniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatFin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaoRetornoRPS.DatFinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatFin' in table 'DT_RelRelacaoRetornoRPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaoRetornoRPS.DatFinColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
