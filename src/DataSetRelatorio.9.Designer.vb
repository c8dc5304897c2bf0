Option Strict Off
Option Explicit On

Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_RelMovRpsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CepTmd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.CepTmdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CepTmd' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.CepTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipDocTmd() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.TipDocTmdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipDocTmd' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.TipDocTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncEstCrb() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.IncEstCrbColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncEstCrb' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.IncEstCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RzaSocialCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.RzaSocialCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RzaSocialCrb' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.RzaSocialCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipDocCrb() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.TipDocCrbColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipDocCrb' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.TipDocCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumDocCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.NumDocCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumDocCrb' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.NumDocCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmlTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.EmlTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmlTmd' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.EmlTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomCidCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.NomCidCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomCidCrb' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.NomCidCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodEstCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.CodEstCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodEstCrb' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.CodEstCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomEndCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.NomEndCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomEndCrb' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.NomEndCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomBaiCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.NomBaiCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomBaiCrb' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.NomBaiCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TlfTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.TlfTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TlfTmd' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.TlfTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CepCrb() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.CepCrbColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CepCrb' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.CepCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmlCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.EmlCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmlCrb' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.EmlCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodAti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.CodAtiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodAti' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.CodAtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesAti() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesAtiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesAti' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesAtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlqAti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.AlqAtiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlqAti' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.AlqAtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumNotRps() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.NumNotRpsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumNotRps' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.NumNotRpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatEmsRps() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DatEmsRpsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatEmsRps' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DatEmsRpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc01' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc02' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc03() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc03' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc04() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc04' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc05() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc05' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc06() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc06' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc07() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc07' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc08() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc08' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc09() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc09' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc10' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc11() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc11' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc12() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc12' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc13() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc13' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc14() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc14' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc15() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc15' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc16() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc16' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc17() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc17' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc18() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc18' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc19() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc19' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc20() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesSvc20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc20' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesSvc20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc01' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc02' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc03' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc04' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc05() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc05Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc05' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc05Column) = value
            End Set
        End Property
        
    End Class
    
End Class
