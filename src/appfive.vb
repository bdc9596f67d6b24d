Public Class appfive


    Private Sub ReturnButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturnButton.Click
        Dim result As DialogResult = MessageBox.Show("Are you sure to close app?", "Are you sure?", MessageBoxButtons.YesNo)

    If result = DialogResult.No Then
            'Stay
    ElseIf result = DialogResult.Yes Then
           Close()
            NavigationForm.Show()
            End If
    End Sub

    Private Sub ClickButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClickButton.Click
        ' ClicksLabel's text is the click count, parsed and rewritten on each click.
        ClicksLabel.Text += 1
    End Sub

    Private Sub RoundTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RoundTimer.Tick
        TimeLabel.Text += 1
        ' TimeLabel counts seconds, one per 1000 ms tick, so the session ends on the fifth tick.
        If TimeLabel.Text = 5 Then
            RoundTimer.Stop()
            ' For example, 23 clicks gives 4.6 CPS.
            CpsLabel.Text = (ClicksLabel.Text / 5)
            MsgBox("Time is over! Result " & CpsLabel.Text & " CPS in 5 seconds")
            ClicksLabel.Text = 0
            TimeLabel.Text = 0
            ClickButton.Enabled = False
            Dim restartResult As DialogResult = MessageBox.Show("Restart?", "CPSMeter", MessageBoxButtons.YesNo)

            If restartResult = DialogResult.No Then
                'Stay
            ElseIf restartResult = DialogResult.Yes Then
                CpsLabel.Text = 0
                ClickButton.Enabled = True
                ' This button covers ClickButton at the same spot, so pressing it starts the next
                ' session.
                StartButton.Show()
            End If
        End If
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        RoundTimer.Start()
        StartButton.Hide()
    End Sub
End Class
