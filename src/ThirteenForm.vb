''' <summary>
''' The face of a borderless window: it fills the form, paints the colour scheme and a title bar
''' with the form's title on the accent colour, and dragging the title bar moves the window.
''' </summary>
Public Class ThirteenForm
    Inherits ContainerControl

    Public Enum ColorSchemes
        Dark
    End Enum

    Private Const TitleHeight As Integer = 30

    Private Scheme As ColorSchemes
    Private DragOffset As Size
    Private Dragging As Boolean

    Public Property AccentColor As Color = Color.DodgerBlue

    Public Property ColorScheme As ColorSchemes
        Get
            Return Scheme
        End Get
        Set(ByVal value As ColorSchemes)
            Scheme = value
            Draw.ApplyDarkScheme(Me)
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        Dim TitleBar As New Rectangle(0, 0, Width, TitleHeight)
        Using Accent As New SolidBrush(AccentColor)
            e.Graphics.FillRectangle(Accent, TitleBar)
        End Using
        Draw.CenteredText(e.Graphics, Me, TitleBar)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        Dragging = e.Button = MouseButtons.Left AndAlso e.Y < TitleHeight
        ' The pointer's place on the window; screen positions keep the window under the pointer.
        Dim Window As Form = FindForm()
        DragOffset = New Size(MousePosition.X - Window.Left, MousePosition.Y - Window.Top)
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If Dragging Then FindForm().Location = MousePosition - DragOffset
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        Dragging = False
    End Sub
End Class
