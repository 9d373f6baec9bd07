''' <summary>
''' Holds the program-wide shared state: the chosen language, the bet types used as array indexes, a
''' counter structure, and one instance of each betting system plus the licence check and the update
''' checker. Aktualizace1.start reads _security to decide whether to show the about form.
''' </summary>
Module deklarace


    Enum jazyk
        cesky = 1
        anglicky = 2
    End Enum

    Public vybranyJazyk As Byte

    Structure pocet
        Dim nul As Integer
        Dim cerna As Integer
        Dim suda As Integer
        Dim nizka As Integer
        Dim sloupec1 As Integer
        Dim sloupec2 As Integer
        Dim sloupec3 As Integer
        Dim tretina1 As Integer
        Dim tretina2 As Integer
        Dim tretina3 As Integer
    End Structure

    ''' <summary>
    ''' Values 0-5 index the hra(6) arrays of the system classes, so entry 6 of those arrays is
    ''' never addressed through this enum.
    ''' </summary>
    Enum typ
        cervena = 0
        cerna = 1
        licha = 2
        suda = 3
        nizka = 4
        vysoka = 5
    End Enum

    Public _cMartingale As New martingale
    Public _cDalembert As New dalembert
    Public _cRuleta As New ruleta
    Public _cVelkyMartingale As New velkyMartingale
    Public _cAntiMantingale As New antiMartingale
    Public _cFibonacci As New fibonacci
    Public _cPrispejte As New prispejte
    Public _cAntiFibonacci As New antiFibonacci
    Public _cAntiDalembert As New antiDalembert
    Public _cOscar As New oscar
    Public _cdveNahoruDveDolu As New dveNahoruDveDolu
    Public _security As New security1
    Public ad As New Aktualizace1
    Public pocitadloCisel As Byte = 0
End Module
