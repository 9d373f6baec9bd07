''' <summary>
''' The version check at start, against a version file given as a file:// URL.
''' </summary>
Public Class AktualizaceTesty

    <Fact>
    Public Sub StejnaVerzeNeniAktualizaceJinaAno()
        ' A new random folder under the temp path keeps each run's files apart from any other run.
        Dim slozka = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim zdroj = IO.Path.Combine(slozka, "zdroj.txt")
        Dim a As New Aktualizace1
        a.VerzeJakaMaByt = "1.00"
        a.SouborSVerzi = IO.Path.Combine(slozka, "verzeRu.txt")
        a.souborNaWWW = New Uri(zdroj).AbsoluteUri

        ' The version equals VerzeJakaMaByt, so there is no update, and the check itself succeeds.
        IO.File.WriteAllText(zdroj, "1.00 1105")
        a.zjistiAktualizaci()
        Assert.False(a.aktualizaceJe)
        Assert.False(a.aktualizaceNelzeZjistit)
        ' The copy at SouborSVerzi does not remain after the check.
        Assert.False(IO.File.Exists(a.SouborSVerzi))

        IO.File.WriteAllText(zdroj, "1.02 3127")
        a.zjistiAktualizaci()
        Assert.True(a.aktualizaceJe)
        Assert.Equal("1.02", a.verzeJakaJeAktualni)
        ' The assertion expects the number after the version to give 3, 12 and 7 for these three
        ' fields.
        Assert.Equal(New Byte() {3, 12, 7}, {a.nacistWWW, a.generujMax, a.generujMin})
        Assert.False(IO.File.Exists(a.SouborSVerzi))

        ' No version file: the user answers No and the program goes on without an update.
        IO.File.Delete(zdroj)
        ' The check asks a question and waits for the answer. The timer ticks while the box is
        ' open and clicks every button labelled No.
        Dim casovac As New Timer With {.Interval = 200}
        AddHandler casovac.Tick, Sub()
                                     For Each tlacitko In Application.OpenForms.Cast(Of Form)().SelectMany(Function(f) f.Controls.OfType(Of Button)()).Where(Function(b) b.Text = "No").ToList()
                                         tlacitko.PerformClick()
                                     Next
                                 End Sub
        casovac.Start()
        a.zjistiAktualizaci()
        casovac.Stop()
        Assert.True(a.aktualizaceNelzeZjistit)
        Assert.False(a.aktualizaceJe)
    End Sub

    <Fact>
    Public Sub NeregistrovanaKopieUkazeOznameni()
        ' The notice is expected only in an unregistered copy, so the test requires that first.
        Assert.False(deklarace._security.je)
        Dim ukazano As Boolean
        Dim casovac As New Timer With {.Interval = 200}
        AddHandler casovac.Tick, Sub()
                                     Dim oznameni = Application.OpenForms.OfType(Of about)().FirstOrDefault()
                                     If oznameni IsNot Nothing Then
                                         ukazano = True
                                         oznameni.Close()
                                     End If
                                 End Sub
        casovac.Start()
        ' start does not return while the notice is open, so the timer both detects the notice and
        ' closes it.
        deklarace.ad.start()
        casovac.Stop()
        Assert.True(ukazano)
    End Sub
End Class
