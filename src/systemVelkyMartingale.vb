''' <summary>
''' Velký Martingale: as Martingale, but after a loss within the series the next bet is twice the
''' last one plus one base bet.
''' </summary>
Public Class systemVelkyMartingale
    Inherits systemMartingale

    Public Overrides Sub prohra(ByVal barva As Byte)
        Dim sazka As Single = hra(barva).serieSazka
        MyBase.prohra(barva)
        'Série pokračuje
        If hra(barva).serieAktualni > 1 Then hra(barva).serieSazka = sazka * 2 + hra(barva).zakladniSazka
    End Sub
End Class
