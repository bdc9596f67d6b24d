Imports System.Drawing.Drawing2D

''' <summary>
''' The face shared by ButtonGreen and ButtonBlue: a flat button of one colour with its Image and
''' Text, its outline rounded by Draw.RoundRect unless NoRounding is set.
''' </summary>
Public MustInherit Class ColorButton
    Inherits Button

    Private Const Curve As Integer = 4

    Private ReadOnly Face As Color

    Protected Sub New(ByVal faceColor As Color)
        Face = faceColor
    End Sub

    Public Property NoRounding As Boolean

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim G As Graphics = e.Graphics
        G.Clear(BackColor)
        G.SmoothingMode = SmoothingMode.AntiAlias
        Using FaceBrush As New SolidBrush(Face)
            If NoRounding Then
                G.FillRectangle(FaceBrush, ClientRectangle)
            Else
                Using Outline As GraphicsPath = Draw.RoundRect(New Rectangle(0, 0, Width - 1, Height - 1), Curve)
                    G.FillPath(FaceBrush, Outline)
                End Using
            End If
        End Using
        If Image IsNot Nothing Then G.DrawImage(Image, Curve, (Height - Image.Height) \ 2)
        Draw.CenteredText(G, Me, ClientRectangle)
    End Sub
End Class

Public Class ButtonGreen
    Inherits ColorButton

    Public Sub New()
        MyBase.New(Color.FromArgb(46, 160, 67))
    End Sub
End Class

Public Class ButtonBlue
    Inherits ColorButton

    Public Sub New()
        MyBase.New(Color.FromArgb(30, 120, 200))
    End Sub
End Class
