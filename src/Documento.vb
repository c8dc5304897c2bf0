''' <summary>
''' Validates Brazilian CNPJ and CPF numbers by recomputing their check digits from the other digits
''' and comparing them with the digits supplied. Each function strips formatting punctuation first,
''' then branches on the remaining length. Neither keeps state, so they can be called in any order.
''' </summary>
Public Class Documento

    Function CheckCNPJ(ByVal cgc As String) As Boolean
        Dim cont, Mult, Soma, Rsto, P1, P2, p3, p4 As Object
        ' Underscores become zeros, so a partly filled input mask still reaches the length checks;
        ' the Val test then rejects an all-zero number.
        cgc = Replace(Replace(Replace(Replace(cgc, ".", ""), "_", "0"), "/", ""), "-", "")
        If Len(cgc) = 8 And Val(cgc) > 0 Then
            ' -----------------------------------------------------------
            ' A rotina abaixo chcka o CGC no formato velho, ou seja, de 8
            ' digitos.
            ' -----------------------------------------------------------
            P1 = 0
            P2 = 0
            P4 = 0
            For cont = 1 To 7
                P1 = Val(Mid(cgc, cont, 1))
                ' The doubling depends on the digit's position, not its value; a two-digit result
                ' is summed digit by digit, so 7 gives 14, which counts as 5.
                If cont Mod 2 <> 0 Then P1 = P1 * 2
                If P1 > 9 Then
                    P2 = P2 + Int(P1 / 10) + P1 Mod 10
                Else
                    P2 = P2 + P1
                End If
            Next cont
            ' The check digit is what brings the sum up to the next multiple of 10: a sum of 23
            ' gives 7, and a sum of 30 gives 0.
            P4 = IIf((P2 Mod 10) <> 0, 10 - P2 Mod 10, 0)
            If P4 = Val(Mid(cgc, 8, 1)) Then
                Return True
            Else
                Return False
            End If
        ElseIf Len(cgc) = 14 And Val(cgc) > 0 Then
            ' -----------------------------------------------------------
            ' A rotina abaixo chcka o CGC no formato novo, ou seja, de 14
            ' digitos.
            ' -----------------------------------------------------------
            P1 = 0
            cont = 0
            P3 = 0
            P4 = 0
            Mult = 5
            For cont = 1 To 12
                P1 = P1 + Val(Mid(cgc, cont, 1)) * Mult
                ' Weights run 5,4,3,2 then 9 down to 2. The second pass starts at 6 so that digit
                ' 13, the first check digit, gets weight 2.
                Mult = IIf(Mult > 2, Mult - 1, 9)
            Next cont
            P1 = P1 Mod 11
            ' A remainder of 0 or 1 gives a check digit of 0; otherwise it is 11 minus the
            ' remainder, so remainder 3 gives 8.
            P3 = IIf(P1 > 1, 11 - P1, 0)
            P1 = 0
            cont = 0
            Mult = 6
            For cont = 1 To 13
                P1 = P1 + Val(Mid(cgc, cont, 1)) * Mult
                Mult = IIf(Mult > 2, Mult - 1, 9)
            Next cont
            P1 = P1 Mod 11
            P4 = IIf(P1 > 1, 11 - P1, 0)
            If P3 = Val(Mid(cgc, 13, 1)) And P4 = Val(Mid(cgc, 14, 1)) Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If


    End Function


    Function CHECKCPF(ByVal CPF As String) As Boolean

        CPF = Replace(Replace(Replace(CPF, ".", ""), "-", ""), "_", "")

        ' Underscores are removed here rather than zeroed, so an incomplete mask fails the length
        ' test. Repeated-digit strings are rejected explicitly.
        If Not Len(CPF) = 11 Or CPF = "00000000000" Or CPF = "11111111111" Or CPF = "22222222222" Or CPF = "33333333333" Or CPF = "44444444444" Or CPF = "55555555555" Or CPF = "66666666666" Or CPF = "77777777777" Or CPF = "88888888888" Or CPF = "99999999999" Then Return False

        Dim cont As Integer
        Dim Mult As Integer
        Dim Soma As Integer
        Dim Rsto As Integer

        Soma = 0
        For cont = 1 To 9
            Soma += Val(Mid(CPF, cont, 1)) * (11 - cont)
        Next
        ' The subtraction computes Soma mod 11. A sum of 100 leaves remainder 1, which gives 10,
        ' and that is then forced to 0.
        Rsto = 11 - (Soma - Int(Soma / 11) * 11)

        If Rsto = 10 Or Rsto = 11 Then Rsto = 0
        If Not (Rsto = Val(Mid(CPF, 10, 1))) Then Return False

        Soma = 0
        ' The second check digit weights the first ten digits from 11 down to 2, so the first
        ' check digit is included.
        For cont = 1 To 10
            Soma += Val(Mid(CPF, cont, 1)) * (12 - cont)
        Next cont
        Rsto = 11 - (Soma - Int(Soma / 11) * 11)
        If Rsto = 10 Or Rsto = 11 Then Rsto = 0
        If Not (Rsto = Val(Mid(CPF, 11, 1))) Then Return False

        Return True

    End Function

End Class
