''' <summary>顧客情報 (frmCust: 保存、履歴、DM、画像、ポイント変更) と詳細設定 (frmSettei)</summary>
<Collection("DB")>
Public Class CustSetteiTests
    ''' <summary>
    ''' Points to the program's own My.Forms default instances, so Forms.frmCust here is the same
    ''' form the program opens.
    ''' </summary>
    Private Shared ReadOnly Forms As Deliclient.My.MyProject.MyForms = Deliclient.My.MyProject.Forms

    Public Sub New(ByVal fx As DbFixture)
        DbFixture.Reset()
    End Sub

    ''' <summary>型名が typeName のモーダル画面が開いたら act を実行する (MessageBox は "MessageBoxForm")。</summary>
    Private Shared Sub OnDialog(ByVal typeName As String, ByVal act As Action(Of Form))
        Dim tm As New Timer With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                For Each f As Form In Application.OpenForms
                                    If f.Visible AndAlso f.GetType().Name = typeName Then
                                        tm.Stop()
                                        act(f)
                                        Exit For
                                    End If
                                Next
                            End Sub
        tm.Start()
    End Sub

    ''' <summary>
    ''' Removes the customer and their orders, then adds the customer with 120 points and LastDay
    ''' set to now. Birth is set to 30 years ago plus one day, so the birthday is tomorrow and the
    ''' age is still 29. For example, if today is 2025-03-01, Birth is 1995-03-02.
    ''' </summary>
    Private Shared Sub NewCust(ByVal id As Integer, ByVal tel As String)
        DbFixture.Exec("delete from Cust where ID=" & id)
        DbFixture.Exec("delete from Sales where ID=" & id)
        DbFixture.Exec("insert into Cust(ID,Tel1,Name,NameKana,Poi,LastDay,Birth) values(" & id & ",'" & tel & "','客','ｷｬｸ',120,'" & Format(Now, "yyyy/MM/dd HH:mm:ss") & "','" & Format(Today.AddYears(-30).AddDays(1), "yyyy/MM/dd") & "')")
    End Sub

    ''' <summary>
    ''' CurrentID is set before Show so that the form opens on this customer, which the asserts on
    ''' its fields depend on.
    ''' </summary>
    Private Shared Function OpenCust(ByVal id As Integer) As frmCust
        CurrentID = id
        Dim f As frmCust = Forms.frmCust
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub Cust_EditSave_DuplicatePhoneRefused_Age()
        OnUi(Sub()
             NewCust(901, "0311110901")
             NewCust(902, "0311110902")
             Dim f As frmCust = OpenCust(901)
             Try
                 Assert.Equal("29歳", f.lblAge.Text)
                 f.txtName.Text = "山田"
                 f._cmdOk_1.PerformClick()
                 Assert.Equal("山田", DbFixture.Scalar("select Name from Cust where ID=901"))

                 f.txtTel.Text = "0311110902"
                 Dim shown As Boolean = False
                 ' The watcher has to be in place before the click, because the click does not
                 ' return until the box is closed.
                 OnDialog("MessageBoxForm", Sub(m)
                                                shown = True
                                                m.Close()
                                            End Sub)
                 f._cmdOk_1.PerformClick()
                 Assert.True(shown)
                 Assert.Equal("0311110901", DbFixture.Scalar("select Tel1 from Cust where ID=901"))
             Finally
                 ' Disposing the default instance makes My.Forms build a fresh frmCust the next
                 ' time it is used.
                 f.Dispose()
             End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub Cust_HistoryTwoOrders_AndDmRows()
        OnUi(Sub()
             NewCust(903, "0311110903")
             ' This order has A 1×100, B 2×200 and C 1×300 with Wari -50. That gives 4 items and
             ' 100 + 400 + 300 - 50 = 750.
             DbFixture.Exec("insert into Sales(Day,SKey,ID,ComeTime,Goods,Num,Money,MenuSub,Wari,WariPo,Status) values('20240102',1,903,'2024/01/02 12:00:00','" & vbTab & "A" & vbTab & "B" & vbTab & "C','" & vbTab & "1" & vbTab & "2" & vbTab & "1','" & vbTab & "100" & vbTab & "200" & vbTab & "300','" & vbTab & "（なし）" & vbTab & "（なし）" & vbTab & "（なし）',-50,0,0)")
             ' This order has D 3×500 = 1500 with MenuSub 大, shown as D（大）. Together with the
             ' other order the total is 2,250.
             DbFixture.Exec("insert into Sales(Day,SKey,ID,ComeTime,Goods,Num,Money,MenuSub,Wari,WariPo,Status) values('20240101',1,903,'2024/01/01 12:00:00','" & vbTab & "D','" & vbTab & "3','" & vbTab & "500','" & vbTab & "大',0,0,0)")
             DbFixture.Exec("delete from DM_Cust where ID=903")
             DbFixture.Exec("insert into DM(Moku,Date,Method,Jyo) values('新春','2024/01/05 10:00:00',0,'全員')")
             ' Each DM_Cust row takes the max DMID right after its DM insert, so it links 903 to
             ' the mailing just added. The newer mailing (Method 1, 夏) is listed first as メール送信,
             ' and Method 0 as 郵送.
             DbFixture.Exec("insert into DM_Cust(DMID,ID) values(" & DbFixture.Scalar("select max(DMID) from DM") & ",903)")
             DbFixture.Exec("insert into DM(Moku,Date,Method,Jyo) values('夏','2024/07/05 10:00:00',1,'')")
             DbFixture.Exec("insert into DM_Cust(DMID,ID) values(" & DbFixture.Scalar("select max(DMID) from DM") & ",903)")
             ' SalesData is set to the 20240101 order (one item) before the form opens. The check
             ' after the grid selection can then show that picking another order did not replace
             ' it.
             SalesData = New clsSales("20240101", 1)
             Dim f As frmCust = OpenCust(903)
             Try
                 f.sstMain.SelectedIndex = 1
                 Assert.Equal(2, f.dgvSales.Rows.Count)
                 ' 新しい順: 4品 750円 (割引 -50)、3品 1500円
                 Assert.Equal(4S, f.dgvSales.Item(2, 0).Value)
                 Assert.Equal(750D, f.dgvSales.Item(3, 0).Value)
                 Assert.Equal(3S, f.dgvSales.Item(2, 1).Value)
                 Assert.Equal(1500D, f.dgvSales.Item(3, 1).Value)
                 Assert.Equal("\2,250", f.lblRui.Text)
                 Assert.Equal(4, f.lsvGoods.Items.Count)     ' 3品 + サービス割引
                 ' Selecting the older order's row changes the goods list to that order's single
                 ' line.
                 f.dgvSales.CurrentCell = f.dgvSales.Item(1, 1)
                 Assert.Equal(1, f.lsvGoods.Items.Count)
                 Assert.Equal("D（大）", f.lsvGoods.Items(0).Text)
                 f.dgvSales.CurrentCell = f.dgvSales.Item(1, 0)
                 Assert.Equal(1, SalesData.Goods.Count(Function(g) g <> Nothing))   ' 一覧で選んだ注文は SalesData (ボードの注文) を変えない

                 f.sstMain.SelectedIndex = 2
                 Assert.Equal(2, f.dgvDM.Rows.Count)
                 Assert.Equal("夏", f.dgvDM.Item(2, 0).Value)
                 Assert.Equal("メール送信", f.dgvDM.Item(3, 0).Value)
                 Assert.Equal("郵送", f.dgvDM.Item(3, 1).Value)
             Finally
                 f.Dispose()
             End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub Cust_PictureFolderShowDelete()
        OnUi(Sub()
             NewCust(905, "0311110905")
             ' The folder name includes the process id so that separate test runs do not share it.
             Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "deli-pic-" & Process.GetCurrentProcess().Id)
             ' The picture file name is the customer ID padded to 8 digits: 905 gives
             ' 00000905.bmp.
             Dim file As String = IO.Path.Combine(dir, "00000905.bmp")
             Dim f As frmCust = OpenCust(905)
             Try
                 ' 画像タブの「設定」で保存先フォルダを決めると、フォルダができる
                 f.sstMain.SelectedIndex = 3
                 ' Answer runs the button and passes the frmCustPicSet dialog to the callback,
                 ' which sets the path and presses OK.
                 Answer(AddressOf f.btnSet.PerformClick, Sub(d)
                                                             CType(d, frmCustPicSet).txtPath.Text = dir
                                                             CType(d, frmCustPicSet).cmdOk.PerformClick()
                                                         End Sub)
                 Assert.True(IO.Directory.Exists(dir))
                 ' そのフォルダの顧客番号の画像をタブに出す
                 Using b As New Bitmap(30, 20)
                     b.Save(file, Imaging.ImageFormat.Bmp)
                 End Using
                 ' Leaving the picture tab and coming back makes it look in the folder again and
                 ' pick up the bitmap saved above.
                 f.sstMain.SelectedIndex = 0
                 f.sstMain.SelectedIndex = 3
                 Assert.Equal(New Size(30, 20), f.picDraw.Image.Size)
                 ' 削除して保存するとファイルも消える
                 f.btnDel.PerformClick()
                 f._cmdOk_1.PerformClick()
                 Assert.False(IO.File.Exists(file))
             Finally
                 f.Dispose()
             End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub Cust_PointChangeBehindLogin()
        OnUi(Sub()
             NewCust(904, "0311110904")
             SaveSetting("Deli_taro", "SET", "ROOTPASS", "1234")
             blnRootLogin = False
             CurrentID = 904
             Dim strPoint As String = Nothing
             ' 配達状況の「顧客詳細」と同じく顧客情報をダイアログで開き、その中でログインとポイント変更をする
             OnDialog("frmCust", Sub(c)
                                     Dim f As frmCust = CType(c, frmCust)
                                     OnDialog("frmLogin", Sub(d)
                                                              CType(d, frmLogin).txtPass.Text = "1234"
                                                              CType(d, frmLogin).cmdOk.PerformClick()
                                                              OnDialog("frmPointChange", Sub(p)
                                                                                             CType(p, frmPointChange).txtNew.Text = "250"
                                                                                             CType(p, frmPointChange).cmdOk.PerformClick()
                                                                                         End Sub)
                                                          End Sub)
                                     f.cmdPointChange.PerformClick()
                                     strPoint = f.txtPoint.Text
                                     f._cmdOk_0.PerformClick()
                                 End Sub)
             Forms.frmCust.ShowDialog()
             Assert.True(blnRootLogin)
             Assert.Equal("250", strPoint)
             Assert.Equal(250, DbFixture.Scalar("select Poi from Cust where ID=904"))
             ' blnRootLogin is global, so it is cleared again for later tests.
             blnRootLogin = False
             End Sub)
    End Sub

    <Fact>
    Public Sub Login_RefusedWithoutKeptPassword()
        OnUi(Sub()
             SaveSetting("Deli_taro", "SET", "ROOTPASS", "")
             blnRootLogin = False
             Dim refused As Boolean = False
             OnDialog("frmLogin", Sub(d)
                                      CType(d, frmLogin).txtPass.Text = ""
                                      ' The MessageBox watcher is set up inside the login
                                      ' callback, before cmdOk, because that click opens the box
                                      ' modally.
                                      OnDialog("MessageBoxForm", Sub(m)
                                                                     refused = True
                                                                     m.Close()
                                                                 End Sub)
                                      CType(d, frmLogin).cmdOk.PerformClick()
                                  End Sub)
             Forms.frmLogin.ShowDialog()
             Assert.True(refused)
             Assert.False(blnRootLogin)
             End Sub)
    End Sub

    ''' <summary>各タブの設定を変えて OK し、開き直すとその値が出る。表示器はその場で LD/TEXT を出す。</summary>
    <Fact>
    Public Sub Settei_EachTabSavedAndReloaded_DisplayShowsText()
        OnUi(Sub()
             ' POS_DEVICE_DIR sends the display's output to a temp folder. The assert below reads
             ' DeliLD.txt from that folder for "DisplayText WELCOME".
             Dim ldDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "deli-ld-" & Process.GetCurrentProcess().Id)
             IO.Directory.CreateDirectory(ldDir)
             Environment.SetEnvironmentVariable("POS_DEVICE_DIR", ldDir)
             ' LD USE starts at 0, so the display output comes only from choosing _optLD_1 on this
             ' screen.
             SaveSetting("Deli_taro", "LD", "USE", "0")
             Dim f As New frmSettei
             f.Show()
             f.optHasu_2.Checked = True                  ' 注文受付
             f._optSort_1.Checked = True
             f.cboSort.SelectedIndex = 1
             f._optShinko_2.Checked = True               ' 進捗管理
             f._optNohin_2.Checked = True                ' 印刷
             f._optMemo_1.Checked = True
             f.upnMemo.Value = 3
             f.sstSettei.SelectedIndex = 3               ' レジ連動
             f._optRegiSet_1.Checked = True
             f._optRegi_2.Checked = True
             f.chkRegi.Checked = True
             ' The reload asserts expect COM1 and 300 in the port and speed boxes, and REGI_S
             ' reads 300. These values come from this default button, since the test sets neither
             ' box itself.
             f.cmdDefault.PerformClick()
             f._optLD_1.Checked = True                   ' ディスプレイ
             f.txtLD.Text = "WELCOME"
             f.txtURL.Text = "http://127.0.0.1/map?q="   ' 地図
             f.txtEtc.Text = "abc"                       ' 個別設定
             f._cmdOk_0.PerformClick()
             f.Dispose()

             Assert.Contains("DisplayText WELCOME", IO.File.ReadAllText(IO.Path.Combine(ldDir, "DeliLD.txt")))
             Assert.Equal("2", GetSetting("Deli_taro", "SET", "HASU"))
             Assert.Equal("12", GetSetting("Deli_taro", "SET", "REGI"))
             Assert.Equal("300", GetSetting("Deli_taro", "SET", "REGI_S"))
             ' A new frmSettei is built so every value shown comes from the stored settings, not
             ' from the first form's controls.
             f = New frmSettei
             f.Show()
             Try
                 Assert.True(f.optHasu_2.Checked)
                 Assert.True(f._optSort_1.Checked)
                 Assert.Equal(1, f.cboSort.SelectedIndex)
                 Assert.True(f._optShinko_2.Checked)
                 Assert.True(f._optNohin_2.Checked)
                 Assert.True(f._optMemo_1.Checked)
                 Assert.Equal(3D, f.upnMemo.Value)
                 Assert.True(f._optRegiSet_1.Checked)
                 Assert.True(f._optRegi_2.Checked)
                 Assert.True(f.chkRegi.Checked)
                 Assert.Equal("COM1", f.cboPort.Text)
                 Assert.Equal("300", f.cboSpeed.Text)
                 Assert.True(f._optLD_1.Checked)
                 Assert.Equal("WELCOME", f.txtLD.Text)
                 Assert.Equal("http://127.0.0.1/map?q=", f.txtURL.Text)
                 Assert.Equal("abc", f.txtEtc.Text)
             Finally
                 f._cmdOk_1.Enabled = False
                 f.Dispose()
                 ' LD USE is set back to 0 so later tests do not write to the display.
                 SaveSetting("Deli_taro", "LD", "USE", "0")
             End Try
             End Sub)
    End Sub
End Class
