Imports System.Diagnostics
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the program as its user would under Mono: pumps its messages, answers its message boxes
''' and clicks with the real pointer (xdotool). Each test leaves no form open, so the next one gets
''' fresh forms from My.Forms.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Private ReadOnly Watches As New List(Of Windows.Forms.Timer)

    ''' <summary>Pumps messages until Done is true or Seconds pass; returns Done.</summary>
    Protected Shared Function PumpUntil(ByVal Done As Func(Of Boolean), Optional ByVal Seconds As Double = 10) As Boolean
        Dim Clock As Stopwatch = Stopwatch.StartNew()
        While Not Done() AndAlso Clock.Elapsed.TotalSeconds < Seconds
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return Done()
    End Function

    ''' <summary>Answers the next message boxes with Answers in turn, adding each box's text to Seen.</summary>
    Protected Sub AnswerBoxes(ByVal Seen As List(Of String), ByVal ParamArray Answers As DialogResult())
        Dim Pending As New Queue(Of DialogResult)(Answers)
        Dim Answered As New HashSet(Of Form)
        Dim Watch As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler Watch.Tick, Sub()
                                   For Each Box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                       If Box.GetType().Name = "MessageBoxForm" AndAlso Pending.Count > 0 AndAlso Answered.Add(Box) Then
                                           Seen.Add(CStr(Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box)))
                                           Box.DialogResult = Pending.Dequeue()
                                       End If
                                   Next
                                   If Pending.Count = 0 Then Watch.Dispose()
                               End Sub
        Watch.Start()
        Watches.Add(Watch)
    End Sub

    ''' <summary>Runs xdotool with Arguments while this program handles what it does.</summary>
    Protected Shared Sub Xdotool(ByVal Arguments As String)
        Using Tool As Process = Process.Start(New ProcessStartInfo("xdotool", Arguments) With {.UseShellExecute = False})
            PumpUntil(Function() Tool.HasExited)
            Assert.Equal(0, Tool.ExitCode)
        End Using
        PumpUntil(Function() False, 0.5)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Watches.ForEach(Sub(Watch) Watch.Dispose())
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            Open.Dispose()
        Next
    End Sub
End Class
