' Reads and writes service invoice (RPS) records in a Firebird database: headers in TBMOVRPS, up
' to 20 item rows per header in TBMOVRPSITE, a pool of reserved numbers in TbRpsArz where FlgSit=0
' marks a number still free, and return rows in TbRetRps. Every method opens the shared connection
' cn, runs its command and closes it again, so calls must not overlap and cn must be closed on
' entry, because opening an already open connection throws. IncluirRPS depends on this order:
' RetornarProximoNumRPS opens and closes cn before IncluirRPS reopens it for its own transaction.
' Most database errors are shown in a message box and turned into 0 or an empty table rather than
' rethrown.
Imports FirebirdSql.Data.FirebirdClient
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Microsoft.VisualBasic


Partial Public Class RPS

    Private mNumNot As Integer

    ''' <summary>
    ''' Shared by every method here; each one opens it on entry and closes it before returning,
    ''' including on the handled error paths.
    ''' </summary>
    Dim cn As FbConnection

    Private m_zipUtil As ZipUtil

    ''' <summary>
    ''' Picks the lowest free reserved number for CodCadBic. For example, if 105 and 107 still have
    ''' FlgSit=0, this returns 105. It returns -1 when none are free. IncluirRPS relies on that
    ''' negative value to skip every insert.
    ''' </summary>
    Public Function RetornarProximoNumRPS(ByVal CodCadBic As String) As Integer

        Dim cmd As FbCommand = New FbCommand
        cmd.CommandText = "SELECT  Min(NumRPS)  FROM TbRpsArz WHERE CodCadBic = @CodCadBic And FlgSit=0"

        cmd.Parameters.Add("@CodCadBic", CodCadBic)
        cmd.Connection = cn
        cn.Open()
        Dim k = cmd.ExecuteScalar()
        Dim i As Integer
        ' Min over zero rows still yields one row holding NULL, so ExecuteScalar returns DBNull
        ' here rather than Nothing.
        If IsDBNull(k) Then
            i = -1
        Else
            i = k
        End If
        cn.Close()
        RetornarProximoNumRPS = i
    End Function

    ''' <summary>
    ''' Counts the reserved numbers still free for CodCadBic. Count over zero rows yields 0, so an
    ''' exhausted pool reads as 0.
    ''' </summary>
    Public Function ConsultarQuantidadeRpsArz(ByVal CodCadBic As String) As Integer

        Dim da As FbDataAdapter = New FbDataAdapter
        Dim cmd As FbCommand = New FbCommand
        cmd.CommandText = "SELECT  Count(NumRPS)  FROM TbRpsArz WHERE CodCadBic = @CodCadBic And FlgSit=0"

        cmd.Parameters.Add("@CodCadBic", CodCadBic)
        cmd.Connection = cn
        cn.Open()
        Dim k As Integer
        k = cmd.ExecuteScalar()
        Dim i As Integer
        If IsDBNull(k) Then
            i = -1
        Else
            i = k
        End If
        cn.Close()
        ConsultarQuantidadeRpsArz = i
    End Function

    ''' <summary>
    ''' Changes only the Obs column of one header, matched by CodCadBic and NumNotRps. It returns 1
    ''' whenever the statement runs without an FbException, even if no row matched, because the
    ''' affected-row count is not checked. It returns 0 after showing the error.
    ''' </summary>
    Public Function AlterarRPS(ByVal CodCadBic As String, ByVal NumNotRps As Integer, ByVal Obs As String) As Integer

        Dim da As FbDataAdapter = New FbDataAdapter
        Dim cmd As FbCommand = New FbCommand
        Dim i As Integer
        Dim dt_Rps As New DataTable

        cmd.CommandText = "UPDATE TBMOVRPS SET Obs = @Obs WHERE CodCadBic = @CodCadBic AND NumNotRps = @NumNotRps"

        cmd.Parameters.Add("@CodCadBic", CodCadBic)
        cmd.Parameters.Add("@NumNotRps", NumNotRps)
        cmd.Parameters.Add("@Obs", Obs)
        cmd.Connection = cn

        Try

            cn.Open()
            ' The adapter only holds the command here; ExecuteNonQuery runs it directly, with no
            ' DataTable involved.
            da.UpdateCommand = cmd
            da.UpdateCommand.ExecuteNonQuery()
            cn.Close()
            AlterarRPS = 1

        Catch ex As FbException
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then cn.Close()
            AlterarRPS = 0
        End Try

    End Function

    ''' <summary>
    ''' Inserts one header and its non-empty items under the next free reserved number. It returns
    ''' that number on success and 0 on an FbException. A non-positive result from
    ''' RetornarProximoNumRPS skips all inserts and is returned as is, so callers see -1 when the
    ''' pool is empty. Exceptions other than FbException are not caught here.
    ''' </summary>
    Public Function IncluirRPS(ByVal CodCadBic As String, ByVal NumDocTmd As String, DatEmsRps As Date, ByVal CodAti As Integer, ByVal DesSvc1 As String, ByVal DesSvc2 As String, ByVal DesSvc3 As String, ByVal DesSvc4 As String, ByVal DesSvc5 As String, ByVal DesSvc6 As String, ByVal DesSvc7 As String, ByVal DesSvc8 As String, ByVal DesSvc9 As String, ByVal DesSvc10 As String, ByVal DesSvc11 As String, ByVal DesSvc12 As String, ByVal DesSvc13 As String, ByVal DesSvc14 As String, ByVal DesSvc15 As String, ByVal DesSvc16 As String, ByVal DesSvc17 As String, ByVal DesSvc18 As String, ByVal DesSvc19 As String, ByVal DesSvc20 As String, ByVal QdeSvc1 As Decimal, ByVal QdeSvc2 As Decimal, ByVal QdeSvc3 As Decimal, ByVal QdeSvc4 As Decimal, ByVal QdeSvc5 As Decimal, ByVal QdeSvc6 As Decimal, ByVal QdeSvc7 As Decimal, ByVal QdeSvc8 As Decimal, ByVal QdeSvc9 As Decimal, ByVal QdeSvc10 As Decimal, ByVal QdeSvc11 As Decimal, ByVal QdeSvc12 As Decimal, ByVal QdeSvc13 As Decimal, ByVal QdeSvc14 As Decimal, ByVal QdeSvc15 As Decimal, ByVal QdeSvc16 As Decimal, ByVal QdeSvc17 As Decimal, ByVal QdeSvc18 As Decimal, ByVal QdeSvc19 As Decimal, ByVal QdeSvc20 As Decimal, ByVal VlrSvc1 As Decimal, ByVal VlrSvc2 As Decimal, ByVal VlrSvc3 As Decimal, ByVal VlrSvc4 As Decimal, ByVal VlrSvc5 As Decimal, ByVal VlrSvc6 As Decimal, ByVal VlrSvc7 As Decimal, ByVal VlrSvc8 As Decimal, ByVal VlrSvc9 As Decimal, ByVal VlrSvc10 As Decimal, ByVal VlrSvc11 As Decimal, ByVal VlrSvc12 As Decimal, ByVal VlrSvc13 As Decimal, ByVal VlrSvc14 As Decimal, ByVal VlrSvc15 As Decimal, ByVal VlrSvc16 As Decimal, ByVal VlrSvc17 As Decimal, ByVal VlrSvc18 As Decimal, ByVal VlrSvc19 As Decimal, ByVal VlrSvc20 As Decimal, ByVal VlrDed As Decimal, ByVal NomTmd As String, ByVal TipDocTmd As Integer, ByVal InsMunTmd As String, ByVal InsEstTmd As String, ByVal NomCidTmd As String, ByVal CodEstTmd As String, ByVal DesEndTmd As String, ByVal NomBaiTmd As String, ByVal CepTmd As Integer, ByVal TlfTmd As String, ByVal EmlTmd As String, ByVal FlgCan As Integer, ByVal DesMotCan As String, ByVal DatCan As Nullable(Of Date), ByVal IssRet As Integer, ByVal VlrDsc As Decimal, ByVal PerAlq As Decimal, ByVal pCodUsrIsr As String, ByVal Obs As String, ByVal VlrPIS As Decimal, ByVal VlrCOFINS As Decimal, ByVal VlrINSS As Decimal, ByVal VlrIR As Decimal, ByVal VlrCSLL As Decimal, ByVal VlrOtrRtn As Decimal, ByVal DesOtrRtn As String, ByVal TipRec As Integer) As String

        Dim da As FbDataAdapter = New FbDataAdapter
        Dim cmd As FbCommand = New FbCommand
        Dim NumNotRps As Integer
        Dim DesSvc As String
        Dim QdeSvc, VlrUnt As Decimal
        Dim i As Integer
        Try

            ' The number is only read here. It stays free until GravaRpsArz runs after the header
            ' and all items. If an insert fails first, the catch skips that step, and closing the
            ' connection rolls back the header and items written in the same transaction.
            NumNotRps = RetornarProximoNumRPS(CodCadBic)

            ' Any number of 0 or below means no free number was found, so nothing is written.
            If NumNotRps > 0 Then
                cmd.Parameters.Clear()

                ' The column list and the VALUES list must stay in the same order. The header's
                ' NumNotRps column receives the @NumRPS parameter.
                cmd.CommandText = "INSERT INTO TBMOVRPS (CodCadBic  ,NumDocTmd  ,NumNotRps  ,DatEmsRps  ,CodAti     ,VlrDed     ,FlgCan     ,DesMotCan  ,DatCan     ,IssRet     ,NomTmd     ,TipDocTmd     ,InsMunTmd     ,InsEstTmd     ,NomCidTmd     ,CodEstTmd     ,DesEndTmd     ,NomBaiTmd     ,CepTmd     ,TlfTmd     ,EmlTmd     ,PerAlq     ,VlrDsc     ,DatLan     ,CodUsrIsr  ,Vrs        ,Obs,VlrPIS, VlrCOFINS, VlrINSS, VlrIR, VlrCSLL, VlrOtrRtn, DesOtrRtn, TipRec) " & _
                "VALUES (@CodCadBic ,@NumDocTmd ,@NumRPS     ,@DatEmsRps ,@CodAti    ,@VlrDed    ,@FlgCan     ,@DesMotCan  ,@DatCan     ,@IssRet     ,@NomTmd     ,@TipDocTmd     ,@InsMunTmd     ,@InsEstTmd     ,@NomCidTmd     ,@CodEstTmd     ,@DesEndTmd     ,@NomBaiTmd     ,@CepTmd     ,@TlfTmd     ,@EmlTmd     ,@PerAlq     ,@VlrDsc     ,@DatLan     ,@CodUsrIsr  ,@Vrs        ,@Obs        ,@VlrPIS    ,@VlrCOFINS  ,@VlrINSS    ,@VlrIR      ,@VlrCSLL, @VlrOtrRtn, @DesOtrRtn,@TipRec)"

                cmd.Parameters.Add("@CodCadBic", CodCadBic)
                cmd.Parameters.Add("@NumDocTmd", NumDocTmd)
                cmd.Parameters.Add("@NumRPS", NumNotRps)
                cmd.Parameters.Add("@DatEmsRps", DatEmsRps)
                cmd.Parameters.Add("@CodAti", CodAti)
                cmd.Parameters.Add("@VlrDed", VlrDed)
                cmd.Parameters.Add("@FlgCan", FlgCan)
                cmd.Parameters.Add("@DesMotCan", DesMotCan)
                cmd.Parameters.Add("@DatCan", DatCan)
                cmd.Parameters.Add("@IssRet", IssRet)
                cmd.Parameters.Add("@NomTmd", NomTmd)
                cmd.Parameters.Add("@TipDocTmd", TipDocTmd)
                cmd.Parameters.Add("@InsMunTmd", InsMunTmd)
                cmd.Parameters.Add("@InsEstTmd", InsEstTmd)
                cmd.Parameters.Add("@NomCidTmd", NomCidTmd)
                cmd.Parameters.Add("@CodEstTmd", CodEstTmd)
                cmd.Parameters.Add("@DesEndTmd", DesEndTmd)
                cmd.Parameters.Add("@NomBaiTmd", NomBaiTmd)
                cmd.Parameters.Add("@CepTmd", CepTmd)
                cmd.Parameters.Add("@TlfTmd", TlfTmd)
                cmd.Parameters.Add("@EmlTmd", EmlTmd)
                cmd.Parameters.Add("@VlrDsc", VlrDsc)
                cmd.Parameters.Add("@PerAlq", PerAlq)
                ' DatLan is sent as text in day/month/year form, not as a Date. For example, day 5
                ' of month 3 goes out as "05/03/" followed by the four-digit year.
                cmd.Parameters.Add("@DatLan", Format(Today.Date(), "dd/MM/yyyy"))
                cmd.Parameters.Add("@CodUsrIsr", pCodUsrIsr)
                ' Every header written by this method gets Vrs 4.
                cmd.Parameters.Add("@Vrs", 4)
                cmd.Parameters.Add("@Obs", Obs)
                cmd.Parameters.Add("@VlrPIS", VlrPIS)
                cmd.Parameters.Add("@VlrCOFINS", VlrCOFINS)
                cmd.Parameters.Add("@VlrINSS", VlrINSS)
                cmd.Parameters.Add("@VlrIR", VlrIR)
                cmd.Parameters.Add("@VlrCSLL", VlrCSLL)
                cmd.Parameters.Add("@VlrOtrRtn", VlrOtrRtn)
                cmd.Parameters.Add("@DesOtrRtn", DesOtrRtn)
                ' A TipRec of 255 is stored as NULL; any other value is stored unchanged.
                cmd.Parameters.Add("@TipRec", IIf(TipRec = 255, Nothing, TipRec))

                cmd.Connection = cn
                cn.Open()
                ' The transaction starts just before the header insert. Because the same cmd
                ' object is reused for the items, they run in this same transaction even after
                ' Parameters.Clear and the CommandText change.
                cmd.Transaction = cn.BeginTransaction()
                da.UpdateCommand = cmd
                da.UpdateCommand.ExecuteNonQuery()

                'grava itens
                For i = 1 To 20
                    ' In a single-line If, every statement joined by colons is conditional. So for
                    ' each pass only the matching argument triple is copied into DesSvc, QdeSvc
                    ' and VlrUnt.
                    If i = 1 Then DesSvc = DesSvc1 : QdeSvc = QdeSvc1 : VlrUnt = VlrSvc1
                    If i = 2 Then DesSvc = DesSvc2 : QdeSvc = QdeSvc2 : VlrUnt = VlrSvc2
                    If i = 3 Then DesSvc = DesSvc3 : QdeSvc = QdeSvc3 : VlrUnt = VlrSvc3
                    If i = 4 Then DesSvc = DesSvc4 : QdeSvc = QdeSvc4 : VlrUnt = VlrSvc4
                    If i = 5 Then DesSvc = DesSvc5 : QdeSvc = QdeSvc5 : VlrUnt = VlrSvc5
                    If i = 6 Then DesSvc = DesSvc6 : QdeSvc = QdeSvc6 : VlrUnt = VlrSvc6
                    If i = 7 Then DesSvc = DesSvc7 : QdeSvc = QdeSvc7 : VlrUnt = VlrSvc7
                    If i = 8 Then DesSvc = DesSvc8 : QdeSvc = QdeSvc8 : VlrUnt = VlrSvc8
                    If i = 9 Then DesSvc = DesSvc9 : QdeSvc = QdeSvc9 : VlrUnt = VlrSvc9
                    If i = 10 Then DesSvc = DesSvc10 : QdeSvc = QdeSvc10 : VlrUnt = VlrSvc10
                    If i = 11 Then DesSvc = DesSvc11 : QdeSvc = QdeSvc11 : VlrUnt = VlrSvc11
                    If i = 12 Then DesSvc = DesSvc12 : QdeSvc = QdeSvc12 : VlrUnt = VlrSvc12
                    If i = 13 Then DesSvc = DesSvc13 : QdeSvc = QdeSvc13 : VlrUnt = VlrSvc13
                    If i = 14 Then DesSvc = DesSvc14 : QdeSvc = QdeSvc14 : VlrUnt = VlrSvc14
                    If i = 15 Then DesSvc = DesSvc15 : QdeSvc = QdeSvc15 : VlrUnt = VlrSvc15
                    If i = 16 Then DesSvc = DesSvc16 : QdeSvc = QdeSvc16 : VlrUnt = VlrSvc16
                    If i = 17 Then DesSvc = DesSvc17 : QdeSvc = QdeSvc17 : VlrUnt = VlrSvc17
                    If i = 18 Then DesSvc = DesSvc18 : QdeSvc = QdeSvc18 : VlrUnt = VlrSvc18
                    If i = 19 Then DesSvc = DesSvc19 : QdeSvc = QdeSvc19 : VlrUnt = VlrSvc19
                    If i = 20 Then DesSvc = DesSvc20 : QdeSvc = QdeSvc20 : VlrUnt = VlrSvc20

                    ' Slots with an empty description are skipped. Nothing also compares equal to
                    ' "" in VB, so a Nothing description is skipped too. NumIte keeps the slot
                    ' index without renumbering: with slots 1 and 3 filled, the items are stored
                    ' as 1 and 3.
                    If DesSvc <> "" Then
                        cmd.Parameters.Clear()

                        cmd.CommandText = "INSERT INTO TBMOVRPSITE (CodCadBic ,NumNotRps ,NumIte ,DesSvc ,QdeSvc ,VlrUnt) " & _
                        " VALUES (@CodCadBic ,@NumNotRps ,@NumIte ,@DesSvc ,@QdeSvc ,@VlrUnt)"

                        cmd.Parameters.Add("@CodCadBic", CodCadBic)
                        cmd.Parameters.Add("@NumNotRps", NumNotRps)
                        cmd.Parameters.Add("@NumIte", i)
                        cmd.Parameters.Add("@DesSvc", DesSvc)
                        cmd.Parameters.Add("@QdeSvc", QdeSvc)
                        cmd.Parameters.Add("@VlrUnt", VlrUnt)

                        da.UpdateCommand = cmd
                        da.UpdateCommand.ExecuteNonQuery()

                    End If

                Next
                ' The commit happens before the connection closes, and GravaRpsArz is reached only
                ' after cn is closed, so it can open the connection itself without a conflict.
                cmd.Transaction.Commit()
                cn.Close()

                'Codigo que deixa o status do RPS Arz como usado
                GravaRpsArz(CodCadBic, NumNotRps)

            End If

            IncluirRPS = NumNotRps

        Catch ex As FbException
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then cn.Close()
            IncluirRPS = 0
        End Try
    End Function

    ''' <summary>
    ''' Writes the cancellation flag, reason, date and altering user onto the header matched by all
    ''' three keys. FlgCan is written as given, so the same call can also set other flag values. It
    ''' returns 1 on success, even when no row matched, and 0 on an FbException.
    ''' </summary>
    Public Function Cancelar(ByVal CodCadBic As String, ByVal NumDocTmd As String, ByVal NumNotRps As Integer, ByVal FlgCan As Integer, ByVal DesMotCan As String, ByVal DatCan As Date, ByVal pCodUsrAlt As String) As Integer

        Dim da As FbDataAdapter = New FbDataAdapter
        Dim cmd As FbCommand = New FbCommand
        Dim i As Integer
        Dim dt_Rps As New DataTable

        cmd.CommandText = "UPDATE TBMOVRPS SET FlgCan    = @FlgCan, DesMotCan = @DesMotCan," & _
        " DatCan    = @DatCan, CodUsrAlt    = @CodUsrAlt WHERE CodCadBic = @CodCadBic AND NumDocTmd = @NumDocTmd AND NumNotRps = @NumNotRps"

        cmd.Parameters.Add("@CodCadBic", CodCadBic)
        cmd.Parameters.Add("@NumDocTmd", NumDocTmd)
        cmd.Parameters.Add("@NumNotRps", NumNotRps)
        cmd.Parameters.Add("@FlgCan", FlgCan)
        cmd.Parameters.Add("@DesMotCan", DesMotCan)
        cmd.Parameters.Add("@DatCan", DatCan)
        cmd.Parameters.Add("@CodUsrAlt", pCodUsrAlt)
        cmd.Connection = cn

        Try

            cn.Open()
            da.UpdateCommand = cmd
            da.UpdateCommand.ExecuteNonQuery()
            cn.Close()
            ' The number is padded to nine digits, so 42 is displayed as 000000042.
            MsgBox("RPS " & Format(NumNotRps, "000000000") & " foi cancelada!", MsgBoxStyle.Information, "RPS Eletrônico")
            Cancelar = 1

        Catch ex As FbException
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then cn.Close()
            Cancelar = 0
        End Try
    End Function

    ''' <summary>
    ''' Returns the header row or rows for CodCadBic and NumRps, with an extra NroRpsRetorno column.
    ''' That column holds the RPS number from TbRetRps when a return row exists for the same
    ''' CodCadBic, and 0 when none does. If an exception occurs, the table is returned as filled so
    ''' far, which may be empty.
    ''' </summary>
    Public Function Buscar(ByVal CodCadBic As String, ByVal NumRps As Integer) As DataTable

        Dim da As FbDataAdapter = New FbDataAdapter
        Dim cmd As FbCommand = New FbCommand
        Dim i As Integer
        Dim dt_Rps As New DataTable

        cmd.CommandText = _
        "SELECT a.*  " & _
        ",coalesce(( select r.NumRps from TbRetRps r where r.NumRps = a.NumNotRps and r.CodCadBic = a.CodCadBic),0) as NroRpsRetorno " & _
        "FROM TBMOVRPS a WHERE  CodCadBic = @CodCadBic AND NumNotRps = @NumRps"

        cmd.Parameters.Add("@CodCadBic", CodCadBic)
        cmd.Parameters.Add("@NumRps", NumRps)
        cmd.Connection = cn

        Try

            cn.Open()
            da.SelectCommand = cmd
            da.Fill(dt_Rps)
            cn.Close()
            Buscar = dt_Rps

        Catch ex As Exception
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then cn.Close()
            Buscar = dt_Rps
        End Try
    End Function

    ''' <summary>
    ''' Returns the four item columns for one header. There is no ORDER BY, so the row order is
    ''' whatever the database yields, not necessarily NumIte order.
    ''' </summary>
    Public Function BuscarItens(ByVal CodCadBic As String, ByVal NumRps As Integer) As DataTable

        Dim da As FbDataAdapter = New FbDataAdapter
        Dim cmd As FbCommand = New FbCommand
        Dim i As Integer
        Dim dt_Rps As New DataTable

        cmd.CommandText = "Select NumIte, DesSvc,QdeSvc,VlrUnt From tbmovrpsite Where CodCadBic = @CodCadBic AND NumNotRps = @NumRps"

        cmd.Parameters.Add("@CodCadBic", CodCadBic)
        cmd.Parameters.Add("@NumRps", NumRps)
        cmd.Connection = cn

        Try

            cn.Open()
            da.SelectCommand = cmd
            da.Fill(dt_Rps)
            cn.Close()
            BuscarItens = dt_Rps

        Catch ex As Exception
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then cn.Close()
            BuscarItens = dt_Rps
        End Try
    End Function

    ''' <summary>
    ''' When CodAti is empty, the lookup matches DesAti exactly. Otherwise it matches CodAti alone
    ''' and ignores DesAti. Either way, only activities with AlqAti above zero are returned.
    ''' </summary>
    Public Function BuscarAti(ByVal CodAti As String, ByVal DesAti As String) As DataTable

        Dim da As FbDataAdapter = New FbDataAdapter
        Dim cmd As FbCommand = New FbCommand
        Dim i As Integer
        Dim dt_Ati As New DataTable

        If CodAti = "" Then
            cmd.CommandText = "SELECT * FROM TBATI WHERE DesAti = @DesAti And AlqAti > 0"
            cmd.Parameters.Add("@DesAti", DesAti)
        Else
            cmd.CommandText = "SELECT * FROM TBATI WHERE CodAti = @CodAti And AlqAti > 0"
            cmd.Parameters.Add("@CodAti", CodAti)
        End If

        cmd.Connection = cn

        Try

            cn.Open()
            da.SelectCommand = cmd
            da.Fill(dt_Ati)
            cn.Close()
            BuscarAti = dt_Ati

        Catch ex As Exception
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then cn.Close()
            BuscarAti = dt_Ati
        End Try
    End Function

    ''' <summary>
    ''' Lists the headers of CodCadBic that have no row in TbRetRps with the same CodCadBic and
    ''' number. The subquery is correlated on both columns, so a return stored under another
    ''' CodCadBic does not exclude a header.
    ''' </summary>
    Public Function CarregaNaoRetornados(ByVal CodCadBic As String) As DataTable

        Dim da As FbDataAdapter = New FbDataAdapter
        Dim cmd As FbCommand = New FbCommand
        Dim i As Integer
        Dim dt_Rps As New DataTable

        cmd.CommandText = "Select a.CodCadBic, a.NumNotRps " & _
                          "From tbMovRps a " & _
                          "Where a.codcadbic = @CodCadBic " & _
                          "and a.NumNotRps    not in " & _
                          "(Select b.NumRps " & _
                          "FROM TbRetRps b " & _
                          "where b.codcadbic = a.CodCadBic and   a.NumNotRps = b.NumRps )"

        cmd.Parameters.Add("@CodCadBic", CodCadBic)
        cmd.Connection = cn

        Try

            cn.Open()
            da.SelectCommand = cmd
            da.Fill(dt_Rps)
            cn.Close()
            CarregaNaoRetornados = dt_Rps

        Catch ex As Exception
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then cn.Close()
            CarregaNaoRetornados = dt_Rps
        End Try
    End Function

    ''' <summary>
    ''' Returns every return row for all CodCadBic values, with no filter.
    ''' </summary>
    Public Function CarregaRetRps() As DataTable

        Dim da As FbDataAdapter = New FbDataAdapter
        Dim cmd As FbCommand = New FbCommand
        Dim i As Integer
        Dim dt_Rps As New DataTable

        cmd.CommandText = "SELECT CodCadBic,NumRps,NumNot,CodVer,DatTrs FROM TbRetRps"

        cmd.Connection = cn

        Try

            cn.Open()
            da.SelectCommand = cmd
            da.Fill(dt_Rps)
            cn.Close()
            CarregaRetRps = dt_Rps

        Catch ex As Exception
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then cn.Close()
            CarregaRetRps = dt_Rps
        End Try
    End Function

    ''' <summary>
    ''' Returns every reserved number for all CodCadBic values, whether used or free. FlgSit is
    ''' neither filtered on nor selected.
    ''' </summary>
    Public Function CarregaRpsArz() As DataTable

        Dim da As FbDataAdapter = New FbDataAdapter
        Dim cmd As FbCommand = New FbCommand
        Dim i As Integer
        Dim dt_Rps As New DataTable

        cmd.CommandText = "SELECT CodCadBic,NumRPS,CodVer FROM TbRpsArz"

        cmd.Connection = cn

        Try

            cn.Open()
            da.SelectCommand = cmd
            da.Fill(dt_Rps)
            cn.Close()
            CarregaRpsArz = dt_Rps

        Catch ex As Exception
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then cn.Close()
            CarregaRpsArz = dt_Rps
        End Try
    End Function

    ''' <summary>
    ''' Lists the activities with AlqAti above zero, ordered by CodAti. This is the same rate filter
    ''' BuscarAti applies to single lookups.
    ''' </summary>
    Public Function CarregaAti() As DataTable

        Dim da As FbDataAdapter = New FbDataAdapter
        Dim cmd As FbCommand = New FbCommand
        Dim dt_Ati As New DataTable

        cmd.CommandText = "SELECT * FROM TBATI Where AlqAti > 0 ORDER BY CodAti"
        cmd.Connection = cn

        Try

            cn.Open()
            da.SelectCommand = cmd
            da.Fill(dt_Ati)
            cn.Close()
            Return (dt_Ati)

        Catch ex As Exception
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then cn.Close()
            Return (dt_Ati)
        End Try

    End Function

End Class
