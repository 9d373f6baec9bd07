Partial Public Class systemAntiFibonacci
    Inherits urciTah

    ''' <summary>
    ''' Indexed by deklarace.typ values 0-5, as in the other system classes.
    ''' </summary>
    Public hra(6) As barva
    ''' <summary>
    ''' Scratch table shared by all entries and rebuilt from one entry's base stake in every vyhra
    ''' and prohra; only indexes up to that entry's ZakladniSerie are filled.
    ''' </summary>
    Private radaFib(1000) As Single

    Structure barva

        Dim serieSazka As Single
        Dim celkemProfit As Single
        Dim serieProfit As Single
        Dim zakladniSazka As Single
        Dim ZakladniSerie As Byte
        Dim serieAktualni As Byte

    End Structure

    Public Sub vynulujSerieaktualni()

        hra(deklarace.typ.suda).serieAktualni = 1
        hra(deklarace.typ.licha).serieAktualni = 1
        hra(deklarace.typ.cerna).serieAktualni = 1
        hra(deklarace.typ.cervena).serieAktualni = 1
        hra(deklarace.typ.nizka).serieAktualni = 1
        hra(deklarace.typ.vysoka).serieAktualni = 1

    End Sub

    ''' <summary>
    ''' The reset stake equals radaFib(1), so it matches what the reset branches of vyhra and prohra
    ''' choose.
    ''' </summary>
    Public Sub vynulujSerieSazka()

        hra(deklarace.typ.suda).serieSazka = hra(deklarace.typ.suda).zakladniSazka
        hra(deklarace.typ.licha).serieSazka = hra(deklarace.typ.licha).zakladniSazka
        hra(deklarace.typ.cerna).serieSazka = hra(deklarace.typ.cerna).zakladniSazka
        hra(deklarace.typ.cervena).serieSazka = hra(deklarace.typ.cervena).zakladniSazka
        hra(deklarace.typ.nizka).serieSazka = hra(deklarace.typ.nizka).zakladniSazka
        hra(deklarace.typ.vysoka).serieSazka = hra(deklarace.typ.vysoka).zakladniSazka

    End Sub

    Public Sub vynulujCelkemProfit()

        hra(deklarace.typ.suda).celkemProfit = 0
        hra(deklarace.typ.licha).celkemProfit = 0
        hra(deklarace.typ.cerna).celkemProfit = 0
        hra(deklarace.typ.cervena).celkemProfit = 0
        hra(deklarace.typ.nizka).celkemProfit = 0
        hra(deklarace.typ.vysoka).celkemProfit = 0

    End Sub

    Public Sub vynulujSerieProfit()

        hra(deklarace.typ.suda).serieProfit = 0
        hra(deklarace.typ.licha).serieProfit = 0
        hra(deklarace.typ.cerna).serieProfit = 0
        hra(deklarace.typ.cervena).serieProfit = 0
        hra(deklarace.typ.nizka).serieProfit = 0
        hra(deklarace.typ.vysoka).serieProfit = 0
    End Sub

    Public Sub vynulujVse()

        vynulujSerieaktualni()
        vynulujSerieSazka()
        vynulujCelkemProfit()
        vynulujSerieProfit()

    End Sub

    ''' <summary>
    ''' Same settlement as the other systems: all six lose on zero, otherwise each opposite pair
    ''' gets one win and one loss.
    ''' </summary>
    Public Overridable Sub vypoctiTah()

        If jeNula() = True Then

            'Pokud je nulová
            prohra(deklarace.typ.cerna)
            prohra(deklarace.typ.cervena)
            prohra(deklarace.typ.suda)
            prohra(deklarace.typ.licha)
            prohra(deklarace.typ.nizka)
            prohra(deklarace.typ.vysoka)
            Exit Sub
        End If

        Select Case jeCerna()
            Case False

                'Pokud červená
                vyhra(deklarace.typ.cerna)
                prohra(deklarace.typ.cervena)
            Case True

                'Pokud Černá
                prohra(deklarace.typ.cerna)
                vyhra(deklarace.typ.cervena)
        End Select


        Select Case jeSude()
            Case False

                'Pokud je COKOLIV MIMO suda
                vyhra(deklarace.typ.suda)
                prohra(deklarace.typ.licha)
            Case True

                'Pokud je sudá
                prohra(deklarace.typ.suda)
                vyhra(deklarace.typ.licha)
        End Select

        Select Case jeNizka()
            Case False

                'Pokud je COKOLIV MIMO NÍZKÁ
                vyhra(deklarace.typ.nizka)
                prohra(deklarace.typ.vysoka)
            Case True

                'Pokud je Nízká
                prohra(deklarace.typ.nizka)
                vyhra(deklarace.typ.vysoka)
        End Select


    End Sub

    ''' <summary>
    ''' A win credits the stake and moves two steps back along the sequence.
    ''' </summary>
    Public Sub vyhra(ByVal barva As Byte)

        '1. Připočtu do Celkový PROFIT  SÉRIE SÁZKY
        hra(barva).celkemProfit = hra(barva).celkemProfit + hra(barva).serieSazka

        ' Must run before radaFib is indexed, since the table may still hold another entry's
        ' values.
        naplnRaduFib(barva)

        'Pokud je série na začátku, tak nezvětšuj
        If hra(barva).serieAktualni < 3 Then

            hra(barva).serieAktualni = 1
            hra(barva).serieProfit = 0
            hra(barva).serieSazka = hra(barva).zakladniSazka
        Else
            ' E.g. base 10 at step 5 with stake 50: total +50, step 3, stake radaFib(3) = 20.
            hra(barva).serieAktualni = hra(barva).serieAktualni - 2
            hra(barva).serieProfit = hra(barva).serieProfit + hra(barva).serieSazka
            hra(barva).serieSazka = radaFib(hra(barva).serieAktualni)
        End If

    End Sub

    ''' <summary>
    ''' A loss below the maximum moves one step forward; at the maximum the loss is booked and the
    ''' series restarts at the base stake, e.g. base 10 gives stakes 10, 10, 20, 30, 50.
    ''' </summary>
    Public Sub prohra(ByVal barva As Byte)

        naplnRaduFib(barva)

        'Pokud je série od 1 do MAX, tak zvyš
        If hra(barva).serieAktualni < hra(barva).ZakladniSerie Then

            hra(barva).serieAktualni = hra(barva).serieAktualni + 1
            ' Profits are reduced by the stake actually bet before the stake moves to the next
            ' step.
            hra(barva).serieProfit = hra(barva).serieProfit - hra(barva).serieSazka
            hra(barva).celkemProfit = hra(barva).celkemProfit - hra(barva).serieSazka
            hra(barva).serieSazka = radaFib(hra(barva).serieAktualni)
            'Pokud je série jen 1, tak zopakuj
        ElseIf hra(barva).serieAktualni < 2 Then

            hra(barva).serieAktualni = 1
            hra(barva).serieProfit = 0
            hra(barva).celkemProfit = hra(barva).celkemProfit - hra(barva).serieSazka
            hra(barva).serieSazka = radaFib(hra(barva).serieAktualni)

            'Jinak skonči
        Else
            hra(barva).serieAktualni = 1
            hra(barva).serieProfit = 0
            hra(barva).celkemProfit = hra(barva).celkemProfit - hra(barva).serieSazka
            hra(barva).serieSazka = radaFib(hra(barva).serieAktualni)
        End If

    End Sub

    ''' <summary>
    ''' Fills radaFib(i) with the base stake times the i-th Fibonacci number, e.g. base 10 and
    ''' ZakladniSerie 5 give 0, 10, 10, 20, 30, 50; with ZakladniSerie below 2 only indexes 0 and 1
    ''' are set.
    ''' </summary>
    Public Sub naplnRaduFib(ByVal barva1 As Byte)

        radaFib(0) = 0
        radaFib(1) = hra(barva1).zakladniSazka

        ' ZakladniSerie is a Byte, so indexes stay below 256, well inside the table.
        For i As Byte = 2 To hra(barva1).ZakladniSerie

            radaFib(i) = radaFib(i - 1) + radaFib(i - 2)

        Next

    End Sub

End Class
