''' <summary>
''' The roulette panel: drawn numbers, clearing, saving and loading them, and the import summary.
''' </summary>
Public Class RuletaTesty

    ''' <summary>
    ''' Buttons are found by their Name, "Button" and the number, so each number goes through
    ''' Cislo_Click and the button's Tag, as a real click does.
    ''' </summary>
    Private Sub klikni(ByVal r As ruleta, ByVal ParamArray cisla() As Integer)
        For Each c In cisla
            CType(r.Controls("Button" & c), Button).PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub KliknutaCislaNejnovejsiPrvniAVeVsechSystemech()
        Dim r = vycistenaRuleta()
        For Each panel In r.systemy()
            ' Changing the first bet raises nastavSazky, which restarts each system with a base
            ' bet of 1.
            panel.NumericUpDownSazka.Value = 1
        Next
        klikni(r, 0)
        ' Zero is a loss for all six bets of every system.
        For Each panel In r.systemy()
            For jaka = 0 To 5
                ' SubItems(4) is the total profit of the row.
                Assert.Equal("-1", panel.ListViewHra.Items(jaka).SubItems(4).Text)
            Next
        Next
        klikni(r, 7, 26)
        ' The drawn list is newest first: drawing 0, 7, 26 gives 26, 7, 0.
        Assert.Equal(New Byte() {26, 7, 0}, r.ListBoxCisla.Items.Cast(Of Byte)())
    End Sub

    <Fact>
    Public Sub VymazVraciSystemyNaZacatek()
        Dim r = vycistenaRuleta()
        klikni(r, 3, 0)
        r.VymažToolStripMenuItem.PerformClick()
        Assert.Empty(r.ListBoxCisla.Items)
        For Each panel In r.systemy()
            For jaka = 0 To 5
                ' After Vymaž each row shows the base bet as the next bet, step 1 and zero
                ' profits. The base bet is whatever NumericUpDownSazka holds from earlier tests.
                Assert.Equal(panel.NumericUpDownSazka.Value & " 1 0 0", radek(panel, jaka))
            Next
        Next
    End Sub

    <Fact>
    Public Sub NeregistrovanaKopieNeukladaANenacita()
        Dim r = vycistenaRuleta()
        ' ruleta_Load enables both items from deklarace._security.je, which is false here, while
        ' Vymaž stays available.
        Assert.False(r.UložČíslaToolStripMenuItem.Enabled)
        Assert.False(r.NačtiČíslaToolStripMenuItem.Enabled)
        Assert.True(r.VymažToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub UlozeniANacteniCisel()
        Dim r = vycistenaRuleta()
        Dim soubor = IO.Path.GetTempFileName()
        klikni(r, 0, 7, 26)
        ' ulozCisla is called directly, so no file dialog opens.
        r.ulozCisla(soubor)
        ' The list holds 26, 7, 0, and the file reverses it to the order drawn.
        Assert.Equal({"0", "7", "26"}, IO.File.ReadAllLines(soubor))

        ' Only 5, 12 and 36 pass. x, 3.5 and the empty line fail Integer.TryParse, and 37 and -1
        ' are out of range. " 12 " parses because surrounding spaces are allowed.
        IO.File.WriteAllLines(soubor, {"5", "x", "37", "-1", " 12 ", "3.5", "", "36"})
        r.VymažToolStripMenuItem.PerformClick()
        r.nactiCisla(soubor)
        ' Each accepted number is inserted at the top, so the last accepted one comes first.
        Assert.Equal(New Byte() {36, 12, 5}, r.ListBoxCisla.Items.Cast(Of Byte)())
    End Sub

    <Fact>
    Public Sub SoucetPoImportu()
        Dim kultura = Threading.Thread.CurrentThread.CurrentCulture
        ' Czech culture gives a comma as the decimal sign and a no-break space between thousands,
        ' which the expected texts assume.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("cs-CZ")
        Try
            Dim r = vycistenaRuleta()
            ' Six draws: one zero, 7 and 12 red and low, both 26s and 35 black and high; 12 and
            ' both 26s are even.
            klikni(r, 0, 7, 26, 12, 26, 35)
            Dim soucet As New Form_SoucetPoImportu
            r.naplnSoucet(soucet)
            Dim t = vbTab
            ' Red, odd and high are n minus zeros minus the counted side. Red is 6 − 1 − 3 = 2,
            ' and 2/6 shows as 33,3% with format 0.#.
            Assert.Equal("Černá:" & t & "3" & t & "50%" & vbCrLf & "Červená:" & t & "2" & t & "33,3%" & vbCrLf & vbCrLf &
                         "Lichá:" & t & "2" & t & "33,3%" & vbCrLf & "Sudá:" & t & "3" & t & "50%" & vbCrLf & vbCrLf &
                         "Nízká:" & t & "2" & t & "33,3%" & vbCrLf & "Vysoká:" & t & "3" & t & "50%", soucet.TextBox_zakladni.Text)
            ' 7 is in column 1; 26, 26 and 35 in column 2; 12 in column 3.
            Assert.Equal("1.:" & t & "1" & t & "16,7%" & vbCrLf & "2.:" & t & "3" & t & "50%" & vbCrLf & "3.:" & t & "1" & t & "16,7%", soucet.TextBox_sloupce.Text)
            Assert.Equal("1-12:" & t & "2" & t & "33,3%" & vbCrLf & "13-24:" & t & "0" & t & "0%" & vbCrLf & "25-36:" & t & "3" & t & "50%", soucet.TextBox_tretina.Text)
            ' Six i spans i*6−5 to i*6: 7 and 12 fall in 7-12, both 26s in 25-30, and 35 in 31-36.
            Assert.Equal({"1-6:" & t & "0" & t & "0%", "7-12:" & t & "2" & t & "33,3%", "13-18:" & t & "0" & t & "0%",
                          "19-24:" & t & "0" & t & "0%", "25-30:" & t & "2" & t & "33,3%", "31-36:" & t & "1" & t & "16,7%"},
                         soucet.TextBox_sestice.Text.Split({vbCrLf}, StringSplitOptions.None))
            Assert.Equal("0:" & t & "1" & t & "16,7%", soucet.TextBox_nula.Text)
            Assert.Equal("Celkem:" & t & "6", soucet.TextBox_celkovyPocetCisel.Text)
            Dim cisla = soucet.TextBox1.Text.Split({vbCrLf}, StringSplitOptions.None)
            ' There is one line for each number from 0 to 36, so a line's index is its number.
            Assert.Equal(37, cisla.Length)
            Assert.Equal("26:" & t & "2" & t & "33,3%", cisla(26))
            Assert.Equal("1:" & t & "0" & t & "0%", cisla(1))

            ' Counts are grouped by thousands.
            klikni(r, Enumerable.Repeat(1, 994).ToArray())
            r.naplnSoucet(soucet)
            ' ChrW(160) is the no-break space that Czech formatting puts between thousands.
            Assert.Equal("Celkem:" & t & "1" & ChrW(160) & "000", soucet.TextBox_celkovyPocetCisel.Text)

            ' OK closes the summary.
            soucet.Show()
            soucet.Button_ok.PerformClick()
            Assert.True(soucet.IsDisposed)
        Finally
            ' Restoring the culture keeps later tests on the culture they started with.
            Threading.Thread.CurrentThread.CurrentCulture = kultura
        End Try
    End Sub
End Class
