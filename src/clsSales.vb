Option Explicit On

''' <summary>売上 (Sales の1行、Sales_log へも書く)</summary>
Public Class clsSales
    Public Day As String
    Public Skey As Short
    Public ID As Integer
    Public ComeTime As Date
    Public YoTime As Date
    Public DeliTime As Date
    Public DeliEndTime As Date
    Public OkeTime As Date
    Public StaffOrder As String
    Public StaffDemae As String
    Public StaffOke As String
    Public Sitei As String
    Public Tel As String
    ''' <summary>
    ''' These arrays have indexes 0 to 50. Index 0 is unused, and items live in 1 to 50, matching
    ''' the empty element 0 of the tab-separated columns.
    ''' </summary>
    Public Goods(50) As String
    Public MenuSub(50) As String
    Public ItemNo(50) As String
    Public Num(50) As Short
    Public Money(50) As Decimal
    Public Wari As Integer
    Public WariPo As Integer
    Public WariPar As Single
    Public Status As Short
    Public Kake As Short
    Public Poi As Boolean

    ''' <summary>
    ''' One list serves the Sales insert, the update and the Sales_log insert. Each name needs a
    ''' matching @-parameter in Save.
    ''' </summary>
    Private Const COLS As String = "Day,SKey,ID,ComeTime,StaffOrder,Goods,Num,Money,MenuSub,Sitei,WariPo,Wari,WariPar,YoTime,DeliTime,StaffDemae,DeliEndTime,OkeTime,StaffOke,Status,Tel,Kake,Poi,ItemNo"

    Public Sub New(ByVal Day As String, ByVal SKey As Short)
        ' There is no reset, so if no row is found the fields keep their type defaults.
        GetData(Day, SKey)
    End Sub

    ''' <summary>
    ''' Sales の1行を読む。無ければ False。顧客の行が消えていれば ID は -1。
    ''' 品目の列は要素 0 を空にしたタブ区切り (RankMake と同じ形)。
    ''' </summary>
    Public Function GetData(ByVal Day As String, ByVal SKey As Short) As Boolean
        ' The result stays False unless a row is read.
        GetData = False
        Using cmd As New SqlClient.SqlCommand("select * from Sales where Day = @Day and SKey = @SKey", pConnect)
            cmd.Parameters.AddWithValue("@Day", Day)
            cmd.Parameters.AddWithValue("@SKey", SKey)
            Try
                Using rd As SqlClient.SqlDataReader = cmd.ExecuteReader
                    If rd.Read Then
                        Me.Day = rd("Day").ToString
                        Me.Skey = rd("SKey")
                        ID = rd("ID")
                        ' The time columns use a different fallback than the customer dates.
                        ComeTime = DbDate(rd("ComeTime"), #12/31/1899#)
                        YoTime = DbDate(rd("YoTime"), #12/31/1899#)
                        DeliTime = DbDate(rd("DeliTime"), #12/31/1899#)
                        DeliEndTime = DbDate(rd("DeliEndTime"), #12/31/1899#)
                        OkeTime = DbDate(rd("OkeTime"), #12/31/1899#)
                        StaffOrder = rd("StaffOrder").ToString
                        StaffDemae = rd("StaffDemae").ToString
                        StaffOke = rd("StaffOke").ToString
                        Sitei = rd("Sitei").ToString
                        Tel = rd("Tel").ToString
                        Wari = Val(rd("Wari").ToString)
                        WariPo = Val(rd("WariPo").ToString)
                        WariPar = Val(rd("WariPar").ToString)
                        Status = Val(rd("Status").ToString)
                        Kake = If(DbBit(rd("Kake")), 1, 0)
                        Poi = DbBit(rd("Poi"))
                        ' Each list column starts with a tab, so element 0 is empty. For example,
                        ' "⇥A⇥B" splits into {"", "A", "B"}, giving UBound 2 and items 1 to 2.
                        Dim g() As String = Split(rd("Goods").ToString, vbTab)
                        Dim s() As String = Split(rd("MenuSub").ToString, vbTab)
                        Dim it() As String = Split(rd("ItemNo").ToString, vbTab)
                        Dim n() As String = Split(rd("Num").ToString, vbTab)
                        Dim m() As String = Split(rd("Money").ToString, vbTab)
                        ' Slots past the stored list are cleared to Nothing or 0, so the same
                        ' object can re-read another row without keeping old items.
                        For i As Short = 1 To 50
                            Goods(i) = If(i <= UBound(g), g(i), Nothing)
                            MenuSub(i) = If(i <= UBound(s), s(i), Nothing)
                            ItemNo(i) = If(i <= UBound(it), it(i), Nothing)
                            Num(i) = If(i <= UBound(n), Val(n(i)), 0)
                            ' Val then CDec turns an empty or non-numeric price into 0.
                            Money(i) = If(i <= UBound(m), CDec(Val(m(i))), 0)
                        Next
                        GetData = True
                    End If
                End Using
                ' This runs after the reader's Using block ends, so the connection has no open
                ' reader when the count query uses it.
                If GetData Then
                    Using cmd2 As New SqlClient.SqlCommand("select count(*) from Cust where ID = @ID", pConnect)
                        cmd2.Parameters.AddWithValue("@ID", ID)
                        ' An ID with no Cust row is replaced by -1, as the summary says. The real
                        ' ID from Sales is not kept.
                        If CInt(cmd2.ExecuteScalar()) = 0 Then ID = -1
                    End Using
                End If
            Catch ex As Exception
                DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
            End Try
        End Using
    End Function

    ''' <summary>
    ''' This deletes by the arguments given, not by the object's own Day and Skey.
    ''' </summary>
    Public Sub DelData(ByVal Day As String, ByVal SKey As Short)
        Using cmd As New SqlClient.SqlCommand("delete from Sales where Day = @Day and SKey = @SKey", pConnect)
            cmd.Parameters.AddWithValue("@Day", Day)
            cmd.Parameters.AddWithValue("@SKey", SKey)
            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
            End Try
        End Using
    End Sub

    Public Sub RecData()
        ' The affected row count from Save is discarded, so a failed insert is only reported
        ' through DB_Error.
        Save("insert into Sales (" & COLS & ") values (@" & Replace(COLS, ",", ",@") & ")")
    End Sub

    Public Function UpdateData() As Boolean
        Dim sets As String = ""
        For Each c As String In Split(COLS, ",")
            sets &= "," & c & " = @" & c
        Next
        ' The key in the where clause comes from the object's Day and Skey fields, the same values
        ' written into the set list.
        UpdateData = Save("update Sales set " & Mid(sets, 2) & " where Day = @Day and SKey = @SKey") > 0
    End Function

    ''' <summary>変更前の注文を Sales_log に書く。Day/SKey ごとに1行なので、前の行は置き換える。</summary>
    Public Function UpdateData_log() As Boolean
        ' Deleting first keeps one log row per Day and SKey. If the delete fails, the insert is
        ' skipped and the result is False.
        Using cmd As New SqlClient.SqlCommand("delete from Sales_log where Day = @Day and SKey = @SKey", pConnect)
            cmd.Parameters.AddWithValue("@Day", Day)
            cmd.Parameters.AddWithValue("@SKey", Skey)
            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
                Return False
            End Try
        End Using
        ' The log insert adds @EditTime. Save detects the name in the SQL and binds it.
        UpdateData_log = Save("insert into Sales_log (" & COLS & ",EditTime) values (@" & Replace(COLS, ",", ",@") & ",@EditTime)") > 0
    End Function

    Private Function Save(ByVal pSQL As String) As Integer
        Dim cnt As Short = 0
        ' This counts the leading filled Goods slots, stopping at the first empty one (""= Nothing
        ' is true in VB). For example, Goods(1)="A", Goods(2)="B", Goods(3)=Nothing gives cnt 2.
        ' Items after a gap are not saved.
        Do While cnt < 50 AndAlso Goods(cnt + 1) <> Nothing
            cnt += 1
        Loop
        Save = 0
        Using cmd As New SqlClient.SqlCommand(pSQL, pConnect)
            With cmd.Parameters
                .AddWithValue("@Day", DbStr(Day))
                .AddWithValue("@SKey", Skey)
                .AddWithValue("@ID", ID)
                .AddWithValue("@ComeTime", ComeTime)
                .AddWithValue("@StaffOrder", DbStr(StaffOrder))
                ' All five list columns use the same cnt, so quantities, prices, options and item
                ' numbers are cut to the length of Goods.
                .AddWithValue("@Goods", TabList(Goods, cnt))
                .AddWithValue("@Num", TabList(Num, cnt))
                .AddWithValue("@Money", TabList(Money, cnt))
                .AddWithValue("@MenuSub", TabList(MenuSub, cnt))
                .AddWithValue("@Sitei", DbStr(Sitei))
                .AddWithValue("@WariPo", WariPo)
                .AddWithValue("@Wari", Wari)
                .AddWithValue("@WariPar", WariPar)
                .AddWithValue("@YoTime", YoTime)
                .AddWithValue("@DeliTime", DeliTime)
                .AddWithValue("@StaffDemae", DbStr(StaffDemae))
                .AddWithValue("@DeliEndTime", DeliEndTime)
                .AddWithValue("@OkeTime", OkeTime)
                .AddWithValue("@StaffOke", DbStr(StaffOke))
                .AddWithValue("@Status", Status)
                .AddWithValue("@Tel", DbStr(Tel))
                .AddWithValue("@Kake", Kake = 1)
                .AddWithValue("@Poi", Poi)
                .AddWithValue("@ItemNo", TabList(ItemNo, cnt))
                ' Only the Sales_log insert contains @EditTime. It gets the current local time.
                If InStr(pSQL, "@EditTime") > 0 Then .AddWithValue("@EditTime", Now)
            End With
            Try
                Save = cmd.ExecuteNonQuery()
            Catch ex As Exception
                DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
            End Try
        End Using
    End Function

    ''' <summary>1..n 番目をタブでつなぐ。先頭は空の要素 0。</summary>
    Private Shared Function TabList(Of T)(ByVal a() As T, ByVal n As Short) As String
        ' Worked example: a(1)="A", a(2)="B", n=2 gives "⇥A⇥B". With n=0 the result is "".
        TabList = ""
        For i As Short = 1 To n
            TabList &= vbTab & Convert.ToString(a(i))
        Next
    End Function
End Class
