''' <summary>
''' Martingale: the progression of systemAntiMantingale (the bet doubles after a loss, a win or the
''' end of the series goes back to the base bet), with the direct mapping.
''' </summary>
Public Class systemMartingale
    Inherits systemAntiMantingale

    Public Overrides Sub vypoctiTah()
        For jaka As Byte = deklarace.typ.cervena To deklarace.typ.vysoka
            If vyhrava(jaka) Then vyhra(jaka) Else prohra(jaka)
        Next
    End Sub
End Class
