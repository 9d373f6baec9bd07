''' <summary>
''' Closes the window when the OK button is clicked; nothing else happens here.
''' </summary>
Public Class Form_SoucetPoImportu

    Private Sub Button_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ok.Click
        Me.Close()
    End Sub
End Class
