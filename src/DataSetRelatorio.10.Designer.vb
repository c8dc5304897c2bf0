Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_RelMovRpsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc06() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc06Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc06' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc07() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc07Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc07' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc08() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc08Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc08' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc09() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc09Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc09' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc10' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc11' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc12' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc13' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc14() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc14Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc14' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc15() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc15' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc16() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc16Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc16' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc17() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc17Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc17' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc18() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc18Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc18' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc19() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc19Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc19' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc20() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.QdeSvc20Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc20' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.QdeSvc20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt01' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt02' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt03' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt04' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt05' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt06' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt07' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt08' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt09' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt10' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt11' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt12' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt13' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt14' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt15' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt16' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt17' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt18' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt19' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrUnt20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrUnt20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrUnt20' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrUnt20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrDedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrDed' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrDedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlgCan() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.FlgCanColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlgCan' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.FlgCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesMot() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesMotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesMot' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesMotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DatCanColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCan' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DatCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssRet() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.IssRetColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssRet' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.IssRetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imagem() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.ImagemColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imagem' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.ImagemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrDsc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrDscColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrDsc' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrDscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaTributacao() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.FormaTributacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaTributacao' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.FormaTributacaoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
