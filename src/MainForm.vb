' Shows an animated window with per-pixel transparency that spins through 39 bitmap frames and
' drifts sideways across the screen, wrapping from one edge to the other. On load it shows
' RemoteForm, and on every tick TimerSpin and TimerMove read its RadioDreapta, RadioStanga and
' NumPixelPerMove controls to choose the frame order and the step size. The two timers share state
' only through fields: SpinInteger picks the next frame, and xOrizontal carries the horizontal
' position from one move to the next. Every frame is drawn by SetBitmap, which pushes the image to
' the window with UpdateLayeredWindow at the form's current position. A mouse drag can move the
' form between ticks.
Imports System.Drawing

Public Partial Class MainForm
	
	''' <summary>
	''' Works as a flag: MouseDown sets it to 1 and MouseUp sets it to 0, and MouseMove moves the
	''' form only while it is 1.
	''' </summary>
	Dim dragging As Integer
	Dim dragStart As Point
    Dim grabPoint As Point
    ''' <summary>
    ''' Spin state, kept from 1 to 39. State n draws frame n+1, and state 39 draws frame1.
    ''' DetectPlayArea replaces the initial 1 with 39 before any tick.
    ''' </summary>
    Dim SpinInteger As Integer = 1
    ''' <summary>
    ''' Horizontal position that TimerMove advances and writes to the form. It starts at 0, which
    ''' matches the X that DetectPlayArea sets. Each step builds on this field and not on
    ''' Location.X, so the next move tick undoes a horizontal drag, while a vertical drag is kept.
    ''' </summary>
    Public xOrizontal As Integer
    ''' <summary>
    ''' Holds only the form's current Y, which is reread just before each Location assignment in
    ''' TimerMove.
    ''' </summary>
    Public yVertical As Integer
    ''' <summary>
    ''' Right-edge limit for wrapping in TimerMove. It is captured once in DetectPlayArea and
    ''' nothing else here updates it.
    ''' </summary>
    Public workingWidth As Integer
    Public xVert As Integer

	''' <summary>
	''' Transparency is allowed before any layered drawing takes place. RemoteForm is the default
	''' instance shown next to this form, and both timer handlers read its controls directly.
	''' </summary>
	Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AllowTransparency = True
        RemoteForm.Show()
        DetectPlayArea()
    End Sub
	
    ''' <summary>
    ''' Places the form at the left edge near the bottom of the working area and draws the first
    ''' frame there.
    ''' </summary>
    Sub DetectPlayArea()
        workingWidth = My.Computer.Screen.WorkingArea.Width
        xVert = My.Computer.Screen.WorkingArea.Height - Me.Width - 20
        ' Sets the top edge 157 pixels above the bottom of the working area. This has to happen
        ' before SetBitmap, because SetBitmap reads Me.Left and Me.Top to decide where the image
        ' goes.
        Me.Location = New Point(0, My.Computer.Screen.WorkingArea.Height - 157)
        SetBitmap(My.Resources.frame1, 255)
        ' State 39 is the one that shows frame1, so the first tick steps on from it either way.
        SpinInteger = 39
    End Sub
	
    ''' <summary>
    ''' Replaces the whole window image in a single UpdateLayeredWindow call, using each pixel's
    ''' alpha scaled by opacity, so 255 leaves that alpha unchanged. The pixel-format check runs
    ''' before any GDI handle is taken, so a wrong format throws without leaving DCs or handles
    ''' open.
    ''' </summary>
    Public Sub SetBitmap(ByVal bitmap As Bitmap, ByVal opacity As Byte)
        If bitmap.PixelFormat <> Imaging.PixelFormat.Format32bppArgb Then
            Throw New ApplicationException("The bitmap must be 32ppp with alpha-channel.")
        End If

        ' The bitmap needs a memory DC compatible with the screen to serve as the source surface
        ' for UpdateLayeredWindow.
        Dim screenDc = Win32.GetDC(IntPtr.Zero)
        Dim memDc = Win32.CreateCompatibleDC(screenDc)
        Dim hBitmap As IntPtr = IntPtr.Zero
        Dim oldBitmap As IntPtr = IntPtr.Zero

        Try
            ' GetHbitmap creates a new GDI bitmap that this method owns and must delete. The
            ' background colour argument is ARGB 0.
            hBitmap = bitmap.GetHbitmap(Color.FromArgb(0))
            ' The previous selection is saved so it can be put back before the GDI bitmap is
            ' deleted.
            oldBitmap = Win32.SelectObject(memDc, hBitmap)

            ' The layered window takes its size from the bitmap, so the form always matches the
            ' frame's dimensions.
            Dim size As New Win32.Size(bitmap.Width, bitmap.Height)
            Dim pointSource As New Win32.Point(0, 0)
            ' The form's own top-left is passed, so the image is drawn where the form already is,
            ' including after a drag or a TimerMove step.
            Dim topPos As New Win32.Point(Me.Left, Me.Top)
            Dim blend As New Win32.BLENDFUNCTION()
            blend.BlendOp = Win32.AC_SRC_OVER
            blend.BlendFlags = 0
            blend.SourceConstantAlpha = opacity
            blend.AlphaFormat = Win32.AC_SRC_ALPHA

            Win32.UpdateLayeredWindow(Me.Handle, screenDc, topPos, size, memDc, pointSource, 0, blend, Win32.ULW_ALPHA)
        Finally
            ' This runs even if a step above throws. The screen DC is always released here.
            Win32.ReleaseDC(IntPtr.Zero, screenDc)
            ' If GetHbitmap never produced a handle, the restore and delete are skipped. Otherwise
            ' the old bitmap is selected back first, so the GDI bitmap is no longer in the DC when
            ' it is deleted.
            If hBitmap <> IntPtr.Zero Then
                Win32.SelectObject(memDc, oldBitmap)
                Win32.DeleteObject(hBitmap)
            End If
            ' The memory DC is deleted last, after its selection has been restored.
            Win32.DeleteDC(memDc)
            ' Each caller passes a new Bitmap from My.Resources, which is freed here once drawn.
            bitmap.Dispose()
        End Try
    End Sub
	
    ''' <summary>
    ''' dragging is 1 only while a mouse button is held on the form, and grabPoint holds the grab
    ''' point in form coordinates.
    ''' </summary>
    Private Sub MainForm_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseDown
        dragging = 1
        dragStart = Me.Location
        grabPoint = e.Location
    End Sub
	
    Private Sub MainForm_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseMove
        ' e.Location is relative to the form, so the difference from the grab point is the
        ' distance the pointer moved. For example, grabbed at (100, 50) and now at (105, 48), the
        ' form moves by (5, -2). Because the form follows the pointer, e.Location keeps returning
        ' to near grabPoint.
        If dragging = 1 Then Me.Location += CType(e.Location, Size) - CType(grabPoint, Size)
    End Sub
    Private Sub MainForm_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseUp
        dragging = 0
    End Sub
	
    ''' <summary>
    ''' Draws the frame for the current state, then moves the state one step in the direction chosen
    ''' on RemoteForm, wrapping between 1 and 39. For example, with RadioDreapta checked, state 5
    ''' draws frame6 and becomes 6; with RadioStanga checked, it draws frame6 and becomes 4. Because
    ''' drawing comes before the step, a change of direction shows one more frame the old way: after
    ''' state 5 draws frame6 under RadioDreapta, switching to RadioStanga makes the next ticks draw
    ''' frame7 and then frame6. If neither button is checked, the state stays the same and the same
    ''' frame is redrawn every tick.
    ''' </summary>
    Private Sub TimerSpin_Tick(sender As Object, e As EventArgs) Handles TimerSpin.Tick
        ' The branches are tested one after another, so a value outside 1 to 39 matches none of
        ' them and nothing is drawn.
        If SpinInteger = 1 Then
            SetBitmap(My.Resources.frame2, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 2
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 39
            End If
        ElseIf SpinInteger = 2 Then
            SetBitmap(My.Resources.frame3, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 3
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 1
            End If
        ElseIf SpinInteger = 3 Then
            SetBitmap(My.Resources.frame4, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 4
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 2
            End If
        ElseIf SpinInteger = 4 Then
            SetBitmap(My.Resources.frame5, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 5
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 3
            End If
        ElseIf SpinInteger = 5 Then
            SetBitmap(My.Resources.frame6, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 6
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 4
            End If
        ElseIf SpinInteger = 6 Then
            SetBitmap(My.Resources.frame7, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 7
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 5
            End If
        ElseIf SpinInteger = 7 Then
            SetBitmap(My.Resources.frame8, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 8
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 6
            End If
        ElseIf SpinInteger = 8 Then
            SetBitmap(My.Resources.frame9, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 9
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 7
            End If
        ElseIf SpinInteger = 9 Then
            SetBitmap(My.Resources.frame10, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 10
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 8
            End If
        ElseIf SpinInteger = 10 Then
            SetBitmap(My.Resources.frame11, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 11
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 9
            End If
        ElseIf SpinInteger = 11 Then
            SetBitmap(My.Resources.frame12, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 12
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 10
            End If
        ElseIf SpinInteger = 12 Then
            SetBitmap(My.Resources.frame13, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 13
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 11
            End If
        ElseIf SpinInteger = 13 Then
            SetBitmap(My.Resources.frame14, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 14
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 12
            End If
        ElseIf SpinInteger = 14 Then
            SetBitmap(My.Resources.frame15, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 15
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 13
            End If
        ElseIf SpinInteger = 15 Then
            SetBitmap(My.Resources.frame16, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 16
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 14
            End If
        ElseIf SpinInteger = 16 Then
            SetBitmap(My.Resources.frame17, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 17
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 15
            End If
        ElseIf SpinInteger = 17 Then
            SetBitmap(My.Resources.frame18, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 18
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 16
            End If
        ElseIf SpinInteger = 18 Then
            SetBitmap(My.Resources.frame19, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 19
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 17
            End If
        ElseIf SpinInteger = 19 Then
            SetBitmap(My.Resources.frame20, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 20
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 18
            End If
        ElseIf SpinInteger = 20 Then
            SetBitmap(My.Resources.frame21, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 21
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 19
            End If
        ElseIf SpinInteger = 21 Then
            SetBitmap(My.Resources.frame22, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 22
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 20
            End If
        ElseIf SpinInteger = 22 Then
            SetBitmap(My.Resources.frame23, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 23
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 21
            End If
        ElseIf SpinInteger = 23 Then
            SetBitmap(My.Resources.frame24, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 24
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 22
            End If
        ElseIf SpinInteger = 24 Then
            SetBitmap(My.Resources.frame25, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 25
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 23
            End If
        ElseIf SpinInteger = 25 Then
            SetBitmap(My.Resources.frame26, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 26
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 24
            End If
        ElseIf SpinInteger = 26 Then
            SetBitmap(My.Resources.frame27, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 27
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 25
            End If
        ElseIf SpinInteger = 27 Then
            SetBitmap(My.Resources.frame28, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 28
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 26
            End If
        ElseIf SpinInteger = 28 Then
            SetBitmap(My.Resources.frame29, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 29
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 27
            End If
        ElseIf SpinInteger = 29 Then
            SetBitmap(My.Resources.frame30, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 30
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 28
            End If
        ElseIf SpinInteger = 30 Then
            SetBitmap(My.Resources.frame31, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 31
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 29
            End If
        ElseIf SpinInteger = 31 Then
            SetBitmap(My.Resources.frame32, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 32
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 30
 
            End If
        ElseIf SpinInteger = 32 Then
            SetBitmap(My.Resources.frame33, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 33
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 31
            End If
        ElseIf SpinInteger = 33 Then
            SetBitmap(My.Resources.frame34, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 34
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 32
            End If
        ElseIf SpinInteger = 34 Then
            SetBitmap(My.Resources.frame35, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 35
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 33
            End If
        ElseIf SpinInteger = 35 Then
            SetBitmap(My.Resources.frame36, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 36
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 34
            End If
        ElseIf SpinInteger = 36 Then
            SetBitmap(My.Resources.frame37, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 37
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 35
            End If
        ElseIf SpinInteger = 37 Then
            SetBitmap(My.Resources.frame38, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 38
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 36
            End If
        ElseIf SpinInteger = 38 Then
            SetBitmap(My.Resources.frame39, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 39
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 37
            End If
        ElseIf SpinInteger = 39 Then
            ' State 39 is the wrap point. Going forward leads to state 1, so frame2 comes next;
            ' going backward leads to state 38, so frame39 comes next.
            SetBitmap(My.Resources.frame1, 255)
            If RemoteForm.RadioDreapta.Checked = True Then
                SpinInteger = 1
            ElseIf RemoteForm.RadioStanga.Checked = True Then
                SpinInteger = 38
            End If
        End If
    End Sub
	
    ''' <summary>
    ''' Moves the form sideways by NumPixelPerMove pixels per tick: X increases under RadioDreapta
    ''' and decreases under RadioStanga. Once the form has fully left the screen, it jumps to the
    ''' far side. A wrap tick only repositions the form, and stepping resumes on the following tick.
    ''' With neither button checked, the form does not move.
    ''' </summary>
    Private Sub TimerMove_Tick(sender As Object, e As EventArgs) Handles TimerMove.Tick
        If RemoteForm.RadioDreapta.Checked = True Then

            ' Wraps once the left edge has passed the right edge of the working area. For example,
            ' with workingWidth 1920 and a form 200 pixels wide, X = 1921 sends the form to -220,
            ' just past the left edge.
            If Me.Location.X > workingWidth Then

                xOrizontal = 0 - Me.Width - 20
                yVertical = Me.Location.Y
                Me.Location = New Point(xOrizontal, yVertical)

            Else

                ' NumPixelPerMove.Value is a Decimal, so the sum is converted back to Integer on
                ' assignment. Y is reread from Location, which keeps any vertical drag.
                xOrizontal = xOrizontal + RemoteForm.NumPixelPerMove.Value
                yVertical = Me.Location.Y
                Me.Location = New Point(xOrizontal, yVertical)

            End If

        ElseIf RemoteForm.RadioStanga.Checked = True Then

            ' Wraps once the right edge has passed X = 0, that is, when the whole form is off the
            ' left side. With a form 200 pixels wide, X = -201 triggers the jump and X = -200 does
            ' not.
            If Me.Location.X < 0 - Me.Width Then

                ' Here the working-area width is read afresh, while the right-hand check uses the
                ' value cached in workingWidth.
                xOrizontal = My.Computer.Screen.WorkingArea.Width
                yVertical = Me.Location.Y
                Me.Location = New Point(xOrizontal, yVertical)

            Else

                ' Mirror of the rightward step: the Decimal value is subtracted and the result
                ' converted back to Integer.
                xOrizontal = xOrizontal - RemoteForm.NumPixelPerMove.Value
                yVertical = Me.Location.Y
                Me.Location = New Point(xOrizontal, yVertical)

            End If
        End If
    End Sub
End Class
