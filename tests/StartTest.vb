''' <summary>
''' Checks the start-up state: the remote is visible, the car stands at X 0, 157 pixels above the
''' working area's bottom edge, and the spin state is 39.
''' </summary>
Public Class StartTest

    <Fact>
    Public Sub TheCarStandsAtTheBottomLeftShowingFrame1AndTheRemoteOpens()
        OnNewUiThread(Sub()
                          Dim car = StartCar()
                          Assert.True(MyProject.Forms.RemoteForm.Visible)
                          Assert.Equal(New Point(0, Screen.PrimaryScreen.WorkingArea.Height - 157), car.Location)
                          ' DetectPlayArea leaves state 39, the one that shows frame1.
                          Assert.Equal(39, SpinState(car))
                      End Sub)
    End Sub

End Class
