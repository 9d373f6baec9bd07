''' <summary>
''' Layout lives in the designer file; the title bar has no close box.
''' </summary>
Public Class Form_SoucetPoImportu

End Class
