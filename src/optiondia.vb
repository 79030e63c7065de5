''' <summary>
''' Hosts one settings page at a time in Panel1, swapping pages as the side buttons are clicked and
''' opening on the general page. Pages edit My.Settings directly, so OK saves those edits and Cancel
''' reloads the stored values to drop them.
''' </summary>
Public Class optiondia

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' Persists whatever the hosted page has already written into My.Settings.
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' The pages write to My.Settings as they change; Cancel reads the saved ones back.
        My.Settings.Reload()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        Dim alarm As New UserControl1
        ' Panel1 holds at most one page; the old page is disposed first because Controls.Clear
        ' only detaches controls without disposing them.
        If Panel1.Controls.Count > 0 Then Panel1.Controls(0).Dispose()
        Panel1.Controls.Clear()
        Panel1.Controls.Add(alarm)
    End Sub

    Private Sub ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        Dim note As New usernotes

        If Panel1.Controls.Count > 0 Then Panel1.Controls(0).Dispose()
        Panel1.Controls.Clear()
        Panel1.Controls.Add(note)

    End Sub

    ''' <summary>
    ''' Starts on the same general page that ButtonItem2 shows, so the panel has a page as soon as
    ''' the dialog opens.
    ''' </summary>
    Private Sub optiondia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim gen As New general
        If Panel1.Controls.Count > 0 Then Panel1.Controls(0).Dispose()
        Panel1.Controls.Clear()
        Panel1.Controls.Add(gen)
    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        Dim gen As New general
        If Panel1.Controls.Count > 0 Then Panel1.Controls(0).Dispose()
        Panel1.Controls.Clear()
        Panel1.Controls.Add(gen)
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
