''' <summary>
''' Three shared functions each compute the greatest common divisor of two integers with Euclid's
''' method, independently of one another: repeated subtraction of the smaller value from the larger,
''' repeated remainder, and recursion on (valor2, valor1 Mod valor2). Signs are dropped, so no
''' result is negative. When one argument is zero, the other's magnitude is returned, and 0 when
''' both are zero. For 39 and 15 the remainder loop goes 39→9, 15→6, 9→3, 6→0 and returns 3.
''' </summary>
Public Class MDC

    ''' <summary>
    ''' http://www.urionlinejudge.com.br/judge/problems/view/1278
    ''' </summary>
    Public Shared Function GetMDCPorSubtracao(valor1 As Integer, valor2 As Integer) As Integer
        'entrada
        '49 91

        'saida
        '7
        valor1 = Math.Abs(valor1)
        valor2 = Math.Abs(valor2)
        While valor1 <> 0 AndAlso valor2 <> 0
            If valor1 > valor2 Then
                valor1 = valor1 - valor2
            Else
                valor2 = valor2 - valor1
            End If
        End While

        Return Math.Max(valor1, valor2)

    End Function


    ''' <summary>
    ''' http://www.urionlinejudge.com.br/judge/problems/view/1014
    ''' </summary>
    Public Shared Function GetMDCPorModulo(valor1 As Integer, valor2 As Integer) As Integer
        'Entrada
        '39 15

        'Saida

        '3

        valor1 = Math.Abs(valor1)
        valor2 = Math.Abs(valor2)
        While valor1 <> 0 AndAlso valor2 <> 0
            If valor1 > valor2 Then
                valor1 = valor1 Mod valor2
            Else
                valor2 = valor2 Mod valor1
            End If
        End While

        Return Math.Max(valor1, valor2)

    End Function

    ''' <summary>
    ''' GetMDCRecursivo
    ''' </summary>
    Public Shared Function GetMDCRecursivo(valor1 As Integer, valor2 As Integer) As Integer
        If valor2 = 0 Then
            Return Math.Abs(valor1)
        End If
        Return GetMDCRecursivo(valor2, valor1 Mod valor2)
    End Function

End Class
