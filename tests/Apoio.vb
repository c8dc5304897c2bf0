Imports System.Reflection
Imports FirebirdSql.Data.FirebirdClient

' All tests share one database and the program's default form instances: run them one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>What the tests share: the database the program opens, the program's forms and its message boxes.</summary>
Friend Module Apoio

    ''' <summary>The database file the program opens (the exe folder's grandparent + "\DBRPS.FDB").</summary>
    Friend ReadOnly Property ArquivoBanco As String
        Get
            Return IO.Path.Combine(IO.Directory.GetParent(IO.Directory.GetParent(My.Application.Info.DirectoryPath).ToString).ToString, "DBRPS.FDB")
        End Get
    End Property

    Friend Function Conexao() As FbConnection
        Dim cb As New FbConnectionStringBuilder With {.DataSource = "localhost", .UserID = "SYSDBA", .Password = "masterkey", .Database = ArquivoBanco, .Pooling = False}
        Return New FbConnection(cb.ToString)
    End Function

    ''' <summary>Runs SQL with @p0, @p1, ... as parameters.</summary>
    Friend Sub Executar(ByVal sql As String, ByVal ParamArray valores() As Object)
        Using cn = Conexao()
            cn.Open()
            Comando(cn, sql, valores).ExecuteNonQuery()
        End Using
    End Sub

    Friend Function Consultar(ByVal sql As String, ByVal ParamArray valores() As Object) As DataTable
        Using cn = Conexao()
            cn.Open()
            Dim dt As New DataTable
            Using da As New FbDataAdapter(Comando(cn, sql, valores))
                da.Fill(dt)
            End Using
            Return dt
        End Using
    End Function

    Private Function Comando(ByVal cn As FbConnection, ByVal sql As String, ByVal valores() As Object) As FbCommand
        Dim cmd As New FbCommand(sql, cn)
        For i = 0 To valores.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, valores(i))
        Next
        Return cmd
    End Function

    ''' <summary>Empties every table but the version, so that each test starts from its own rows.</summary>
    Friend Sub LimparBanco()
        For Each tabela In {"TbRetRps", "TbRpsArz", "TBMOVRPSITE", "TBMOVRPS", "TBTMD", "TbUsr", "TbCfg", "TBATI", "TBCRB"}
            Executar("DELETE FROM " & tabela)
        Next
        Executar("DELETE FROM TBVRS")
        Executar("INSERT INTO TBVRS (NroVrs) VALUES (11)")
    End Sub

    ''' <summary>Closes every form the program left open, so that the next test gets new default instances.</summary>
    Friend Sub FecharFormularios()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        ' Messages left behind by the disposed windows would otherwise end the next test's first message box at once.
        Application.DoEvents()
    End Sub

    ''' <summary>Calls a form's (usually private) handler or method by name.</summary>
    Friend Function Chamar(ByVal alvo As Object, ByVal metodo As String, ByVal ParamArray argumentos() As Object) As Object
        Dim m = alvo.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        If argumentos.Length = 0 AndAlso m.GetParameters().Length = 2 Then argumentos = {alvo, EventArgs.Empty}
        Try
            Return m.Invoke(alvo, argumentos)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    Friend Function Campo(ByVal alvo As Object, ByVal nome As String) As Object
        Return alvo.GetType().GetField(nome, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(alvo)
    End Function

    ''' <summary>
    ''' Runs an action while every message box it opens is answered at once (with the given
    ''' button, or its default one), and returns the messages shown, in order.
    ''' </summary>
    Friend Function ComMensagens(ByVal acao As Action, Optional ByVal resposta As DialogResult = DialogResult.None) As List(Of String)
        Dim mensagens As New List(Of String)
        Dim relogio As New Timer With {.Interval = 50}
        AddHandler relogio.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                         If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                             mensagens.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                                             If resposta <> DialogResult.None Then f.DialogResult = resposta
                                             f.Close()
                                         End If
                                     Next
                                 End Sub
        relogio.Start()
        Try
            acao()
        Finally
            relogio.Stop()
            relogio.Dispose()
        End Try
        Return mensagens
    End Function
End Module

''' <summary>Rows and forms the tests of several jobs start from.</summary>
Friend Module Cenario
    Friend ReadOnly Property Formularios As Global.Rps_Eletronico.My.MyProject.MyForms
        Get
            Return Global.Rps_Eletronico.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>A company as the registration screen stores it (TBCRB).</summary>
    Friend Sub CriarEmpresa(ByVal inscricao As String, ByVal cnpj As String, ByVal razao As String, ByVal senha As String)
        Executar("INSERT INTO TBCRB (CodCadBic, IncEstCrb, RzaSocialCrb, NumDocCrb, NomCidCrb, CodEstCrb, NomEndCrb, NomBaiCrb, CepCrb, EmlCrb, PswCrb) " &
                 "VALUES (@p0, 'ISENTO', @p1, @p2, 'CIDADE', 'SP', 'RUA A, 1', 'CENTRO', 12345678, 'a@b.com.br', @p3)", inscricao, razao, cnpj, senha)
    End Sub

    ''' <summary>Starts the program at its login screen, as My.MyApplication does.</summary>
    Friend Function AbrirLogin() As FrmLogin
        Dim login = Formularios.FrmLogin
        ComMensagens(Sub() login.Show())
        Return login
    End Function

    ''' <summary>Logs in to the first company of the list as the given user and returns the main window.</summary>
    Friend Function Entrar(ByVal usuario As String, ByVal senha As String) As MdiPrincipal
        Dim login = AbrirLogin()
        login.cmbCodUsr.SelectedItem = usuario
        login.TxtSenha.Text = senha
        ComMensagens(Sub() Chamar(login, "CmdEntrar_Click"))
        Return Formularios.MdiPrincipal
    End Function
End Module
