Option Strict Off
Option Explicit On

Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_RelMovNfeOffRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc17() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc17Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc17' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc16() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc16Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc16' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc15() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc15' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc14() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc14Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc14' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc13' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc12' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc11' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc10' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc09() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc09Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc09' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc08() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc08Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc08' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc07() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc07Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc07' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc06() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc06Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc06' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc05() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc05Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc05' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc04' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc03' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc02' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QdeSvc01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.QdeSvc01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QdeSvc01' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.QdeSvc01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc20() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc20' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc19() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc19' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc18() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc18' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc17() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc17' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc16() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc16' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc15() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc15' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc14() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc14' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc13() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc13' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSvc12() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.DesSvc12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSvc12' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.DesSvc12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrDedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrDed' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrDedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssRet() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.IssRetColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssRet' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.IssRetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imagem() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.ImagemColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imagem' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.ImagemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrDsc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VlrDscColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrDsc' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VlrDscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaTributacao() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.FormaTributacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaTributacao' in table 'DT_RelMovNfeOff' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.FormaTributacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumNot() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.NumNotColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumNot' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.NumNotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodVer() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.CodVerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodVer' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.CodVerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PerAlq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.PerAlqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerAlq' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.PerAlqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsEstTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.InsEstTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsEstTmd' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.InsEstTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrs() As Char
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.VrsColumn),Char)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrs' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.VrsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obs() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.ObsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obs' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.ObsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsMunTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovNfeOff.InsMunTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsMunTmd' in table 'DT_RelMovNfeOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovNfeOff.InsMunTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodCadBicNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.CodCadBicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodCadBicNull()
            Me(Me.tableDT_RelMovNfeOff.CodCadBicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumDocTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.NumDocTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumDocTmdNull()
            Me(Me.tableDT_RelMovNfeOff.NumDocTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.NomTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomTmdNull()
            Me(Me.tableDT_RelMovNfeOff.NomTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomCidTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.NomCidTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomCidTmdNull()
            Me(Me.tableDT_RelMovNfeOff.NomCidTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesEndTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.DesEndTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesEndTmdNull()
            Me(Me.tableDT_RelMovNfeOff.DesEndTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomBaiTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.NomBaiTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomBaiTmdNull()
            Me(Me.tableDT_RelMovNfeOff.NomBaiTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodEstTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.CodEstTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodEstTmdNull()
            Me(Me.tableDT_RelMovNfeOff.CodEstTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCepTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovNfeOff.CepTmdColumn)
        End Function
        
    End Class
    
End Class
