' Runs the order-entry screen's item list, its totals and its menu-button board. cmdNoGo_Click
' looks up an item number in the Menu table and keeps the result in the shared fields strMenu,
' strMoney and strItemNo. It then either hands the item to frmMenuIn or merges or inserts a row in
' lsvMenu and calls RegiKeisan. RegiKeisan rebuilds quantity, subtotal, discount, tax and total
' from the list rows, calls Wari_view to gate the point button, and writes change text to the MDI
' status bar. Panel_View, Borad_set and the scroll handlers fill and lay out the 120 menu buttons
' of the current tab. Every query shares sqlCom and the reader pRS, and registry settings choose
' layout and merge behaviour.
Option Strict Off
Option Explicit On
Partial Friend Class frmOrder
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Recomputes every total from scratch on each call. It reads only lsvMenu rows, where sub-item
    ''' 1 is the quantity and sub-item 2 is the formatted unit price, plus the discount sources and
    ''' the point label.
    ''' </summary>
    Public Sub RegiKeisan()

        Dim curMizu As Decimal
        Dim curWari As Decimal
        Dim curTax As Decimal
        Dim curSho As Decimal
        Dim intNum As Short
        Dim intWari As Decimal
        Dim arrWari() As Decimal
        Dim arrWariMsg() As String

        Dim strPTmp As String
        Dim curTen As Decimal
        Dim i As Short
        Dim lngTax As Decimal

        ' With an empty list every label is reset. TaxView 0 shows tax added on top, and any other
        ' value shows it in parentheses as included.
        If lsvMenu.Items.Count = 0 Then
            lblNum.Text = "0"
            lblSyo.Text = "\0"     '小計
            If ShopData.TaxView = 0 Then
                lblTax.Text = "\0" '消費税
                _lblKei_2.Text = "税："
            Else
                lblTax.Text = "(\0)"   '消費税
                _lblKei_2.Text = "（税）："
            End If
            lblWari.Text = "\0"    '割引き金額
            lblTotal.Text = "\0"   '合計

        Else
            intNum = 0
            curSho = 0
            For i = 0 To lsvMenu.Items.Count - 1
                Console.WriteLine(lsvMenu.Items.Item(i).SubItems(1).Text & " " & lsvMenu.Items.Item(i).SubItems(2).Text)
                ' The leading backslash is stripped before parsing, so quantity "2" with price
                ' "\1,200" adds 2 × 1,200 = 2,400 to the subtotal.
                curSho += CDbl(lsvMenu.Items.Item(i).SubItems(1).Text) * CDbl(Replace(lsvMenu.Items.Item(i).SubItems(2).Text, "\", ""))
                intNum = intNum + CDbl(lsvMenu.Items.Item(i).SubItems(1).Text)
            Next i

            '割引き計算
            strPTmp = _lblKei_10.Text

            ' A positive SalesData.WariPar takes priority over the _lblKei_10 text. Int floors the
            ' rate times the base and the result is negated, so 10% of 2,400 gives -240.
            If SalesData.WariPar > 0 Then
                intWari = SalesData.WariPar / 100 'パーセンテージ計算
                If ShopData.TaxView = 0 Then
                    curWari = Int((curSho + curTax) * intWari) * (-1) '割引き額
                Else
                    curWari = Int(curSho * intWari) * (-1) '割引き額
                End If
            Else
                If strPTmp = vbNullString Then
                    GoTo Wari_OK
                End If
                ' Mid from position 2 with length Len-2 drops both the first character and the
                ' trailing "%". Only the middle digits become the rate.
                If Microsoft.VisualBasic.Right(strPTmp, 1) = "%" Then
                    intWari = CDbl(Mid(strPTmp, 2, Len(strPTmp) - 2)) / 100 'パーセンテージ計算
                    If ShopData.TaxView = 0 Then
                        curWari = Int((curSho + curTax) * intWari) * (-1) '割引き額
                    Else
                        curWari = Int(curSho * intWari) * (-1) '割引き額
                    End If

                Else
                    ' Any text without "%" is taken as a fixed amount with its own sign, since
                    ' Mid(strPTmp, 1) returns the whole text.
                    curWari = CDec(Mid(strPTmp, 1))
                End If
            End If
' Reached directly when there is no discount source, so curWari stays 0.
Wari_OK:
            ' frmWariPo が _lblPoi_0 に入れたポイント割引 (円、マイナス) も税の前に引く
            curMizu = curSho + curWari + Val(_lblPoi_0.Text)
            ' Tax-exclusive mode adds tax on top, e.g. 2,160 at 10% gives 216 and a total of
            ' 2,376. Inclusive mode only extracts the tax share from the amount.
            If ShopData.TaxView = 0 Then
                curTax = Int(CDbl(curMizu) * ShopData.Tax / 100)
                curMizu = curMizu + curTax
            Else
                curTax = Int(CDbl(curMizu) * (ShopData.Tax / (100 + ShopData.Tax)))
            End If

            ' lngTax is the value getHasu returns for the running total. It is subtracted from the
            ' total and folded into the shown discount.
            lngTax = CDec(getHasu(curMizu))

            ' Tax is recomputed here as the included share of the adjusted total in both modes,
            ' replacing the value above. For example, Int(2,376 × 10/110) = 216.
            curTax = Int(CDbl(curMizu - lngTax) * (ShopData.Tax / (100 + ShopData.Tax)))

            lblNum.Text = intNum
            lblSyo.Text = Format(curSho, "\\#,0")      '小計

            '割引き金額表示
            lblWari.Text = Format(CDec(curWari - lngTax), "\\#,0")
            ' Holds the same discount figure as lblWari, without formatting.
            lblWariKin.Text = CDec(curWari - lngTax)
            If ShopData.TaxView = 0 Then
                lblTax.Text = Format(curTax, "\\#,0")     '消費税
                ' curTen is the final payable amount in both tax modes and drives the change hints
                ' below.
                curTen = CDec(curMizu - lngTax)
                _lblKei_2.Text = "税："
            Else
                lblTax.Text = Format(curTax, "(\\#,0)")   '消費税
                curTen = CDec(curMizu - lngTax)
                _lblKei_2.Text = "（税）："
            End If
            lblTotal.Text = Format(curTen, "\\#,0")   '合計

        End If

        ' Called even for an empty list, where it disables cmdPoi.
        Wari_view()

        ' Only indexes 1 and 2 are filled: the next 10,000 step and the 5,000 step below it.
        ReDim arrWari(2) : ReDim arrWariMsg(2)


        '差額計算
        If (curTen Mod 10000) = 0 Then
            ' An exact multiple of 10,000, including 0, gets no suggestion. Otherwise 23,760
            ' rounds up to 30,000.
            arrWari(1) = 0
        Else
            arrWari(1) = Int(curTen / 10000) * 10000 + 10000
        End If

        ' The 5,000 step is dropped when rounding to the nearest 10,000 already lands on the upper
        ' step. For 27,000 that gives 30,000, so 25,000 is skipped. For 23,760 it gives 20,000, so
        ' 25,000 is kept.
        If Int(CDbl(curTen / 10000) + 0.5) * 10000 = arrWari(1) Then
            arrWari(2) = 0
        Else
            arrWari(2) = arrWari(1) - 10000 + 5000
        End If

        ' For 23,760 this reads "3万：" followed by the change of 6,240.
        arrWariMsg(1) = arrWari(1) / 10000 & "万：" & Format(arrWari(1) - curTen, "\\#,#  ")
        If arrWari(2) = 0 Then
            arrWariMsg(2) = ""
        Else
            If arrWari(1) > 10000 Then
                arrWariMsg(2) = arrWari(1) / 10000 - 1 & "万5千：" & Format(arrWari(2) - curTen, "\\#,# ")
            ElseIf arrWari(1) = 10000 Then
                arrWariMsg(2) = "5千：" & Format(arrWari(2) - curTen, "\\#,#")

            End If
        End If
        ' On an empty list curTen is still 0 when passed here.
        frmMDI.StatusBar1.Items.Item(2).Text = modCommon.Otsuri_Back(curTen)


    End Sub
    ''' <summary>
    ''' Enables cmdPoi only when the list has rows, S_P_Use is "1" and the customer's Poi is at
    ''' least S_Point_Back. With no Cust row, lngPoiFrom stays 0.
    ''' </summary>
    Public Sub Wari_view()

        Dim lngPoiFrom As Integer
        Dim arrSQL(1) As String
        Dim strW As String

        If lsvMenu.Items.Count > 0 Then
            strW = "select Poi from Cust where ID = " & CurrentID
            sqlCom.CommandText = strW

            Try
                pRS = sqlCom.ExecuteReader
                If pRS.HasRows Then

                    While pRS.Read = True
                        ' With several matching rows, the last one read wins.
                        lngPoiFrom = pRS.Item(0)
                    End While


                End If

            Catch ex As Exception
                ' StackFrame(1) appends the calling method's name to the error text.
                Call DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
            Finally
                ' Closes the shared reader so the next query that reuses sqlCom starts without an
                ' open one.
                pRS.Close()
            End Try


            arrSQL(0) = ShopData.S_P_Use
            arrSQL(1) = ShopData.S_Point_Back

            ' S_Point_Back must be numeric text. And evaluates both sides, so CInt always runs.
            If lngPoiFrom >= CInt(arrSQL(1)) And arrSQL(0) = "1" Then
                cmdPoi.Enabled = True
            Else
                cmdPoi.Enabled = False
            End If
        Else
            cmdPoi.Enabled = False
        End If


    End Sub
    ''' <summary>
    ''' Adds the item whose number is in txtItemNo, with a cap of 50 rows. A failed lookup leaves
    ''' the list untouched and resets pbleMailOrderItem.
    ''' </summary>
    Public Sub cmdNoGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNoGo.Click

        Dim i As Short
        Dim item As ListViewItem
        Dim j As Short
        Dim strNo As String
        Dim sEnd As Boolean
        Dim prmItemNo As System.Data.IDbDataParameter

        If lsvMenu.Items.Count >= 50 Then
            MsgBox("50品目以上は登録できません。", MsgBoxStyle.Exclamation, "注文商品の上限に達しています")
            Exit Sub
        End If
        If txtItemNo.Text <> vbNullString Then
            ' strNo is the escaped form stored in the row Tag. The query parameter gets the raw
            ' text.
            strNo = modDB.addSlashes(txtItemNo.Text)
        Else
            Exit Sub
        End If
        strSQL = "select * from Menu where ItemNo = @ItemNo"
        sqlCom.CommandText = strSQL
        sqlCom.Parameters.Clear()
        prmItemNo = sqlCom.CreateParameter()
        prmItemNo.ParameterName = "@ItemNo"
        prmItemNo.Value = txtItemNo.Text
        sqlCom.Parameters.Add(prmItemNo)

        'カラムネームのみの場合出力は不可but商品注文なので値は入っているはず
        pbleMailOrderItem = True
        Try
            pRS = sqlCom.ExecuteReader
            If pRS.HasRows Then
                While pRS.Read = True
                    ' If several Menu rows match, the last one supplies the name and price, and
                    ' Int drops any fraction of the price.
                    strMenu = pRS("Small")
                    strMoney = Int(pRS("Money"))
                    strItemNo = strNo
                End While
            Else
                MsgBox("入力された商品番号は登録されていません", MsgBoxStyle.Exclamation)
                ' Selecting and focusing the text is best effort, and any error here is ignored.
                Try
                    txtItemNo.SelectionStart = 0
                    txtItemNo.SelectionLength = 8
                    txtItemNo.Focus()
                Catch ex As Exception
                End Try
                pbleMailOrderItem = False
                Exit Sub
            End If
        Catch ex As Exception
            Call DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
            pbleMailOrderItem = False
            Exit Sub
        Finally
            pRS.Close()
            sqlCom.Parameters.Clear()
        End Try

        item = New ListViewItem

        ' In a mail order the sub text is appended to the name in parentheses, so merging compares
        ' the combined name.
        If pstrMailOrder(1) <> vbNullString And pstrMailOrderSub <> vbNullString Then
            strMenu = strMenu & "(" & pstrMailOrderSub & ")"
        End If

        txtItemNo.Text = vbNullString

        'ネットからの登録だった場合の処理ネットの場合
        If GetSetting("Deli_taro", "SET", "MENU", "") = vbNullString Or GetSetting("Deli_taro", "SET", "MENU", "") = "0" Then
            If pstrMailOrder(1) = vbNullString Then
                formPreMenu = Me
                frmMenuIn.Tag = "Add"

                frmMenuIn.lblName.Text = strMenu
                frmMenuIn.lblMoney.Text = CInt(strMoney)
                frmMenuIn.lblItemNo.Text = strItemNo

                frmMenuIn.ShowDialog()
                Exit Sub
            End If
        End If

        sEnd = False
        ' Merges into an existing row with the same name. Names ending in "@", or DMENU set to 1,
        ' force a separate row.
        For j = 0 To lsvMenu.Items.Count - 1


            If Microsoft.VisualBasic.Right(strMenu, 1) = "@" Then
                Exit For
            End If

            If GetSetting("Deli_taro", "SET", "DMENU", 0) = 1 Then
                Exit For
            End If

            If strMenu = lsvMenu.Items.Item(j).Text Then
                item = lsvMenu.Items.Item(j)
                ' The new sub-items at 1 and 2 carry the incremented quantity and unit price. The
                ' Tag is rebuilt as tab-separated name, "（なし）", price, quantity and item number.
                item.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, CShort(item.SubItems(1).Text) + 1))
                item.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Format(CInt(strMoney), "\\#,0"))) '金額
                item.Tag = strMenu & vbTab & "（なし）" & vbTab & strMoney & vbTab & item.SubItems(1).Text & vbTab & strNo

                item.Selected = True
                sEnd = True
                Exit For
            End If
        Next
        If sEnd = False Then
            If lsvMenu.Items.Count > 0 Then
                Try
                    ' Inserts after the selected row. With nothing selected, SelectedItems.Item(0)
                    ' throws and the row is appended at the end.
                    i = lsvMenu.SelectedItems.Item(0).Index + 1
                Catch ex As Exception
                    i = lsvMenu.Items.Count
                End Try
            Else
                i = 0
            End If
            item = lsvMenu.Items.Insert(i, strMenu, 4)

            item.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, 1))
            item.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Format(CInt(strMoney), "\\#,0"))) '金額
            item.Tag = strMenu & vbTab & "（なし）" & vbTab & strMoney & vbTab & "1" & vbTab & strNo
        End If

        item.Selected = True
        item.EnsureVisible()
        ' A mail order with a value in slot 11 turns on the time check and loads dtpTime from that
        ' text.
        If pstrMailOrder(0) <> vbNullString Then

            If pstrMailOrder(11) <> vbNullString Then
                chkTime.CheckState = System.Windows.Forms.CheckState.Checked
                dtpTime.Value = CStr(pstrMailOrder(11))
            End If
        End If
        ' The list now has at least one row, so the edit buttons are switched on.
        B_Con(True)

        btnGo.Enabled = True

        RegiKeisan()



    End Sub

    Private Sub cmdChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChange.Click

        ' Cycles the SEARCH setting 0/1 → 2 → 3 → 0, showing picFrame, picNo, or pic50 with
        ' picDraw50. Other numbers change nothing visible but still redraw, and non-numeric text
        ' makes CShort throw.
        Select Case CShort(GetSetting("Deli_taro", "SET", "SEARCH", 0))


            Case 0, 1
                picDraw50.Visible = False
                pic50.Visible = False
                picFrame.Visible = True
                picNo.Visible = False
                SaveSetting("Deli_taro", "SET", "SEARCH", "2")
            Case 2
                picDraw50.Visible = False
                pic50.Visible = False
                picFrame.Visible = False
                picNo.Visible = True
                txtItemNo.Focus()
                SaveSetting("Deli_taro", "SET", "SEARCH", "3")
            Case 3
                picDraw50.Visible = True
                pic50.Visible = True
                picFrame.Visible = False
                picNo.Visible = False
                SaveSetting("Deli_taro", "SET", "SEARCH", "0")
        End Select

        Re_View()
        frmOrder_Resize(Me, New System.EventArgs())

    End Sub

    Private Sub _cmdNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNo_10.Click, _cmdNo_1.Click, _cmdNo_2.Click, _cmdNo_3.Click, _cmdNo_7.Click, _cmdNo_0.Click, _cmdNo_8.Click, _cmdNo_6.Click, _cmdNo_5.Click, _cmdNo_9.Click, _cmdNo_4.Click

        ' Each digit button appends its caption, and the caret moves to the end so typing
        ' continues after it.
        txtItemNo.Text = txtItemNo.Text & CType(sender, Button).Text
        txtItemNo.Focus()
        txtItemNo.SelectionStart = Len(txtItemNo.Text)

    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click

        If txtItemNo.Text <> vbNullString Then
            ' Removes only the last character, like a backspace.
            txtItemNo.Text = Microsoft.VisualBasic.Left(txtItemNo.Text, Len(txtItemNo.Text) - 1)
        End If

    End Sub

    Private Sub cmdAllClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAllClear.Click

        txtItemNo.Text = vbNullString

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

        ' An empty item number disables the add, clear and all-clear buttons and gives them the
        ' plain colour.
        If txtItemNo.Text = vbNullString Then
            cmdNoGo.Enabled = False
            cmdNoGo.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        Else
            cmdNoGo.Enabled = True
            cmdNoGo.BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
        End If

        If txtItemNo.Text = vbNullString Then
            cmdClear.Enabled = False
            cmdAllClear.Enabled = False
            cmdClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            cmdAllClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        Else
            cmdClear.Enabled = True
            cmdAllClear.Enabled = True
            cmdClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            cmdAllClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
        End If

    End Sub
    ''' <summary>
    ''' One flag sets both Enabled and back colour of the five list-editing buttons, so they always
    ''' change together.
    ''' </summary>
    Public Sub B_Con(ByVal pblnTF As Boolean)
        '▲▼×出前ボタン
        Dim lngTF As Integer

        If pblnTF = True Then
            lngTF = &H8080FF
        Else
            lngTF = &H8000000F
        End If


        cmdDel.Enabled = pblnTF
        cmdReset.Enabled = pblnTF
        _cmdMai_0.Enabled = pblnTF
        _cmdMai_1.Enabled = pblnTF
        cmdNumChange.Enabled = pblnTF
        cmdDel.BackColor = System.Drawing.ColorTranslator.FromOle(lngTF)
        cmdReset.BackColor = System.Drawing.ColorTranslator.FromOle(lngTF)
        _cmdMai_0.BackColor = System.Drawing.ColorTranslator.FromOle(lngTF)
        _cmdMai_1.BackColor = System.Drawing.ColorTranslator.FromOle(lngTF)
        cmdNumChange.BackColor = System.Drawing.ColorTranslator.FromOle(lngTF)

    End Sub
    Private Sub Borad_set()

        Dim pblnBar As Boolean
        Dim shtS As Integer
        Dim p As Short

        ' On any tab but the first, the tab is reset to shtPanelNo - 1, the page Panel_View last
        ' loaded.
        If tabM.SelectedIndex = 0 Then
        Else
            tabM.SelectedIndex = shtPanelNo - 1
        End If

        ' PANEL_GYO other than "0" adds 30 to the scroll offsets below.
        If GetSetting("Deli_taro", "SET", "PANEL_GYO", "0") = "0" Then
            shtS = 0
        Else
            shtS = 30
        End If

        picFrame.Top = 8
        picFrame.Left = 8
        picFrame.Height = Me.ClientSize.Height - 12
        picDraw.Left = 0
        vsbMain.SmallChange = 30


        ' When picDraw is taller than the frame, it narrows by the scrollbar width plus 3.
        pblnBar = IIf(picDraw.Height > picFrame.Height, True, False)
        If pblnBar = True Then
            picDraw.Width = picFrame.Width - vsbMain.Width - 3
        Else
            picDraw.Width = picFrame.Width
        End If
        ' These two steps leave the reachable top value at picDraw.Height - picFrame.Height + 33 +
        ' shtS. With heights 1,000 and 600 and shtS 0, that gives 433.
        vsbMain.Maximum = picDraw.Height - picFrame.Height + 33 + shtS + vsbMain.LargeChange - 1


        p = picFrame.Height
        vsbMain.Maximum = vsbMain.Maximum + p - vsbMain.LargeChange
        vsbMain.LargeChange = p
        ' The bar shows only when that reachable value is positive.
        vsbMain.Visible = IIf(vsbMain.Maximum - vsbMain.LargeChange + 1 > 0, True, False)
        vsbMain.Top = 39 + shtS
        vsbMain.Height = picFrame.Height - 43 - shtS
        vsbMain.Left = picDraw.Width


    End Sub
    ''' <summary>
    ''' Loads the buttons for the selected tab. Tab n reads MenuB IDs (n-1)*120+1 to n*120, so tab 2
    ''' reads 121 to 240.
    ''' </summary>
    Public Sub Panel_View()
        Dim i As Short
        Dim shtPanel As Short
        Dim strBU As String

        shtPanel = tabM.SelectedIndex + 1

        strBU = "SELECT Name,Caption,Color,ItemNo from MenuB where ID > " & (shtPanel - 1) * 120 & " and ID <= " & shtPanel * 120 & " ORDER BY ID"
        sqlCom.CommandText = strBU


        Try
            pRS = sqlCom.ExecuteReader

            If pRS.HasRows Then

                ' Rows fill _cmdMenu(1), (2), … in ID order, so a missing ID shifts later rows up
                ' one button. Buttons past the last row keep their earlier state.
                i = 1
                While pRS.Read = True
                    ' The name "00000" marks an empty slot: the button is hidden and its item
                    ' number is cleared.
                    If pRS.Item("Name") = "00000" Then


                        _cmdMenu(i).Text = vbNullString
                        _cmdMenu(i).Visible = False
                        strBoardItemNo(i) = Nothing

                    Else


                        _cmdMenu(i).Text = pRS.Item("Caption")
                        _cmdMenu(i).Visible = True
                        strBoardItemNo(i) = CStr(pRS.Item("ItemNo"))


                        ' A null or 0 Color uses the system control colour. A value FromOle
                        ' rejects leaves the colour as it was.
                        If IsDBNull(pRS.Item("Color")) OrElse pRS.Item("Color") = 0 Then
                            _cmdMenu(i).BackColor = System.Drawing.SystemColors.Control
                        Else
                            Try
                                _cmdMenu(i).BackColor = System.Drawing.ColorTranslator.FromOle(CInt(pRS.Item("Color")))
                            Catch ex As Exception
                            End Try
                        End If

                    End If

                    i = i + 1
                    If i > 120 Then Exit While

                End While

            Else

                ' With no rows for the page, all 120 buttons are hidden.
                For i = 1 To 120
                    _cmdMenu(i).Visible = False
                Next

            End If

        Catch ex As Exception
            Call DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
        Finally
            pRS.Close()
        End Try

        'ひとりっこ処理
        If GetSetting("Deli_taro", "SET", "BOARD", "0") = "0" Then
            For i = 1 To 24
                _cmdMenu(5 * (i - 1) + 1).Width = 98
                _cmdMenu(5 * (i - 1) + 2).Width = 58
                _cmdMenu(5 * (i - 1) + 3).Width = 58

                _cmdMenu(5 * (i - 1) + 2).Left = 112
                _cmdMenu(5 * (i - 1) + 3).Left = 176
                If _cmdMenu(5 * (i - 1) + 4).Text <> vbNullString Then
                    _cmdMenu(5 * (i - 1) + 4).Visible = True
                End If
                If _cmdMenu(5 * (i - 1) + 5).Text <> vbNullString Then
                    _cmdMenu(5 * (i - 1) + 5).Visible = True
                End If
            Next
        Else
            For i = 1 To 24
                _cmdMenu(5 * (i - 1) + 1).Width = 114
                _cmdMenu(5 * (i - 1) + 2).Width = 114
                _cmdMenu(5 * (i - 1) + 3).Width = 114

                _cmdMenu(5 * (i - 1) + 2).Left = 128
                _cmdMenu(5 * (i - 1) + 3).Left = 248

                _cmdMenu(5 * (i - 1) + 4).Visible = False
                _cmdMenu(5 * (i - 1) + 5).Visible = False
            Next
        End If
        ' Scrolls back to the top and records the page for Borad_set.
        vsbMain.Value = 0
        vsbMain_Change(0)
        shtPanelNo = shtPanel

    End Sub

    Private Sub vsbMain_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbMain.Scroll
        With e
            'スクロール終了の場合
            If .Type = Windows.Forms.ScrollEventType.EndScroll Then
                ' The offset is applied only when scrolling ends, not on each intermediate step.
                Call vsbMain_Change(.NewValue)
            End If
        End With
    End Sub
    Private Sub vsbMain_Change(ByVal newScrollValue As Integer)

        If GetSetting("Deli_taro", "SET", "PANEL_GYO", "0") = "0" Then

            ' The top moves up by the scroll value from a base of 38, plus 25 with PANEL_GYO on. A
            ' value of 100 gives -62.
            picDraw.Top = -newScrollValue + 38
        Else
            picDraw.Top = -newScrollValue + 38 + 25
        End If

    End Sub

    Private Sub tabMenu_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel_View()
    End Sub

End Class
