''' <summary>The Options dialog, its Alarm and General pages, and the main window.</summary>
Public Class OptionsTests
    Private ReadOnly settings As Alert_me.My.MySettings = Alert_me.My.MySettings.Default

    <Fact>
    Public Sub OptionsOpensOnGeneralOkKeepsAndCancelDrops()
        settings.snooze = 4
        ' Saving first lets Reload later tell a saved value from one only held in memory.
        settings.Save()
        Dim f = Alert_me.My.MyProject.Forms
        f.optiondia.Show()
        Assert.IsType(Of general)(f.optiondia.Panel1.Controls(0))
        f.optiondia.ButtonItem1.PerformClick()
        Dim page = Assert.IsType(Of UserControl1)(f.optiondia.Panel1.Controls.Cast(Of Control).Single())
        Assert.Equal(4D, page.NumericUpDown1.Value)
        page.NumericUpDown1.Value = 3
        ' The Cancel button must lie within the dialog's client area.
        Assert.True(f.optiondia.ClientRectangle.Contains(f.optiondia.Cancel_Button.Bounds))
        f.optiondia.Cancel_Button.PerformClick()
        ' The page writes snooze as soon as the box changes, so Cancel must restore the earlier 4
        ' in memory.
        Assert.Equal(4, settings.snooze)

        f.optiondia.Show()
        f.optiondia.ButtonItem1.PerformClick()
        CType(f.optiondia.Panel1.Controls(0), UserControl1).NumericUpDown1.Value = 3
        f.optiondia.OK_Button.PerformClick()
        ' Reload reads the stored settings, so 3 shows that OK saved the change rather than only
        ' keeping it in memory.
        settings.Reload()
        Assert.Equal(3, settings.snooze)
    End Sub

    <Fact>
    Public Sub AlarmPageCustomWithoutAFileKeepsTheSystemSoundDefaultClearsTheFile()
        settings.deforcust = "def"
        settings.audiofilname = ""
        Dim page As New UserControl1
        Dim host As New Form
        host.Controls.Add(page)
        host.Show()
        page.RadioButton2.Checked = True
        Assert.Equal("cust", settings.deforcust)
        ' Choosing a custom sound before a file is picked leaves the file name empty, so the
        ' system sound still plays.
        Assert.Equal("", settings.audiofilname)
        Assert.True(page.Button1.Enabled)
        settings.audiofilname = "ring.wav"
        page.RadioButton1.Checked = True
        Assert.Equal("def", settings.deforcust)
        ' Going back to the default sound clears a file name set earlier.
        Assert.Equal("", settings.audiofilname)
        host.Close()
    End Sub

    <Fact>
    Public Sub MainWindowHonoursTheGeneralPage()
        ' The Run key is opened again at each call, so each check sees the current value.
        Dim run = Function() Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run").GetValue("Alert me")
        Dim page As New general
        Dim host As New Form
        host.Controls.Add(page)
        host.Show()
        page.CheckBox1.Checked = True
        page.CheckBox2.Checked = True
        page.CheckBox3.Checked = True
        Assert.Equal("True", settings.minimizetosystemtray)
        Dim main As New Form1
        main.Show()
        Assert.Equal(Application.ExecutablePath, run())
        ' With start minimized and tray on, Load minimizes the window, and Resize then hides it
        ' behind the tray icon.
        Assert.False(main.Visible)
        Assert.True(main.NotifyIcon1.Visible)
        main.Close()

        page.CheckBox1.Checked = False
        page.CheckBox2.Checked = False
        settings.minimizetosystemtray = ""
        main = New Form1
        main.Show()
        ' With startup off, Load deletes the Run value, so reading it gives Nothing.
        Assert.Null(run())
        main.WindowState = FormWindowState.Minimized
        ' With the tray setting empty, minimizing leaves the window visible.
        Assert.True(main.Visible)
        main.Close()
        host.Close()
    End Sub
End Class
