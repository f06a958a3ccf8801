' Lets the user edit an existing order on a form that has a paged menu board, an item list,
' discount and point controls, and a save button. Menu board buttons are read from the MenuB table
' in pages of 120 and laid out in rows of five. The scrollbar and picture boxes are resized around
' them whenever the window or the tab layout changes. Item edits, quantity changes, delivery fees
' and option changes all set blnChange and call RegiKeisan to recompute totals. cmdGo_Click copies
' the list into SalesData, writes the log and the sales record, then updates the Sitei and Kake
' tables before closing.
Partial Friend Class frmOrderChange_t
    Inherits System.Windows.Forms.Form

    Private Sub frmOrderChange_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize
        ' Any failure while laying out or saving settings is skipped, so a resize never raises an
        ' error.
        On Error Resume Next
        Call Borad_set()
        ' WindowState Minimized is stored as 0 (Normal), so the form is never restored in a
        ' minimized state. Normal and Maximized are stored as their own values.
        If Me.WindowState = System.Windows.Forms.FormWindowState.Minimized Then
            SaveSetting("Deli_taro", "WINDOW", "O_C_State", 0)
        Else
            SaveSetting("Deli_taro", "WINDOW", "O_C_State", Me.WindowState)
        End If
        If Me.WindowState = System.Windows.Forms.FormWindowState.Normal Then
            ' 最小化された場合は通常位置を保存しない
            SaveSetting("Deli_taro", "WINDOW", "O_C_Top", CStr(Me.Top))
            SaveSetting("Deli_taro", "WINDOW", "O_C_Left", CStr(Me.Left))
            SaveSetting("Deli_taro", "WINDOW", "O_C_Width", CStr(Me.Width))
            SaveSetting("Deli_taro", "WINDOW", "O_C_Height", CStr(Me.Height))
        End If
    End Sub
    Private Sub Re_View()
        Dim i As Short, strFieldName, strSQL As String
        ' Tab titles and the tab layout are rebuilt only when the SEARCH setting is "2". The
        ' points button and totals below are refreshed in every case.
        If GetSetting("Deli_taro", "SET", "SEARCH", "") = "2" Then
            strSQL = "SELECT * from MenuB_P"
            sqlCom.CommandText = strSQL
            Try
                pRS = sqlCom.ExecuteReader()
                If pRS.HasRows Then
                    ' Each row overwrites all ten tab captions, so the last row read decides them.
                    ' Title1 to Title10 map to tab pages 0 to 9, and a null title blanks the
                    ' caption.
                    Do While pRS.Read()
                        For i = 1 To 10
                            strFieldName = "Title" & i 'タブ名
                            If Not IsDBNull(pRS(strFieldName)) Then
                                tabM.TabPages.Item(i - 1).Text = pRS(strFieldName)
                            Else
                                tabM.TabPages.Item(i - 1).Text = Nothing
                            End If
                        Next
                    Loop
                End If
            Catch ex As Exception
                Call DB_Error(ex.Message & New Diagnostics.StackFrame(1).GetMethod.Name)
            Finally
                Call pRS.Close()
            End Try
            ' タグの設定
            If GetSetting("Deli_taro", "SET", "PANEL_GYO", "0") = "0" Then
                ' 一段の設定
                Me.tabM.Multiline = False
                ' Two-row tabs need more height, so the drawing area moves down from 38 to 64 when
                ' PANEL_GYO is not "0".
                Me.picDraw.Top = 38
                Me.tabM.Height = 39
            Else
                Me.tabM.Multiline = True
                Me.picDraw.Top = 64
                Me.tabM.Height = 65
            End If
            ' Each tab is a fifth of the control width less 3 pixels. For example, a width of 600
            ' gives tabs 117 wide.
            tabM.ItemSize = New Size((tabM.Width / 5) - 3, 26)
            Call Borad_set()
            Call Panel_View()
        End If

        ' The points button is enabled only when the list has items, the customer's points reach
        ' S_Point_Back and S_P_Use is "1".
        If lsvMenu.Items.Count > 0 Then
            If CustomerData.Poi >= ShopData.S_Point_Back And ShopData.S_P_Use = "1" Then
                cmdPoi.Enabled = True
            Else
                cmdPoi.Enabled = False
            End If
        Else
            cmdPoi.Enabled = False
        End If
        Call RegiKeisan()

    End Sub
    Private Sub Borad_set()
        ' 説明      : レイアウトをパネル位置のタブコントロールにセットする
        ' 引数      : なし
        ' 返り値    : なし
        Dim blnChk As Boolean, h_moji As Integer, shtTop As Short
        ' When a tab other than the first is selected, the selection moves back to the page
        ' recorded in shtPanelNo, which is 1-based. Tab 0 is left alone.
        If Me.tabM.SelectedIndex = 0 Then
        Else
            Me.tabM.SelectedIndex = shtPanelNo - 1
        End If
        If GetSetting("Deli_taro", "SET", "PANEL_GYO", "0") = "0" Then
            h_moji = 0
        Else
            ' Two-row tabs add 30 pixels, which shifts the scrollbar down and shortens it.
            h_moji = 30
        End If
        Me.picFrame.Top = 8
        Me.picFrame.Left = 8
        Me.picFrame.Height = Me.ClientSize.Height - 12
        Me.picDraw.Left = 0
        Me.vsbMain.SmallChange = 30

        ' When the board is taller than its frame, the board is narrowed to leave room for the
        ' scrollbar.
        blnChk = IIf(Me.picDraw.Height > Me.picFrame.Height, True, False)
        If blnChk = True Then
            Me.picDraw.Width = Me.picFrame.Width - Me.vsbMain.Width - 3
        Else
            Me.picDraw.Width = Me.picFrame.ClientRectangle.Width
        End If

        ' Together with the next two lines, the net result is Maximum = board height + 33 + h_moji
        ' - 1 and LargeChange = frame height. With board 1000, frame 600 and h_moji 0, Maximum is
        ' 1032 and the scroll range is 1032 - 600 + 1 = 433.
        Me.vsbMain.Maximum = Me.picDraw.Height - Me.picFrame.Height + 33 + h_moji + Me.vsbMain.LargeChange - 1
        shtTop = Me.picFrame.Height
        Me.vsbMain.Maximum = Me.vsbMain.Maximum + shtTop - Me.vsbMain.LargeChange
        Me.vsbMain.LargeChange = shtTop
        ' The scrollbar is shown only when the board overflows the frame, that is, when the range
        ' above is positive.
        Me.vsbMain.Visible = IIf(Me.vsbMain.Maximum - Me.vsbMain.LargeChange + 1 > 0, True, False)
        Me.vsbMain.Top = 39 + h_moji
        Me.vsbMain.Height = Me.picFrame.Height - 43 - h_moji
        Me.vsbMain.Left = Me.picDraw.Width
    End Sub

    ''' <summary>
    ''' Fills the 120 menu buttons for the selected tab, lays them out according to the BOARD
    ''' setting, and records the tab as shtPanelNo.
    ''' </summary>
    Public Sub Panel_View()
        Dim i As Short
        Dim sln As String
        Dim Temp As Short
        Temp = CShort(tabM.SelectedIndex + 1)
        ' Each tab owns a block of 120 IDs. For example, tab index 2 gives Temp = 3, which selects
        ' ID > 240 and ID <= 360.
        sln = "SELECT Name,Caption,Color,itemNo from MenuB where ID > " & CStr((Temp - 1) * 120) & " and ID <= " & CStr(Temp * 120) & " ORDER BY ID"
        sqlCom.CommandText = sln
        Try
            pRS = sqlCom.ExecuteReader()
            If pRS.HasRows Then
                i = 1
                Do While pRS.Read()
                    ' The name "00000" marks an empty slot. Its button is hidden and blanked, and
                    ' its item number is cleared.
                    If pRS.Item("Name") = "00000" Then
                        Me._cmdMenu.Item(i).Text = Nothing
                        _cmdMenu.Item(i).Visible = False
                        strBoardItemNo(i) = Nothing
                    Else
                        Me._cmdMenu.Item(i).Text = pRS.Item("Caption")
                        _cmdMenu.Item(i).Visible = True
                        strBoardItemNo(i) = pRS.Item("ItemNo")
                        ' A null or zero color keeps the default button color. An OLE color that
                        ' fails to convert is ignored, so the button keeps its previous color.
                        If IsDBNull(pRS.Item("Color")) OrElse pRS.Item("Color") = 0 Then
                            _cmdMenu.Item(i).BackColor = System.Drawing.SystemColors.Control
                        Else
                            Try
                                _cmdMenu.Item(i).BackColor = System.Drawing.ColorTranslator.FromOle(pRS.Item("Color"))
                            Catch ex As Exception

                            End Try
                        End If
                    End If
                    i += 1
                    ' Rows are read in ID order into buttons 1 to 120, and any row past the 120th
                    ' is dropped.
                    If i > 120 Then Exit Do
                Loop
            Else
                ' An empty page hides all 120 buttons.
                For i = 1 To 120
                    _cmdMenu.Item(i).Visible = False
                Next
            End If
        Catch ex As Exception
            Call DB_Error(ex.Message & New Diagnostics.StackFrame(1).GetMethod.Name)
        Finally
            Call pRS.Close()
        End Try

        ' Buttons form 24 rows of five. With BOARD "0", the first button is wide, the next two are
        ' narrow, and the 4th and 5th are shown only if they carry text. Otherwise the first three
        ' are wide and the last two are hidden.
        If GetSetting("Deli_taro", "SET", "BOARD", "0") = "0" Then
            For i = 1 To 24
                _cmdMenu.Item(5 * (i - 1) + 1).Width = 98
                _cmdMenu.Item(5 * (i - 1) + 2).Width = 58
                _cmdMenu.Item(5 * (i - 1) + 3).Width = 58
                _cmdMenu.Item(5 * (i - 1) + 2).Left = 112
                _cmdMenu.Item(5 * (i - 1) + 3).Left = 176
                ' In VB an empty string compares equal to Nothing, so slots blanked above stay
                ' hidden.
                If _cmdMenu.Item(5 * (i - 1) + 4).Text <> Nothing Then
                    _cmdMenu.Item(5 * (i - 1) + 4).Visible = True
                End If
                If _cmdMenu.Item(5 * (i - 1) + 5).Text <> Nothing Then
                    _cmdMenu.Item(5 * (i - 1) + 5).Visible = True
                End If

            Next
        Else
            For i = 1 To 24
                _cmdMenu.Item(5 * (i - 1) + 1).Width = 114
                _cmdMenu.Item(5 * (i - 1) + 2).Width = 114
                _cmdMenu.Item(5 * (i - 1) + 3).Width = 114
                _cmdMenu.Item(5 * (i - 1) + 2).Left = 128
                _cmdMenu.Item(5 * (i - 1) + 3).Left = 248
                _cmdMenu.Item(5 * (i - 1) + 4).Visible = False
                _cmdMenu.Item(5 * (i - 1) + 5).Visible = False
            Next
        End If
        ' Borad_set reads this 1-based page number to restore the selected tab.
        shtPanelNo = Temp
    End Sub

    Private Sub cmdFun_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFun.Click
        ' Records this form in formPreYoTime before the time dialog opens modally.
        formPreYoTime = Me
        frmOrderTime.ShowDialog()
        ' blnChange marks unsaved edits. It is cleared only after a successful save in
        ' cmdGo_Click.
        blnChange = True
    End Sub

    Private Sub cboSitei_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboSitei.TextChanged
        blnChange = True
    End Sub

    Private Sub cboSitei_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboSitei.SelectedIndexChanged
        blnChange = True
    End Sub

    Private Sub cboStaff_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboStaff.SelectedIndexChanged
        blnChange = True
    End Sub

    Private Sub chkTime_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTime.CheckStateChanged
        ' The delivery time picker and its button are usable only while the time option is
        ' checked.
        If chkTime.CheckState = System.Windows.Forms.CheckState.Checked Then
            dtpTime.Enabled = True
            cmdFun.Enabled = True
        Else
            dtpTime.Enabled = False
            cmdFun.Enabled = False
        End If
        blnChange = True
    End Sub

    Private Sub _cmd50_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _cmd50_168.Click, _cmd50_176.Click, _cmd50_172.Click, _cmd50_173.Click, _cmd50_175.Click, _cmd50_174.Click, _cmd50_167.Click, _cmd50_170.Click, _cmd50_171.Click, _cmd50_169.Click, _cmd50_185.Click, _cmd50_166.Click, _cmd50_223.Click, _cmd50_222.Click, _cmd50_221.Click, _cmd50_220.Click, _cmd50_219.Click, _cmd50_218.Click, _cmd50_217.Click, _cmd50_216.Click, _cmd50_215.Click, _cmd50_214.Click, _cmd50_213.Click, _cmd50_212.Click, _cmd50_211.Click, _cmd50_210.Click, _cmd50_209.Click, _cmd50_208.Click, _cmd50_207.Click, _cmd50_206.Click, _cmd50_205.Click, _cmd50_204.Click, _cmd50_203.Click, _cmd50_202.Click, _cmd50_201.Click, _cmd50_200.Click, _cmd50_199.Click, _cmd50_198.Click, _cmd50_197.Click, _cmd50_196.Click, _cmd50_195.Click, _cmd50_194.Click, _cmd50_193.Click, _cmd50_192.Click, _cmd50_191.Click, _cmd50_190.Click, _cmd50_189.Click, _cmd50_188.Click, _cmd50_187.Click, _cmd50_186.Click, _cmd50_184.Click, _cmd50_183.Click, _cmd50_182.Click, _cmd50_181.Click, _cmd50_180.Click, _cmd50_179.Click, _cmd50_178.Click, _cmd50_177.Click
        Dim Index As Integer
        ' Each key's Tag holds a character code, which Chr turns into the character appended to
        ' the search text.
        Index = CType(eventSender, Button).Tag
        txtMojiSearch.Text = txtMojiSearch.Text & Chr(Index)
    End Sub

    Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
        ' The limit of 50 matches the 50 item slots that cmdGo_Click fills in SalesData.
        If lsvMenu.Items.Count >= 50 Then
            MsgBox("50品目以上は登録できません。", MsgBoxStyle.Exclamation, "注文商品の上限に達しています")
            Exit Sub
        End If
        formPreMenu = Me
        frmMenuIn.Tag = "Add"
        frmMenuIn.lblBoard.Text = CStr(shtBoardIdx)   '盤
        ' When the SEARCH setting is 2 or higher, the item entry dialog is prefilled with the
        ' name, price and item number held in strMenu, strMoney and strItemNo.
        If GetSetting("Deli_taro", "SET", "SEARCH", "") >= 2 Then
            frmMenuIn.lblName.Text = strMenu
            frmMenuIn.lblMoney.Text = CStr(CInt(strMoney))
            frmMenuIn.lblItemNo.Text = strItemNo
        End If

        Call frmMenuIn.ShowDialog()
        blnChange = True
    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdDel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDel.Click
        Dim intIndex As Integer
        ' Only the first selected item is removed. Once the list is empty, every action that needs
        ' an item is disabled.
        If lsvMenu.SelectedItems.Count = 0 Then Exit Sub
        intIndex = lsvMenu.SelectedItems(0).Index
        lsvMenu.Items.RemoveAt(intIndex)
        Call RegiKeisan()
        If lsvMenu.Items.Count = 0 Then
            cmdDel.Enabled = False
            cmdReset.Enabled = False
            cmdNumChange.Enabled = False
            cmdGo.Enabled = False
            _cmdMai_0.Enabled = False
            _cmdMai_1.Enabled = False
        End If
        blnChange = True
    End Sub

    Private Sub cmdGo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGo.Click
        Dim i As Short, strData() As String, strSQL As String, blnChk As Boolean, strw(1) As Integer
        If lsvMenu.Items.Count = 0 Then
            MsgBox("商品が登録されていません。", MsgBoxStyle.Exclamation, "変更できません")
            Exit Sub
        Else
            ' Amounts are displayed with a leading backslash currency sign, which is stripped
            ' before conversion.
            strw(0) = Replace(lblWari.Text, "\", "")
            If ShopData.S_P_Use = "1" Then strw(1) = CInt(Point_Wari_Change() / CDbl(ShopData.S_Point_Back) * ShopData.S_En_back)
            ' The discount is held as a negative amount, so it is negated before comparing with
            ' the subtotal. For example, a discount of -500 against a subtotal of 400 is rejected.
            If CDec(strw(0) * (-1)) > CDec(Replace(lblSyo.Text, "\", "")) Then
                MsgBox("割引額が注文代金より大きいため、登録できません。" & vbCrLf & "割引額を減らして下さい。", MsgBoxStyle.Exclamation, "割引額が不適切です")
                Exit Sub
            End If
            ' The log is written before any SalesData field is changed, and a failure stops the
            ' save with the record untouched.
            If Not SalesData.UpdateData_log() Then
                MsgBox("ログの書き込みに失敗しました。" & vbCrLf & "エラー", MsgBoxStyle.Exclamation, "割引額が不適切です")
                Exit Sub
            End If
            With SalesData
                '売り上げデータの書き込み
                If chkTime.CheckState = CheckState.Checked Then
                    .YoTime = dtpTime.Value
                Else
                    ' This date stands for no delivery time.
                    .YoTime = #12/31/1899#
                End If
                .Wari = CShort(lblWariKin.Text)
                If _lblPoi_0.Text <> Nothing Then
                    .WariPo = CInt(_lblPoi_0.Text)
                Else
                    .WariPo = 0
                End If

                ' Instructions are cut to 15 characters before escaping. The same limit is used
                ' when they are stored in Sitei.
                .Sitei = addSlashes(Strings.Left(cboSitei.Text, 15))
                If cboStaff.SelectedIndex >= 0 Then
                    .StaffOrder = addSlashes(CStr(cboStaff.Items(cboStaff.SelectedIndex)))
                Else
                    .StaffOrder = CStr(Nothing)
                End If
                ' Slots 1 to the item count are filled from each item's tab-separated Tag (goods,
                ' option, price, quantity, item number). The remaining slots up to 50 are cleared.
                For i = 1 To 50
                    If i <= lsvMenu.Items.Count Then
                        strData = Split(lsvMenu.Items(i - 1).Tag, vbTab)
                        .Goods(i) = strData(0)
                        .MenuSub(i) = strData(1)
                        .Money(i) = CDec(strData(2))
                        .Num(i) = CShort(strData(3))
                        ' A Tag with only four fields has no item number, so the resulting index
                        ' error is swallowed and that slot keeps its earlier value.
                        Try
                            .ItemNo(i) = strData(4)
                        Catch ex As Exception

                        End Try

                    Else
                        .Goods(i) = Nothing
                        .MenuSub(i) = Nothing
                        .Money(i) = CDec(Nothing)
                        .Num(i) = Nothing
                        .ItemNo(i) = Nothing

                    End If
                Next
                ' Kake decides below whether a row is written to the Kake table.
                If chkKake.CheckState = CheckState.Checked Then
                    .Kake = 1
                Else
                    .Kake = 0
                End If
                If Me.chkPoi.CheckState = CheckState.Checked Then
                    .Poi = True
                Else
                    .Poi = False
                End If
            End With
            ' Only a successful sales update reaches the Sitei and Kake steps and closes the form.
            If Not SalesData.UpdateData() Then
                MsgBox("売上データの書き込みに失敗しました。" & vbCrLf & "エラー", MsgBoxStyle.Exclamation, "割引額が不適切です")
                Exit Sub
            End If

            blnChange = False

            blnChk = False
            ' The instruction text is matched exactly against the existing choices. New, non-empty
            ' text is added to Sitei, cut to 15 characters.
            For i = 0 To cboSitei.Items.Count - 1
                If cboSitei.Items(i) = cboSitei.Text Then
                    blnChk = True
                    Exit For
                End If
            Next
            If blnChk = False AndAlso cboSitei.Text <> Nothing Then
                strSQL = "insert into Sitei (Name) values(@Name)"
                sqlCom.CommandText = strSQL
                sqlCom.Parameters.Clear()
                AddSqlParameter("@Name", Strings.Left(cboSitei.Text, 15))
                Try
                    sqlCom.ExecuteNonQuery()
                Catch ex As Exception
                    Call DB_Error(ex.Message & New Diagnostics.StackFrame(1).GetMethod.Name)
                Finally
                    sqlCom.Parameters.Clear()
                    pRS.Close()
                End Try

            End If
            With SalesData
                ' Any Kake row for this day and key is deleted first. Unchecking the option
                ' therefore removes the old row, and checking it writes a fresh row with the
                ' current total.
                strSQL = "Delete from kake where Day = @Day and SKey = @SKey"
                sqlCom.CommandText = strSQL
                sqlCom.Parameters.Clear()
                AddSqlParameter("@Day", CStr(.Day))
                AddSqlParameter("@SKey", CStr(.Skey))
                Try
                    sqlCom.ExecuteNonQuery()
                Catch ex As Exception
                    Call DB_Error(ex.Message & New Diagnostics.StackFrame(1).GetMethod.Name)
                Finally
                    sqlCom.Parameters.Clear()
                    pRS.Close()
                End Try
                If .Kake = 1 Then
                    strSQL = "insert into Kake (Day,SKey,Money) values(@Day,@SKey,@Money)"
                    sqlCom.CommandText = strSQL
                    sqlCom.Parameters.Clear()
                    AddSqlParameter("@Day", CStr(.Day))
                    AddSqlParameter("@SKey", CStr(.Skey))
                    ' The total is stored without its leading currency sign.
                    AddSqlParameter("@Money", CDec(Replace(lblTotal.Text, "\", "")))
                    Try
                        sqlCom.ExecuteNonQuery()
                    Catch ex As Exception
                        Call DB_Error(ex.Message & New Diagnostics.StackFrame(1).GetMethod.Name)
                    Finally
                        sqlCom.Parameters.Clear()
                        pRS.Close()
                    End Try
                End If
            End With
            ' Sitei and Kake failures are reported through DB_Error but do not stop the form from
            ' closing.
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Builds a parameter through sqlCom's own provider and appends it. Callers clear Parameters
    ''' before adding and again after executing.
    ''' </summary>
    Private Sub AddSqlParameter(ByVal strName As String, ByVal objValue As Object)
        Dim prm As System.Data.IDataParameter = sqlCom.CreateParameter()
        prm.ParameterName = strName
        prm.Value = objValue
        sqlCom.Parameters.Add(prm)
    End Sub

    Private Sub cmdHai_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHai.Click
        Dim itmE As ListViewItem
        If txtHai.Text = Nothing Then
            MsgBox("配達料を入力して下さい。", MsgBoxStyle.Exclamation, "配達料が未入力")
            txtHai.Focus()
            Exit Sub
        End If
        If lsvMenu.Items.Count >= 50 Then
            MsgBox("50品目以上は登録できません。", MsgBoxStyle.Exclamation, "注文商品の上限に達しています")
            Exit Sub
        End If
        ' Adds a delivery fee line with image 4 and quantity 1. Its Tag uses the same five-field
        ' layout cmdGo_Click splits, with "haitatsu" as the item number.
        itmE = lsvMenu.Items.Add("配達料", 4)
        itmE.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, "1"))
        ' The escaped backslash in the format prints a literal currency sign. For example, 1500
        ' shows as \1,500.
        itmE.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Format(CInt(txtHai.Text), "\\#,0")))
        itmE.Tag = "配達料" & vbTab & "（なし）" & vbTab & txtHai.Text & vbTab & "1" & vbTab & "haitatsu"
        itmE.Selected = True
        itmE.EnsureVisible()
        cmdDel.Enabled = True
        cmdReset.Enabled = True
        cmdGo.Enabled = True
        cmdNumChange.Enabled = True
        _cmdMai_0.Enabled = True
        _cmdMai_1.Enabled = True
        Call RegiKeisan()
        ' The fee is remembered in the HAITATSU setting.
        SaveSetting("Deli_taro", "SET", "HAITATSU", txtHai.Text)
        blnChange = True
    End Sub

    Private Sub _cmdMai_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _cmdMai_0.Click, _cmdMai_1.Click
        Dim Index As Short
        If lsvMenu.SelectedItems.Count = 0 Then Exit Sub
        With lsvMenu.SelectedItems(0)
            ' The minus button steps the quantity by -1 and the plus button by +1.
            If eventSender.name = "_cmdMai_0" Then
                Index = -1
            Else
                Index = 1
            End If
            ' A quantity of 1 or less is not decreased, so quantities stay at 1 or above.
            If CDbl(.SubItems(1).Text) <= 1 And Index = -1 Then Exit Sub
            .SubItems(1).Text = CStr(CShort(.SubItems(1).Text) + Index)
            Dim strsplit() As String
            strsplit = Split(CStr(.Tag), vbTab)
            ' The Tag is rebuilt with the new quantity because cmdGo_Click saves from the Tag, not
            ' from the visible columns.
            .Tag = strsplit(0) & vbTab & strsplit(1) & vbTab & strsplit(2) & vbTab & .SubItems(1).Text & vbTab & strsplit(4)
            Call RegiKeisan()
            blnChange = True
        End With
    End Sub

    Private Sub vsbMain_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles vsbMain.Scroll
        ' The board moves only when scrolling ends, so intermediate drag positions are ignored.
        Select Case eventArgs.Type
            Case ScrollEventType.EndScroll
                Call vsbMain_Change(eventArgs.NewValue)
        End Select
    End Sub
    Private Sub vsbMain_Change(ByVal newScrollValue As Integer)
        If GetSetting("Deli_taro", "SET", "PANEL_GYO", "0") = "0" Then
            ' The board shifts up by the scroll value from its resting top. For example, a value
            ' of 90 with one-row tabs gives Top = -52.
            picDraw.Top = -newScrollValue + 38
        Else
            picDraw.Top = -newScrollValue + 38 + 25
        End If
    End Sub

End Class
