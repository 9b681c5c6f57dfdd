''' <summary>
''' Tests for the File menu's New, Open, Save, Save As and Exit, and for closing the window, all run
''' against a new Form1 from Fresh. Menu commands open modal dialogs and block until those close, so
''' each test first queues its answers with Reply, Answer or Choose and only then clicks. Those
''' answers come from timers that tick inside the modal loop. The window title shows "Notepad" for
''' an untitled document, adds "*" once the text is modified, and becomes "path - Notepad" after a
''' file is opened.
''' </summary>
Public Class FileMenuTests
    ' A folder of this run's own: Mono's file dialog lists the folder it was last in, and a long list may still be filling when a test answers it.
    Private Shared ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "SynoRen.Tests", IO.Path.GetRandomFileName())

    ''' <summary>
    ''' CreateDirectory does nothing if the folder already exists, so every call can make sure of
    ''' it; the random name returned does not exist yet.
    ''' </summary>
    Private Shared Function NewPath() As String
        Return IO.Path.Combine(IO.Directory.CreateDirectory(Folder).FullName, IO.Path.GetRandomFileName())
    End Function

    <Fact>
    Public Sub TypingMarksTheTitle()
        Dim f = Fresh()
        ' Inserting through SelectedText marks the text modified, and the title then gains its
        ' "*".
        f.mText1.SelectedText = "a"
        Assert.Equal("Notepad*", f.Text)
    End Sub

    <Fact>
    Public Sub NewAsksToSaveChangesThenClears()
        Dim f = Fresh()
        f.mText1.SelectedText = "draft"
        ' The reply is queued before the click because the click does not return until the message
        ' box is closed; said fills up when that box is answered.
        Dim said = Reply("Notepad", "Cancel")
        Click("&File", "&New")
        Assert.Equal({"Do you want to save the changes to Untitled?"}, said)
        Assert.Equal("draft", f.mText1.Text)
        ' Yes on an untitled document leads to Save As; cancelling that also cancels New, so the
        ' draft stays.
        Reply("Notepad", "Yes")
        Answer("Save As", Sub(w) Press(w, "Cancel"))
        Click("&File", "&New")
        Assert.Equal("draft", f.mText1.Text)
        said = Reply("Notepad", "No")
        Click("&File", "&New")
        ' Only one prompt was shown, because No discards the draft and New goes ahead.
        Assert.Single(said)
        Assert.Equal("", f.mText1.Text)
        Assert.Equal("Notepad", f.Text)
        Dim path = NewPath()
        IO.File.WriteAllText(path, "kept")
        Choose("Open", path, "Open")
        Click("&File", "&Open...")
        ' No reply is queued here, since the text that was just opened has not been changed.
        Click("&File", "&New")
        f.mText1.SelectedText = "new"
        Answer("Save As", Sub(w) Press(w, "Cancel"))
        ' After New the opened file is no longer the document's file, so Save goes to Save As and
        ' "kept" is not overwritten.
        Click("&File", "&Save")
        Assert.Equal("kept", IO.File.ReadAllText(path))
    End Sub

    <Fact>
    Public Sub OpenLoadsTheFileAndTitlesTheWindowWithItsPath()
        Dim f = Fresh()
        f.mText1.SelectedText = "draft"
        Dim said = Reply("Notepad", "Cancel")
        Click("&File", "&Open...")
        Assert.Equal({"Do you want to save the changes to Untitled?"}, said)
        Assert.Equal("draft", f.mText1.Text)
        Dim path = NewPath()
        IO.File.WriteAllText(path, "inst" & vbLf & "end")
        Reply("Notepad", "No")
        Choose("Open", path, "Open")
        Click("&File", "&Open...")
        ' Carriage returns are removed so the check holds whatever line ending the box stores.
        Assert.Equal("inst" & vbLf & "end", f.mText1.Text.Replace(vbCr, ""))
        Assert.Equal(path & " - Notepad", f.Text)
        Assert.False(f.mText1.Modified)
    End Sub

    <Fact>
    Public Sub OpenShowsALoadErrorInAMessage()
        Dim f = Fresh()
        Dim path = NewPath()
        IO.File.WriteAllText(path, "gone")
        ' The file is deleted after Open is pressed but before it is read, so loading fails and
        ' the empty-caption reply catches the error box.
        Choose("Open", path, "Open", Sub() IO.File.Delete(path))
        Dim said = Reply("", "OK")
        Click("&File", "&Open...")
        Assert.Contains(path, said.Single())
        Assert.Equal("Notepad", f.Text)
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheChosenFile()
        Dim f = Fresh()
        f.mText1.SelectedText = "one"
        Dim path = NewPath()
        Choose("Save As", path, "Save")
        Click("&File", "Save &As...")
        Assert.Equal("one", IO.File.ReadAllText(path))
        Assert.False(f.mText1.Modified)
        f.mText1.SelectedText = " two"
        Dim unwritable = NewPath()
        ' A folder created at the chosen path makes the write fail after the dialog closes; the
        ' error names that path and the text stays modified.
        Choose("Save As", unwritable, "Save", Sub() IO.Directory.CreateDirectory(unwritable))
        Dim said = Reply("", "OK")
        Click("&File", "Save &As...")
        Assert.Contains(unwritable, said.Single())
        Assert.True(f.mText1.Modified)
    End Sub

    <Fact>
    Public Sub SaveWritesNothingWithoutTextAndGoesToSaveAsWithoutAFile()
        Fresh()
        Dim asked As Boolean
        Answer("Save As", Sub(w)
                              asked = True
                              Press(w, "Cancel")
                          End Sub)
        Click("&File", "&Save")
        Assert.False(asked)
        ' Fresh disposes the Cancel answer that is still waiting, so it cannot take the Save As
        ' below.
        Dim f = Fresh()
        f.mText1.SelectedText = "one"
        Dim path = NewPath()
        Choose("Save As", path, "Save")
        Click("&File", "&Save")
        Assert.Equal("one", IO.File.ReadAllText(path))
        f.mText1.SelectedText = " two"
        ' The document now has a file, so Save writes to it again without opening a dialog.
        Click("&File", "&Save")
        Assert.Equal("one two", IO.File.ReadAllText(path))
    End Sub

    <Fact>
    Public Sub ExitAndClosingAskFirstAndCancelKeepsTheWindow()
        Dim f = Fresh()
        f.mText1.SelectedText = "draft"
        Dim said = Reply("Notepad", "Cancel")
        Click("&File", "E&xit")
        Dim again = Reply("Notepad", "Cancel")
        f.Close()
        ' Yes followed by a cancelled Save As also keeps the window open, as the last assertion
        ' checks.
        Reply("Notepad", "Yes")
        Answer("Save As", Sub(w) Press(w, "Cancel"))
        f.Close()
        Assert.Equal({"Do you want to save the changes to Untitled?"}, said)
        Assert.Equal(said, again)
        Assert.True(f.Visible)
    End Sub
End Class
