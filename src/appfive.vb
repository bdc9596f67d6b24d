Public Class appfive


    Private Sub ButtonBlue1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBlue1.Click
        Dim result As DialogResult = MessageBox.Show("Are you sure to close app?", "Are you sure?", MessageBoxButtons.YesNo)

    If result = DialogResult.No Then
            'Stay
    ElseIf result = DialogResult.Yes Then
           Close()
            NavigationForm.Show()
            End If
    End Sub

    Private Sub ButtonGreen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGreen1.Click
        ' Label5's text is the click count, parsed and rewritten on each click.
        Label5.Text += 1
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label7.Text += 1
        ' Label7 counts seconds, one per 1000 ms tick, so the session ends on the fifth tick.
        If Label7.Text = 5 Then
            Timer1.Stop()
            ' For example, 23 clicks gives 4.6 CPS.
            Label6.Text = (Label5.Text / 5)
            MsgBox("Time is over! Result " & Label6.Text & " CPS in 5 seconds")
            Label5.Text = 0
            Label7.Text = 0
            ButtonGreen1.Enabled = False
            Dim restartResult As DialogResult = MessageBox.Show("Restart?", "CPSMeter", MessageBoxButtons.YesNo)

            If restartResult = DialogResult.No Then
                'Stay
            ElseIf restartResult = DialogResult.Yes Then
                Label6.Text = 0
                ButtonGreen1.Enabled = True
                ' This button covers ButtonGreen1 at the same spot, so pressing it starts the next
                ' session.
                ThirteenButton1.Show()
            End If
        End If
    End Sub

    Private Sub ThirteenButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirteenButton1.Click
        Timer1.Start()
        ThirteenButton1.Hide()
    End Sub
End Class
