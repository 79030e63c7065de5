''' <summary>
''' Alarm setter on a 12-hour clock. Arming starts a polling timer and shows an indicator image on
''' Form1, and disarming reverses both. Each tick compares the current time with the hour and minute
''' controls, which alarmpop's snooze edits directly, and opens alarmpop on a match.
''' </summary>
Public Class newalarm

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Timer1.Start()
        Form1.PictureBox2.Image = My.Resources.smaller
        ButtonX2.Enabled = True
    End Sub

    Private Sub newalarm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The "hh" format gives the 12-hour hour, 01 to 12, so the preset hour carries no AM/PM.
        nmHour.Value = Now.ToString("hh")
        nmMin.Value = Now.Minute
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Timer1.Stop()
        Form1.PictureBox2.Image = Nothing
        ButtonX2.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' This matches only during second 0 of the set minute, so a tick must land in that second.
        ' With no AM/PM it matches twice a day.
        If Now.ToString("hh") = nmHour.Value And Now.Minute = nmMin.Value And Now.Second = 0 Then
            alarmpop.Show()
        End If
    End Sub
End Class
