''' <summary>注文の変更 (frmOrderChange_t): 売上と変更前の記録 (Sales_log)、ポイント、メニューの設定 (frmMenuSet)</summary>
<Collection("DB")>
Public Class OrderChangeTests
    ''' <summary>
    ''' Every order in this class is SKey 1 of this day, so Open can clear the day and Row can find
    ''' the order by day and key alone.
    ''' </summary>
    Private Const DAY As String = "20250301"

    ''' <summary>
    ''' Sets the order screen's registry options and ShopData's tax and point rules that the totals
    ''' and points asserts below depend on.
    ''' </summary>
    Public Sub New(ByVal fx As DbFixture)
        DbFixture.Reset()
        For Each kv As String() In {({"MENU", "1"}), ({"SEARCH", "0"}), ({"HASU", "0"}), ({"DMENU", "0"}), ({"SORT", "0"})}
            SaveSetting("Deli_taro", "SET", kv(0), kv(1))
        Next
        With ShopData
            .Tax = 10 : .TaxView = 0 : .S_P_Use = "1" : .S_per_En = 100 : .S_Point = 1
            .S_Point_Back = 10 : .S_En_back = 100 : .S_Kigen = 0
        End With
    End Sub

    ''' <summary>顧客 9701 (ポイント poi) の注文「から揚げ 500円×2」(ポイント使用 wariPo 円) を作り、変更画面を開く</summary>
    Private Shared Function Open(ByVal poi As Integer, ByVal wariPo As Integer) As frmOrderChange_t
        DbFixture.Exec("delete from Cust where ID = 9701")
        DbFixture.Exec("insert into Cust (ID,Tel1,Name,Poi) values (9701,'0399999701','変更花子'," & poi & ")")
        DbFixture.Exec("delete from Sales where Day = '" & DAY & "'")
        SalesData = New clsSales(DAY, 1)
        With SalesData
            .Day = DAY : .Skey = 1 : .ID = 9701 : .Status = 1 : .Sitei = "（なし）" : .WariPo = wariPo : .Poi = True
            .ComeTime = Now : .YoTime = #12/31/1899# : .DeliTime = .YoTime : .DeliEndTime = .YoTime : .OkeTime = .YoTime
            .Goods(1) = "から揚げ" : .MenuSub(1) = "（なし）" : .Money(1) = 500 : .Num(1) = 2 : .ItemNo(1) = "9710"
            .RecData()
        End With
        CustomerData.GetData(9701)
        SalesData.GetData(DAY, 1)
        Forms.frmOrderChange_t.Show()
        Return Forms.frmOrderChange_t
    End Function

    ''' <summary>
    ''' Reads one column of the order's row from the given table; the tests use Sales, Sales_log and
    ''' Kake.
    ''' </summary>
    Private Shared Function Row(ByVal table As String, ByVal col As String) As Object
        Return DbFixture.Scalar("select " & col & " from " & table & " where Day = '" & DAY & "' and SKey = 1")
    End Function

    <Fact>
    Public Sub Change_SavesSales_AndKeepsOldStateInLog_Twice()
        OnUi(Sub()
             DbFixture.Exec("delete from Menu where ItemNo = '9711'")
             DbFixture.Exec("insert into Menu (Big,Small,Money,Kana,ItemNo) values ('麺','塩らーめん',700,'ｼｵﾗｰﾒﾝ','9711')")
             Dim f As frmOrderChange_t = Open(-1, 0)
             f.txtMojiSearch.Text = "ｼｵ"
             f._cmdMenu50_0.PerformClick()
             f.lsvMenu.Items(0).Selected = True
             f._cmdMai_1.PerformClick()
             f._lblKei_10.Text = "-100"
             Assert.Equal("\2,200", f.lblSyo.Text)
             f.cmdGo.PerformClick()
             ' cmdGo disposes the form, so Forms gives a new instance, and SalesData is reloaded
             ' before each later change.
             Assert.True(f.IsDisposed)
             Assert.Equal(vbTab & "から揚げ" & vbTab & "塩らーめん", Row("Sales", "Goods"))
             Assert.Equal(vbTab & "3" & vbTab & "1", Row("Sales", "Num"))
             Assert.Equal(-100, CInt(Row("Sales", "Wari")))
             Assert.Equal(vbTab & "2", Row("Sales_log", "Num"))

             SalesData.GetData(DAY, 1)
             f = Forms.frmOrderChange_t
             f.Show()
             f.lsvMenu.Items(1).Selected = True
             f.cmdDel.PerformClick()
             f.cmdGo.PerformClick()
             Assert.Equal(vbTab & "3", Row("Sales", "Num"))
             Assert.Equal(vbTab & "3" & vbTab & "1", Row("Sales_log", "Num"))
             Assert.Equal(-100, CInt(Row("Sales_log", "Wari")))

             ' 全品を消してから配達料を足しても保存できる
             SalesData.GetData(DAY, 1)
             f = Forms.frmOrderChange_t
             f.Show()
             f.lsvMenu.Items(0).Selected = True
             f.cmdDel.PerformClick()
             f.txtHai.Text = "300"
             f.cmdHai.PerformClick()
             f.cmdGo.PerformClick()
             Assert.Equal(vbTab & "配達料", Row("Sales", "Goods"))
             End Sub)
    End Sub

    <Fact>
    Public Sub Change_KeepsPointsRight()
        OnUi(Sub()
             ' 1,000円で 10P 付いて 20P (200円) 使った注文。残高 100P
             Dim f As frmOrderChange_t = Open(100, -200)
             Assert.Equal("-20P", f._lblPoi_1.Text)
             ' This raises から揚げ from 2 to 3, so the order becomes 1,500.
             f._cmdMai_1.PerformClick()
             Assert.Equal("\1,430", f.lblTotal.Text)   ' (1,500 - 200) + 税 130
             ' With this box checked, the save writes a Kake row with the new total of 1,430.
             f.chkKake.Checked = True
             f.cmdGo.PerformClick()
             Assert.Equal(1430D, CDec(Row("Kake", "Money")))
             ' 1,500円で 15P: 100 - 10 + 15 (使った 20P はそのまま)
             Assert.Equal(105, CInt(DbFixture.Scalar("select Poi from Cust where ID = 9701")))
             Assert.Equal(-200, CInt(Row("Sales", "WariPo")))
             End Sub)
    End Sub

    <Fact>
    Public Sub MenuSet_AddsDish_KanaSearchFindsIt()
        OnUi(Sub()
             DbFixture.Exec("delete from Menu where ItemNo = '9712'")
             Forms.frmMenuSet.Show()
             CType(Forms.frmMenuSet.dgvMenu.DataSource, DataTable).Rows.Add(Nothing, "麺", "味噌らーめん", 800, "みそらーめん", "9712", False)
             Forms.frmMenuSet.cmdOK.PerformClick()
             Assert.Equal(0, CInt(DbFixture.Scalar("select count(*) from Menu where Small = ''")))
             Dim f As frmOrderChange_t = Open(-1, 0)
             f.txtMojiSearch.Text = "ﾐｿ"
             Assert.Equal("ﾐｿﾗｰﾒﾝ", f.txtMojiSearch.Text)
             Assert.Equal("味噌らーめん", f._cmdMenu50_0.Text)
             f.Close()
             End Sub)
    End Sub
End Class
