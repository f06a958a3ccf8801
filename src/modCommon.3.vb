Option Explicit On

Partial Module modCommon
    'ランクの色 (S, A, B, C, D, Z と新規 N)。出前状況の凡例と同じ色
    Public ReadOnly COLOR_S As Color = Color.Red
    Public ReadOnly COLOR_A As Color = Color.Green
    Public ReadOnly COLOR_B As Color = Color.Blue
    Public ReadOnly COLOR_C As Color = Color.Yellow
    Public ReadOnly COLOR_D As Color = Color.FromArgb(255, 0, 255)
    Public ReadOnly COLOR_Z As Color = Color.FromArgb(224, 224, 224)
    Public ReadOnly COLOR_N As Color = Color.Cyan

    ''' <summary>出前状況の時刻欄。未設定 (2002/1/1 以前) は空文字</summary>
    Public Function DateToTimeView(ByVal d As Object) As String
        ' OrElse checks DBNull before CDate runs; the unset value the progress form stores falls
        ' at or before the cutoff and shows blank.
        If IsDBNull(d) OrElse CDate(d) <= #1/1/2002# Then Return ""
        Return Format(CDate(d), "HH:mm")
    End Function

    ''' <summary>時間指定の欄。指定の日が別の日もあるので日付も付ける</summary>
    Public Function DateToTimeView2(ByVal d As Object) As String
        If IsDBNull(d) OrElse CDate(d) <= #1/1/2002# Then Return ""
        Return Format(CDate(d), "MM/dd HH:mm")
    End Function

    ''' <summary>
    ''' 営業日の始まり (pMode 0) または終わり (1)。営業日は Shop.EiTime ("HHmm"、未設定は 0000) に始まる。
    ''' </summary>
    Public Function GetEiKoe(ByVal pDay As Date, ByVal pMode As Short) As Date
        Dim strEi As String = ""
        Using cmd As New SqlClient.SqlCommand("select EiTime from Shop", pConnect)
            Dim o As Object = cmd.ExecuteScalar()
            ' ExecuteScalar gives Nothing when Shop has no rows; that or NULL leaves the default.
            If Not o Is Nothing AndAlso Not IsDBNull(o) Then strEi = Trim(o)
        End Using
        ' Anything but four digits means midnight.
        If Len(strEi) <> 4 OrElse Not IsNumeric(strEi) Then strEi = "0000"
        ' EiTime "0600" gives 06:00 on pDay.
        Dim dtm As Date = pDay.Date.AddHours(CInt(Left(strEi, 2))).AddMinutes(CInt(Mid(strEi, 3)))
        If pMode = 0 Then Return dtm
        ' The end is one second before the next opening: 05:59:59 on the following day.
        Return dtm.AddDays(1).AddSeconds(-1)
    End Function

    ''' <summary>
    ''' 今の営業日に受け付けた注文の条件 (Re_View の where 句の一部)。開始時刻は sqlCom のパラメータ @EiStart
    ''' </summary>
    Public Function GetEiTimeSQL() As String
        Dim dtm As Date = GetEiKoe(Now, 0)
        ' Before opening time the business day is still the previous one: at 03:00 with 0600 it
        ' started yesterday at 06:00.
        If Now < dtm Then dtm = dtm.AddDays(-1)
        ' Clears every parameter of the shared sqlCom, so the caller must add its own parameters
        ' after this call.
        sqlCom.Parameters.Clear()
        sqlCom.Parameters.AddWithValue("@EiStart", dtm)
        Return "Sales.ComeTime >= @EiStart"
    End Function

    ''' <summary>取り消した注文 (SalesData の Day, Skey) の掛売を消す</summary>
    Public Sub SalesDel()
        ' Removes every Kake row with the order's Day and SKey.
        Using cmd As New SqlClient.SqlCommand("delete from Kake where Day = @Day and SKey = @SKey", pConnect)
            cmd.Parameters.AddWithValue("@Day", SalesData.Day)
            cmd.Parameters.AddWithValue("@SKey", SalesData.Skey)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
