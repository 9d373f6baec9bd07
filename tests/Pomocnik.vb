''' <summary>
''' The roulette panel of deklarace on a shown form, as the main window holds it, with its numbers
''' cleared; and a system panel's row as it reads.
''' </summary>
Module Pomocnik
    Private okno As Form

    Function vycistenaRuleta() As ruleta
        If okno Is Nothing Then
            okno = New Form
            okno.Controls.Add(deklarace._cRuleta)
            okno.Show()
        End If
        deklarace._cRuleta.VymažToolStripMenuItem.PerformClick()
        Return deklarace._cRuleta
    End Function

    ''' <summary>The next bet, the step of the series, its profit and the total profit.</summary>
    Function radek(ByVal panel As panelSystemu, ByVal jaka As Integer) As String
        Dim r = panel.ListViewHra.Items(jaka)
        Return String.Join(" ", r.SubItems(1).Text, r.SubItems(2).Text, r.SubItems(3).Text, r.SubItems(4).Text)
    End Function
End Module
