' A control panel window for MainForm: a radio button starts and stops its two timers, buttons
' nudge it vertically, and a check box pins it on top. The window hides instead of closing,
' turning a close into a minimize and then a hidden, taskbar-free window. A tray-style menu brings
' it back, exits the application, or checks the radio buttons so their handlers run.
Imports System.IO.Ports
Public Class RemoteForm

#Region "  Form Load  "
    Private Sub RemoteForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub
    Private Sub RemoteForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Application.Exit closes with ApplicationExitCall, so it goes through; any other reason,
        ' including the user's close button, is cancelled and becomes a minimize.
        If e.CloseReason = CloseReason.ApplicationExitCall Then Return
        e.Cancel = True
        WindowState = FormWindowState.Minimized
    End Sub
    Private Sub RemoteForm_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Minimizing, including from the closing handler, hides the window and drops it from the
        ' taskbar, leaving the Open menu item to restore it.
        If Me.WindowState = FormWindowState.Minimized Then
            ShowInTaskbar = False
            Visible = False
        End If
    End Sub
    Private Sub RemoteForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If (WindowState = FormWindowState.Normal) Or (WindowState = FormWindowState.Maximized) Then
            Return
        ElseIf WindowState = FormWindowState.Minimized Then

        End If
    End Sub

#End Region

    Private Sub RadioStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioStatus.CheckedChanged
        ' Checking starts both MainForm timers; unchecking stops them in the reverse order.
        If RadioStatus.Checked = True Then
            MainForm.TimerSpin.Enabled = True
            MainForm.TimerMove.Start()
        ElseIf RadioStatus.Checked = False Then
            MainForm.TimerMove.Stop()
            MainForm.TimerSpin.Enabled = False
        End If
    End Sub
    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        ' Screen Y grows downward, so each click moves MainForm up one pixel, e.g. Y 100 becomes
        ' 99.
        MainForm.Location = New Point(MainForm.Location.X, MainForm.Location.Y - 1)
    End Sub
    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        MainForm.Location = New Point(MainForm.Location.X, MainForm.Location.Y + 1)
    End Sub
    Private Sub cbTopMost_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTopMost.CheckedChanged
        If cbTopMost.Checked = True Then
            MainForm.TopMost = True
        ElseIf cbTopMost.Checked = False Then
            MainForm.TopMost = False
        End If
    End Sub

#Region "  Main Menu - Function  "

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        WindowState = FormWindowState.Normal
        ShowInTaskbar = True
        Visible = True
        BringToFront()
        ' Turning TopMost on and straight off again lifts the window above others without leaving
        ' it pinned.
        TopMost = True
        TopMost = False
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' The tray icon is hidden and messages pumped first so it does not linger after the
        ' process ends.
        NotifyIcons.Visible = False
        Application.DoEvents()
        Application.Exit()
    End Sub

    Private Sub StartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartToolStripMenuItem.Click
        ' Checking RadioStatus fires its CheckedChanged handler, which starts the timers.
        RadioStatus.Checked = True
    End Sub
    Private Sub StopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem.Click
        ' The timers stop only when the RadioStatus handler sees it unchecked.
        radioStop.Checked = True
    End Sub
    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        RadioStanga.Checked = True
    End Sub
    Private Sub ForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardToolStripMenuItem.Click
        RadioDreapta.Checked = True
    End Sub

#End Region

End Class
