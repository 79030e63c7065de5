''' <summary>
''' Options' General page; the main window reads these settings.
''' </summary>
Public Class general

    Private Sub general_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBox1.Checked = My.Settings.onstartup
        CheckBox2.Checked = My.Settings.startminimized
        ' A String setting: "True" or "False", and empty counts as off.
        CheckBox3.Checked = My.Settings.minimizetosystemtray = "True"
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        My.Settings.onstartup = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        My.Settings.startminimized = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        My.Settings.minimizetosystemtray = CheckBox3.Checked.ToString()
    End Sub
End Class
