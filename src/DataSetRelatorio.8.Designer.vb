Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DT_RelRelacaolRpsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDT_RelRelacaolRps As DT_RelRelacaolRpsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDT_RelRelacaolRps = CType(Me.Table,DT_RelRelacaolRpsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodCadBic() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.CodCadBicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodCadBic' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.CodCadBicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RzaSocialCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.RzaSocialCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RzaSocialCrb' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.RzaSocialCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumDocTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.NumDocTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumDocTmd' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.NumDocTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.NomTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomTmd' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.NomTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumNotRps() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.NumNotRpsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumNotRps' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.NumNotRpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatEmsRps() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.DatEmsRpsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatEmsRps' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.DatEmsRpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodAti() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.CodAtiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodAti' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.CodAtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesAti() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.DesAtiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesAti' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.DesAtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotSvc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.TotSvcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotSvc' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.TotSvcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.VlrDedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrDed' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.VlrDedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlqAti() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.AlqAtiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlqAti' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.AlqAtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssRet() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.IssRetColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssRet' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.IssRetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatIni() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.DatIniColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatIni' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.DatIniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatFin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.DatFinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatFin' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.DatFinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlgCan() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.FlgCanColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlgCan' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.FlgCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesMotCan() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.DesMotCanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesMotCan' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.DesMotCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.DatCanColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCan' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.DatCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrDsc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.VlrDscColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrDsc' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.VlrDscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaTributacao() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.FormaTributacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaTributacao' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.FormaTributacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PerAlq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.PerAlqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerAlq' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.PerAlqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatLan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.DatLanColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatLan' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.DatLanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodUsrIsr() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.CodUsrIsrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodUsrIsr' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.CodUsrIsrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodUsrAlt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.CodUsrAltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodUsrAlt' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.CodUsrAltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotRtc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.TotRtcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotRtc' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.TotRtcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipRec() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelRelacaolRps.TipRecColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipRec' in table 'DT_RelRelacaolRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelRelacaolRps.TipRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodCadBicNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.CodCadBicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodCadBicNull()
            Me(Me.tableDT_RelRelacaolRps.CodCadBicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRzaSocialCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.RzaSocialCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRzaSocialCrbNull()
            Me(Me.tableDT_RelRelacaolRps.RzaSocialCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumDocTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.NumDocTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumDocTmdNull()
            Me(Me.tableDT_RelRelacaolRps.NumDocTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.NomTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomTmdNull()
            Me(Me.tableDT_RelRelacaolRps.NomTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumNotRpsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.NumNotRpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumNotRpsNull()
            Me(Me.tableDT_RelRelacaolRps.NumNotRpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatEmsRpsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.DatEmsRpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatEmsRpsNull()
            Me(Me.tableDT_RelRelacaolRps.DatEmsRpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodAtiNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.CodAtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodAtiNull()
            Me(Me.tableDT_RelRelacaolRps.CodAtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesAtiNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.DesAtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesAtiNull()
            Me(Me.tableDT_RelRelacaolRps.DesAtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotSvcNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.TotSvcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotSvcNull()
            Me(Me.tableDT_RelRelacaolRps.TotSvcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrDedNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.VlrDedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrDedNull()
            Me(Me.tableDT_RelRelacaolRps.VlrDedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlqAtiNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.AlqAtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlqAtiNull()
            Me(Me.tableDT_RelRelacaolRps.AlqAtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssRetNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.IssRetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssRetNull()
            Me(Me.tableDT_RelRelacaolRps.IssRetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatIniNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.DatIniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatIniNull()
            Me(Me.tableDT_RelRelacaolRps.DatIniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatFinNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.DatFinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatFinNull()
            Me(Me.tableDT_RelRelacaolRps.DatFinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlgCanNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.FlgCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlgCanNull()
            Me(Me.tableDT_RelRelacaolRps.FlgCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesMotCanNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.DesMotCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesMotCanNull()
            Me(Me.tableDT_RelRelacaolRps.DesMotCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCanNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.DatCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCanNull()
            Me(Me.tableDT_RelRelacaolRps.DatCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlrDscNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.VlrDscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlrDscNull()
            Me(Me.tableDT_RelRelacaolRps.VlrDscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaTributacaoNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.FormaTributacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaTributacaoNull()
            Me(Me.tableDT_RelRelacaolRps.FormaTributacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPerAlqNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.PerAlqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPerAlqNull()
            Me(Me.tableDT_RelRelacaolRps.PerAlqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatLanNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.DatLanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatLanNull()
            Me(Me.tableDT_RelRelacaolRps.DatLanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodUsrIsrNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.CodUsrIsrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodUsrIsrNull()
            Me(Me.tableDT_RelRelacaolRps.CodUsrIsrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodUsrAltNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.CodUsrAltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodUsrAltNull()
            Me(Me.tableDT_RelRelacaolRps.CodUsrAltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotRtcNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.TotRtcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotRtcNull()
            Me(Me.tableDT_RelRelacaolRps.TotRtcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipRecNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelRelacaolRps.TipRecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipRecNull()
            Me(Me.tableDT_RelRelacaolRps.TipRecColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DT_RelMovRpsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDT_RelMovRps As DT_RelMovRpsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDT_RelMovRps = CType(Me.Table,DT_RelMovRpsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodCadBic() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.CodCadBicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodCadBic' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.CodCadBicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumDocTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.NumDocTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumDocTmd' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.NumDocTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.NomTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomTmd' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.NomTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomCidTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.NomCidTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomCidTmd' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.NomCidTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesEndTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesEndTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesEndTmd' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesEndTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomBaiTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.NomBaiTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomBaiTmd' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.NomBaiTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodEstTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.CodEstTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodEstTmd' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.CodEstTmdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
