''' <summary>The document and text rules that registration, login and emission rest on.</summary>
Public Class DocumentoTests
    <Fact>
    Sub Cnpj_DigitosVerificadoresMascaraEFormatoAntigo()
        Dim doc As New Documento
        ' The check accepts the CNPJ with or without its mask, and a change to either check digit
        ' makes it fail.
        Assert.True(doc.CheckCNPJ("11222333000181"))
        Assert.True(doc.CheckCNPJ("11.222.333/0001-81"))
        Assert.False(doc.CheckCNPJ("11222333000182"))
        Assert.False(doc.CheckCNPJ("11222333000171"))
        Assert.True(doc.CheckCNPJ("06990590000123"))
        ' All zeros and a 13-digit value are refused.
        Assert.False(doc.CheckCNPJ("00000000000000"))
        Assert.False(doc.CheckCNPJ("1122233300018"))
        ' Eight-digit values are also checked. 12345674 passes while 12345675 fails on its last
        ' digit.
        Assert.True(doc.CheckCNPJ("12345674"))
        Assert.False(doc.CheckCNPJ("12345675"))
        Assert.True(doc.CheckCNPJ("23456783"))
    End Sub

    <Fact>
    Sub Cpf_DigitosVerificadoresERepetidos()
        Dim doc As New Documento
        ' The CPF is likewise accepted with its mask. Changing one digit breaks the check, and
        ' runs of a single repeated digit are refused.
        Assert.True(doc.CHECKCPF("52998224725"))
        Assert.True(doc.CHECKCPF("529.982.247-25"))
        Assert.False(doc.CHECKCPF("52998224715"))
        Assert.False(doc.CHECKCPF("52998224724"))
        Assert.False(doc.CHECKCPF("11111111111"))
        Assert.False(doc.CHECKCPF("00000000000"))
        Assert.False(doc.CHECKCPF("5299822472"))
    End Sub

    <Fact>
    Sub Cep_CincoDigitosHifenTresDigitos()
        ' A CEP is valid only in the masked form of five digits, a hyphen and three digits.
        Assert.True(ClsApoio.ConsisteFormatoCEP("12345-678"))
        Assert.False(ClsApoio.ConsisteFormatoCEP("12345678"))
        Assert.False(ClsApoio.ConsisteFormatoCEP("1234a-678"))
    End Sub

    <Fact>
    Sub Email_UmaArrobaEPontoDepoisDela()
        ' An e-mail needs exactly one @ with text before it, no spaces, and a dot after the @ that
        ' is neither right after it nor at the end.
        Assert.True(ClsApoio.ConsisteEmail("a@b.com"))
        Assert.False(ClsApoio.ConsisteEmail("@b.com"))
        Assert.False(ClsApoio.ConsisteEmail("a@b@c.com"))
        Assert.False(ClsApoio.ConsisteEmail("a b@c.com"))
        Assert.False(ClsApoio.ConsisteEmail("a@.com"))
        Assert.False(ClsApoio.ConsisteEmail("a@bcom"))
        Assert.False(ClsApoio.ConsisteEmail("a@b.com."))
    End Sub

    <Fact>
    Sub Textos_SomenteNumerosEAtividade()
        ' Everything but digits is dropped, and an empty text stays empty.
        Assert.Equal("12345678", ClsApoio.FormataSomenteNumerosDeZero_a_Nove("12.345-678 x"))
        Assert.Equal("", ClsApoio.FormataSomenteNumerosDeZero_a_Nove(""))
        ' The activity code is padded to four digits with a dot in the middle: 5 becomes "00.05"
        ' and 1234 becomes "12.34".
        Assert.Equal("00.05", ClsApoio.FormataAtividade(5))
        Assert.Equal("12.34", ClsApoio.FormataAtividade(1234))
    End Sub
End Class
