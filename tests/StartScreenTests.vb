Imports CPSMeter.My

Public Class StartScreenTests
    Inherits UiTest

    ''' <summary>
    ''' Starts the program through its entry point, as its users do, runs WhileOpen once the start
    ''' screen shows, and returns once the program has ended by itself.
    ''' </summary>
    Private Shared Sub RunProgram(ByVal WhileOpen As Action(Of NavigationForm))
        Dim TimedOut As Boolean
        ' Both timers tick only once the program's message loop runs inside the entry point call
        ' below.
        Dim Started As New Windows.Forms.Timer With {.Interval = 200}
        Dim Deadline As New Windows.Forms.Timer With {.Interval = 20000}
        AddHandler Started.Tick, Sub()
                                     ' Stopping first makes WhileOpen run once, even if its
                                     ' message boxes run modal loops in which this timer could
                                     ' tick again.
                                     Started.Stop()
                                     WhileOpen(MyProject.Forms.NavigationForm)
                                 End Sub
        AddHandler Deadline.Tick, Sub()
                                      ' After 20 seconds, closing the start screen ends a program
                                      ' that is still running, so the test fails instead of
                                      ' hanging.
                                      TimedOut = True
                                      MyProject.Forms.NavigationForm.Close()
                                  End Sub
        Started.Start()
        Deadline.Start()
        ' Invoke blocks until the program's entry point returns.
        GetType(NavigationForm).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Deadline.Dispose()
        Assert.False(TimedOut, "the program did not end")
    End Sub

    <Fact>
    Public Sub StartOpensTheStartScreen()
        Dim Title As String = Nothing
        Dim Buttons As String() = Nothing
        RunProgram(Sub(Nav)
                       ' The title is recorded only while the start screen is visible, so a hidden
                       ' screen leaves Nothing and fails the check.
                       Title = If(Nav.Visible, Nav.ContentPanel.Text, Nothing)
                       ' Only visible buttons are listed, so a hidden one shows up as a missing
                       ' entry.
                       Buttons = New Control() {Nav.FiveSecondsButton, Nav.TenSecondsButton, Nav.FifteenSecondsButton, Nav.CloseAppButton}.
                           Where(Function(B) B.Visible).Select(Function(B) B.Text).ToArray()
                       ' Closing the start screen ends the program, which lets RunProgram return.
                       Nav.Close()
                   End Sub)
        Assert.Equal("CPSMeter || 1.0", Title)
        Assert.Equal({"5 sec", "10 sec", "15 sec", "Close App"}, Buttons)
    End Sub

    <Fact>
    Public Sub CloseAppStaysOnNoAndEndsTheProgramOnYes()
        Dim Seen As New List(Of String)
        Dim OpenAfterNo As Boolean
        RunProgram(Sub(Nav)
                       ' No should keep the start screen; Yes should end the program, and
                       ' RunProgram only returns in time if it does.
                       AnswerBoxes(Seen, DialogResult.No, DialogResult.Yes)
                       Nav.CloseAppButton.PerformClick()
                       OpenAfterNo = Nav.Visible AndAlso Nav.ContentPanel.Text = "CPSMeter || 1.0"
                       Nav.CloseAppButton.PerformClick()
                   End Sub)
        Assert.True(OpenAfterNo)
        Assert.Equal({"Are you sure to close app?", "Are you sure to close app?"}, Seen)
    End Sub

    <Fact>
    Public Sub FiveSecOpensTheClickTest()
        Dim Nav As NavigationForm = MyProject.Forms.NavigationForm
        Nav.Show()
        Nav.FiveSecondsButton.PerformClick()
        ' The click test is awaited by pumping, while the start screen must already be hidden.
        Assert.True(PumpUntil(Function() MyProject.Forms.appfive.Visible))
        Assert.False(Nav.Visible)
    End Sub

    <Fact>
    Public Sub TenAndFifteenSecSayTheyComeSoon()
        Dim Seen As New List(Of String)
        Dim Nav As NavigationForm = MyProject.Forms.NavigationForm
        Nav.Show()
        AnswerBoxes(Seen, DialogResult.OK, DialogResult.OK)
        Nav.TenSecondsButton.PerformClick()
        Nav.FifteenSecondsButton.PerformClick()
        Assert.Equal({"This game mode will be added soon", "This game mode will be added soon"}, Seen)
        Assert.True(Nav.Visible)
    End Sub
End Class
