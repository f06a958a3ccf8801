''' <summary>注文入力 (frmOrder): 合計 (外税・内税、割引、端数)、ポイント、お届け時間とお釣り、確定 (売上・売掛)</summary>
<Collection("DB")>
Public Class OrderTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test. It resets the
    ''' database and removes today's Sales and Kake rows, so that Sales() only finds orders the test
    ''' itself confirms. It then recreates items 9901, 9902 and 9903 at 455, 380 and 900 yen and
    ''' rewrites the settings that later tests change, such as HASU and MENU.
    ''' </summary>
    Public Sub New(ByVal fx As DbFixture)
        DbFixture.Reset()
        DbFixture.Exec("delete from Menu where ItemNo in ('9901','9902','9903')")
        ' Sales() takes the row with the largest SKey for today, so any leftover row from today
        ' could be read in place of the order the test just confirmed.
        DbFixture.Exec("delete from Sales where Day = '" & Today.ToString("yyyyMMdd") & "'")
        DbFixture.Exec("delete from Kake where Day = '" & Today.ToString("yyyyMMdd") & "'")
        DbFixture.Exec("insert into Menu (Big,Small,Money,Kana,ItemNo) values ('弁当','から揚げ弁当',455,'ｶﾗｱｹﾞ','9901')")
        DbFixture.Exec("insert into Menu (Big,Small,Money,Kana,ItemNo) values ('弁当','のり弁当',380,'ﾉﾘﾍﾞﾝ','9902')")
        DbFixture.Exec("insert into Menu (Big,Small,Money,Kana,ItemNo) values ('弁当','幕の内弁当',900,'ﾏｸﾉｳﾁ','9903')")
        ' Each pair is a key and a value under the SET section. Writing all of them every time
        ' undoes changes from an earlier test, for example HASU set to 1 or 2, or MENU set to 0.
        For Each kv As String() In {({"MENU", "1"}), ({"SEARCH", "3"}), ({"HASU", "0"}), ({"DMENU", "0"}), ({"ORDER", "0"}), ({"SHINKO", "0"}), ({"SORT", "0"}), ({"REGI", "0"})}
            SaveSetting("Deli_taro", "SET", kv(0), kv(1))
        Next
        SaveSetting("Deli_taro", "RP", "REGITYPE", "0")
    End Sub

    ''' <summary>電話注文で顧客 9101 (ポイント poi) の番号を確認し、「次へ」で注文画面を開いて、品番 items を順に入れる</summary>
    Private Shared Sub Open(ByVal poi As Integer, ByVal taxView As Short, ByVal ParamArray items() As String)
        ' The customer is deleted and reinserted on each call, so the points balance always starts
        ' at poi no matter what an earlier test earned or spent.
        DbFixture.Exec("delete from Cust where ID = 9101")
        DbFixture.Exec("insert into Cust (ID,Tel1,Name,NameKana,Poi,Num) values (9101,'0311119101','注文太郎','ﾁｭｳﾓﾝﾀﾛｳ'," & poi & ",0)")
        With ShopData
            ' The assertions below work with these values: tax 10 turns 1,290 into 129 yen of tax,
            ' 20 points redeem for 200 yen, and 819 yen earns 8 points.
            .Tax = 10 : .TaxView = taxView : .S_P_Use = 1 : .S_per_En = 100 : .S_Point = 1
            .S_Point_Back = 10 : .S_En_back = 100 : .S_Kigen = 0
        End With
        ' The order is fixed: the main window's order button opens the phone screen, the number is
        ' checked, Next opens the order screen, and only then can item numbers be entered.
        Answer(AddressOf Forms.frmMDI.btnOrder.PerformClick)
        Forms.frmOrder_t.txtTel.Text = "0311119101"
        Forms.frmOrder_t.btnCheck.PerformClick()
        Forms.frmOrder_t._btnNext_1.PerformClick()
        For Each no As String In items
            Forms.frmOrder.txtItemNo.Text = no
            ' Each number goes through cmdNoGo_Click one at a time. With MENU at 1 from the
            ' constructor, no quantity dialog is expected, so each call adds one piece.
            Forms.frmOrder.cmdNoGo_Click(Nothing, EventArgs.Empty)
        Next
    End Sub

    ''' <summary>今日の最後の注文 (いま確定したもの) の列</summary>
    Private Shared Function Sales(ByVal col As String) As Object
        ' The column name is pasted into the SQL as is. The inner max(SKey) picks today's newest
        ' order, which in these tests is the one btnGo just saved.
        Return DbFixture.Scalar("select " & col & " from Sales where Day='" & Today.ToString("yyyyMMdd") & "' and SKey=(select max(SKey) from Sales where Day='" & Today.ToString("yyyyMMdd") & "')")
    End Function

    <Fact>
    Public Sub Totals_TaxAddedOrIncluded_AndRounding()
        OnUi(Sub()
             ' Tax added on top: 455×2 + 380 = 1,290, tax at 10% is 129, and the total is 1,419.
             Open(0, 0, "9901", "9901", "9902")   ' 455×2 + 380 = 1,290
             Assert.Equal("3", Forms.frmOrder.lblNum.Text)
             Assert.Equal("\1,290", Forms.frmOrder.lblSyo.Text)
             Assert.Equal("\129", Forms.frmOrder.lblTax.Text)
             Assert.Equal("\1,419", Forms.frmOrder.lblTotal.Text)
             ' The status bar shows the change for a 10,000-yen note (10,000 − 1,419 = 8,581) and
             ' for a 5,000-yen note (5,000 − 1,419 = 3,581).
             Assert.Equal("お釣り：1万：\8,581  5千：\3,581", Forms.frmMDI.StatusBar1.Items(2).Text)

             ' RegiKeisan reads the setting again when it runs. 1,419 becomes 1,410, and the 9 yen
             ' removed is shown as a discount, not hidden in the total.
             SaveSetting("Deli_taro", "SET", "HASU", "1")   ' 10円未満切捨
             Forms.frmOrder.RegiKeisan()
             Assert.Equal("\1,410", Forms.frmOrder.lblTotal.Text)
             Assert.Equal("-\9", Forms.frmOrder.lblWari.Text)
             ' With HASU at 2, the same 1,419 rounds down to 1,400.
             SaveSetting("Deli_taro", "SET", "HASU", "2")   ' 100円未満切捨
             Forms.frmOrder.RegiKeisan()
             Assert.Equal("\1,400", Forms.frmOrder.lblTotal.Text)
             SaveSetting("Deli_taro", "SET", "HASU", "0")

             ' Tax included: the tax inside 1,290 is 1,290 × 10 / 110 = 117.27, shown as (\117),
             ' and the total stays 1,290.
             ShopData.TaxView = 1   ' 内税
             Forms.frmOrder.RegiKeisan()
             Assert.Equal("(\117)", Forms.frmOrder.lblTax.Text)
             Assert.Equal("\1,290", Forms.frmOrder.lblTotal.Text)
             Forms.frmOrder.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub Discount_PercentAndYen()
        OnUi(Sub()
             Open(0, 1, "9903")
             ' frmWari is opened with formPreMenu set to the order screen, and the discount it
             ' confirms shows up on that screen.
             formPreMenu = Forms.frmOrder
             Forms.frmWari.Show()
             Forms.frmWari.txtWari.Text = "13"
             Forms.frmWari.optPar.Checked = True
             Forms.frmWari.cmdOK.PerformClick()
             Assert.Equal("-13%", Forms.frmOrder._lblKei_10.Text)
             ' Tax is included here, so 13% of 900 is 117 and the total is 900 − 117 = 783.
             Assert.Equal("-\117", Forms.frmOrder.lblWari.Text)   ' 900 の 13%
             Assert.Equal("\783", Forms.frmOrder.lblTotal.Text)

             ShopData.TaxView = 0
             Forms.frmWari.Show()
             Forms.frmWari.txtWari.Text = "500"
             Forms.frmWari.optEn.Checked = True
             Forms.frmWari.cmdOK.PerformClick()
             ' A yen discount sets the percentage back to 0, so the earlier 13% is no longer
             ' applied.
             Assert.Equal(0!, SalesData.WariPar)
             ' Tax is worked out after the discount: 900 − 500 = 400, plus 10% tax of 40, gives
             ' 440.
             Assert.Equal("\440", Forms.frmOrder.lblTotal.Text)   ' (900 - 500) + 税 40
             Forms.frmOrder.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub Points_RedeemedInStepsAndEarned()
        OnUi(Sub()
             Open(35, 1, "9903")
             formPreMenu = Forms.frmOrder
             Forms.frmWariPo.Show()
             ' The maximum is the balance of 35 rounded down to a multiple of 10, so 30.
             Assert.Equal(30D, Forms.frmWariPo.nudPoi.Maximum)   ' 10P 単位で残高まで
             ' Entering 25 is applied as 20 points. At 10 points per 100 yen, that is −200 yen.
             Forms.frmWariPo.nudPoi.Value = 25
             Forms.frmWariPo.cmdOK.PerformClick()
             Assert.Equal("-200", Forms.frmOrder._lblPoi_0.Text)
             Assert.Equal("-20P", Forms.frmOrder._lblPoi_1.Text)
             Assert.Equal("\700", Forms.frmOrder.lblTotal.Text)   ' 900 - 200 (内税)

             ' chkPoi makes the order earn points and chkKake makes it go to the Kake table. Both
             ' are read when btnGo confirms the order.
             Forms.frmOrder.chkPoi.Checked = True
             Forms.frmOrder.chkKake.Checked = True
             Forms.frmOrder.btnGo.PerformClick()
             Assert.Equal(-200, CInt(Sales("WariPo")))
             ' The receivable stored in Kake equals the total after points are redeemed, 700.
             Assert.Equal(700D, CDec(DbFixture.Scalar("select Money from Kake where Day='" & Today.ToString("yyyyMMdd") & "' and SKey=" & CStr(Sales("SKey")))))
             Assert.True(CBool(Sales("Poi")))
             ' 35 - 20 (使用) + 8 (税抜き 819 円の分)
             Assert.Equal(23, CInt(DbFixture.Scalar("select Poi from Cust where ID = 9101")))
             End Sub)
    End Sub

    <Fact>
    Public Sub Confirm_WritesSalesKakeAndCustomer_ThenBoard()
        OnUi(Sub()
             Open(0, 0, "9902")
             ' Points are turned off for the shop, so the saved order must have Poi false. The
             ' stale SalesData.Poi = True set next checks that the old value is not carried over.
             ShopData.S_P_Use = 0
             SalesData.Poi = True   ' 出前状況で最後に見た注文にはポイントが付いていた
             ' 品番から数量とオプションの画面 (frmMenuIn) を通して 2 個
             SaveSetting("Deli_taro", "SET", "MENU", "0")
             ' MENU was set to 0 just above, so this item number opens frmMenuIn. The handler sets
             ' the quantity to 2 there.
             Forms.frmOrder.txtItemNo.Text = "9903"
             Answer(Sub() Forms.frmOrder.cmdNoGo_Click(Nothing, EventArgs.Empty),
                    Sub(f)
                        CType(f, frmMenuIn).nudNum.Value = 2
                        CType(f, frmMenuIn).cmdOK.PerformClick()
                    End Sub)
             Forms.frmOrder.chkKake.Checked = True
             ' The delivery note is typed into cboSitei. Confirming the order stores it in the
             ' Sitei table exactly once, as checked below.
             Forms.frmOrder.cboSitei.Text = "裏口へ"

             ' Confirming brings back the board (frmTop) and writes Sales, Kake and the customer's
             ' LastDay.
             Forms.frmOrder.btnGo.PerformClick()
             Assert.True(Forms.frmTop.Visible)
             ' Goods and Num are stored as tab-separated lists, each starting with a tab, in the
             ' order the items were entered.
             Assert.Equal(vbTab & "のり弁当" & vbTab & "幕の内弁当", Sales("Goods"))
             Assert.Equal(vbTab & "1" & vbTab & "2", Sales("Num"))
             Assert.Equal(9101, CInt(Sales("ID")))
             Assert.Equal("0311119101", Sales("Tel"))
             Assert.False(CBool(Sales("Poi")))
             ' 380 + 900×2 = 2,180, plus 218 tax, gives 2,398.
             Assert.Equal(2398D, CDec(DbFixture.Scalar("select Money from Kake where Day='" & Today.ToString("yyyyMMdd") & "' and SKey=" & CStr(Sales("SKey")))))
             Assert.Equal(1, CInt(DbFixture.Scalar("select count(*) from Sitei where Name = '裏口へ'")))
             Assert.Equal(Today, CDate(DbFixture.Scalar("select LastDay from Cust where ID = 9101")).Date)
             End Sub)
    End Sub

    <Fact>
    Public Sub DeliveryTime_AndChangeOnF12()
        OnUi(Sub()
             Open(0, 0, "9903")   ' 900 + 税 90
             ' Ticking chkTime opens frmOrderTime. The chosen 18:30 is kept until btnGo and saved
             ' as YoTime.
             Answer(Sub() Forms.frmOrder.chkTime.Checked = True,
                    Sub(f)
                        CType(f, frmOrderTime).nudHour.Value = 18
                        CType(f, frmOrderTime).nudMin.Value = 30
                        CType(f, frmOrderTime).cmdOK.PerformClick()
                    End Sub)
             Dim otsuri As String = Nothing
             ' F12 opens frmRegi. For 1,000 yen handed over on a 990 total, the change is 10.
             Answer(Sub() Press(Forms.frmOrder, Keys.F12),
                    Sub(f)
                        CType(f, frmRegi).txtAzukari.Text = "1000"
                        CType(f, frmRegi).cmdEqual.PerformClick()
                        otsuri = CType(f, frmRegi).lblOtsuri.Text
                        CType(f, frmRegi).cmdClose.PerformClick()
                    End Sub)
             Assert.Equal("\10", otsuri)
             Forms.frmOrder.btnGo.PerformClick()
             ' 18 hours 30 minutes is 18.5 hours after midnight today.
             Assert.Equal(Today.AddHours(18.5), CDate(Sales("YoTime")))
             End Sub)
    End Sub
End Class
