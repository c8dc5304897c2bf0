' Login form for a desktop RPS program backed by a local Firebird database. On load it compares
' the version number stored in table TBVRS with the one built into the executable: it upgrades the
' schema from 10 to 11 after backing up the database file, refuses to run against a newer
' database, and otherwise fills the company list and user combo. Picking a company turns its
' formatted CNPJ back into digits in Documento and reloads that registration's users. Entrar sends
' Documento, password, user and registration to Login.ValidaLogin. Validar checks registration,
' CNPJ and a three-part access code before opening FrmCadLogin. Every database method shares cn,
' opening and closing it itself.
Imports FirebirdSql.Data.FirebirdClient
Imports System.IO

Partial Public Class FrmLogin

    ''' <summary>
    ''' Single connection built in New with pooling off; each method opens it and closes it again
    ''' before returning.
    ''' </summary>
    Dim cn As FbConnection

    Dim id As Integer
    ''' <summary>
    ''' Digits-only CNPJ of the chosen company, set by CarregarLista (first row) or by a list
    ''' selection, and passed to ValidaLogin.
    ''' </summary>
    Dim Documento As String = ""
    Dim Inscricao As String
    ''' <summary>
    ''' After New, the full path of DBRPS.FDB, two folders above the application folder.
    ''' </summary>
    Dim dir As String
    ''' <summary>
    ''' Folder that holds DBRPS.FDB; backups are written here.
    ''' </summary>
    Dim dirBancoDados As String
    Dim vbFazCorrecao As Boolean

    ''' <summary>
    ''' Each field is replaced by the SomenteNumerosDeZero_a_Nove result before any check, so the
    ''' emptiness tests and CInt see the cleaned text. The branch order matters: Check_CodAcesso and
    ''' its CInt calls run only once every field is non-empty and the CNPJ mask is not blank.
    ''' </summary>
    Private Sub CmdValidar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdValidar.Click
        Dim vxLobj As New Login
        Dim vxRps As New RPS

        '----------------- Retirando espaços do campo inscrição para validar
        TxtCodCadBic.Text = vxRps.SomenteNumerosDeZero_a_Nove(TxtCodCadBic.Text)
        TxtCmp1.Text = vxRps.SomenteNumerosDeZero_a_Nove(TxtCmp1.Text)
        TxtCmp2.Text = vxRps.SomenteNumerosDeZero_a_Nove(TxtCmp2.Text)
        TxtCmp3.Text = vxRps.SomenteNumerosDeZero_a_Nove(TxtCmp3.Text)

        '----------------- Preenchimento obrigatorio da inscrição
        If TxtCodCadBic.Text = "" Then
            MsgBox("Inscrição deve ser informada!", vbInformation, "RPS Eletrônico")
            TxtCodCadBic.Focus()

        ElseIf MskCnpj.Text = "" Then
            MsgBox("CNPJ deve ser informado!", vbInformation, "RPS Eletrônico")
            MskCnpj.Focus()

        ElseIf TxtCmp1.Text = "" Or TxtCmp2.Text = "" Or TxtCmp3.Text = "" Then
            MsgBox("Código de acesso deve ser informado!", vbInformation, "RPS Eletrônico")
            TxtCmp1.Focus()

        ElseIf MskCnpj.Text = "  .   .   /    -" Then
            MsgBox("CNPJ deve ser informado!", vbInformation, "RPS Eletrônico")
            MskCnpj.Focus()
            '----------------- Verificando se codigo inserido é valido
        ElseIf vxLobj.Check_CodAcesso(TxtCodCadBic.Text, MskCnpj.Text, CInt(TxtCmp1.Text), CInt(TxtCmp2.Text), CInt(TxtCmp3.Text)) = False Then
            MsgBox("Código de acesso inválido!", vbInformation, "RPS Eletrônico")
            TxtCmp1.Focus()
        Else
            LstWEmpresas.Visible = False
            LblDoc.Visible = False
            LblIns.Visible = False
            LblRaz.Visible = False
            FrmCadLogin.Show()
        End If
    End Sub

   
    ''' <summary>
    ''' Moving the button a few pixels on press and back on release gives a pushed look; the two
    ''' coordinate pairs must stay in step.
    ''' </summary>
    Private Sub CmdValidar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CmdValidar.MouseDown
        Dim vxPonto As New Point
        vxPonto.X = 601
        vxPonto.Y = 36
        CmdValidar.Location = vxPonto
    End Sub

    Private Sub CmdValidar_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CmdValidar.MouseUp
        Dim vxPonto As New Point
        vxPonto.X = 599
        vxPonto.Y = 33
        CmdValidar.Location = vxPonto

    End Sub


    Private Sub MskCnpj_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MskCnpj.GotFocus
        MskCnpj.SelectAll()
    End Sub

    ''' <summary>
    ''' An empty CNPJ is let through here and caught by CmdValidar_Click; an invalid one sets
    ''' e.Cancel so focus stays in the field.
    ''' </summary>
    Private Sub MskCnpj_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MskCnpj.Validating
        Dim vbCNPJ As New Documento
        If MskCnpj.Text = "" Then
            Exit Sub
        ElseIf vbCNPJ.CheckCNPJ(MskCnpj.Text) = False Then
            MsgBox("CNPJ Invalido!", MsgBoxStyle.Information, "Rps Eletrônico")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Enter and leave handlers shift the Entrar and Sair buttons by about 3 pixels for a hover
    ''' effect.
    ''' </summary>
    Private Sub CmdEntrar_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdEntrar.MouseEnter
        Dim vxPonto As New Point
        vxPonto.X = 578
        vxPonto.Y = 375
        CmdEntrar.Location = vxPonto
    End Sub

    Private Sub CmdEntrar_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdEntrar.MouseLeave
        Dim vxPonto As New Point
        vxPonto.X = 575
        vxPonto.Y = 371
        CmdEntrar.Location = vxPonto
    End Sub

    Private Sub CmdSair_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSair.MouseEnter
        Dim vxPonto As New Point
        vxPonto.X = 621
        vxPonto.Y = 375
        CmdSair.Location = vxPonto
    End Sub

    Private Sub CmdSair_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSair.MouseLeave
        Dim vxPonto As New Point
        vxPonto.X = 618
        vxPonto.Y = 371
        CmdSair.Location = vxPonto
    End Sub


    Private Sub CmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSair.Click
        LstWEmpresas.Visible = True
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub TxtCodCadBic_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCodCadBic.GotFocus
        TxtCodCadBic.SelectAll()
    End Sub

    Private Sub TxtCmp1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCmp1.GotFocus
        TxtCmp1.SelectAll()
    End Sub

    Private Sub TxtCmp2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCmp2.GotFocus
        TxtCmp2.SelectAll()
    End Sub

    Private Sub TxtCmp3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCmp3.GotFocus
        TxtCmp3.SelectAll()
    End Sub


    ''' <summary>
    ''' The password is checked only for being non-empty here; ValidaLogin decides validity using
    ''' Documento, password, the chosen user code and TxtInsMun. On success the form is hidden, not
    ''' closed, and MdiPrincipal is shown.
    ''' </summary>
    Private Sub CmdEntrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEntrar.Click
        Dim vxLogin As New Login
        Dim vbLoginValido As Boolean

        If TxtSenha.Text = "" Then
            MsgBox("Senha não foi informada!", vbInformation, "RPS Eletrônico")
            TxtSenha.Focus()
            Exit Sub
        End If

        vbLoginValido = vxLogin.ValidaLogin(Me.Documento, TxtSenha.Text, cmbCodUsr.Text, TxtInsMun.Text)
        If Not vbLoginValido Then
            MsgBox("Senha inválida!", vbExclamation, "RPS Eletrônico")
            TxtSenha.Text = ""
            TxtSenha.Focus()
            Exit Sub
        End If

        Me.Hide()
        MdiPrincipal.Show()
        LstWEmpresas.Clear()
        LstWEmpresas.Visible = True

    End Sub

    ''' <summary>
    ''' Me.Show runs before the upgrade loop so LstLog is visible while it works. Example with
    ''' database 10 and executable 11: first pass upgrades to 11 and keeps looping because 11 &gt;
    ''' 10; second pass sees 11 = 11 and shows btnContinuar. Only version 10 has an upgrade step, so
    ''' any other lower value, or a failed upgrade (-1), ends the loop after one pass without
    ''' showing the button.
    ''' </summary>
    Public Sub FrmLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim abort As Boolean = True
        Dim VrsBanco As Integer
        Dim VrsExe As Integer
        Dim VrsAnterior As Integer

        VrsBanco = VerificarVersaoBancoDeDados()
        VrsExe = VerificarVersaoExecutavel()
        Me.Show()
        If VrsBanco < VrsExe Then
            While abort
                If VrsBanco = VrsExe Then
                    btnContinuar.Visible = True
                    btnContinuar.Enabled = True
                    abort = False
                Else
                    VrsAnterior = VrsBanco
                    If VrsBanco = 10 Then VrsBanco = AtualizarParaVersao_1_11()
                    abort = VrsBanco > VrsAnterior
                End If

            End While
        ElseIf VrsBanco > VrsExe Then
            ' The message builds the version from the number, e.g. 11 gives "1.11.7".
            MsgBox("Este sistema está na versão: 1." & VrsExe & ".7." & vbCrLf & "Foi detectada uma versão mais recente: 1." & VrsBanco & "." & vbCrLf & "O mesmo não será executado até que esteja atualizado." & vbCrLf & "Acesse o site da prefeitura e baixe a atualização!", MsgBoxStyle.Information, "RPS Eletrônico")
            Me.Close()

        Else
            MontaTelaInicial()
        End If

    End Sub
    ''' <summary>
    ''' The backup is taken before any schema change. The log list is scrolled so that, with more
    ''' than 21 lines, the last 21 stay in view. TBVRS is emptied and given the single row 11 so the
    ''' next version read returns 11. Returns 11 on success or -1 on a Firebird error.
    ''' </summary>
    Function AtualizarParaVersao_1_11() As Integer
        Dim adp As New FbDataAdapter
        Dim cmd As New FbCommand
        FazCopiaDeSeguranca(10)
        cmd.Connection = cn
        Try
            LstLog.Items.Add("Atualizando para Versão 1.11.0 ...")
            Me.Refresh()
            LstLog.Items.Add("  Criando indicador do Tipo de Recolhimento no Movimento RPS...")
            If LstLog.Items.Count > 21 Then
                LstLog.TopItem = LstLog.Items(LstLog.Items.Count - 21)
            Else
                LstLog.TopItem = LstLog.Items(0)
            End If
            Me.Refresh()
            cn.Open()
            cmd.CommandText = " Alter Table TBMOVRPS     Add TipRec SmallInt   ;"
            adp.UpdateCommand = cmd
            adp.UpdateCommand.ExecuteNonQuery()
            cmd.CommandText = "delete from TBVRS "
            adp.SelectCommand = cmd
            adp.SelectCommand.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO TBVRS (NroVrs) values(11)"
            adp.SelectCommand = cmd
            adp.SelectCommand.ExecuteNonQuery()


            cn.Close()
            Return 11
        Catch de As FbException
            MsgBox(de.Message)
            If cn.State = ConnectionState.Open Then cn.Close()
            Return -1
        End Try

    End Function
    ''' <summary>
    ''' CarregarLista must run before the two field assignments, because it sets Documento and
    ''' Inscricao from the first company row.
    ''' </summary>
    Private Sub MontaTelaInicial()
        Panel1.Visible = False
        Panel1.SendToBack()
        ' Label reads "1." plus the stored version plus ".7".
        lblVersao.Text = "1." & VerificarVersaoBancoDeDados() & ".7"
        CarregarLista()

        MskDocumento.Text = Documento
        TxtInsMun.Text = Inscricao
        LstWEmpresas.Visible = True
        TxtSenha.Text = ""
        TxtSenha.Focus()
    End Sub
    ''' <summary>
    ''' The three access-code boxes advance focus when full: Cmp1 to Cmp2, Cmp2 to Cmp3, Cmp3 to
    ''' Validar.
    ''' </summary>
    Private Sub TxtCmp1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCmp1.TextChanged

        If TxtCmp1.TextLength = TxtCmp1.MaxLength Then
            TxtCmp2.Focus()
        End If
    End Sub

    Private Sub TxtCmp2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCmp2.TextChanged
        If TxtCmp2.TextLength = TxtCmp2.MaxLength Then
            TxtCmp3.Focus()
        End If
    End Sub

    Private Sub TxtCmp3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCmp3.TextChanged
        If TxtCmp3.TextLength = TxtCmp3.MaxLength Then
            CmdValidar.Focus()
        End If
    End Sub


    ''' <summary>
    ''' With no companies, the password box is disabled. Otherwise each row is shown as a CNPJ
    ''' formatted from the digits in column 0, e.g. 11222333000144 becomes 11.222.333/0001-44, then
    ''' the name from column 1 padded to 15 characters, then column 2. Users are loaded for the
    ''' first row's column 3.
    ''' </summary>
    Private Sub CarregarLista()
        Dim xLisCon As New Contribuinte
        Dim dt As DataTable

        dt = xLisCon.CarregarLista
        If dt.Rows.Count = 0 Then
            TxtSenha.Enabled = False
        Else
            TxtSenha.Enabled = True
            Documento = dt.Rows(0)(0).ToString
            Inscricao = Trim(dt.Rows(0)(3).ToString)
            LstWEmpresas.Clear()

            Dim vbDoc As String
            Dim xRazao As String
            Dim xInscricao As String
            For x As Integer = 0 To dt.Rows.Count - 1
                vbDoc = dt.Rows(x)(0).ToString
                xRazao = ReplicarC(dt.Rows(x)(1).ToString, 15)
                xInscricao = dt.Rows(x)(2).ToString
                LstWEmpresas.Items.Add(Mid(vbDoc, 1, 2) & "." & Mid(vbDoc, 3, 3) & "." & Mid(vbDoc, 6, 3) & "/" & Mid(vbDoc, 9, 4) & "-" & Mid(vbDoc, 13, 2) & "  " & xRazao & "        " & xInscricao)
            Next
            Me.CarregarListaUsuario(Me.Inscricao)
        End If
    End Sub

    Private Sub LstWEmpresas_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LstWEmpresas.MouseClick
        cmbCodUsr.Focus()
    End Sub

    ''' <summary>
    ''' Reverses the list format: characters 1-2, 4-6, 8-10, 12-15 and 17-18 of "11.222.333/0001-44"
    ''' give 11222333000144. The table is reloaded to find that CNPJ in column 0 and copy its column
    ''' 3 into TxtInsMun before the user list is refreshed.
    ''' </summary>
    Private Sub LstWEmpresas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstWEmpresas.SelectedIndexChanged
        Dim xLisEmp As New Contribuinte
        Dim dt As DataTable
        Dim cont As Integer

        dt = xLisEmp.CarregarLista
        If LstWEmpresas.SelectedItems.Count > 0 Then
            Documento = Mid(LstWEmpresas.SelectedItems(0).Text, 1, 2) & Mid(LstWEmpresas.SelectedItems(0).Text, 4, 3) & Mid(LstWEmpresas.SelectedItems(0).Text, 8, 3) & Mid(LstWEmpresas.SelectedItems(0).Text, 12, 4) & Mid(LstWEmpresas.SelectedItems(0).Text, 17, 2)
            For cont = 0 To dt.Rows.Count - 1
                If Documento = dt.Rows(cont)(0).ToString Then
                    TxtInsMun.Text = dt.Rows(cont)(3).ToString.Trim
                End If
            Next
            MskDocumento.Text = Documento
            CmdEntrar.Enabled = True
            TxtSenha.Enabled = True
            CarregarListaUsuario(TxtInsMun.Text)
        End If


    End Sub

    ''' <summary>
    ''' "Admin" is always the first entry and is selected by default; the active users follow,
    ''' trimmed.
    ''' </summary>
    Private Sub CarregarListaUsuario(ByVal pInscricao As String)
        Dim xLisUsu As New Usuario
        Dim dt As DataTable

        dt = xLisUsu.Listar(pInscricao, "Ativos")
        cmbCodUsr.Items.Clear()
        cmbCodUsr.Items.Add("Admin")

        If dt.Rows.Count > 0 Then
            For x As Integer = 0 To dt.Rows.Count - 1
                cmbCodUsr.Items.Add(dt.Rows(x)("CodUsr").ToString.Trim)
            Next
        End If
        cmbCodUsr.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Pads with spaces or cuts to exactly NumR characters: ("ABC", 5) gives "ABC  " and
    ''' ("ABCDEFG", 5) gives "ABCDE".
    ''' </summary>
    Private Function ReplicarC(ByVal StringR As String, ByVal NumR As Integer) As String
        Return Mid(StringR & Space(NumR - Len(Mid(StringR, 1, NumR))), 1, NumR)
    End Function

    Private Sub TxtSenha_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtSenha.KeyDown

        ' KeyValue 13 is Enter, which runs the same path as clicking Entrar.
        If e.KeyValue = 13 Then
            CmdEntrar_Click(TxtSenha, e)
        End If

    End Sub
    Private Function VerificarVersaoExecutavel() As Integer
        Return 11
    End Function
    ''' <summary>
    ''' Returns the stored version, 0 when the query yields no value, or -1 when the third error
    ''' entry has number -204. Any other error is shown and returns 0, the default of r. Finally
    ''' closes cn on every path.
    ''' </summary>
    Private Function VerificarVersaoBancoDeDados() As Integer
        Dim r As Integer

        Dim adp As New FbDataAdapter
        Dim cmd As New FbCommand
        Dim rs As Integer? = Nothing
        cmd.CommandText = "SELECT NroVrs FROM TBVRS"
        cmd.Connection = cn
        Try
            cn.Open()
            adp.SelectCommand = cmd
            rs = adp.SelectCommand.ExecuteScalar
            If rs.HasValue Then
                r = rs.Value
                Return r

            Else
                r = 0
                Return r
            End If

        Catch de As FbException
            If de.Errors(2).Number = -204 Then
                r = -1
                Return r
            Else
                MsgBox(de.Message)
            End If
        Catch de As Exception
            MsgBox(de.Message)
        Finally
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
        End Try
        Return r
    End Function

    ''' <summary>
    ''' The file is copied only if that backup does not exist yet, so a repeated upgrade keeps the
    ''' first copy. If the copy fails, End stops the whole application before any schema change.
    ''' </summary>
    Private Sub FazCopiaDeSeguranca(ByVal pVersao As String)
        Try
            If Not My.Computer.FileSystem.FileExists(Me.dirBancoDados + "\DBRPS_versao" & pVersao & ".BKP") Then
                FileCopy(Me.dirBancoDados + "\DBRPS.FDB", Me.dirBancoDados + "\DBRPS_versao" & pVersao & ".BKP")
            End If
            MsgBox("Atenção: A versão será atualizada!" & vbCr & "Dependendo da capacidade do computador, está operação não será finalizada." & vbCr & "Se isso ocorrer, envie uma cópia do(s) arquivo(s):" & dirBancoDados & "\DBRPS_versao" & pVersao & ".BKP" & vbCr & "para o email: atendimento@prefeitura.example", MsgBoxStyle.Information, "Atualização para Versão 1." & pVersao & ".0")
        Catch de As Exception
            MsgBox("Erro ao fazer cópia de segurança para atualização da versão. Envie esta imagem juntamento com o arquivo " & Me.dir & " para Prefeitura." & vbCrLf & vbCrLf & de.Message, vbCritical, "Atenção")
            End
        End Try
    End Sub
    ''' <summary>
    ''' The first two ";"-separated parts of the FirebirdConnection setting supply user and password
    ''' as key=value. Example: app folder C:\A\B\C gives dir C:\A\B, dirBancoDados C:\A, then dir
    ''' C:\A\DBRPS.FDB.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        Dim strCn() As String

        Dim fbb As New FbConnectionStringBuilder
        fbb.Pooling = False
        strCn = My.Settings.FirebirdConnection.Split(";")

        Me.dir = System.IO.Directory.GetParent(My.Application.Info.DirectoryPath).ToString

        Me.dirBancoDados = System.IO.Directory.GetParent(dir).ToString

        Me.dir = System.IO.Directory.GetParent(Me.dir).ToString + "\DBRPS.FDB"

        fbb.UserID = strCn(0).Split("=")(1)
        fbb.Password = strCn(1).Split("=")(1)
        fbb.Database = Me.dir
        fbb.DataSource = "localhost"
        cn = New FbConnection(fbb.ToString)
    End Sub


    ''' <summary>
    ''' Shown only after the upgrade loop reaches the executable's version; it opens the normal
    ''' login screen.
    ''' </summary>
    Private Sub btnContinuar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinuar.Click
        MontaTelaInicial()
    End Sub

    Private Sub LstLog_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstLog.SelectedIndexChanged

    End Sub

    Private Sub cmbCodUsr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCodUsr.SelectedIndexChanged

    End Sub

End Class
