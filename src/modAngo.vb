''' <summary>
''' Turns a six-digit code into a nine-character key and back, and expands a decoded key into a
''' sorted digit list. FAngo maps each digit to a letter with one of three FAscChange mappings
''' chosen at random. It also scrambles the digits in one of three random orders and stores both
''' choices as marker letters, plus a checksum character. FKaidoku reads the markers, inverts the
''' mapping through FAscChangeKaidoku, verifies the checksum and restores the order. FPlan calls
''' FKaidoku and reads the first three restored digits as a number.
''' </summary>
Module modAngo

#Region "暗号化処理関数"
    Function FAngo(ByVal strMoto As String) As [String]
        Dim MotoKey(8) As String
        Dim AngoKey(2) As String
        Dim AngoKeyKigou(3) As String
        Dim AngoKeyKaisitu(3) As String
        Dim strKakusu As String
        Dim i As Integer
        Dim j As Integer
        Dim wf As Integer
        Dim intSum As Integer
        Dim strKaisituBoin As String


        AngoKeyKigou(1) = "K"
        AngoKeyKigou(2) = "J"
        AngoKeyKigou(3) = "W"

        AngoKeyKaisitu(1) = "T"
        AngoKeyKaisitu(2) = "G"
        AngoKeyKaisitu(3) = "L"

        'コードの最後にキー情報を入れる
        Randomize()
        ' wf picks the FAscChange mapping used for every digit and for the checksum; its letter is
        ' stored at position 6 so FKaidoku can apply the matching inverse.
        wf = CInt(Int(3 * Rnd()) + 1)
        AngoKey(2) = AngoKeyKaisitu(wf)
        'コード情報をチェックサムを計算しながら、MotoKey()にセット
        For i = 1 To 6
            MotoKey(i) = Mid(strMoto, i, 1)
            ' Each of the first six characters must be a digit, since CInt runs here with no error
            ' handler; "123456" sums to 21, and only its last digit "1" becomes the checksum.
            intSum = intSum + CInt(Mid(strMoto, i, 1))
            MotoKey(i) = CStr(FAscChange(MotoKey(i), wf))
            If MotoKey(i) = "" Then Return ""
        Next i

        'チェックサムを変換
        strKaisituBoin = CStr(FAscChange(Right(CStr(intSum), 1), wf))

        '最初のキー情報を入れる
        Randomize()
        j = CInt(Int(3 * Rnd()) + 1)
        AngoKey(1) = AngoKeyKigou(j)

        '暗号化コードを作る
        Select Case j
            Case 1
                ' Every order puts the order letter at position 2, the mapping letter at 6 and the
                ' checksum at 9; "123456" with wf 1 and j 1 gives "RKVQTTUSQ".
                strKakusu =
                    MotoKey(2) + AngoKey(1) + MotoKey(6) + MotoKey(1) + MotoKey(4) +
                    AngoKey(2) + MotoKey(5) + MotoKey(3) + strKaisituBoin
            Case 2
                strKakusu =
                    MotoKey(6) + AngoKey(1) + MotoKey(1) + MotoKey(3) + MotoKey(5) +
                    AngoKey(2) + MotoKey(4) + MotoKey(2) + strKaisituBoin
            Case 3
                strKakusu =
                    MotoKey(4) + AngoKey(1) + MotoKey(5) + MotoKey(2) + MotoKey(6) +
                    AngoKey(2) + MotoKey(3) + MotoKey(1) + strKaisituBoin
            Case Else
                Return Nothing
        End Select

        Return strKakusu

    End Function
#End Region

