''' <summary>
''' The nine systems, each run through its panel as the roulette panel feeds it.
''' </summary>
Public Class SystemyTesty

    ''' <summary>
    ''' Each value change restarts that panel's system with the new first bet and series length.
    ''' </summary>
    Private Function pripravenaRuleta(ByVal sazka As Integer, ByVal serie As Integer) As ruleta
        Dim r = vycistenaRuleta()
        For Each panel In r.systemy()
            panel.NumericUpDownSazka.Value = sazka
            panel.NumericUpDownSerie.Value = serie
        Next
        ' Vymaž also empties the drawn list, so numbers from earlier tests play no part.
        r.VymažToolStripMenuItem.PerformClick()
        Return r
    End Function

    <Fact>
    Public Sub KazdySystemPodleSvehoPravidla()
        Dim r = pripravenaRuleta(2, 4)
        ' For the bet followed: loss, loss, win, zero, loss, loss, loss, win, win, loss, win. The direct systems
        ' follow red (2, 4, 6, 8, 10, 11 are black), the inverted ones black.
        Dim cisla() As Byte = {2, 4, 1, 0, 6, 8, 10, 3, 5, 11, 7}
        ' Base 2, series 4. Losses make the bet 4 and then 8, and the win of 8 brings the total to
        ' 2. The fourth loss in a row comes at step 4 of 4: it ends the series, returns to 2 and
        ' leaves −12 − 16 = −28 in the total.
        Dim martingale = {"4 2 -2 -2", "8 3 -6 -6", "2 1 0 2", "4 2 -2 0", "8 3 -6 -4", "16 4 -14 -12", "2 1 0 -28", "2 1 0 -26", "2 1 0 -24", "4 2 -2 -26", "2 1 0 -22"}
        Dim dalembert = {"4 2 -2 -2", "6 3 -6 -6", "4 2 0 0", "6 3 -4 -4", "8 4 -10 -10", "2 1 0 -18", "4 2 -2 -20", "2 1 2 -16", "2 1 0 -14", "4 2 -2 -16", "2 1 2 -12"}
        Dim fibonacci = {"2 2 -2 -2", "4 3 -4 -4", "2 1 0 0", "2 2 -2 -2", "4 3 -4 -4", "6 4 -8 -8", "2 1 0 -14", "2 1 0 -12", "2 1 0 -10", "2 2 -2 -12", "2 1 0 -10"}
        ' Each inverted system is read on row 1, black, and must match its direct twin on red. For
        ' these numbers black wins exactly when red loses, and zero loses both.
        Dim ocekavane As New List(Of Tuple(Of panelSystemu, Integer, String())) From {
            Tuple.Create(Of panelSystemu, Integer, String())(deklarace._cMartingale, 0, martingale),
            Tuple.Create(Of panelSystemu, Integer, String())(deklarace._cAntiMantingale, 1, martingale),
            Tuple.Create(Of panelSystemu, Integer, String())(deklarace._cVelkyMartingale, 0, {"6 2 -2 -2", "14 3 -8 -8", "2 1 0 6", "6 2 -2 4", "14 3 -8 -2", "30 4 -22 -16", "2 1 0 -46", "2 1 0 -44", "2 1 0 -42", "6 2 -2 -44", "2 1 0 -38"}),
            Tuple.Create(Of panelSystemu, Integer, String())(deklarace._cDalembert, 0, dalembert),
            Tuple.Create(Of panelSystemu, Integer, String())(deklarace._cAntiDalembert, 1, dalembert),
            Tuple.Create(Of panelSystemu, Integer, String())(deklarace._cdveNahoruDveDolu, 0, {"6 2 -2 -2", "10 3 -8 -8", "6 2 2 2", "10 3 -4 -4", "14 4 -14 -14", "2 1 0 -28", "6 2 -2 -30", "2 1 4 -24", "2 1 0 -22", "6 2 -2 -24", "2 1 4 -18"}),
            Tuple.Create(Of panelSystemu, Integer, String())(deklarace._cFibonacci, 0, fibonacci),
            Tuple.Create(Of panelSystemu, Integer, String())(deklarace._cAntiFibonacci, 1, fibonacci),
            Tuple.Create(Of panelSystemu, Integer, String())(deklarace._cOscar, 0, {"2 2 -2 -2", "2 3 -4 -4", "4 4 -2 -2", "2 1 0 -6", "2 2 -2 -8", "2 3 -4 -10", "2 4 -6 -12", "2 1 0 -10", "2 1 0 -8", "2 2 -2 -10", "2 3 0 -8"})}
        For i = 0 To cisla.Length - 1
            r.zapisCislo(cisla(i))
            For Each o In ocekavane
                ' The panel's Name is put on both sides, so a failure shows which system differs.
                Assert.Equal(o.Item1.Name & " " & o.Item3(i), o.Item1.Name & " " & radek(o.Item1, o.Item2))
            Next
        Next
    End Sub

    <Fact>
    Public Sub PrimeAObraceneMapovani()
        Dim r = pripravenaRuleta(1, 5)
        ' 1 is red, odd and low: the direct systems win Červená, Lichá and 1-18, the inverted ones
        ' Černá, Sudá and 19-36.
        r.zapisCislo(1)
        Dim obracene = {deklarace._cAntiMantingale, deklarace._cAntiDalembert, deklarace._cAntiFibonacci}
        For Each panel In r.systemy()
            ' With a base bet of 1 every total is +1 for a win and −1 for a loss.
            Dim vyhra = If(obracene.Contains(panel), {"-1", "1", "-1", "1", "-1", "1"}, {"1", "-1", "1", "-1", "1", "-1"})
            Assert.Equal(panel.Name & String.Concat(vyhra), panel.Name & String.Concat(Enumerable.Range(0, 6).Select(Function(j) panel.ListViewHra.Items(j).SubItems(4).Text)))
        Next
    End Sub

    <Fact>
    Public Sub FibonacciRadaZeSazkyKteraSeHraje()
        ' Each bet builds the row from its own first bet.
        Dim s As New systemAntiFibonacci
        For jaka = 0 To 5
            ' The system is driven without a panel, and each row gets its own first bet, 1 to 6.
            s.hra(jaka).zakladniSazka = jaka + 1
            s.hra(jaka).ZakladniSerie = 5
        Next
        s.vynulujVse()
        s.vylosovaneCislo = 0
        s.vypoctiTah()
        ' After zero, a loss on every row, each next bet equals its own first bet, the second
        ' place of its row.
        Assert.Equal(New Single() {1, 2, 3, 4, 5, 6}, s.hra.Take(6).Select(Function(h) h.serieSazka))
        ' A long series goes past the range of Integer.
        Dim r = pripravenaRuleta(1, 50)
        r.zapisCislo(0)
        ' With a series of 50, one loss gives next bet 1 at step 2 and a loss of 1.
        Assert.Equal("1 2 -1 -1", radek(deklarace._cFibonacci, 0))
    End Sub
End Class
