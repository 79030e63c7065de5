''' <summary>Notes kept in notecontent.txt, and Options' Notes page.</summary>
Public Class NotesTests
    Private ReadOnly file As String = IO.Path.Combine(Application.StartupPath, "notecontent.txt")

    <Fact>
    Public Sub NotesAreKeptAcrossOpeningsAndRemoveTakesOneAway()
        IO.File.Delete(file)
        Dim f = Alert_me.My.MyProject.Forms
        f.newnote.Show()
        f.newnote.TextBoxX1.Text = "Milk"
        f.newnote.TextBoxX2.Text = "two" & vbCrLf & "litres"
        f.newnote.ButtonX1.PerformClick()
        f.newnote.TextBoxX1.Text = "Call #5"
        f.newnote.TextBoxX2.Text = "ask for #2"
        f.newnote.ButtonX1.PerformClick()
        f.newnote.Close()
        ' Each note is one line, title#body. A line break in the body becomes a space, and a '#'
        ' in the title is written as %23, so "Call #5" is saved as "Call %235". A '#' in the body
        ' stays, since only the first '#' splits the line.
        Assert.Equal({"Milk#two litres", "Call %235#ask for #2"}, IO.File.ReadAllLines(file))

        f.newnote.Show()
        Dim list = f.newnote.ListViewEx1
        Assert.Equal(2, list.Items.Count)
        ' Reading back restores the '#' in the title.
        Assert.Equal({"Call #5", "ask for #2"}, {list.Items(1).Text, list.Items(1).SubItems(1).Text})
        Assert.Same(f.newnote.ContextMenu1, list.ContextMenu)
        list.Items(0).Selected = True
        ' The context menu's item removes the selected first note and leaves "Call #5" at index 0.
        f.newnote.MenuItem1.PerformClick()
        Assert.Equal("Call #5", list.Items(0).Text)
        list.Items(0).Selected = True
        f.newnote.ButtonX2.PerformClick()
        f.newnote.Close()
        ' ButtonX2 removes the last note, and closing leaves the file with no lines.
        Assert.Empty(IO.File.ReadAllLines(file))
    End Sub

    <Fact>
    Public Sub NotesPageListsTheSavedNotesAndSkipsLinesWithoutHash()
        IO.File.WriteAllLines(file, {"Milk#two litres", "not a note"})
        Dim f = Alert_me.My.MyProject.Forms
        f.optiondia.Show()
        f.optiondia.ButtonItem5.PerformClick()
        Dim page = Assert.IsType(Of usernotes)(f.optiondia.Panel1.Controls(0))
        ' "not a note" has no '#', so the Notes page lists one item from the two lines.
        Assert.Equal(1, page.ListView1.Items.Count)
        Assert.Equal("two litres", page.ListView1.Items(0).SubItems(1).Text)
        f.optiondia.Close()
        IO.File.Delete(file)
    End Sub
End Class
