' Handles the order-change form's input: adding items to the order list lsvMenu from a tabbed
' board of 120 buttons per tab, from a typed item number, or from a kana-prefix search, and
' keeping the row buttons enabled to match the list. A lookup fills the shared fields strMenu,
' strMoney and strItemNo from the database reader, so it must finish before the add step reads
' them. When the MENU setting is empty or "0", adding is handed to cmdAdd_Click; otherwise the row
' is merged or inserted here, then RegiKeisan runs and blnChange is set. Several modal dialogs get
' this form through formPreMenu before they open. On closing, blnChange triggers a save prompt,
' and FormClosed then adds points and writes customer data.
Partial Class frmOrderChange_t
    Inherits System.Windows.Forms.Form

#Region "宣言部"

    '高速呼び出しのための変数宣言

    'ボード商品に割り当てられた商品番号（50品目）

#End Region

#Region "ボタンアクション"
    ''' <summary>
    ''' Shared handler for all 120 board buttons on the current tab. Each button's Tag holds its
    ''' position on the tab, and that position plus the tab offset selects the row in MenuB.
    ''' </summary>
    Private Sub _cmdMenu_Click(sender As Object, e As EventArgs) Handles _cmdMenu_1.Click, _cmdMenu_2.Click, _cmdMenu_3.Click, _cmdMenu_4.Click, _cmdMenu_5.Click, _cmdMenu_6.Click, _cmdMenu_7.Click, _cmdMenu_8.Click, _cmdMenu_9.Click, _cmdMenu_10.Click, _
            _cmdMenu_11.Click, _cmdMenu_12.Click, _cmdMenu_13.Click, _cmdMenu_14.Click, _cmdMenu_15.Click, _cmdMenu_16.Click, _cmdMenu_17.Click, _cmdMenu_18.Click, _cmdMenu_19.Click, _cmdMenu_20.Click, _
            _cmdMenu_21.Click, _cmdMenu_22.Click, _cmdMenu_23.Click, _cmdMenu_24.Click, _cmdMenu_25.Click, _cmdMenu_26.Click, _cmdMenu_27.Click, _cmdMenu_28.Click, _cmdMenu_29.Click, _cmdMenu_30.Click, _
            _cmdMenu_31.Click, _cmdMenu_32.Click, _cmdMenu_33.Click, _cmdMenu_34.Click, _cmdMenu_35.Click, _cmdMenu_36.Click, _cmdMenu_37.Click, _cmdMenu_38.Click, _cmdMenu_39.Click, _cmdMenu_40.Click, _
            _cmdMenu_41.Click, _cmdMenu_42.Click, _cmdMenu_43.Click, _cmdMenu_44.Click, _cmdMenu_45.Click, _cmdMenu_46.Click, _cmdMenu_47.Click, _cmdMenu_48.Click, _cmdMenu_49.Click, _cmdMenu_50.Click, _
            _cmdMenu_51.Click, _cmdMenu_52.Click, _cmdMenu_53.Click, _cmdMenu_54.Click, _cmdMenu_55.Click, _cmdMenu_56.Click, _cmdMenu_57.Click, _cmdMenu_58.Click, _cmdMenu_59.Click, _cmdMenu_60.Click, _
            _cmdMenu_61.Click, _cmdMenu_62.Click, _cmdMenu_63.Click, _cmdMenu_64.Click, _cmdMenu_65.Click, _cmdMenu_66.Click, _cmdMenu_67.Click, _cmdMenu_68.Click, _cmdMenu_69.Click, _cmdMenu_70.Click, _
            _cmdMenu_71.Click, _cmdMenu_72.Click, _cmdMenu_73.Click, _cmdMenu_74.Click, _cmdMenu_75.Click, _cmdMenu_76.Click, _cmdMenu_77.Click, _cmdMenu_78.Click, _cmdMenu_79.Click, _cmdMenu_80.Click, _
            _cmdMenu_81.Click, _cmdMenu_82.Click, _cmdMenu_83.Click, _cmdMenu_84.Click, _cmdMenu_85.Click, _cmdMenu_86.Click, _cmdMenu_87.Click, _cmdMenu_88.Click, _cmdMenu_89.Click, _cmdMenu_90.Click, _
            _cmdMenu_91.Click, _cmdMenu_92.Click, _cmdMenu_93.Click, _cmdMenu_94.Click, _cmdMenu_95.Click, _cmdMenu_96.Click, _cmdMenu_97.Click, _cmdMenu_98.Click, _cmdMenu_99.Click, _cmdMenu_100.Click, _
            _cmdMenu_101.Click, _cmdMenu_102.Click, _cmdMenu_103.Click, _cmdMenu_104.Click, _cmdMenu_105.Click, _cmdMenu_106.Click, _cmdMenu_107.Click, _cmdMenu_108.Click, _cmdMenu_109.Click, _cmdMenu_110.Click, _
            _cmdMenu_111.Click, _cmdMenu_112.Click, _cmdMenu_113.Click, _cmdMenu_114.Click, _cmdMenu_115.Click, _cmdMenu_116.Click, _cmdMenu_117.Click, _cmdMenu_118.Click, _cmdMenu_119.Click, _cmdMenu_120.Click

        Dim Idx As Integer = CType(sender, Button).Tag
        Dim blnFind As Boolean

        Dim j As Short
        Dim i As Short
        Dim Lvi As ListViewItem

        'メニューの高速呼び出し開始
        If lsvMenu.Items.Count >= 50 Then
            ' The limit counts list rows, not quantities, so once 50 rows exist even an item
            ' already in the list cannot have its quantity raised.
            MsgBox("50品目以上は登録できません。", MsgBoxStyle.Exclamation, "注文商品の上限に達しています")
            Exit Sub
        End If

        Dim shtTabIdx As Short '商品のタブ位置
        Dim strSQL As String '商品検索用SQL文

        ' SelectedIndex is 0-based; the +1 is undone in the ID formula, so the first tab gets
        ' offset 0.
        shtTabIdx = tabM.SelectedIndex + 1
        Lvi = New ListViewItem

        ' Example: second tab (SelectedIndex 1) gives shtTabIdx 2, and button Tag 5 gives ID (2 -
        ' 1) * 120 + 5 = 125.
        strSQL = "select * from MenuB where ID = " & ((shtTabIdx - 1) * 120) + Idx

        sqlCom.CommandText = strSQL
        Try
            pRS = sqlCom.ExecuteReader
            If pRS.HasRows Then
                ' If several rows match, the last one read wins. If none match, nothing is
                ' added.
                While pRS.Read
                    strMenu = pRS("Name")
                    strMoney = CInt(pRS("Money"))
                    ' strBoardItemNo is indexed by the on-tab position Idx alone, without the tab
                    ' offset.
                    strItemNo = strBoardItemNo(Idx)
                End While
            Else
                ' Leaving here still runs the Finally block, so the reader is closed on every
                ' path.
                Exit Sub
            End If
        Catch ex As Exception
            ' StackFrame(1) is the frame of this handler's caller, so its method name is appended
            ' to the message.
            DB_Error(ex.Message & New StackFrame(1).GetMethod().Name)
            Exit Sub
        Finally
            pRS.Close()
        End Try

        'まとめ印字の場合
        If (GetSetting("Deli_taro", "SET", "MENU") = Nothing) Or (GetSetting("Deli_taro", "SET", "MENU") = "0") Then

            ' Same ID as the query, left in a shared field before cmdAdd_Click is called.
            shtBoardIdx = ((shtTabIdx - 1) * 120) + Idx

            ' In this mode the list update, button enabling, RegiKeisan and blnChange below are
            ' all skipped here.
            cmdAdd_Click(cmdAdd, New System.EventArgs)

        Else

            blnFind = False

            '同一商品を追加する場合、個数を合算し同一リスト上
            For i = 0 To lsvMenu.Items.Count - 1
                'セットを一点モノとし判定と分離
                If Strings.Right(strMenu, 1) = "@" Then
                    ' A name ending in "@" stops the loop on its first pass, so such an item
                    ' always gets a new row instead of a merged quantity.
                    Exit For
                End If

                'フリーメニューを一点モノとする
                If GetSetting("Deli_taro", "SET", "DMENU", 0) = 1 Then
                    ' With DMENU set to 1 no merge ever happens; every add inserts a new row.
                    Exit For
                End If

                If strMenu = lsvMenu.Items(i).Text Then

                    Lvi = lsvMenu.Items(i)
                    ' The old quantity is read before the insert; inserting at index 1 shifts the
                    ' old subitems right. Example: quantity "2" becomes a new subitem "3" at index
                    ' 1, with the old "2" pushed to index 2, and the price insert on the next line
                    ' pushes it on to index 3.
                    Lvi.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, CShort(Lvi.SubItems(1).Text) + 1))
                    Lvi.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Format(CInt(strMoney), "\\#,0")))
                    ' Tag is a tab-separated record: name, the fixed text "（なし）", unformatted
                    ' price, quantity and item number. The quantity is read after the insert, so
                    ' it is the raised value.
                    Lvi.Tag = strMenu & vbTab & "（なし）" & vbTab & strMoney & vbTab & Lvi.SubItems(1).Text & vbTab & strItemNo

                    blnFind = True
                    Exit For
                End If
            Next i

            If blnFind = False Then

                ' A new row goes right after the selected row, or at the end when nothing is
                ' selected.
                If lsvMenu.SelectedItems.Count > 0 Then
                    j = lsvMenu.SelectedItems(0).Index + 1
                Else
                    j = lsvMenu.Items.Count
                End If

                '新たな商品の場合
                Lvi = lsvMenu.Items.Insert(j, strMenu, 4)
                ' A new row always starts at quantity 1; the price column is formatted with
                ' thousands separators.
                Lvi.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, 1))
                Lvi.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Format(CInt(strMoney), "\\#,0")))
                Lvi.Tag = strMenu & vbTab & "（なし）" & vbTab & strMoney & vbTab & "1" & vbTab & strItemNo
            End If

            Lvi.Selected = True
            Lvi.EnsureVisible()

            cmdDel.Enabled = True
            cmdReset.Enabled = True
            cmdNumChange.Enabled = True
            cmdGo.Enabled = True
            _cmdMai_0.Enabled = True
            _cmdMai_1.Enabled = True
            RegiKeisan()

            ' Read by FormClosing to decide whether to ask about saving.
            blnChange = True

        End If

    End Sub

    ''' <summary>
    ''' frmMenuSet can change the board, so Re_View reloads the buttons once the dialog returns.
    ''' </summary>
    Private Sub cmdMenuSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMenuSet.Click
        frmMenuSet.ShowDialog()
        '直したボードを読み直す
        Re_View()
    End Sub

    Private Sub cmdMojiAllClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMojiAllClear.Click
        txtMojiSearch.Text = Nothing
    End Sub

    ''' <summary>
    ''' Removes the last character; the TextChanged handler then reruns the kana search for the
    ''' shorter prefix.
    ''' </summary>
    Private Sub cmdMojiClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMojiClear.Click
        Dim iLen As Short

        iLen = Len(txtMojiSearch.Text)
        If iLen > 0 Then
            txtMojiSearch.Text = Strings.Left(txtMojiSearch.Text, iLen - 1)
        End If
    End Sub

    ''' <summary>
    ''' Adds an item by its typed number, looking it up in Menu by ItemNo; apart from the lookup and
    ''' the insert position it follows the same merge-or-insert path as the board handler.
    ''' </summary>
    Private Sub cmdNoGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNoGo.Click
        Dim blnFind As Boolean

        Dim i As Short
        Dim j As Short
        Dim Lvi As ListViewItem

        'メニューの高速呼び出し開始
        If lsvMenu.Items.Count >= 50 Then
            MsgBox("50品目以上は登録できません。", MsgBoxStyle.Exclamation, "注文商品の上限に達しています")
            Exit Sub
        End If

        Dim strInputNo As String

        ' Empty input leaves silently without querying.
        If txtItemNo.Text <> Nothing Then
            strInputNo = addSlashes(txtItemNo.Text)
        Else
            Exit Sub
        End If

        '商品データベースからの読み込み
        strSQL = "select * from Menu where ItemNo = '" & strInputNo & "'"
        sqlCom.CommandText = strSQL
        Try
            pRS = sqlCom.ExecuteReader
            If pRS.HasRows Then
                While pRS.Read
                    strMenu = pRS("Small")
                    strMoney = Int(pRS("Money"))
                    ' The escaped form of the typed number is what goes into the row's Tag.
                    strItemNo = strInputNo
                End While
            Else
                MsgBox("入力された商品番号は登録されていません", MsgBoxStyle.Exclamation)
                Try
                    ' Highlights the typed number so the next keypress overwrites it; any error
                    ' raised here is swallowed by the empty Catch.
                    txtItemNo.SelectionStart = 0
                    txtItemNo.SelectionLength = 8
                    txtItemNo.Focus()
                Catch ex As Exception

                End Try
                Exit Sub
            End If
        Catch ex As Exception
            DB_Error(ex.Message & New StackFrame(1).GetMethod().Name)
            Exit Sub
        Finally
            pRS.Close()
        End Try

        Lvi = New ListViewItem

        '商品番号を入力するテキストボックスを初期化
        txtItemNo.Text = Nothing

        'まとめ印字の場合
        If (GetSetting("Deli_taro", "SET", "MENU") = Nothing) Or (GetSetting("Deli_taro", "SET", "MENU") = "0") Then

            cmdAdd_Click(cmdAdd, New System.EventArgs)

        Else
            blnFind = False

            '同一商品を追加する場合、個数を合算し同一リスト上に表示する
            For i = 0 To lsvMenu.Items.Count - 1

                'セットを一点モノとし判定と分離
                If Strings.Right(strMenu, 1) = "@" Then
                    Exit For
                End If

                'フリーメニューを一点モノとする
                If GetSetting("Deli_taro", "SET", "DMENU", 0) = 1 Then
                    Exit For
                End If

                If strMenu = lsvMenu.Items(i).Text Then

                    Lvi = lsvMenu.Items(i)
                    Lvi.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, CShort(Lvi.SubItems(1).Text) + 1))
                    Lvi.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Format(CInt(strMoney), "\\#,0")))
                    Lvi.Tag = strMenu & vbTab & "（なし）" & vbTab & strMoney & vbTab & Lvi.SubItems(1).Text & vbTab & strInputNo
                    Lvi.Selected = True

                    blnFind = True
                    Exit For
                End If
            Next i

            If blnFind = False Then
                ' With rows present but none selected, SelectedItems(0) throws and the Catch
                ' appends at the end; an empty list inserts at 0.
                If lsvMenu.Items.Count > 0 Then
                    Try
                        j = lsvMenu.SelectedItems(0).Index + 1
                    Catch exp As Exception
                        j = lsvMenu.Items.Count
                    End Try
                Else
                    j = 0
                End If

                '新たな商品の場合
                Lvi = lsvMenu.Items.Insert(j, strMenu, 4)
                Lvi.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, 1))
                Lvi.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Format(CInt(strMoney), "\\#,0")))
                Lvi.Tag = strMenu & vbTab & "（なし）" & vbTab & strMoney & vbTab & "1" & vbTab & strInputNo
            End If

            Lvi.Selected = True
            Lvi.EnsureVisible()

            cmdDel.Enabled = True
            cmdReset.Enabled = True
            cmdNumChange.Enabled = True
            cmdGo.Enabled = True
            _cmdMai_0.Enabled = True
            _cmdMai_1.Enabled = True
            RegiKeisan()

            blnChange = True

        End If
    End Sub


    Private Sub cmdNumChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNumChange.Click
        ' The dialog reaches this form through formPreMenu.
        formPreMenu = Me

        frmMenuIn.Tag = "Change"
        frmMenuIn.ShowDialog()

        ' Set after the dialog closes whether or not anything was edited in it.
        blnChange = True
    End Sub

    Private Sub cmdPoi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPoi.Click

        ' frmWariPo reaches this form through formPreMenu.
        formPreMenu = Me
        frmWariPo.ShowDialog()

    End Sub

    ''' <summary>
    ''' Empties the whole order, disables every button that needs rows and recomputes totals for the
    ''' empty list.
    ''' </summary>
    Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
        lsvMenu.Items.Clear()

        cmdDel.Enabled = False
        cmdReset.Enabled = False
        cmdNumChange.Enabled = False
        cmdGo.Enabled = False
        _cmdMai_0.Enabled = False
        _cmdMai_1.Enabled = False
        RegiKeisan()

        blnChange = True
    End Sub


    Private Sub cmdWari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWari.Click
        formPreMenu = Me
        frmWari.ShowDialog()
    End Sub

#End Region

#Region "プロパティ（更新及びイベント）"
    ''' <summary>
    ''' Changing the time counts as an unsaved edit.
    ''' </summary>
    Private Sub dtpTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpTime.ValueChanged
        blnChange = True
    End Sub

    Private Sub frmOrderChange_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Shown
        ' Activated also fires when each modal dialog on this form returns, so Re_View runs after
        ' every one. Where no window manager activates the form (Xvfb), Shown loads the board.
        Re_View()
    End Sub

    Private Sub frmOrderChange_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim shtKeyCode As Short
        Dim shtShift As Short

        shtKeyCode = e.KeyCode
        ' KeyData divided by &H10000 moves the modifier bits down: Shift gives 1, Control 2, Alt
        ' 4, so Ctrl+F12 gives 2.
        shtShift = e.KeyData \ &H10000

        ' F12 opens frmRegi with this form in formPreMenu.
        If shtKeyCode = System.Windows.Forms.Keys.F12 Then
            formPreMenu = Me
            frmRegi.ShowDialog()
        End If

    End Sub

    Private Sub frmOrderChange_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Dim shtMsg As Short

        If blnChange = True Then
            ' The style flags add up to 32 + 2 + 16 + 1 = 51, which shows Yes/No/Cancel buttons (2
            ' + 1 = 3) with the exclamation icon (32 + 16 = 48).
            shtMsg = MsgBox("注文品目が変更されています。保存しますか？", MsgBoxStyle.Question + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, "保存確認")
            ' Yes saves through cmdGo_Click before closing, No disposes without saving, and Cancel
            ' or any other result cancels the close.
            If shtMsg = MsgBoxResult.Yes Then
                cmdGo_Click(cmdGo, New System.EventArgs)
                Me.Close()
            ElseIf shtMsg = MsgBoxResult.No Then
                Me.Dispose()
            Else
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub frmOrderChange_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' All three conditions are evaluated (And, not AndAlso); points are added only when
        ' S_P_Use is "1", the customer's points are zero or more and SalesData.Poi is true.
        If (ShopData.S_P_Use = "1") And (CustomerData.Poi >= 0) And (SalesData.Poi) Then
            Point_Add()
        End If

        '顧客データの更新
        If CustomerData.UpdateData = False Then
            MsgBox("顧客データの書き込みに失敗しました。" & vbCrLf & "エラー", MsgBoxStyle.Exclamation, "割引額が不適切です")
        End If

        Me.Dispose()
    End Sub



    ''' <summary>
    ''' Any change to a total label recomputes and marks the order as changed.
    ''' </summary>
    Private Sub _lblKei_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _lblKei_0.TextChanged, _lblKei_1.TextChanged, _lblKei_10.TextChanged
        RegiKeisan()
        blnChange = True
    End Sub

    Private Sub _lblPoi_TextChanged(sender As Object, e As EventArgs) Handles _lblPoi_0.TextChanged, _lblPoi_1.TextChanged
        RegiKeisan()
        blnChange = True
    End Sub

    Private Sub lsvMenu_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsvMenu.DoubleClick
        If lsvMenu.Items.Count > 0 Then
            cmdNumChange_Click(cmdNumChange, New System.EventArgs)
        End If
    End Sub

    Private Sub txtItemNo_TextChanged(sender As Object, e As EventArgs) Handles txtItemNo.TextChanged
        ' &H8000000F is the OLE form of the system button-face color; &H8080FF is in BGR order,
        ' giving red 255, green 128, blue 128, the highlight used for active buttons.
        If txtItemNo.Text = Nothing Then
            cmdNoGo.Enabled = False
            cmdNoGo.BackColor = ColorTranslator.FromOle(&H8000000F)
        Else
            cmdNoGo.Enabled = True
            cmdNoGo.BackColor = ColorTranslator.FromOle(&H8080FF)
        End If

        If txtItemNo.Text = Nothing Then
            cmdClear.Enabled = False
            cmdAllClear.Enabled = False
            cmdClear.BackColor = ColorTranslator.FromOle(&H8000000F)
            cmdAllClear.BackColor = ColorTranslator.FromOle(&H8000000F)
        Else
            cmdClear.Enabled = True
            cmdAllClear.Enabled = True
            cmdClear.BackColor = ColorTranslator.FromOle(&H8080FF)
            cmdAllClear.BackColor = ColorTranslator.FromOle(&H8080FF)
        End If

    End Sub


    ''' <summary>
    ''' Kana prefix search. It shows up to 18 matching items as buttons, enables only the kana
    ''' buttons that can extend the prefix, and appends the next character automatically when every
    ''' match continues with the same one.
    ''' </summary>
    Private Sub txtMojiSearch_TextChanged(sender As Object, e As EventArgs) Handles txtMojiSearch.TextChanged

        Dim i As Short
        Dim j As Short
        Dim k As Short
        Dim strMoji As String
        Dim shtLen As Short
        Dim strKana1 As String
        Dim strKana2 As String
        Dim strKana As String
        Dim blnKanaOne As Boolean
        Dim strSQL As String
        Dim blnForward As Boolean
        Dim arrKanaCheck() As Boolean

        ReDim arrKanaCheck(223)

        'MotoNumによって呼び出し範囲を変更し高速呼び出しファイル数を抑える
        shtLen = Len(txtMojiSearch.Text)
        ' shtMotoNum keeps the previous length; blnForward is true only when text was added or
        ' kept, so a backspace never triggers auto-append.
        If shtLen >= shtMotoNum Then
            blnForward = True
        Else
            blnForward = False
        End If

        shtMotoNum = shtLen

        strMoji = txtMojiSearch.Text

        'まず該当する読みに対して存在するザルをオフ
        For i = 166 To 223

            ' Every kana button, codes 166 to 223 (58 in all), is disabled first; the loops below
            ' re-enable only those seen in matching rows.
            _cmd50(i).Enabled = False
            _cmd50(i).BackColor = ColorTranslator.FromOle(&H8000000F)

        Next

        'メニューボードを初期化
        For i = 0 To 17
            ' Only 18 result buttons exist; j keeps counting past 17, but later rows just update
            ' the kana buttons.
            _cmdMenu50(i).Visible = False
        Next

        j = 0
        strKana2 = Nothing
        blnKanaOne = True

        If shtLen <> 0 Then

            cmdMojiClear.Enabled = True
            cmdMojiAllClear.Enabled = True
            cmdMojiClear.BackColor = ColorTranslator.FromOle(&H8080FF)
            cmdMojiAllClear.BackColor = ColorTranslator.FromOle(&H8080FF)

            ' Matches rows whose first shtLen kana characters equal the typed text; typing 2
            ' characters compares left(kana, 2).
            strSQL = "SELECT * from Menu where left(kana," & shtLen & ") = '" & addSlashes(strMoji) & "'"
            sqlCom.CommandText = strSQL
            Try
                pRS = sqlCom.ExecuteReader

                If pRS.HasRows Then
                    While pRS.Read

                        If j <= 17 Then
                            _cmdMenu50(j).Visible = True
                            _cmdMenu50(j).Text = pRS("Small")
                            _cmdMenu50(j).Tag = pRS("ID")

                            '高速呼び出し番号ファイル
                            str50ItemNo(j) = CStr(pRS("ItemNo"))
                        End If

                        ' The character right after the prefix: with 2 typed characters it is the
                        ' third character of the row's kana.
                        strKana1 = Mid(pRS("Kana"), shtLen + 1, 1)

                        ' An empty next character means a row's kana equals the typed prefix
                        ' exactly; clearing blnKanaOne then blocks auto-append.
                        If strKana1 <> Nothing Then
                            k = Asc(strKana1)

                            If k >= 166 And k <= 223 Then
                                _cmd50(k).Enabled = True
                                _cmd50(k).BackColor = ColorTranslator.FromOle(&H8080FF)
                            End If

                            ' strKana2 grows only when it differs from the new character. Rows
                            ' continuing with A, A, B give "A", "A", "AB", so its length is 1 only
                            ' when all rows continue the same way.
                            If strKana2 <> strKana1 Then
                                strKana2 = strKana2 & strKana1
                            End If

                        Else
                            'strKana1がnullの場合(未登録の商品)、2文字になっているかチェック
                            blnKanaOne = False
                        End If

                        j = j + 1
                    End While

                End If
            Catch ex As Exception
                DB_Error(ex.Message & New StackFrame(1).GetMethod().Name)
            Finally
                pRS.Close()
            End Try
        Else

            cmdMojiClear.Enabled = False
            cmdMojiAllClear.Enabled = False
            cmdMojiClear.BackColor = ColorTranslator.FromOle(&H8000000F)
            cmdMojiAllClear.BackColor = ColorTranslator.FromOle(&H8000000F)

            ' With empty text every row is read, only to enable the kana buttons for first
            ' characters; the result buttons stay hidden.
            strSQL = "SELECT * from Menu"
            sqlCom.CommandText = strSQL
            Try
                pRS = sqlCom.ExecuteReader
                If pRS.HasRows Then
                    While pRS.Read

                        ' A null kana becomes Nothing; its empty first character fails the test
                        ' below, so the row is skipped.
                        If IsDBNull(pRS("Kana")) Then
                            strKana = Nothing
                        Else
                            strKana = pRS("Kana")
                        End If

                        strKana1 = Mid(strKana, 1, 1)
                        If strKana1 <> "" Then

                            k = Asc(strKana1)

                            If k >= 166 And k <= 223 Then
                                _cmd50(k).Enabled = True
                                _cmd50(k).BackColor = ColorTranslator.FromOle(&H8080FF)

                            End If

                        End If
                    End While
                End If
            Catch ex As Exception
                DB_Error(ex.Message & New StackFrame(1).GetMethod().Name)
            Finally
                pRS.Close()
            End Try

        End If

        ' Setting Text fires this handler again with a longer prefix, so unique continuations can
        ' chain across several characters. With empty input strKana2 has length 0 and nothing is
        ' appended.
        If blnKanaOne = True And Len(strKana2) = 1 And blnForward = True Then
            txtMojiSearch.Text = strMoji & strKana2
        End If

    End Sub

    Private Sub lsvMenu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsvMenu.SelectedIndexChanged

        ' Only row-level buttons follow the selection; cmdReset and cmdGo are left as they are.
        If lsvMenu.SelectedItems.Count > 0 Then
            cmdDel.Enabled = True
            cmdNumChange.Enabled = True
            _cmdMai_0.Enabled = True
            _cmdMai_1.Enabled = True
        Else
            cmdDel.Enabled = False
            cmdNumChange.Enabled = False
            _cmdMai_0.Enabled = False
            _cmdMai_1.Enabled = False
        End If
    End Sub

    Private Sub lblOtu_Click(sender As Object, e As EventArgs) Handles lblOtu.Click

    End Sub

    Private Sub _cmdNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNo_0.Click, _cmdNo_1.Click, _cmdNo_2.Click, _cmdNo_3.Click, _cmdNo_4.Click, _cmdNo_5.Click, _cmdNo_6.Click, _cmdNo_7.Click, _cmdNo_8.Click, _cmdNo_9.Click, _cmdNo_10.Click

        ' Each digit button appends its own caption and moves the caret to the end.
        txtItemNo.Text = txtItemNo.Text & CType(sender, Button).Text
        txtItemNo.Focus()
        txtItemNo.SelectionStart = Len(txtItemNo.Text)

    End Sub

