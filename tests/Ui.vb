' Drives the program's own default instances as a user would, and answers the modal windows they open.
Module Ui
    Private ReadOnly Timers As New List(Of Timer)

    ' Disposes the default instances and answers left over from an earlier test, and shows a new Form1.
    Function Fresh() As Global.SynoRen.Form1
        Timers.ForEach(Sub(t) t.Dispose())
        Timers.Clear()
        With Global.SynoRen.My.MyProject.Forms
            .Form1 = Nothing
            .findreplace = Nothing
            .info = Nothing
            .Form1.Show()
            Guard()
            Return .Form1
        End With
    End Function

    ' Closes a modal window that no answer took within a second, so that a broken job fails instead of hanging.
    Private Sub Guard()
        Dim seen As Form = Nothing
        Dim t As New Timer With {.Interval = 1000}
        AddHandler t.Tick, Sub()
                               Dim w = Application.OpenForms.OfType(Of Form).FirstOrDefault(Function(f) f.Modal)
                               If w IsNot Nothing AndAlso w Is seen Then w.Close()
                               seen = w
                           End Sub
        Timers.Add(t)
        t.Start()
    End Sub

    ' Clicks the menu item reached through its texts, such as "&Edit", "&Undo".
    Sub Click(ByVal ParamArray path() As String)
        Dim items = Global.SynoRen.My.MyProject.Forms.Form1.MainMenuStrip.Items
        Dim item As ToolStripMenuItem = Nothing
        For Each name As String In path
            item = items.OfType(Of ToolStripMenuItem).First(Function(i) i.Text = name)
            items = item.DropDownItems
        Next
        item.PerformClick()
    End Sub

    ' Once a modal window captioned caption is open, hands it to answer.
    Sub Answer(ByVal caption As String, ByVal answer As Action(Of Form))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim w = Application.OpenForms.OfType(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Text = caption)
                               If w IsNot Nothing Then
                                   t.Stop()
                                   answer(w)
                               End If
                           End Sub
        Timers.Add(t)
        t.Start()
    End Sub

    ' Answers the next message box captioned caption with button; the list gets its message.
    Function Reply(ByVal caption As String, ByVal button As String) As List(Of String)
        Dim said As New List(Of String)
        Answer(caption, Sub(w)
                            said.Add(CStr(w.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(w)))
                            Press(w, button)
                        End Sub)
        Return said
    End Function

    ' Answers the next file dialog captioned caption with path and its button, then does after.
    Sub Choose(ByVal caption As String, ByVal path As String, ByVal button As String, Optional ByVal after As Action = Nothing)
        IO.Directory.CreateDirectory(IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "Desktop"))
        Answer(caption, Sub(w)
                            Dim label = w.Controls.OfType(Of Label).First(Function(l) l.Text = "File name:")
                            w.Controls.OfType(Of ComboBox).First(Function(c) c.Top = label.Top).Text = path
                            Press(w, button)
                            after?.Invoke()
                        End Sub)
    End Sub

    Sub Press(ByVal w As Control, ByVal text As String)
        w.Controls.OfType(Of Button).First(Function(b) b.Text = text AndAlso b.Visible).PerformClick()
    End Sub
End Module
