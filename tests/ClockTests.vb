''' <summary>
''' Drives the clock form on the test thread and checks it by what it displays and what it saves.
''' Each test builds a shown form with ShownClock, which relies on Pump to run the message loop,
''' because nothing else processes timer ticks or events here. The displayed time is read back by
''' matching each digit box's picture against the digit resources pixel by pixel. Settings is the
''' shared saved-settings object: the constructor resets it, and the toggle tests close the form and
''' reload the settings to check what was saved.
''' </summary>
Public Class ClockTests

    Private ReadOnly Settings As デジタル時計.My.MySettings = デジタル時計.My.MySettings.Default

    ''' <summary>
    ''' Starts each test with a visible title bar and a window that is not on top, and saves these
    ''' values so a newly shown form begins from them.
    ''' </summary>
    Public Sub New()
        Settings.TopMost = False
        Settings.HideTitleBar = False
        Settings.Save()
    End Sub

    ''' <summary>
    ''' Processes window messages for about the given time, sleeping 10 ms between rounds, so
    ''' timers, painting and handlers run while the test waits.
    ''' </summary>
    Private Shared Sub Pump(milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

    Private Shared Function ShownClock() As frmMain
        Dim clock As New frmMain()
        clock.Show()
        Pump(200)
        Return clock
    End Function

    ''' <summary>
    ''' Indexed by digit: entry d is the resource named "_" followed by d.
    ''' </summary>
    Private Shared ReadOnly DigitImages As Bitmap() = Enumerable.Range(0, 10).Select(Function(d) CType(デジタル時計.My.Resources.ResourceManager.GetObject("_" & d), Bitmap)).ToArray()

    ''' <summary>
    ''' Images of different sizes never match; otherwise every pixel must be equal.
    ''' </summary>
    Private Shared Function SameImage(x As Bitmap, y As Bitmap) As Boolean
        If x.Size <> y.Size Then Return False
        For i As Integer = 0 To x.Width - 1
            For j As Integer = 0 To x.Height - 1
                If x.GetPixel(i, j) <> y.GetPixel(i, j) Then Return False
            Next
        Next
        Return True
    End Function

    ''' <summary>
    ''' Appends each digit whose image a box shows, in hour, minute, second order, so 13:45:07 reads
    ''' as "134507"; a box matching no digit adds nothing.
    ''' </summary>
    Private Shared Function DigitsShown(clock As frmMain) As String
        Dim text As String = ""
        For Each box As PictureBox In {clock.pctH1, clock.pctH2, clock.pctM1, clock.pctM2, clock.pctS1, clock.pctS2}
            For d As Integer = 0 To 9
                If SameImage(box.Image, DigitImages(d)) Then text &= d
            Next
        Next
        Return text
    End Function

    ''' <summary>
    ''' OnMouseDown and OnMouseMove are protected, so reflection is used to raise the events as if
    ''' the mouse acted on the control.
    ''' </summary>
    Private Shared Sub Mouse(box As Control, name As String, button As MouseButtons, x As Integer, y As Integer)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New MouseEventArgs(button, 1, x, y, 0)})
    End Sub

    <Fact>
    Public Sub ShowsTheTimeInTheDigitsAndKeepsTicking()
        Dim clock As frmMain = ShownClock()
        Assert.Equal("デジタル時計", clock.Text)
        Assert.Equal(Color.Black, clock.BackColor)
        Dim matched As Boolean = False
        ' The seconds can change between drawing and reading, so the check gets up to five tries,
        ' each after more than a second of ticking.
        For attempt As Integer = 1 To 5
            Pump(1100)
            If DigitsShown(clock) = TimeString.Replace(":", "") Then matched = True : Exit For
        Next
        clock.Close()
        Assert.True(matched)
    End Sub

    <Fact>
    Public Sub MarksPmFromNoonAndAmBefore()
        Dim clock As frmMain = ShownClock()
        ' The first two digits are the hour, so "12" or more means afternoon.
        Dim pm As Boolean = CInt(DigitsShown(clock).Substring(0, 2)) >= 12
        Assert.Equal(pm, clock.pctPM.Visible)
        Assert.NotEqual(pm, clock.pctAM.Visible)
        clock.Close()
    End Sub

    <Fact>
    Public Sub DragsByTheLeftButtonOnly()
        Dim clock As frmMain = ShownClock()
        ' Pressing at (5, 5) and moving to (15, 25) is a drag of 10 right and 20 down.
        Dim moved As New Point(clock.Left + 10, clock.Top + 20)
        Mouse(clock.pctM1, "OnMouseDown", MouseButtons.Left, 5, 5)
        Mouse(clock.pctM1, "OnMouseMove", MouseButtons.Left, 15, 25)
        Assert.Equal(moved, clock.Location)
        ' A right-button press and move must leave the form where the left drag put it.
        Mouse(clock, "OnMouseDown", MouseButtons.Right, 0, 0)
        Mouse(clock, "OnMouseMove", MouseButtons.Right, 30, 30)
        Assert.Equal(moved, clock.Location)
        clock.Close()
    End Sub

    <Fact>
    Public Sub AlwaysOnTopTogglesIsSavedAndRestored()
        Dim clock As frmMain = ShownClock()
        clock.最前面に表示ToolStripMenuItem.PerformClick()
        Assert.True(clock.TopMost)
        clock.Close()
        Settings.Reload()
        Assert.True(Settings.TopMost)
        clock = ShownClock()
        Assert.True(clock.TopMost)
        Assert.Equal("最前面に表示を解除", clock.最前面に表示ToolStripMenuItem.Text)
        clock.最前面に表示ToolStripMenuItem.PerformClick()
        Assert.False(clock.TopMost)
        Assert.Equal("最前面に表示", clock.最前面に表示ToolStripMenuItem.Text)
        clock.Close()
        Settings.Reload()
        Assert.False(Settings.TopMost)
    End Sub

    <Fact>
    Public Sub TitleBarHidesIsSavedAndRestored()
        Dim clock As frmMain = ShownClock()
        Dim height As Integer = clock.Height
        clock.タイトルバーを消すToolStripMenuItem.PerformClick()
        Assert.Equal(FormBorderStyle.None, clock.FormBorderStyle)
        ' Removing the border takes away the caption, so the form shrinks by exactly the caption
        ' height.
        Assert.Equal(height - SystemInformation.CaptionHeight, clock.Height)
        clock.Close()
        Settings.Reload()
        Assert.True(Settings.HideTitleBar)
        clock = ShownClock()
        Assert.Equal(FormBorderStyle.None, clock.FormBorderStyle)
        Assert.Equal("タイトルバーを表示する", clock.タイトルバーを消すToolStripMenuItem.Text)
        clock.タイトルバーを消すToolStripMenuItem.PerformClick()
        Assert.Equal(FormBorderStyle.FixedSingle, clock.FormBorderStyle)
        Assert.Equal(height, clock.Height)
        Assert.Equal("タイトルバーを消す", clock.タイトルバーを消すToolStripMenuItem.Text)
        clock.Close()
        Settings.Reload()
        Assert.False(Settings.HideTitleBar)
    End Sub

    <Fact>
    Public Sub CloseItemEndsTheProgram()
        Dim app As デジタル時計.My.MyApplication = デジタル時計.My.MyProject.Application
        Dim closed As Boolean = False
        Dim close As EventHandler = Nothing
        ' Runs once the application's message loop is idle, which means the main form exists.
        close = Sub()
                    ' Removing itself first makes the handler run only once.
                    RemoveHandler Application.Idle, close
                    Dim clock As frmMain = app.ApplicationContext.MainForm
                    clock.閉じるToolStripMenuItem.PerformClick()
                    closed = clock.IsDisposed
                    ' Closes the form if the menu item did not, so Run returns and the test does
                    ' not hang.
                    If Not closed Then clock.Close()
                End Sub
        AddHandler Application.Idle, close
        ' Runs the application with no command-line arguments and returns when its main form
        ' closes.
        app.Run({})
        Assert.True(closed)
    End Sub

    <Fact>
    Public Sub ReportsTheProgramAndMachineWhenShown()
        Dim report As New StringWriter(), standard As TextWriter = Console.Out
        ' The report is printed to standard output, so it is captured here, and the original
        ' writer is restored even if showing the form throws.
        Console.SetOut(report)
        Try
            ShownClock().Close()
        Finally
            Console.SetOut(standard)
        End Try
        Dim name As AssemblyName = GetType(frmMain).Assembly.GetName()
        Assert.Contains(name.Name & " " & name.Version.ToString(), report.ToString())
        Assert.Contains(Environment.OSVersion.ToString(), report.ToString())
    End Sub
End Class
