Imports FirebirdSql.Data.FirebirdClient
Public Class Login
    ''' <summary>
    ''' Built in the constructor and opened and closed inside each ValidaLogin call.
    ''' </summary>
    Private cn As FbConnection

    ''' <summary>
    ''' Weights the digits of each input by position, reorders each four-digit sum, and compares the
    ''' results with Cmp1, Cmp2 and Cmp3. Any non-digit character makes CInt throw.
    ''' </summary>
    Public Function Check_CodAcesso(ByVal CodCadBic As String, ByVal CNPJ As String, ByVal Cmp1 As Integer, ByVal Cmp2 As Integer, ByVal Cmp3 As Integer) As Boolean

        Dim Data As String
        Dim Soma1, Soma2, Soma3 As Integer
        Dim EstacaoCodAcesso, i As Integer

        ' The third sum uses today's date, so a matching code set only holds on the day it was
        ' computed.
        Data = Format(Date.Today, "ddMMyyyy")

        For i = 1 To Len(CodCadBic)
            If i Mod 2 = 0 Then
                Soma1 = Soma1 + CInt(Mid(CodCadBic, i, 1)) * 5
            Else
                Soma1 = Soma1 + CInt(Mid(CodCadBic, i, 1)) * 9
            End If
        Next

        For i = 1 To Len(CNPJ)
            If i Mod 2 = 0 Then
                Soma2 = Soma2 + CInt(Mid(CNPJ, i, 1)) * 4
            Else
                Soma2 = Soma2 + CInt(Mid(CNPJ, i, 1)) * 8
            End If
        Next

        For i = 1 To Len(Data)
            If i Mod 2 = 0 Then
                Soma3 = Soma3 + CInt(Mid(Data, i, 1)) * 6
            Else
                Soma3 = Soma3 + CInt(Mid(Data, i, 1)) * 9
            End If
        Next


        ' Mid returns strings, so + joins text, and the joined text is converted back to Integer.
        ' For example, CodCadBic "12" gives 1*9 + 2*5 = 19, then "0019", then "9" + "001" = 9001.
        Soma1 = Mid(Format(Soma1, "0000"), 4, 1) + Mid(Format(Soma1, "0000"), 1, 3)

        ' For example, 1234 becomes "3" + "12" + "4" = 3124.
        Soma2 = Mid(Format(Soma2, "0000"), 3, 1) + Mid(Format(Soma2, "0000"), 1, 2) + Mid(Format(Soma2, "0000"), 4, 1)

        ' For example, 1234 becomes "2" + "1" + "34" = 2134.
        Soma3 = Mid(Format(Soma3, "0000"), 2, 1) + Mid(Format(Soma3, "0000"), 1, 1) + Mid(Format(Soma3, "0000"), 3, 2)

        Check_CodAcesso = IIf(Cmp1 = Soma1 And Cmp2 = Soma2 And Cmp3 = Soma3, True, False)

    End Function


    ''' <summary>
    ''' Admin is checked against TBCRB by NumDocCrb, and any other user against TbUsr by CodUsr and
    ''' CodCadBic. The stored password is trimmed and compared case-sensitively with Senha, which is
    ''' not trimmed.
    ''' </summary>
    Public Function ValidaLogin(ByVal NumDocCrb As String, ByVal Senha As String, ByVal pUsuario As String, ByVal pCodCadbic As String) As Boolean
        Dim da As New FbDataAdapter
        Dim cmd As New FbCommand
        If pUsuario = "Admin" Then
            cmd.CommandText = "SELECT PswCrb FROM TBCRB WHERE NumDocCrb = @NumDocCrb"
            cmd.Parameters.Add("@NumDocCrb", NumDocCrb)
        Else
            cmd.CommandText = "Select PwdUsr From TbUsr Where  CodUsr = @CodUsr and CodCadBic = @CodCadBic"
            cmd.Parameters.Add("@CodUsr", pUsuario)
            cmd.Parameters.Add("@CodCadBic", pCodCadbic)
        End If

        cmd.Connection = cn
        Dim ret As Object

        Try
            cn.Open()
            da.UpdateCommand = cmd
            ' ExecuteScalar returns the first column of the first row. With no row, ret is
            ' Nothing, the function ends without a Return, and the result is False.
            ret = da.UpdateCommand.ExecuteScalar
            If Not IsNothing(ret) Then
                If ret.ToString.Trim <> Senha Then
                    Return False
                End If
                Return True
            End If


        Catch ex As FbException
            ' A database error is shown to the user and treated as a failed login. Finally closes
            ' the connection on every path.
            MsgBox(ex.Message)
            Return False
        Finally
            cn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Pooling is off, so each Close ends the physical connection. The database path is two levels
    ''' above the application folder: an application in C:\A\B\bin uses C:\A\DBRPS.FDB.
    ''' </summary>
    Public Sub New()
        Dim cb As New FbConnectionStringBuilder
        cb.Pooling = False


        Dim pNomeAplicacao As String
        Dim pDbPath As String
        Dim connectionParameters() As String = My.Settings.FirebirdConnection.Split(CChar(";"))

        pNomeAplicacao = System.IO.Directory.GetParent(My.Application.Info.DirectoryPath).ToString
        pDbPath = System.IO.Directory.GetParent(pNomeAplicacao).ToString & "\DBRPS.FDB"

        ' FirebirdConnection must hold the user as its first ;-separated key=value pair and the
        ' password as its second.
        cb.UserID = connectionParameters(0).Split(CChar("="))(1)
        cb.Password = connectionParameters(1).Split(CChar("="))(1)
        cb.Database = pDbPath
        cb.DataSource = "localhost"

        Me.cn = New FbConnection(cb.ToString)
    End Sub
End Class
