''' <summary>
''' Decides whether this copy is licensed. The constructor builds a machine key from total physical
''' memory and the startup drive's size. It sets je only when licence.dat in the startup folder
''' begins with that key's hash code. kod exposes the key itself.
''' </summary>
Public Class security1

    Private je1 As Boolean = False
    Private souborSLicenci As String = Application.StartupPath & "\licence.dat"
    Private mem As String = My.Computer.Info.TotalPhysicalMemory.ToString
    Private drive As New IO.DriveInfo(IO.Path.GetPathRoot(Application.StartupPath))
    Private text As String
    Private ko As String


    Public Sub New()

        ' Must run first, because ko is used in the comparison below.
        getGeneruj()

        If My.Computer.FileSystem.FileExists(souborSLicenci) Then
            text = My.Computer.FileSystem.ReadAllText(souborSLicenci)
            If text.Substring(0, 9) = ko.GetHashCode Then
                je1 = True
            End If
        Else
            je1 = False
        End If

    End Sub

    Public ReadOnly Property je() As Boolean
        Get
            Return je1
        End Get
    End Property

    Private Sub getGeneruj()
        ko = mem & drive.TotalSize.ToString
    End Sub

    Public ReadOnly Property kod() As String
        Get
            Return ko
        End Get
    End Property
End Class
