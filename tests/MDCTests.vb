Imports AlgoritmoEuclides_VBNET

Public Class MDCTests

    <Fact>
    Public Sub CadaFormaCalculaOExemploDoSeuComentario()
        Assert.Equal(7, MDC.GetMDCPorSubtracao(49, 91))
        Assert.Equal(3, MDC.GetMDCPorModulo(39, 15))
        Assert.Equal(7, MDC.GetMDCRecursivo(49, 91))
    End Sub

    ' Either argument the larger, one argument 0, and a negative argument give the same
    ' positive MDC in all three ways.
    <Theory>
    <InlineData(91, 49, 7)>
    <InlineData(15, 39, 3)>
    <InlineData(0, 5, 5)>
    <InlineData(5, 0, 5)>
    <InlineData(-12, 8, 4)>
    Public Sub AsTresFormasConcordamEmCadaRamo(valor1 As Integer, valor2 As Integer, esperado As Integer)
        Assert.Equal(esperado, MDC.GetMDCPorSubtracao(valor1, valor2))
        Assert.Equal(esperado, MDC.GetMDCPorModulo(valor1, valor2))
        Assert.Equal(esperado, MDC.GetMDCRecursivo(valor1, valor2))
    End Sub

End Class
