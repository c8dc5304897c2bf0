''' <summary>
''' Reads and writes rows of the TBTMD table in a local Firebird database, each row identified by
''' CodCadBic together with a document number. The constructor builds one connection from the user
''' name and password in the application settings and a DBRPS.FDB file two folders above the
''' program's folder. Every method then opens that shared connection, runs a parameterized command
''' and closes it again, so calls on one instance must not overlap. Alterar saves a record by first
''' checking whether it exists and then updating or inserting it, while Buscar, ListarTmd and
''' CarregarTmd fill and return a DataTable. Outcomes and errors are reported through message boxes,
''' and failures come back as 0 or as the table as it stood.
''' </summary>
Public Class Tomador
    ''' <summary>
    ''' Shared by every method: each one opens it at the start and closes it before returning.
    ''' Pooling is turned off in the constructor, so each Open makes a fresh link to the server
    ''' rather than reusing one.
    ''' </summary>
    Private cn As FirebirdSql.Data.FirebirdClient.FbConnection

    ''' <summary>
    ''' Upserts one TBTMD row and returns 1 once the update or insert has run, or 0 if Firebird
    ''' reports an error, after that message has been shown. The pair CodCadbic and NumDocTmd picks
    ''' the row. TipDocTmd is written but is not part of that match, so the same number under a
    ''' different document type counts as the same row.
    ''' </summary>
    Public Function Alterar(ByVal CodCadbic As String, _
                          ByVal NumDocTmd As String, _
                          ByVal CepTmd As Integer, _
                          ByVal TlfTmd As String, _
                          ByVal NomTmd As String, _
                          ByVal NomBaiTmd As String, _
                          ByVal CodEstTmd As String, _
                          ByVal TipDocTmd As Integer, _
                          ByVal NomCidTmd As String, _
                          ByVal DesEndTmd As String, _
                          ByVal EmlTmd As String, _
                          ByVal InsMunTmd As String, _
                          ByVal InsEstTmd As String) As Integer

        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter

        ' This is an existence check only. The scalar is the matched NumDocTmd, or Nothing when no
        ' row has this pair, and that result picks the UPDATE or INSERT branch below.
        cmd.CommandText = "SELECT NumDocTmd FROM TBTMD WHERE NumDocTmd = @NumDocTmd AND " & _
                                                            "CodCadBic = @CodCadBic"
        cmd.Parameters.Add("@NumDocTmd", NumDocTmd)
        cmd.Parameters.Add("@CodCadBic", CodCadbic)

        cmd.Connection = cn

        Try
            cn.Open()

            ' The adapter only holds the command here; the command is executed directly through
            ' it, so no DataTable or row-state tracking is involved.
            da.UpdateCommand = cmd

            Dim valor As Object = da.UpdateCommand.ExecuteScalar()

            If Not IsNothing(valor) Then
                ' The connection is closed and reopened around the second statement. The parameter
                ' list is cleared because the same command object is reused, and the lookup's
                ' parameters would otherwise stay attached.
                cn.Close()
                ' Every column except the two key fields is overwritten with the given values,
                ' including empty strings, so callers must pass the full record rather than only
                ' the changed fields.
                cmd.CommandText = "UPDATE TBTMD SET CepTmd       = @CepTmd," & _
                                                   "TlfTmd       = @TlfTmd," & _
                                                   "NomTmd       = @NomTmd," & _
                                                   "NomBaiTmd    = @NomBaiTmd," & _
                                                   "CodEstTmd    = @CodEstTmd," & _
                                                   "TipDocTmd    = @TipDocTmd," & _
                                                   "NomCidTmd    = @NomCidTmd," & _
                                                   "DesEndTmd    = @DesEndTmd," & _
                                                   "EmlTmd       = @EmlTmd," & _
                                                   "InsMunTmd    = @InsMunTmd," & _
                                                   "InsEstTmd    = @InsEstTmd " & _
                                  "WHERE CodCadBic    = @CodCadBic AND " & _
                                        "NumDocTmd    = @NumDocTmd"

                cmd.Parameters.Clear()
                cmd.Parameters.Add("@CodCadBic", CodCadbic)
                cmd.Parameters.Add("@NumDocTmd", NumDocTmd)
                cmd.Parameters.Add("@CepTmd", CepTmd)
                cmd.Parameters.Add("@TlfTmd", TlfTmd)
                cmd.Parameters.Add("@NomTmd", NomTmd)
                cmd.Parameters.Add("@NomBaiTmd", NomBaiTmd)
                cmd.Parameters.Add("@CodEstTmd", CodEstTmd)
                cmd.Parameters.Add("@TipDocTmd", TipDocTmd)
                cmd.Parameters.Add("@NomCidTmd", NomCidTmd)
                cmd.Parameters.Add("@DesEndTmd", DesEndTmd)
                cmd.Parameters.Add("@EmlTmd", EmlTmd)
                cmd.Parameters.Add("@InsMunTmd", InsMunTmd)
                cmd.Parameters.Add("@InsEstTmd", InsEstTmd)

                cn.Open()
                da.UpdateCommand = cmd
                da.UpdateCommand.ExecuteNonQuery()
                MsgBox("Registro alterado com sucesso!", vbInformation + vbOKOnly, _
                                                         "RPS Eletrônico")
                cn.Close()
            Else
                cn.Close()
                ' This branch runs when the lookup found no row for this CodCadBic and NumDocTmd
                ' pair. All thirteen columns are supplied, so the new row is created complete.
                cmd.CommandText = "INSERT INTO TBTMD (CodCadBic   ," & _
                                                       "NumDocTmd   ," & _
                                                       "CepTmd      ," & _
                                                       "TlfTmd      ," & _
                                                       "NomTmd      ," & _
                                                       "NomBaiTmd   ," & _
                                                       "CodEstTmd   ," & _
                                                       "TipDocTmd   ," & _
                                                       "NomCidTmd   ," & _
                                                       "DesEndTmd   ," & _
                                                       "EmlTmd      ," & _
                                                       "InsMunTmd   ," & _
                                                       "InsEstTmd   )" & _
                            "VALUES (@CodCadBic  ," & _
                                     "@NumDocTmd  ," & _
                                     "@CepTmd     ," & _
                                     "@TlfTmd     ," & _
                                     "@NomTmd     ," & _
                                     "@NomBaiTmd  ," & _
                                     "@CodEstTmd  ," & _
                                     "@TipDocTmd  ," & _
                                     "@NomCidTmd  ," & _
                                     "@DesEndTmd  ," & _
                                     "@EmlTmd     ," & _
                                     "@InsMunTmd  ," & _
                                     "@InsEstTmd  )"

                cmd.Parameters.Clear()
                cmd.Parameters.Add("@CodCadBic", CodCadbic)
                cmd.Parameters.Add("@NumDocTmd", NumDocTmd)
                cmd.Parameters.Add("@CepTmd", CepTmd)
                cmd.Parameters.Add("@TlfTmd", TlfTmd)
                cmd.Parameters.Add("@NomTmd", NomTmd)
                cmd.Parameters.Add("@NomBaiTmd", NomBaiTmd)
                cmd.Parameters.Add("@CodEstTmd", CodEstTmd)
                cmd.Parameters.Add("@TipDocTmd", TipDocTmd)
                cmd.Parameters.Add("@NomCidTmd", NomCidTmd)
                cmd.Parameters.Add("@DesEndTmd", DesEndTmd)
                cmd.Parameters.Add("@EmlTmd", EmlTmd)
                cmd.Parameters.Add("@InsMunTmd", InsMunTmd)
                cmd.Parameters.Add("@InsEstTmd", InsEstTmd)

                cn.Open()
                da.UpdateCommand = cmd
                da.UpdateCommand.ExecuteNonQuery()
                MsgBox("Registro salvo com sucesso!", vbInformation + vbOKOnly, "RPS Eletrônico")
                cn.Close()
            End If

            Return (1)

        Catch myError As FirebirdSql.Data.FirebirdClient.FbException
            ' Only Firebird exceptions are handled here. The connection is closed if it is still
            ' open, so a later call on this instance can open it again.
            MsgBox(myError.Message)
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return (0)
        End Try

    End Function
    ''' <summary>
    ''' Fetches rows that match all three keys, so a document number stored under another TipDocTmd
    ''' is not found here, although Alterar would treat it as the same record. On any exception the
    ''' message is shown and the table is returned as filled so far, usually empty, so callers
    ''' cannot tell an error from no match.
    ''' </summary>
    Public Function Buscar(ByVal CodCadBic As String, ByVal TipDocTmd As Integer, ByVal NumDocTmd As String) As DataTable
        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        Dim dt As New DataTable
        cmd.CommandText = "SELECT * FROM TBTMD WHERE  " & _
                                                    "CodCadBic = @CodCadBic AND " & _
                                                    "TipDocTmd = @TipDocTmd AND " & _
                                                    "NumDocTmd = @NumDocTmd"

        cmd.Parameters.Add("@CodCadBic", CodCadBic)
        cmd.Parameters.Add("@TipDocTmd", TipDocTmd)
        cmd.Parameters.Add("@NumDocTmd", NumDocTmd)
        cmd.Connection = cn

        Try
            cn.Open()
            da.SelectCommand = cmd
            da.Fill(dt)
            cn.Close()
            Return (dt)
        Catch ex As Exception
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return (dt)
        End Try

    End Function

    '///Listar
    Public Function ListarTmd(ByVal CodCadBic As String, ByVal NomCrb As String) As DataTable
        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        Dim dt As New DataTable

        If NomCrb <> "" Then
            cmd.CommandText = "SELECT * FROM TBTMD WHERE  CodCadBic = @CodCadBic AND NomCrb = @NomCrb"
        Else
            cmd.CommandText = "SELECT * FROM TBTMD WHERE  CodCadBic = @CodCadBic"
        End If
        cmd.CommandText = "SELECT * FROM TBTMD WHERE  CodCadBic = @CodCadBic order by NomTmd"
        cmd.Parameters.Add("@CodCadBic", CodCadBic)
        cmd.Parameters.Add("@NomCrb", NomCrb)
        cmd.Connection = cn

        Try
            cn.Open()
            da.SelectCommand = cmd
            da.Fill(dt)
            cn.Close()
            Return (dt)
        Catch ex As Exception
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return (dt)
        End Try

    End Function


    ''' <summary>
    ''' Looks up rows by exact NomTmd within one CodCadBic. Names are not the key Alterar matches
    ''' on, so the table may hold several rows, or none when the stored name is spelled differently.
    ''' </summary>
    Public Function CarregarTmd(ByVal CodCadBic As String, ByVal NomTmd As String) As DataTable
        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        Dim dt As New DataTable

        cmd.CommandText = "SELECT * FROM TBTMD WHERE CodCadBic = @CodCadBic AND NomTmd = @NomTmd"

        cmd.Parameters.Add("@CodCadBic", CodCadBic)
        cmd.Parameters.Add("@NomTmd", NomTmd)
        cmd.Connection = cn

        Try
            cn.Open()
            da.SelectCommand = cmd
            da.Fill(dt)
            cn.Close()
            Return (dt)
        Catch ex As Exception
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return (dt)
        End Try

    End Function

    ''' <summary>
    ''' Builds the connection string from pieces instead of using the stored setting as it is. Only
    ''' the user and password are taken from the setting, while the server and the database file are
    ''' fixed.
    ''' </summary>
    Sub New()

        Dim cns As New FirebirdSql.Data.FirebirdClient.FbConnectionStringBuilder

        cns.Pooling = False

        Dim connstring As String = My.Settings.FirebirdConnection

        ' The setting must start with a user entry followed by a password entry, each written as
        ' key=value. For example, User=abc;Password=xyz gives UserID abc and Password xyz. Only
        ' the text between the first and second '=' is kept, and a missing entry or missing '='
        ' throws here.
        Dim dadosconn() As String = connstring.Split(";")
        ' Two GetParent calls climb two folders up from the program's folder, so a program in
        ' C:\App\bin\Debug uses C:\App\DBRPS.FDB.
        Dim dbpath As String = System.IO.Directory.GetParent(My.Application.Info.DirectoryPath).ToString()
        dbpath = (System.IO.Directory.GetParent(dbpath)).ToString & "\DBRPS.FDB"
        cns.UserID = dadosconn(0).Split("=")(1)
        cns.Password = dadosconn(1).Split("=")(1)
        cns.Database = dbpath
        cns.DataSource = "localhost"

        cn = New FirebirdSql.Data.FirebirdClient.FbConnection(cns.ToString)

    End Sub
End Class
