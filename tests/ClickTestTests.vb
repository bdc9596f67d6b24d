Imports CPSMeter.My

''' <summary>
''' Tests the five-second round on appfive, with its message boxes answered through AnswerBoxes.
''' </summary>
Public Class ClickTestTests
    Inherits UiTest

    ''' <summary>Starts a round, clicks CLICK HERE Clicks times and waits for the round's two boxes.</summary>
    Private Shared Function PlayRound(ByVal Five As appfive, ByVal Clicks As Integer, ByVal Seen As List(Of String)) As TimeSpan
        ' Seen grows as boxes are answered, so the round is over once it holds two more: the
        ' result box and the "Restart?" box.
        Dim BoxesBefore As Integer = Seen.Count
        ' The clock starts before the start click, so the elapsed time covers the whole round and
        ' the answering of both boxes.
        Dim Clock As Stopwatch = Stopwatch.StartNew()
        Five.StartButton.PerformClick()
        Assert.False(Five.StartButton.Visible)
        For I As Integer = 1 To Clicks
            Five.ClickButton.PerformClick()
        Next
        Assert.Equal(CStr(Clicks), Five.ClicksLabel.Text)
        ' Pumping lets the round timer tick; PumpUntil gives up after its default 10 seconds, and
        ' the assertion fails.
        Assert.True(PumpUntil(Function() Seen.Count = BoxesBefore + 2))
        Return Clock.Elapsed
    End Function

    <Fact>
    Public Sub RoundEndsAfterFiveSecondsWithTheResultAndRestartNoKeepsIt()
        Dim Seen As New List(Of String)
        Dim Five As appfive = MyProject.Forms.appfive
        Five.Show()
        AnswerBoxes(Seen, DialogResult.OK, DialogResult.No)
        Dim Took As TimeSpan = PlayRound(Five, 23, Seen)
        ' The upper bound leaves room for the 10 ms sleeps while pumping and for the 100 ms checks
        ' of the box watcher.
        Assert.InRange(Took.TotalSeconds, 4.9, 7)
        ' 23 clicks in 5 seconds give 23 / 5 = 4.6 CPS.
        Assert.Equal({"Time is over! Result 4.6 CPS in 5 seconds", "Restart?"}, Seen)
        ' After No, the result stays in CpsLabel while the click and time counters go back to 0.
        Assert.Equal({"4.6", "0", "0"}, {Five.CpsLabel.Text, Five.ClicksLabel.Text, Five.TimeLabel.Text})
        Assert.False(Five.ClickButton.Enabled)
        Assert.False(Five.RoundTimer.Enabled)
        Assert.False(Five.StartButton.Visible)
    End Sub

    <Fact>
    Public Sub RestartYesResetsAndASecondRoundRunsTheSameWay()
        Dim Seen As New List(Of String)
        Dim Five As appfive = MyProject.Forms.appfive
        Five.Show()
        AnswerBoxes(Seen, DialogResult.OK, DialogResult.Yes, DialogResult.OK, DialogResult.No)
        PlayRound(Five, 5, Seen)
        Assert.Equal("0", Five.CpsLabel.Text)
        Assert.True(Five.ClickButton.Enabled)
        Assert.True(Five.StartButton.Visible)
        PlayRound(Five, 10, Seen)
        ' Seen(2) is the first box of the second round; 10 clicks / 5 = 2.
        Assert.Equal("Time is over! Result 2 CPS in 5 seconds", Seen(2))
        Assert.Equal("2", Five.CpsLabel.Text)
    End Sub

    <Fact>
    Public Sub ReturnStaysOnNoAndGoesBackToTheStartScreenOnYes()
        Dim Seen As New List(Of String)
        Dim Nav As NavigationForm = MyProject.Forms.NavigationForm
        Nav.Show()
        Nav.FiveSecondsButton.PerformClick()
        Dim Five As appfive = MyProject.Forms.appfive
        ' The first close prompt is answered No and the second Yes.
        AnswerBoxes(Seen, DialogResult.No, DialogResult.Yes)
        Five.ReturnButton.PerformClick()
        Assert.True(Five.Visible)
        Assert.False(Nav.Visible)
        Five.ReturnButton.PerformClick()
        Assert.True(PumpUntil(Function() Five.IsDisposed AndAlso Nav.Visible))
        Nav.FiveSecondsButton.PerformClick()
        Assert.True(PumpUntil(Function() MyProject.Forms.appfive.Visible))
        ' Once the old form is disposed, My.Forms hands out a new instance.
        Assert.NotSame(Five, MyProject.Forms.appfive)
        Assert.Equal({"Are you sure to close app?", "Are you sure to close app?"}, Seen)
    End Sub
End Class
