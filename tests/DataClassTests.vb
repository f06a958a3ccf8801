''' <summary>clsShop / clsCust / clsSales の読み書きとポイントの規則</summary>
<Collection("DB")>
Public Class DataClassTests
    Private Const DAY As String = "20991231"

    Public Sub New(ByVal db As DbFixture)
        DbFixture.Reset()
        ' 100円ごとに1P、10Pで100円引き、期限6か月
        DbFixture.Exec("delete from Shop")
        DbFixture.Exec("insert into Shop (Name,Zip,Address,Tel1,Tel2,Tel3,Tax,TaxView,Info,S_P_Use,S_per_En,S_Point,S_Point_Back,S_En_back,S_Kigen) " &
                       "values ('テスト店','1234567','東京都','03','1234','5678',10,0,'毎度',1,100,1,10,100,6)")
        ShopData = New clsShop
    End Sub

    Private Function NewCust(ByVal poi As Integer) As clsCust
        CustomerData.ResetData()
        With CustomerData
            .ID = GetMaxID() + 1
            .Tel1 = "0311112222" & .ID
            .Name = "O''Brien"
            .Poi = poi
            .LastDay = Now
            .Kinyu = Now
        End With
        Assert.NotEqual(0, CustomerData.RecData())
        Return CustomerData
    End Function

    Private Sub NewSale(ByVal skey As Short, ByVal id As Integer)
        SalesData.DelData(DAY, skey)
        With SalesData
            .Day = DAY : .Skey = skey : .ID = id : .Status = 1
            .ComeTime = Now : .YoTime = #12/31/1899# : .DeliTime = #12/31/1899# : .DeliEndTime = #12/31/1899# : .OkeTime = #12/31/1899#
            .Sitei = "玄関''前" : .StaffOrder = "山田" : .Tel = "0311112222"
            For i As Short = 1 To 50
                .Goods(i) = Nothing : .MenuSub(i) = Nothing : .ItemNo(i) = Nothing : .Num(i) = 0 : .Money(i) = 0
            Next
            .Goods(1) = "弁当" : .MenuSub(1) = "（なし）" : .ItemNo(1) = "A1" : .Num(1) = 2 : .Money(1) = 500
            .Goods(2) = "お茶" : .MenuSub(2) = "（なし）" : .ItemNo(2) = "" : .Num(2) = 1 : .Money(2) = 300
            .Wari = -100 : .WariPo = -200 : .WariPar = 0 : .Kake = 1 : .Poi = False
        End With
        SalesData.RecData()
    End Sub

    <Fact>
    Public Sub Shop_reads_the_one_row()
        Assert.Equal("テスト店", ShopData.Name)
        Assert.Equal("1234", ShopData.Tel(1))
        Assert.Equal(10S, ShopData.Tax)
        Assert.True(ShopData.S_P_Use = "1")
        Assert.Equal(6S, ShopData.S_Kigen)
        Assert.True(ShopData.Tno = Nothing)
    End Sub

    <Fact>
    Public Sub Cust_round_trip_with_bits_tel2_birth_and_rank()
        Dim c As clsCust = NewCust(5)
        c.Kake = 1 : c.PoiOut = 1 : c.Rank(3) = 2 : c.Tel2 = ""
        Assert.True(c.UpdateData())
        Assert.Equal(True, DbFixture.Scalar("select Kake from Cust where ID = " & c.ID))
        DbFixture.Exec("update Cust set Birth = NULL where ID = " & c.ID)

        Dim r As New clsCust(c.ID)
        Assert.Equal(1S, r.Kake)
        Assert.Equal(1S, r.PoiOut)
        Assert.Equal("-1", r.Tel2)
        Assert.Equal("O'Brien", r.Name)
        Assert.Equal(2S, r.Rank(3))
        Assert.Equal(7S, r.Rank(4))
        Assert.Equal(#1/1/1900#, r.Birth)
        Assert.False(r.GetData(c.ID + 1000))
    End Sub

    <Fact>
    Public Sub Sales_round_trip_as_tab_lists()
        Dim c As clsCust = NewCust(0)
        NewSale(1, c.ID)
        Assert.Equal(vbTab & "2" & vbTab & "1", DbFixture.Scalar("select Num from Sales where Day = '" & DAY & "' and SKey = 1"))
        Assert.Equal(vbTab & "500" & vbTab & "300", DbFixture.Scalar("select Money from Sales where Day = '" & DAY & "' and SKey = 1"))

        Dim s As New clsSales(DAY, 1)
        Assert.Equal(c.ID, s.ID)
        Assert.Equal("お茶", s.Goods(2))
        Assert.True(s.Goods(3) = Nothing)
        Assert.Equal(2S, s.Num(1))
        Assert.Equal(300D, s.Money(2))
        Assert.Equal("A1", s.ItemNo(1))
        Assert.Equal("玄関'前", s.Sitei)
        Assert.Equal(1S, s.Kake)
        Assert.False(s.Poi)
        Assert.Equal(#12/31/1899#, s.YoTime)
        Assert.Equal(-200, s.WariPo)

        ' 顧客の行が無ければ ID は -1
        DbFixture.Exec("delete from Cust where ID = " & c.ID)
        Assert.True(s.GetData(DAY, 1))
        Assert.Equal(-1, s.ID)
    End Sub

    <Fact>
    Public Sub Sales_change_writes_log_twice_then_delete()
        NewSale(2, 0)
        Assert.True(SalesData.UpdateData_log())
        SalesData.Status = 0 : SalesData.Poi = True
        Assert.True(SalesData.UpdateData())
        Assert.True(SalesData.UpdateData_log())
        Assert.Equal(1, CInt(DbFixture.Scalar("select count(*) from Sales_log where Day = '" & DAY & "' and SKey = 2")))
        Assert.Equal(0S, DbFixture.Scalar("select Status from Sales_log where Day = '" & DAY & "' and SKey = 2"))

        Dim s As New clsSales(DAY, 2)
        Assert.Equal(0S, s.Status)
        Assert.True(s.Poi)
        s.DelData(DAY, 2)
        Assert.False(s.GetData(DAY, 2))
    End Sub

    <Fact>
    Public Sub Points_saved_then_cancelled()
        ' 1000+300-100 = 1200円 → 12P 付与、-200円 = 20P 使用
        Dim c As clsCust = NewCust(50)
        NewSale(3, c.ID)
        Assert.Equal(12, Point_Sum())
        Point_Add()
        Assert.Equal(42, c.Poi)
        Assert.True(SalesData.Poi)
        c.UpdateData()

        Point_Wari_Clear()
        Point_Del()
        Assert.Equal(50, c.Poi)
        Assert.Equal(50, DbFixture.Scalar("select Poi from Cust where ID = " & c.ID))

        ' ポイントの付いていない注文は何も戻さない
        SalesData.Poi = False
        Point_Wari_Clear()
        Point_Del()
        Assert.Equal(50, c.Poi)
    End Sub

    <Fact>
    Public Sub Points_lapse_and_edges()
        Dim c As clsCust = NewCust(30)
        NewSale(4, c.ID)
        c.LastDay = DateAdd(DateInterval.Month, -7, Now)
        Point_Check()
        Assert.Equal(0, c.Poi)
        Assert.Equal(0, DbFixture.Scalar("select Poi from Cust where ID = " & c.ID))
        ' 失効後の取り消しでも残高は負 (= 対象外) にならない
        SalesData.Poi = True : SalesData.WariPo = 0
        Point_Del()
        Assert.Equal(0, c.Poi)

        ' 対象外 (-1) の顧客はそのまま
        c.Poi = -1
        Point_Check()
        Point_Add()
        Assert.Equal(-1, c.Poi)

        ' 期限内は残る
        c.Poi = 30 : c.LastDay = DateAdd(DateInterval.Month, -5, Now)
        Point_Check()
        Assert.Equal(30, c.Poi)
    End Sub
End Class
