Option Explicit On

Partial Module modCommon
    ''' <summary>
    ''' 文字列を Shift-JIS のバイト位置で切り出す。全角文字を途中で切らない。
    ''' </summary>
    ''' <param name="s">元の文字列</param>
    ''' <param name="startByte">開始バイト位置 (0から)</param>
    ''' <param name="byteCount">バイト数</param>
    Public Function SubstringByte(ByVal s As String, ByVal startByte As Integer, ByVal byteCount As Integer) As String
        ' Code page 932 is Shift-JIS: half-width characters take one byte, full-width two.
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)
        Dim sb As New System.Text.StringBuilder
        Dim intPos As Integer = 0
        Dim intLen As Integer

        ' Appending "" turns Nothing into an empty string, so a null input returns empty.
        For Each c As Char In s & ""
            intLen = enc.GetByteCount(c.ToString())
            ' A character is kept only when all its bytes fall inside the window; "aあb" from byte
            ' 0 for 2 bytes gives "a", as あ needs bytes 1 and 2 and the window holds only bytes 0
            ' and 1.
            If intPos >= startByte And intPos + intLen <= startByte + byteCount Then sb.Append(c)
            intPos = intPos + intLen
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' ドロップされたメール・FAX注文ファイル (Shift-JIS) を読み、pstrMailOrder に入れる。
    ''' 1行目から順に 1:電話 2:ｶﾅ 3:名前 4:〒 5:市区 6:番地 7:建物 8:ﾒｰﾙ 9:DM 10:品番:数:ｻﾌﾞ,… 11:希望時間。
    ''' </summary>
    ''' <returns>注文者の電話番号</returns>
    Public Function MailOrderFile(ByVal path As String) As String
        Dim strLine() As String
        Dim i As Short

        strLine = System.IO.File.ReadAllLines(path, System.Text.Encoding.GetEncoding(932))
        ' Missing lines leave their slots empty, and lines after the eleventh are ignored.
        For i = 1 To 11
            If i <= strLine.Length Then
                pstrMailOrder(i) = Trim(strLine(i - 1))
            Else
                pstrMailOrder(i) = vbNullString
            End If
        Next
        '品物があれば注文の印
        If pstrMailOrder(10) <> vbNullString Then
            pstrMailOrder(0) = "1"
        Else
            pstrMailOrder(0) = vbNullString
        End If
        Return pstrMailOrder(1)
    End Function
End Module
