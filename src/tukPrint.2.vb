' Draws a string in black with MyFont inside a rectangle, choosing alignment and line fitting from
' an integer code.
Partial Module tukPrint
    Public Function DrawText(ByVal g As System.Drawing.Graphics, ByVal myText As String, ByVal MyRect As RectangleF, Optional ByVal Align As Integer = 0)
        Dim strFormat As New StringFormat
        strFormat.Trimming = StringTrimming.None
        ' Codes above 9 use LineLimit, which drops partly visible lines; they match no Case below,
        ' so 10 draws left-aligned by default.
        If Align > 9 Then
            strFormat.FormatFlags = StringFormatFlags.LineLimit
        Else
            strFormat.FormatFlags = StringFormatFlags.FitBlackBox
        End If
        Select Case Align
            Case 0
                strFormat.Alignment = StringAlignment.Near '左詰め
            Case 2
                strFormat.Alignment = StringAlignment.Far '右詰め
            Case 1
                strFormat.Alignment = StringAlignment.Center '中央揃え
        End Select
        g.DrawString(myText, MyFont, Brushes.Black, MyRect, strFormat)
        ' Returns LenApi of the whole text, even if it did not all fit in MyRect.
        Return LenApi(myText)
    End Function
End Module
