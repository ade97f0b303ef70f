Public Class StartTest

    <Fact>
    Public Sub TheCarStandsAtTheBottomLeftShowingFrame1AndTheRemoteOpens()
        OnNewUiThread(Sub()
                          Dim car = StartCar()
                          Assert.True(MyProject.Forms.RemoteForm.Visible)
                          Assert.Equal(New Point(0, Screen.PrimaryScreen.WorkingArea.Height - 157), car.Location)
                          ' DetectPlayArea moves on to state 2 once frame1 is drawn.
                          Assert.Equal(2, SpinState(car))
                      End Sub)
    End Sub

End Class
