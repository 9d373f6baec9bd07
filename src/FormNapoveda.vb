''' <summary>
''' Form class whose only code is an empty label click handler.
''' </summary>
Public Class FormNapoveda

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
