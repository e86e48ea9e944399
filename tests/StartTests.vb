''' <summary>
''' Records each change in which forms are open while the program runs, then asserts the sequence
''' was Form3 then Form1, with Form1 appearing and the run ending between 1.9 and 15 seconds.
''' </summary>
Public Class StartTests

    ' Runs the program's own entry point; a WinForms timer on the same thread watches the open forms.
    <Fact>
    Public Sub SplashComesFirstThenForm1AfterTheTick()
        Dim seen As New List(Of String)
        Dim form1At As Double
        Dim clock = Stopwatch.StartNew()
        Dim watcher As New Timer With {.Interval = 50}
        AddHandler watcher.Tick,
            Sub()
                Dim open = String.Join(" ", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name))
                ' Only a change is recorded, so repeated ticks showing the same forms add nothing.
                If open <> "" AndAlso (seen.Count = 0 OrElse seen.Last() <> open) Then seen.Add(open)
                If open = "Form1" Then
                    form1At = clock.Elapsed.TotalSeconds
                    Application.OpenForms(0).Close()
                End If
                ' Ending the message loop after 15 seconds stops the run even if Form1 never
                ' appears.
                If clock.Elapsed.TotalSeconds > 15 Then Application.ExitThread()
            End Sub
        watcher.Start()
        GetType(spotlight.Form3).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        watcher.Dispose()
        Assert.Equal(New String() {"Form3", "Form1"}, seen)
        Assert.InRange(form1At, 1.9, 15)
        Assert.InRange(clock.Elapsed.TotalSeconds, 1.9, 15)
    End Sub
End Class
