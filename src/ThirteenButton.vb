''' <summary>A button drawn in the colour scheme, edged with the accent colour.</summary>
Public Class ThirteenButton
    Inherits Button

    Public Enum ColorSchemes
        Dark
    End Enum

    Private Scheme As ColorSchemes

    Public Property AccentColor As Color = Color.DodgerBlue

    Public Property ColorScheme As ColorSchemes
        Get
            Return Scheme
        End Get
        Set(ByVal value As ColorSchemes)
            Scheme = value
            ' The scheme is applied whatever value is set; Dark is its only member.
            Draw.ApplyDarkScheme(Me)
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        Using Edge As New Pen(AccentColor, 2)
            ' A 2-pixel pen straddles its path, so insetting by 1 keeps the stroke inside the
            ' control; for Width 100 the sides lie at x 1 and 99.
            e.Graphics.DrawRectangle(Edge, 1, 1, Width - 2, Height - 2)
        End Using
        Draw.CenteredText(e.Graphics, Me, ClientRectangle)
    End Sub
End Class
