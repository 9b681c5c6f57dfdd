''' <summary>
''' Dialog that counts the entry lines in a text split into named sections, shows the count for each
''' of eight sections plus a total, and closes with an OK result.
''' </summary>
Public Class info

    Public Sub fill(ByVal text As String)
        Dim counts() As Label = {inst, cull, zone, cars, pick, grge, auzo, enex}
        Dim n(7), sum As Integer
        Dim section As Integer = -1
        ' Each line either names a section, counts as an entry in the current section, or is
        ' "end", which goes back to waiting for a section name.
        For Each line As String In text.Split(vbLf)
            line = line.Trim().ToLower()
            If line = "end" Then
                section = -1
            ElseIf section = -1 Then
                ' FindIndex returns -1 for an unknown name, so lines are ignored until a known
                ' name appears; for example, "cars" selects index 3.
                section = Array.FindIndex(counts, Function(l) l.Name = line)
            ElseIf line <> "" AndAlso Not line.StartsWith("#") Then
                n(section) += 1
                sum += 1
            End If
        Next
        For i As Integer = 0 To 7
            counts(i).Text = n(i)
        Next
        total.Text = sum
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' ShowDialog returns this OK result to the caller once the dialog closes.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
