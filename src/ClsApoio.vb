''' <summary>
''' Shared, stateless string helpers: a fixed-pattern check for a nine-character code shaped like
''' 99999-999, digit extraction, a four-digit code formatted as 99.99, and a rough e-mail syntax
''' check. Each method stands alone, so no call order applies.
''' </summary>
Public Class ClsApoio

#Region "Funções para tratamento de Strings"

    ''' <summary>
    ''' Returns False at the first mismatch. Characters after the ninth are never checked, so
    ''' "12345-678x" passes.
    ''' </summary>
    Public Shared Function ConsisteFormatoCEP(ByVal pCEP As String) As Boolean

        Dim index As Short

        ' Only the first nine characters are examined, as five digits, a hyphen at position 6,
        ' then three digits.
        For index = 1 To 9

            If index <> 6 Then

                If InStr("0123456789", Mid(pCEP, index, 1)) = 0 Then
                    Return (False)
                End If

            Else

                If Mid(pCEP, index, 1) <> "-" Then
                    Return (False)
                End If

            End If

        Next

        Return (True)

    End Function

    ''' <summary>
    ''' Keeps only the ASCII characters 0 to 9, in their original order.
    ''' </summary>
    Public Shared Function FormataSomenteNumerosDeZero_a_Nove(ByVal pString As String) As String

        Dim i As Short
        Dim vAux As String

        vAux = ""

        ' "12.345-678" gives "12345678", and empty input returns "".
        For i = 1 To Len(pString)

            If Mid(pString, i, 1) = "0" Or Mid(pString, i, 1) = "1" Or Mid(pString, i, 1) = "2" Or Mid(pString, i, 1) = "3" Or Mid(pString, i, 1) = "4" Or Mid(pString, i, 1) = "5" Or Mid(pString, i, 1) = "6" Or Mid(pString, i, 1) = "7" Or Mid(pString, i, 1) = "8" Or Mid(pString, i, 1) = "9" Then
                vAux = vAux & Mid(pString, i, 1)
            End If

        Next

        FormataSomenteNumerosDeZero_a_Nove = vAux


    End Function

    Public Shared Function FormataAtividade(ByVal pAtividade As Integer) As String

        ' Pads to four digits before splitting, so 5 gives "00.05" and 1234 gives "12.34".
        FormataAtividade = Mid(Format(pAtividade, "0000"), 1, 2) & "." & Mid(Format(pAtividade, "0000"), 3, 2)

    End Function

    Public Shared Function ConsisteEmail(ByVal pEmail As String) As Boolean

        If Len(pEmail) < 5 Or pEmail.IndexOf("@") < 1 Or InStr(pEmail, " ") > 0 Or Not Len(pEmail) - 1 = Len(Replace(pEmail, "@", "")) _
            Or InStr("@.", Mid(pEmail, Len(pEmail), 1)) > 0 Or Mid(pEmail, IIf(pEmail.IndexOf("@") < 1, 0, pEmail.IndexOf("@")) + 1, 150).IndexOf(".") < 2 Then
            Return False
        Else
            Return True
        End If

    End Function

#End Region

End Class
