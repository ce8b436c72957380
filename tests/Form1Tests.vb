Imports AlgoritmoEuclides_VBNET

Public Class Form1Tests

    <Fact>
    Public Sub CalcularMDCMostraOResultadoNaJanela()
        Using form As New Form1()
            ' Showing the form makes the button visible, because PerformClick raises Click only on
            ' a control that can be selected.
            form.Show()
            form.Controls("txtNumero1").Text = "49"
            form.Controls("txtNumero2").Text = "91"
            DirectCast(form.Controls("btnCalcularMDC"), Button).PerformClick()
            Assert.Equal("7", form.Controls("txtMDC").Text)
            ' The expected label text must match exactly, including its leading space.
            Assert.Equal(" MDC entre 49 e 91", form.Controls("lblMDC").Text)
        End Using
    End Sub

End Class
