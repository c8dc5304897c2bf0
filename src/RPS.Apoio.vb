Partial Public Class RPS

    '//Grava Rps arrumação
    Public Sub GravaRpsArz(ByVal CodCadBic As String, ByVal NumRps As Integer)
        Dim cmd As New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter

        cmd.CommandText = "UPDATE TBRpsArz SET FlgSit = 1  WHERE CodCadBic = @CodCadBic AND NumRPS    = @NumRPS"
        cmd.Parameters.Add("@CodCadBic", CodCadBic)
        cmd.Parameters.Add("@NumRps", NumRps)
        cmd.Connection = cn

        cn.Open()
        Try
            da.UpdateCommand = cmd
            da.UpdateCommand.ExecuteNonQuery()
        Finally
            cn.Close()
        End Try

    End Sub
    Public Function SomenteNumerosDeZero_a_Nove(ByVal pCodCadBic As String) As String
        Dim Contador As Int16, Auxiliar As String = ""
        For Contador = 1 To Len(pCodCadBic)
            '//retira espaço em branco, senão tabela tbcli vai ficar errado. Não funciona a busca por cogido.
            If Mid(pCodCadBic, Contador, 1) = "0" Or Mid(pCodCadBic, Contador, 1) = "1" Or Mid(pCodCadBic, Contador, 1) = "2" _
           Or Mid(pCodCadBic, Contador, 1) = "3" Or Mid(pCodCadBic, Contador, 1) = "4" Or Mid(pCodCadBic, Contador, 1) = "5" _
           Or Mid(pCodCadBic, Contador, 1) = "6" Or Mid(pCodCadBic, Contador, 1) = "7" Or Mid(pCodCadBic, Contador, 1) = "8" _
           Or Mid(pCodCadBic, Contador, 1) = "9" Then
                Auxiliar = Auxiliar & Mid(pCodCadBic, Contador, 1)
            End If

        Next

        '//pega o texto sem espaços para a string
        Return Auxiliar
    End Function

    Public Function SomenteNumerosDeZero_a_Nove_e_Virgula(ByVal pValor As String) As String
        Dim Contador As Int16, Auxiliar As String = ""
        For Contador = 1 To Len(pValor)
            '//retira espaço em branco, senão tabela tbcli vai ficar errado. Não funciona a busca por cogido.
            If Mid(pValor, Contador, 1) = "0" Or Mid(pValor, Contador, 1) = "1" Or Mid(pValor, Contador, 1) = "2" _
           Or Mid(pValor, Contador, 1) = "3" Or Mid(pValor, Contador, 1) = "4" Or Mid(pValor, Contador, 1) = "5" _
           Or Mid(pValor, Contador, 1) = "6" Or Mid(pValor, Contador, 1) = "7" Or Mid(pValor, Contador, 1) = "8" _
           Or Mid(pValor, Contador, 1) = "9" Or Mid(pValor, Contador, 1) = "," Then
                Auxiliar = Auxiliar & Mid(pValor, Contador, 1)
            End If

        Next

        '//pega o texto sem espaços para a string
        Return Auxiliar
    End Function
#Region " Propriedades "
    ReadOnly Property NumNot() As Integer
        Get
            Return (mNumNot)
        End Get
    End Property
#End Region

End Class
