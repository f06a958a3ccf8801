''' <summary>
''' 電話注文 (frmOrder_t): 番号の検索、顧客の登録・変更、お持ち帰り、読み (読みボタン・かなキーボード・F10)、住所と建物、郵便番号、着信 (cti.dat) と履歴、注文ファイル。
''' 画面はプログラムの既定インスタンスを1つのスレッドで動かす (既定インスタンスはスレッドごとに別)。
''' </summary>
<Collection("DB")>
Public Class PhoneOrderTests
    Implements IDisposable
    ''' <summary>
    ''' The CTI USE setting is written before the screen opens. Forms on this thread are kept from
    ''' one test to the next, so the phone order screen is opened only if it is not already visible.
    ''' </summary>
    Public Sub New(ByVal fx As DbFixture)
        DbFixture.Reset()
        SaveSetting("Deli_taro", "CTI", "USE", "2")
        OnUi(Sub()
                 ' If the screen is already open from an earlier test, it is reused as it is
                 ' instead of being opened a second time.
                 If Forms.frmOrder_t.Visible Then Exit Sub
                 Answer(Sub()
                            Forms.frmMDI.Show()
                            Forms.frmMDI.btnOrder.PerformClick()
                        End Sub)
             End Sub)
    End Sub

    ''' <summary>注文画面へ進んだテストの後始末</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' A test that pressed Next leaves the order screen open. It is closed here so that the
        ' next test starts on the phone screen only.
        OnUi(Sub() If Forms.frmOrder.Visible Then Forms.frmOrder.Close())
    End Sub

    ''' <summary>
    ''' Every lookup follows the same steps: type the number, then press the check button. The
    ''' fields and buttons the tests assert on are filled in by that button.
    ''' </summary>
    Private Shared Sub Check(ByVal tel As String)
        Forms.frmOrder_t.txtTel.Text = tel
        Forms.frmOrder_t.btnCheck.PerformClick()
    End Sub

    <Fact>
    Public Sub LookupKnownNumberShowsCustomerAndRank()
        ' Rows are deleted by both ID and number, so neither key clashes with the insert that
        ' follows.
        DbFixture.Exec("delete from Cust where ID = 9001 or Tel1 = '0311110001'")
        DbFixture.Exec("insert into Cust (ID,Tel1,Name,NameKana,Zip,ShiKu,Banchi,Poi,Rank1) values (9001,'0311110001','山田太郎','ﾔﾏﾀﾞﾀﾛｳ','1000001','千代田区千代田','1-1',-1,2)")
        OnUi(Sub()
                 Check("03-1111-0001")
                 ' The number typed with hyphens is stored without them.
                 Assert.Equal("0311110001", Forms.frmOrder_t.txtTel.Text)
                 Assert.Equal("山田太郎", Forms.frmOrder_t.txtName.Text)
                 Assert.Equal("1-1", Forms.frmOrder_t.txtBanchi.Text)
                 Assert.Equal(vbCrLf & "Ａ顧客です", Forms.frmOrder_t.lblMsg.Text)
                 ' For a customer already on file, Change and Next are enabled and New is
                 ' disabled, so the same number cannot be registered twice.
                 Assert.True(Forms.frmOrder_t.btnChange.Enabled And Forms.frmOrder_t._btnNext_1.Enabled And Not Forms.frmOrder_t.btnNew.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub LookupDirectoryNumberFillsNameAndAddress()
        ' With no customer row, the lookup falls back to the Tel table. Name and address come from
        ' there, but the caller is still treated as new.
        DbFixture.Exec("delete from Cust where Tel1 = '0311110002'")
        DbFixture.Exec("delete from Tel where Tel = '0311110002'")
        DbFixture.Exec("insert into Tel (Tel,Name,Zip,Address) values ('0311110002','鈴木花子','1000001','千代田区千代田')")
        OnUi(Sub()
                 Check("0311110002")
                 Assert.Equal("鈴木花子", Forms.frmOrder_t.txtName.Text)
                 Assert.Equal("千代田区千代田", Forms.frmOrder_t.txtShiku.Text)
                 Assert.Equal(vbCrLf & "新規客です", Forms.frmOrder_t.lblMsg.Text)
                 Assert.True(Forms.frmOrder_t.btnNew.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub LookupUnknownNumberStartsNewEntry()
        DbFixture.Exec("delete from Cust where Tel1 = '0311119999'")
        OnUi(Sub()
                 Check("0311119999")
                 ' For a number found in neither table, the name stays empty and only the reading
                 ' field gets the value asserted here.
                 Assert.Equal("ｳｴ", Forms.frmOrder_t.txtNameKana.Text)
                 Assert.Equal("", Forms.frmOrder_t.txtName.Text)
                 Assert.Equal(vbCrLf & "新規客です", Forms.frmOrder_t.lblMsg.Text)
                 Assert.True(Forms.frmOrder_t.btnNew.Enabled And Not Forms.frmOrder_t.btnChange.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub NewCustomerThenChange()
        DbFixture.Exec("delete from Cust where ID = 9003 or Tel1 in ('0311110003','0311110033')")
        DbFixture.Exec("insert into Cust (ID,Tel1,Name,NameKana,Poi,Douki) values (9003,'0311110033','前の客','ﾏｴ',-1,2)")
        OnUi(Sub()
                 ' 変更しても顧客カードで付けた利用動機は残る
                 Check("0311110033")
                 ' The change is saved from what is on screen. Answer returns the message text,
                 ' and the test checks the confirmation in it.
                 Forms.frmOrder_t.txtEtc.Text = "裏口"
                 Assert.Contains("登録内容の変更が完了しました。", Answer(AddressOf Forms.frmOrder_t.btnChange.PerformClick))
                 ' Douki was set to 2 directly in the table. Changing the record from this screen
                 ' keeps that value.
                 Assert.Equal(2S, DbFixture.Scalar("select Douki from Cust where ID = 9003"))

                 Check("0311110003")
                 Forms.frmOrder_t.txtNameKana.Text = "ｻﾄｳ"
                 Forms.frmOrder_t.txtName.Text = "佐藤"
                 ' In Shift-JIS this is 1 + 16×2 = 33 bytes. Cutting at 32 would split the 16th
                 ' character, so it is dropped and 31 bytes are stored.
                 Forms.frmOrder_t.txtAttr.Text = "a" & StrDup(16, "あ")
                 Assert.Contains("顧客登録が完了しました。", Answer(AddressOf Forms.frmOrder_t.btnNew.PerformClick))
                 ' 属性は Shift-JIS で32バイトまで、全角を割らずに切る
                 Assert.Equal("a" & StrDup(15, "あ"), DbFixture.Scalar("select Attr from Cust where Tel1 = '0311110003'"))

                 ' 登録の後で直して次へ: 保存するのは登録した客 (前に見た客ではない)
                 Forms.frmOrder_t.txtName.Text = "佐藤一郎"
                 ' Next saves the edit to the customer that was just registered, 0311110003, not
                 ' to 9003, which was shown earlier.
                 Assert.Contains("登録内容の変更が完了しました。", Answer(AddressOf Forms.frmOrder_t._btnNext_1.PerformClick))
                 Assert.Equal("佐藤一郎", DbFixture.Scalar("select Name from Cust where Tel1 = '0311110003'"))
                 Assert.Equal("前の客", DbFixture.Scalar("select Name from Cust where ID = 9003"))
             End Sub)
    End Sub

    <Fact>
    Public Sub NewCustomerWithTakenNumberIsRefused()
        DbFixture.Exec("delete from Cust where ID = 9004 or Tel1 = '0311110004'")
        OnUi(Sub()
                 ' The number is first checked as free. The row inserted next mimics a
                 ' registration made elsewhere in between, so New has to check the number again
                 ' when it is pressed.
                 Check("0311110004")
                 ' 別の端末が同じ番号を先に登録した
                 DbFixture.Exec("insert into Cust (ID,Tel1,Name,NameKana,Poi) values (9004,'0311110004','他人','ﾀﾆﾝ',-1)")
                 Forms.frmOrder_t.txtNameKana.Text = "ｻﾄｳ"
                 Assert.Contains("電話番号が重複しているため、新規登録できません。", Answer(AddressOf Forms.frmOrder_t.btnNew.PerformClick))
                 ' The refused registration adds no row, so only the inserted row remains.
                 Assert.Equal(1, DbFixture.Scalar("select count(*) from Cust where Tel1 = '0311110004'"))
             End Sub)
    End Sub

    <Fact>
    Public Sub TakeOutOpensOrderForCustomer000()
        ' The row is deleted first, so the take-out button has to create customer '000' itself
        ' before opening the order screen.
        DbFixture.Exec("delete from Cust where Tel1 = '000'")
        OnUi(Sub()
                 Answer(AddressOf Forms.frmOrder_t.btnOut.PerformClick)
                 Assert.Equal("店頭お持帰り", DbFixture.Scalar("select ShiKu from Cust where Tel1 = '000'"))
                 Assert.Equal(1S, DbFixture.Scalar("select DM from Cust where Tel1 = '000'"))
                 Assert.True(Forms.frmOrder.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub ReadingButtonFillsHalfWidthKatakana()
        OnUi(Sub()
                 Check("0311119999")
                 ' 読み (ひらがな) を半角カタカナにして読みの欄へ
                 Forms.frmOrder_t.txtName.Text = "すずき"
                 ' The hiragana name is turned into half-width katakana. The voiced mark becomes
                 ' its own half-width character, so すずき gives ｽｽﾞｷ.
                 Forms.frmOrder_t.btnFuri.PerformClick()
                 Assert.Equal("ｽｽﾞｷ", Forms.frmOrder_t.txtNameKana.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub KanaKeyboardEntersReading()
        OnUi(Sub()
                 Check("0311119999")
                 Answer(AddressOf Forms.frmOrder_t.btnName50.PerformClick,
                        Sub(f)
                            With CType(f, frmKeyboard)
                                ' The keyboard is cleared first so that text left from an earlier
                                ' use is not added to. The fourth key press adds the voiced mark
                                ' to the second ス.
                                .cmdMojiAllClear.PerformClick()
                                For Each b As Button In {._cmd50_189, ._cmd50_189, ._cmd50_222, ._cmd50_183}   ' ス ス ゛ キ
                                    b.PerformClick()
                                Next
                                .cmdOK.PerformClick()
                            End With
                        End Sub)
                 Assert.Equal("ｽｽﾞｷ", Forms.frmOrder_t.txtNameKana.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub F10NamePadThenNextOpensOrder()
        DbFixture.Exec("delete from Cust where ID = 9008 or Tel1 = '0311110008'")
        ' The customer has an empty name and a stored reading. The reading is changed on screen
        ' and then saved by Next.
        DbFixture.Exec("insert into Cust (ID,Tel1,Name,NameKana,Poi) values (9008,'0311110008','','ｳｴ',-1)")
        OnUi(Sub()
                 Check("0311110008")
                 ' F10 opens the name pad (frmOrder50_t). cmdGo copies the keys pressed there into
                 ' the reading field.
                 Answer(Sub() Press(Forms.frmOrder_t, Keys.F10),
                        Sub(f)
                            With CType(f, frmOrder50_t)
                                .cmdMojiAllClear.PerformClick()
                                ._cmd50_192.PerformClick()   ' タ
                                ._cmd50_197.PerformClick()   ' ナ
                                ._cmd50_182.PerformClick()   ' カ
                                .cmdGo.PerformClick()
                            End With
                        End Sub)
                 Assert.Equal("ﾀﾅｶ", Forms.frmOrder_t.txtNameKana.Text)
                 ' 次へ: 変えた読みを保存して注文画面へ
                 Answer(AddressOf Forms.frmOrder_t._btnNext_1.PerformClick)
                 Assert.True(Forms.frmOrder.Visible)
                 Assert.Equal("ﾀﾅｶ", DbFixture.Scalar("select NameKana from Cust where ID = 9008"))
             End Sub)
    End Sub

    <Fact>
    Public Sub AddressByReadingAndBuildingByBanchi()
        ' Both tables are emptied so that only the rows inserted here can match.
        DbFixture.Exec("delete from Address")
        DbFixture.Exec("insert into Address (ShikuName,Zip,Shiku) values ('ﾁﾖﾀﾞｸﾁﾖﾀﾞ','1000001','東京都千代田区千代田')")
        DbFixture.Exec("insert into Address (ShikuName,Zip,Shiku) values ('ﾁﾕｳｵｳｸｷﾞﾝｻﾞ','1040061','東京都中央区銀座')")
        DbFixture.Exec("delete from Building")
        DbFixture.Exec("insert into Building (Banchi,Banchi2,Name,DelCh) values ('1-1','','Ａビル',0)")
        DbFixture.Exec("insert into Building (Banchi,Banchi2,Name,DelCh) values ('2-2','','Ｂハイツ',0)")
        OnUi(Sub()
                 Check("0311119999")
                 ' 読みを チ ユ と押すと銀座の1件に絞られる
                 Answer(AddressOf Forms.frmOrder_t.btnAddress.PerformClick,
                        Sub(f)
                            With CType(f, frmOrderAddress_t)
                                ' After two key presses, one address row is left, and cmdGo takes
                                ' it.
                                ._cmd50_193.PerformClick()
                                ._cmd50_213.PerformClick()
                                .cmdGo.PerformClick()
                            End With
                        End Sub)
                 Assert.Equal("1040061", Forms.frmOrder_t.txtZip.Text)
                 Assert.Equal("東京都中央区銀座", Forms.frmOrder_t.txtShiku.Text)
                 ' 番地の合う建物が先頭に出て選ばれている
                 Forms.frmOrder_t.txtBanchi.Text = "2-2"
                 ' With the house number set to 2-2, the building dialog puts the matching
                 ' building first and selects it, so cmdGo returns it.
                 Answer(AddressOf Forms.frmOrder_t.btnBuilding.PerformClick, Sub(f) CType(f, frmOrderBuilding).cmdGo.PerformClick())
                 Assert.Equal("Ｂハイツ", Forms.frmOrder_t.txtBuilding.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub PostalCodeLookupBothWays()
        OnUi(Sub()
                 Check("0311119999")
                 ' 郵便番号から住所
                 Forms.frmOrder_t.txtZip.Text = "1000001"
                 Answer(AddressOf Forms.frmOrder_t.btnZip.PerformClick, Sub(f) CType(f, frmPost).cmdGo.PerformClick())
                 Assert.Equal("東京都千代田区千代田", Forms.frmOrder_t.txtShiku.Text)
                 ' 住所から郵便番号
                 Forms.frmOrder_t.txtZip.Text = ""
                 ' With the postal code empty and the address filled in, the same button searches
                 ' the other way, from address to postal code.
                 Answer(AddressOf Forms.frmOrder_t.btnZip.PerformClick, Sub(f) CType(f, frmPost).cmdGo.PerformClick())
                 Assert.Equal("1000001", Forms.frmOrder_t.txtZip.Text)
                 ' 両方あるときは選んで検索 (住所→郵便番号)
                 Forms.frmOrder_t.txtZip.Text = "9999999"
                 ' When both fields are filled, frmPostPA asks which way to search. The handler
                 ' handles both forms, and cmdPost searches from the address, so the wrong code
                 ' 9999999 is replaced.
                 Answer(AddressOf Forms.frmOrder_t.btnZip.PerformClick,
                        Sub(f)
                            If TypeOf f Is frmPostPA Then CType(f, frmPostPA).cmdPost.PerformClick() Else CType(f, frmPost).cmdGo.PerformClick()
                        End Sub)
                 Assert.Equal("1000001", Forms.frmOrder_t.txtZip.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub CtiFileCallerIsLoggedAndLookedUp()
        ' The folder name includes the process ID, so test runs at the same time do not share a
        ' cti.dat.
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "deliclient-cti-" & Process.GetCurrentProcess().Id)
        IO.Directory.CreateDirectory(dir)
        ' The file has two numbers, and the assertions below expect the first one, 0311110006, to
        ' be used.
        IO.File.WriteAllText(IO.Path.Combine(dir, "cti.dat"), "0311110006" & vbCrLf & "0300000000" & vbCrLf)
        DbFixture.Exec("delete from Cust where Tel1 = '0311110006'")
        ' CtiData is set directly so the button reads this folder without going through the
        ' settings dialog.
        CtiData.Use = "2"
        CtiData.Path = dir
        OnUi(Sub()
                 Forms.frmOrder_t.Re_View()
                 Answer(AddressOf Forms.frmOrder_t.btnCTI.PerformClick)
                 Assert.Equal("0311110006", Forms.frmOrder_t.txtTel.Text)
                 Assert.Equal(vbCrLf & "新規客です", Forms.frmOrder_t.lblMsg.Text)
                 Assert.StartsWith("最新着信番号：0311110006", Forms.frmMDI.StatusBar1.Items(0).Text)
                 ' Each incoming call is written to the CTI table with its time, so the newest row
                 ' holds this number.
                 Assert.Equal("0311110006", DbFixture.Scalar("select Tel from CTI where Time = (select max(Time) from CTI)"))
                 Assert.True(CDate(DbFixture.Scalar("select max(Time) from CTI")) <= Now)
                 ' 読めなければ前の着信を使わずに知らせる
                 IO.File.Delete(IO.Path.Combine(dir, "cti.dat"))
                 ' When the file is missing, a message is shown and the number field is left empty
                 ' instead of keeping the previous call.
                 Assert.Contains("着信番号参照フォルダの設定が間違っています。", Answer(AddressOf Forms.frmOrder_t.btnCTI.PerformClick))
                 Assert.Equal("", Forms.frmOrder_t.txtTel.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub CallHistoryPicksANumber()
        ' The table is emptied so that only the 32 rows inserted here are listed.
        DbFixture.Exec("delete from CTI")
        DbFixture.Exec("delete from Cust where ID = 9009 or Tel1 in ('0311110009','0311110010')")
        DbFixture.Exec("insert into Cust (ID,Tel1,Name,NameKana,Poi) values (9009,'0311110009','履歴一郎','ﾘﾚｷ',-1)")
        DbFixture.Exec("insert into CTI (Time,Tel) values ('2025/01/01 10:00:00','0311110009')")
        DbFixture.Exec("insert into CTI (Time,Tel) values ('2025/01/01 11:00:00','0311110010')")
        ' 30 older rows plus the 2 newer ones make 32. The list keeps the 30 newest: the 2 new
        ' calls first, then 28 of these.
        For i As Integer = 1 To 30
            DbFixture.Exec("insert into CTI (Time,Tel) values ('2024/12/01 10:" & Format(i, "00") & ":00','0399990000')")
        Next
        OnUi(Sub()
                 Dim names() As String = Nothing
                 Answer(AddressOf Forms.frmOrder_t.cmdRireki.PerformClick,
                        Sub(f)
                            With CType(f, frmTelIn_t)
                                names = .lsvTel.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(2).Text).ToArray()
                                ' cmdGo takes the focused row. Row 1 is the second newest call,
                                ' the registered 0311110009.
                                .lsvTel.Items(1).Focused = True
                                .cmdGo.PerformClick()
                            End With
                        End Sub)
                 ' 新しい着信が先、登録の無い番号は「新規」。一覧は新しい30件
                 Assert.Equal(30, names.Length)
                 ' The newest call, 0311110010, has no customer row, so it is shown as new.
                 Assert.Equal({"新規", "履歴一郎"}, names.Take(2))
                 Assert.Equal("0311110009", Forms.frmOrder_t.txtTel.Text)
                 Assert.Equal("履歴一郎", Forms.frmOrder_t.txtName.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub DroppedOrderFileFillsCustomerAndOrder()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "deliclient-order-" & Process.GetCurrentProcess().Id & ".txt")
        ' The file is written in code page 932. Lines after the customer fields give items as
        ' number:quantity:option, separated by commas. The option 大盛 shows up in parentheses after
        ' the item name below.
        IO.File.WriteAllLines(path, {"03-1111-0007", "ﾀﾅｶ", "田中一郎", "1000001", "東京都千代田区千代田", "1-2", "テストビル", "tanaka@example.com", "0", "9801:2:大盛,9802:1", ""}, Text.Encoding.GetEncoding(932))
        DbFixture.Exec("delete from Cust where Tel1 = '0311110007'")
        DbFixture.Exec("delete from Menu where ItemNo in ('9801','9802')")
        DbFixture.Exec("insert into Menu (Big,Small,Money,Kana,ItemNo) values ('弁当','から揚げ弁当',455,'ｶﾗｱｹﾞ','9801')")
        DbFixture.Exec("insert into Menu (Big,Small,Money,Kana,ItemNo) values ('弁当','のり弁当',380,'ﾉﾘﾍﾞﾝ','9802')")
        OnUi(Sub()
                 Try
                     Dim data As New DataObject(DataFormats.FileDrop, New String() {path})
                     ' OnDragDrop is protected, so it is called by reflection on txtTel. This runs
                     ' the screen's file-drop handling without a real drag.
                     GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Forms.frmOrder_t.txtTel, New Object() {New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)})
                     Assert.Equal("0311110007", Forms.frmOrder_t.txtTel.Text)
                     Assert.Equal("田中一郎", Forms.frmOrder_t.txtName.Text)
                     Assert.Equal("テストビル", Forms.frmOrder_t.txtBuilding.Text)

                     ' 登録して次へ: 注文の品が入る
                     Answer(AddressOf Forms.frmOrder_t.btnNew.PerformClick)
                     ' The mail address from the file is saved when the customer is registered.
                     Assert.Equal("tanaka@example.com", DbFixture.Scalar("select Mail from Cust where Tel1 = '0311110007'"))
                     Answer(AddressOf Forms.frmOrder_t._btnNext_1.PerformClick)
                     Dim items = Forms.frmOrder.lsvMenu.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "×" & i.SubItems(1).Text).ToArray()
                     ' The list is sorted before comparing because the test does not rely on the
                     ' order the screen lists the items.
                     Assert.Equal({"から揚げ弁当(大盛)×2", "のり弁当×1"}, items.OrderBy(Function(x) x).ToArray())
                     ' After Next has entered the order, pstrMailOrder(0) no longer holds it.
                     Assert.Null(pstrMailOrder(0))
                     Finally
                     ' Both entries are cleared even when an assertion fails, so no pending order
                     ' is left for a later test.
                     pstrMailOrder(0) = vbNullString
                     pstrMailOrder(1) = vbNullString
                 End Try
             End Sub)
    End Sub
End Class
