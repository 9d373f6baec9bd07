Imports Microsoft.VisualBasic.FileIO

Public Class Aktualizace1
    Dim m_verze As String
    Dim m_nacistWWW As Byte
    Dim m_generujMin As Byte
    Dim m_generujMax As Byte
    ''' <summary>
    ''' Starts True, so aktualizaceJe reports an update until zjistiAktualizaci has either compared
    ''' versions or failed.
    ''' </summary>
    Dim m_aktualizaceJe As Boolean = True
    Dim m_aktualizaceNelzeZjistit As Boolean = False
    ''' <summary>
    ''' Read once when the object is built, so later changes to the setting are not seen through
    ''' posledniSpusteni.
    ''' </summary>
    Dim m_posledniSPusteni As Date = My.Settings.PosledniSpusteni

    Dim m_verzeJakaMaByt As String
    Dim m_souborSVerzi As String
    Dim m_souborNaWWW As String


    Public ReadOnly Property nacistWWW As Byte
        Get
            nacistWWW = m_nacistWWW
        End Get
    End Property

    Public ReadOnly Property generujMin As Byte
        Get
            Return m_generujMin
        End Get
    End Property

    Public ReadOnly Property generujMax As Byte
        Get
            Return m_generujMax
        End Get
    End Property

    Public ReadOnly Property aktualizaceJe As Boolean
        Get
            Return m_aktualizaceJe
        End Get
    End Property

    Public ReadOnly Property aktualizaceNelzeZjistit As Boolean
        Get
            Return m_aktualizaceNelzeZjistit
        End Get
    End Property

    Public ReadOnly Property posledniSpusteni As Date
        Get
            Return m_posledniSPusteni
        End Get
    End Property


    Public Property VerzeJakaMaByt() As String
        Get
            Return m_verzeJakaMaByt
        End Get
        Set(ByVal value As String)
            m_verzeJakaMaByt = value
        End Set
    End Property

    Public Property SouborSVerzi() As String
        Get
            Return m_souborSVerzi
        End Get
        Set(ByVal value As String)
            m_souborSVerzi = value
        End Set
    End Property

    Public Property souborNaWWW() As String
        Get
            Return m_souborNaWWW
        End Get
        Set(ByVal value As String)
            m_souborNaWWW = value
        End Set
    End Property

    Public ReadOnly Property verzeJakaJeAktualni() As String
        Get
            Return m_verze
        End Get
    End Property

    Public Sub PosledniSPusteniDnesniDatum()
        ' Writes only the setting; m_posledniSPusteni keeps the value read at construction.
        My.Settings.PosledniSpusteni = Now.Date


    End Sub

    Public Sub New()

    End Sub

    ''' <summary>
    ''' The advertising part: an unregistered copy shows the about form, with its advertisers' links,
    ''' until its OK is pressed.
    ''' </summary>
    Public Sub start()
        ' je is fixed in the security1 constructor from the licence file, so this gives the same
        ' answer for the whole run.
        If deklarace._security.je = False Then
            about.ShowDialog()
        End If
    End Sub




    ''' <summary>
    ''' SouborSVerzi and souborNaWWW must be set before calling; if VerzeJakaMaByt is left unset,
    ''' any downloaded version counts as an update.
    ''' </summary>
    Public Sub zjistiAktualizaci()

        Dim verze As String


        'Smažu soubor, pokud existuje
        Try
            ' Deleted first because DownloadFile without an overwrite flag throws when the target
            ' exists; an error such as a missing file is swallowed here.
            FileIO.FileSystem.DeleteFile(m_souborSVerzi, UIOption.OnlyErrorDialogs, RecycleOption.DeletePermanently)
        Catch ex As Exception
        End Try

        'Pokusím se stáhnout
        Try
            My.Computer.Network.DownloadFile(m_souborNaWWW, m_souborSVerzi)

            verze = My.Computer.FileSystem.ReadAllText(m_souborSVerzi)
            ' Fixed layout: chars 0-3 version, char 4 skipped, char 5 nacistWWW, 6-7 generujMax, 8
            ' generujMin; e.g. "abcd_1205" gives "abcd", 1, 20 and 5.
            m_verze = verze.Substring(0, 4)

            m_nacistWWW = CByte(verze.Substring(5, 1))

            m_generujMax = CByte(verze.Substring(6, 2))
            m_generujMin = CByte(verze.Substring(8, 1))


            'Porovnám
            If m_verze = m_verzeJakaMaByt Then
                m_aktualizaceJe = False
            Else
                m_aktualizaceJe = True
            End If

            'Smažu soubor, pokud existuje
            FileIO.FileSystem.DeleteFile(m_souborSVerzi, UIOption.OnlyErrorDialogs, RecycleOption.DeletePermanently)


        Catch ex As Exception
            ' Reached on any failure (download, read, text under nine characters, a non-digit
            ' field); fields parsed before the failure keep their new values.
            m_aktualizaceNelzeZjistit = True
            m_aktualizaceJe = False

            ' Yes opens a web page and ends the application at once; No returns with both flags
            ' set.
            If MsgBox("Nepodařilo se zjistit aktualizaci," & vbNewLine & "přejít na stránku www.vyvojar.example", MsgBoxStyle.YesNo, "Nelze zjistit aktualizaci") = MsgBoxResult.Yes Then
                Process.Start("http://vyvojar.example")
                End
            End If
        End Try


    End Sub
End Class
