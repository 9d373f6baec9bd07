''' <summary>
''' The main window: languages, the Systémy menu and Konec.
''' </summary>
Public Class FormHlavniTesty

    <Fact>
    Public Sub AnglickyACesky()
        ' The panels come from deklarace and are shared by all tests. This test therefore ends in
        ' Czech, leaving the texts the other tests read.
        Dim f As New FormHlavni
        Dim panely = deklarace._cRuleta.systemy()
        f.zmenJazyk(deklarace.jazyk.anglicky)
        ' FormHlavni.zmenJazyk also renames the roulette panel's title and menu items, not only
        ' the form's own texts.
        Assert.Equal({"Roulette 1.00", "Systems", "Exit", "Roulette", "Clear", "Save numbers", "Loading numbers", "Help"},
                     {f.Text, f.ToolStripSpekulace.Text, f.ToolStripKonec.Text, deklarace._cRuleta.LabelSystem.Text, deklarace._cRuleta.VymažToolStripMenuItem.Text,
                      deklarace._cRuleta.UložČíslaToolStripMenuItem.Text, deklarace._cRuleta.NačtiČíslaToolStripMenuItem.Text, deklarace._cRuleta.NápovědaToolStripMenuItem.Text})
        ' Items(0) is the red row, the first bet in the row order.
        Assert.All(panely, Sub(p) Assert.Equal({"1st bet is:", "Series played", "Red"}, {p.LabelPrvniSazka.Text, p.ColumnHeaderSerie.Text, p.ListViewHra.Items(0).Text}))
        f.zmenJazyk(deklarace.jazyk.cesky)
        Assert.Equal({"Ruleta 1.00", "Systémy", "Konec", "Ruleta", "Vymaž", "Ulož čísla", "Načtení čísel", "Nápověda"},
                     {f.Text, f.ToolStripSpekulace.Text, f.ToolStripKonec.Text, deklarace._cRuleta.LabelSystem.Text, deklarace._cRuleta.VymažToolStripMenuItem.Text,
                      deklarace._cRuleta.UložČíslaToolStripMenuItem.Text, deklarace._cRuleta.NačtiČíslaToolStripMenuItem.Text, deklarace._cRuleta.NápovědaToolStripMenuItem.Text})
        Assert.All(panely, Sub(p) Assert.Equal({"1. sázka je:", "Hraná série", "Červená"}, {p.LabelPrvniSazka.Text, p.ColumnHeaderSerie.Text, p.ListViewHra.Items(0).Text}))
    End Sub

    <Fact>
    Public Sub SystemyZapnoutAVypnout()
        Dim f As New FormHlavni
        ' The menu items are listed in the order in which ruleta.systemy returns the panels, so
        ' index i pairs each item with its panel.
        Dim polozky = {f.ToolStripNaVzestup, f.VelkýMartingaleToolStripMenuItem, f.AntiMartingaleToolStripMenuItem, f.DAlembertToolStripMenuItem,
                       f.AntiDToolStripMenuItem, f.FibonacciToolStripMenuItem, f.AntiFibonacciToolStripMenuItem, f.OscarsGrindToolStripMenuItem, f.Nahoru2DolůToolStripMenuItem}
        Dim panely = deklarace._cRuleta.systemy()
        For i = 0 To 8
            ' The first click adds the panel to FlowLayoutPanel1 and the second removes it, so
            ' every panel ends hidden again.
            polozky(i).PerformClick()
            Assert.Contains(panely(i), f.FlowLayoutPanel1.Controls.Cast(Of Control)())
            polozky(i).PerformClick()
            Assert.DoesNotContain(panely(i), f.FlowLayoutPanel1.Controls.Cast(Of Control)())
        Next
    End Sub

    <Fact>
    Public Sub KonecUlozJazyk()
        Dim f As New FormHlavni
        ' Reading Handle creates the window before Konec is clicked.
        Dim okno = f.Handle
        f.zmenJazyk(deklarace.jazyk.anglicky)
        f.ToolStripKonec.PerformClick()
        ' Konec stores the chosen language in the user settings.
        Assert.Equal(CByte(deklarace.jazyk.anglicky), WindowsApplication1.My.MySettings.Default.vybranyJazyk)
        ' Switching back to Czech leaves the shared panels in the language the other tests expect.
        f.zmenJazyk(deklarace.jazyk.cesky)
    End Sub
End Class
