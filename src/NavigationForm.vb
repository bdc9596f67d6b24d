Public Class NavigationForm

    Private Sub ButtonBlue1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonBlue1.Click
        ' The app closes only when the user answers Yes; answering No leaves the start screen open
        ' and unchanged.
        Dim result As DialogResult = MessageBox.Show("Are you sure to close app?", _
                                                     "Are you sure?", _
                                                     MessageBoxButtons.YesNo)

        If (result = DialogResult.No) Then

        ElseIf (result = DialogResult.Yes) Then
            Me.Close()
        End If
        
    End Sub

    Private Sub ButtonGreen1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGreen1.Click
        ' Hiding instead of closing keeps this form's instance alive, so it can be shown again
        ' later.
        Me.Hide()
        appfive.Show()
    End Sub

    Private Sub ButtonGreen2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGreen2.Click
        MsgBox("This game mode will be added soon")
    End Sub

    Private Sub ButtonGreen3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGreen3.Click
        MsgBox("This game mode will be added soon")
    End Sub
End Class
