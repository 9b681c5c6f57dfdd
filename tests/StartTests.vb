<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub StartOpensNotepadWithItsMenusAndIcon()
        ' Clearing the default instance makes the application's startup create a new Form1.
        Global.SynoRen.My.MyProject.Forms.Form1 = Nothing
        Dim app = Global.SynoRen.My.MyProject.Application
        Dim main As Form = Nothing
        Dim menus As String = Nothing
        ' The timer ticks inside Run's message loop, reads the main form's menus and closes it,
        ' which ends Run.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               main = Global.SynoRen.My.MyProject.Forms.Form1
                               menus = String.Join(" ", main.MainMenuStrip.Items.OfType(Of ToolStripItem).Select(Function(i) i.Text))
                               main.Close()
                           End Sub
        t.Start()
        ' Run blocks until the main form is closed.
        app.Run(New String() {})
        Assert.IsType(Of Global.SynoRen.Form1)(main)
        Assert.Equal("Notepad", main.Text)
        Assert.Equal("&File &Edit F&ormat", menus)
        Assert.NotNull(main.Icon)
    End Sub
End Class
