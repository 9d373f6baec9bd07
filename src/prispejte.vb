''' <summary>
''' The contribution panel that deklarace creates; nothing shows it yet.
''' </summary>
Public Class prispejte
    Inherits UserControl

    Public Sub New()
        Me.Name = "prispejte"
        Me.BackgroundImage = My.Resources.barvacervenaPrispejte
    End Sub
End Class
