''' <summary>
''' UI-level xUnit tests that drive Form1 the way a user would. Each test sets the up-downs and text
''' boxes named "timer" plus number and part, clicks buttons, and pumps the message loop so timer
''' ticks run on the test thread. It then checks the progress bars and the lines shown in a visible
''' Notify_box. WithForm closes every open form afterwards, so notification windows do not carry
''' into the next test. One test instead starts the application through its entry point and inspects
''' the main window from an Idle handler.
''' </summary>
Public Class Form1Tests
    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        ' Find searches nested controls; Single throws unless exactly one control has the name, so
        ' each name must be unique across the form.
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Private Shared Sub Click(form As Form, name As String)
        Dim button = Find(Of Button)(form, name)
        ' The button's tab is selected first because PerformClick raises Click only for a button
        ' that can be selected, which a hidden tab page's button cannot.
        CType(button.Parent.Parent, TabControl).SelectedTab = CType(button.Parent, TabPage)
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Returns when the condition holds or the deadline passes, never failing on timeout, so the
    ''' assertion that follows detects a missed condition; with no condition it waits the full time.
    ''' </summary>
    Private Shared Sub Pump(seconds As Double, Optional until As Func(Of Boolean) = Nothing)
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        While DateTime.Now < deadline AndAlso (until Is Nothing OrElse Not until())
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Private Shared Function NotifyLines() As String()
        Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "Notify_box" AndAlso f.Visible)
        ' Nothing means no visible notification window; splitting keeps empty entries, so text
        ' starting with a line break yields a leading "" element.
        Return If(box Is Nothing, Nothing, Find(Of TextBox)(box, "TextBox1").Text.Split({vbCrLf}, StringSplitOptions.None))
    End Function

    Private Shared Sub WithForm(test As Action(Of Form1))
        Dim form As New Form1()
        form.Show()
        Try
            test(form)
        Finally
            ' A snapshot list is needed because closing forms changes OpenForms while it is
            ' enumerated.
            For Each open In Application.OpenForms.Cast(Of Form)().ToList()
                open.Close()
            Next
        End Try
    End Sub

    <Fact>
    Public Sub StartOpensMainWindowWithBothTabs()
        Dim title As String = Nothing
        Dim tabs As String() = Nothing
        Dim controls As Integer
        Dim onIdle As EventHandler =
            Sub()
                ' The handler removes itself so it runs once; closing the main window ends the
                ' message loop, letting Invoke return to the assertions.
                RemoveHandler Application.Idle, onIdle
                Dim main = Application.OpenForms(0)
                title = main.Text
                tabs = main.Controls.OfType(Of TabControl)().SelectMany(Function(t) t.TabPages.Cast(Of TabPage)()).Select(Function(p) p.Text).ToArray()
                For Each n In {1, 2}
                    ' Eleven parts for each of two timers, each found once, gives the expected 22.
                    For Each part In {"s", "m", "h", "notify", "start", "stop", "reset", "ping", "save", "load", "progbar"}
                        controls += main.Controls.Find("timer" & n & "_" & part, True).Length
                    Next
                Next
                main.Close()
            End Sub
        AddHandler Application.Idle, onIdle
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.Equal("Notification Timer", title)
        Assert.Equal({"Timer 1", "Timer 2"}, tabs)
        Assert.Equal(22, controls)
    End Sub

    <Fact>
    Public Sub CountdownOfEachTimerNotifiesAndRepeatsUntilStop()
        WithForm(
            Sub(form)
                For Each n In {1, 2}
                    Find(Of NumericUpDown)(form, "timer" & n & "_s").Value = 1
                    Find(Of TextBox)(form, "timer" & n & "_notify").Text = "message " & n
                    Click(form, "timer" & n & "_start")
                Next
                ' The null-safe check keeps waiting while no window is open; timer 2 starts last,
                ' so by then timer 1 has also fired.
                Pump(3.5, Function() If(NotifyLines()?.Contains("message 2"), False))
                ' After notifying, the countdown restarts, so the bar is back at 0.
                Assert.Equal(0, Find(Of ProgressBar)(form, "timer2_progbar").Value)
                Assert.Contains("message 1", NotifyLines())
                ' With one-second intervals, 2.5 seconds allows a second notification from timer
                ' 1.
                Pump(2.5, Function() NotifyLines().Count(Function(l) l = "message 1") = 2)
                Assert.Equal(2, NotifyLines().Count(Function(l) l = "message 1"))
                For Each n In {1, 2}
                    Click(form, "timer" & n & "_stop")
                Next
                ' Once both timers are stopped, the text must stay unchanged over the following
                ' wait.
                Dim stopped = NotifyLines()
                Pump(2.5)
                Assert.Equal(stopped, NotifyLines())
            End Sub)
    End Sub

    <Fact>
    Public Sub StopPausesAndResetEmptiesTheBarOfEachTimer()
        WithForm(
            Sub(form)
                For Each n In {1, 2}
                    Dim bar = Find(Of ProgressBar)(form, "timer" & n & "_progbar")
                    Find(Of NumericUpDown)(form, "timer" & n & "_h").Value = 1
                    Find(Of NumericUpDown)(form, "timer" & n & "_m").Value = 2
                    Find(Of NumericUpDown)(form, "timer" & n & "_s").Value = 5
                    Click(form, "timer" & n & "_start")
                    Pump(2.5, Function() bar.Value >= 1)
                    ' The maximum is the interval in seconds: 1 h, 2 min, 5 s gives 3600 + 120 + 5
                    ' = 3725.
                    Assert.Equal(3725, bar.Maximum)
                    Click(form, "timer" & n & "_stop")
                    Dim paused = bar.Value
                    ' The range allows for a tick landing near the click.
                    Assert.InRange(paused, 1, 3)
                    Pump(1.5)
                    Assert.Equal(paused, bar.Value)
                    Click(form, "timer" & n & "_reset")
                    Assert.Equal(0, bar.Value)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub ZeroIntervalNeverNotifies()
        WithForm(
            Sub(form)
                For Each n In {1, 2}
                    Click(form, "timer" & n & "_start")
                Next
                Pump(2.5)
                ' All up-downs start at zero, so no notification window may appear.
                Assert.Null(NotifyLines())
            End Sub)
    End Sub

    <Fact>
    Public Sub PingNotifiesAtOnceRestartsTheCountdownAndReopensTheClosedWindow()
        WithForm(
            Sub(form)
                For Each n In {1, 2}
                    ' A 30-second interval cannot expire during the test, so only ping notifies.
                    Find(Of NumericUpDown)(form, "timer" & n & "_s").Value = 30
                    Find(Of TextBox)(form, "timer" & n & "_notify").Text = "ping " & n
                    Click(form, "timer" & n & "_start")
                Next
                ' Timer 2 must progress first, so a nonzero bar later shows that ping reset only
                ' timer 1.
                Pump(1.5, Function() Find(Of ProgressBar)(form, "timer2_progbar").Value >= 1)
                Click(form, "timer1_ping")
                Assert.Equal({"", "ping 1"}, NotifyLines())
                Assert.Equal(0, Find(Of ProgressBar)(form, "timer1_progbar").Value)
                Assert.NotEqual(0, Find(Of ProgressBar)(form, "timer2_progbar").Value)
                Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Name = "Notify_box").Close()
                Click(form, "timer2_ping")
                ' The closed window reopens with only the new message.
                Assert.Equal({"", "ping 2"}, NotifyLines())
            End Sub)
    End Sub

    <Fact>
    Public Sub LoadGivesBackWhatEachTimerSaved()
        Dim parts = {"h", "m", "s"}
        WithForm(
            Sub(form)
                For Each n In {1, 2}
                    For i = 0 To 2
                        ' Values differ per timer (10 to 12, 20 to 22), so loading the other
                        ' timer's saved values would fail.
                        Find(Of NumericUpDown)(form, "timer" & n & "_" & parts(i)).Value = n * 10 + i
                    Next
                    Find(Of TextBox)(form, "timer" & n & "_notify").Text = "saved " & n
                    Click(form, "timer" & n & "_save")
                Next
                For Each n In {1, 2}
                    For Each part In parts
                        Find(Of NumericUpDown)(form, "timer" & n & "_" & part).Value = 0
                    Next
                    Find(Of TextBox)(form, "timer" & n & "_notify").Text = ""
                    Click(form, "timer" & n & "_load")
                Next
                For Each n In {1, 2}
                    For i = 0 To 2
                        Assert.Equal(n * 10 + i, Find(Of NumericUpDown)(form, "timer" & n & "_" & parts(i)).Value)
                    Next
                    Assert.Equal("saved " & n, Find(Of TextBox)(form, "timer" & n & "_notify").Text)
                Next
            End Sub)
    End Sub
End Class
