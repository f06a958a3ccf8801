Partial Friend Class frmCust
    Inherits System.Windows.Forms.Form

    '***************************************************
    '*　顧客画面のTAB別にデータを取得、表示する
    '***************************************************
    Private Sub sstMain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sstMain.SelectedIndexChanged
        '売上
        Dim TmpRui As Decimal
        Dim TmpMoney As Decimal
        Dim i As Short
        Dim udtSalesD As clsSales
        Dim ary() As String
        Dim pStr As String
        Dim intCnt As Integer
        Dim tblTmp As DataTable
        Dim colTmp As DataColumn
        Dim rowTmp As DataRow
        Dim TmpGoodsCount As Short
        Dim j As Short
        udtSalesD = New clsSales("00000000", 0)

        ' Only tabs 1, 2 and 3 load data here: tab 1 is the sales history, tab 2 is the DM history
        ' and tab 3 is the drawing picture. Any other index only releases udtSalesD.
        Select Case sstMain.SelectedIndex
            Case 1
                ' An empty grid acts as the "not loaded yet" flag, so coming back to the sales tab
                ' does not query again. init_dgv unbinds the grid, which empties it and makes the
                ' next selection reload.
                If dgvSales.Rows.Count = 0 Then
                    '売上
                    tblTmp = New DataTable
                    colTmp = New DataColumn
                    With colTmp
                        .DataType = System.Type.GetType("System.String")
                        .ColumnName = "KEY"
                    End With
                    tblTmp.Columns.Add(colTmp)
                    colTmp = New DataColumn
                    With colTmp
                        .DataType = System.Type.GetType("System.String")
                        .ColumnName = "OrderDate"
                    End With
                    tblTmp.Columns.Add(colTmp)
                    colTmp = New DataColumn
                    With colTmp
                        .DataType = System.Type.GetType("System.Int16")
                        .ColumnName = "Num"
                    End With
                    tblTmp.Columns.Add(colTmp)
                    colTmp = New DataColumn
                    With colTmp
                        .DataType = System.Type.GetType("System.Decimal")
                        .ColumnName = "Money"
                    End With
                    tblTmp.Columns.Add(colTmp)

                    '売上
                    pStr = "select * from Sales where (ID = '" & CurrentID & "')and(Status = 0) order by Day desc,SKey desc"
                    ' Reads every sale of the current customer with Status 0, newest first by Day
                    ' and then by SKey. Each sale row carries its items as tab-separated lists in
                    ' the Goods, Num, Money and MenuSub columns.
                    sqlCom.CommandText = pStr
                    Console.WriteLine("きた!")
                    Try
                        ' pRS is the shared reader. It is closed in Finally so that sqlCom can run
                        ' the next command.
                        pRS = sqlCom.ExecuteReader
                        If pRS.HasRows = True Then
                            Do While pRS.Read
                                rowTmp = tblTmp.NewRow
                                ' Re-dimensioning Goods for each row clears its 51 slots (0 to 50)
                                ' to Nothing. The totals loop below stops at the first empty slot,
                                ' so only this row's items are counted.
                                ReDim udtSalesD.Goods(50)
                                ' KEY glues Day and SKey together. dgvSales_RowStateChanged splits
                                ' it back into the first 8 characters and the rest, so Day must
                                ' always print as 8 characters. Example: Day 12345678 and SKey 7
                                ' give "123456787", which splits back into "12345678" and "7".
                                rowTmp("KEY") = pRS("Day") & CStr(pRS("SKey"))
                                rowTmp("OrderDate") = Format(pRS("ComeTime"), "yyyy/MM/dd HH:mm (ddd)")
                                Console.WriteLine(rowTmp("KEY"))

                                TmpGoodsCount = 0
                                TmpMoney = 0
                                ary = Nothing
                                ' The split starts reading at index 1, so field i of the stored
                                ' text lands in slot i and element 0 is skipped. Example: a tab,
                                ' then "A", a tab, then "B" splits to {"", "A", "B"}, giving
                                ' UBound 2, Goods(1) = A and Goods(2) = B.
                                ary = Split(pRS("Goods"), vbTab)
                                For i = 1 To UBound(ary)
                                    udtSalesD.Goods(i) = IIf(IsDBNull(ary(i)), Nothing, ary(i))
                                Next
                                ary = Nothing
                                ary = Split(pRS("Num"), vbTab)
                                For i = 1 To UBound(ary)
                                    udtSalesD.Num(i) = IIf(IsDBNull(ary(i)), Nothing, ary(i))
                                Next
                                ary = Nothing
                                ary = Split(pRS("Money"), vbTab)
                                For i = 1 To UBound(ary)
                                    udtSalesD.Money(i) = IIf(IsDBNull(ary(i)), Nothing, ary(i))
                                Next
                                ary = Nothing
                                ary = Split(pRS("MenuSub"), vbTab)
                                For i = 1 To UBound(ary)
                                    udtSalesD.MenuSub(i) = IIf(IsDBNull(ary(i)), Nothing, ary(i))
                                Next
                                ' A null discount counts as 0. Discounts are added to the total,
                                ' so they are kept as negative amounts; dgvSales_RowStateChanged
                                ' also lists them only when they are below 0.
                                udtSalesD.WariPo = IIf(IsDBNull(pRS("WariPo")), 0, pRS("WariPo"))
                                udtSalesD.Wari = IIf(IsDBNull(pRS("Wari")), 0, pRS("Wari"))
                                ' Item count is the sum of Num, and money is the sum of Money ×
                                ' Num, both over the filled slots. Example: 800 × 2 plus 500 × 1
                                ' gives a count of 3 and 2100.
                                For j = 1 To 50
                                    If udtSalesD.Goods(j) <> vbNullString Then
                                        TmpGoodsCount = TmpGoodsCount + udtSalesD.Num(j)
                                        TmpMoney = TmpMoney + udtSalesD.Money(j) * udtSalesD.Num(j)
                                    Else
                                        Exit For
                                    End If
                                Next
                                ' 合わせる
                                TmpMoney = TmpMoney + udtSalesD.Wari + udtSalesD.WariPo
                                ' Continuing that example, Wari of -100 and WariPo of -50 make the
                                ' row 1950. TmpRui is the running total over all rows, shown in
                                ' lblRui.
                                TmpRui = TmpRui + TmpMoney
                                rowTmp("Num") = TmpGoodsCount
                                rowTmp("Money") = TmpMoney
                                tblTmp.Rows.Add(rowTmp)
                            Loop
                            ' The "\\" in the pattern prints a literal backslash before the
                            ' grouped integer, so 12345 shows as \12,345. When the customer has no
                            ' sales, the label keeps its earlier text.
                            lblRui.Text = Format(TmpRui, "\\#,0")
                        End If
                    Catch ex As Exception
                        ' The error text gets the name of the method one frame up the call stack
                        ' appended to it.
                        DB_Error(ex.Message & (New StackFrame(1)).GetMethod.Name)
                    Finally
                        pRS.Close()
                    End Try

                    ' Binding replaces the grid contents. The item and staff detail lists are
                    ' emptied until a row is selected.
                    dgvSales.DataSource = tblTmp
                    lsvGoods.Items.Clear()
                    lsvStaff.Items.Clear()
                    If dgvSales.Rows.Count > 0 Then
                        ' Switching row 0 off and back on forces a RowStateChanged with Selected
                        ' set. That fills the detail lists for the newest sale even if binding had
                        ' already selected row 0.
                        dgvSales.Rows(0).Selected = False
                        dgvSales.Rows(0).Selected = True
                    End If

                End If
            Case 2
                ' Reads the DMs linked to this customer through DM_Cust, newest first. The fields
                ' are read by position: 0 is the date, 1 the purpose, 2 the method and 3 the
                ' condition.
                pStr = "select DM.Date,DM.Moku,DM.Method,DM.Jyo from DM INNER JOIN DM_Cust ON DM.DMID = DM_Cust.DMID where (DM_Cust.ID = '" & CurrentID & "') order by DM.Date desc"
                sqlCom.CommandText = pStr

                ' COL0 is never filled; it backs the hidden KEY column that init_dgv sets up for
                ' dgvDM. Unlike the sales tab, this table is rebuilt on every selection of the
                ' tab.
                tblTmp = New DataTable
                colTmp = New DataColumn
                With colTmp
                    .DataType = System.Type.GetType("System.String")
                    .ColumnName = "COL0"
                End With
                tblTmp.Columns.Add(colTmp)
                colTmp = New DataColumn
                With colTmp
                    .DataType = System.Type.GetType("System.String")
                    .ColumnName = "COL1"
                End With
                tblTmp.Columns.Add(colTmp)
                colTmp = New DataColumn
                With colTmp
                    .DataType = System.Type.GetType("System.String")
                    .ColumnName = "COL2"
                End With
                tblTmp.Columns.Add(colTmp)
                colTmp = New DataColumn
                With colTmp
                    .DataType = System.Type.GetType("System.String")
                    .ColumnName = "COL3"
                End With
                tblTmp.Columns.Add(colTmp)
                colTmp = New DataColumn
                With colTmp
                    .DataType = System.Type.GetType("System.String")
                    .ColumnName = "COL4"
                End With
                tblTmp.Columns.Add(colTmp)
                Try
                    pRS = sqlCom.ExecuteReader
                    If pRS.HasRows = True Then
                        Do While pRS.Read
                            rowTmp = tblTmp.NewRow
                            rowTmp("COL1") = Format(pRS(0), "yyyy/MM/dd HH:mm（ddd）")
                            rowTmp("COL2") = pRS(1)
                            ' Method 0 shows as postal mail (郵送); any other value shows as sent by
                            ' email (メール送信).
                            If pRS(2) = 0 Then
                                rowTmp("COL3") = "郵送"
                            Else
                                rowTmp("COL3") = "メール送信"
                            End If
                            rowTmp("COL4") = pRS(3)
                            tblTmp.Rows.Add(rowTmp)
                        Loop
                    End If
                Catch ex As Exception
                    DB_Error(ex.Message & (New StackFrame(1)).GetMethod.Name)
                Finally
                    pRS.Close()
                End Try

                dgvDM.DataSource = tblTmp
            Case 3
                '図面
                If blnPicDraw = False Then
                    Dim pPicDrawPath As String
                    Dim pPicDrawFile As String
                    pPicDrawPath = pstrDataPath & "\data\pic"
                    ' A PICPATH value saved in the registry under Deli_taro/SET overrides the
                    ' default data\pic folder under pstrDataPath.
                    pPicDrawPath = GetSetting("Deli_taro", "SET", "PICPATH", pPicDrawPath)
                    ' The bitmap is named after CurrentID formatted with the eight-zero pattern,
                    ' followed by .bmp.
                    pPicDrawFile = pPicDrawPath & "\" & Format(CurrentID, "00000000") & ".bmp"
                    ' Dir returns an empty string when the file does not exist. In that case
                    ' nothing is shown and Pic_Refresh is not called.
                    If Dir(pPicDrawFile) <> vbNullString Then
                        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                        Try
                            'ファイルを開く
                            Dim fs As System.IO.FileStream = System.IO.File.OpenRead(pPicDrawFile)
                            '読み込んで、イメージオブジェクトにする
                            Dim img As System.Drawing.Image = _
                                System.Drawing.Image.FromStream(fs, False, False)
                            'picDrawに表示する
                            ' 24bit の BMP は Mono の PictureBox が初めに描かないので、32bit の複製を表示する
                            picDraw.Image = New Bitmap(img)
                            System.Windows.Forms.Cursor.Current = Cursors.Default
                            picDraw.Visible = True
                            blnPicDraw = True
                            ' The stream is closed only after New Bitmap has drawn its copy from
                            ' the image read from it.
                            fs.Close()
                        Catch ex As Exception
                        End Try
                        ' Runs whether the load above succeeded or not, as long as the file
                        ' exists.
                        Call Pic_Refresh()
                    End If
                End If
        End Select
        udtSalesD = Nothing
    End Sub

    ''' <summary>
    ''' Sets up the read-only, single-row-select columns of dgvSales or dgvDM, chosen by the Name of
    ''' the control passed in; any other name is ignored. pControl is used only to read .Name, and
    ''' the body works on the form's grid fields directly.
    ''' </summary>
    Private Sub init_dgv(ByVal pControl As DataGridView)
        ' 一旦クリア
        With pControl
            Select Case .Name
                Case "dgvSales"
                    Dim udtCol1 As New DataGridViewTextBoxColumn
                    Dim udtCol2 As New DataGridViewTextBoxColumn
                    Dim udtCol3 As New DataGridViewTextBoxColumn
                    Dim udtCol4 As New DataGridViewTextBoxColumn
                    With dgvSales
                        ' Unbinding first leaves the grid with no rows. That is what makes the
                        ' sales tab query again the next time it is selected.
                        .DataSource = Nothing
                        .Columns.Clear()
                        .AllowUserToAddRows = False
                        .AllowUserToDeleteRows = False
                        .AllowUserToResizeRows = False
                        .MultiSelect = False
                        .ReadOnly = True
                        .RowHeadersVisible = False
                        .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                        ' DataPropertyName ties each column to a DataTable column built in
                        ' sstMain_SelectedIndexChanged.
                        udtCol1.DataPropertyName = "KEY"
                        udtCol1.Name = "KEY"
                        udtCol1.Width = 5
                        udtCol2.DataPropertyName = "OrderDate"
                        udtCol2.Name = "注文受付日時"
                        udtCol2.Width = 128
                        udtCol3.DataPropertyName = "Num"
                        udtCol3.Name = "品数"
                        udtCol3.Width = 62
                        udtCol4.DataPropertyName = "Money"
                        udtCol4.Name = "合計金額"
                        udtCol4.Width = 80
                        .Columns.AddRange(udtCol1, udtCol2, udtCol3, udtCol4)

                        ' KEY stays as column 0 and is hidden. dgvSales_RowStateChanged reads the
                        ' sale key from column index 0, so it must remain first.
                        .Columns(0).Visible = False
                        ' Column Header
                        .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Columns(1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                        .Columns(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Columns(3).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                        ' Column
                        .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                        .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        ' The "c" format shows the total as currency in the current culture.
                        .Columns(3).DefaultCellStyle.Format = "c"
                    End With
                Case "dgvDM"
                    Dim udtCol1 As New DataGridViewTextBoxColumn
                    Dim udtCol2 As New DataGridViewTextBoxColumn
                    Dim udtCol3 As New DataGridViewTextBoxColumn
                    Dim udtCol4 As New DataGridViewTextBoxColumn
                    Dim udtCol5 As New DataGridViewTextBoxColumn
                    With dgvDM
                        .DataSource = Nothing
                        .Columns.Clear()
                        .AllowUserToAddRows = False
                        .AllowUserToDeleteRows = False
                        .AllowUserToResizeRows = False
                        .MultiSelect = False
                        .ReadOnly = True
                        .RowHeadersVisible = False
                        .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                        ' COL0 holds no data and is hidden, which keeps the visible DM columns at
                        ' indexes 1 to 4.
                        udtCol1.DataPropertyName = "COL0"
                        udtCol1.Name = "KEY"
                        udtCol1.Width = 5
                        udtCol2.DataPropertyName = "COL1"
                        udtCol2.Name = "DM発行日"
                        udtCol2.Width = 127
                        udtCol3.DataPropertyName = "COL2"
                        udtCol3.Name = "目的"
                        udtCol3.Width = 173
                        udtCol4.DataPropertyName = "COL3"
                        udtCol4.Name = "手段"
                        udtCol4.Width = 80
                        udtCol5.DataPropertyName = "COL4"
                        udtCol5.Name = "条件"
                        udtCol5.Width = 240
                        .Columns.AddRange(udtCol1, udtCol2, udtCol3, udtCol4, udtCol5)

                        .Columns(0).Visible = False
                        ' Column Header
                        .Columns(1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                        .Columns(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                        .Columns(3).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                        .Columns(4).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                        ' Column
                        .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                        .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                        .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                        .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    End With
            End Select
        End With
    End Sub

    Private Sub dgvSales_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    ''' <summary>
    ''' Fills lsvGoods with the items and discounts of the selected sale, and lsvStaff with its
    ''' order, delivery and container-collection times and staff.
    ''' </summary>
    Private Sub dgvSales_RowStateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowStateChangedEventArgs) Handles dgvSales.RowStateChanged
        Dim i As Short
        Dim udtSalesD As clsSales
        Dim itmX As System.Windows.Forms.ListViewItem
        Dim strTmp As String
        Dim strPlus As String
        Dim strDateK As String
        Dim strSKey As String
        Dim DT As System.Windows.Forms.DataGridView = Me.dgvSales

        ' RowStateChanged also fires for other state changes and when a row is deselected. The
        ' work goes on only when the Selected flag changed and the row is now selected.
        If (e.StateChanged And DataGridViewElementStates.Selected) = 0 OrElse Not e.Row.Selected Then Exit Sub

        ' Reverses the KEY built while loading: the first 8 characters are the day and the
        ' remainder is SKey.
        strDateK = Strings.Left(dgvSales.Item(0, e.Row.Index).Value, 8)
        strSKey = Mid(dgvSales.Item(0, e.Row.Index).Value, 9)

        udtSalesD = New clsSales("00000000", 0)
        lsvGoods.Items.Clear()
        ' The If has no body, so the lists below are built from udtSalesD whatever GetData
        ' returns.
        If udtSalesD.GetData(strDateK, strSKey) = False Then
        End If

        ' Items fill slots 1 to 50 in order; the first empty Goods slot ends the list.
        For i = 1 To 50
            strTmp = udtSalesD.Goods(i)
            If strTmp = vbNullString Then
                Exit For
            End If
            '品名　日替わりのみ
            If udtSalesD.MenuSub(i) = "（なし）" Then
                strPlus = ""
            Else
                ' A sub-menu other than "（なし）" is added after the item name in full-width
                ' parentheses.
                strPlus = "（" & udtSalesD.MenuSub(i) & "）"
            End If
            ' Image index 0 marks an ordered item and index 1 a discount line. Subitem 1 holds the
            ' quantity and subitem 2 the unit price.
            itmX = lsvGoods.Items.Add(strTmp + strPlus, 0)
            itmX.SubItems.Insert(1, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, udtSalesD.Num(i)))
            itmX.SubItems.Insert(2, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Format(udtSalesD.Money(i), "\\#,0")))

        Next
        ' Discount lines appear only when the amount is negative. When WariPar is positive the
        ' percentage is added to the label; for example, WariPar 10 gives "サービス割引（10%）".
        If udtSalesD.Wari < 0 Then
            If udtSalesD.WariPar > 0 Then
                itmX = lsvGoods.Items.Add("サービス割引（" & udtSalesD.WariPar & "%）", 1)
            Else
                itmX = lsvGoods.Items.Add("サービス割引", 1)
            End If
            itmX.SubItems.Insert(1, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, 1))
            itmX.SubItems.Insert(2, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Format(udtSalesD.Wari, "\\#,0")))
        End If
        ' The point discount gets its own line with a quantity of 1 and its negative amount.
        If udtSalesD.WariPo < 0 Then
            itmX = lsvGoods.Items.Add("ポイント割引", 1)
            itmX.SubItems.Insert(1, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, 1))
            itmX.SubItems.Insert(2, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Format(udtSalesD.WariPo, "\\#,0")))
        End If
        lsvStaff.Items.Clear()

        ' lsvStaff always gets three rows in this order: order accepted, delivery done and
        ' container collected, each with its time and staff.
        itmX = lsvStaff.Items.Add("注文受付", 0)
        ' A year before 1950 is treated as "not recorded" and shown as dashes instead of a time.
        If udtSalesD.ComeTime.Year < 1950 Then
            itmX.SubItems.Insert(1, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "----------"))
        Else
            itmX.SubItems.Insert(1, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Format(udtSalesD.ComeTime, "MM/dd HH:mm")))
        End If
        itmX.SubItems.Insert(2, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, udtSalesD.StaffOrder))

        itmX = lsvStaff.Items.Add("出前完了", 1)
        If udtSalesD.DeliEndTime.Year < 1950 Then
            itmX.SubItems.Insert(1, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "----------"))
        Else
            itmX.SubItems.Insert(1, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Format(udtSalesD.DeliEndTime, "MM/dd HH:mm")))
        End If
        itmX.SubItems.Insert(2, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, udtSalesD.StaffDemae))

        itmX = lsvStaff.Items.Add("容器回収", 2)
        If udtSalesD.OkeTime.Year < 1950 Then
            itmX.SubItems.Insert(1, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "----------"))
        Else
            itmX.SubItems.Insert(1, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Format(udtSalesD.OkeTime, "MM/dd HH:mm")))
        End If
        itmX.SubItems.Insert(2, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, udtSalesD.StaffOke))
    End Sub

    ''' <summary>
    ''' Any edit in txtAttr enables both _cmdOk buttons.
    ''' </summary>
    Private Sub txtAttr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAttr.TextChanged
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
End Class
