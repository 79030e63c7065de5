Imports System.IO
Imports System.Windows.Forms.ListViewItem
Public Class newnote
    Shared notesFile As String = Application.StartupPath & "\" & "notecontent.txt"
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim newItem As New ListViewItem
        newItem.Text = TextBoxX1.Text
        newItem.SubItems.Add(TextBoxX2.Text)
        ListViewEx1.Items.Add(newItem)
        TextBoxX1.Clear()
        TextBoxX2.Clear()
        TextBoxX1.Focus()
    End Sub

    Private Sub newnote_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Rewrites the file on every close, whether by OK, Cancel or the window box, so it always
        ' matches the list. An empty list leaves an empty file.
        Dim Writer As New IO.StreamWriter(notesFile)
        For Each info As ListViewItem In Me.ListViewEx1.Items
            ' Each note is one line, title#description; a '#' in the title is written as %23 (and
            ' '%' as %25). Line breaks in the description become spaces so a note never spans lines.
            Writer.WriteLine(info.Text.Replace("%", "%25").Replace("#", "%23") + "#" + info.SubItems(1).Text.Replace(vbCrLf, " ").Replace(vbLf, " "))
        Next
        Writer.Close()
    End Sub

    Private Sub newnote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadnotes(Me.ListViewEx1)
    End Sub

    ''' <summary>
    ''' Fills a list with the saved notes; Options' Notes page reads them this way too.
    ''' </summary>
    Friend Shared Sub loadnotes(ByVal list As ListView)
        ' Cleared first so reloading never duplicates notes.
        list.Items.Clear()

        If File.Exists(notesFile) Then
            For Each line As String In System.IO.File.ReadAllLines(notesFile)
                Dim split As String() = line.Split(New Char() {"#"c}, 2)
                ' Lines without a '#' are skipped. The first '#' ends the title; the
                ' description is the rest of the line.
                If split.Length > 1 Then
                    Dim item As New ListViewItem(split(0).Replace("%23", "#").Replace("%25", "%"))
                    item.SubItems.Add(split(1))
                    list.Items.Add(item)
                End If
            Next
        End If
    End Sub

    Private Sub ListViewEx1_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewEx1.ItemActivate

    End Sub

    Private Sub ListViewEx1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewEx1.SelectedIndexChanged
        Me.ButtonX2.Enabled = True
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click, MenuItem1.Click
        For Each Item As ListViewItem In Me.ListViewEx1.SelectedItems
            Me.ListViewEx1.Items.Remove(Item)
        Next
    End Sub
End Class
