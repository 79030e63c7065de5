''' <summary>
''' Main window: opens New Alarm, Notes and Options; PictureBox2 shows when an alarm is armed.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NotifyIcon1.Icon = Me.Icon
        If My.Settings.startminimized Then Me.WindowState = FormWindowState.Minimized
        startup()
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' ShowDialog only hides the dialog on close, so its timer keeps the alarm armed.
        newalarm.ShowDialog()
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        newnote.ShowDialog()
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        optiondia.ShowDialog()
        startup()
    End Sub

    ''' <summary>
    ''' The program's path under Run starts it with the system; the value goes when the option is off.
    ''' </summary>
    Private Sub startup()
        Dim run As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
        If My.Settings.onstartup Then
            run.SetValue("Alert me", Application.ExecutablePath)
        Else
            run.DeleteValue("Alert me", False)
        End If
        run.Close()
    End Sub

    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' The setting is the text "True" or "False"; an empty one counts as off.
        If Me.WindowState = FormWindowState.Minimized And My.Settings.minimizetosystemtray = "True" Then
            NotifyIcon1.Visible = True
            Me.Hide()
        End If
    End Sub

    Private Sub NotifyIcon1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseClick
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        NotifyIcon1.Visible = False
    End Sub
End Class
