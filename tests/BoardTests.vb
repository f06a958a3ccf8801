''' <summary>出前状況 (frmTop): 一覧 (Re_View)、注文の明細 (DetailView)、進行状況入力 (frmTopSub)、注文の取消</summary>
<Collection("DB")>
Public Class BoardTests
    ''' <summary>
    ''' xUnit makes a new instance for each test, so this constructor runs before every test and
    ''' calls Reset to return the shared program and database to their start state. The fixture
    ''' argument lets xUnit pass in the one DbFixture of the "DB" collection.
    ''' </summary>
    Public Sub New(ByVal fx As DbFixture)
        DbFixture.Reset()
    End Sub

    ''' <summary>
    ''' Writes one Sales row for the day of come and key, and first deletes any row with that day
    ''' and key, so the same key can be reused. The order is always for customer 931, whose Cust row
    ''' is rebuilt each time with 50 points. Both records are then loaded into SalesData and
    ''' CustomerData so the forms treat this order as the current one. Each list column starts with
    ''' a tab, which gives exactly one item: 弁当 ×1 at 1000.
    ''' </summary>
    Private Shared Sub AddOrder(ByVal key As Short, ByVal status As Short, ByVal come As Date)
        Dim day As String = Format(come, "yyyyMMdd")
        DbFixture.Exec("delete from Sales where Day='" & day & "' and SKey=" & key)
        Using cmd As New SqlCommand("insert into Sales(Day,SKey,ID,ComeTime,StaffOrder,Goods,Num,Money,MenuSub,ItemNo,Sitei,WariPo,Wari,YoTime,DeliTime,DeliEndTime,OkeTime,Status,Tel,Kake,Poi)" &
                                    " values(@Day,@SKey,931,@Come,'受付係',@G,@N,@M,@S,@I,'（なし）',-5,0,@None,@None,@None,@None,@Status,'0311110931',1,1)", pConnect)
            cmd.Parameters.AddWithValue("@Day", day)
            cmd.Parameters.AddWithValue("@SKey", key)
            cmd.Parameters.AddWithValue("@Come", come)
            cmd.Parameters.AddWithValue("@G", vbTab & "弁当")
            cmd.Parameters.AddWithValue("@N", vbTab & "1")
            cmd.Parameters.AddWithValue("@M", vbTab & "1000")
            cmd.Parameters.AddWithValue("@S", vbTab & "（なし）")
            cmd.Parameters.AddWithValue("@I", vbTab)
            ' The four time columns get 12/31/1899. Later asserts expect DateToTimeView to show
            ' this value as an empty string.
            cmd.Parameters.AddWithValue("@None", #12/31/1899#)
            cmd.Parameters.AddWithValue("@Status", status)
            cmd.ExecuteNonQuery()
        End Using
        DbFixture.Exec("delete from Cust where ID=931")
        DbFixture.Exec("insert into Cust(ID,Tel1,Name,NameKana,Poi,Num) values(931,'0311110931','板橋','ｲﾀﾊﾞｼ',50,0)")
        SalesData.GetData(day, key)
        CustomerData.GetData(931)
    End Sub

    ''' <summary>一覧を作り直し (frmTop.Re_View)、その行の状態の欄 (注文 day & key の行が無ければ Nothing)。pick なら行を選ぶ</summary>
    Private Shared Function Row(ByVal day As Date, ByVal key As Short, Optional ByVal pick As Boolean = False) As String
        Forms.frmTop.Re_View()
        With Forms.frmTop.dgvMain
            For i As Integer = 0 To .Rows.Count - 1
                If CStr(.Item(0, i).Value) = Format(day, "yyyyMMdd") & key Then
                    If pick Then .CurrentCell = .Item(3, i)
                    Return CStr(.Item(3, i).Value)
                End If
            Next
        End With
        Return Nothing
    End Function

    <Fact>
    Public Sub List_OpenAndTodaysFinished_NotOlderFinished()
        OnUi(Sub()
             AddOrder(931, 1, Now.AddDays(-2))
             AddOrder(932, 0, Now)
             AddOrder(933, 0, Now.AddDays(-2))
             Assert.Equal("1:受付-掛売", Row(Now.AddDays(-2), 931))
             Assert.Equal("4:完了-掛売", Row(Now, 932))
             Assert.Null(Row(Now.AddDays(-2), 933))
             End Sub)
    End Sub

    <Fact>
    Public Sub Detail_ItemsDiscountTotalAndCustomer()
        OnUi(Sub()
             AddOrder(937, 2, Now)
             Row(Now, 937, True)
             With Forms.frmTop
                 Assert.Equal({"弁当", "ポイント割引"}, .lsvOrder.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
                 Assert.Equal("\995", .lblTotal.Text)
                 Assert.Equal("板橋", .lblName.Text)
                 Assert.Equal("0311110931", .lblTel.Text)
             End With
             End Sub)
    End Sub

    ''' <summary>
    ''' Opens the input screen for the current SalesData order, confirms it with OK, and reads back
    ''' the stored Status. The Using block disposes the form even when the screen has already closed
    ''' itself.
    ''' </summary>
    Private Shared Sub StatusInput(ByVal expect As Short)
        Using f As New frmTopSub
            f.Show()
            f.btnOK.PerformClick()
        End Using
        Assert.Equal(expect, CShort(DbFixture.Scalar("select Status from Sales where Day='" & SalesData.Day & "' and SKey=" & SalesData.Skey)))
    End Sub

    <Fact>
    Public Sub Status_Steps_WithStaffAndTimes()
        OnUi(Sub()
             DbFixture.Exec("insert into Staff(Name) values('配達係')")
             SaveSetting("Deli_taro", "STAFF", "NAME", "配達係")
             SaveSetting("Deli_taro", "SET", "SHINKO", "0")
             AddOrder(934, 1, Now)
             Dim w As String = " from Sales where Day='" & SalesData.Day & "' and SKey=934"
             StatusInput(2)
             Assert.Equal("配達係", DbFixture.Scalar("select StaffDemae" & w))
             Assert.Equal("", DateToTimeView(DbFixture.Scalar("select DeliEndTime" & w)))
             StatusInput(3)
             Assert.NotEqual("", DateToTimeView(DbFixture.Scalar("select DeliEndTime" & w)))
             Assert.Equal("", DateToTimeView(DbFixture.Scalar("select OkeTime" & w)))
             StatusInput(0)
             Assert.Equal("配達係", DbFixture.Scalar("select StaffOke" & w))
             Assert.Equal(1, CInt(DbFixture.Scalar("select Num from Cust where ID=931")))

             ' 容器回収を行わない (SHINKO 1): 出発の次は完了
             SaveSetting("Deli_taro", "SET", "SHINKO", "1")
             AddOrder(935, 2, Now)
             StatusInput(0)
             Assert.Equal("", DateToTimeView(DbFixture.Scalar("select OkeTime from Sales where Day='" & SalesData.Day & "' and SKey=935")))
             ' Registry values outlive the test, so SHINKO is put back to its default for later
             ' tests.
             SaveSetting("Deli_taro", "SET", "SHINKO", "0")
             End Sub)
    End Sub

    <Fact>
    Public Sub Cancel_RemovesOrderKakeAndPoints()
        OnUi(Sub()
             ShopData.S_P_Use = 1 : ShopData.S_per_En = 100 : ShopData.S_Point = 1
             ShopData.S_Point_Back = 1 : ShopData.S_En_back = 1
             AddOrder(936, 1, Now)
             DbFixture.Exec("insert into Kake(Day,SKey,Money) values('" & SalesData.Day & "',936,995)")
             ' 取消のボタンで確かめて「はい」
             Row(Now, 936, True)
             ' Answer presses the delete button, answers the confirmation, and returns its text.
             ' The asserted message therefore shows that the customer's name was read from
             ' CustomerData.
             Assert.Contains("「板橋」様の注文を取り消しますか？", Answer(AddressOf Forms.frmTop.btnDel.PerformClick))
             Dim w As String = " where Day='" & Format(Now, "yyyyMMdd") & "' and SKey=936"
             Assert.Null(Row(Now, 936))
             Assert.Equal(0, CInt(DbFixture.Scalar("select count(*) from Kake" & w)))
             ' 50 + 使った 5 - 付いた 10
             Assert.Equal(45, CInt(DbFixture.Scalar("select Poi from Cust where ID=931")))
             ' Replacing ShopData keeps these point settings from carrying over to other tests.
             ShopData = New clsShop
             End Sub)
    End Sub
End Class
