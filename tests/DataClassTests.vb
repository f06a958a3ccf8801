''' <summary>ポイントの失効と対象外の規則、顧客ランクの作成 (RankMake)</summary>
<Collection("DB")>
Public Class DataClassTests
    ''' <summary>
    ''' All orders in this class go under 20991231. No other test in these files writes to that day.
    ''' </summary>
    Private Const DAY As String = "20991231"

    ''' <summary>
    ''' Replaces the single Shop row and then rebuilds ShopData so it reads these point rules,
    ''' including the 6-month limit in S_Kigen.
    ''' </summary>
    Public Sub New(ByVal db As DbFixture)
        DbFixture.Reset()
        ' 100円ごとに1P、10Pで100円引き、期限6か月
        DbFixture.Exec("delete from Shop")
        DbFixture.Exec("insert into Shop (Name,Zip,Address,Tel1,Tel2,Tel3,Tax,TaxView,Info,S_P_Use,S_per_En,S_Point,S_Point_Back,S_En_back,S_Kigen) " &
                       "values ('テスト店','1234567','東京都','03','1234','5678',10,0,'毎度',1,100,1,10,100,6)")
        ShopData = New clsShop
    End Sub

    ''' <summary>
    ''' The new ID is the current max plus one, and the ID is appended to Tel1 to make the phone
    ''' number unique. RecData must return nonzero. The function returns the global CustomerData
    ''' object itself, so changes the tests make through c are seen by Point_Check, Point_Add and
    ''' Point_Del.
    ''' </summary>
    Private Function NewCust(ByVal poi As Integer) As clsCust
        CustomerData.ResetData()
        With CustomerData
            .ID = GetMaxID() + 1
            .Tel1 = "0311112222" & .ID
            .Poi = poi
            .LastDay = Now
            .Kinyu = Now
        End With
        Assert.NotEqual(0, CustomerData.RecData())
        Return CustomerData
    End Function

    ''' <summary>
    ''' Deletes the order, then clears all 50 item slots so no earlier values remain. It then fills
    ''' two items: 2×500 + 1×300 = 1300, with Wari -100 and WariPo -200.
    ''' </summary>
    Private Sub NewSale(ByVal skey As Short, ByVal id As Integer)
        SalesData.DelData(DAY, skey)
        With SalesData
            .Day = DAY : .Skey = skey : .ID = id : .Status = 1
            .ComeTime = Now : .YoTime = #12/31/1899# : .DeliTime = #12/31/1899# : .DeliEndTime = #12/31/1899# : .OkeTime = #12/31/1899#
            .Sitei = "（なし）" : .StaffOrder = "山田" : .Tel = "0311112222"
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

    <Fact>
    Public Sub RankMake_FromOrdersOfPastMonths()
        ' 回数で分ける: 月に2回で S (1)、1回で A (2)、0回は 6
        DbFixture.Exec("delete from Rank")
        DbFixture.Exec("insert into Rank (YN,Num_Use,Money_Use,NumS,NumA,NumB,NumC,NumD) values (1,1,0,2,1,1,1,1)")
        RankData = New clsRank
        ' RankMake は ID 1 から最大の ID まで見るので、客は 1 (3か月前から) と 2 (今月から) だけにする
        DbFixture.Exec("delete from Cust")
        DbFixture.Exec("insert into Cust (ID,Tel1,Poi,FirstDay) values (1,'0311110291',-1,'" & Format(Now.AddMonths(-3), "yyyy/MM/dd") & "')")
        DbFixture.Exec("insert into Cust (ID,Tel1,Poi,FirstDay) values (2,'0311110292',-1,'" & Format(Now, "yyyy/MM/dd") & "')")
        ' 客 1 の配達: 先月2回、2か月前1回、今月1回 (今月の分は数えない)
        DbFixture.Exec("delete from Sales where Day = '20000101'")
        Dim k As Integer = 0
        ' The values are month offsets. The orders fall last month (two), two months ago (one) and
        ' this month (one), and SKey k runs from 1 to 4. Customer 1 gets Rank1 1 (2 orders), Rank2
        ' 2 (1 order), Rank3 6 (0 orders) and Rank4 to Rank6 7.
        For Each m As Integer In {1, 1, 2, 0}
            k += 1
            DbFixture.Exec("insert into Sales (Day,SKey,ID,Num,Money,DeliEndTime,Status) values ('20000101'," & k & ",1,'" & vbTab & "1','" & vbTab & "500','" & Format(Now.AddMonths(-m), "yyyy/MM/dd HH:mm:ss") & "',0)")
        Next
        OnUi(Sub() Assert.Contains("ランクの更新が完了しました。", Answer(AddressOf RankMake)))
        ' 3か月より前は客になる前 (7)。今月からの客はすべて 7
        For Each r As Integer() In {({1, 1, 2, 6, 7, 7, 7}), ({2, 7, 7, 7, 7, 7, 7})}
            For i As Integer = 1 To 6
                Assert.Equal(r(i), CInt(DbFixture.Scalar("select Rank" & i & " from Cust where ID = " & r(0))))
            Next
        Next
        ' These orders are removed so they do not count in other tests that read Sales.
        DbFixture.Exec("delete from Sales where Day = '20000101'")
    End Sub
End Class
