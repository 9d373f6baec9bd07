''' <summary>
''' Shows a dialog whose OK button stays disabled during a ten-second countdown, after which the
''' user can close it. Load sets the counter, shrinks the form and starts a one-second timer. Each
''' tick lowers the counter and shows it on the button. A separate button fills and reveals a hidden
''' text box with a code from deklarace._security. Link labels open web or mail targets through the
''' shell.
''' </summary>
Public Class about
    ''' <summary>
    ''' Seconds left in the countdown, from 10 down to 1.
    ''' </summary>
    Dim pocitadlo As Byte
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Load shows 10, and nine ticks count 9 to 1. The tenth tick sees 1 and enables OK, so
        ' closing waits about ten seconds.
        If pocitadlo <= 1 Then
            ButtonOK.Enabled = True
            ButtonOK.Text = "OK"
            Timer1.Stop()
        Else
            pocitadlo = pocitadlo - 1
            ButtonOK.Text = pocitadlo
        End If
    End Sub

    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The short form hides the code box; Button1_Click grows it to 400 to show it.
        Me.Height = 200
        TextBox_Kod.Visible = False
        pocitadlo = 10
        ButtonOK.Enabled = False
        ButtonOK.Text = pocitadlo
        Timer1.Interval = 1000
        Timer1.Start()
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub

    Private Sub LinkLabelWWW_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelWWW.LinkClicked
        ' Process.Start hands the URL to the system's default handler.
        System.Diagnostics.Process.Start("http://www.contoso.example")
    End Sub

    Private Sub LinkLabelEmail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelEmail.LinkClicked
        System.Diagnostics.Process.Start("mailto:info@contoso.example")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox_Kod.Text = deklarace._security.kod
        Me.Height = 400
        TextBox_Kod.Visible = True
    End Sub

    Private Sub LinkLabel_Expekt_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Expekt.LinkClicked
        System.Diagnostics.Process.Start("http://ads.expekt.com/affiliates/redirect.aspx?pid=YOUR_PARTNER_ID&bid=YOUR_BANNER_ID")
    End Sub

    Private Sub LinkLabel_Betcris_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Betcris.LinkClicked
        System.Diagnostics.Process.Start("http://www.betcris.com/?cmpid=YOUR_CAMPAIGN_ID")
    End Sub

    Private Sub LinkLabel_Diamond_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Diamond.LinkClicked
        System.Diagnostics.Process.Start("http://www.2betdsi.com/?cmpid=YOUR_CAMPAIGN_ID")
    End Sub
End Class
