''' <summary>
''' Oscar's grind: a series starts with the base bet; after a loss the bet stays; after a win it
''' rises by one base bet, but never above what would bring the series to a profit of one base bet.
''' The series ends when its profit reaches one base bet, or when ZakladniSerie steps are used up.
''' </summary>
Public Class systemOscar
    Inherits systemMartingale

    Public Overrides Sub vyhra(ByVal barva As Byte)

        hra(barva).celkemProfit = hra(barva).celkemProfit + hra(barva).serieSazka
        hra(barva).serieProfit = hra(barva).serieProfit + hra(barva).serieSazka

        'Série skončila se ziskem nebo došly kroky
        If hra(barva).serieProfit >= hra(barva).zakladniSazka Or hra(barva).serieAktualni >= hra(barva).ZakladniSerie Then
            hra(barva).serieAktualni = 1
            hra(barva).serieProfit = 0
            hra(barva).serieSazka = hra(barva).zakladniSazka
        Else
            hra(barva).serieAktualni = hra(barva).serieAktualni + 1
            hra(barva).serieSazka = Math.Min(hra(barva).serieSazka + hra(barva).zakladniSazka, hra(barva).zakladniSazka - hra(barva).serieProfit)
        End If

    End Sub

    Public Overrides Sub prohra(ByVal barva As Byte)
        Dim sazka As Single = hra(barva).serieSazka
        MyBase.prohra(barva)
        'Série pokračuje se stejnou sázkou
        If hra(barva).serieAktualni > 1 Then hra(barva).serieSazka = sazka
    End Sub
End Class
