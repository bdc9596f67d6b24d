''' <summary>
''' Handles the navigation screen's buttons: asking for confirmation before closing, switching to
''' the five-second mode, and telling the user that the ten- and fifteen-second modes are not
''' available yet.
''' </summary>
Public Class NavigationForm

    Private Sub CloseAppButton_Click(sender As System.Object, e As System.EventArgs) Handles CloseAppButton.Click
        Dim result As DialogResult = MessageBox.Show("Are you sure to close app?", _
                                                     "Are you sure?", _
                                                     MessageBoxButtons.YesNo)

        ' Choosing No leaves this branch empty, so the form stays open.
        If (result = DialogResult.No) Then

        ElseIf (result = DialogResult.Yes) Then
            Me.Close()
        End If
        
    End Sub

    Private Sub FiveSecondsButton_Click(sender As System.Object, e As System.EventArgs) Handles FiveSecondsButton.Click
        ' Hides this form rather than closing it, so it stays available while appfive is shown.
        Me.Hide()
        appfive.Show()
    End Sub

    Private Sub TenSecondsButton_Click(sender As System.Object, e As System.EventArgs) Handles TenSecondsButton.Click
        MsgBox("This game mode will be added soon")
    End Sub

    Private Sub FifteenSecondsButton_Click(sender As System.Object, e As System.EventArgs) Handles FifteenSecondsButton.Click
        MsgBox("This game mode will be added soon")
    End Sub
End Class
