''' <summary>
''' These tests check the remote's tray behaviour. Closing the remote hides it without disposing it.
''' The Open item shows it again in the Normal window state. Exit, clicked from inside the real
''' application loop, hides the notify icon and leaves no open forms.
''' </summary>
Public Class TrayTests

    <Fact>
    Public Sub TheCloseBoxHidesTheRemoteToTheTrayAndOpenShowsItAgain()
        OnNewUiThread(Sub()
                          StartCar()
                          Dim remote = MyProject.Forms.RemoteForm
                          remote.Close()
                          ' WaitFor pumps messages for up to five seconds, so a hide that comes
                          ' through the message queue is still seen.
                          Assert.True(WaitFor(Function() Not remote.Visible), "The close box did not hide the remote.")
                          Assert.False(remote.IsDisposed)
                          remote.OpenToolStripMenuItem.PerformClick()
                          Assert.True(remote.Visible)
                          Assert.Equal(FormWindowState.Normal, remote.WindowState)
                      End Sub)
    End Sub

    <Fact>
    Public Sub ExitHidesTheIconAndEndsTheProgram()
        OnNewUiThread(Sub()
                          Dim remote As RemoteForm = Nothing
                          Dim clickExit As EventHandler = Nothing
                          ' The handler removes itself first, so Exit is clicked only once, on the
                          ' first idle of the loop that Run starts.
                          clickExit = Sub()
                                          RemoveHandler Application.Idle, clickExit
                                          remote = MyProject.Forms.RemoteForm
                                          remote.ExitToolStripMenuItem.PerformClick()
                                      End Sub
                          AddHandler Application.Idle, clickExit
                          ' Run returns once the program's message loop ends.
                          MyProject.Application.Run(New String() {})
                          ' remote was captured inside the Idle handler and is checked only after
                          ' Run has returned.
                          Assert.False(remote.NotifyIcons.Visible)
                          Assert.Empty(Application.OpenForms)
                      End Sub)
    End Sub

End Class
