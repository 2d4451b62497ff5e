<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub StartRunsTheMainWindowAndClosingItEndsTheProgram()
        Dim main = My.Forms.frmMicroBrowser
        ' Idle is raised once Run's message loop is waiting, so the main form closes right after
        ' startup.
        Dim closeMainForm As EventHandler = Sub() My.Application.ApplicationContext.MainForm.Close()
        AddHandler Application.Idle, closeMainForm
        My.Application.Run(New String() {})
        RemoveHandler Application.Idle, closeMainForm
        ' This expects Run to have used this default instance as its main form.
        Assert.True(main.IsDisposed)
    End Sub
End Class