#End Region

    Private Sub cmdClear_Click(sender As Object, e As EventArgs) Handles cmdClear.Click

        ' Removes the last typed character; empty text is left alone.
        If txtItemNo.Text <> Nothing Then
            txtItemNo.Text = Strings.Left(txtItemNo.Text, Len(txtItemNo.Text) - 1)
        End If

    End Sub

    Private Sub cmdAllClear_Click(sender As Object, e As EventArgs) Handles cmdAllClear.Click
        txtItemNo.Text = Nothing
    End Sub

    Private Sub cmdChange_Click(sender As Object, e As EventArgs) Handles cmdChange.Click

        ' Cycles the SEARCH setting: 0 or 1 shows picFrame and saves 2, 2 shows picNo and saves 3,
        ' 3 shows picDraw50 and pic50 and saves 0. Any other value changes no panel and saves
        ' nothing, but Re_View still runs.
        Select Case CShort(GetSetting("Deli_taro", "SET", "SEARCH", 0))

            Case 0, 1 '50ボード
                picDraw50.Visible = False
                pic50.Visible = False
                picFrame.Visible = True
                picNo.Visible = False

                SaveSetting("Deli_taro", "SET", "SEARCH", CStr(2)) '商品番号
            Case 2 '商品番号

                picDraw50.Visible = False
                pic50.Visible = False
                picFrame.Visible = False
                picNo.Visible = True

                txtItemNo.Focus()

                SaveSetting("Deli_taro", "SET", "SEARCH", CStr(3)) 'DRAW50
            Case 3 'DRAW50

                picDraw50.Visible = True
                pic50.Visible = True
                picFrame.Visible = False
                picNo.Visible = False

                SaveSetting("Deli_taro", "SET", "SEARCH", CStr(0)) '50ボード
        End Select

        Re_View()

    End Sub

    ''' <summary>
    ''' Panel_View runs on every tab change.
    ''' </summary>
    Private Sub tabM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabM.SelectedIndexChanged
        Call Panel_View()
    End Sub
End Class
