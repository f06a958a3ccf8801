Option Explicit On

Partial Module modCommon
    ''' <summary>
    ''' 端数処理 (SET/HASU 0:しない 1:10円未満切捨 2:100円未満切捨)。切り捨てる額を返す。
    ''' </summary>
    Public Function getHasu(ByVal curKin As Decimal) As Decimal
        ' Read on each call; an unset HASU means no rounding.
        Select Case GetSetting("Deli_taro", "SET", "HASU", "0")
            Case "1"
                ' 1,234 yen gives 4 here and 34 under HASU 2.
                Return curKin Mod 10
            Case "2"
                Return curKin Mod 100
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' ステータスバーのお釣り表示。次の1万円札と、その5千円手前で払ったときのお釣り。
    ''' 例 12,340 → "お釣り：2万：\7,660  1万5千：\2,660"。1万円ちょうど (0円も) は空。
    ''' </summary>
    Public Function Otsuri_Back(ByVal curYen As Decimal) As String
        Dim curSatsu(2) As Decimal
        Dim strMsg(2) As String

        ' Exact multiples of 10,000, 0 included, need no change hint.
        If curYen Mod 10000 = 0 Then
            Return ""
        End If
        curSatsu(1) = Int(curYen / 10000) * 10000 + 10000
        ' The half-bill option is offered only below the 5,000 mark: 12,340 rounds to 10,000, not
        ' 20,000, so 15,000 is offered; 17,000 rounds to 20,000, so it is not.
        If Int(curYen / 10000 + 0.5) * 10000 = curSatsu(1) Then
            curSatsu(2) = 0
        Else
            curSatsu(2) = curSatsu(1) - 10000 + 5000
        End If

        strMsg(1) = curSatsu(1) / 10000 & "万：" & Format(curSatsu(1) - curYen, "\\#,0  ")
        If curSatsu(2) = 0 Then
            strMsg(2) = ""
        ElseIf curSatsu(1) > 10000 Then
            strMsg(2) = curSatsu(1) / 10000 - 1 & "万5千：" & Format(curSatsu(2) - curYen, "\\#,0")
        Else
            strMsg(2) = "5千：" & Format(curSatsu(2) - curYen, "\\#,0")
        End If
        Return "お釣り：" & strMsg(1) & strMsg(2)
    End Function
End Module
