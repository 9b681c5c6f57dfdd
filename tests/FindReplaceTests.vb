''' <summary>
''' Tests for the Find/Replace dialog shown over a new Form1 through the Dialog helper. Button4
''' finds the next match, Button1 replaces, Button2 replaces all, Button3 counts matches, Button5
''' colours them all, and mcheck makes matching case-sensitive. The tests check the result through
''' mText1's selection and text, and check each message box by the text Reply captures.
''' </summary>
Public Class FindReplaceTests
    ' The dialog over a new Form1 holding text, with the caret at its end as after typing.
    Private Shared Function Dialog(ByVal text As String, ByVal find As String, Optional ByVal replac As String = "") As Global.SynoRen.findreplace
        Dim f = Fresh()
        f.mText1.Text = text
        f.mText1.SelectionStart = text.Length
        ' Fresh set the default instance to Nothing, so this builds a new dialog.
        Dim d = Global.SynoRen.My.MyProject.Forms.findreplace
        d.Show()
        d.find.Text = find
        d.replac.Text = replac
        Return d
    End Function

    <Fact>
    Public Sub FindSelectsEachMatchThenSaysNotFoundOnceAndStartsAgain()
        Dim d = Dialog("cat dog cat", "cat")
        Global.SynoRen.Module1.sp = 0
        Dim m = Global.SynoRen.My.MyProject.Forms.Form1.mText1
        d.Button4.PerformClick()
        Assert.Equal({0, 3}, {m.SelectionStart, m.SelectionLength})
        Assert.Equal("Find Next", d.Button4.Text)
        d.Button4.PerformClick()
        Assert.Equal({8, 3}, {m.SelectionStart, m.SelectionLength})
        Dim said = Reply("No Matches", "OK")
        ' After the last match a "No Matches" box appears with the search text in doubled single
        ' quotes.
        d.Button4.PerformClick()
        Assert.Equal({"''cat'' not found"}, said)
        ' The next click starts again from the beginning and selects the first match at 0.
        d.Button4.PerformClick()
        Assert.Equal({0, 3}, {m.SelectionStart, m.SelectionLength})
        d.Button4.PerformClick()
        ' The click above found the match at 8 again; after the text is changed, the search goes
        ' on and finds "cat" at 2 in "a cat".
        m.Text = "a cat"
        d.Button4.PerformClick()
        Assert.Equal({2, 3}, {m.SelectionStart, m.SelectionLength})
        Reply("No Matches", "OK")
        d.Button4.PerformClick()
        Dim found = Reply("Found", "OK")
        d.Button3.PerformClick()
        Assert.Equal({"1 Occurrence(s) Found."}, found)
    End Sub

    <Fact>
    Public Sub ReplaceReplacesTheSelectionThenSelectsTheNextMatch()
        Dim d = Dialog("aa", "a", "ba")
        Dim m = Global.SynoRen.My.MyProject.Forms.Form1.mText1
        m.SelectionStart = 0
        ' With nothing selected, the first Replace only selects the match at 0.
        d.Button1.PerformClick()
        Assert.Equal({0, 1}, {m.SelectionStart, m.SelectionLength})
        ' The selected "a" becomes "ba", giving "baa"; the next match is selected at 2, after the
        ' inserted text, not the "a" at 1 inside it.
        d.Button1.PerformClick()
        Assert.Equal("baa", m.Text)
        Assert.Equal({2, 1}, {m.SelectionStart, m.SelectionLength})
        ' "b" does not match "a", so Replace leaves the text alone and only selects the next match
        ' at 1.
        m.Select(0, 1)
        d.Button1.PerformClick()
        Assert.Equal("baa", m.Text)
        Assert.Equal({1, 1}, {m.SelectionStart, m.SelectionLength})
    End Sub

    <Fact>
    Public Sub ReplaceAllReplacesEveryMatchAfterItsReplacement()
        ' "abab" becomes "bab" and then "bb", which makes two replacements.
        Dim d = Dialog("abab", "ab", "b")
        Dim said = Reply("Replaced", "OK")
        d.Button2.PerformClick()
        Assert.Equal("bb", Global.SynoRen.My.MyProject.Forms.Form1.mText1.Text)
        Assert.Equal({"2 Occurrence(s) Replaced."}, said)
    End Sub

    <Fact>
    Public Sub FindAllMarksEveryMatchWithTheChosenColourEachTime()
        Dim d = Dialog("cat dog cat", "cat")
        Answer("Color", Sub(w)
                            ' Clicks the first base colour, then OK.
                            Dim colour = w.Controls.OfType(Of Control).First(Function(c) c.GetType().Name = "BaseColorControl").Controls.OfType(Of Control).First(Function(c) c.Location = New Drawing.Point(0, 15))
                            ' OnClick is protected, so it is called through reflection to pick the
                            ' colour as a mouse click would.
                            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(colour, {EventArgs.Empty})
                            Press(w, "OK")
                        End Sub)
        d.Button5.PerformClick()
        Dim said = Reply("Found", "OK")
        d.Button3.PerformClick()
        Dim again = Reply("Found", "OK")
        d.Button3.PerformClick()
        Dim m = Global.SynoRen.My.MyProject.Forms.Form1.mText1
        m.Select(8, 3)
        ' The second "cat" at 8 carries the chosen background colour.
        Assert.Equal(Drawing.Color.FromArgb(255, 128, 128).ToArgb(), m.SelectionBackColor.ToArgb())
        Assert.Equal({"2 Occurrence(s) Found."}, said)
        Assert.Equal(said, again)
    End Sub

    <Fact>
    Public Sub MatchCaseFindsOnlyTheSameCase()
        Dim d = Dialog("Cat cat", "cat")
        Dim said = Reply("Found", "OK")
        d.Button3.PerformClick()
        ' Unchecked, both "Cat" and "cat" count; checked, only "cat" counts.
        d.mcheck.Checked = True
        Dim cased = Reply("Found", "OK")
        d.Button3.PerformClick()
        Assert.Equal({"2 Occurrence(s) Found."}, said)
        Assert.Equal({"1 Occurrence(s) Found."}, cased)
    End Sub
End Class
