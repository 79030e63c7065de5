''' <summary>Start, set an alarm, the alarm rings, snooze.</summary>
Public Class AlarmTests

    <Fact>
    Public Sub StartMakesForm1TheMainWindowAndSavesSettingsOnExit()
        Dim app = Alert_me.My.MyProject.Application
        Dim hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' OnCreateMainForm and MainForm are protected members of the application framework, so
        ' reflection reaches them; this builds the main window without running the message loop.
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Assert.IsType(Of Form1)(app.GetType().GetProperty("MainForm", hidden).GetValue(app))
        Assert.True(app.SaveMySettingsOnExit)
    End Sub

    <Fact>
    Public Sub SetArmsAndShowsTheIndicatorCancelDisarms()
        Dim f = Alert_me.My.MyProject.Forms
        f.newalarm.Show()
        ' The hour box holds the 12-hour clock, so at 15:40 it must read 3, as "hh" gives 03.
        Assert.Equal(CDec(Now.ToString("hh")), f.newalarm.nmHour.Value)
        Assert.Equal(CDec(Now.Minute), f.newalarm.nmMin.Value)
        f.newalarm.nmHour.Text = "15"
        ' Typed text above the box's limit is clamped when Value is read, so 15 becomes 12.
        Assert.Equal(12D, f.newalarm.nmHour.Value)
        f.newalarm.ButtonX1.PerformClick()
        Assert.True(f.newalarm.Timer1.Enabled)
        ' Arming sets the indicator image on the main window, and cancelling with ButtonX2 clears
        ' it again.
        Assert.NotNull(f.Form1.PictureBox2.Image)
        f.newalarm.ButtonX2.PerformClick()
        Assert.False(f.newalarm.Timer1.Enabled)
        Assert.Null(f.Form1.PictureBox2.Image)
        f.newalarm.Close()
    End Sub

    <Fact>
    Public Sub AlarmRingsAtTheSetMinuteWithTheBellAndTheSystemSound()
        Alert_me.My.MySettings.Default.audiofilname = ""
        Dim f = Alert_me.My.MyProject.Forms
        f.newalarm.Show()
        ' Adding 62 seconds always lands on a later minute than the current one. From 10:15:59 it
        ' gives 10:17:01, so arming can't ring at once.
        Dim ring As Date = Now.AddSeconds(62)
        f.newalarm.nmHour.Value = CDec(ring.ToString("hh"))
        f.newalarm.nmMin.Value = ring.Minute
        f.newalarm.ButtonX1.PerformClick()
        f.newalarm.Hide()
        ' The loop pumps messages so newalarm's timer can fire. It gives up 5 seconds after the
        ' target time.
        Do Until f.alarmpop.Visible Or Now > ring.AddSeconds(5)
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        Assert.True(f.alarmpop.Visible)
        Assert.NotNull(f.alarmpop.BackgroundImage)
        ' With no sound file, the popup's Timer1 runs, which this test takes as the system sound
        ' playing.
        Assert.True(f.alarmpop.Timer1.Enabled)
        f.alarmpop.Cancel_Button.PerformClick()
        f.newalarm.Close()
    End Sub

    <Fact>
    Public Sub AChosenFilePlaysInTheMediaPlayerInsteadOfTheSystemSound()
        ' GetTempFileName makes an empty file; the media player stub swallows the failure to play
        ' it, so only the chosen URL and the idle timer are checked.
        Dim wav As String = IO.Path.GetTempFileName()
        Alert_me.My.MySettings.Default.audiofilname = wav
        Dim f = Alert_me.My.MyProject.Forms
        f.alarmpop.Show()
        Assert.Equal(wav, f.alarmpop.AxWindowsMediaPlayer1.URL)
        Assert.False(f.alarmpop.Timer1.Enabled)
        f.alarmpop.OK_Button.PerformClick()
        Alert_me.My.MySettings.Default.audiofilname = ""
    End Sub

    <Fact>
    Public Sub SnoozeMovesTheAlarmMinuteBySnoozeSetting()
        Alert_me.My.MySettings.Default.snooze = 2
        Dim f = Alert_me.My.MyProject.Forms
        f.newalarm.Show()
        f.newalarm.nmMin.Value = 30
        f.alarmpop.Show()
        Assert.Equal("Snooze 2 mins", f.alarmpop.ButtonX1.Text)
        f.alarmpop.ButtonX1.PerformClick()
        ' Snooze adds the snooze setting to the minute: 30 plus 2 gives 32.
        Assert.Equal(32D, f.newalarm.nmMin.Value)
        Assert.False(f.alarmpop.Visible)
        f.newalarm.nmHour.Value = 12
        f.newalarm.nmMin.Value = 59
        f.alarmpop.Show()
        f.alarmpop.ButtonX1.PerformClick()
        ' From 12:59, 59 + 2 = 61 wraps to minute 1, and hour 12 wraps to 1, not 13.
        Assert.Equal({1D, 1D}, {f.newalarm.nmHour.Value, f.newalarm.nmMin.Value})
        f.newalarm.Close()
    End Sub
End Class
