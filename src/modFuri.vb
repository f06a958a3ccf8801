''' <summary>
''' Tests whether a string contains only characters that encode as single bytes in the system code
''' page.
''' </summary>
Module modFuri
    ''' <summary>
    ''' 半角カナだけの文字列ならTrueを返す
    ''' </summary>
    ''' <param name="s">調べる文字列</param>
    ''' <returns>半角カナだけならTrue</returns>
    Public Function IsNarrow(ByVal s As String) As Boolean
        Dim i As Integer
        Dim ch As Integer
        Dim ret As Boolean = True

        ' Empty input skips the loop and returns True; the first code outside 0 to 255 ends it.
        For i = 1 To Len(s)
            ch = Asc(Mid(s, i, 1))
            If ch < 0 Or ch > 255 Then
                ret = False
                Exit For
            End If
        Next i

        Return ret
    End Function

End Module
