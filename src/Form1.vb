''' <summary>
''' Runs two independent repeating timers, each with its own duration inputs, message box, progress
''' bar, ticker and saved settings. Start turns the hours, minutes and seconds into a progress-bar
''' maximum and starts the ticker. Each tick then advances the bar by one until it is full. The next
''' tick shows the shared notification window, adds that timer's message, and empties the bar.
''' Because the ticker keeps running, the cycle repeats until Stop is pressed.
''' </summary>
Public Class Form1
    Private Sub timer1_save_Click(sender As Object, e As EventArgs) Handles timer1_save.Click
        My.Settings.timer1_h = timer1_h.Value
        My.Settings.timer1_m = timer1_m.Value
        My.Settings.timer1_s = timer1_s.Value
        My.Settings.timer1_notify = timer1_notify.Text
    End Sub


    Private Sub timer1_load_Click(sender As Object, e As EventArgs) Handles timer1_load.Click
        timer1_h.Value = My.Settings.timer1_h
        timer1_m.Value = My.Settings.timer1_m
        timer1_s.Value = My.Settings.timer1_s
        timer1_notify.Text = My.Settings.timer1_notify
    End Sub

    Private Sub timer1_start_Click(sender As Object, e As EventArgs) Handles timer1_start.Click
        start_timer1()
    End Sub
    Private Sub start_timer1()
        ticker1.Start()
        ' The maximum is the total duration in seconds. For example, 1 h 2 m 3 s gives 3600 + 120
        ' + 3 = 3723 steps.
        timer1_progbar.Maximum = timer1_h.Value * 3600 + timer1_m.Value * 60 + timer1_s.Value
    End Sub

    Private Sub timer1_stop_Click(sender As Object, e As EventArgs) Handles timer1_stop.Click
        ticker1.Stop()
    End Sub

    Private Sub timer1_reset_Click(sender As Object, e As EventArgs) Handles timer1_reset.Click
        ' The ticker is not stopped here, so a running timer starts counting again from zero.
        timer1_progbar.Value = 0
    End Sub

    Private Sub timer1_ping_Click(sender As Object, e As EventArgs) Handles timer1_ping.Click
        notify_user_1()
    End Sub
    ''' <summary>
    ''' Emptying the bar is what makes the alarm repeat. A running ticker begins a new cycle of
    ''' Maximum steps.
    ''' </summary>
    Private Sub notify_user_1()
        Notify_box.Show()
        Notify_box.TextBox1.AppendText(vbCrLf & timer1_notify.Text)
        timer1_progbar.Value = 0
    End Sub


    Private Sub timer2_save_Click(sender As Object, e As EventArgs) Handles timer2_save.Click
        My.Settings.timer2_h = timer2_h.Value
        My.Settings.timer2_m = timer2_m.Value
        My.Settings.timer2_s = timer2_s.Value
        My.Settings.timer2_notify = timer2_notify.Text
    End Sub

    Private Sub timer2_load_Click(sender As Object, e As EventArgs) Handles timer2_load.Click
        timer2_h.Value = My.Settings.timer2_h
        timer2_m.Value = My.Settings.timer2_m
        timer2_s.Value = My.Settings.timer2_s
        timer2_notify.Text = My.Settings.timer2_notify
    End Sub

    Private Sub timer2_start_Click(sender As Object, e As EventArgs) Handles timer2_start.Click
        start_timer2()
    End Sub
    Private Sub start_timer2()
        ticker2.Start()
        timer2_progbar.Maximum = timer2_h.Value * 3600 + timer2_m.Value * 60 + timer2_s.Value
    End Sub

    Private Sub timer2_stop_Click(sender As Object, e As EventArgs) Handles timer2_stop.Click
        ticker2.Stop()
    End Sub

    Private Sub timer2_reset_Click(sender As Object, e As EventArgs) Handles timer2_reset.Click
        timer2_progbar.Value = 0
    End Sub

    Private Sub timer2_ping_Click(sender As Object, e As EventArgs) Handles timer2_ping.Click
        notify_user_2()
    End Sub

    Private Sub notify_user_2()
        Notify_box.Show()
        Notify_box.TextBox1.AppendText(vbCrLf & timer2_notify.Text)
        timer2_progbar.Value = 0
    End Sub

    Private Sub ticker1_Tick(sender As Object, e As EventArgs) Handles ticker1.Tick
        ' A maximum of 0 means the timer was never started or has zero duration. Ticks are ignored
        ' then, so they cannot notify on every tick.
        If timer1_progbar.Maximum <> 0 Then
            ' With Maximum 3, ticks one to three fill the bar and tick four notifies. Each alarm
            ' therefore comes Maximum + 1 ticks after the bar was last emptied.
            If timer1_progbar.Maximum = timer1_progbar.Value Then
                notify_user_1()
            Else
                timer1_progbar.Increment(1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic as ticker1, applied to the second timer's controls.
    ''' </summary>
    Private Sub ticker2_Tick(sender As Object, e As EventArgs) Handles ticker2.Tick
        If timer2_progbar.Maximum <> 0 Then
            If timer2_progbar.Maximum = timer2_progbar.Value Then
                notify_user_2()
            Else
                timer2_progbar.Increment(1)
            End If
        End If
    End Sub
End Class
