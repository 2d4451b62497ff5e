Public Class OnlineServicesTests

    <Fact>
    Public Sub QuitGoesBackToTheMainWindowAndOnlineServicesComesBack()
        Dim main = My.Forms.frmMicroBrowser
        main.Show()
        main.cmdOnlineServices.PerformClick()
        Dim services = My.Forms.frmOnlineServices
        Assert.True(services.Visible)

        services.cmdQuit.PerformClick()
        Assert.False(services.Visible)
        Assert.False(services.IsDisposed)
        Assert.True(main.Visible)

        main.cmdOnlineServices.PerformClick()
        Assert.Same(services, My.Forms.frmOnlineServices)
        Assert.True(services.Visible)
    End Sub
End Class
