Partial Public Class DataSetRelatorio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_RelMovRpsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumNot() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.NumNotColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumNot' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.NumNotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodVer() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.CodVerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodVer' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.CodVerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PerAlq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.PerAlqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerAlq' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.PerAlqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsEstTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.InsEstTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsEstTmd' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.InsEstTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsMunTmd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.InsMunTmdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsMunTmd' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.InsMunTmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrs() As Char
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VrsColumn),Char)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrs' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VrsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obs() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.ObsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obs' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.ObsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrPIS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrPISColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrPIS' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlrCOFINS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.vlrCOFINSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vlrCOFINS' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.vlrCOFINSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrINSS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrINSSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrINSS' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrINSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrIR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrIRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrIR' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrCSLL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrCSLLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrCSLL' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrCSLLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlrOtrRtn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.VlrOtrRtnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlrOtrRtn' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.VlrOtrRtnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesOtrRtn() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.DesOtrRtnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesOtrRtn' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.DesOtrRtnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipRec() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDT_RelMovRps.TipRecColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipRec' in table 'DT_RelMovRps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RelMovRps.TipRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodCadBicNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.CodCadBicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodCadBicNull()
            Me(Me.tableDT_RelMovRps.CodCadBicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumDocTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.NumDocTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumDocTmdNull()
            Me(Me.tableDT_RelMovRps.NumDocTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.NomTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomTmdNull()
            Me(Me.tableDT_RelMovRps.NomTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomCidTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.NomCidTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomCidTmdNull()
            Me(Me.tableDT_RelMovRps.NomCidTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesEndTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesEndTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesEndTmdNull()
            Me(Me.tableDT_RelMovRps.DesEndTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomBaiTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.NomBaiTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomBaiTmdNull()
            Me(Me.tableDT_RelMovRps.NomBaiTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodEstTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.CodEstTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodEstTmdNull()
            Me(Me.tableDT_RelMovRps.CodEstTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCepTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.CepTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCepTmdNull()
            Me(Me.tableDT_RelMovRps.CepTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipDocTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.TipDocTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipDocTmdNull()
            Me(Me.tableDT_RelMovRps.TipDocTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncEstCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.IncEstCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncEstCrbNull()
            Me(Me.tableDT_RelMovRps.IncEstCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRzaSocialCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.RzaSocialCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRzaSocialCrbNull()
            Me(Me.tableDT_RelMovRps.RzaSocialCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipDocCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.TipDocCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipDocCrbNull()
            Me(Me.tableDT_RelMovRps.TipDocCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumDocCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.NumDocCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumDocCrbNull()
            Me(Me.tableDT_RelMovRps.NumDocCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmlTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.EmlTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmlTmdNull()
            Me(Me.tableDT_RelMovRps.EmlTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomCidCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.NomCidCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomCidCrbNull()
            Me(Me.tableDT_RelMovRps.NomCidCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodEstCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.CodEstCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodEstCrbNull()
            Me(Me.tableDT_RelMovRps.CodEstCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomEndCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.NomEndCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomEndCrbNull()
            Me(Me.tableDT_RelMovRps.NomEndCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomBaiCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.NomBaiCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomBaiCrbNull()
            Me(Me.tableDT_RelMovRps.NomBaiCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTlfTmdNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.TlfTmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTlfTmdNull()
            Me(Me.tableDT_RelMovRps.TlfTmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCepCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.CepCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCepCrbNull()
            Me(Me.tableDT_RelMovRps.CepCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmlCrbNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.EmlCrbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmlCrbNull()
            Me(Me.tableDT_RelMovRps.EmlCrbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodAtiNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.CodAtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodAtiNull()
            Me(Me.tableDT_RelMovRps.CodAtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesAtiNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesAtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesAtiNull()
            Me(Me.tableDT_RelMovRps.DesAtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlqAtiNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.AlqAtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlqAtiNull()
            Me(Me.tableDT_RelMovRps.AlqAtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumNotRpsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.NumNotRpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumNotRpsNull()
            Me(Me.tableDT_RelMovRps.NumNotRpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatEmsRpsNull() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DatEmsRpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatEmsRpsNull()
            Me(Me.tableDT_RelMovRps.DatEmsRpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc01Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc01Null()
            Me(Me.tableDT_RelMovRps.DesSvc01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc02Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc02Null()
            Me(Me.tableDT_RelMovRps.DesSvc02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc03Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc03Null()
            Me(Me.tableDT_RelMovRps.DesSvc03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc04Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc04Null()
            Me(Me.tableDT_RelMovRps.DesSvc04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc05Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc05Null()
            Me(Me.tableDT_RelMovRps.DesSvc05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc06Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc06Null()
            Me(Me.tableDT_RelMovRps.DesSvc06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc07Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc07Null()
            Me(Me.tableDT_RelMovRps.DesSvc07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc08Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc08Null()
            Me(Me.tableDT_RelMovRps.DesSvc08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc09Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc09Null()
            Me(Me.tableDT_RelMovRps.DesSvc09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc10Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc10Null()
            Me(Me.tableDT_RelMovRps.DesSvc10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc11Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc11Null()
            Me(Me.tableDT_RelMovRps.DesSvc11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc12Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc12Null()
            Me(Me.tableDT_RelMovRps.DesSvc12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc13Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc13Null()
            Me(Me.tableDT_RelMovRps.DesSvc13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc14Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc14Null()
            Me(Me.tableDT_RelMovRps.DesSvc14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc15Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc15Null()
            Me(Me.tableDT_RelMovRps.DesSvc15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc16Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc16Null()
            Me(Me.tableDT_RelMovRps.DesSvc16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc17Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc17Null()
            Me(Me.tableDT_RelMovRps.DesSvc17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc18Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc18Null()
            Me(Me.tableDT_RelMovRps.DesSvc18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc19Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSvc19Null()
            Me(Me.tableDT_RelMovRps.DesSvc19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSvc20Null() As Boolean
            Return Me.IsNull(Me.tableDT_RelMovRps.DesSvc20Column)
        End Function
        
    End Class
    
End Class
