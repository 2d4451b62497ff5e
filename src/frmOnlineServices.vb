''' <summary>
''' Loads a fixed web address into the embedded browser brwScreen2 on each service button click; all
''' buttons share this one control, so each click replaces the page already shown. Quitting switches
''' back to frmMicroBrowser by hiding this form instead of closing it.
''' </summary>
Public Class frmOnlineServices

    Private Sub cmdWinLive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWinLive.Click
        brwScreen2.Navigate("http://office.live.com")
    End Sub

    Private Sub cmdDropBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDropBox.Click
        brwScreen2.Navigate("https://dropbox.com")
    End Sub

    Private Sub cmdGoogleMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGoogleMail.Click
        brwScreen2.Navigate("https://mail.google.com")

    End Sub

    Private Sub cmdGoogleDocs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGoogleDocs.Click
        brwScreen2.Navigate("https://docs.google.com")

    End Sub

    Private Sub cmdZoho_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoho.Click
        brwScreen2.Navigate("https://personal.zoho.com")

    End Sub

    Private Sub cmdQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuit.Click
        ' Hiding rather than closing leaves this form's instance and its loaded page in memory for
        ' a later Show.
        frmMicroBrowser.Show()
        Me.Hide()

    End Sub
End Class