#Region "文字種変換関数"
    ''' <summary>
    ''' Case 1 adds 32 ("0" becomes "P"), case 2 takes the digit value plus one, doubles it and adds
    ''' 65 ("0" becomes "C", "9" becomes "U"), and case 3 mirrors around 130 ("0" becomes "R"); an
    ''' error jumps to L0 and returns the default Char.
    ''' </summary>
    Function FAscChange(ByVal strX As String, ByVal intX As Integer) As Char
        On Error GoTo L0
        Dim AscWf As Integer
        AscWf = Asc(strX)
        Select Case intX
            Case 1
                Return Chr(AscWf + 32)
            Case 2
                Return Chr((AscWf - 47) * 2 + 65)
            Case 3
                Return Chr(130 - AscWf)
            Case Else
                Return Nothing
        End Select
L0:
    End Function
#End Region

#Region "解読処理関数"
    ''' <summary>
    ''' Expects FAngo's nine-character layout and returns the six original digits, or an empty
    ''' string when the checksum differs or any step throws.
    ''' </summary>
    Function FKaidoku(ByVal strAngo As String) As [String]
        Dim strMoto(9) As String
        Dim strKey(2) As String
        Dim i As Integer
        Dim ChksumString As Integer

        On Error GoTo L0
        'コード情報とキー情報をセット
        For i = 1 To 9
            strMoto(i) = Mid(strAngo, i, 1)
        Next i
        strKey(1) = strMoto(2)
        strKey(2) = strMoto(6)

        'X,2,6メモリからチェックサムを計算、６メモリには変換した
        'チェックサム文字を入れておく
        For i = 1 To 8
            ' Positions 2 and 6 are decoded too but left out of the sum, while strKey keeps their
            ' raw letters.
            strMoto(i) = FAscChangeKaidoku(strMoto(i), strKey(2))
            If i <> 2 And i <> 6 Then
                ' ChksumString is an Integer, so each decoded digit character is added as a
                ' number; a non-digit throws and ends at L0.
                ChksumString += strMoto(i)
            End If
            If strMoto(i) = "" Then Return ""
        Next i

        ' For "RKVQTTUSQ" the decoded digits sum to 21 and "Q" decodes to "1", so the check
        ' passes.
        If Right(ChksumString, 1) <> FAscChangeKaidoku(strMoto(9), strKey(2)) Then Return ""

        ' 模様１から５メモリの必要コード情報を抽出
        Select Case strKey(1)
            Case "K"
                ' Each order reverses the matching case in FAngo; for "K", positions 4, 1, 8, 5, 7
                ' and 3 hold digits one to six.
                Return (strMoto(4) & strMoto(1) & strMoto(8) & strMoto(5) & strMoto(7) & strMoto(3))
            Case "J"
                Return (strMoto(3) & strMoto(8) & strMoto(4) & strMoto(7) & strMoto(5) & strMoto(1))
            Case "W"
                Return (strMoto(8) & strMoto(4) & strMoto(7) & strMoto(1) & strMoto(3) & strMoto(5))
            Case Else
                Return Nothing
        End Select
L0:
        Return ""
    End Function

#End Region

#Region "文字種変換関数"
    Function FAscChangeKaidoku(ByVal strX As String, ByVal strY As String) As Char
        Dim AscWf As Integer
        On Error GoTo L0
        AscWf = Asc(strX)
        ' Each branch undoes the FAscChange case whose letter sits at position 6: T subtracts 32,
        ' L is its own inverse, and G adds 29 and halves, so "C" (67) gives 48, "0".
        Select Case strY
            Case "T"
                Return Chr(AscWf - 32)
            Case "G"
                Return Chr((AscWf + 29) / 2) '大文字コード→文字コード
            Case "L"
                Return Chr(130 - AscWf)
            Case Else
                Return Nothing
        End Select
L0:
    End Function
#End Region

#Region "販売予定文字列作成関数"
    Function FPlan(ByVal strKey As String) As [String]
        Dim aki As Integer
        Dim i As Integer
        Dim j As Integer
        Dim strWk As String
        Dim strKakuno(6) As String
        Dim strKey1 As String
        Dim strTemp As String

        '販売予定コードの解読
        strKey1 = Left(FKaidoku(strKey), 3)

        ' A failed decode gives an empty string, which VB compares equal to Nothing.
        If strKey1 = Nothing Then
            Return Nothing
        End If

        aki = CInt(strKey1)
        '番号でＳｏｒｔ可能なように、桁へ変換
        If aki >= 32 Then
            strKakuno(6) = "6"
            aki -= 32
        End If
        If aki >= 16 Then
            strKakuno(5) = "5"
            aki -= 16
        End If
        If aki >= 8 Then
            strKakuno(4) = "4"
            aki -= 8
        End If
        If aki >= 4 Then
            strKakuno(3) = "3"
            aki -= 4
        End If
        If aki >= 2 Then
            strKakuno(2) = "2"
            aki -= 2
        End If
        If aki >= 1 Then
            strKakuno(1) = "1"
        End If

        'Sort処理
        For i = 1 To 5
            For j = i + 1 To 6
                If strKakuno(i) > strKakuno(j) Then
                    strTemp = strKakuno(i)
                    strKakuno(i) = strKakuno(j)
                    strKakuno(j) = strTemp
                End If
            Next j
        Next i

        strWk = Nothing

        For i = 1 To 6
            If strKakuno(i) <> Nothing Then
                strWk = strWk & "," & strKakuno(i)
            End If
        Next i

        ' Mid drops the leading comma, so 037 gives "1,3,6"; with no bits set the result is empty.
        Return Mid(strWk, 2)

    End Function
#End Region

End Module
