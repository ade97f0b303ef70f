''' <summary>
''' These tests drive the car form and its remote through their controls, tray menu items and the
''' timers' protected OnTick raisers. They then check the car's position, timer state, spin state
''' and TopMost. Each test runs through OnNewUiThread, so the default form instances start fresh.
''' Each test begins with StartCar, which also brings up the remote. Direction comes from the
''' RadioDreapta and RadioStanga buttons, and the step comes from NumPixelPerMove. The spin state is
''' read and set through reflection.
''' </summary>
Public Class CarTests

    <Fact>
    Public Sub StartAndStopRunAndHaltBothTimersFromTheRemoteAndTheTrayMenu()
        OnNewUiThread(Sub()
                          Dim car = StartCar()
                          Dim remote = MyProject.Forms.RemoteForm
                          ' Checking RadioStatus starts both timers and checking radioStop stops
                          ' both. The tray menu's Start and Stop items must give the same two
                          ' results.
                          remote.RadioStatus.Checked = True
                          Assert.True(car.TimerSpin.Enabled AndAlso car.TimerMove.Enabled)
                          remote.radioStop.Checked = True
                          Assert.False(car.TimerSpin.Enabled OrElse car.TimerMove.Enabled)
                          remote.StartToolStripMenuItem.PerformClick()
                          Assert.True(car.TimerSpin.Enabled AndAlso car.TimerMove.Enabled)
                          remote.StopToolStripMenuItem.PerformClick()
                          Assert.False(car.TimerSpin.Enabled OrElse car.TimerMove.Enabled)
                      End Sub)
    End Sub

    <Fact>
    Public Sub EachMoveTickDrivesTheCarBySpeedPixelsForwardOrBack()
        OnNewUiThread(Sub()
                          Dim car = StartCar()
                          Dim remote = MyProject.Forms.RemoteForm
                          ' The car starts at X 0, so one forward tick with step 5 lands on X 5.
                          ' After RadioStanga is checked, the next tick goes back to 0.
                          remote.NumPixelPerMove.Value = 5
                          Raise(car.TimerMove, "OnTick", EventArgs.Empty)
                          Assert.Equal(5, car.Location.X)
                          remote.RadioStanga.Checked = True
                          Raise(car.TimerMove, "OnTick", EventArgs.Empty)
                          Assert.Equal(0, car.Location.X)
                      End Sub)
    End Sub

    <Fact>
    Public Sub TheCarComesBackAtTheOtherEdge()
        OnNewUiThread(Sub()
                          Dim car = StartCar()
                          Dim remote = MyProject.Forms.RemoteForm
                          Dim y = car.Location.Y
                          ' One pixel past the working area's right edge, a forward tick puts the
                          ' car at -(Width + 20), wholly off the left edge, with Y kept.
                          car.Location = New Point(Screen.PrimaryScreen.WorkingArea.Width + 1, y)
                          Raise(car.TimerMove, "OnTick", EventArgs.Empty)
                          Assert.Equal(New Point(-(car.Width + 20), y), car.Location)
                          remote.RadioStanga.Checked = True
                          ' Going back, one pixel past the left edge (-Width - 1) puts the car at
                          ' X equal to the working area's width.
                          car.Location = New Point(-car.Width - 1, y)
                          Raise(car.TimerMove, "OnTick", EventArgs.Empty)
                          Assert.Equal(New Point(Screen.PrimaryScreen.WorkingArea.Width, y), car.Location)
                      End Sub)
    End Sub

    <Fact>
    Public Sub TheStepIsReadFromTheAnimationSpeedOnEveryTick()
        OnNewUiThread(Sub()
                          Dim car = StartCar()
                          ' No step is set before this tick, so the car moves by the starting step
                          ' from X 0.
                          Raise(car.TimerMove, "OnTick", EventArgs.Empty)
                          MyProject.Forms.RemoteForm.NumPixelPerMove.Value = 7
                          Raise(car.TimerMove, "OnTick", EventArgs.Empty)
                          ' The result is 1 + 7: one tick at the starting step of 1, then one at
                          ' the new value 7. A step read only once would give 2 instead.
                          Assert.Equal(1 + 7, car.Location.X)
                      End Sub)
    End Sub

    <Fact>
    Public Sub EachSpinTickStepsTheStateForwardOrBack()
        OnNewUiThread(Sub()
                          Dim car = StartCar()
                          ' SpinState reads and writes the private SpinInteger field by
                          ' reflection, so the test can start from any state.
                          SpinState(car) = 5
                          ' RecordFrames puts in a resource manager that keeps every image it
                          ' hands out. Single then proves that the tick fetched exactly one frame.
                          Dim frames = RecordFrames()
                          Raise(car.TimerSpin, "OnTick", EventArgs.Empty)
                          ' A forward tick adds one: 5 becomes 6. After RadioStanga is checked, a
                          ' tick subtracts one.
                          Assert.Equal(6, SpinState(car))
                          ' The frame that a tick draws is disposed once drawn.
                          Assert.Throws(Of ArgumentException)(Function() frames.Single().Width)
                          MyProject.Forms.RemoteForm.RadioStanga.Checked = True
                          Raise(car.TimerSpin, "OnTick", EventArgs.Empty)
                          Assert.Equal(5, SpinState(car))
                      End Sub)
    End Sub

    <Fact>
    Public Sub TheSpinWrapsAtBothEndsAndStaysWithNoDirection()
        OnNewUiThread(Sub()
                          Dim car = StartCar()
                          Dim remote = MyProject.Forms.RemoteForm
                          ' 39 is the top state. Forward from 39 wraps to 1, not 0 or 40, and back
                          ' from 1 wraps to 39.
                          SpinState(car) = 39
                          Raise(car.TimerSpin, "OnTick", EventArgs.Empty)
                          Assert.Equal(1, SpinState(car))
                          remote.RadioStanga.Checked = True
                          Raise(car.TimerSpin, "OnTick", EventArgs.Empty)
                          Assert.Equal(39, SpinState(car))
                          ' Unchecking RadioStanga in code checks nothing else, so neither
                          ' direction is set. A tick then leaves the state at 39.
                          remote.RadioStanga.Checked = False
                          Raise(car.TimerSpin, "OnTick", EventArgs.Empty)
                          Assert.Equal(39, SpinState(car))
                      End Sub)
    End Sub

    <Fact>
    Public Sub TheTrayMenuSetsTheDirection()
        OnNewUiThread(Sub()
                          StartCar()
                          Dim remote = MyProject.Forms.RemoteForm
                          ' Each tray item checks its own radio button and leaves the other one
                          ' unchecked.
                          remote.BackToolStripMenuItem.PerformClick()
                          Assert.True(remote.RadioStanga.Checked)
                          Assert.False(remote.RadioDreapta.Checked)
                          remote.ForwardToolStripMenuItem.PerformClick()
                          Assert.True(remote.RadioDreapta.Checked)
                          Assert.False(remote.RadioStanga.Checked)
                      End Sub)
    End Sub

    <Fact>
    Public Sub UpAndDownMoveTheCarOnePixel()
        OnNewUiThread(Sub()
                          Dim car = StartCar()
                          Dim remote = MyProject.Forms.RemoteForm
                          Dim start = car.Location
                          ' Up lowers Y by one, since screen Y grows downward. Two Downs from
                          ' start - 1 end at start + 1.
                          remote.btnUp.PerformClick()
                          Assert.Equal(New Point(start.X, start.Y - 1), car.Location)
                          remote.btnDown.PerformClick()
                          remote.btnDown.PerformClick()
                          Assert.Equal(New Point(start.X, start.Y + 1), car.Location)
                      End Sub)
    End Sub

    <Fact>
    Public Sub AboveKeepsTheCarOnTop()
        OnNewUiThread(Sub()
                          Dim car = StartCar()
                          Dim remote = MyProject.Forms.RemoteForm
                          ' The car starts topmost, and the Above checkbox must switch TopMost off
                          ' and back on.
                          Assert.True(car.TopMost)
                          remote.cbTopMost.Checked = False
                          Assert.False(car.TopMost)
                          remote.cbTopMost.Checked = True
                          Assert.True(car.TopMost)
                      End Sub)
    End Sub

    <Fact>
    Public Sub TheCarFollowsThePointerOnlyWhileAButtonIsHeld()
        OnNewUiThread(Sub()
                          Dim car = StartCar()
                          Dim start = car.Location
                          ' The mouse coordinates are relative to the car. A move drags the car by
                          ' the pointer's offset from the press point: (105 - 100, 48 - 50) = (+5,
                          ' -2).
                          Raise(car, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 100, 50, 0))
                          Raise(car, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 105, 48, 0))
                          Assert.Equal(New Point(start.X + 5, start.Y - 2), car.Location)
                          Raise(car, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 105, 48, 0))
                          ' After the button is released, a move with no button held must leave
                          ' the car where it is.
                          Raise(car, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 120, 60, 0))
                          Assert.Equal(New Point(start.X + 5, start.Y - 2), car.Location)
                      End Sub)
    End Sub

    <Fact>
    Public Sub SetBitmapRefusesABitmapWithoutAlpha()
        OnNewUiThread(Sub()
                          Dim car = StartCar()
                          ' A 24bpp bitmap has no alpha channel, and SetBitmap must refuse it with
                          ' ApplicationException.
                          Using bitmap As New Bitmap(450, 176, Imaging.PixelFormat.Format24bppRgb)
                              Assert.Throws(Of ApplicationException)(Sub() car.SetBitmap(bitmap, 255))
                          End Using
                      End Sub)
    End Sub

End Class
