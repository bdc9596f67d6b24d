' Builds rounded-rectangle outlines for custom drawing, applies a dark grey background with white
' text to a control, and draws a control's own text centred in a given area. The three routines
' share no state, and each can be called on its own.
Imports System.Drawing.Drawing2D
Imports System.Drawing

Module Draw
    Public Function RoundRect(ByVal Rectangle As Rectangle, ByVal Curve As Integer) As GraphicsPath
        Dim GraphPath As GraphicsPath = New GraphicsPath()
        ' Each corner arc is drawn inside a square of side Diameter; for example, Curve 5 gives
        ' 10-pixel corner squares.
        Dim Diameter As Integer = Curve * 2
        GraphPath.AddArc(New Rectangle(Rectangle.X, Rectangle.Y, Diameter, Diameter), _
        -180, 90)
        ' AddArc joins each new arc to the previous one with a straight line, so the top, right
        ' and bottom edges come for free. For Rectangle(10, 20, 100, 50) with Curve 5, the
        ' right-hand arcs sit at X = 100 - 10 + 10 = 100.
        GraphPath.AddArc(New Rectangle(Rectangle.Width - Diameter + Rectangle.X, _
        Rectangle.Y, Diameter, Diameter), -90, 90)
        GraphPath.AddArc(New Rectangle(Rectangle.Width - Diameter + Rectangle.X, _
        Rectangle.Height - Diameter + Rectangle.Y, Diameter, Diameter), 0, 90)
        GraphPath.AddArc(New Rectangle(Rectangle.X, Rectangle.Height - Diameter + _
        Rectangle.Y, Diameter, Diameter), 90, 90)
        ' Draws the left edge from the end of the bottom-left arc up to the start of the top-left
        ' arc, which closes the outline.
        GraphPath.AddLine(New Point(Rectangle.X, Rectangle.Height - Diameter + _
        Rectangle.Y), New Point(Rectangle.X, Curve + Rectangle.Y))
        Return GraphPath
    End Function

    ''' <summary>The Dark colour scheme of the themed controls.</summary>
    Public Sub ApplyDarkScheme(ByVal Target As Control)
        Target.BackColor = Color.FromArgb(50, 50, 50)
        Target.ForeColor = Color.White
    End Sub

    ''' <summary>Draws the control's Text in its ForeColor, centred in Area.</summary>
    Public Sub CenteredText(ByVal G As Graphics, ByVal Owner As Control, ByVal Area As Rectangle)
        TextRenderer.DrawText(G, Owner.Text, Owner.Font, Area, Owner.ForeColor, _
        TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub
End Module
