' One class, so xunit runs the tests one at a time: they share the one pointer.
Public Class MazeTests
    ''' <summary>
    ''' Searches the whole control tree, nested children included, and takes the first match; a name
    ''' with no match throws instead of returning Nothing.
    ''' </summary>
    Private Shared Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' Offsets Panel1's location by a fixed amount in the form's client coordinates, then converts
    ''' to screen; Panel1 at (10, 20) gives client point (272, 255).
    ''' </summary>
    Private Shared Function StartSpot(form As Form) As Point
        Dim spot = Find(form, "Panel1").Location
        spot.Offset(262, 235)
        Return form.PointToScreen(spot)
    End Function

    Private Shared Function Center(control As Control) As Point
        ' Integer division rounds down, so a 25 by 11 control gives client point (12, 5).
        Return control.PointToScreen(New Point(control.Width \ 2, control.Height \ 2))
    End Function

    Private Shared Function PointerOn(control As Control) As Boolean
        Return control.RectangleToScreen(control.ClientRectangle).Contains(Cursor.Position)
    End Function

    ''' <summary>
    ''' Reads all output before WaitForExit, so a full output pipe cannot stall the child; returns
    ''' an empty string when the command prints nothing.
    ''' </summary>
    Private Shared Function Xdotool(arguments As String) As String
        Using run = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim output = run.StandardOutput.ReadToEnd()
            run.WaitForExit()
            Return output
        End Using
    End Function

    Private Shared Sub ClickAt(spot As Point)
        ' Moves the real pointer and clicks through the windowing system, because setting
        ' Cursor.Position moves the pointer but makes no click.
        Xdotool("mousemove " & spot.X & " " & spot.Y & " click 1")
    End Sub

    ' Pumps the form's messages until the condition holds or the seconds are up.
    Private Shared Function Until(condition As Func(Of Boolean), seconds As Integer) As Boolean
        Dim watch = Stopwatch.StartNew()
        ' DoEvents lets the form's timers and mouse handlers run on this thread between checks.
        Do Until condition() OrElse watch.Elapsed.TotalSeconds > seconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        ' Checks once more after the loop, so a condition that comes true at the deadline still
        ' passes.
        Return condition()
    End Function

    ' The title shows the misses, and a miss sends the pointer back to the start.
    Private Shared Function MissCounted(form As Form, misses As String) As Boolean
        ' Both must hold together within five seconds.
        Return Until(Function() form.Text = misses AndAlso Cursor.Position = StartSpot(form), 5)
    End Function

    Private Shared Function ShownMaze() As Form1
        Dim form As New Form1
        form.Show()
        ' Fails the test unless the form puts the pointer on the start spot within five seconds.
        Assert.True(Until(Function() Cursor.Position = StartSpot(form), 5))
        Return form
    End Function

    <Fact>
    Public Sub StartPutsThePointerOnTheStartSpot()
        Using form = ShownMaze()
            Dim panel1 = Find(form, "Panel1")
            ' GetChildAtPoint returns Nothing when the point is on Panel1 itself rather than on
            ' any child panel.
            Assert.Null(panel1.GetChildAtPoint(panel1.PointToClient(Cursor.Position)))
        End Using
    End Sub

    <Fact>
    Public Sub WallCountsAMissAndSendsThePointerToTheStart()
        Using form = ShownMaze()
            Cursor.Position = Center(Find(form, "Panel3"))
            Assert.True(MissCounted(form, "1"))
            ' The title goes from 1 to 2, so misses add up rather than reset.
            Cursor.Position = Center(Find(form, "Panel19"))
            Assert.True(MissCounted(form, "2"))
        End Using
    End Sub

    <Fact>
    Public Sub MovingWallsTurnAndCatchAPointerInTheirPath()
        Using form = ShownMaze()
            Dim panel28 = Find(form, "Panel28"), panel29 = Find(form, "Panel29")
            ' Track the largest Top seen for Panel28 and the smallest for Panel29.
            Dim lowest = 0, highest = Integer.MaxValue
            Assert.True(Until(Function()
                                  lowest = Math.Max(lowest, panel28.Top)
                                  highest = Math.Min(highest, panel29.Top)
                                  ' Each panel must reach its limit and then move back from it: if
                                  ' Panel28 reaches 44 and drops to 43, its half holds. The limit
                                  ' is 20 seconds.
                                  Return lowest = 44 AndAlso panel28.Top < 44 AndAlso highest = 10 AndAlso panel29.Top > 10
                              End Function, 20))
            ' Panel29 now moves down: rest the pointer just below it.
            Cursor.Position = panel29.Parent.PointToScreen(New Point(panel29.Left + panel29.Width \ 2, panel29.Bottom + 5))
            Assert.True(MissCounted(form, "1"))
        End Using
    End Sub

    <Fact>
    Public Sub PadsSendThePointerToTheOtherPadOfTheirColour()
        Using form = ShownMaze()
            ClickAt(Center(Find(form, "Panel31")))
            Assert.True(Until(Function() PointerOn(Find(form, "Panel30")), 5))
            ' Two clicks at the same spot of a control within the double-click time make a double click.
            Threading.Thread.Sleep(SystemInformation.DoubleClickTime)
            ClickAt(Center(Find(form, "Panel32")))
            Assert.True(Until(Function() PointerOn(Find(form, "Panel33")), 5))
        End Using
    End Sub

    ' End stops the whole process, so the click on the goal is made on the built program run on its own.
    <Fact>
    Public Sub GoalCountsOnlyOnAClickAndEndsTheProgram()
        ' Measured on this instance and applied to the separate run, where the pointer also starts
        ' on the start spot.
        Dim startToGoal As Size
        Using form = ShownMaze()
            Dim goal = Center(Find(form, "Panel2"))
            startToGoal = New Size(goal) - New Size(StartSpot(form))
            Cursor.Position = goal
            ' For one second, only hovering on Panel2 must change neither the title nor the
            ' pointer.
            Assert.False(Until(Function() form.Text <> "" OrElse Cursor.Position <> goal, 1))
        End Using
        ' A later change from (0, 0) shows that the new process has placed the pointer.
        Cursor.Position = Point.Empty
        ' Quoting keeps a path with spaces as one argument.
        Dim game = Process.Start("mono", """" & GetType(Form1).Assembly.Location & """")
        Try
            Assert.True(Until(Function() Cursor.Position <> Point.Empty, 30))
            ClickAt(Cursor.Position + startToGoal)
            ' Wait for a visible window with that name. The process must still be running, and
            ' Return must then end it within ten seconds.
            Assert.True(Until(Function() Xdotool("search --onlyvisible --name WindowsApplication1") <> "", 10))
            Assert.False(game.HasExited)
            Xdotool("key Return")
            Assert.True(game.WaitForExit(10000))
        Finally
            ' Runs even when an assertion fails, so the program is not left running.
            If Not game.HasExited Then game.Kill()
        End Try
    End Sub
End Class
