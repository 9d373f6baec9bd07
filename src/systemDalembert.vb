''' <summary>
''' D'Alembert: the progression of systemAntiDalembert (one base bet up after a loss, one down after
''' a win), with the direct mapping.
''' </summary>
Public Class systemDalembert
    Inherits systemAntiDalembert

    Public Overrides Sub vypoctiTah()
        For jaka As Byte = deklarace.typ.cervena To deklarace.typ.vysoka
            If vyhrava(jaka) Then vyhra(jaka) Else prohra(jaka)
        Next
    End Sub
End Class
