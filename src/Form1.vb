''' <summary>
''' When the button is clicked, the label is set to name both typed values, the two text boxes are
''' converted to integers, and their greatest common divisor from MDC.GetMDCRecursivo is shown; any
''' conversion or calculation exception is reported in a message box.
''' </summary>
Public Class Form1

    Private Sub btnCalcularMDC_Click(sender As System.Object, e As System.EventArgs) Handles btnCalcularMDC.Click
        Me.lblMDC.Text = " MDC entre " & Me.txtNumero1.Text & " e " & Me.txtNumero2.Text
        Try
            'sem parametro de valor
            Me.txtMDC.Text = MDC.GetMDCRecursivo(Convert.ToInt32(Me.txtNumero1.Text), Convert.ToInt32(Me.txtNumero2.Text)).ToString

        Catch ex As Exception
            MessageBox.Show("Ocorreu um erro : " & ex.Message)
        End Try
    End Sub
End Class
