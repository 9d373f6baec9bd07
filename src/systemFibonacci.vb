''' <summary>
''' Fibonacci: the progression of systemAntiFibonacci (a loss steps one place up the Fibonacci row
''' of base bets, a win two places down), with the direct mapping.
''' </summary>
Public Class systemFibonacci
    Inherits systemAntiFibonacci

    Public Overrides Sub vypoctiTah()
        For jaka As Byte = deklarace.typ.cervena To deklarace.typ.vysoka
            If vyhrava(jaka) Then vyhra(jaka) Else prohra(jaka)
        Next
    End Sub
End Class
