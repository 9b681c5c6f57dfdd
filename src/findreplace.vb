Public Class findreplace
    Dim s As Integer
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim compare As Microsoft.VisualBasic.CompareMethod
        Dim i As Integer
        If Form1.mText1.SelectedText.Length <> 0 AndAlso String.Compare(Form1.mText1.SelectedText, find.Text, Not mcheck.Checked) = 0 Then
            Form1.mText1.SelectedText = replac.Text
        End If
        i = Form1.mText1.SelectionStart
        If mcheck.Checked = True Then
            compare = CompareMethod.Binary
        Else
            compare = CompareMethod.Text
        End If
        If i = 0 Then
            i = InStr(1, Form1.mText1.Text, find.Text, compare)
        Else
            i = InStr(i + 1, Form1.mText1.Text, find.Text, compare)
        End If
        If i = 0 Then
            MessageBox.Show("''" & find.Text & "'' not found.", _
                                "No Matches", MessageBoxButtons.OK, _
                                    MessageBoxIcon.Information)
        Else
            Form1.mText1.Select((i - 1), find.Text.Length)
            Form1.mText1.ScrollToCaret()
            Form1.Focus()
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim counter As Integer
        s = 0
        sp = 0
        Do Until s = -1
            If mcheck.Checked = True Then
                s = Form1.mText1.Find(find.Text, sp, RichTextBoxFinds.MatchCase)
            Else
                s = Form1.mText1.Find(find.Text, sp, RichTextBoxFinds.None)
            End If
            If s >= 0 Then
                sp = s + find.Text.Length
                Form1.mText1.SelectionStart = s
                Form1.mText1.SelectionLength = find.Text.Length
                Form1.mText1.SelectionBackColor = ClrD.Color
                counter += 1
                s = 0
            End If
        Loop
        If counter = 0 Then
            MessageBox.Show("''" & find.Text & "'' not found", "No Matches", _
           MessageBoxButtons.OK, MessageBoxIcon.Information)
            s = 0
        ElseIf counter > 0 Then
            MessageBox.Show(counter & " Occurrence(s) Found.", "Found", MessageBoxButtons.OK, MessageBoxIcon.Information)
            s = 0
        End If
        Form1.mText1.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim counter As Integer
        s = 0
        sp = 0
        Do Until s = -1
            If mcheck.Checked = True Then
                s = Form1.mText1.Find(find.Text, sp, RichTextBoxFinds.MatchCase)
            Else
                s = Form1.mText1.Find(find.Text, sp, RichTextBoxFinds.None)
            End If
            If s >= 0 Then
                sp = s + replac.Text.Length
                Form1.mText1.SelectionStart = s
                Form1.mText1.SelectionLength = find.Text.Length
                Form1.mText1.SelectedText = replac.Text
                counter += 1
                s = 0
            End If
        Loop
        If counter = 0 Then
            MessageBox.Show("''" & find.Text & "'' not found", "No Matches", _
           MessageBoxButtons.OK, MessageBoxIcon.Information)
            s = 0
        ElseIf counter > 0 Then
            MessageBox.Show(counter & " Occurrence(s) Replaced.", "Replaced", MessageBoxButtons.OK, MessageBoxIcon.Information)
            s = 0
        End If
        Form1.mText1.Focus()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If sp > Form1.mText1.TextLength Then sp = 0
        If mcheck.Checked = True Then
            s = Form1.mText1.Find(find.Text, sp, RichTextBoxFinds.MatchCase)
        Else
            s = Form1.mText1.Find(find.Text, sp, RichTextBoxFinds.None)
        End If
        If s >= 0 Then
            sp = s + find.Text.Length
            Form1.mText1.SelectionStart = s
            Form1.mText1.SelectionLength = find.Text.Length
            Me.Button4.Text = "Find Next"
        ElseIf s = -1 Then
            sp = 0
            MessageBox.Show("''" & find.Text & "'' not found", "No Matches", _
            MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Form1.mText1.Focus()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ClrD.ShowDialog()
    End Sub
End Class
