Imports WindowsApplication1

' One class, so xunit runs the tests one at a time: they share the one pointer.
Public Class MazeTests
    Private Shared Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Function StartSpot(form As Form) As Point
        Dim spot = Find(form, "Panel1").Location
        spot.Offset(262, 235)
        Return form.PointToScreen(spot)
    End Function

    ' Pumps the form's messages until the condition holds or the seconds are up.
    Private Shared Function Until(condition As Func(Of Boolean), seconds As Integer) As Boolean
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Do Until condition() OrElse watch.Elapsed.TotalSeconds > seconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    <Fact>
    Public Sub StartPutsThePointerOnTheStartSpot()
        Using form As New Form1
            form.Show()
            Dim panel1 = Find(form, "Panel1")
            Assert.True(Until(Function() Cursor.Position = StartSpot(form), 5))
            Assert.Null(panel1.GetChildAtPoint(panel1.PointToClient(Cursor.Position)))
        End Using
    End Sub
End Class
