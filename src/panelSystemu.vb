''' <summary>
''' The layout that the nine system panels share: the first bet and the length of a series, and a
''' row for each even-money bet (in the order of deklarace.typ) with its next bet, the step of its
''' series, the profit of the series and the total profit. The system object is late bound: the
''' systems have these members in common, not a base class.
''' </summary>
Public Class panelSystemu
    Private m_system As Object

    Public Sub New(ByVal system As Object, ByVal jmeno As String, ByVal nazev As String, ByVal pozadi As Image)
        InitializeComponent()
        m_system = system
        Me.Name = jmeno
        LabelSystem.Text = nazev
        Me.BackgroundImage = pozadi
        nastavSazky()
    End Sub

    ''' <summary>
    ''' Gives all six rows the first bet and the length of a series, and starts the system anew.
    ''' </summary>
    Private Sub nastavSazky() Handles NumericUpDownSazka.ValueChanged, NumericUpDownSerie.ValueChanged
        ' The designer's values raise this before the system is set.
        If m_system Is Nothing Then Return
        Dim hra As Array = m_system.hra
        For i As Integer = deklarace.typ.cervena To deklarace.typ.vysoka
            ' The rows are structures: change a copy and put it back.
            Dim radek As Object = hra.GetValue(i)
            radek.zakladniSazka = NumericUpDownSazka.Value
            radek.ZakladniSerie = NumericUpDownSerie.Value
            hra.SetValue(radek, i)
        Next
        vynulujVse()
    End Sub

    ''' <summary>
    ''' Runs the system for a drawn number and shows the new bets.
    ''' </summary>
    Public Sub vypoctiTah(ByVal cislo As Byte)
        m_system.vylosovaneCislo = cislo
        m_system.vypoctiTah()
        zobraz()
    End Sub

    ''' <summary>
    ''' Sets the system back to its start.
    ''' </summary>
    Public Sub vynulujVse()
        m_system.vynulujVse()
        zobraz()
    End Sub

    Private Sub zobraz()
        For i As Integer = deklarace.typ.cervena To deklarace.typ.vysoka
            Dim radek As Object = m_system.hra(i)
            ListViewHra.Items(i).SubItems(1).Text = radek.serieSazka
            ListViewHra.Items(i).SubItems(2).Text = radek.serieAktualni
            ListViewHra.Items(i).SubItems(3).Text = radek.serieProfit
            ListViewHra.Items(i).SubItems(4).Text = radek.celkemProfit
        Next
    End Sub

    ''' <summary>
    ''' jazyk.cesky selects Czech and jazyk.anglicky English.
    ''' </summary>
    Sub zmenJazyk(ByVal jaky As Byte)
        Select Case jaky
            Case deklarace.jazyk.cesky
                LabelPrvniSazka.Text = My.Resources.jCesky.PrvniSazka
                LabelKolikSerii.Text = My.Resources.jCesky.KolikSerii
                ColumnHeaderSerie.Text = My.Resources.jCesky.HranaSerie
                ColumnHeaderProfit.Text = My.Resources.jCesky.ProfitVSerii
                ColumnHeaderCelkem.Text = My.Resources.jCesky.CelkovyZisk
                ListViewHra.Items(deklarace.typ.cervena).Text = My.Resources.jCesky.Cervena
                ListViewHra.Items(deklarace.typ.cerna).Text = My.Resources.jCesky.Cerna
                ListViewHra.Items(deklarace.typ.licha).Text = My.Resources.jCesky.Licha
                ListViewHra.Items(deklarace.typ.suda).Text = My.Resources.jCesky.Suda
            Case deklarace.jazyk.anglicky
                LabelPrvniSazka.Text = My.Resources.jAnglicky.PrvniSazka
                LabelKolikSerii.Text = My.Resources.jAnglicky.KolikSerii
                ColumnHeaderSerie.Text = My.Resources.jAnglicky.HranaSerie
                ColumnHeaderProfit.Text = My.Resources.jAnglicky.ProfitVSerii
                ColumnHeaderCelkem.Text = My.Resources.jAnglicky.CelkovyZisk
                ListViewHra.Items(deklarace.typ.cervena).Text = My.Resources.jAnglicky.Cervena
                ListViewHra.Items(deklarace.typ.cerna).Text = My.Resources.jAnglicky.Cerna
                ListViewHra.Items(deklarace.typ.licha).Text = My.Resources.jAnglicky.Licha
                ListViewHra.Items(deklarace.typ.suda).Text = My.Resources.jAnglicky.Suda
        End Select
    End Sub
End Class
