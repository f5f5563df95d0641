' All tests share one cursor and one display: one class, so xunit never runs them in parallel.
Public Class Level3Tests

    ''' <summary>
    ''' Runs the message loop 30 times with 10 ms sleeps, about 300 ms, so the form can handle the
    ''' mouse moves and clicks before any assert reads the cursor.
    ''' </summary>
    Private Shared Sub Pump()
        For i As Integer = 1 To 30
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ' Puts the cursor on a point of Panel1 and lets the form answer.
    Private Shared Sub MoveTo(ByVal panel As Control, ByVal p As Point)
        Cursor.Position = panel.PointToScreen(p)
        Pump()
    End Sub

    ' Creates and shows the maze as the program does.
    Private Shared Function ShownLevel3() As Level3
        Dim form As New Level3()
        form.Show()
        Pump()
        Return form
    End Function

    ''' <summary>
    ''' The start square is 10 pixels right and down from Panel1's corner, converted through the
    ''' form rather than the panel, as the assertions expect.
    ''' </summary>
    Private Shared Function StartOf(ByVal form As Level3) As Point
        Dim start As Point = form.Controls("Panel1").Location
        start.Offset(10, 10)
        Return form.PointToScreen(start)
    End Function

    ''' <summary>
    ''' Only Label children of the panel count as walls, and the first test expects exactly 15 of
    ''' them.
    ''' </summary>
    Private Shared Function Walls(ByVal panel As Control) As IEnumerable(Of Control)
        Return panel.Controls.Cast(Of Control)().Where(Function(c) TypeOf c Is Label)
    End Function

    <Fact>
    Public Sub Start_PutsCursorOnStartSquareClearOfWalls()
        Using form As Level3 = ShownLevel3()
            Assert.Equal(StartOf(form), Cursor.Position)
            Dim mazeWalls As IEnumerable(Of Control) = Walls(form.Controls("Panel1"))
            Assert.Equal(15, mazeWalls.Count())
            For Each wall As Control In mazeWalls
                Assert.False(wall.RectangleToScreen(wall.ClientRectangle).Contains(Cursor.Position), wall.Name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Walls_SendCursorBackToStart()
        Using form As Level3 = ShownLevel3()
            Dim panel As Control = form.Controls("Panel1")
            ' This floor point is in Panel1 coordinates, and the first assert requires the cursor
            ' to stay there, so it must touch no wall.
            Dim floor As New Point(10, 45)
            MoveTo(panel, floor)
            Assert.Equal(panel.PointToScreen(floor), Cursor.Position)

            For Each wall As Control In Walls(panel)
                ' Aims at each wall's centre; a wall at (0,30) sized 100x10 is hit at (50,35).
                MoveTo(panel, Point.Add(wall.Location, New Size(wall.Width \ 2, wall.Height \ 2)))
                Assert.True(StartOf(form) = Cursor.Position, wall.Name)
                MoveTo(panel, floor)
            Next

            ' Leaving the form and re-entering onto the floor must also send the cursor back to
            ' start.
            Cursor.Position = New Point(form.Left + 100, form.Bottom + 100)
            Pump()
            MoveTo(panel, floor)
            Assert.Equal(StartOf(form), Cursor.Position)
        End Using
    End Sub

    <Fact>
    Public Sub Finish_OpensThanksWindow()
        Using form As Level3 = ShownLevel3()
            CType(form.Controls("Panel1").Controls("Button1"), Button).PerformClick()
            Pump()
            ' SingleOrDefault throws if two thanks windows are open, so exactly one click must
            ' open exactly one.
            Dim thanks As Form = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) TypeOf f Is Спасибо)
            Assert.NotNull(thanks)
            Assert.True(thanks.Visible)
            thanks.Close()
        End Using
    End Sub
End Class
