''' <summary>
''' urciTah's rules, on which the systems and the import summary rest.
''' </summary>
Public Class UrciTahTesty

    ''' <summary>
    ''' Builds a urciTah with only vylosovaneCislo set, so each check depends on the drawn number
    ''' alone.
    ''' </summary>
    Private Function tah(ByVal cislo As Byte) As urciTah
        Dim t As New urciTah
        t.vylosovaneCislo = cislo
        Return t
    End Function

    ''' <summary>
    ''' Each row gives a number and its expected flags and group indexes; for example, 13 expects
    ''' column 1, tretina 2, sestice 3 and trojice 5, while 0 expects no column and the values 4, 7
    ''' and 7.
    ''' </summary>
    <Theory>
    <InlineData(0, False, False, False, 0, 4, 7, 7)>
    <InlineData(1, False, False, True, 1, 1, 1, 1)>
    <InlineData(2, True, True, True, 2, 1, 1, 1)>
    <InlineData(3, False, False, True, 3, 1, 1, 1)>
    <InlineData(10, True, True, True, 1, 1, 2, 4)>
    <InlineData(11, True, False, True, 2, 1, 2, 4)>
    <InlineData(12, False, True, True, 3, 1, 2, 4)>
    <InlineData(13, True, False, True, 1, 2, 3, 5)>
    <InlineData(18, False, True, True, 3, 2, 3, 6)>
    <InlineData(19, False, False, False, 1, 2, 4, 7)>
    <InlineData(24, True, True, False, 3, 2, 4, 8)>
    <InlineData(25, False, False, False, 1, 3, 5, 9)>
    <InlineData(29, True, False, False, 2, 3, 5, 10)>
    <InlineData(34, False, True, False, 1, 3, 6, 12)>
    <InlineData(36, False, True, False, 3, 3, 6, 12)>
    Public Sub BarvaParitaPolovinaSloupecTretinaSesticeTrojice(ByVal cislo As Byte, ByVal cerna As Boolean, ByVal suda As Boolean, ByVal nizka As Boolean,
                                                              ByVal sloupec As Integer, ByVal tretina As Integer, ByVal sestice As Integer, ByVal trojice As Integer)
        Dim t = tah(cislo)
        Assert.Equal(cislo = 0, t.jeNula())
        Assert.Equal(cerna, t.jeCerna())
        Assert.Equal(suda, t.jeSude())
        Assert.Equal(nizka, t.jeNizka())
        ' Comparing all three column flags at once requires the listed column to be the only true
        ' one; a sloupec of 0 requires all three to be false.
        Assert.Equal({sloupec = 1, sloupec = 2, sloupec = 3}, {t.jeSloupec1(), t.jeSloupec2(), t.jeSloupec3()})
        Assert.Equal(tretina, CInt(t.jeTretina()))
        Assert.Equal(sestice, CInt(t.jeSectice()))
        Assert.Equal(trojice, CInt(t.jeTrojice()))
    End Sub

    <Fact>
    Public Sub KazdaSazkaKryjePolovinuCisel()
        ' Zero is left out, so the counts below cover only 1 to 36.
        Dim cisla = Enumerable.Range(1, 36).Select(Function(c) tah(c)).ToList()
        Assert.Equal(18, cisla.Where(Function(t) t.jeCerna()).Count())
        Assert.Equal(18, cisla.Where(Function(t) t.jeSude()).Count())
        Assert.Equal(18, cisla.Where(Function(t) t.jeNizka()).Count())
        ' Every number from 1 to 36 must fall in exactly one column.
        Assert.All(cisla, Sub(t) Assert.Equal(1, {t.jeSloupec1(), t.jeSloupec2(), t.jeSloupec3()}.Count(Function(b) b)))
    End Sub

    <Fact>
    Public Sub PrimeMapovaniANulaNevyhravaNic()
        ' 1 is red, odd and low; 36 red, even and high.
        Assert.Equal({True, False, True, False, True, False}, Enumerable.Range(0, 6).Select(Function(j) tah(1).vyhrava(j)))
        ' Read with the comment above, indexes 0 to 5 of vyhrava pair up as red, black, odd, even,
        ' low and high, one pair per bet.
        Assert.Equal({True, False, False, True, False, True}, Enumerable.Range(0, 6).Select(Function(j) tah(36).vyhrava(j)))
        ' Zero must lose on all six indexes.
        Assert.Equal({False, False, False, False, False, False}, Enumerable.Range(0, 6).Select(Function(j) tah(0).vyhrava(j)))
    End Sub
End Class
