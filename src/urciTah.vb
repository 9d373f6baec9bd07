''' <summary>
''' Classifies one roulette result held in tah (0–36) into the usual bet groups: colour, parity, low
''' or high, column, dozen, six-number line and row of three. Every check reads the same public
''' field, set directly or through vylosovaneCislo, so it must be assigned before any method is
''' called. Zero fails each boolean test and gets a sentinel from the Byte-returning methods.
''' vyhrava combines the colour, parity and low checks to settle the even-money bets.
''' </summary>
Public Class urciTah
    ''' <summary>
    ''' Black numbers; any value from 1 to 36 not listed here is treated as red by vyhrava.
    ''' </summary>
    Private byteCerna() As Byte = {2, 4, 6, 8, 10, 11, 13, 15, 17, 20, 22, 24, 26, 28, 29, 31, 33, 35}
    Public tah As Byte

    Property vylosovaneCislo()
        Get
            Return tah
        End Get
        Set(ByVal value)
            tah = value
        End Set
    End Property

    Public Function jeCerna() As Boolean
        If tah = 0 Then Return False
        Dim i As Byte
        ' Scans all 18 entries; for example, tah 13 matches at index 6.
        For i = 0 To 17
            If byteCerna(i) = tah Then Return True
        Next i
        Return False
    End Function

    Public Function jeSude() As Boolean

        If tah = 0 Then Return False
        ' Compares the division with its truncation to test divisibility: 7/2 = 3.5 is not 3, so 7
        ' is odd.
        Select Case (tah / 2 = Fix(tah / 2)) : Case True
                Return True
            Case Else
                Return False

        End Select

    End Function
    Public Function jeNula() As Boolean
        Select Case tah = 0 : Case True
                Return True
            Case Else
                Return False
        End Select

    End Function
    Public Function jeNizka() As Boolean
        If tah = 0 Then Return False
        Select Case (tah < 19 And tah > 0) : Case True
                Return True
            Case Else
                Return False

        End Select

    End Function
    Public Function jeSloupec1() As Boolean
        If tah = 0 Then Return False
        ' Column 1 holds 1, 4, 7 and so on; adding 2 turns each into a multiple of 3, such as 4+2
        ' = 6.
        Select Case (tah + 2) / 3 = Fix((tah + 2) / 3) : Case True
                Return True
            Case Else
                Return False

        End Select

    End Function
    Public Function jeSloupec2() As Boolean
        If tah = 0 Then Return False
        ' Column 2 holds 2, 5, 8 and so on; adding 1 gives a multiple of 3, such as 5+1 = 6.
        Select Case (tah + 1) / 3 = Fix((tah + 1) / 3) : Case True
                Return True
            Case Else
                Return False

        End Select

    End Function
    Public Function jeSloupec3() As Boolean
        If tah = 0 Then Return False
        Select Case (tah / 3 = Fix(tah / 3)) : Case True
                Return True
            Case Else
                Return False

        End Select

    End Function
    Public Function jeTretina() As Byte

        Select Case (tah)
            Case 1 To 12 : Return 1
            Case 13 To 24 : Return 2
            Case 25 To 36 : Return 3
            ' 4 is returned for zero or any value above 36.
            Case Else : Return 4
        End Select

    End Function
    Public Function jeSectice() As Byte

        Select Case (tah)

            Case 1 To 6 : Return 1
            Case 7 To 12 : Return 2
            Case 13 To 18 : Return 3
            Case 19 To 24 : Return 4
            Case 25 To 30 : Return 5
            Case 31 To 36 : Return 6
            ' 7 is returned for zero or any value above 36.
            Case Else : Return 7

        End Select

    End Function
    ''' <summary>
    ''' Whether the drawn number wins the even-money bet jaka, by the direct mapping: a red number
    ''' wins for cervena, a black one for cerna, and so on. Zero wins none of the six.
    ''' </summary>
    Public Function vyhrava(ByVal jaka As Byte) As Boolean
        If jeNula() Then Return False
        Select Case jaka
            Case deklarace.typ.cerna : Return jeCerna()
            Case deklarace.typ.cervena : Return Not jeCerna()
            Case deklarace.typ.suda : Return jeSude()
            Case deklarace.typ.licha : Return Not jeSude()
            Case deklarace.typ.nizka : Return jeNizka()
            ' Case Else covers vysoka and any unrecognised value, returning the high result.
            Case Else : Return Not jeNizka()
        End Select
    End Function
    Public Sub jeSamotneCislo()

    End Sub
    Public Function jeTrojice() As Byte
        ' Zero returns 7, one past the last row.
        Select Case tah = 0 : Case True
                Return 7
            Case Else
                ' Dividing by 3.05 rather than 3 keeps each multiple of 3 in its own row. For
                ' example, 33/3.05 ≈ 10.8 gives row 11, 34/3.05 ≈ 11.1 gives row 12, and 36/3.05 ≈
                ' 11.8 also gives row 12.
                Return CByte(Int((tah / 3.05) + 1))
        End Select

    End Function

    Enum typ
        cervena
        cerna
        licha
        suda
        nizka
        vysoka
    End Enum
End Class
