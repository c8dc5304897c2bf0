Option Strict Off
Option Explicit On

Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_RelMovNfeOffRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomEndCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.NomEndCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomEndCrb' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.NomEndCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomBaiCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.NomBaiCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomBaiCrb' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.NomBaiCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CepCrb() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.CepCrbColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CepCrb' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.CepCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmlCrb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.EmlCrbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmlCrb' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.EmlCrbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodAti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.CodAtiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodAti' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.CodAtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesAti() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesAtiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesAti' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesAtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatEmsRps() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DatEmsRpsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatEmsRps' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DatEmsRpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumNotRps() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.NumNotRpsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumNotRps' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.NumNotRpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc01' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc09() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc09' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc08() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc08' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc07() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc07' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc06() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc06' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc05() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc05' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc04() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc04' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc03() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc03' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc02' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc10' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc11() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc11' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt20' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt19' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt18' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt17' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt16' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt15' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt14' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt13' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt12' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt11' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt10' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt09' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt08' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt07' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt06' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt05' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt04' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt03' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt02' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrUnt01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt01' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrUnt01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc20() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc20Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc20' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc19() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc19Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc19' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc18() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc18Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc18' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc18Column) = value
            End Set
        End Property
        
    End Class
    
End Class
