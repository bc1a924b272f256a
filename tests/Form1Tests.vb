''' <summary>
''' Checks Form1's toolbar handlers by clicking its buttons with PerformClick, and its file handlers
''' through Accept, which sets a dialog's FileName and calls the protected FileDialog.OnFileOk by
''' reflection so FileOk fires with no window opened. xUnit makes a fresh test class instance, and
''' so a new form, for each Fact. A bare line feed ends a line in TextBox1.Lines, giving two
''' entries. The clipboard test copies "a" and appends it ("abca"), cuts "b" ("aca"), then pastes
''' "b" at the end ("acab"), using the real system clipboard.
''' </summary>
Public Class Form1Tests

    Private ReadOnly form As New Bexitor.Form1()

    'Does what an accepted dialog does once the name is chosen: it raises FileOk.
    Private Shared Sub Accept(ByVal dialog As FileDialog, ByVal fileName As String)
        dialog.FileName = fileName
        Dim onFileOk = GetType(FileDialog).GetMethod("OnFileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        onFileOk.Invoke(dialog, New Object() {New ComponentModel.CancelEventArgs()})
    End Sub

    <Fact>
    Public Sub NewEmptiesTheText()
        form.TextBox1.Text = "some text"
        form.ToolStripButton1.PerformClick()
        Assert.Equal("", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub LoadShowsTheChosenFile()
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, "first line" & vbLf & "second line")
        Accept(form.OpenFileDialog1, path)
        Assert.Equal(New String() {"first line", "second line"}, form.TextBox1.Lines)
    End Sub

    <Fact>
    Public Sub SaveWritesTheTextToTheChosenFile()
        Dim path As String = IO.Path.GetTempFileName()
        form.TextBox1.Text = "saved text"
        Accept(form.SaveFileDialog1, path)
        Assert.Equal("saved text", IO.File.ReadAllText(path))
    End Sub

    <Fact>
    Public Sub CutCopyAndPasteGoThroughTheClipboard()
        form.TextBox1.Text = "abc"
        form.TextBox1.Select(0, 1)
        form.ToolStripButton5.PerformClick()
        form.TextBox1.Select(3, 0)
        form.ToolStripButton6.PerformClick()
        Assert.Equal("abca", form.TextBox1.Text)
        form.TextBox1.Select(1, 1)
        form.ToolStripButton4.PerformClick()
        Assert.Equal("aca", form.TextBox1.Text)
        form.TextBox1.Select(3, 0)
        form.ToolStripButton6.PerformClick()
        Assert.Equal("acab", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SelectAllSelectsTheWholeText()
        form.TextBox1.Text = "all of it"
        form.ToolStripButton7.PerformClick()
        Assert.Equal("all of it", form.TextBox1.SelectedText)
    End Sub

End Class
