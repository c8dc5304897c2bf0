Public Class DocumentoTests
    <Fact>
    Sub CnpjValido_E_Invalido()
        Dim doc As New Documento
        Assert.True(doc.CheckCNPJ("11222333000181"))
        Assert.False(doc.CheckCNPJ("11222333000182"))
    End Sub
End Class
