''' <summary>
''' The roulette panel: a button for each number of the wheel, the drawn numbers (newest first) and
''' a menu to clear, save and load them. Every drawn number goes to all nine system panels, shown or
''' not.
''' </summary>
Public Class ruleta

    Public Sub New()
        InitializeComponent()
        ' Zero across the top, then 1 to 36 in rows of three as on the table. The art is blank, so
        ' each button also shows its number.
        For cislo As Byte = 0 To 36
            Dim tlacitko As New Button
            tlacitko.Name = "Button" & cislo
            tlacitko.Text = cislo
            tlacitko.Tag = cislo
            tlacitko.Image = My.Resources.ResourceManager.GetObject(Format(cislo, "00"))
            tlacitko.ContextMenuStrip = ContextMenuStrip1
            If cislo = 0 Then
                tlacitko.SetBounds(3, 22, 102, 22)
            Else
                tlacitko.SetBounds(3 + ((cislo - 1) Mod 3) * 34, 22 + ((cislo + 2) \ 3) * 22, 34, 22)
            End If
            AddHandler tlacitko.Click, AddressOf Cislo_Click
            Me.Controls.Add(tlacitko)
        Next
    End Sub

    Private Sub ruleta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Saving and loading are for registered copies, as the toolbar's Import and Export.
        UložČíslaToolStripMenuItem.Enabled = deklarace._security.je
        NačtiČíslaToolStripMenuItem.Enabled = deklarace._security.je
    End Sub

    Private Sub Cislo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        zapisCislo(sender.Tag)
    End Sub

    ''' <summary>
    ''' Records a drawn number: at the top of the list, and in every system panel.
    ''' </summary>
    Sub zapisCislo(ByVal cislo As Byte)
        ListBoxCisla.Items.Insert(0, cislo)
        For Each panel As panelSystemu In systemy()
            panel.vypoctiTah(cislo)
        Next
    End Sub

    Function systemy() As panelSystemu()
        Return New panelSystemu() {deklarace._cMartingale, deklarace._cVelkyMartingale, deklarace._cAntiMantingale, _
            deklarace._cDalembert, deklarace._cAntiDalembert, deklarace._cFibonacci, deklarace._cAntiFibonacci, _
            deklarace._cOscar, deklarace._cdveNahoruDveDolu}
    End Function

    Private Sub VymažToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VymažToolStripMenuItem.Click
        ListBoxCisla.Items.Clear()
        For Each panel As panelSystemu In systemy()
            panel.vynulujVse()
        Next
    End Sub

    Public Sub UložČíslaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UložČíslaToolStripMenuItem.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ulozCisla(SaveFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Writes the drawn numbers, oldest first, one a line.
    ''' </summary>
    Sub ulozCisla(ByVal soubor As String)
        Dim radky As New List(Of String)
        For Each cislo As Byte In ListBoxCisla.Items
            radky.Insert(0, cislo)
        Next
        IO.File.WriteAllLines(soubor, radky)
    End Sub

    Public Sub NačtiČíslaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NačtiČíslaToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            nactiCisla(OpenFileDialog1.FileName)
            Dim soucet As New Form_SoucetPoImportu
            naplnSoucet(soucet)
            soucet.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Draws every line of the file that holds a whole number from 0 to 36; other lines are skipped.
    ''' </summary>
    Sub nactiCisla(ByVal soubor As String)
        Dim cislo As Integer
        For Each radek As String In IO.File.ReadAllLines(soubor)
            If Integer.TryParse(radek, cislo) AndAlso cislo >= 0 AndAlso cislo <= 36 Then zapisCislo(cislo)
        Next
    End Sub

    ''' <summary>
    ''' Fills the import summary from all the numbers now drawn.
    ''' </summary>
    Sub naplnSoucet(ByVal soucet As Form_SoucetPoImportu)
        Dim p As deklarace.pocet
        Dim sestice(7) As Integer
        Dim cisla(36) As Integer
        Dim tah As New urciTah
        For Each cislo As Byte In ListBoxCisla.Items
            tah.vylosovaneCislo = cislo
            cisla(cislo) = cisla(cislo) + 1
            sestice(tah.jeSectice()) = sestice(tah.jeSectice()) + 1
            If tah.jeNula() Then p.nul = p.nul + 1
            If tah.jeCerna() Then p.cerna = p.cerna + 1
            If tah.jeSude() Then p.suda = p.suda + 1
            If tah.jeNizka() Then p.nizka = p.nizka + 1
            If tah.jeSloupec1() Then p.sloupec1 = p.sloupec1 + 1
            If tah.jeSloupec2() Then p.sloupec2 = p.sloupec2 + 1
            If tah.jeSloupec3() Then p.sloupec3 = p.sloupec3 + 1
            Select Case tah.jeTretina()
                Case 1 : p.tretina1 = p.tretina1 + 1
                Case 2 : p.tretina2 = p.tretina2 + 1
                Case 3 : p.tretina3 = p.tretina3 + 1
            End Select
        Next

        Dim n As Integer = ListBoxCisla.Items.Count
        soucet.TextBox_zakladni.Text = radek("Černá", p.cerna, n) & vbCrLf & radek("Červená", n - p.nul - p.cerna, n) & vbCrLf & vbCrLf & _
            radek("Lichá", n - p.nul - p.suda, n) & vbCrLf & radek("Sudá", p.suda, n) & vbCrLf & vbCrLf & _
            radek("Nízká", p.nizka, n) & vbCrLf & radek("Vysoká", n - p.nul - p.nizka, n)
        soucet.TextBox_sloupce.Text = radek("1.", p.sloupec1, n) & vbCrLf & radek("2.", p.sloupec2, n) & vbCrLf & radek("3.", p.sloupec3, n)
        soucet.TextBox_tretina.Text = radek("1-12", p.tretina1, n) & vbCrLf & radek("13-24", p.tretina2, n) & vbCrLf & radek("25-36", p.tretina3, n)
        soucet.TextBox_sestice.Text = String.Join(vbCrLf, Enumerable.Range(1, 6).Select(Function(i) radek(i * 6 - 5 & "-" & i * 6, sestice(i), n)))
        soucet.TextBox_nula.Text = radek("0", p.nul, n)
        soucet.TextBox_celkovyPocetCisel.Text = "Celkem:" & vbTab & Format(n, "#,##0")
        soucet.TextBox1.Text = String.Join(vbCrLf, Enumerable.Range(0, 37).Select(Function(i) radek(i, cisla(i), n)))
    End Sub

    ''' <summary>
    ''' One line of the summary: name and colon, tab, count, tab, share of all n numbers in per cent.
    ''' </summary>
    Private Function radek(ByVal nazev As String, ByVal pocet As Integer, ByVal n As Integer) As String
        Return nazev & ":" & vbTab & Format(pocet, "#,##0") & vbTab & Format(If(n = 0, 0, pocet / n * 100), "0.#") & "%"
    End Function

    Private Sub NápovědaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NápovědaToolStripMenuItem.Click
        FormNapoveda.ShowDialog()
    End Sub

    ''' <summary>
    ''' jazyk.cesky selects Czech and jazyk.anglicky English, for the texts that
    ''' FormHlavni.zmenJazyk leaves.
    ''' </summary>
    Sub zmenJazyk(ByVal jaky As Byte)
        Select Case jaky
            Case deklarace.jazyk.cesky
                NačtiČíslaToolStripMenuItem.Text = My.Resources.jCesky.NactiCisla
                NápovědaToolStripMenuItem.Text = My.Resources.jCesky.Nápověda
                OpenFileDialog1.Title = My.Resources.jCesky.ImportCisel
            Case deklarace.jazyk.anglicky
                NačtiČíslaToolStripMenuItem.Text = My.Resources.jAnglicky.NactiCisla
                NápovědaToolStripMenuItem.Text = My.Resources.jAnglicky.Nápověda
                OpenFileDialog1.Title = My.Resources.jAnglicky.ImportCisel
        End Select
    End Sub
End Class
