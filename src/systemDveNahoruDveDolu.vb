''' <summary>
''' 2 nahoru, 2 dolů: as D'Alembert, but the bet rises by two base bets after a loss and falls by
''' two after a win, never below the base bet.
''' </summary>
Public Class systemDveNahoruDveDolu
    Inherits systemDalembert

    Public Overrides Sub vyhra(ByVal barva As Byte)
        MyBase.vyhra(barva)
        hra(barva).serieSazka = Math.Max(hra(barva).serieSazka - hra(barva).zakladniSazka, hra(barva).zakladniSazka)
    End Sub

    Public Overrides Sub prohra(ByVal barva As Byte)
        MyBase.prohra(barva)
        'Série pokračuje
        If hra(barva).serieAktualni > 1 Then hra(barva).serieSazka = hra(barva).serieSazka + hra(barva).zakladniSazka
    End Sub
End Class
