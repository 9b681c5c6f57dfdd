''' <summary>
''' Tests for Edit &gt; Undo, for the colour button shown by Find versus Replace, and for Format
''' &gt; Font. Each test drives the menus of a new Form1 and answers any modal dialog by finding its
''' controls by their text or contents.
''' </summary>
Public Class MenuTests
    <Fact>
    Public Sub UndoBringsBackTheTextBeforeTheLastEdit()
        Dim f = Fresh()
        f.mText1.Text = "hello"
        f.mText1.SelectionStart = 5
        ' Undo brings back only the text from before this last edit, not the empty box from before
        ' the Text assignment.
        f.mText1.SelectedText = " world"
        Click("&Edit", "&Undo")
        Assert.Equal("hello", f.mText1.Text)
    End Sub

    <Fact>
    Public Sub FindShowsTheColourButtonAndReplaceDoesNot()
        Fresh()
        Dim shown As New List(Of Boolean)
        ' Both menu items open the same dialog captioned "Replace"; this records whether Button5
        ' is visible and closes the dialog.
        Dim look As Action(Of Form) = Sub(w)
                                          shown.Add(Global.SynoRen.My.MyProject.Forms.findreplace.Button5.Visible)
                                          w.Close()
                                      End Sub
        Answer("Replace", look)
        Click("&Edit", "&Replace")
        Answer("Replace", look)
        Click("&Edit", "&Find...")
        Assert.Equal({False, True}, shown)
    End Sub

    <Fact>
    Public Sub FontAppliesTheChosenFontAndColour()
        Dim f = Fresh()
        Answer("Font", Sub(w)
                           ' The size list is found by its current "8" and the colour box by its
                           ' "Effects" group; index 4 gives Navy, as the assertion checks.
                           Dim sizes = w.Controls.OfType(Of ListBox).First(Function(l) l.Text = "8")
                           sizes.SelectedIndex = sizes.FindStringExact("20")
                           Dim colour = w.Controls.OfType(Of GroupBox).First(Function(g) g.Text = "Effects").Controls.OfType(Of ComboBox).First()
                           colour.SelectedIndex = 4
                           Press(w, "OK")
                       End Sub)
        Click("F&ormat", "&Font...")
        Assert.Equal(20.0F, f.mText1.Font.Size)
        Assert.Equal(Drawing.Color.Navy, f.mText1.ForeColor)
    End Sub
End Class
