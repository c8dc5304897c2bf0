' Part of the RPS class that works against a local Firebird database, checks fixed-width AIDF and
' RET text files, and writes their rows into the TbRpsArz and TbRetRPS tables. The constructor
' builds the single connection cn that every query method shares: each one opens it just before
' ExecuteScalar and closes it both right after and again in Finally, so calls on one instance must
' not overlap. The two Validar functions return an empty string when a file passes, or the first
' failing line's message. The Importar subs push typed DataTable rows through an FbDataAdapter,
' and the lookup functions count or fetch rows by CodCadBic plus an RPS or note number, each
' mapping a Firebird error to its own fixed fallback value.
Imports FirebirdSql.Data.FirebirdClient
Imports System.IO
Imports System.Xml.Schema

Partial Public Class RPS

    ''' <summary>
    ''' Builds the connection string with pooling off, so each Close really ends the server session.
    ''' The database file sits two directory levels above the application folder: an application
    ''' running from X\bin\Release opens X\DBRPS.FDB.
    ''' </summary>
    Public Sub New()
        Dim connStrBldr As New FirebirdSql.Data.FirebirdClient.FbConnectionStringBuilder
        connStrBldr.Pooling = False
        ' The FirebirdConnection setting must hold at least two ';'-separated "name=value"
        ' entries, user first and password second. Fewer entries, or an entry without '=', make
        ' the indexing below throw inside the constructor.
        Dim strCx() As String = My.Settings.FirebirdConnection.Split(";")
        Dim localBanco As String = System.IO.Directory.GetParent(My.Application.Info.DirectoryPath).ToString()
        localBanco = System.IO.Directory.GetParent(localBanco).ToString() + "\DBRPS.FDB"


        ' Split("=")(1) keeps only the text between the first '=' and any second one, and the
        ' entry name before it is never checked.
        connStrBldr.UserID = strCx(0).Split("=")(1)
        connStrBldr.Password = strCx(1).Split("=")(1)
        connStrBldr.Database = localBanco
        connStrBldr.DataSource = "localhost"

        ' cn is created closed. Every method below opens it itself and leaves it closed when it
        ' returns.
        cn = New FirebirdSql.Data.FirebirdClient.FbConnection(connStrBldr.ToString)
        m_zipUtil = New ZipUtil()
    End Sub

    ''' <summary>
    ''' Returns True when at least one TbRpsArz row has this verification code. A Firebird error
    ''' also returns True, so to a caller a failed lookup looks the same as a code already in use.
    ''' </summary>
    Public Function ExisteCodigoVerificacaoRpsArz(ByVal CodVer As String) As Boolean
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim strSQL As String
        Try
            strSQL = "SELECT Count(NumNot) FROM TbRpsArz WHERE CodVer = @CodVer"

            cmd.CommandText = strSQL
            cmd.Parameters.Add("@CodVer", CodVer)
            cmd.Connection = cn
            cn.Open()
            da.SelectCommand = cmd
            Dim RowCount As Object = da.SelectCommand.ExecuteScalar
            ' The early Close frees the session before the result is examined. The repeat Close in
            ' Finally covers the error path, and closing an already closed connection does
            ' nothing.
            cn.Close()
            ' RowCount is an Object compared by late binding. COUNT always yields a number, so
            ' zero matching rows gives False rather than a null.
            If RowCount > 0 Then
                ExisteCodigoVerificacaoRpsArz = True
            Else
                ExisteCodigoVerificacaoRpsArz = False
            End If
        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            ExisteCodigoVerificacaoRpsArz = True
        Finally
            cn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Matches TbRpsArz on company code and NumNot (the note number, not NumRPS). As with the
    ''' verification-code check, a Firebird error reports the key as existing.
    ''' </summary>
    Public Function ExisteChaveRpsArz(ByVal CodCadBic As String, ByVal NumNotRpsArz As Integer) As Boolean
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim strSQL As String
        Try
            strSQL = "SELECT Count(NumNot) FROM TbRpsArz WHERE CodCadBic = @CodCadBic and NumNot = @NumNotRpsArz"

            cmd.CommandText = strSQL
            cmd.Parameters.Add("@CodCadBic", CodCadBic)
            cmd.Parameters.Add("@NumNotRpsArz", NumNotRpsArz)
            cmd.Connection = cn
            cn.Open()
            da.SelectCommand = cmd
            Dim RowCount As Object = da.SelectCommand.ExecuteScalar
            cn.Close()
            If RowCount > 0 Then
                ExisteChaveRpsArz = True
            Else
                ExisteChaveRpsArz = False
            End If
        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            ExisteChaveRpsArz = True
        Finally
            cn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Only rows in the Added state can be written. No UpdateCommand or DeleteCommand is set, so a
    ''' modified or deleted row makes Update raise an exception, and this Catch handles only
    ''' FbException.
    ''' </summary>
    Public Sub ImportarRpsArz(ByVal dtRpsArzImporta As DataSetRPS.TbRpsArzImportaDataTable)
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim strSQL As String

        ' FlgSit is always stored as 0 for imported rows. Values are bound from the DataTable by
        ' the source column names given in each Parameters.Add.
        strSQL = "INSERT INTO TBRpsArz(CodCadBic, NumRPS, CodVer,FlgSit) VALUES(@CodCadBic, @NumRPS, @CodVer,0)"
        cmd.CommandText = strSQL
        cmd.Connection = cn
        cmd.Parameters.Add("@CodCadBic", FbDbType.Char, 15, "CodCadBic")
        ' NumRPS is sent as an 8-byte Float, so the column value travels as a double.
        cmd.Parameters.Add("@NumRPS", FbDbType.Float, 8, "NumRPS")
        cmd.Parameters.Add("@CodVer", FbDbType.Char, 10, "CodVer")
        Try
            da.InsertCommand = cmd
            da.Update(dtRpsArzImporta)

        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            ' Firebird errors are only shown to the user and the sub returns normally, so the
            ' caller cannot tell that the import failed.
            MsgBox(ex.Message)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Returns the verification code joined to the note number, left-padded with zeros to ten
    ''' digits. A match with CodVer "X" and numnot 42 casts 42 to "42", prefixes ten zeros and keeps
    ''' the right 10, giving "X0000000042". With no matching row, or on a Firebird error, it returns
    ''' Nothing.
    ''' </summary>
    Public Function ExisteCodigoVerificacaoNumNotaAIDF(ByVal CodCadBic As String, ByVal NumRps As Integer) As String
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim strSQL As String
        Dim CodVer As String
        Try
            strSQL = "SELECT CodVer || right( '0000000000' || trim(cast(numnot as char(10))),10)  as NumNotCodVer " & _
                    "FROM TbRpsArz " & _
                    "WHERE CodCadBic = @CodCadBic and NumRps = @NumRps"


            cmd.CommandText = strSQL
            cmd.Parameters.Add("@CodCadBic", CodCadBic)
            cmd.Parameters.Add("@NumRps", NumRps)
            cmd.Connection = cn
            cn.Open()
            da.SelectCommand = cmd
            ' ExecuteScalar reads only the first column of the first row. The query has no ORDER
            ' BY, so when several rows share the company and RPS number, which one is returned is
            ' not fixed.
            Dim RowCount As Object = da.SelectCommand.ExecuteScalar
            cn.Close()
            CodVer = RowCount
            Return CodVer
        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            ExisteCodigoVerificacaoNumNotaAIDF = Nothing
        Finally
            cn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Checks TbMovRps by company and NumNotRps. Unlike the TbRpsArz checks, a Firebird error is
    ''' shown in a message box and reported as False, meaning not found.
    ''' </summary>
    Public Function ExisteChaveMovRPS(ByVal CodCadBic As String, ByVal NumRps As Integer) As Boolean
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim strSQL As String
        Try
            strSQL = "SELECT Count(NumNotRps) FROM TbMovRps WHERE CodCadBic = @CodCadBic and NumNotRps = @NumRps"

            cmd.CommandText = strSQL
            cmd.Parameters.Add("@CodCadBic", CodCadBic)
            cmd.Parameters.Add("@NumRps", NumRps)
            cmd.Connection = cn
            cn.Open()
            da.SelectCommand = cmd
            Dim RowCount As Object = da.SelectCommand.ExecuteScalar
            cn.Close()
            If RowCount > 0 Then
                ExisteChaveMovRPS = True
            Else
                ExisteChaveMovRPS = False
            End If
        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            MsgBox("Erro" & vbCr & ex.Message, MsgBoxStyle.Information, "RPS Eletrônico")
            ExisteChaveMovRPS = False
        Finally
            cn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns the number of TbRetRPS rows for the company and RPS rather than a Boolean, so a
    ''' caller can see duplicates. A Firebird error shows a message and returns 0.
    ''' </summary>
    Public Function ExisteChaveRetRPS(ByVal CodCadBic As String, ByVal NumRps As Integer) As Integer
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim strSQL As String
        Try
            strSQL = "SELECT count(1) FROM TbRetRPS WHERE CodCadBic = @CodCadBic and NumRps = @NumRps"

            cmd.CommandText = strSQL
            cmd.Parameters.Add("@CodCadBic", CodCadBic)
            cmd.Parameters.Add("@NumRps", NumRps)
            cmd.Connection = cn
            cn.Open()
            da.SelectCommand = cmd
            Dim RowCount As Object = da.SelectCommand.ExecuteScalar
            cn.Close()

            ' COUNT comes back as an Object and is converted implicitly to Integer on assignment.
            ExisteChaveRetRPS = RowCount

        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            MsgBox("Erro" & vbCr & ex.Message, MsgBoxStyle.Information, "RPS Eletrônico")
            ExisteChaveRetRPS = 0
        Finally
            cn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Lets the adapter choose a command for each row from its RowState. Added rows are inserted,
    ''' and Modified rows update NumNot, CodVer and DatTrs where CodCadBic and NumRPS match. Deleted
    ''' rows have no command.
    ''' </summary>
    Public Sub ImportarRetRps(ByVal dtRetRpsImporta As DataSetRPS.TbRetRpsImportaDataTable)
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        Dim cmdInsert As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim cmdUpdate As FirebirdSql.Data.FirebirdClient.FbCommand
        cmdInsert.CommandText = "INSERT INTO TbRetRPS " & _
                                    "(CodCadBic " & _
                                    ",NumRPS   " & _
                                    ",NumNot   " & _
                                    ",CodVer   " & _
                                    ",DatTrs) " & _
                                " VALUES " & _
                                    "(@CodCadBic " & _
                                    ",@NumRPS " & _
                                    ",@NumNot " & _
                                    ",@CodVer " & _
                                    ",@DatTrs " & _
                                      ")"
        cmdInsert.Connection = cn
        cmdInsert.Parameters.Clear()
        cmdInsert.Parameters.Add("@CodCadBic", FbDbType.Char, 15, "CodCadBic")
        cmdInsert.Parameters.Add("@NumRPS", FbDbType.Float, 8, "NumRPS")
        cmdInsert.Parameters.Add("@NumNot", FbDbType.Float, 8, "NumNot")
        cmdInsert.Parameters.Add("@CodVer", FbDbType.Char, 10, "CodVer")
        cmdInsert.Parameters.Add("@DatTrs", FbDbType.Date, 10, "DatTrs")

        cmdUpdate = New FirebirdSql.Data.FirebirdClient.FbCommand
        ' The WHERE clause binds CodCadBic and NumRPS from the row's current values. An edited key
        ' column therefore targets the row that has the new key, not the one originally loaded.
        cmdUpdate.CommandText = "UpDate TbRetRPS Set NumNot = @NumNot, CodVer = @CodVer, DatTrs = @DatTrs " & _
                                "Where CodCadBic = @CodCadBic   And " & _
                                "NumRPS = @NumRPS"
        cmdUpdate.Connection = cn
        cmdUpdate.Parameters.Clear()
        cmdUpdate.Parameters.Add("@CodCadBic", FbDbType.Char, 15, "CodCadBic")
        cmdUpdate.Parameters.Add("@NumRPS", FbDbType.Float, 8, "NumRPS")
        cmdUpdate.Parameters.Add("@NumNot", FbDbType.Float, 8, "NumNot")
        cmdUpdate.Parameters.Add("@CodVer", FbDbType.Char, 10, "CodVer")
        cmdUpdate.Parameters.Add("@DatTrs", FbDbType.Date, 10, "DatTrs")
        Try
            da.InsertCommand = cmdInsert
            da.UpdateCommand = cmdUpdate
            da.Update(dtRetRpsImporta)
        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            ' As in ImportarRpsArz, only Firebird errors are caught, and they end in a message
            ' box, not an exception for the caller.
            MsgBox(ex.Message)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Returns how many days ago the oldest TbMovRps entry for the company was made, among entries
    ''' whose NumNotRps has no TbRetRps row for the same company. Ascending DatLan with FIRST 1
    ''' picks that oldest entry: if the oldest such entry was made 10 days ago, the result is 10.
    ''' </summary>
    Public Function VerificaRetornoRPS(ByVal CodCadBic As String) As Integer
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim strSQL As String
        Dim dias As Object
        Try
            strSQL = "Select first 1 datediff(day,datlan,current_date) as dias " & _
                     "from tbMovRps a " & _
                     "Where a.codcadbic = @CodCadBic " & _
                       "and a.NumNotRps not in (Select NumRps " & _
                                               "FROM TbRetRps b " & _
                                               "where b.codcadbic = @CodCadBic " & _
                                               "and   a.NumNotRps = b.NumRps ) " & _
                "order by DatLan"

            cmd.CommandText = strSQL
            cmd.Parameters.Add("@CodCadBic", CodCadBic)
            cmd.Connection = cn
            cn.Open()
            da.SelectCommand = cmd
            dias = da.SelectCommand.ExecuteScalar
            cn.Close()
            ' No pending entry gives Nothing and returns 0. An entry made today also gives 0, so 0
            ' alone does not tell these cases apart. A Firebird error returns 0 as well.
            If dias Is Nothing Then
                Return 0
            Else
                Return dias
            End If


        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            Return 0
        Finally
            cn.Close()
        End Try

    End Function

    ''' <summary>
    ''' Returns the latest emission date among the company's TbMovRps rows that have no cancellation
    ''' date.
    ''' </summary>
    Public Function VerificaEmissaoUltimaRPS(ByVal CodCadBic As String) As Date
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim strSQL As String

        Try
            strSQL = "SELECT Max(DatEmsRps) FROM TbMovRps WHERE CodCadBic = @CodCadBic and DatCan is null"

            cmd.CommandText = strSQL
            cmd.Parameters.Add("@CodCadBic", CodCadBic)
            cmd.Connection = cn
            cn.Open()
            da.SelectCommand = cmd
            Dim RowCount As Object = da.SelectCommand.ExecuteScalar
            cn.Close()
            ' MAX over zero rows still returns one row holding NULL, so DBNull is the usual empty
            ' result. Or evaluates both tests, which is harmless here because IsDBNull(Nothing) is
            ' False.
            If RowCount Is Nothing Or IsDBNull(RowCount) Then
                ' The fallback is one month before now with the time removed. DateAdd clamps to
                ' the last valid day, so the 31st of a month that follows a 30-day month gives the
                ' 30th. The text is converted back to Date on return.
                Return Format(DateAdd("m", -1, Date.Now()), "yyyy-MM-dd")
            Else
                Return RowCount
            End If
        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            ' A Firebird error returns a fixed date string, which is converted to Date in the same
            ' way.
            Return "2003-12-31"
        Finally
            cn.Close()
        End Try

    End Function

    ''' <summary>
    ''' Função para validação de arquivos texto "AIDF0.TXT e RET0.TXT".
    ''' </summary>
    Public Function ValidarAquivoTxtRpsArz(ByVal Caminho As String, ByVal Inscricao As String) As String

        ' Lines are fixed-width. Columns 1-5 hold the type and 6-11 a six-digit sequence. AIDF0
        ' (26 chars) has the inscription in 12-26, AIDF1 (31 chars) the RPS number in 12-21 and
        ' the code in 22-31, and AIDF9 (17 chars) the AIDF1 count in 12-17.
        Dim linha, rg As String
        Dim irg, ultInscricao, ultNumNOta As Integer
        Dim msgerro As String = ""
        ' The reader is created outside the Try, so a missing or unreadable file throws to the
        ' caller instead of returning a message.
        Dim arquivo As New StreamReader(Caminho, System.Text.Encoding.UTF8)
        Dim TpRgAnte As String = "TIPO"
        Dim NumDarq As Integer = 0
        Dim irgAux As Integer
        irg = 0

        Try
            Do While Not arquivo.EndOfStream
                'Ler e validar registro do arquivo
                linha = arquivo.ReadLine()
                irg = irg + 1
                rg = Mid$(linha, 1, 5)

                ' Every line must carry its own position, so the third line needs "000003" in
                ' columns 6-11. Val of non-digits gives 0, which never matches. Later checks on
                ' the same line overwrite msgerro, so the message returned is the last one set for
                ' that line.
                If irg <> Val(Mid$(linha, 6, 6)) Then
                    msgerro = "Linha " & Format(irg, "#") & ": Verifique sequencia do registro no arquivo."
                End If

                ' The first line is checked as a header whatever its type field says.
                If irg = 1 Then 'Validar 1a linha do documento
                    If Len(linha) <> 26 Then
                        msgerro = "Linha " + Format(irg, "#") + ": Tamanho do registro inválido para Tipo de Registro AIDF0."
                    ElseIf Mid$(linha, 1, 5) <> "AIDF0" Then
                        msgerro = "A Primeira linha deve ter registro com tipo AIDF0."
                    ElseIf Not IsNumeric(Mid$(linha, 12, 15)) Then
                        msgerro = "Linha " + Format(irg, "#") + ": Código da inscrição Inválido."
                    ElseIf Inscricao <> Mid$(linha, 12, 15).Trim Then
                        msgerro = "Inscrição do arquivo selecionado diverge da inscrição do Login."
                    End If
                ElseIf rg = "AIDF1" Then 'Validar registros de RPS com tipo AIDF1
                    If Len(linha) <> 31 Then
                        msgerro = "Linha " + Format(irg, "#") + ": Tamanho do registro inválido para Tipo de Registro AIDF1."
                    ElseIf Not IsNumeric(Mid$(linha, 12, 10)) Then
                        msgerro = "Linha " + Format(irg, "#") + ": Número do RPS Inválido."
                    ElseIf Len(Mid$(linha, 22, 10).Trim) <> 10 Then
                        msgerro = "Linha " + Format(irg, "#") + ": Código de Verificação Inválido."
                    Else
                        ' The last RPS number moves forward only when the whole AIDF1 line is
                        ' valid. CInt of a ten-digit value above the Integer range throws, and
                        ' that lands in the general Catch.
                        ultNumNOta = CInt(Mid$(linha, 12, 10))
                    End If
                    NumDarq = NumDarq + 1
                    irgAux = 0
                ElseIf rg = "AIDF9" Then 'Validar ultima linha (tipo AIDF9)
                    If Len(linha) <> 17 Then
                        msgerro = "Linha " + Format(irg, "#") + ": Tamanho do registro inválido para Tipo de Registro AIDF9."
                    Else
                        ' A trailer is accepted only directly after an AIDF1 line. Exit Do stops
                        ' reading, so anything after the trailer is ignored, while a sequence
                        ' error already set on the trailer is still returned after the loop.
                        If TpRgAnte <> "AIDF1" Then
                            msgerro = "Linha " + Format(irg, "#") + ": Tipo de registro da linha anterior inválido."
                        Else
                            Exit Do
                        End If
                    End If
                Else
                    msgerro = "Linha " + Format(irg, "#") + ": Tipo de registro inválido."
                End If

                ' This catches a header followed directly by the trailer, that is, a file with no
                ' AIDF1 lines.
                If irg = 2 And rg <> "AIDF1" Then
                    msgerro = "A Segunda linha deve ter registro com tipo AIDF1."
                End If

                ' ultInscricao holds the previous line's RPS number. Numbers must not decrease:
                ' 100 then 99 fails, and 100 then 100 passes.
                If ultNumNOta < ultInscricao Then
                    msgerro = "Linha " + Format(irg, "#") + ": Número do RPS do registro da linha anterior não pode ser maior que atual."
                End If

                TpRgAnte = rg

                If msgerro <> "" Then
                    ' This early return closes the reader here, and Finally closes it again.
                    arquivo.Close()
                    Return msgerro
                End If

                ultInscricao = ultNumNOta
            Loop

            ' Reaching the end of the file without a valid trailer leaves rg as the last type
            ' read. An empty file leaves it Nothing, and both cases give this message.
            If rg <> "AIDF9" Then
                msgerro = "A Última linha deve ter registro com tipo AIDF9."
            Else
                ' With a header, three AIDF1 lines and the trailer "AIDF9000005000003", the
                ' sequence is 5 and the count is 3, which matches.
                If NumDarq <> Val(Mid$(linha, 12, 6)) Then
                    msgerro = "Linha " + Format(irg, "#") + ": Total informado de Registro Tipo AIDF1 diferente do número de Registros AIDF1 encontrados no arquivo."
                End If
            End If

            If msgerro <> "" Then
                Return msgerro
            Else
                Return ""
            End If

        Catch ex As Exception
            ' Any other exception, such as an overflow in CInt, is turned into a message starting
            ' "ERRO GERAL:" instead of being thrown.
            Return "ERRO GERAL:" + Err.Number.ToString + " - " + Err.Source.ToString + " - " + ex.Message.ToString
        Finally
            arquivo.Close()
        End Try
    End Function

    ''' <summary>
    ''' Função para validação de arquivos texto "AIDF0.TXT e RET0.TXT".
    ''' </summary>
    Public Function ValidarAquivoRetRps(ByVal Caminho As String, ByVal Inscricao As String) As String

        ' Same scheme as the AIDF check, with 4-character types and the sequence in columns 5-10.
        ' RET0 (25 chars) has the inscription in 11-25, and RET9 (16 chars) has the RET1 count in
        ' 11-16. RET1 (48 chars) holds the RPS number in 11-20, the note number in 21-30, the code
        ' in 31-40 and a YYYYMMDD date in 41-48.
        Dim linha, rg As String
        Dim irg, ultInscricao, ultNumNOta As Integer
        Dim msgerro As String = ""
        Dim arquivo As New StreamReader(Caminho, System.Text.Encoding.UTF8)
        Dim TpRgAnte As String = "TIPO"
        Dim NumDarq As Integer = 0
        Dim irgAux As Integer
        irg = 0

        Try
            Do While Not arquivo.EndOfStream
                'Ler e validar registro do arquivo
                linha = arquivo.ReadLine()
                irg = irg + 1
                rg = Mid$(linha, 1, 4)

                ' The sequence rule is the same as in the AIDF check, shifted one column left
                ' because the type field is one character shorter.
                If irg <> Val(Mid$(linha, 5, 6)) Then
                    msgerro = "Linha " & Format(irg, "#") & ": Verifique sequencia do registro no arquivo."
                End If

                If irg = 1 Then 'Validar 1a linha do documento
                    If Len(linha) <> 25 Then
                        msgerro = "Linha " + Format(irg, "#") + ": Tamanho do registro inválido para Tipo de Registro RET0."
                    ElseIf Mid$(linha, 1, 4) <> "RET0" Then
                        msgerro = "A Primeira linha deve ter registro com tipo RET0."
                    ElseIf Not IsNumeric(Mid$(linha, 11, 15)) Then
                        msgerro = "Linha " + Format(irg, "#") + ": Código da inscrição Inválido."
                    ElseIf Inscricao <> Mid$(linha, 11, 15).Trim Then
                        msgerro = "Inscrição do arquivo selecionado diverge da inscrição do Login."
                    End If
                ElseIf rg = "RET1" Then 'Validar registros de RPS com tipo RET1
                    If Len(linha) <> 48 Then
                        msgerro = "Linha " + Format(irg, "#") + ": Tamanho do registro inválido para Tipo de Registro RET1."
                    ElseIf Not IsNumeric(Mid$(linha, 11, 10)) Then
                        msgerro = "Linha " + Format(irg, "#") + ": Número do RPS Inválido."
                    ElseIf Not IsNumeric(Mid$(linha, 21, 10)) Then
                        msgerro = "Linha " + Format(irg, "#") + ": Número da Nota Inválido."
                    ElseIf Len(Mid$(linha, 31, 10).Trim) <> 10 Then
                        msgerro = "Linha " + Format(irg, "#") + ": Código de Verificação Inválido."
                    ElseIf IsDate(Mid$(linha, 41, 4) + "-" + Mid$(linha, 45, 2) + "-" + Mid$(linha, 47, 2)) = False Then
                        msgerro = "Linha " + Format(irg, "#") + ": Data Inválida."
                    Else
                        ' Ordering here follows the note number in columns 21-30, not the RPS
                        ' number, and a note number above the Integer range overflows into the
                        ' general Catch.
                        ultNumNOta = CInt(Mid$(linha, 21, 10))
                    End If
                    NumDarq = NumDarq + 1
                    irgAux = 0
                ElseIf rg = "RET9" Then 'Validar ultima linha (tipo RET9)
                    If Len(linha) <> 16 Then
                        msgerro = "Linha " + Format(irg, "#") + ": Tamanho do registro inválido para Tipo de Registro RET9."
                    Else
                        ' A RET9 trailer ends the read only when it directly follows a RET1 line.
                        If TpRgAnte <> "RET1" Then
                            msgerro = "Linha " + Format(irg, "#") + ": Tipo de registro da linha anterior inválido."
                        Else
                            Exit Do
                        End If
                    End If
                Else
                    msgerro = "Linha " + Format(irg, "#") + ": Tipo de registro inválido."
                End If

                If irg = 2 And rg <> "RET1" Then
                    msgerro = "A Segunda linha deve ter registro com tipo RET1."
                End If

                ' Note numbers must not decrease from one RET1 line to the next.
                If ultNumNOta < ultInscricao Then
                    msgerro = "Linha " + Format(irg, "#") + ": Número da Nota do registro da linha anterior não pode ser maior que atual."
                End If

                TpRgAnte = rg

                If msgerro <> "" Then
                    arquivo.Close()
                    Return msgerro
                End If

                ultInscricao = ultNumNOta
            Loop

            If rg <> "RET9" Then
                msgerro = "A Última linha deve ter registro com tipo RET9."
            Else
                ' The trailer's count in columns 11-16 must equal the number of RET1 lines read.
                If NumDarq <> Val(Mid$(linha, 11, 6)) Then
                    msgerro = "Linha " + Format(irg, "#") + ": Total informado de Registro Tipo RET1 diferente do número de Registros RET1 encontrados no arquivo."
                End If
            End If

            If msgerro <> "" Then
                Return msgerro
            Else
                Return ""
            End If

        Catch ex As Exception
            Return "ERRO GERAL:" + Err.Number.ToString + " - " + Err.Source.ToString + " - " + ex.Message.ToString
        Finally
            ' Finally closes the reader on every exit path, including the early return and the
            ' general Catch.
            arquivo.Close()
        End Try
    End Function
End Class
