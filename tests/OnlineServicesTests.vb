''' <summary>
''' Drives the online-services window through its My.Forms default instance, pressing buttons with
''' PerformClick and checking the address brwScreen2 reports as its Url. The theory covers each
''' service button by name. The fact checks that Quit hides the window without disposing it, so
''' reopening it from the main window brings back the same page.
''' </summary>
Public Class OnlineServicesTests

    <Theory>
    <InlineData("cmdDropBox", "https://dropbox.com/")>
    <InlineData("cmdGoogleDocs", "https://docs.google.com/")>
    <InlineData("cmdGoogleMail", "https://mail.google.com/")>
    <InlineData("cmdWinLive", "http://office.live.com/")>
    <InlineData("cmdZoho", "https://personal.zoho.com/")>
    Public Sub EachServiceButtonSendsBrwScreen2ToItsAddress(ByVal button As String, ByVal address As String)
        Dim services = My.Forms.frmOnlineServices
        services.Show()
        ' Controls(name) searches only the form's direct children and yields Nothing for an
        ' unknown name, which makes PerformClick throw.
        DirectCast(services.Controls(button), Button).PerformClick()
        Assert.Equal(address, services.brwScreen2.Url.ToString())
    End Sub

    <Fact>
    Public Sub QuitGoesBackToTheMainWindowAndOnlineServicesComesBackWithItsPage()
        Dim main = My.Forms.frmMicroBrowser
        main.Show()
        main.cmdOnlineServices.PerformClick()
        Dim services = My.Forms.frmOnlineServices
        Assert.True(services.Visible)
        services.cmdZoho.PerformClick()

        services.cmdQuit.PerformClick()
        Assert.False(services.Visible)
        Assert.False(services.IsDisposed)
        Assert.True(main.Visible)

        main.cmdOnlineServices.PerformClick()
        ' My.Forms keeps returning one instance until it is disposed.
        Assert.Same(services, My.Forms.frmOnlineServices)
        Assert.True(services.Visible)
        Assert.Equal("https://personal.zoho.com/", services.brwScreen2.Url.ToString())
    End Sub
End Class
