''' <summary>
''' Maintains TbUsr user records for one CodCadBic, each identified by that value plus CodUsr. The
''' constructor sets up the same kind of local Firebird connection as Tomador, and each method opens
''' and closes that shared connection around one or two parameterized commands. Atualizar creates or
''' updates a user after checking whether it exists, Buscar returns one user, and Listar returns
''' either all users or only active ones, with results and errors shown in message boxes.
''' </summary>
Public Class Usuario

    Private cn As FirebirdSql.Data.FirebirdClient.FbConnection

    ''' <summary>
    ''' Returns 1 after the update or insert has run, and 0 when Firebird raises an error. NomUsr,
    ''' PwdUsr and SitUsr are written exactly as passed, so the caller supplies the full new state
    ''' of the user.
    ''' </summary>
    Public Function Atualizar(ByVal CodCadbic As String, _
                      ByVal CodUsr As String, _
                      ByVal NomUsr As String, _
                      ByVal PwdUsr As String, _
                      ByVal SitUsr As String) As Integer

        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter

        ' The scalar is the CodUsr of an existing row, or Nothing when none exists, and that
        ' result selects between UPDATE and INSERT.
        cmd.CommandText = "Select CodUsr From TbUsr Where CodUsr = @CodUsr and CodCadBic = @CodCadBic"
        cmd.Parameters.Add("@CodUsr", CodUsr)
        cmd.Parameters.Add("@CodCadBic", CodCadbic)
        cmd.Connection = cn

        Try

            cn.Open()

            da.UpdateCommand = cmd

            Dim valor As Object = da.UpdateCommand.ExecuteScalar()

            If Not IsNothing(valor) Then
                ' The connection is closed before the second command and reopened for it, so it is
                ' never opened twice.
                cn.Close()
                cmd.CommandText = "UpDate TbUsr Set NomUsr = @NomUsr," & _
                                                    "PwdUsr = @PwdUsr, " & _
                                                    "SitUsr = @SitUsr " & _
                                  "Where CodUsr = @CodUsr and " & _
                                         "CodCadBic = @CodCadBic"

                ' The parameters are cleared because the lookup's parameters are still attached to
                ' this reused command.
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@CodUsr", CodUsr)
                cmd.Parameters.Add("@CodCadBic", CodCadbic)
                cmd.Parameters.Add("@NomUsr", NomUsr)
                cmd.Parameters.Add("@PwdUsr", PwdUsr)
                cmd.Parameters.Add("@SitUsr", SitUsr)
                cn.Open()

                da.UpdateCommand = cmd
                da.UpdateCommand.ExecuteNonQuery()
                MsgBox("Registro alterado com sucesso!", vbInformation + vbOKOnly, "RPS Eletrônico")
                cn.Close()
            Else
                cn.Close()
                cmd.CommandText = "Insert Into TbUsr  (CodCadBic ," & _
                                                       "CodUsr ," & _
                                                       "NomUsr ," & _
                                                       "PwdUsr ," & _
                                                       "SitUsr) " & _
                                     "Values (@CodCadBic," & _
                                             "@CodUsr," & _
                                             "@NomUsr," & _
                                             "@PwdUsr," & _
                                             "@SitUsr)"

                cmd.Parameters.Clear()
                cmd.Parameters.Add("@CodUsr", CodUsr)
                cmd.Parameters.Add("@CodCadBic", CodCadbic)
                cmd.Parameters.Add("@NomUsr", NomUsr)
                cmd.Parameters.Add("@PwdUsr", PwdUsr)
                cmd.Parameters.Add("@SitUsr", SitUsr)

                cn.Open()

                da.UpdateCommand = cmd
                da.UpdateCommand.ExecuteNonQuery()
                MsgBox("Registro incluso com sucesso!", vbInformation + vbOKOnly, "RPS Eletrônico")
                cn.Close()
            End If

            Return (1)

        Catch myError As FirebirdSql.Data.FirebirdClient.FbException
            MsgBox(myError.Message, vbCritical, "RPS Eletrônico")
            ' Only Firebird exceptions reach this handler. The connection is closed so that a
            ' later call on the same instance can open it again.
            If cn.State = ConnectionState.Open Then cn.Close()
            Return (0)
        End Try

    End Function

    ''' <summary>
    ''' Returns the user's row. The table is empty both when no user matches and after an error has
    ''' been shown, so callers cannot tell the two cases apart.
    ''' </summary>
    Public Function Buscar(ByVal CodCadbic As String, ByVal CodUsr As String) As DataTable

        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        Dim dt As New DataTable

        cmd.CommandText = "Select CodCadBic,CodUsr,NomUsr,PwdUsr,SitUsr " & _
                            "From TbUsr Where  " & _
                                        "CodUsr = @CodUsr and " & _
                                        "CodCadBic = @CodCadBic"
        cmd.Parameters.Add("@CodUsr", CodUsr)
        cmd.Parameters.Add("@CodCadBic", CodCadbic)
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


    Public Function Listar(ByVal pCodCadbic As String, ByVal pFiltro As String) As DataTable

        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        Dim dt As New DataTable

        If pFiltro = "Todos" Then
            cmd.CommandText = "Select * From TbUsr Where CodCadBic = @CodCadBic order by CodUsr"
        Else
            cmd.CommandText = "Select * From TbUsr Where CodCadBic = @CodCadBic and SitUsr='A' order by CodUsr"
        End If
        cmd.Parameters.Add("@CodCadBic", pCodCadbic)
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
    ''' Built the same way as in Tomador: the user and password come from the first two key=value
    ''' entries of the setting, and the database is DBRPS.FDB, two folders above the program's
    ''' folder, on localhost.
    ''' </summary>
    Sub New()

        Dim cns As New FirebirdSql.Data.FirebirdClient.FbConnectionStringBuilder
        cns.Pooling = False

        Dim connstring As String = My.Settings.FirebirdConnection

        Dim dadosconn() As String = connstring.Split(";")
        Dim dbpath As String = System.IO.Directory.GetParent(My.Application.Info.DirectoryPath).ToString()
        dbpath = (System.IO.Directory.GetParent(dbpath)).ToString & "\DBRPS.FDB"
        cns.UserID = dadosconn(0).Split("=")(1)
        cns.Password = dadosconn(1).Split("=")(1)
        cns.Database = dbpath
        cns.DataSource = "localhost"

        cn = New FirebirdSql.Data.FirebirdClient.FbConnection(cns.ToString)

    End Sub
End Class
