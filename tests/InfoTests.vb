''' <summary>
''' Tests the Information window, opened from the Edit menu over a new Form1, which shows
''' per-section entry counts and their total. Counts queues an answer that reads the labels while
''' the modal window is open and then presses OK, so the values come from the window exactly as
''' shown.
''' </summary>
Public Class InfoTests
    ' Opens Edit > Information... and reads its values, Item(s) to Enex(ex), then Total.
    Private Shared Function Counts() As String
        Dim shown As String = Nothing
        Answer("ELNEDOR Information", Sub(w)
                                          With Global.SynoRen.My.MyProject.Forms.info
                                              ' Labels are read in the order inst, cull, zone,
                                              ' cars, pick, grge, auzo, enex, total.
                                              shown = String.Join(" ", { .inst, .cull, .zone, .cars, .pick, .grge, .auzo, .enex, .total}.Select(Function(l) l.Text))
                                          End With
                                          Press(w, "OK")
                                      End Sub)
        Click("&Edit", "&Information...")
        Return shown
    End Function

    <Fact>
    Public Sub InformationCountsTheEntriesOfEachShownSection()
        Dim f = Fresh()
        ' "INST" counts "1, a" and "2, b" but not the blank line or "# one", giving 2. "cars"
        ' counts 1 and "jump" is not shown, so the total is 3.
        f.mText1.Text = String.Join(vbLf, "# items", "INST", "1, a", "", "# one", "2, b", "end", "cars", "3, c", "end", "jump", "4, d", "end")
        Assert.Equal("2 0 0 1 0 0 0 0 3", Counts())
    End Sub

    <Fact>
    Public Sub InformationShowsTheCountsOfTheTextAsItIsThen()
        Dim f = Fresh()
        f.mText1.Text = String.Join(vbLf, "zone", "1", "end")
        Assert.Equal("0 0 1 0 0 0 0 0 1", Counts())
        ' The window is opened again after the text changes, and CRLF line ends still give two
        ' Enex entries.
        f.mText1.Text = String.Join(vbCrLf, "Enex", "1", "2", "end")
        Assert.Equal("0 0 0 0 0 0 0 2 2", Counts())
    End Sub
End Class
