Module Module1
    Public replacechk As Boolean
    Public sp As Integer = Form1.mText1.SelectionStart
End Module
