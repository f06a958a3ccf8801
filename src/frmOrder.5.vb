' Runs the order-entry screen: menu board buttons, a single-byte kana search keypad with up to 18
' result buttons, and a list view of order lines. Both kinds of menu button look up a row through
' the shared sqlCom command and pRS reader and leave its values in the shared strMenu, strMoney
' and strItemNo. Then they either open frmMenuIn in "Add" mode or add or merge a list row
' themselves, depending on the MENU setting. Each row's Tag holds tab-separated name, "（なし）", unit
' price, quantity and item number. Any change to the list is followed by B_Con, btnGo and
' RegiKeisan so the button states and totals stay current.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Partial Friend Class frmOrder
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで生成されたコード "
#End Region 

	
	''' <summary>
	''' One handler serves all 120 board buttons on every tab page; each button's Tag is its slot
	''' number on the page.
	''' </summary>
	Private Sub _cmdMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdMenu_1.Click, _cmdMenu_2.Click, _cmdMenu_3.Click, _cmdMenu_4.Click, _cmdMenu_5.Click, _cmdMenu_6.Click, _cmdMenu_7.Click, _cmdMenu_8.Click, _cmdMenu_9.Click, _cmdMenu_10.Click, _cmdMenu_11.Click, _cmdMenu_12.Click, _cmdMenu_13.Click, _cmdMenu_14.Click, _cmdMenu_15.Click, _cmdMenu_16.Click, _cmdMenu_17.Click, _cmdMenu_18.Click, _cmdMenu_19.Click, _cmdMenu_20.Click, _cmdMenu_21.Click, _cmdMenu_22.Click, _cmdMenu_23.Click, _cmdMenu_24.Click, _cmdMenu_25.Click, _cmdMenu_26.Click, _cmdMenu_27.Click, _cmdMenu_28.Click, _cmdMenu_29.Click, _cmdMenu_30.Click, _cmdMenu_31.Click, _cmdMenu_32.Click, _cmdMenu_33.Click, _cmdMenu_34.Click, _cmdMenu_35.Click, _cmdMenu_36.Click, _cmdMenu_37.Click, _cmdMenu_38.Click, _cmdMenu_39.Click, _cmdMenu_40.Click, _cmdMenu_41.Click, _cmdMenu_42.Click, _cmdMenu_43.Click, _cmdMenu_44.Click, _cmdMenu_45.Click, _cmdMenu_46.Click, _cmdMenu_47.Click, _cmdMenu_48.Click, _cmdMenu_49.Click, _cmdMenu_50.Click, _cmdMenu_51.Click, _cmdMenu_52.Click, _cmdMenu_53.Click, _cmdMenu_54.Click, _cmdMenu_55.Click, _cmdMenu_56.Click, _cmdMenu_57.Click, _cmdMenu_58.Click, _cmdMenu_59.Click, _cmdMenu_60.Click, _cmdMenu_61.Click, _cmdMenu_62.Click, _cmdMenu_63.Click, _cmdMenu_64.Click, _cmdMenu_65.Click, _cmdMenu_66.Click, _cmdMenu_67.Click, _cmdMenu_68.Click, _cmdMenu_69.Click, _cmdMenu_70.Click, _cmdMenu_71.Click, _cmdMenu_72.Click, _cmdMenu_73.Click, _cmdMenu_74.Click, _cmdMenu_75.Click, _cmdMenu_76.Click, _cmdMenu_77.Click, _cmdMenu_78.Click, _cmdMenu_79.Click, _cmdMenu_80.Click, _cmdMenu_81.Click, _cmdMenu_82.Click, _cmdMenu_83.Click, _cmdMenu_84.Click, _cmdMenu_85.Click, _cmdMenu_86.Click, _cmdMenu_87.Click, _cmdMenu_88.Click, _cmdMenu_89.Click, _cmdMenu_90.Click, _cmdMenu_91.Click, _cmdMenu_92.Click, _cmdMenu_93.Click, _cmdMenu_94.Click, _cmdMenu_95.Click, _cmdMenu_96.Click, _cmdMenu_97.Click, _cmdMenu_98.Click, _cmdMenu_99.Click, _cmdMenu_100.Click, _cmdMenu_101.Click, _cmdMenu_102.Click, _cmdMenu_103.Click, _cmdMenu_104.Click, _cmdMenu_105.Click, _cmdMenu_106.Click, _cmdMenu_107.Click, _cmdMenu_108.Click, _cmdMenu_109.Click, _cmdMenu_110.Click, _cmdMenu_111.Click, _cmdMenu_112.Click, _cmdMenu_113.Click, _cmdMenu_114.Click, _cmdMenu_115.Click, _cmdMenu_116.Click, _cmdMenu_117.Click, _cmdMenu_118.Click, _cmdMenu_119.Click, _cmdMenu_120.Click
		Dim index As Integer = CType(sender, System.Windows.Forms.Button).Tag
		
		Dim lsvItem As New ListViewItem
		Dim added As Boolean
		Dim i As Short
		Dim sl As Short
		
		Dim curPage As Short
		Dim strSQL As String

        '最大品目数チェック
        If Me.lsvMenu.Items.Count >= 50 Then
            ' The limit counts list rows, not quantities, and is checked before the lookup, so at
            ' 50 rows even adding one to an existing row is refused.
            MsgBox("50品目以上は登録できません。", MsgBoxStyle.Exclamation, "注文商品の上限に達しています")
            Exit Sub
        End If

        ' SelectedIndex is zero-based, so curPage starts at 1.
        curPage = tabM.SelectedIndex + 1
        ' Each page covers a block of 120 IDs, e.g. the second tab (curPage 2) with Tag 5 queries
        ' ID 125.
        strSQL = "select * from MenuB where ID = " & (curPage - 1) * 120 + index

        sqlCom.CommandText = strSQL
        Try
            ' pRS is shared with the other handlers; the Finally block closes it on every exit,
            ' including the Exit Sub paths.
            pRS = sqlCom.ExecuteReader()
            If pRS.HasRows = True Then
                ' If more than one row matches, the values from the last row read are kept.
                Do Until Not pRS.Read
                    strMenu = CStr(pRS("Name"))
                    strMoney = CStr(CInt(pRS("Money")))

                    ' The item number comes from strBoardItemNo at the button's slot index, not
                    ' from the database row.
                    strItemNo = strBoardItemNo(index)

                Loop
            Else
                ' No matching row means the click does nothing.
                Exit Sub
            End If

        Catch ex As Exception
            ' StackFrame(1) adds the name of the method that called this handler to the message
            ' passed to DB_Error.
            DB_Error(ex.Message & New Diagnostics.StackFrame(1).GetMethod.Name)
            Exit Sub
        Finally
            pRS.Close()
        End Try

        ' An unset MENU value reads back as "", which VB treats as equal to Nothing, so an unset
        ' value and "0" both take the dialog path; any other value adds the item directly.
        If GetSetting("Deli_taro", "SET", "MENU", "") = Nothing Or GetSetting("Deli_taro", "SET", "MENU", "") = "0" Then

            ' formPreMenu is set to this form before every dialog it opens from here.
            formPreMenu = Me
            frmMenuIn.Tag = "Add"
            ' lblBoard gets the full computed ID, e.g. 125, not the slot number.
            frmMenuIn.lblBoard.Text = (curPage - 1) * 120 + index
            frmMenuIn.lblName.Text = strMenu
            frmMenuIn.lblMoney.Text = CInt(strMoney)
            frmMenuIn.lblItemNo.Text = strItemNo

            frmMenuIn.ShowDialog()

        Else
            '既に注文済みかどうかを検知
            added = False
            ' Looks for an existing row with the same name so that its quantity can be raised
            ' instead of adding a new row.
            For i = 0 To lsvMenu.Items.Count - 1
                ' Names ending in "@" are never merged, so every click adds a separate row.
                If Strings.Right(strMenu, 1) = "@" Then    '1円メニューなら
                    Exit For
                End If
                ' With DMENU set to 1 merging is also skipped; the default 0 keeps merging on.
                If GetSetting("Deli_taro", "SET", "DMENU", 0) = 1 Then 'ダブルメニュー許可なら
                    Exit For
                End If

                If strMenu = lsvMenu.Items(i).Text Then

                    lsvItem = lsvMenu.Items.Item(i)

                    ' Insert puts the new quantity (old + 1, e.g. "2" becomes "3") at position 1,
                    ' ahead of the earlier sub-items, which move to later positions.
                    lsvItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, CStr(CShort(lsvItem.SubItems.Item(1).Text) + 1)))

                    ' The price column shows the unit price with thousands grouping, not price
                    ' times quantity.
                    lsvItem.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Format(CInt(strMoney), "\\#,0")))
                    ' The Tag is rebuilt so its quantity field matches the new count; the rest of
                    ' the order code reads the row from this tab-separated string.
                    lsvItem.Tag = strMenu & vbTab & "（なし）" & vbTab & strMoney & vbTab & lsvItem.SubItems.Item(1).Text & vbTab & strItemNo

                    added = True
                    Exit For
                End If
            Next

            If Not added Then
                ' A new row goes just after the selected row, or at the end when nothing is
                ' selected.
                If lsvMenu.SelectedItems.Count > 0 Then
                    sl = lsvMenu.SelectedItems(0).Index + 1
                Else
                    sl = lsvMenu.Items.Count
                End If

                ' Image index 4 is the icon used for every row added in this file.
                lsvItem = lsvMenu.Items.Insert(sl, strMenu, 4)
                lsvItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, CStr(1)))
                lsvItem.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Format(CInt(strMoney), "\\#,0")))
                lsvItem.Tag = strMenu & vbTab & "（なし）" & vbTab & strMoney & vbTab & "1" & vbTab & strItemNo
            End If

            ' Selecting the touched row makes the next new item go right after it.
            lsvItem.Selected = True
            lsvItem.EnsureVisible()

            ' The list now has at least one row, so the order controls and btnGo are enabled and
            ' the totals are recalculated.
            Call B_Con(True)
            Me.btnGo.Enabled = True
            Call RegiKeisan()

        End If
	End Sub
	

    ''' <summary>
    ''' Each keypad button's Tag holds a single-byte character code from 166 to 223; Chr turns it
    ''' into a character in the system code page, which is appended to the search text and so
    ''' triggers txtMojiSearch_TextChanged.
    ''' </summary>
    Private Sub _cmd50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmd50_166.Click, _cmd50_167.Click, _cmd50_168.Click, _cmd50_169.Click, _cmd50_170.Click, _cmd50_171.Click, _cmd50_172.Click, _cmd50_173.Click, _cmd50_174.Click, _cmd50_175.Click, _cmd50_176.Click, _cmd50_177.Click, _cmd50_178.Click, _cmd50_179.Click, _cmd50_180.Click, _cmd50_181.Click, _cmd50_182.Click, _cmd50_183.Click, _cmd50_184.Click, _cmd50_185.Click, _cmd50_186.Click, _cmd50_187.Click, _cmd50_188.Click, _cmd50_189.Click, _cmd50_190.Click, _cmd50_191.Click, _cmd50_192.Click, _cmd50_193.Click, _cmd50_194.Click, _cmd50_195.Click, _cmd50_196.Click, _cmd50_197.Click, _cmd50_198.Click, _cmd50_199.Click, _cmd50_200.Click, _cmd50_201.Click, _cmd50_202.Click, _cmd50_203.Click, _cmd50_204.Click, _cmd50_205.Click, _cmd50_206.Click, _cmd50_207.Click, _cmd50_208.Click, _cmd50_209.Click, _cmd50_210.Click, _cmd50_211.Click, _cmd50_212.Click, _cmd50_213.Click, _cmd50_214.Click, _cmd50_215.Click, _cmd50_216.Click, _cmd50_217.Click, _cmd50_218.Click, _cmd50_219.Click, _cmd50_220.Click, _cmd50_221.Click, _cmd50_222.Click, _cmd50_223.Click

        ' strChr holds the numeric code from Tag, not a string.
        Dim strChr As Short

        strChr = CType(sender, System.Windows.Forms.Button).Tag
        Me.txtMojiSearch.Text = Me.txtMojiSearch.Text & Chr(strChr)
	End Sub
	
	''' <summary>
	''' Rebuilds the keypad and the result buttons from the current search text, and may add one
	''' more character itself when every match continues the same way.
	''' </summary>
	Private Sub txtMojiSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMojiSearch.TextChanged
	'文字列置き換え　文字列検索の処理それぞれの文字がキーでオカサレル
        Dim i As Short
        ' MojiIndex counts every matching row, including those past the 18 shown.
        Dim MojiIndex As Short 'ボタンのインデックスを計算する
        Dim Nowmoji As String 'ひらがな一文字を指定する
        Dim moji2 As String
        Dim name2 As String
        Dim MojiNum As Short
        Dim MojiKana As String
        Dim NowTrue As Boolean
        Dim SearchTrue As Boolean
        Dim MojiGazou(223) As Boolean
        Dim MojiCode As Short
        Dim strSQL As String
        SearchTrue = False
        NowTrue = True '状況を表す変数
        '最初に現在のテキストの文字列の位置を確認して、ソノ後ろに付け足す
        'キー文字列を代入！
        MojiNum = Len(Me.txtMojiSearch.Text)
        ' SearchTrue is set only when the text did not get shorter, so deleting a character never
        ' makes the handler add one back.
        If MojiNum >= shtMotoNum Then
            SearchTrue = True 'これは決定の判定
        End If
        ' shtMotoNum is updated before the Text assignment at the end, so the handler that fires
        ' again from that assignment sees the new length.
        shtMotoNum = MojiNum 'ここグルグル回らないようにする

        moji2 = Me.txtMojiSearch.Text '文字列を決定する
        'すべてのキーをオフにする
        For i = 166 To 223
            _cmd50(i).Enabled = False
            _cmd50(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        Next i

        'ボタンを一度すべて消す
        For i = 0 To 17
            _cmdMenu50(i).Visible = False
        Next i
        '文字が検索された回数
        MojiIndex = 0

        MojiKana = vbNullString

        If MojiNum <> 0 Then
            Me.cmdMojiClear.Enabled = True
            Me.cmdMojiAllClear.Enabled = True
            Me.cmdMojiClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            Me.cmdMojiAllClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            'メニューを検索  最大18はい
            strSQL = "SELECT * from Menu where left(kana," & MojiNum & ") = '" & Replace(moji2, "'", "''") & "'"
            sqlCom.CommandText = strSQL
            Try
                pRS = sqlCom.ExecuteReader()
                If pRS.HasRows = True Then
                    Do Until Not pRS.Read
                        '18はいまで表示
                        If MojiIndex <= 17 Then
                            _cmdMenu50(MojiIndex).Visible = True
                            _cmdMenu50(MojiIndex).Text = pRS("Small")
                            _cmdMenu50(MojiIndex).Tag = pRS("ID")
                            ' str50ItemNo runs in parallel with the result buttons, slot for slot.
                            str50ItemNo(MojiIndex) = CStr(pRS("ItemNo"))

                        End If
                        '次のキーがあるボタンをオンにする　今の文字内容で表示しないメニューは後で消す
                        Nowmoji = Mid(CStr(pRS("Kana")), MojiNum + 1, 1)
                        If Nowmoji <> vbNullString Then
                            MojiCode = Asc(Nowmoji)

                            ' Asc gives the single-byte code, which is also the key's index, so
                            ' only codes that have a key (166 to 223) can be enabled.
                            If MojiCode >= 166 And MojiCode <= 223 Then
                                _cmd50(MojiCode).Enabled = True
                                _cmd50(MojiCode).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
                            End If
                            ' MojiKana compares the whole accumulated string with one character,
                            ' so it stays one character long only while every next character is
                            ' the same; once a second character is added it only grows.
                            If MojiKana <> Nowmoji Then
                                MojiKana = MojiKana & Nowmoji
                            End If
                        Else
                            ' A menu whose kana ends at the prefix stops the automatic append,
                            ' because that menu is already a full match.
                            NowTrue = False
                        End If

                        MojiIndex = MojiIndex + 1
                    Loop

                End If

            Catch ex As Exception
                DB_Error(ex.Message & New Diagnostics.StackFrame(1).GetMethod.Name)
            Finally
                pRS.Close()
            End Try
        Else
            ' With no text the clear keys are greyed out and every menu is scanned so that only
            ' valid first characters are enabled.
            Me.cmdMojiClear.Enabled = False
            Me.cmdMojiAllClear.Enabled = False
            Me.cmdMojiClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            Me.cmdMojiAllClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            'メニューを検索
            strSQL = "SELECT * from Menu"
            sqlCom.CommandText = strSQL
            Try
                pRS = sqlCom.ExecuteReader()
                If pRS.HasRows = True Then
                    Do Until Not pRS.Read
                        ' A null Kana is treated as empty, so that row enables no key.
                        If IsDBNull(pRS("Kana")) Then
                            name2 = vbNullString
                        Else
                            name2 = CStr(pRS("Kana"))
                        End If

                        Nowmoji = Mid(name2, 1, 1)
                        If Nowmoji <> "" Then
                            MojiCode = Asc(Nowmoji)
                            If MojiCode >= 166 And MojiCode <= 223 Then
                                _cmd50(MojiCode).Enabled = True
                                _cmd50(MojiCode).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
                            End If
                        End If
                    Loop

                End If

            Catch ex As Exception
                DB_Error(ex.Message & New Diagnostics.StackFrame(1).GetMethod.Name)
            Finally
                pRS.Close()
            End Try
        End If
	
	'    必要なら文字を付けたしておく
	        If SearchTrue And Len(MojiKana) = 1 And NowTrue Then
	            ' Example: typing "X" when every match continues with "Y" sets the text to "XY";
	            ' the handler runs again and keeps extending while the next character is the same
	            ' for all matches.
	            Me.txtMojiSearch.Text = moji2 & MojiKana
	        End If
	End Sub
	
	
	''' <summary>
	''' Removes the last character; the shorter text makes SearchTrue False, so no automatic append
	''' follows.
	''' </summary>
	Private Sub cmdMojiClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMojiClear.Click
        Dim sl As Short

        sl = Len(Me.txtMojiSearch.Text)
        If sl > 0 Then
            Me.txtMojiSearch.Text = Strings.Left(Me.txtMojiSearch.Text, sl - 1)
        End If

	End Sub
	
	''' <summary>
	''' Clearing the text makes TextChanged take the empty branch and enable every first character.
	''' </summary>
	Private Sub cmdMojiAllClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMojiAllClear.Click
        Me.txtMojiSearch.Text = vbNullString
	End Sub
	
	
	''' <summary>
	''' Handles the 18 search result buttons; each Tag was set to the menu ID from the search query.
	''' </summary>
	Private Sub _cmdMenu50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdMenu50_0.Click, _cmdMenu50_1.Click, _cmdMenu50_2.Click, _cmdMenu50_3.Click, _cmdMenu50_4.Click, _cmdMenu50_5.Click, _cmdMenu50_6.Click, _cmdMenu50_7.Click, _cmdMenu50_8.Click, _cmdMenu50_9.Click, _cmdMenu50_10.Click, _cmdMenu50_11.Click, _cmdMenu50_12.Click, _cmdMenu50_13.Click, _cmdMenu50_14.Click, _cmdMenu50_15.Click, _cmdMenu50_16.Click, _cmdMenu50_17.Click
		Dim index As Integer = CType(sender, System.Windows.Forms.Button).Tag
		Dim lsvItem As New ListViewItem
		Dim added As Boolean
		Dim i As Short
		Dim sl As Short

        '最大品目数チェック
        If Me.lsvMenu.Items.Count >= 50 Then
            ' The same 50-row limit as the board buttons, checked before the lookup.
            MsgBox("50品目以上は登録できません。", MsgBoxStyle.Exclamation, "注文商品の上限に達しています")
            Exit Sub
        End If

        ' The ID is quoted as a string literal here, unlike the numeric comparison used for MenuB.
        strSQL = "SELECT * from Menu where ID= '" & CStr(index) & "'"
        sqlCom.CommandText = strSQL
        Try
            pRS = sqlCom.ExecuteReader()
            If pRS.HasRows = True Then
                Do Until Not pRS.Read
                    ' The name comes from the Small column and the item number from the row
                    ' itself, unlike the board path.
                    strMenu = CStr(pRS("Small"))
                    strMoney = CStr(pRS("Money"))
                    strItemNo = CStr(pRS("ItemNo"))
                Loop
            Else
                Exit Sub
            End If
        Catch ex As Exception
            DB_Error(ex.Message & New Diagnostics.StackFrame(1).GetMethod.Name)
            Exit Sub
        Finally
            pRS.Close()
        End Try

        ' The dialog path matches the board handler, except that lblBoard is not set.
        If GetSetting("Deli_taro", "SET", "MENU", "") = Nothing Or GetSetting("Deli_taro", "SET", "MENU", "") = "0" Then
            formPreMenu = Me
            frmMenuIn.Tag = "Add"
            frmMenuIn.lblName.Text = strMenu
            frmMenuIn.lblMoney.Text = CInt(strMoney)
            frmMenuIn.lblItemNo.Text = strItemNo

            frmMenuIn.ShowDialog()
        Else
            '既に注文済みかどうかを検知
            added = False
            For i = 0 To lsvMenu.Items.Count - 1
                If Strings.Right(strMenu, 1) = "@" Then    '1円メニューなら
                    Exit For
                End If
                If GetSetting("Deli_taro", "SET", "DMENU", 0) = 1 Then 'ダブルメニュー許可なら
                    Exit For
                End If

                If strMenu = Me.lsvMenu.Items(i).Text Then
                    lsvItem = Me.lsvMenu.Items.Item(i)

                    ' Same insert-ahead quantity update as the board handler, e.g. "1" becomes
                    ' "2".
                    lsvItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, CStr(CShort(lsvItem.SubItems.Item(1).Text) + 1)))
                    lsvItem.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Format(CInt(strMoney), "\\#,0")))
                    lsvItem.Tag = strMenu & vbTab & "（なし）" & vbTab & strMoney & vbTab & lsvItem.SubItems.Item(1).Text & vbTab & strItemNo
                    lsvItem.Selected = True

                    added = True
                    Exit For
                End If
            Next i

            If Not added Then
                If Me.lsvMenu.SelectedItems.Count > 0 Then
                    sl = Me.lsvMenu.SelectedItems.Item(0).Index + 1
                Else
                    sl = Me.lsvMenu.Items.Count
                End If

                ' As with the board buttons, a new row goes after the selection or at the end.
                lsvItem = Me.lsvMenu.Items.Insert(sl, strMenu, 4)
                lsvItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, CStr(1)))
                lsvItem.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Format(CInt(strMoney), "\\#,0")))
                lsvItem.Tag = strMenu & vbTab & "（なし）" & vbTab & strMoney & vbTab & "1" & vbTab & strItemNo
            End If

            lsvItem.Selected = True
            lsvItem.EnsureVisible()

            Call B_Con(True)
            Me.btnGo.Enabled = True
            Call RegiKeisan()
        End If

	End Sub
	
	''' <summary>
	''' Removes only the first selected row, then recalculates; when the list becomes empty the
	''' order controls and btnGo are disabled again.
	''' </summary>
	Private Sub cmdDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDel.Click
        If Me.lsvMenu.SelectedItems.Count = 0 Then Exit Sub '選択されていない場合は何もしない
        Me.lsvMenu.Items.RemoveAt(Me.lsvMenu.SelectedItems.Item(0).Index) '選択アイテムを消去
        Call RegiKeisan()
        If Me.lsvMenu.Items.Count = 0 Then
            Call B_Con(False)
            Me.btnGo.Enabled = False
        End If
	End Sub
	
	Private Sub cmdNumChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNumChange.Click
        formPreMenu = Me

        ' The Tag "Change" puts frmMenuIn in the other mode, next to the "Add" mode used when
        ' adding.
        frmMenuIn.Tag = "Change"
        frmMenuIn.ShowDialog()
	End Sub
	
	Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
        ' Cancel leaves the list as it was; OK clears every row.
        If MsgBox("すべて消去してもよろしいですか？", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "注文品目消去確認") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        '解除
        Me.lsvMenu.Items.Clear()
        Call B_Con(False)
        Me.btnGo.Enabled = False

        Call RegiKeisan()
		
	End Sub
	
	Private Sub cmdWari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWari.Click
        formPreMenu = Me
        frmWari.ShowDialog()
	End Sub
	
	''' <summary>
	''' Runs on every activation, including each return from a modal dialog, so the checkboxes are
	''' reset from CustomerData each time.
	''' </summary>
	Private Sub frmOrder_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' With SEARCH set to "3" the item number box takes focus; On Error Resume Next ignores a
        ' failed Focus call.
        If GetSetting("Deli_taro", "SET", "SEARCH", "") = "3" Then
            On Error Resume Next
            txtItemNo.Focus()
        End If
        If CustomerData.Kake = 1 Then
            chkKake.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkKake.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        ' The logic is inverted: PoiOut = 1 clears chkPoi, any other value checks it.
        If CustomerData.PoiOut = 1 Then
            chkPoi.CheckState = System.Windows.Forms.CheckState.Unchecked
        Else
            chkPoi.CheckState = System.Windows.Forms.CheckState.Checked
        End If
	End Sub
	

    Private Sub frmOrder_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyCode is the key without modifiers; only F12 is acted on.
        Dim KeyCode As Short = e.KeyCode
        Dim Shift As Short = e.KeyData \ &H10000

        '旧ファンクションキーを押す
        Select Case KeyCode
            Case System.Windows.Forms.Keys.F12
                formPreMenu = Me
                ' F12 opens frmRegi modally, with formPreMenu pointing at this form.
                frmRegi.ShowDialog()
        End Select
    End Sub
	
	''' <summary>
	''' Shows and activates frmOrder_t before closing this form.
	''' </summary>
	Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        frmOrder_t.Show()
        frmOrder_t.Activate()
        Me.Close()
	End Sub
	
	
    ''' <summary>
    ''' Any change to the point label recalculates the totals.
    ''' </summary>
    Private Sub lblPoint_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPoint.TextChanged
        Call RegiKeisan()
	End Sub
	
    ''' <summary>
    ''' One handler serves _lblKei_10 and _lblPoi_0, so a text change on either recalculates the
    ''' totals.
    ''' </summary>
    Private Sub _lblKei_10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblKei_10.TextChanged, _lblPoi_0.TextChanged
	    Call RegiKeisan()
	End Sub
	
	Private Sub lsvMenu_DoubleClick(sender As Object, e As EventArgs) Handles lsvMenu.DoubleClick

        ' Double-clicking works like the change button, but only when the list has rows.
        If Me.lsvMenu.Items.Count > 0 Then
            Call cmdNumChange_Click(cmdNumChange, New EventArgs())
        End If
    End Sub
	
	''' <summary>
	''' An empty box is accepted; text that is not a number is reported and cleared.
	''' </summary>
	Private Sub txtHai_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtHai.Validating
		If txtHai.Text = "" Then
			e.Cancel = False
			Exit Sub
		End If
		
        If Not IsNumeric(txtHai.Text) Then
            e.Cancel = True

            MsgBox("数字以外は入力できません。", MsgBoxStyle.Exclamation, "数字以外が入力されました")
            txtHai.Text = vbNullString
        End If

        ' Cancel ends as False on every path, so focus always moves on; bad input is handled by
        ' clearing the box instead.
        e.Cancel = False
	End Sub
	
	Private Sub cmdPoi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPoi.Click
        formPreMenu = Me
        frmWariPo.ShowDialog()
	End Sub
	
	Private Sub cmdFun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFun.Click
        formPreYoTime = Me
        frmOrderTime.ShowDialog()
	End Sub
	
	''' <summary>
	''' Adds the delivery fee as its own row, quantity 1, item number "haitatsu"; it is always
	''' appended at the end and never merged with an earlier fee row.
	''' </summary>
	Private Sub cmdHai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHai.Click
        If Me.txtHai.Text = vbNullString Then
            MsgBox("配達料を入力して下さい。", MsgBoxStyle.Exclamation, "配達料が未入力")
            Me.txtHai.Focus()
            Exit Sub
        End If
        If Me.lsvMenu.Items.Count >= 50 Then
            MsgBox("50品目以上は登録できません。", MsgBoxStyle.Exclamation, "注文商品の上限に達しています")
            Exit Sub
        End If

        Dim lsvItem As ListViewItem
        lsvItem = Me.lsvMenu.Items.Add("配達料", 4)
        lsvItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, "1"))
        ' CInt relies on txtHai holding a number, which txtHai_Validating tries to ensure.
        lsvItem.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Format(CInt(Me.txtHai.Text), "\\#,0")))
        lsvItem.Tag = "配達料" & vbTab & "（なし）" & vbTab & Me.txtHai.Text & vbTab & "1" & vbTab & "haitatsu"
        lsvItem.Selected = True
        lsvItem.EnsureVisible()
        Call B_Con(True)
        Call RegiKeisan()

        ' The fee is saved to HAITATSU after it is added to the list.
        SaveSetting("Deli_taro", "SET", "HAITATSU", Me.txtHai.Text)
	End Sub

    ''' <summary>
    ''' strSiteiSet follows both list selections and typed text (see cboSitei_TextChanged), so it
    ''' always matches the combo box.
    ''' </summary>
    Private Sub cboSitei_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboSitei.SelectedIndexChanged
        Me.strSiteiSet = Me.cboSitei.Text
    End Sub

    Private Sub cboStaff_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStaff.SelectedIndexChanged

        ' The selected staff name is saved each time the selection changes.
        SaveSetting("Deli_taro", "STAFF", "NAME", Me.cboStaff.Items(Me.cboStaff.SelectedIndex))

    End Sub

    Private Sub cboSitei_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSitei.TextChanged
        Me.strSiteiSet = Me.cboSitei.Text

    End Sub

    Private Sub chkTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTime.CheckedChanged

        ' Checking the box enables the time picker and cmdFun; frmOrderTime opens automatically
        ' only when pstrMailOrder(0) is empty.
        If Me.chkTime.CheckState = System.Windows.Forms.CheckState.Checked Then
            Me.dtpTime.Enabled = True
            Me.cmdFun.Enabled = True

            If pstrMailOrder(0) = vbNullString Then
                formPreYoTime = Me
                frmOrderTime.ShowDialog()
            End If
        Else
            Me.dtpTime.Enabled = False
            Me.cmdFun.Enabled = False

        End If

    End Sub

    Private Sub frmOrder_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Borad_set runs first, before the list and button layout below.
        Call Borad_set()

        ' Errors in the layout steps below are skipped, e.g. when a small window makes a width or
        ' height negative.
        On Error Resume Next

        ' Fixed offsets: at a 1024 x 768 client area the list is 600 wide and 363 high, and its
        ' first column is 420 wide.
        Me.lsvMenu.Width = Me.ClientSize.Width - 424
        Me.lsvMenu.Columns.Item(0).Width = Me.lsvMenu.Width - 180
        Me.lsvMenu.Height = Me.ClientSize.Height - 405

        ' The row of list buttons sits 12 pixels below the list, at 375 in the 1024 x 768 example.
        Me.cmdDel.Top = Me.lsvMenu.Height + 12
        Me.cmdReset.Top = Me.lsvMenu.Height + 12
        Me._cmdMai_0.Top = Me.lsvMenu.Height + 12
        Me._cmdMai_1.Top = Me.lsvMenu.Height + 12
        Me.cmdNumChange.Top = Me.lsvMenu.Height + 12


        Me.fraList.Top = Me.lsvMenu.Height + 50
        ' fraKei stacks under fraList, so its top depends on both the list height and fraList's
        ' height.
        Me.fraKei.Top = Me.lsvMenu.Height + Me.fraList.Height + 50

        Me.cmdChange.Top = Me.lsvMenu.Height + Me.fraList.Height + 57

        ' The back and go buttons stay anchored to the bottom edge of the form.
        Me.btnBack.Top = Me.ClientSize.Height - 72
        Me.btnGo.Top = Me.ClientSize.Height - 100

    End Sub
End Class
