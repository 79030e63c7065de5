''' <summary>
''' Options' Alarm page: the alarm's sound and the snooze minutes, read by alarmpop.
''' </summary>
Public Class UserControl1

    Private Sub UserControl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioButton2.Checked = My.Settings.deforcust = "cust"
        RadioButton1.Checked = Not RadioButton2.Checked
        TextBox1.Text = My.Settings.audiofilname
        NumericUpDown1.Value = My.Settings.snooze
        ' Hooked only now, so building the box (its minimum and first value) doesn't write the setting.
        AddHandler NumericUpDown1.ValueChanged, AddressOf NumericUpDown1_ValueChanged
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Button1.Enabled = RadioButton2.Checked
        If RadioButton2.Checked Then
            My.Settings.deforcust = "cust"
        Else
            ' The default sound is no file, so the popup falls back to the system sound.
            My.Settings.deforcust = "def"
            My.Settings.audiofilname = ""
            TextBox1.Clear()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Cancelling the file dialog keeps the sound as it was.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            My.Settings.audiofilname = OpenFileDialog1.FileName
            TextBox1.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Settings.snooze = NumericUpDown1.Value
    End Sub
End Class
