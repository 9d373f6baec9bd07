''' <summary>
''' Main application window, which hosts the roulette panel and the betting-system panels in
''' FlowLayoutPanel1. On load it gives deklarace.ad its version-check settings, runs the update
''' check and start, and offers to open the website if aktualizaceJe comes back true. It then
''' restores the saved language and applies it, and disables import and export when
''' deklarace._security.je is False. The menu items add or remove system panels through
''' nactiControls, and the language items call zmenJazyk. All shared objects and the current
''' language live in deklarace; closing the form writes the language back to My.Settings.
''' </summary>
Public Class FormHlavni
    Private Sub FormHlavni_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The language saved here is read from deklarace.vybranyJazyk, which zmenJazyk updates on
        ' every switch, so the last language chosen in the session is what is stored.
        deklarace.ad.PosledniSPusteniDnesniDatum()
        My.Settings.vybranyJazyk = deklarace.vybranyJazyk
    End Sub

    Private Sub FormHlavni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These three values are assigned first so they are already set when zjistiAktualizaci and
        ' start run.
        deklarace.ad.VerzeJakaMaByt = "1.00"
        deklarace.ad.SouborSVerzi = "C:\verzeRu.txt"
        deklarace.ad.souborNaWWW = "http://www.roulettehelp.example/verzeRu.txt"
        deklarace.ad.zjistiAktualizaci()
        deklarace.ad.start()
        ' aktualizaceJe is read only after both calls have finished. Answering Yes opens the site
        ' in the default browser through Process.Start; No just continues loading.
        If deklarace.ad.aktualizaceJe Then
            If MsgBox("Přejít na stránku www.roulettehelp.example," & vbNewLine & _
                      "kde je k dispozici nová verze " & deklarace.ad.verzeJakaJeAktualni, MsgBoxStyle.YesNo, "Nová verze") = MsgBoxResult.Yes Then
                System.Diagnostics.Process.Start("http://roulettehelp.example")
            End If
        End If
        ' The roulette panel is added before any system panel, so it always sits first in the flow
        ' layout.
        FlowLayoutPanel1.Controls.Add(deklarace._cRuleta)
        ' A stored value other than jazyk.cesky or jazyk.anglicky matches no Case in zmenJazyk, so the
        ' form keeps its designer texts.
        deklarace.vybranyJazyk = My.Settings.vybranyJazyk
        ' zmenJazyk already forwards the language to _cRuleta and to every system panel, so the
        ' next line passes the same value to _cRuleta a second time.
        zmenJazyk(deklarace.vybranyJazyk)
        deklarace._cRuleta.zmenJazyk(deklarace.vybranyJazyk)
        ' When je is False, both the import button and the export button are disabled and given
        ' the same tooltip; otherwise they keep their designer state.
        If deklarace._security.je = False Then
            ToolStripButton1.Enabled = False
            ToolStripButton1.ToolTipText = "Jen pro registrované"
            ToolStripButtonExport.Enabled = False
            ToolStripButtonExport.ToolTipText = "Jen pro registrované"
        End If
    End Sub

    ''' <summary>
    ''' jakySender is typed as Object, so Checked is resolved at run time and the sender must expose
    ''' that property. When it is unchecked, panels are removed by comparing Name with jmeno, so
    ''' jmeno must match the panel's Name exactly. When it is checked, the panel object itself is
    ''' added to the end of the flow layout.
    ''' </summary>
    Sub nactiControls(ByVal jakySender As Object, ByVal jmeno As String, ByVal _cControls As Object)
        If jakySender.Checked = False Then
            For Each c As Control In FlowLayoutPanel1.Controls
                If c.Name = jmeno Then
                    FlowLayoutPanel1.Controls.Remove(c)
                End If
            Next
        Else
            FlowLayoutPanel1.Controls.Add(_cControls)
        End If
    End Sub

    ''' <summary>
    ''' Each menu handler below passes its own sender, the Name its panel is matched by, and the
    ''' shared panel instance held in deklarace.
    ''' </summary>
    Private Sub VelkýMartingaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VelkýMartingaleToolStripMenuItem.Click
        nactiControls(sender, "velkyMartingale", deklarace._cVelkyMartingale)
    End Sub
    Private Sub DAlembertToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAlembertToolStripMenuItem.Click
        nactiControls(sender, "dalembert", deklarace._cDalembert)
    End Sub
    Private Sub ToolStripNaVzestup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripNaVzestup.Click
        nactiControls(sender, "martingale", deklarace._cMartingale)
    End Sub
    Private Sub AntiMartingaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AntiMartingaleToolStripMenuItem.Click
        nactiControls(sender, "antiMartingale", deklarace._cAntiMantingale)
    End Sub
    Private Sub FibonacciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FibonacciToolStripMenuItem.Click
        nactiControls(sender, "fibonacci", deklarace._cFibonacci)
    End Sub
    Private Sub AntiFibonacciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AntiFibonacciToolStripMenuItem.Click
        nactiControls(sender, "antiFibonacci", deklarace._cAntiFibonacci)
    End Sub
    Private Sub AntiDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AntiDToolStripMenuItem.Click
        nactiControls(sender, "antiDalembert", deklarace._cAntiDalembert)
    End Sub
    Private Sub OscarsGrindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OscarsGrindToolStripMenuItem.Click
        nactiControls(sender, "oscar", deklarace._cOscar)
    End Sub
    Private Sub Nahoru2DolůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nahoru2DolůToolStripMenuItem.Click
        nactiControls(sender, "dveNahoruDveDolu", deklarace._cdveNahoruDveDolu)
    End Sub


    ''' <summary>
    ''' Close raises FormClosing, so quitting from the toolbar also saves the language.
    ''' </summary>
    Private Sub ToolStripKonec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripKonec.Click
        Me.Close()
    End Sub
    Private Sub ToolStripVzkazy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripVzkazy.Click
        System.Diagnostics.Process.Start("http://roulettehelp.example/vzkazy.html")
    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://roulettehelp.example/forum/index.php")
    End Sub
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        System.Diagnostics.Process.Start("http://wagerforum.example/forum")
    End Sub

    ''' <summary>
    ''' The menu click applies the language at once; it is written to My.Settings only when the form
    ''' closes.
    ''' </summary>
    Private Sub ČeskyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ČeskyToolStripMenuItem.Click
        zmenJazyk(deklarace.jazyk.cesky)
    End Sub

    Private Sub AnglickyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnglickyToolStripMenuItem.Click
        zmenJazyk(deklarace.jazyk.anglicky)
    End Sub

    ''' <summary>
    ''' jazyk.cesky selects Czech and jazyk.anglicky English. It stores the choice in
    ''' deklarace.vybranyJazyk and passes it on to the roulette and system panels.
    ''' </summary>
    Sub zmenJazyk(ByVal jaky As Byte)
        ' The Byte is compared with the deklarace.jazyk members. A value that matches neither Case
        ' still falls through to the forwarding calls after End Select.
        Select Case jaky
            Case deklarace.jazyk.cesky
                deklarace.vybranyJazyk = deklarace.jazyk.cesky
                ' The title joins the localized Ruleta string with the Verze resource.
                Me.Text = My.Resources.jCesky.Ruleta & My.Resources.jCesky.Verze
                ToolStripButton_jazyk.Text = My.Resources.jCesky.Jazyk
                ToolStripVzkazy.Text = My.Resources.jCesky.Vzkazy
                ToolStripSpekulace.Text = My.Resources.jCesky.Systemy
                ToolStripKonec.Text = My.Resources.jCesky.Konec
                deklarace._cRuleta.LabelSystem.Text = My.Resources.jCesky.Ruleta
                deklarace._cRuleta.VymažToolStripMenuItem.Text = My.Resources.jCesky.Vymaž
                deklarace._cRuleta.UložČíslaToolStripMenuItem.Text = My.Resources.jCesky.UlozCisla
            Case deklarace.jazyk.anglicky
                deklarace.vybranyJazyk = deklarace.jazyk.anglicky
                Me.Text = My.Resources.jAnglicky.Ruleta & My.Resources.jCesky.Verze
                ToolStripButton_jazyk.Text = My.Resources.jAnglicky.Jazyk
                ToolStripVzkazy.Text = My.Resources.jAnglicky.Vzkazy
                ToolStripSpekulace.Text = My.Resources.jAnglicky.Systemy
                ToolStripKonec.Text = My.Resources.jAnglicky.Konec
                deklarace._cRuleta.LabelSystem.Text = My.Resources.jAnglicky.Ruleta
                deklarace._cRuleta.VymažToolStripMenuItem.Text = My.Resources.jAnglicky.Vymaž
                deklarace._cRuleta.UložČíslaToolStripMenuItem.Text = My.Resources.jAnglicky.UlozCisla
        End Select
        ' This runs for every value of jaky, including values that matched no Case, so the panels
        ' can receive a language the form itself ignored.
        deklarace._cRuleta.zmenJazyk(jaky)
        ' systemy() supplies the panels to relabel, and each one is typed as panelSystemu.
        For Each panel As panelSystemu In deklarace._cRuleta.systemy()
            panel.zmenJazyk(jaky)
        Next
    End Sub

    ''' <summary>
    ''' The toolbar buttons reuse the roulette panel's own menu handlers, passing sender and e
    ''' straight through, so import and export behave the same from either place.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        deklarace._cRuleta.NačtiČíslaToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ToolStripButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonExport.Click
        deklarace._cRuleta.UložČíslaToolStripMenuItem_Click(sender, e)
    End Sub
End Class
