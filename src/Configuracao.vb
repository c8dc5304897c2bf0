' Reads and saves one configuration row in the TbCfg table of a Firebird database, keyed by
' CodCadBic, holding the PIS, COFINS, IR, CSLL and INSS rates and FrmTbc. The constructor builds
' the one connection that Atualizar and Buscar share. Each method opens that connection before its
' statement and closes it afterwards, so neither call leaves it open for the other. Outcomes are
' shown to the user in message boxes, and callers get a 1/0 flag or a DataTable back.
Imports FirebirdSql.Data
Imports FirebirdSql.Data.FirebirdClient
Public Class Configuracao
    ''' <summary>
    ''' Built once in New with pooling off, so each Open makes a fresh server connection and each
    ''' Close ends it.
    ''' </summary>
    Private cn As FbConnection

    ''' <summary>
    ''' Saves the rates for one CodCadBic as an upsert: a lookup decides between updating the
    ''' existing row and inserting a new one. Returns 1 when the write finishes and 0 when Firebird
    ''' raises an error; other exception types are not caught here.
    ''' </summary>
    Public Function Atualizar(ByVal pCodCadbic As String, ByVal pAlqPIS As Double, ByVal pAlqCOFINS As Decimal, ByVal pAlqIR As Decimal, ByVal pAlqCSLL As Decimal, ByVal pAlqINSS As Decimal, ByVal pFrmTbc As Integer) As Integer
        Dim da As New FbDataAdapter
        Dim cmd As New FbCommand
        'checar se existe estabelecimento
        cmd.CommandText = "Select CodCadBic From TbCfg Where CodCadBic = @CodCadBic"
        cmd.Parameters.Add("@CodCadBic", pCodCadbic)
        cmd.Connection = cn

        Try
            cn.Open()
            da.UpdateCommand = cmd
            ' ExecuteScalar yields Nothing when no row matches, which sends control to the INSERT
            ' branch; the adapter only holds the command and does no updating itself.
            Dim vAux As Object = da.UpdateCommand.ExecuteScalar
            If Not IsNothing(vAux) Then
                cn.Close()
                ' Overwrites all six value columns of the existing row; CodCadBic itself is only
                ' used to find it.
                cmd.CommandText = "UpDate TbCfg Set " & _
                "AlqPIS    = @AlqPIS," & _
                "AlqCOFINS = @AlqCOFINS," & _
                "AlqIR     = @AlqIR," & _
                "AlqCSLL   = @AlqCSLL," & _
                "AlqINSS   = @AlqINSS," & _
                "FrmTbc    = @FrmTbc " & _
                "Where CodCadbic = @CodCadBic"
                ' The same command object is reused, so the lookup's parameter is removed and all
                ' seven parameters are added afresh.
                cmd.Parameters.Clear()

                cmd.Parameters.Add("@CodCadBic", pCodCadbic)
                cmd.Parameters.Add("@AlqPIS", pAlqPIS)
                cmd.Parameters.Add("@AlqCOFINS", pAlqCOFINS)
                cmd.Parameters.Add("@AlqIR", pAlqIR)
                cmd.Parameters.Add("@AlqCSLL", pAlqCSLL)
                cmd.Parameters.Add("@AlqINSS", pAlqINSS)
                cmd.Parameters.Add("@FrmTbc", pFrmTbc)

                cn.Open()
                da.UpdateCommand = cmd
                da.UpdateCommand.ExecuteNonQuery()
                MsgBox("Registro alterado com sucesso!", vbInformation, "RPS Eletrônico")
                cn.Close()
            Else
                '-- Deve inserir um Novo 
                cn.Close()
                ' The connection was closed after the lookup and is reopened just for this insert,
                ' as in the update branch.
                cmd.CommandText = "Insert Into TbCfg " & _
                " (CodCadBic, AlqPIS, AlqCOFINS, AlqIR, AlqCSLL, AlqINSS, FrmTbc) Values " & _
                "(@CodCadBic, @AlqPIS, @AlqCOFINS, @AlqIR, @AlqCSLL, @AlqINSS, @FrmTbc)"
                cmd.Parameters.Clear()

                cmd.Parameters.Add("@CodCadBic", pCodCadbic)
                cmd.Parameters.Add("@AlqPIS", pAlqPIS)
                cmd.Parameters.Add("@AlqCOFINS", pAlqCOFINS)
                cmd.Parameters.Add("@AlqIR", pAlqIR)
                cmd.Parameters.Add("@AlqCSLL", pAlqCSLL)
                cmd.Parameters.Add("@AlqINSS", pAlqINSS)
                cmd.Parameters.Add("@FrmTbc", pFrmTbc)


                cn.Open()
                da.UpdateCommand = cmd
                da.UpdateCommand.ExecuteNonQuery()
                MsgBox("Registro incluso com sucesso!", vbInformation, "RPS Eletrônico")
                cn.Close()
            End If

            ' Both branches end here, so the caller cannot tell an update from an insert; only the
            ' message box does.
            Return 1
        Catch ex As FbException
            MsgBox(ex.Message, vbCritical, "RPS Eletrônico")
            ' The error may come from Open itself, so Close is called only when the connection
            ' actually reached the Open state.
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Returns the TbCfg rows matching CodCadBic with all seven columns; no match gives an empty
    ''' table. Any exception is shown and the table is returned as filled so far.
    ''' </summary>
    Public Function Buscar(ByVal pCodCadbic As String) As DataTable
        Dim da As New FbDataAdapter
        Dim cmd As New FbCommand
        Dim dt As New DataTable

        cmd.CommandText = "Select CodCadBic,AlqPIS, AlqCOFINS, AlqIR, AlqCSLL, AlqINSS, FrmTbc From TbCfg Where CodCadBic = @CodCadBic"
        cmd.Parameters.Add("@CodCadBic", pCodCadbic)
        cmd.Connection = cn

        Try
            cn.Open()
            da.SelectCommand = cmd
            da.Fill(dt)
            cn.Close()
            'carregar o dataset com dados do registro corrente   
            Return dt
        Catch ex As Exception
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return dt
        End Try

    End Function

    Public Sub New()
        Dim fd As New Firebirdsql.Data.FirebirdClient.FbConnectionStringBuilder
        fd.Pooling = False

        ' User and password come from the first two ';'-separated entries of the
        ' FirebirdConnection setting, taking the text after '=': 'User=adm;Password=x' gives adm
        ' and x. Any further entries are ignored.
        Dim cnChat() As String = My.Settings.FirebirdConnection.Split(";")
        ' The database file is looked for two folders above the executable's folder: running from
        ' C:\App\bin\Debug opens C:\App\DBRPS.FDB on the local server.
        Dim database As String = System.IO.Directory.GetParent(My.Application.Info.DirectoryPath).ToString
        database = System.IO.Directory.GetParent(database).ToString & "\DBRPS.FDB"
        fd.UserID = cnChat(0).Split("=")(1)
        fd.Password = cnChat(1).Split("=")(1)
        fd.Database = database
        fd.DataSource = "localhost"
        cn = New FbConnection(fd.ToString)
    End Sub
End Class
