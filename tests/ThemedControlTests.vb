Imports CPSMeter.My

Public Class ThemedControlTests
    Inherits UiTest

    <Fact>
    Public Sub QuickClicksEachCountAndADisabledButtonCountsNone()
        Dim Five As appfive = MyProject.Forms.appfive
        Five.Show()
        Five.StartButton.PerformClick()
        ' Stopping the round timer keeps the round from ending and disabling the button during the
        ' xdotool runs.
        Five.RoundTimer.Stop()
        ' Two clicks 80 ms apart inside the button's window test that quick clicks are each
        ' counted, not merged.
        Dim Target As String = String.Format("mousemove --window {0} 20 20 click --repeat 2 --delay 80 1", Five.ClickButton.Handle)
        Xdotool(Target)
        Assert.Equal("2", Five.ClicksLabel.Text)
        Five.ClickButton.Enabled = False
        ' The same two clicks on the disabled button leave the count at 2.
        Xdotool(Target)
        Assert.Equal("2", Five.ClicksLabel.Text)
    End Sub

    <Fact>
    Public Sub TitleBarDragMovesTheWindowAndTheRestDoesNot()
        Dim Nav As NavigationForm = MyProject.Forms.NavigationForm
        Nav.Show()
        ' Half a second of pumping lets the window appear and settle before its location is read.
        PumpUntil(Function() False, 0.5)
        For Each Press In {New With {.Y = 10, .Moves = True}, New With {.Y = 80, .Moves = False}}
            Dim Before As Point = Nav.Location
            Dim Grip As Point = Nav.ContentPanel.PointToScreen(New Point(150, Press.Y))
            ' The pointer ends 60 right and 40 down from where it was pressed.
            Xdotool(String.Format("mousemove {0} {1} mousedown 1 sleep 0.2 mousemove {2} {3} sleep 0.2 mousemove {4} {5} sleep 0.2 mouseup 1",
                                  Grip.X, Grip.Y, Grip.X + 20, Grip.Y + 20, Grip.X + 60, Grip.Y + 40))
            ' A press at y 10 should carry the window by exactly the pointer's travel; at y 80 the
            ' window should stay put.
            Assert.Equal(If(Press.Moves, Before + New Size(60, 40), Before), Nav.Location)
        Next
    End Sub

    <Fact>
    Public Sub RoundingDependsOnNoRounding()
        Dim Nav As NavigationForm = MyProject.Forms.NavigationForm
        Dim Button As ButtonBlue = Nav.CloseAppButton
        For Each Rounded In {True, False}
            Button.NoRounding = Not Rounded
            Using Face As New Bitmap(Button.Width, Button.Height)
                Button.DrawToBitmap(Face, New Rectangle(Point.Empty, Button.Size))
                ' A rounded outline leaves the corner pixel in the back colour, unlike the face at
                ' the top middle; an unrounded fill paints both alike.
                Assert.Equal(Rounded, Face.GetPixel(0, 0) <> Face.GetPixel(Button.Width \ 2, 2))
            End Using
        Next
    End Sub

    <Fact>
    Public Sub RoundRectCornerBoxesAreTwiceTheCurve()
        ' Each 10x10 corner box meets the edges 5 from the corner; the right-hand boxes start at x 90.
        Using Path As Drawing2D.GraphicsPath = Draw.RoundRect(New Rectangle(0, 0, 100, 40), 5)
            ' The bounds are the full rectangle, so the path reaches x 100 and y 40.
            Assert.Equal(New Rectangle(0, 0, 100, 40), Rectangle.Round(Path.GetBounds()))
            ' The arc points are floats, so they are rounded to compare with the whole-number
            ' meeting points.
            Dim Points As Point() = Path.PathPoints.Select(AddressOf Point.Round).ToArray()
            For Each Meeting In {New Point(5, 0), New Point(95, 0), New Point(100, 5), New Point(100, 35),
                                 New Point(95, 40), New Point(5, 40), New Point(0, 35), New Point(0, 5)}
                Assert.Contains(Meeting, Points)
            Next
        End Using
    End Sub
End Class
