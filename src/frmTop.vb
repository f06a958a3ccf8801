''' <summary>
''' Lists orders in a grid and shows the selected order's lines and customer in a side panel, as a
''' child of the MDI parent form. Re_View queries Sales joined with Cust and fills a DataTable whose
''' KEY column is the order's Day followed by its SKey. It binds that table to dgvMain through
''' init_dgv's columns, reapplies the saved sort, and then inserts an icon column at index 2 that
''' every later column index in the class counts on. DetailView takes one such key, loads SalesData
''' and CustomerData, and fills lsvOrder and the labels. Me.Tag carries the key of the order on
''' show, while btnStatus.Tag and dgvMain.Tag keep keys used to select the same row again after a
''' rebuild or sort.
''' </summary>
Friend Class frmTop
    Inherits System.Windows.Forms.Form

    Dim lsvOrderSorter As ListViewItemComparer

    ''' <summary>
    ''' Seven back colours indexed by rank 0 to 6, filled in Load: ranks 1 to 6 map to COLOR_S
    ''' through COLOR_Z and rank 0 to COLOR_N. Re_View and the header-click handler index it with
    ''' each row's KEY2 value.
    ''' </summary>
    Dim syColor(6) As System.Drawing.Color

    ''' <summary>
    ''' Two order keys: RowEnter moves the entry at index 1 to index 0 before storing the newly
    ''' entered row's key at index 1, so the pair holds the previous and the current row.
    ''' </summary>
    Dim strSortDayKey(1) As String

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Creating this form attaches it to the application's MDI parent form and shows that
        ' parent.
        Me.MdiParent = My.Forms.frmMDI
        My.Forms.frmMDI.Show()
    End Sub

    Private Sub frmTop_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The list is rebuilt on each activation, so changes made in other forms show up when the
        ' user returns here.
        Call Re_View()
    End Sub


    ' Mono binds the grid again once the form is shown, which drops the icon column's images
    ' and colours set by the first rebuild, so the list is rebuilt once more here.
    Private Sub frmTop_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Call Re_View()
    End Sub

    Private Sub frmTop_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' F1 on this form opens the given topic of HELP_FILE_NAME.
        Dim ref As New HelpProvider
        ref.HelpNamespace = HELP_FILE_NAME
        ref.SetHelpNavigator(Me, HelpNavigator.Topic)
        ref.SetShowHelp(Me, True)
        ref.SetHelpKeyword(Me, "310_60_sousa.htm")

        ' A SORT setting of 1 turns on sorting of the order-line list, ascending when SORT_VALUE
        ' is 0 and descending otherwise.
        If GetSetting("Deli_taro", "SET", "SORT", 0) = 1 Then
            'ソート
            If GetSetting("Deli_taro", "SET", "SORT_VALUE", 0) = 0 Then
                'ListViewのソート順を昇順にする
                Me.lsvOrder.Sorting = System.Windows.Forms.SortOrder.Ascending
            Else
                'ListViewのソート順を降順にする
                Me.lsvOrder.Sorting = System.Windows.Forms.SortOrder.Descending
            End If
            'ListViewをソートする
            Me.lsvOrder.Sort()
        End If
        ' Index equals rank, so a rank computed in Re_View picks its colour directly; rank 0 is
        ' the only one that gets COLOR_N.
        syColor(1) = COLOR_S
        syColor(2) = COLOR_A
        syColor(3) = COLOR_B
        syColor(4) = COLOR_C
        syColor(5) = COLOR_D
        syColor(6) = COLOR_Z
        syColor(0) = COLOR_N

        cmdMap.Text = "概略地図"
    End Sub

    ''' <summary>
    ''' Rebuilds the whole grid from the database and then refreshes the detail panel. It runs on
    ''' activation, on first show, and after every dialog or deletion that can change orders.
    ''' </summary>
    Public Sub Re_View()
        Dim strWk As String
        Dim strWk2 As String
        ' Indexed by the Sales Status value, so only Status 0 to 3 have text. Status 0 shows as
        ' "4:完了". The first character of this text later picks the row's icon.
        Dim aryStatus() As String = New String(4) {}
        Dim cntAll As Short

        Dim strKake As String
        Dim i As Short
        Dim IsOk As Boolean
        Dim bRank As Integer
        ' Appended to the status text for on-account orders, e.g. Status 3 with Kake true gives
        ' "3:未収-掛売".
        strKake = "-掛売"
        aryStatus(1) = "1:受付"
        aryStatus(2) = "2:出発"
        aryStatus(3) = "3:未収"
        aryStatus(0) = "4:完了"


        ' The legend labels use the same colours as syColor, but in label order S, A, B, C, D, Z,
        ' then N.
        _lblRankColor_0.ForeColor = COLOR_S
        _lblRankColor_1.ForeColor = COLOR_A
        _lblRankColor_2.ForeColor = COLOR_B
        _lblRankColor_3.ForeColor = COLOR_C
        _lblRankColor_4.ForeColor = COLOR_D
        _lblRankColor_5.ForeColor = COLOR_Z
        _lblRankColor_6.ForeColor = COLOR_N

        'dgvのデータグリッドビューの定義

        Call init_dgv()


        Dim dT As DataTable
        Dim dC As DataColumn
        Dim dR As DataRow

        ' A new table is built on each call. Its column names must match the DataPropertyName
        ' values set in init_dgv, or the bound grid columns stay empty.
        dT = New DataTable
        dT.Clear()
        dT.Rows.Clear()

        dC = New DataColumn
        dC.DataType = Type.GetType("System.String")
        ' Hidden order key, the Day value followed by SKey without padding. DetailView and the
        ' delete code split it back as the first 8 characters and the rest.
        dC.ColumnName = "KEY"
        dT.Columns.Add(dC)

        dC = New DataColumn
        dC.DataType = Type.GetType("System.Int16")
        ' Hidden rank 0 to 6, used as the index into syColor for the icon cell's back colour.
        dC.ColumnName = "KEY2"
        dT.Columns.Add(dC)

        dC = New DataColumn
        dC.DataType = Type.GetType("System.String")
        dC.ColumnName = "COL2" '「ｽﾃｰﾀｽ」は、(Kake)
        dT.Columns.Add(dC)


        dC = New DataColumn
        dC.DataType = Type.GetType("System.String")
        ' Shown order number: Day without its first four characters, then SKey padded to three
        ' digits, so SKey 7 ends in "007".
        dC.ColumnName = "COL3" '「注文No」は、(Day)(Skey)
        dT.Columns.Add(dC)

        dC = New DataColumn
        dC.DataType = Type.GetType("System.String")
        dC.ColumnName = "COL4" '「お客様名は、(Name)
        dT.Columns.Add(dC)


        dC = New DataColumn
        dC.DataType = Type.GetType("System.String")
        dC.ColumnName = "COL5" '「注文受付は、(ComeTime)
        dT.Columns.Add(dC)

        dC = New DataColumn
        dC.DataType = Type.GetType("System.String")
        dC.ColumnName = "COL6" '「時間指定は、(YoTime)
        dT.Columns.Add(dC)

        dC = New DataColumn
        dC.DataType = Type.GetType("System.String")
        dC.ColumnName = "COL7" '「出前出発は、(DeliTIme)
        dT.Columns.Add(dC)

        dC = New DataColumn
        dC.DataType = Type.GetType("System.String")
        dC.ColumnName = "COL8" '「出前完了は、(DeliEndTime)
        dT.Columns.Add(dC)

        dC = New DataColumn
        dC.DataType = Type.GetType("System.String")
        dC.ColumnName = "COL9" '「容器回収は、(OkeTime)
        dT.Columns.Add(dC)

        ' Closes any readers left open by an earlier call. Errors from readers that are not open
        ' are ignored.
        Try
            pRS.Close()
            pRS2.Close()
        Catch ex As Exception
        End Try

        ' Counts only orders received today; cntAll counts every row read.
        Dim cnt As Short
        cnt = 0
        With SalesData
            'シンプル注文 T
            strWk = "select Cust.Num , *  from Sales LEFT OUTER JOIN Cust ON Sales.ID=Cust.ID " & _
                " where (Sales.Status > 0)or(" & GetEiTimeSQL() & ")"

            ' Cust.Num is the first selected column, so pRS(0) below is that field. The outer join
            ' keeps sales whose customer row no longer exists, with null Cust fields.
            sqlCom.CommandText = strWk
            Try
                pRS = sqlCom.ExecuteReader

                If pRS.HasRows Then


                    Do While pRS.Read

                        ' The Status value indexes aryStatus directly.
                        i = pRS("Status")
                        If pRS("Kake") = True Then
                            strWk2 = aryStatus(i) & strKake
                        Else

                            strWk2 = aryStatus(i)

                        End If
                        '-------------------------------
                        dR = dT.NewRow

                        ' No padding here, unlike COL3, so the key is exactly Day & SKey as
                        ' stored.
                        dR("KEY") = pRS("Day") & CStr(pRS("SKey"))
                        dR("COL2") = strWk2
                        dR("COL3") = pRS("Day").substring(4) & Format(pRS("Skey"), "000")

                        'ランク
                        If IsDBNull(pRS("NameKana")) Then
                            '顧客の削除された
                            dR("COL4") = "削除されています"
                            ' A missing customer row gets rank 6.
                            bRank = 6
                        Else
                            ' Name is preferred. It falls back to NameKana when Name is null or
                            ' empty, since comparing a string to Nothing is true for "".
                            IsOk = True
                            If IsDBNull(pRS("Name")) Then IsOk = False
                            If IsOk AndAlso pRS("Name") = Nothing Then IsOk = False
                            If IsOk Then
                                dR("COL4") = pRS("Name")
                            Else
                                dR("COL4") = pRS("NameKana")
                            End If
                            ' Rank1 from 1 to 6 is used as it stands. Otherwise the rank is 0 when
                            ' Cust.Num is 0 and 6 for any other Num, e.g. Rank1 0 with Num 5 gives
                            ' 6 and COLOR_Z.
                            If pRS("Rank1") >= 1 And pRS("Rank1") <= 6 Then
                                bRank = pRS("Rank1")
                            Else
                                If pRS(0) = 0 Then
                                    bRank = 0
                                Else
                                    bRank = 6
                                End If

                            End If
                        End If
                        dR("KEY2") = bRank

                        ' Receive time as month/day hour:minute. The other time columns are
                        ' formatted by DateToTimeView2 and DateToTimeView.
                        dR("COL5") = Format(pRS("ComeTime"), "MM/dd HH:mm")
                        dR("COL6") = DateToTimeView2(pRS("YoTime"))
                        dR("COL7") = DateToTimeView(pRS("DeliTime"))
                        dR("COL8") = DateToTimeView(pRS("DeliEndTime"))
                        dR("COL9") = DateToTimeView(pRS("OkeTime"))

                        cntAll = cntAll + 1

                        ' Both dates are formatted with the same pattern, so an order counts as
                        ' today's when the strings match.
                        If Format(pRS("ComeTime"), "YY/MM/dd") = Format(DateTime.Parse(Now), "YY/MM/dd") Then
                            cnt = cnt + 1
                        End If

                        dT.Rows.Add(dR)
                    Loop
                End If
                ' Reached only when the query and loop finish without an exception.
                Deliclient.frmMDI.StatusBar1.Items(2).Text = "本日の注文件数：" & cnt
            Catch ex As Exception
                ' The error text is followed by the name of this method's caller, taken from stack
                ' frame 1.
                DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
            Finally

                pRS.Close()

            End Try

        End With

        Console.WriteLine("--INIT--------------------------------------------")
        ' Binding happens after init_dgv has defined the columns, so rows fill them by
        ' DataPropertyName and no extra columns are generated.
        Me.dgvMain.DataSource = dT

        'ソート入れ
        Dim sortKy As Int16 = GetSetting("Deli_taro", "SET", "SORTKEY", "0")
        ' SORT_AZ holds a SortOrder value saved by the header-click handler: 1 gives ascending,
        ' and anything else, including the default 2, gives descending.
        Dim ListSortDirecction As New System.ComponentModel.ListSortDirection

        If GetSetting("Deli_taro", "SET", "SORT_AZ", 2) = 1 Then
            ListSortDirecction = System.ComponentModel.ListSortDirection.Ascending
        Else
            ListSortDirecction = System.ComponentModel.ListSortDirection.Descending
        End If
        ' SORTKEY 0 means no saved sort. The index refers to the ten bound columns, because the
        ' icon column is not inserted yet.
        If sortKy <> 0 Then dgvMain.Sort(dgvMain.Columns(sortKy), ListSortDirecction)


        'ここでイメージカラムの追加（それまではNG　dataGridView使用時）
        Dim imgColumn = New DataGridViewImageColumn()
        imgColumn.Name = ""
        imgColumn.ValuesAreIcons = False
        imgColumn.Description = "イメージ"
        imgColumn.Width = 38
        ' Insertion at index 2 moves ステータス to 3, 注文No to 4 and お客様名 to 5. The icon loop, deletion
        ' prompt, uncollected-order lists and Resize all use those shifted indexes.
        Me.dgvMain.Columns.Insert(2, imgColumn)

        ' With no order chosen yet, the first row's key becomes the order to show.
        If Me.dgvMain.Rows.Count > 0 Then
            If Me.Tag = Nothing Then

                Me.Tag = Me.dgvMain.Item(0, 0).Value
            End If
        End If
        ' For each row, the status digit picks the icon and the rank picks its colour, e.g. "3:未収"
        ' gives imlBig image 2. The row whose key matches btnStatus.Tag becomes current again.
        For i = 0 To Me.dgvMain.Rows.Count - 1
            cnt = CStr(Microsoft.VisualBasic.Left(CStr(Me.dgvMain.Item(3, i).Value), 1))
            Me.dgvMain.Item(2, i).Value = Me.imlBig.Images(cnt - 1)
            Me.dgvMain.Item(2, i).Style.BackColor = syColor(Me.dgvMain.Item(1, i).Value)
            If Me.btnStatus.Tag = Me.dgvMain.Item(0, i).Value Then
                Me.dgvMain.CurrentCell = Me.dgvMain.Rows.Item(i).Cells(3)
            End If

        Next

        ' Order commands are usable only when the grid has rows.
        If dgvMain.Rows.Count > 0 Then
            Me.btnPreView.Enabled = True
            Me.btnPrint.Enabled = True
            Me.btnChange.Enabled = True
            Me.btnDel.Enabled = True
            Me.cmdDetail.Enabled = True
            Me.btnStatus.Enabled = True
            Me.cmdMap.Enabled = True
            Me.cmdDetail.BackColor = System.Drawing.ColorTranslator.FromOle(&H80C0FF)
            Me.cmdMap.BackColor = System.Drawing.ColorTranslator.FromOle(&H80C0FF)

            Me.dgvMain.Enabled = True
            Me.lsvOrder.Enabled = True


            'OK
            If Me.dgvMain.CurrentCellAddress.Y >= 0 Then
                Try
                    DetailView(Me.Tag)
                Catch ex As Exception
                    DetailView(Me.dgvMain.Item(0, 0).Value)
                End Try

            End If
        Else
            ' With no orders, commands are disabled and every detail field is cleared.
            Me.btnPreView.Enabled = False
            Me.btnPrint.Enabled = False
            Me.btnChange.Enabled = False
            Me.btnDel.Enabled = False
            Me.cmdDetail.Enabled = False
            Me.btnStatus.Enabled = False
            Me.cmdMap.Enabled = False
            Me.cmdDetail.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            Me.cmdMap.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)

            Me.dgvMain.Enabled = False
            Me.lsvOrder.Enabled = False
            Me.lblName.Text = vbNullString
            Me.lblAddress.Text = vbNullString
            Me.lblBuilding.Text = vbNullString
            Me.lblTel.Text = vbNullString
            Me.lblEtc.Text = vbNullString
            lsvOrder.Items.Clear()
            Me.lblStaff.Text = vbNullString
            Me.lblSitei.Text = vbNullString
            Me.lblTotal.Text = vbNullString
            Me.lblNum.Text = vbNullString

        End If
    End Sub

    ''' <summary>
    ''' Returns the grid to an unbound, read-only, single full-row selection state and defines the
    ''' ten bound columns in a fixed order. Re_View calls it before each binding, so old rows and
    ''' the earlier icon column are dropped.
    ''' </summary>
    Sub init_dgv()

        With Me.dgvMain
            .DataSource = Nothing
            .Columns.Clear()
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeRows = False
            .MultiSelect = False
            .ReadOnly = True
            .RowHeadersVisible = False
            .SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
            .RowTemplate.Height = 34
            .RowsDefaultCellStyle.BackColor = Color.ForestGreen
            .ForeColor = Color.White

            Dim fontBold As Font
            fontBold = New Font(.Font, FontStyle.Bold)
            .Font = fontBold

            'table layout
            Dim column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
            column1.DataPropertyName = "KEY"
            column1.Name = "KEY"
            ' The key columns are hidden below; width 5 is the smallest a column takes.
            column1.Width = 5

            Dim column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
            column2.DataPropertyName = "KEY2"
            column2.Name = "KEY2"
            column2.Width = 5

            Dim column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
            column3.DataPropertyName = "COL2"
            column3.Name = "ステータス"
            column3.Width = 80

            Dim column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
            column4.DataPropertyName = "COL3"
            column4.Name = "注文No"
            column4.Width = 74

            Dim column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
            column5.DataPropertyName = "COL4"
            column5.Name = "お客様名"

            ' Uses the same formula as Resize, so the name column takes the width the fixed
            ' columns leave over.
            column5.Width = dgvMain.Width - 622

            Dim column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
            column6.DataPropertyName = "COL5"
            column6.Name = "注文受付"
            column6.Width = 82 'ヘッダ・文字列のサイズに合わせる

            Dim column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
            column7.DataPropertyName = "COL6"
            column7.Name = "時間指定"
            column7.Width = 82 'ヘッダ・文字列のサイズに合わせる

            Dim column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
            column8.DataPropertyName = "COL7"
            column8.Name = "出前出発"
            column8.Width = 82

            Dim column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
            column9.DataPropertyName = "COL8"
            column9.Name = "出前完了"
            column9.Width = 82 'ヘッダ・行数が多い時の文字列幅

            Dim column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
            column10.DataPropertyName = "COL9"
            column10.Name = "容器回収"
            column10.Width = 82 'ヘッダ・行数が多い時の文字列幅

            .Columns.AddRange(New DataGridViewColumn() {column1, column2, column3, column4, column5, column6, column7, column8, column9, column10})

            ' The two key columns stay in the grid for lookups by index but are not shown.
            .Columns.Item(0).Visible = False
            .Columns.Item(1).Visible = False

            ' Alignments are stored on the column objects, so they move with their columns when
            ' the icon column is inserted later.
            .Columns.Item(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Item(1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Item(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Item(3).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Item(4).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Item(5).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Item(6).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Item(7).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Item(8).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Item(9).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns.Item(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Item(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Item(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Item(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Item(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Item(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Item(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Item(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Item(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Item(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With
    End Sub


    Private Sub DetailView(ByVal pDayKey As String)

        Dim i As Short
        Dim strWk As String
        Dim strWkS As String
        Dim decTotal As Decimal
        Dim iWkNum As Short

        ' Splits the key back into the 8-character Day and the SKey that follows it.
        SalesData.GetData(Microsoft.VisualBasic.Left(pDayKey, 8), Mid(pDayKey, 9))

        lsvOrder.Items.Clear()

        decTotal = 0
        i = 1
        'ここからの部分が不安定デバック確認
        Do While True
            strWk = SalesData.Goods(i)
            If strWk = vbNullString Then Exit Do
            ' "（なし）" means no sub-menu. Otherwise the sub-menu is added to the item name in
            ' full-width parentheses.
            If SalesData.MenuSub(i) = "（なし）" Then
                strWkS = vbNullString
            Else
                strWkS = "（" & SalesData.MenuSub(i) & "）"
            End If
            ' Image 0 marks goods lines; discounts use images 1 and 2.
            With lsvOrder.Items.Add((strWk & strWkS), 0)
                .SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, CStr(SalesData.Num(i))))
                .SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Strings.Format(SalesData.Money(i), "\\#,0")))
            End With
            iWkNum = iWkNum + SalesData.Num(i)
            decTotal = decTotal + (SalesData.Money(i) * SalesData.Num(i))

            If i >= 50 Then
                Exit Do
            End If
            i = i + 1
        Loop

        ' A service discount row appears only when Wari is negative, with its percentage in the
        ' label when WariPar is positive.
        If SalesData.Wari < 0 Then
            If SalesData.WariPar > 0 Then
                With lsvOrder.Items.Add("サービス割引（" & SalesData.WariPar & "%）", 1)
                    .SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, 1))
                    .SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Strings.Format(SalesData.Wari, "\\#,0")))
                End With

            Else
                With lsvOrder.Items.Add("サービス割引", 1)
                    .SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, 1))
                    .SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Strings.Format(SalesData.Wari, "\\#,0")))
                End With

            End If
        End If

        ' A point discount row appears only when WariPo is negative.
        If SalesData.WariPo < 0 Then

            With lsvOrder.Items.Add("ポイント割引", 2)
                .SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, 1))
                .SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Strings.Format(SalesData.WariPo, "\\#,0")))
            End With

        End If

        ' The count covers goods lines only; discount rows are not added.
        lblNum.Text = CStr(iWkNum)

        decTotal = CDec(decTotal) + CDec(SalesData.Wari) + CDec(SalesData.WariPo)

        lblTotal.Text = Strings.Format(decTotal, "\\#,0")

        ' ID -1 marks an order whose customer was deleted: its fields are cleared and customer,
        ' map, status and print commands are turned off.
        CurrentID = SalesData.ID
        If CurrentID = -1 Then
            lblName.Text = "削除されています"
            lblAddress.Text = vbNullString
            lblBuilding.Text = vbNullString
            lblTel.Text = vbNullString
            lblStaff.Text = vbNullString
            lblZip.Text = vbNullString
            lblSitei.Text = vbNullString
            lblEtc.Text = vbNullString
            cmdDetail.Enabled = False
            cmdMap.Enabled = False
            btnStatus.Enabled = False
            cmdDetail.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            cmdMap.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)

            btnPreView.Enabled = False
            btnPrint.Enabled = False
            btnChange.Enabled = False
            mnuCustView.Enabled = False
            mnuMap.Enabled = False
        Else
            ' Name falls back to NameKana as in Re_View. Phone and staff come from the sale
            ' record, not the customer.
            CustomerData.GetData(CurrentID)

            With CustomerData
                If .Name = Nothing Then
                    lblName.Text = .NameKana
                Else
                    lblName.Text = .Name
                End If
                lblAddress.Text = .ShiKu & .Banchi
                lblBuilding.Text = .Building
                lblTel.Text = SalesData.Tel
                lblStaff.Text = SalesData.StaffOrder
                lblZip.Text = .Zip
                lblEtc.Text = .Etc

            End With


            ' "（なし）" means no separate delivery address, shown as the same as the customer's
            ' address.
            If SalesData.Sitei = "（なし）" Then
                lblSitei.Text = "住所と同じ"
            Else
                lblSitei.Text = SalesData.Sitei
            End If
            '住所が入っていて IDが-1以外の時は地図は有効にする
            cmdDetail.Enabled = True
            btnStatus.Enabled = True
            btnPreView.Enabled = True
            btnPrint.Enabled = True
            btnChange.Enabled = True
            ' The map button needs an address, since it searches by the address label's text.
            If lblAddress.Text = vbNullString Then
                cmdMap.Enabled = False
                cmdMap.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            Else
                cmdMap.Enabled = True
                cmdMap.BackColor = System.Drawing.ColorTranslator.FromOle(&H80C0FF)
            End If

        End If


    End Sub

    ''' <summary>
    ''' Stores the current row's key so the customer dialog and the rebuild that follows work on
    ''' that order.
    ''' </summary>
    Private Sub cmdDetail_Click(sender As Object, e As EventArgs) Handles cmdDetail.Click
        Me.Tag = dgvMain.Item(0, dgvMain.CurrentCellAddress.Y).Value
        Call frmCust.ShowDialog()
        ' Rebuilt here as well: Mono with no window manager raises no Activated after a dialog.
        Call Re_View()

    End Sub

    ''' <summary>
    ''' Me.Tag takes the clicked row for the status dialog, and btnStatus.Tag takes the current row
    ''' so Re_View can select it again.
    ''' </summary>
    Private Sub dgvMain_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMain.CellDoubleClick
        If e.RowIndex >= 0 Then
            Me.Tag = Me.dgvMain.Item(0, e.RowIndex).Value
            Me.btnStatus.Tag = Me.dgvMain.Item(0, Me.dgvMain.CurrentCellAddress.Y).Value()
            Call frmTopSub.ShowDialog()
            ' Rebuilt here as well: Mono with no window manager raises no Activated after a dialog.
            Call Re_View()
        End If
    End Sub

    ''' <summary>
    ''' After the grid sorts, the rows are reordered, so icons and colours are set again from each
    ''' row's own status and rank. The row last left, whose key RowLeave stored in dgvMain.Tag, is
    ''' selected again.
    ''' </summary>
    Private Sub dgvMain_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvMain.ColumnHeaderMouseClick
        Dim cnt As Int16
        Console.WriteLine("ColumnHeaderMouseClicke.RowIndex :" & Me.dgvMain.Tag)
        For i As Integer = 0 To Me.dgvMain.Rows.Count - 1
            cnt = CStr(Microsoft.VisualBasic.Left(CStr(Me.dgvMain.Item(3, i).Value), 1))
            Me.dgvMain.Item(2, i).Value = Me.imlBig.Images(cnt - 1)
            Me.dgvMain.Item(2, i).Style.BackColor = syColor(Me.dgvMain.Item(1, i).Value)
        Next

        For i As Integer = 0 To Me.dgvMain.Rows.Count - 1

            If Me.dgvMain.Tag = Me.dgvMain.Item(0, i).Value Then

                Me.dgvMain.CurrentCell = Me.dgvMain.Rows.Item(i).Cells(3)
                Exit For
            End If

        Next
        If Me.dgvMain.Rows.Count > 0 Then
            ' ColumnIndex minus 1 turns the on-screen index back into the bound-column index used
            ' by Re_View before the icon column exists. E.g. clicking お客様名 at 5 saves 4.
            SaveSetting("Deli_taro", "SET", "SORTKEY", CStr(e.ColumnIndex - 1))
            SaveSetting("Deli_taro", "SET", "SORT_AZ", CStr(Me.dgvMain.SortOrder))
        End If


        Console.WriteLine("current " & Me.dgvMain.Item(0, Me.dgvMain.CurrentCellAddress.Y).Value)
        Console.WriteLine("current " & Me.dgvMain.Item(0, Me.dgvMain.SelectedRows(0).Index).Value)

    End Sub

    ''' <summary>
    ''' Keeps the current order's key so a later Re_View restores the same row.
    ''' </summary>
    Private Sub dgvMain_Leave(sender As Object, e As EventArgs) Handles dgvMain.Leave
        If Me.dgvMain.Rows.Count > 0 Then
            Me.btnStatus.Tag = Me.dgvMain.Item(0, Me.dgvMain.CurrentCellAddress.Y).Value()
        End If
    End Sub

    ''' <summary>
    ''' The detail panel follows the selection: each row entered becomes Me.Tag and is shown at
    ''' once.
    ''' </summary>
    Private Sub dgvMain_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMain.RowEnter
        strSortDayKey(0) = strSortDayKey(1)
        strSortDayKey(1) = Me.dgvMain.Item(0, e.RowIndex).Value
        Me.Tag = Me.dgvMain.Item(0, e.RowIndex).Value
        Call DetailView(Me.dgvMain.Item(0, e.RowIndex).Value)
    End Sub

    ''' <summary>
    ''' Records the key of the row being left, which the header-click handler uses to select it
    ''' again after sorting.
    ''' </summary>
    Private Sub dgvMain_RowLeave(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMain.RowLeave
        Console.WriteLine("RowLeave " & Me.dgvMain.Item(3, e.RowIndex).Value)
        Me.dgvMain.Tag = Me.dgvMain.Item(0, e.RowIndex).Value
    End Sub

    ''' <summary>
    ''' With an address, the MAP/URL setting (or its built-in default) is followed by the
    ''' URL-encoded address and opened with the system's default handler.
    ''' </summary>
    Private Sub cmdMap_Click(sender As Object, e As EventArgs) Handles cmdMap.Click
        Dim strWk As String
        If lblAddress.Text = "" Then
            MsgBox("顧客情報に住所が入力されていないため、表示できません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "表示不可能")
        Else
            strWk = GetSetting("Deli_taro", "MAP", "URL", "http://www.google.co.jp/maphp?hl=ja&tab=wl&q=") & System.Web.HttpUtility.UrlEncode(lblAddress.Text)
            Process.Start(strWk)

        End If
    End Sub

    ''' <summary>
    ''' Sizes follow the MDI parent's window. On Error Resume Next skips any step that fails, e.g.
    ''' before the grid has its columns. Column 5 is お客様名 after the icon column is inserted.
    ''' </summary>
    Private Sub frmTop_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        On Error Resume Next
        dgvMain.Height = Deliclient.frmMDI.Height - dgvMain.Top - 85
        lsvOrder.Width = Deliclient.frmMDI.Width - 579  '940
        dgvMain.Width = Deliclient.frmMDI.Width - 165 '940
        lsvOrder.Columns.Item(0).Width = lsvOrder.Width - 153
        dgvMain.Columns.Item(5).Width = dgvMain.Width - 622
        picTotal.Left = Me.Width - 236
    End Sub

    Private Sub btnChange_Click(sender As Object, e As EventArgs) Handles btnChange.Click
        ' Changes the current order in a dialog, then rebuilds the list.
        Call frmOrderChange_t.ShowDialog()
        ' Rebuilt here as well: Mono with no window manager raises no Activated after a dialog.
        Call Re_View()
    End Sub

    ''' <summary>
    ''' Deletes the order in Me.Tag after confirmation. The prompt names the customer only when
    ''' Me.Tag matches the current row; otherwise it asks without a name.
    ''' </summary>
    Private Sub btnDel_Click(sender As Object, e As EventArgs) Handles btnDel.Click
        Dim strDay As String
        Dim strKey As String
        Dim strWk As String
        Dim i As Integer

        If dgvMain.CurrentCellAddress.Y < 0 Then

        Else
            strWk = vbNullString
            For i = 0 To Me.dgvMain.Rows.Count - 1
                If Me.Tag = Me.dgvMain.Item(0, dgvMain.CurrentCellAddress.Y).Value Then
                    strWk = "「" & Me.dgvMain.Item(5, dgvMain.CurrentCellAddress.Y).Value & "」様"
                    Exit For
                End If
            Next
            ' Same split as DetailView: Day is the first 8 characters and SKey is the rest.
            strDay = Microsoft.VisualBasic.Left(CStr(Me.Tag), 8)
            strKey = Mid(CStr(Me.Tag), 9)

            If MsgBox(strWk & "の注文を取り消しますか？", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "注文の取消確認") = MsgBoxResult.Yes Then
                ' Point records are undone first, but only when the shop uses points, the customer
                ' still exists and their point balance is not negative.
                If ShopData.S_P_Use = "1" And CurrentID <> -1 And CustomerData.Poi >= 0 Then
                    Point_Wari_Clear()
                    Point_Del()
                End If
                SalesData.DelData(strDay, strKey)
                Call SalesDel()
                ' An empty Me.Tag makes Re_View fall back to the first row's key.
                Me.Tag = ""
                Call Re_View()
            Else
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' For the document printer, the NOHIN setting picks the layout: empty or "0" gives Nohin, "1"
    ''' Nohin2, "2" Nohin3, and anything else Nohin4. frmPreview is loaded, printed and disposed
    ''' without being shown. For the receipt printer, a PRINT setting of "0" opens frmPrinterR's
    ''' dialog, and any other value prints at once.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        If dgvMain.Rows.Count = 0 Then
            MsgBox("印刷対象がありません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "印刷対象の未選択")
        Else
            If GetSetting("Deli_taro", "SET", "PRINTER", 0) = 0 Then
                'Nohinprinter selected

                If GetSetting("Deli_taro", "SET", "NOHIN", "") = Nothing Or GetSetting("Deli_taro", "SET", "NOHIN", "") = "0" Then
                    strPrint = "Nohin"
                ElseIf GetSetting("Deli_taro", "SET", "NOHIN", "") = "1" Then
                    strPrint = "Nohin2"
                ElseIf GetSetting("Deli_taro", "SET", "NOHIN", "") = "2" Then
                    strPrint = "Nohin3"
                Else
                    strPrint = "Nohin4"
                End If
                Call frmPreview.frmPreview_Load(sender, e)
                frmPreview.GoPrint(False)
                frmPreview.Dispose()

            Else
                'Rica230 Print
                If GetSetting("Deli_taro", "SET", "PRINT", "0") = "0" Then
                    Call frmPrinterR.ShowDialog()
                Else
                    Call frmPrinterR.frmPrinterR_Load(sender, e)
                    Call frmPrinterR.Go_Print()

                    Call frmPrinterR.Close()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Uses the same layout choice as printing but shows the preview dialog. Previews are refused
    ''' when the receipt printer is selected.
    ''' </summary>
    Private Sub btnPreView_Click(sender As Object, e As EventArgs) Handles btnPreView.Click
        If dgvMain.Rows.Count = 0 Then
            MsgBox("印刷対象がありません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "印刷対象の未選択")
        Else
            If GetSetting("Deli_taro", "SET", "PRINTER", 0) = 0 Then
                If GetSetting("Deli_taro", "SET", "NOHIN", "") = Nothing Or GetSetting("Deli_taro", "SET", "NOHIN", "") = "0" Then
                    strPrint = "Nohin"
                ElseIf GetSetting("Deli_taro", "SET", "NOHIN", "") = "1" Then
                    strPrint = "Nohin2"
                ElseIf GetSetting("Deli_taro", "SET", "NOHIN", "") = "2" Then
                    strPrint = "Nohin3"
                Else
                    strPrint = "Nohin4"
                End If
                Call frmPreview.ShowDialog()
            Else
                MsgBox("レシートプリンター選択時は、プレビューできません。", MsgBoxStyle.Exclamation)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The status dialog works on the selected row: its sale record is loaded into SalesData before
    ''' the dialog opens.
    ''' </summary>
    Private Sub btnStatus_Click(sender As Object, e As EventArgs) Handles btnStatus.Click
        Dim clmIndex As Short
        'Inputstatusupdate

        clmIndex = dgvMain.SelectedRows(0).Index
        If clmIndex < 0 Then
        Else
            Me.Tag = Me.dgvMain.Item(0, clmIndex).Value
            Me.btnStatus.Tag = Me.dgvMain.Item(0, Me.dgvMain.CurrentCellAddress.Y).Value()
            Call SalesData.GetData(Microsoft.VisualBasic.Left(Me.dgvMain.Item(0, CInt(clmIndex)).Value, 8), Mid(Me.dgvMain.Item(0, CInt(clmIndex)).Value, 9))
            Call frmTopSub.ShowDialog()
            ' Rebuilt here as well: Mono with no window manager raises no Activated after a dialog.
            Call Re_View()
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking an order line opens the order change dialog.
    ''' </summary>
    Private Sub lsvOrder_DoubleClick(sender As Object, e As EventArgs) Handles lsvOrder.DoubleClick
        If lsvOrder.SelectedItems.Count > 0 Then
            Call btnChange_Click(lsvOrder, New System.EventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Opens the status dialog for whatever order is current and rebuilds afterwards.
    ''' </summary>
    Private Sub mnuInput_Click(sender As Object, e As EventArgs) Handles mnuInput.Click
        Call frmTopSub.ShowDialog()
        ' Rebuilt here as well: Mono with no window manager raises no Activated after a dialog.
        Call Re_View()
    End Sub

    ''' <summary>
    ''' The menu items below call the matching button handlers, so both paths behave the same.
    ''' </summary>
    Private Sub mnuDel_Click(sender As Object, e As EventArgs) Handles mnuDel.Click
        Call btnDel_Click(sender, e)
    End Sub

    Private Sub mnuCustView_Click(sender As Object, e As EventArgs) Handles mnuCustView.Click
        Call cmdDetail_Click(sender, e)
    End Sub

    Private Sub mnuMap_Click(sender As Object, e As EventArgs) Handles mnuMap.Click
        Dim strWk As String
        If lblAddress.Text = "" Then
            MsgBox("顧客情報に住所が入力されていないため、表示できません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "表示不可能")
        Else
            strWk = GetSetting("Deli_taro", "MAP", "URL", "http://www.google.co.jp/maphp?hl=ja&tab=wl&q=") & System.Web.HttpUtility.UrlEncode(lblAddress.Text)
            Process.Start(strWk)

        End If
    End Sub

    Private Sub mnuPre_Click(sender As Object, e As EventArgs) Handles mnuPre.Click
        Call btnPreView_Click(sender, e)
    End Sub

    Private Sub mnuPrint_Click(sender As Object, e As EventArgs) Handles mnuPrint.Click
        Call btnPrint_Click(sender, e)
    End Sub

    Private Sub mnuChange_Click(sender As Object, e As EventArgs) Handles mnuChange.Click
        Call btnChange_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Collects the keys of rows whose status text starts with "3" (Status 3), each followed by a
    ''' comma, e.g. "K1,K2,". The list goes to pstrOkeList for the OKE_LIST preview.
    ''' </summary>
    Private Sub mnuOkePre_Click(sender As Object, e As EventArgs) Handles mnuOkePre.Click
        Dim i As Integer
        Dim strSday As String

        strSday = Nothing


        For i = 0 To Me.dgvMain.RowCount - 1

            If dgvMain.Item(3, i).Value.substring(0, 1) = "3" Then
                strSday = strSday & dgvMain.Item(0, i).Value & ","

            End If
        Next

        If strSday = Nothing Then
            MsgBox("未回収の注文はありません。", MsgBoxStyle.Exclamation)
        Else
            If GetSetting("Deli_taro", "SET", "PRINTER", 0) = 0 Then 'View
                strPrint = "OKE_LIST"

                pstrOkeList = strSday
                Call frmPreview.ShowDialog()
            Else
                MsgBox("レシートプリンター選択時は、プレビューできません。", MsgBoxStyle.Exclamation)

            End If
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        MsgBox(Me.dgvMain.Item(0, Me.dgvMain.CurrentCellAddress.Y).Value)
        MsgBox(Me.dgvMain.Item(1, Me.dgvMain.CurrentCellAddress.Y).Value)
        MsgBox(Me.dgvMain.Item(5, Me.dgvMain.CurrentCellAddress.Y).Value)


    End Sub

    ''' <summary>
    ''' Builds the same uncollected-order key list as the preview menu. It prints through frmPreview
    ''' without showing it, or through frmPrinterR when the receipt printer is selected.
    ''' </summary>
    Private Sub mnuOkePrint_Click(sender As Object, e As EventArgs) Handles mnuOkePrint.Click
        Dim i As Integer
        Dim strSday As String

        strSday = Nothing


        For i = 0 To Me.dgvMain.RowCount - 1

            If dgvMain.Item(3, i).Value.substring(0, 1) = "3" Then
                strSday = strSday & dgvMain.Item(0, i).Value & ","

            End If
        Next

        If strSday = Nothing Then
            MsgBox("未回収の注文はありません。", MsgBoxStyle.Exclamation)
        Else
            If GetSetting("Deli_taro", "SET", "PRINTER", 0) = 0 Then  'View
                strPrint = "OKE_LIST"
                pstrOkeList = strSday

                Call frmPreview.frmPreview_Load(sender, e)
                frmPreview.GoPrint(False)
                frmPreview.Dispose()


            Else
                If GetSetting("Deli_taro", "SET", "PRINT", "0") = "0" Then
                    Call frmPrinterR.ShowDialog()
                Else
                    Call frmPrinterR.frmPrinterR_Load(sender, e)
                    Call frmPrinterR.Go_Print()

                    Call frmPrinterR.Close()
                End If
            End If
        End If

    End Sub

End Class
