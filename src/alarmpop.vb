''' <summary>
''' Alarm popup that keeps making noise until it is closed. On load it plays the configured audio
''' file or, if none is set, repeats the system exclamation sound on each timer tick. Closing stops
''' both sound sources, and snooze pushes newalarm's set time forward before closing.
''' </summary>
Public Class alarmpop

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Snooze moves the alarm time forward while newalarm's timer keeps checking, so 7:30
        ' with a snooze of 5 rings again at 7:35, and 12:58 at 1:03.
        Dim minutes As Integer = newalarm.nmMin.Value + My.Settings.snooze
        ' Hours run 1 to 12, so subtracting 1 maps them to 0 to 11 for Mod 12 and adding 1 maps
        ' them back; 11:59 plus 5 gives 64 minutes, a carry of 1, hour 12 and minute 4.
        newalarm.nmHour.Value = (newalarm.nmHour.Value + minutes \ 60 - 1) Mod 12 + 1
        newalarm.nmMin.Value = minutes Mod 60
        Me.Close()
    End Sub

    Private Sub alarmpop_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This runs for OK, Cancel and Snooze alike, so every way out silences the alarm.
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        Timer1.Stop()
    End Sub

    Private Sub alarmpop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ButtonX1.Text = "Snooze " & My.Settings.snooze & " mins"
        ' An empty file setting falls back to the repeating system sound.
        If My.Settings.audiofilname = "" Then
            Timer1.Start()
        Else : AxWindowsMediaPlayer1.URL = My.Settings.audiofilname
        End If
    End Sub
End Class
