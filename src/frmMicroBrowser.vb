''' <summary>
''' Main window; its Online Services button shows the frmOnlineServices default instance.
''' </summary>
Public Class frmMicroBrowser

    Private Sub cmdOnlineServices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOnlineServices.Click
        frmOnlineServices.Show()
    End Sub
End Class
