Public Class Form1
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            On Error GoTo EE
            mText1.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            mText1.Modified = False
            Exit Sub
EE:
            MessageBox.Show(Err.Description & " " & Err.Number)
        End If
    End Sub
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If mText1.Text = "" Then
            Exit Sub
        End If
        If SaveFileDialog1.FileName = "" Then
            SaveAsToolStripMenuItem_Click(Me, New System.EventArgs)
        ElseIf mText1.Modified = True Then
            mText1.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            mText1.Modified = False
        End If
    End Sub
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' Asks to save unsaved changes first, as closing the window does.
        Dim closing As New FormClosingEventArgs(CloseReason.None, False)
        Form1_FormClosing(Me, closing)
        If closing.Cancel Then Exit Sub
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            On Error GoTo EE
            mText1.LoadFile(OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            SaveFileDialog1.FileName = OpenFileDialog1.FileName
            mText1.Modified = False
            Me.Text = OpenFileDialog1.FileName & " - Notepad"
            Exit Sub
EE:
            mText1.Modified = False
            MessageBox.Show(Err.Description & " " & Err.Number)
        End If
    End Sub
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        If mText1.Modified = True Then
            Select Case MessageBox.Show("Do you want to save the changes to " & IIf(SaveFileDialog1.FileName = "", "Untitled", SaveFileDialog1.FileName) & "?", "Notepad", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case Windows.Forms.DialogResult.Yes
                    SaveToolStripMenuItem_Click(Me, e)
                    If mText1.Modified = True And mText1.Text <> "" Then Exit Sub
                    mText1.Clear()
                    mText1.Modified = False
                Case Windows.Forms.DialogResult.No
                    mText1.Clear()
                    mText1.Modified = False
                Case Windows.Forms.DialogResult.Cancel
                    Exit Sub
            End Select
        Else : mText1.Clear()
        End If
        SaveFileDialog1.FileName = ""
        Me.Text = Me.Text.TrimEnd("*")
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Application.Exit()
    End Sub
    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Application.Exit()
    End Sub
    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem.Click
        If FontDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            mText1.Font = FontDialog1.Font
            mText1.ForeColor = FontDialog1.Color
        End If
    End Sub
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If mText1.Modified = True Then
            Select Case MessageBox.Show("Do you want to save the changes to " & IIf(SaveFileDialog1.FileName = "", "Untitled", SaveFileDialog1.FileName) & "?", "Notepad", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case Windows.Forms.DialogResult.Yes
                    SaveToolStripMenuItem_Click(Me, e)
                    e.Cancel = mText1.Modified = True And mText1.Text <> ""
                Case Windows.Forms.DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If
    End Sub
    Private Sub FindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripMenuItem.Click
        findreplace.Button5.Visible = True
        findreplace.ShowDialog()
    End Sub
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        mText1.Undo()
    End Sub
    Private Sub ReplaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplaceToolStripMenuItem.Click
        findreplace.Button5.Visible = False
        findreplace.ShowDialog()
    End Sub
    Private Sub InformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationToolStripMenuItem.Click
        info.fill(mText1.Text)
        info.ShowDialog()
    End Sub
    Private Sub mText1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Text = Me.Text.TrimEnd("*")
    End Sub
    Private Sub mText1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mText1.TextChanged
        Me.Text = Me.Text.TrimEnd("*")
        Me.Text &= "*"
    End Sub
End Class
