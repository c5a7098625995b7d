' One test a job of shared/JOBS.md, through Form1's real controls, so that its Handles clauses are tested too.
Public Class JobTests

    ''' <summary>
    ''' Shows the form and pumps messages once, so show-time handlers run before a test reads or
    ''' drives any control.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Dim form As New Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        ' Searches nested containers too; a missing name makes the index throw, so a renamed
        ' control fails the test at once.
        Return form.Controls.Find(name, True)(0)
    End Function

    ' Raises a protected On... method of a control, as a user's action would.
    Private Shared Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        ' Reflection finds the protected method on the control's runtime type, and invoking it
        ' raises the event, so Form1's Handles-wired handlers run as for real input.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Private Shared Function Mouse(ByVal button As MouseButtons, ByVal x As Integer, ByVal y As Integer) As MouseEventArgs
        Return New MouseEventArgs(button, 1, x, y, 0)
    End Function

    ''' <summary>
    ''' Pumps messages between checks so UI-thread timers can tick, gives up after about five
    ''' seconds, and returns the condition's final value.
    ''' </summary>
    Private Shared Function PumpUntil(ByVal done As Func(Of Boolean)) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(5)
        Do Until done() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return done()
    End Function

    <Fact>
    Public Sub Start_MainFormIsForm1()
        Dim hidden = BindingFlags.NonPublic Or BindingFlags.Instance
        ' Calls the non-public OnCreateMainForm on the generated application class, the step taken
        ' at startup, then reads MainForm; disposing it leaves no window behind.
        Dim appType = GetType(Form1).Assembly.GetType("WindowsApplication1.My.MyApplication")
        Dim app = Activator.CreateInstance(appType, True)
        appType.GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Dim main = appType.GetProperty("MainForm", hidden).GetValue(app)
        Assert.IsType(Of Form1)(main)
        CType(main, Form).Dispose()
    End Sub

    <Fact>
    Public Sub Timer_ShowsDateAndTimeAndFollowsTheClock()
        Using form = Shown()
            Dim clock = Find(form, "WhatTimeIsIt")
            ' Any text other than the design-time "Label5" shows the timer has ticked at least
            ' once.
            Assert.True(PumpUntil(Function() clock.Text <> "Label5"))
            Dim today = DateTime.Today
            Assert.Equal(today.DayOfWeek.ToString(), Find(form, "WeekD").Text)
            Assert.Equal(today.Day.ToString(), Find(form, "MonthDate").Text)
            Assert.Equal(Globalization.DateTimeFormatInfo.CurrentInfo.GetMonthName(today.Month), Find(form, "MonthD").Text)
            Assert.Equal(today.Year.ToString(), Find(form, "Year").Text)
            Dim first = clock.Text
            ' A second change proves the timer keeps updating the time rather than setting it
            ' once.
            Assert.True(PumpUntil(Function() clock.Text <> first), "the time of day does not follow the clock")
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickOnTitle_FoldsAndUnfolds()
        Using form = Shown()
            Dim title = Find(form, "Label1")
            Raise(title, "OnMouseDoubleClick", Mouse(MouseButtons.Left, 5, 5))
            ' One double-click folds the form to a 22-pixel height; the next must bring it back to
            ' 204.
            Assert.Equal(22, form.Height)
            Raise(title, "OnMouseDoubleClick", Mouse(MouseButtons.Left, 5, 5))
            Assert.Equal(204, form.Height)
        End Using
    End Sub

    <Fact>
    Public Sub DragOnTitle_MovesByThePointersOffset_OtherMovesOnlyNoteTheGrabPoint()
        Using form = Shown()
            Dim title = Find(form, "Label1")
            form.Location = New Drawing.Point(100, 100)
            ' A move with no button leaves the form put but records (10,5) as the grab point, so
            ' the left-button move to (30,25) shifts it by (20,20).
            Raise(title, "OnMouseMove", Mouse(MouseButtons.None, 10, 5))
            Assert.Equal(New Drawing.Point(100, 100), form.Location)
            Raise(title, "OnMouseMove", Mouse(MouseButtons.Left, 30, 25))
            Assert.Equal(New Drawing.Point(120, 120), form.Location)
            ' The right-button move records (40,12) without moving, so the next left move to
            ' (35,10) shifts by (-5,-2), to (115,118).
            Raise(title, "OnMouseMove", Mouse(MouseButtons.Right, 40, 12))
            Assert.Equal(New Drawing.Point(120, 120), form.Location)
            Raise(title, "OnMouseMove", Mouse(MouseButtons.Left, 35, 10))
            Assert.Equal(New Drawing.Point(115, 118), form.Location)
        End Using
    End Sub

    <Fact>
    Public Sub ClickOnX_ClosesTheWindow()
        ' Not in Using: closing a shown form disposes it, so IsDisposed shows the click closed
        ' rather than hid it.
        Dim form = Shown()
        Raise(Find(form, "Label2"), "OnClick", EventArgs.Empty)
        Assert.True(form.IsDisposed)
    End Sub

    ' Mono 6.8 runs a file named like the address (see shared/JOBS.md); this one stands in for the browser.
    <Fact>
    Public Sub ClickOnLink_HandsTheAddressToTheSystem()
        ' Builds a temporary folder with a "http:" subfolder holding an executable script named
        ' after the link's host; running it touches the marker file.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim marker = Path.Combine(folder, "opened")
        Directory.CreateDirectory(Path.Combine(folder, "http:"))
        Dim browser = Path.Combine(folder, "http:", "ixmenialimited.co.uk")
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "touch '" & marker & "'" & vbLf)
        Diagnostics.Process.Start("chmod", "+x """ & browser & """").WaitForExit()
        Dim before = Environment.CurrentDirectory
        Try
            ' Relative paths now resolve into the temporary folder; Finally restores the directory
            ' and deletes the folder even when an assertion fails.
            Environment.CurrentDirectory = folder
            Using form = Shown()
                Raise(Find(form, "LinkLabel1"), "OnMouseClick", Mouse(MouseButtons.Left, 5, 5))
            End Using
            ' The started process runs apart from the click, so the test waits for the marker to
            ' appear.
            Assert.True(PumpUntil(Function() File.Exists(marker)), "the address was not handed on")
        Finally
            Environment.CurrentDirectory = before
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
