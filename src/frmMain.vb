' A digital clock form that shows the current time as six digit images. Load and every Timer1 tick
' call ShowTime, which splits the time into digits and has ShowTime_Number set each picture box's
' image, then shows either the AM or the PM picture. Pressing and dragging with the left button on
' the form or on any digit, colon or AM/PM picture moves the window; mousePoint carries the press
' position from MouseDown to MouseMove. Two menu items toggle top-most and title-bar state and
' save each to My.Settings, and Load and Shown restore the saved state by clicking those same
' items.
Imports BrarovexSoftwareCore
Public Class frmMain
    ''' <summary>
    ''' Cursor position, in the pressed control's coordinates, at the last left-button press.
    ''' </summary>
    Private mousePoint As Point
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.TopMost = True Then
            最前面に表示ToolStripMenuItem.PerformClick()
        End If
        ' Draws the digits at once rather than leaving them blank until the first tick.
        Call ShowTime(Nothing, Nothing)
    End Sub

    Private Sub frmMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' The click handler decides by the item's text, so this hides the title bar only while
            ' the text still reads "タイトルバーを消す". Any exception here or from the send below is
            ' swallowed.
            If My.Settings.HideTitleBar = True Then タイトルバーを消すToolStripMenuItem.PerformClick()
            Call SYTATIAEnvironment.SendEnvironmentData(System.Reflection.Assembly.GetExecutingAssembly, "YOUR_API_KEY", "", "", "")
        Catch

        End Try
    End Sub

    Private Sub ShowTime(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim strTime(5) As String
        Dim time As String
        Dim t(5) As PictureBox
        Dim i As Integer
        t = {pctH1, pctH2, pctM1, pctM2, pctS1, pctS2}
        time = TimeString()
        ' Drops the separators, e.g. "13:05:09" becomes "130509", so indexes 0 to 5 match pctH1
        ' through pctS2.
        time = time.Substring(0, 2) & time.Substring(3, 2) & time.Substring(6, 2)
        For i = 0 To 5
            strTime(i) = time.Substring(i, 1)
            Call ShowTime_Number(CInt(strTime(i)), t(i))
        Next
        ' Hours 00 to 11 show AM and 12 to 23 show PM. The digits keep the 24-hour value, so 13
        ' still displays as 13.
        If (CInt(strTime(0) & strTime(1))) >= 12 Then
            pctAM.Visible = False
            pctPM.Visible = True
        Else
            pctAM.Visible = True
            pctPM.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A number outside 0 to 9 matches no case and leaves the image unchanged.
    ''' </summary>
    Private Sub ShowTime_Number(number As Integer, pctBox As PictureBox)
        Select Case number

            Case 0
                pctBox.Image = My.Resources._0
            Case 1
                pctBox.Image = My.Resources._1
            Case 2
                pctBox.Image = My.Resources._2
            Case 3
                pctBox.Image = My.Resources._3
            Case 4
                pctBox.Image = My.Resources._4
            Case 5
                pctBox.Image = My.Resources._5
            Case 6
                pctBox.Image = My.Resources._6
            Case 7
                pctBox.Image = My.Resources._7
            Case 8
                pctBox.Image = My.Resources._8
            Case 9
                pctBox.Image = My.Resources._9
        End Select
    End Sub

    Private Sub frmMain_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown, pctAM.MouseDown, pctColon1.MouseDown, pctColon2.MouseDown, pctH1.MouseDown, pctH2.MouseDown, pctM1.MouseDown, pctM2.MouseDown, pctPM.MouseDown, pctS1.MouseDown, pctS2.MouseDown
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            mousePoint = New Point(e.X, e.Y)
        End If
    End Sub

    Private Sub frmMain_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove, pctAM.MouseMove, pctColon1.MouseMove, pctColon2.MouseMove, pctH1.MouseMove, pctH2.MouseMove, pctM1.MouseMove, pctM2.MouseMove, pctPM.MouseMove, pctS1.MouseMove, pctS2.MouseMove
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then

            ' The form moves by however far the cursor has drifted from the press point, which
            ' keeps that point under the cursor throughout the drag.
            Me.Left += e.X - mousePoint.X
            Me.Top += e.Y - mousePoint.Y
        End If
    End Sub

    Private Sub 最前面に表示ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 最前面に表示ToolStripMenuItem.Click

        ' Toggles rather than sets, so the click from Load makes the form top-most only if it was
        ' not already.
        Me.TopMost = Not Me.TopMost
        If Me.TopMost = True Then
            最前面に表示ToolStripMenuItem.Text = "最前面に表示を解除"
        Else
            最前面に表示ToolStripMenuItem.Text = "最前面に表示"
        End If
        My.Settings.TopMost = Me.TopMost
        My.Settings.Save()
    End Sub

    Private Sub タイトルバーを消すToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles タイトルバーを消すToolStripMenuItem.Click
        If タイトルバーを消すToolStripMenuItem.Text = "タイトルバーを消す" Then
            タイトルバーを消すToolStripMenuItem.Text = "タイトルバーを表示する"
            Me.FormBorderStyle = FormBorderStyle.None
            ' Removing the title bar subtracts the caption height and showing it adds the same
            ' amount back, so repeated toggles return the form to its original Height.
            Me.Height = Me.Height - SystemInformation.CaptionHeight
            My.Settings.HideTitleBar = True
        Else
            タイトルバーを消すToolStripMenuItem.Text = "タイトルバーを消す"
            Me.FormBorderStyle = FormBorderStyle.FixedSingle
            Me.Height = Me.Height + SystemInformation.CaptionHeight
            My.Settings.HideTitleBar = False
        End If
        My.Settings.Save()
    End Sub

    Private Sub 閉じるToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 閉じるToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class
