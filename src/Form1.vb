''' <summary>
''' A maze game. On load, the cursor is placed at a start point. Entering any listed wall panel adds
''' one to a count kept in the form's title and sends the cursor back to the start. Two timers move
''' Panel28 and Panel29 up and down one pixel per tick as moving walls. Clicking Panel2 shows a
''' message and ends the program, while clicking Panel31 or Panel32 jumps the cursor onto Panel30 or
''' Panel33.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MoveToStart()
    End Sub

    ''' <summary>
    ''' Direction flag for Panel28, where 0 moves it down and 1 moves it up. p29 works the same way,
    ''' but 0 moves it up.
    ''' </summary>
    Dim p28 = 0
    Dim p29 = 0

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If p28 = 0 Then
            Panel28.Location = New Point(Panel28.Location.X, Panel28.Location.Y + 1)
        ElseIf p28 = 1 Then
            Panel28.Location = New Point(Panel28.Location.X, Panel28.Location.Y - 1)
        End If
        ' The turn relies on an exact match, so Panel28 must start between 15 and 44. For example,
        ' from 20 it falls to 44 and then rises to 15.
        If Panel28.Location.Y = 44 Then
            p28 = 1
        ElseIf Panel28.Location.Y = 15 Then
            p28 = 0
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If p29 = 0 Then
            Panel29.Location = New Point(Panel29.Location.X, Panel29.Location.Y - 1)
        ElseIf p29 = 1 Then

            Panel29.Location = New Point(Panel29.Location.X, Panel29.Location.Y + 1)
        End If
        If Panel29.Location.Y = 10 Then
            p29 = 1
        ElseIf Panel29.Location.Y = 44 Then
            p29 = 0
        End If
    End Sub

    Private Sub Panel2_Click(sender As Object, e As EventArgs) Handles Panel2.Click
        MsgBox("Bravo !")
        End

    End Sub

    Private Sub Panel2_MouseEnter(sender As Object, e As EventArgs) Handles Panel2.MouseEnter
    End Sub

    Private Sub MoveToStart()
        Dim startPoint = Panel1.Location
        ' The start point lies 262 and 235 pixels past Panel1's corner in client coordinates, so
        ' it is converted to screen coordinates for Cursor.Position.
        startPoint.Offset(262, 235)
        Cursor.Position = PointToScreen(startPoint)
    End Sub

    Private Sub wall(sender As Object, e As EventArgs) Handles Panel3.MouseEnter, Panel4.MouseEnter, Panel5.MouseEnter, Panel6.MouseEnter, Panel11.MouseEnter, Panel12.MouseEnter, Panel13.MouseEnter, Panel37.MouseEnter, Panel38.MouseEnter, Panel39.MouseEnter, Panel40.MouseEnter, Panel41.MouseEnter, Panel42.MouseEnter, Panel43.MouseEnter, Panel19.MouseEnter, Panel44.MouseEnter, Panel45.MouseEnter, Panel7.MouseEnter, Panel9.MouseEnter, Panel15.MouseEnter, Panel16.MouseEnter, Panel17.MouseEnter, Panel25.MouseEnter, Panel26.MouseEnter, Panel27.MouseEnter, Panel29.MouseEnter, Panel10.MouseEnter, Panel28.MouseEnter
        ' Val reads only a leading number, so a non-numeric title counts as 0 and becomes "1".
        Text = Val(Text) + 1
        MoveToStart()
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Panel31_Click(sender As Object, e As EventArgs) Handles Panel31.Click
        ' The cursor lands 20 pixels inside the target panel's top-left corner.
        Dim padPoint = Panel30.Location
        padPoint.Offset(20, 20)
        Cursor.Position = PointToScreen(padPoint)
    End Sub

    Private Sub Panel32_Click(sender As Object, e As EventArgs) Handles Panel32.Click
        Dim padPoint = Panel33.Location
        padPoint.Offset(20, 20)
        Cursor.Position = PointToScreen(padPoint)
    End Sub
End Class
