' Manages the picture, input validation, change tracking and saving for the customer editing form.
' Pic_Refresh sizes and places two scroll bars around the picDraw image inside picFrame; the
' picture buttons call it after every change, and the Scroll handlers move the image as the bars
' move. Nearly every edit handler enables both _cmdOk buttons, and FormClosing treats an enabled
' _cmdOk(1) as unsaved changes. DispToRec copies the controls into CustomerData, trimming and
' escaping each field, and then calls UpdateData. System.Web is imported for the URL encoding in
' cmdMap_Click.
Imports System.Web


Partial Friend Class frmCust
    Inherits System.Windows.Forms.Form

    '------------------------------------------------------------------------------------------------------
    '【　機能　】写真の幅の再計算
    '------------------------------------------------------------------------------------------------------
    Sub Pic_Refresh()

        ' True when picDraw is too tall to fit and the vertical bar must be shown.
        Dim blnHStep As Boolean
        Dim blnVStep As Boolean
        ' Holds the visible frame size on one axis; it becomes that bar's LargeChange, so one page
        ' step scrolls by one frame.
        Dim intLarge As Int16
        Dim intBorder As Int16

        intBorder = 4 '枠部分の幅

        ' Errors from resizing or from scroll-bar values outside range are skipped, so the layout
        ' steps after a failure still run.
        On Error Resume Next

        '表示、スクロールバーの表示・非表示
        blnVStep = IIf(picDraw.Height + 17 > picFrame.Height, True, False)
        ' Maximum is raised before LargeChange so that Maximum minus LargeChange stays the same,
        ' and the old scroll position remains reachable once the page size grows.
        If blnVStep = True Then
            vsbMain.Visible = True
            intLarge = picFrame.Height
            vsbMain.Maximum = vsbMain.Maximum + intLarge - vsbMain.LargeChange
            vsbMain.LargeChange = intLarge
        Else
            vsbMain.Visible = False
        End If
        ' The horizontal test allows 4 pixels of slack, and the vertical test above allows 17.
        blnHStep = IIf(picDraw.Width + 4 > picFrame.Width, True, False)
        If blnHStep = True Then
            hsbMain.Visible = True
            intLarge = picFrame.Width
            hsbMain.Maximum = hsbMain.Maximum + intLarge - hsbMain.LargeChange
            hsbMain.LargeChange = intLarge
        Else
            hsbMain.Visible = False
        End If

        ' 表示、スクロールバーの位置設定
        hsbMain.Top = picFrame.Height - hsbMain.Height - intBorder
        hsbMain.Left = 0
        ' When both bars show, the horizontal bar is shortened by the vertical bar's width so they
        ' don't overlap. Its Maximum uses LargeChange because a WinForms bar only reaches Maximum
        ' − LargeChange + 1. Example with a 500×400 image, a 300×200 frame and 17-pixel bars:
        ' Maximum = 500−300+4+17+4+300−1 = 524, the highest value is 224, and picDraw.Left becomes
        ' 2−224 = −222.
        If blnVStep = True Then
            hsbMain.Width = picFrame.Width - vsbMain.Width - intBorder
            hsbMain.Maximum = picDraw.Width - picFrame.Width + 4 + vsbMain.Width + intBorder + hsbMain.LargeChange - 1
        Else
            hsbMain.Width = picFrame.Width - intBorder
        End If
        vsbMain.Top = 0
        vsbMain.Left = picFrame.Width - vsbMain.Width - intBorder
        ' Mirrors the horizontal case: the vertical bar stops above the horizontal bar, and its
        ' Maximum also adds LargeChange − 1 so the last reachable value shows the image's bottom
        ' edge.
        If blnHStep = True Then
            vsbMain.Height = picFrame.Height - hsbMain.Height - intBorder
            vsbMain.Maximum = picDraw.Height - picFrame.Height + 4 + hsbMain.Height + intBorder + vsbMain.LargeChange - 1
        Else
            vsbMain.Height = picFrame.Height - intBorder
        End If
    End Sub

    Private Sub btnPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPaste.Click
        If My.Computer.Clipboard.ContainsImage() Or My.Computer.Clipboard.ContainsImage() Then
            picDraw.Image = My.Computer.Clipboard.GetImage
            picDraw.Visible = True
            ' 画像処理がおかしいのでその対応
            blnPicChange = True
            _cmdOk_0.Enabled = True
            _cmdOk_1.Enabled = True
        Else
            MsgBox("画像ファイルを貼り付けできませんでした。" & vbCrLf & "（クリップボードに画像ファイルがありません）", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        End If
        ' Runs even when the paste fails, so the bars always match the current image size.
        Call Pic_Refresh()
    End Sub
    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Any exception from SetImage is ignored, for example when picDraw has no image, and
        ' Pic_Refresh still runs.
        On Error Resume Next
        My.Computer.Clipboard.SetImage(picDraw.Image)
        Call Pic_Refresh()
    End Sub
    Private Sub btnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDel.Click
        ' The image is hidden and shrunk to 10×10, so Pic_Refresh hides both bars for any frame
        ' taller than 27 and wider than 14 pixels.
        picDraw.Visible = False
        picDraw.Image = Nothing
        picDraw.Width = 10
        picDraw.Height = 10
        blnPicChange = True
        _cmdOk_0.Enabled = True
        _cmdOk_1.Enabled = True
        Call Pic_Refresh()
    End Sub
    Private Sub btnWindow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWindow.Click
        frmPicMax.ShowDialog()
        Call Pic_Refresh()
    End Sub
    Private Sub btnSet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSet.Click
        frmCustPicSet.ShowDialog()
        Call Pic_Refresh()
    End Sub
    ''' <summary>
    ''' Sets the same offset as vsbMain_Scroll: the image sits 2 pixels in from the frame edge at
    ''' value 0.
    ''' </summary>
    Private Sub vsbMain_Change(ByVal newScrollValue As Integer)
        picDraw.Top = (newScrollValue * -1) + 2
    End Sub
    Private Sub vsbMain_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbMain.Scroll
        ' Each scroll unit moves the image one pixel. For example, NewValue 50 puts the top at
        ' −48.
        picDraw.Top = 2 - e.NewValue
    End Sub
    Private Sub hsbMain_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMain.Scroll
        picDraw.Left = 2 - e.NewValue
    End Sub
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        ' When the name is cleared, its reading is cleared too, so no stale reading stays behind.
        If Len(txtName.Text) = 0 Then
            txtNameKana.Text = ""
        End If
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
    Private Sub clsFurigana_Converted(ByVal sender As Object, ByVal e As IMEComp.ConvertedEventArgs) Handles clsTextBox1Furi.Converted
        ' The converted reading is appended only when IsNarrow accepts it. Otherwise the kana box
        ' is left unchanged.
        If IsNarrow(e.FuriganaString) Then
            txtNameKana.Text += e.FuriganaString
        End If
    End Sub
    Private Sub txtNameKana_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNameKana.TextChanged
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
    Private Sub txtPoint_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPoint.TextChanged
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
    Private Sub txtPoint_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPoint.Validating
        ' An empty point field is allowed. Setting e.Cancel to True keeps focus in the box until
        ' the text is numeric.
        If txtPoint.Text = "" Then
            e.Cancel = False
        ElseIf IsNumeric(txtPoint.Text) = False Then
            e.Cancel = True
            MsgBox("数字以外は入力できません。", MsgBoxStyle.Exclamation, "数字以外が入力されました")
        End If
    End Sub
    Private Sub txtShiku_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShiku.TextChanged
        If txtZip.Text + txtShiku.Text = Nothing Then
            cmdZip.Enabled = False
        Else
            cmdZip.Enabled = True
        End If
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
    Private Sub txtTel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTel.TextChanged
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
    Private Sub txtTel_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTel.Validating
        If txtTel.Text = "" Then
            e.Cancel = False
        ElseIf IsNumeric(txtTel.Text) = False Or txtTel.Text Like "*-*" Then
            e.Cancel = True
            MsgBox("数字以外は入力できません。", MsgBoxStyle.Exclamation, "数字以外が入力されました")
        End If
    End Sub

    ''' <summary>
    ''' Same rule as txtTel_Validating: empty passes, and anything non-numeric or containing a
    ''' hyphen keeps focus here.
    ''' </summary>
    Private Sub txtTel2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTel2.Validating
        If txtTel2.Text = "" Then
            e.Cancel = False
        ElseIf IsNumeric(txtTel2.Text) = False Or txtTel2.Text Like "*-*" Then
            e.Cancel = True
            MsgBox("数字以外は入力できません。", MsgBoxStyle.Exclamation, "数字以外が入力されました")
        End If
    End Sub
    Private Sub txtTel2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTel2.TextChanged
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
    Private Sub txtZip_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZip.TextChanged

        ' Comparing the joined text with Nothing is true only when both boxes are empty, so the
        ' lookup button stays enabled while either box has text.
        If txtZip.Text + txtShiku.Text = Nothing Then
            cmdZip.Enabled = False
        Else
            cmdZip.Enabled = True
        End If
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True

    End Sub
    Private Sub txtMail_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMail.Validating
        Dim strMail As String = txtMail.Text

        ' Rejects text containing a comma, <, |, / or an apostrophe, and text missing either an @
        ' or a period. For example, text with an @ but no period fails.
        If strMail = Nothing Then
            e.Cancel = False
        ElseIf strMail Like "*,*" Or strMail Like "*<*" Or strMail Like "*|*" Or strMail Like "*/*" Or strMail Like "*'*" Or Not strMail Like "*.*" Or Not strMail Like "*@*" Then
            e.Cancel = True
            MsgBox("メールアドレスが不正です。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        End If
    End Sub
    Private Sub txtMail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMail.TextChanged
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
    Private Sub txtEtc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEtc.TextChanged
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
    Private Sub txtBuilding_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBuilding.TextChanged
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
    Private Sub txtBanchi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBanchi.TextChanged
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
    Private Sub picDraw_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDraw.DoubleClick
        frmPicMax.ShowDialog()
    End Sub

    Private Sub _optWari_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _optWari_0.CheckedChanged, _optWari_1.CheckedChanged, _optWari_2.CheckedChanged
        ' Three modes match DispToRec: no discount, a fixed amount (_cboCoo_1) or a percentage
        ' (_cboCoo_2). Only the selected mode's combo and unit label stay enabled.
        If _optWari_0.Checked Then
            _cboCoo_1.Enabled = False
            _lblUnit_1.Enabled = False

            _cboCoo_2.Enabled = False
            _lblUnit_2.Enabled = False
        ElseIf _optWari_1.Checked Then
            _cboCoo_1.Enabled = True
            _lblUnit_1.Enabled = True

            _cboCoo_2.Enabled = False
            _lblUnit_2.Enabled = False
        Else
            _cboCoo_1.Enabled = False
            _lblUnit_1.Enabled = False

            _cboCoo_2.Enabled = True
            _lblUnit_2.Enabled = True
        End If
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True

    End Sub

    Private Sub frmCust_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim varResult As Short

        ' An enabled _cmdOk(1) is this form's marker for unsaved edits. When it is disabled, the
        ' form closes with no prompt.
        If _cmdOk(1).Enabled Then
            varResult = MsgBox("顧客情報が変更されています。保存しますか？", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNoCancel, "保存確認")
            If varResult = MsgBoxResult.Yes Then
                '変更中→保存
                _cmdOk_Click(_cmdOk(0), New System.EventArgs)
                Me.Close()
            ElseIf varResult = MsgBoxResult.No Then
                '変更中→破棄
                Me.Dispose()
            Else
                'キャンセル
                e.Cancel = True
            End If

        End If
    End Sub

    Private Sub _optSex_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optSex_2.Click, _optSex_1.Click, _optSex_0.Click
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
    Private Sub _optDM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optDM_0.Click, _optDM_1.Click
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
    Private Sub _optKake_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optKake_0.Click, _optKake_1.Click
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
    Private Sub _optPoi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optPoi_0.Click, _optPoi_1.Click
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub

    Private Sub dtpBirth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpBirth.ValueChanged
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True

        ' dtpBirth.Checked is false when the date box's check is cleared. The age label is then
        ' hidden, and DispToRec stores 1900/1/1 instead.
        If dtpBirth.Checked Then
            lblAge.Visible = True
            lblAge.Text = GetAge(dtpBirth.Value) & "歳"
        Else
            lblAge.Visible = False
        End If
    End Sub


    Private Sub cmdZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZip.Click
        ' The zip and city boxes go into the shared fields before PostAddress runs, because
        ' PostAddress takes no arguments.
        cntPostNo = txtZip
        cntAddress = txtShiku
        PostAddress()
    End Sub

    Private Sub cmdPointChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPointChange.Click
        ' An unprivileged user must log in through frmLogin first. If blnRootLogin is still false
        ' afterwards, the point dialog is not shown.
        If blnRootLogin = False Then
            frmLogin.ShowDialog()
            If blnRootLogin = False Then Exit Sub
        End If
        frmPointChange.ShowDialog()
    End Sub
    '- 機能  DBにデータを保存
    Private Sub DispToRec()

        ' Half-width spaces are stripped from both phone numbers. The reading also loses
        ' full-width spaces, so that spaced input is stored without gaps.
        Dim strTel As String = Replace(txtTel.Text, " ", "")
        Dim strTel2 As String = Replace(txtTel2.Text, " ", "")
        Dim strNameKana As String = Replace(txtNameKana.Text, " ", "")
        strNameKana = Replace(strNameKana, "　", "")

        With CustomerData
            .ID = lblID.Text
            ' Limits are applied before addSlashes, so escape characters do not count toward the
            ' 14, 20, 25 or 7 characters.
            .Tel1 = addSlashes(Microsoft.VisualBasic.Left(strTel, 14))
            .Tel2 = addSlashes(Microsoft.VisualBasic.Left(strTel2, 14))
            .Name = addSlashes(Microsoft.VisualBasic.Left(txtName.Text, 20))
            .NameKana = addSlashes(Microsoft.VisualBasic.Left(strNameKana, 20))
            ' Hyphens are removed before the 7-character limit, so a zip typed as nnn-nnnn still
            ' keeps all seven digits.
            .Zip = addSlashes(Microsoft.VisualBasic.Left(Replace(txtZip.Text, "-", ""), 7))
            .ShiKu = addSlashes(Microsoft.VisualBasic.Left(txtShiku.Text, 25))
            .Banchi = addSlashes(Microsoft.VisualBasic.Left(txtBanchi.Text, 25))
            .Building = addSlashes(Microsoft.VisualBasic.Left(txtBuilding.Text, 25))
            ' An unchecked birth date is stored as the fixed date 1900/1/1, not left empty.
            .Birth = IIf(dtpBirth.Checked, dtpBirth.Value, CDate("1900/1/1"))


            ' Sex is stored as 1 or 2 for the second or third option, and as 0 otherwise.
            If _optSex_1.Checked Then
                .Sex = 1
            ElseIf _optSex_2.Checked Then
                .Sex = 2
            Else
                .Sex = 0
            End If

            .Mail = addSlashes(Microsoft.VisualBasic.Left(txtMail.Text, 50))
            .Douki = cboDouki.SelectedIndex
            .DM = IIf(_optDM_0.Checked, 0, 1)
            ' Etc and Attr are cut by SubstringByte instead of Left, at 50 and 32, and then
            ' escaped.
            .Etc = addSlashes(SubstringByte(txtEtc.Text, 0, 50))

            ' Converting Now to a string and back drops fractional seconds, so the stored entry
            ' time has whole-second precision.
            .Kinyu = CDate(CStr(Now))
            ' The point text is stored as typed, with no length limit or escaping.
            ' txtPoint_Validating allows only numbers or empty text.
            .Poi = txtPoint.Text
            .Kake = IIf(_optKake_1.Checked, 1, 0)
            .PoiOut = IIf(_optPoi_1.Checked, 1, 0)

            ' TokuWari is stored with a leading minus: amount 500 gives "-500", percent 10 gives
            ' "-10%". An empty or "0" entry, or the no-discount option, gives Nothing.
            If _optWari_0.Checked = True Then
                .TokuWari = Nothing
            ElseIf _optWari_1.Checked = True Then
                If _cboCoo_1.Text = Nothing Or _cboCoo_1.Text = "0" Then
                    .TokuWari = Nothing
                Else
                    .TokuWari = "-" & _cboCoo_1.Text
                End If
            Else
                If _cboCoo_2.Text = Nothing Or _cboCoo_2.Text = "0" Then
                    .TokuWari = Nothing
                Else
                    .TokuWari = "-" & _cboCoo_2.Text & "%"
                End If
            End If

            .Attr = addSlashes(SubstringByte(txtAttr.Text, 0, 32))
        End With
        ' UpdateData runs only after every field has been assigned above.
        CustomerData.UpdateData()

    End Sub

    Private Sub _cboCoo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _cboCoo_1.TextChanged, _cboCoo_2.TextChanged
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
    Private Sub _cboCoo_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _cboCoo_1.SelectedIndexChanged, _cboCoo_2.SelectedIndexChanged
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
    '- 機能  クーポン金額のバリデート
    Private Sub _cboCoo_1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _cboCoo_1.Validating
        ' Amount coupons must be numeric, contain no hyphen, and lie from 0 to 30000. For example,
        ' "35000" is rejected and keeps focus.
        If _cboCoo_1.Text = "" Then
            e.Cancel = False
        ElseIf IsNumeric(_cboCoo_1.Text) = False Or _cboCoo_1.Text Like "*-*" Then
            e.Cancel = True
            MsgBox("数字以外は入力できません。", MsgBoxStyle.Exclamation, "数字以外が入力されました")
        ElseIf CDbl(_cboCoo_1.Text) < 0 Then
            e.Cancel = True
            MsgBox("マイナスの値は入力できません。", MsgBoxStyle.Exclamation, "マイナスが入力されました")
        ElseIf Math.Abs(CDbl(_cboCoo_1.Text)) > 30000 Then
            e.Cancel = True
            MsgBox("割引金額を確認して下さい。", MsgBoxStyle.Exclamation, "不正な値")
        End If
    End Sub
    '- 機能  クーポン％のバリデート
    Private Sub _cboCoo_2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _cboCoo_2.Validating
        ' Percentage coupons follow the same checks but are limited to 100. For example, "150" is
        ' rejected.
        If _cboCoo_2.Text = "" Then
            e.Cancel = False
        ElseIf IsNumeric(_cboCoo_2.Text) = False Or _cboCoo_2.Text Like "*-*" Then
            e.Cancel = True
            MsgBox("数字以外は入力できません。", MsgBoxStyle.Exclamation, "数字以外が入力されました")
        ElseIf CDbl(_cboCoo_2.Text) < 0 Then
            e.Cancel = True
            MsgBox("マイナスの値は入力できません。", MsgBoxStyle.Exclamation, "マイナスが入力されました")
        ElseIf Math.Abs(CDbl(_cboCoo_2.Text)) > 100 Then
            e.Cancel = True
            MsgBox("割引％を確認して下さい。", MsgBoxStyle.Exclamation, "不正な値")
        End If
    End Sub

    Private Sub cmdAddress_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddress.Click
        ' formPreAddress is set to this form before the address dialog opens, so the dialog can
        ' reach this form's controls.
        formPreAddress = Me
        frmOrderAddress_t.ShowDialog()
    End Sub

    Private Sub cmdBuilding_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuilding.Click
        formPreAddress = Me
        frmOrderBuilding.ShowDialog()
        ' After the building dialog closes, focus returns to txtBuilding with the caret at the end
        ' of its text.
        Me.Focus()
        txtBuilding.SelectionStart = txtBuilding.Text.Length
        txtBuilding.Focus()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    '- 機能  地図表示
    Private Sub cmdMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMap.Click

        Dim strAddress As String

        ' At least the city part is required. The lookup uses city plus street number and leaves
        ' out the building.
        If txtShiku.Text = "" Then
            MsgBox("顧客情報に住所が入力されていないため、表示できません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "表示不可能")
        Else
            ' The base URL is read from the registry through GetSetting, with a built-in default.
            ' The address is URL-encoded by HttpUtility and appended, and Process.Start opens the
            ' result with the system's default handler.
            strAddress = GetSetting("Deli_taro", "MAP", "URL", "http://www.google.co.jp/maphp?hl=ja&tab=wl&q=") & HttpUtility.UrlEncode(txtShiku.Text & txtBanchi.Text)
            System.Diagnostics.Process.Start(strAddress)
        End If

    End Sub

    Private Sub cboDouki_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDouki.SelectedIndexChanged
        _cmdOk(0).Enabled = True
        _cmdOk(1).Enabled = True
    End Sub
End Class
