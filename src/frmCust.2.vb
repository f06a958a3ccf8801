' Customer detail form: loading fills the fixed pick lists, shows the record for CurrentID through
' RecToDisp, then draws a six-month rank chart and the customer picture. The OK handler checks
' required fields and phone-number clashes against the Cust table, writes the form back with
' DispToRec and then saves the picture as a bitmap named by the customer ID. Both routines share
' CurrentID, CustomerData, the picture flags and the sqlCom/pRS command and reader, so the lists
' must be filled before RecToDisp selects values in them.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb

Partial Friend Class frmCust
    Inherits System.Windows.Forms.Form

    Private Sub frmCust_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        clsTextBox1Furi = New Deliclient.IMEComp.Furigana(txtName)

        Me.sstMain.SelectedIndex = 0
        Dim hhp As New HelpProvider
        hhp.HelpNamespace = HELP_FILE_NAME 'htmlファイルへのパスを設定
        hhp.SetHelpNavigator(Me, HelpNavigator.Topic)
        hhp.SetShowHelp(Me, True)
        hhp.SetHelpKeyword(Me, "330_20_khs.htm")

        ' The two OK buttons are gathered into _cmdOk so that later code can reach them as
        ' _cmdOk(0) and _cmdOk(1); this must run before any such indexing.
        _cmdOk.Add(_cmdOk_0)
        _cmdOk.Add(_cmdOk_1)

        'Load時にDBから読込んだ場合は、Changedフラグは立てない（読込みの都度立ってしまう）
        blnPicChange = False
        blnPicDraw = False
        '前に開いた顧客の画像を残さない
        picDraw.Image = Nothing
        picDraw.Visible = False

        Dim nCount As Short

        cboDouki.Items.Clear()

        ' cboDouki must be filled before RecToDisp, which sets its SelectedIndex straight from the
        ' stored value.
        For nCount = 0 To UBound(Douki)
            cboDouki.Items.Add(Douki(nCount))
        Next nCount

        With _cboCoo_1
            .Items.Clear()
            .Items.Add("0")
            .Items.Add("50")
            .Items.Add("60")
            .Items.Add("80")
            .Items.Add("100")
            .Items.Add("150")
            .Items.Add("200")
            .Items.Add("250")
            .Items.Add("300")
            .Items.Add("350")
            .Items.Add("400")
            .Items.Add("450")
            .Items.Add("500")
            .Items.Add("1000")
            .Items.Add("1500")
            .Items.Add("2000")
            .SelectedIndex = 0
        End With

        With _cboCoo_2
            .Items.Clear()
            .Items.Add("0")
            .Items.Add("2")
            .Items.Add("3")
            .Items.Add("5")
            .Items.Add("7")
            .Items.Add("10")
            .Items.Add("15")
            .Items.Add("20")
            .Items.Add("25")
            .Items.Add("30")
            .Items.Add("35")
            .Items.Add("40")
            .Items.Add("45")
            .Items.Add("50")
            .Items.Add("55")
            .Items.Add("60")
            .SelectedIndex = 0
        End With

        ' Runs only after every pick list is filled, because RecToDisp selects or types values
        ' into them.
        Call RecToDisp(CurrentID)

        ' Disabled after loading so that a freshly shown record starts with nothing pending to
        ' save.
        _cmdOk(0).Enabled = False
        _cmdOk(1).Enabled = False

        '******** VIPタブ ***********
        Call init_dgv(dgvSales)
        '******** ＤＭタブ ***********
        Call init_dgv(dgvDM)
        '******** 注文商品タブ ***********
        With lsvGoods.Columns
            .Clear()
            .Add("注文メニュー", 206, HorizontalAlignment.Left)
            .Add("数量", 46, HorizontalAlignment.Center)
            .Add("単価", 60, HorizontalAlignment.Right)
        End With
        lsvGoods.View = View.Details

        '******** ＶＩＰタブグラフ作成 ***********
        '年齢計算
        lblAge.Text = CStr(GetAge(dtpBirth.Value)) & "歳"

        Dim aryMonth(6) As Short
        Dim aryRank(6) As Short
        Dim aryStrMonth(6) As String
        Dim nCnt As Short
        ' Slot n holds the month n months back: aryStrMonth(7-n) gets current month minus n,
        ' wrapped past January, and aryRank(n) inverts Rank(7-n) so that rank 1 plots highest on
        ' the 0..6 axis. For example, in March with n=6: 3-6=-3, then -3+12 gives "9月" in slot 1.
        For nCnt = 6 To 1 Step -1
            aryRank(nCnt) = 7 - CustomerData.Rank(7 - nCnt)
            aryMonth(nCnt) = nCnt
            If Month(DateTime.Parse(Now)) - nCnt <= 0 Then
                aryStrMonth(7 - nCnt) = CStr(Month(DateTime.Parse(Now)) - nCnt + 12) & "月"
            Else
                aryStrMonth(7 - nCnt) = CStr(Month(DateTime.Parse(Now)) - nCnt) & "月"
            End If
        Next

        Dim sr As New System.Windows.Forms.DataVisualization.Charting.Series

        ' Point x=k carries aryRank(k); the custom labels below put aryStrMonth(k) under each
        ' point.
        For nCnt = 1 To 6
            sr.Points.AddXY(aryMonth(nCnt), aryRank(nCnt))
        Next nCnt

        ' Any chart error is caught and dropped, so the rest of Load still runs.
        Try
            With Chart1
                .Series.Clear()
                .Series.Add(sr)
                .Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
                .Series(0).Color = Color.Red
                .Series(0).BorderWidth = 3
                .ChartAreas(0).AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
                .ChartAreas(0).AxisX.MajorGrid.Enabled = False
                .ChartAreas(0).AxisY.LabelStyle.Enabled = False
                .ChartAreas(0).AxisY.MajorGrid.Interval = 1
                .ChartAreas(0).AxisY.Maximum = 6
                .ChartAreas(0).AxisY.Minimum = 0

                .ChartAreas(0).AxisX.Maximum = 6
                .ChartAreas(0).AxisX.Minimum = 0.5
                .Legends.Clear()

                .ChartAreas(0).AxisX.Title = "過去6ヶ月のランク推移"
                .ChartAreas(0).AxisX.LabelAutoFitMaxFontSize = 8

                For nCnt = 1 To 6
                    ' Each label spans from nCnt-1 to nCnt+1 and is centred on x=nCnt, so label k
                    ' sits under point k.
                    .ChartAreas(0).AxisX.CustomLabels.Add(nCnt + 1, nCnt - 1, aryStrMonth(nCnt))
                Next

            End With
        Catch ex As Exception

        End Try

        ' The picture box sizes itself to the image; the scrollbars step 200 pixels per small
        ' change.
        With picDraw
            .SizeMode = PictureBoxSizeMode.AutoSize
            .Top = 2
            .Left = 2
        End With
        With hsbMain
            .SmallChange = 200
        End With
        With vsbMain
            .SmallChange = 200
        End With
        Call Pic_Refresh()

        '経理情報表示
        If ShopData.S_P_Use <> "1" Then
            lblPoi.Enabled = False
            fraPoi.Enabled = False
        Else
            lblPoi.Enabled = True
            fraPoi.Enabled = True
        End If
    End Sub

    '******** ＯＫボタンイベント処理 *********************************
    Private Sub _cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _cmdOk_1.Click, _cmdOk_0.Click
        ' The Tag of the clicked button decides what happens after saving: 0 closes the form, any
        ' other value keeps it open.
        Dim Index As Short = CShort(DirectCast(eventSender, Button).Tag)
        Dim sqlSel As String
        Dim pstrNGField As String
        Dim pblnNothing As Boolean
        Dim appPath As String
        Dim strSavePath As String
        '******** 入力チェック ****************************************
        If txtTel.Text = Nothing Then
            MsgBox("電話番号を入力して下さい。", MsgBoxStyle.Exclamation)
            Exit Sub
        ElseIf txtNameKana.Text = Nothing Then
            MsgBox("ﾌﾘｶﾞﾅを入力して下さい。", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        'お持ち帰りの場合の変更禁止チェック
        If CustomerData.Tel1 = "000" And txtTel.Text <> "000" Then
            txtTel.Text = "000"
            txtTel.Focus()
            txtTel.SelectionStart = 0
            txtTel.SelectionLength = 3
            MsgBox("お持ち帰りの電話番号は変更できません。", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        pstrNGField = Nothing
        pblnNothing = False
        '********* 重複データの有無確認 ********************************
        sqlSel = "SELECT ID from Cust where ((Tel1='" & Replace(txtTel.Text, "'", "''") & "')or(Tel2='" & Replace(txtTel.Text, "'", "''") & "'))and(ID != " & CurrentID & ")"
        sqlCom.CommandText = sqlSel
        Try
            pRS = sqlCom.ExecuteReader
            If pRS.HasRows Then
                pblnNothing = True
                pstrNGField = "（電話番号）"
                txtTel.Focus()
                txtTel.SelectionStart = 0
                txtTel.SelectionLength = 14
            Else
            End If
        Catch ex As Exception
            Call DB_Error(ex.Message & (New StackFrame(1)).GetMethod.Name)
        Finally
            pRS.Close()
        End Try

        'Tel1とTel2に重複データが無いか確認
        If txtTel2.Text <> Nothing Then
            '********* 重複データの有無確認 ********************************
            sqlSel = "SELECT ID from Cust where ((Tel1='" & Replace(txtTel2.Text, "'", "''") & "')or(Tel2='" & Replace(txtTel2.Text, "'", "''") & "'))and(ID != " & CurrentID & ")"
            sqlCom.CommandText = sqlSel
            Try
                pRS = sqlCom.ExecuteReader
                If pRS.HasRows Then
                    pblnNothing = True
                    pstrNGField = "（電話番号2）"
                    txtTel2.Focus()
                    txtTel2.SelectionStart = 0
                    txtTel2.SelectionLength = 14
                Else
                End If
            Catch ex As Exception
                Call DB_Error(ex.Message & (New StackFrame(1)).GetMethod.Name)
            Finally
                pRS.Close()
            End Try
        End If

        '重複データがある場合は登録しない
        If pblnNothing = True Then
            MsgBox("電話番号が重複しているため、新規登録できません。" & vbCrLf & _
                    pstrNGField, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Data is written back only after every check has passed.
        Call DispToRec()

        _cmdOk(0).Enabled = False
        _cmdOk(1).Enabled = False

        ' The picture is handled only when it was changed during this session. The folder comes
        ' from the stored setting, with data\pic under pstrDataPath as the default.
        If blnPicChange = True Then
            appPath = pstrDataPath & "\data\pic"
            '保存先フォルダの設定読込
            strSavePath = GetSetting("Deli_taro", "SET", "PICPATH", appPath)
            '保存先フォルダの有無チェック
            If Dir(strSavePath, vbDirectory) = Nothing Then
                MsgBox("指定した画像保存フォルダが存在しないので、画像を保存できませんでした。", MsgBoxStyle.Exclamation)
                ' With no folder the picture is skipped, yet blnPicChange is still cleared at
                ' StExit, so the change is dropped.
                GoTo StExit
            Else
                '保存先のフォルダに対象IDの写真ファイルが存在すれば削除する
                Try
                    ' The old file is removed first, so clearing the picture leaves no file
                    ' behind. The name is the ID padded to eight digits, e.g. 123 gives
                    ' 00000123.bmp; a failed delete is ignored.
                    System.IO.File.Delete(strSavePath & "\" & Format(CurrentID, "00000000") & ".bmp")
                Catch ex As Exception
                End Try
                '画像を削除したときは保存しない
                If picDraw.Image IsNot Nothing Then
                    Try
                        picDraw.Image.Save(strSavePath & "\" & Format(CurrentID, "00000000") & ".bmp")
                    Catch ex As Exception
                        MsgBox("画像の保存に失敗しました。フォルダへのパスを確認して下さい。", MsgBoxStyle.Exclamation)
                    End Try
                End If
            End If
        End If

StExit:
        blnPicChange = False
        If Index = 0 Then
            Me.Close()
        End If
        Exit Sub
    End Sub

    '******** データ⇒フォーム処理 **********************************
    Private Sub RecToDisp(ByVal pintID As Integer)
        ' When the ID no longer loads, both OK buttons are disabled and the form closes without
        ' filling any fields.
        If CustomerData.GetData(pintID) = False Then
            MsgBox("該当する顧客データが存在しません。削除された可能性があります。", MsgBoxStyle.Exclamation)
            _cmdOk_0.Enabled = False
            _cmdOk_1.Enabled = False
            Me.Close()
        Else
            With CustomerData
                lblID.Text = Format(.ID, "00000")
                txtName.Text = .Name
                txtNameKana.Text = .NameKana
                txtTel.Text = .Tel1
                ' A stored Tel2 of "-1" means there is no second number, and it is shown as an
                ' empty box.
                If .Tel2 = "-1" Then
                    txtTel2.Text = Nothing
                Else
                    txtTel2.Text = .Tel2
                End If
                txtZip.Text = .Zip
                txtShiku.Text = .ShiKu
                txtBanchi.Text = .Banchi
                txtBuilding.Text = .Building

                ' A birth date before 1910/1/1 counts as not entered: the picker shows today,
                ' unchecked, and the age label is hidden.
                If .Birth < DateTime.Parse("1910/1/1") Then
                    '1910年（極めて不当な値）に設定されていれば未入力とする
                    dtpBirth.Value = DateTime.Parse(Now)
                    dtpBirth.Checked = False
                    lblAge.Visible = False
                Else
                    dtpBirth.Value = .Birth
                    dtpBirth.Checked = True
                    lblAge.Visible = True
                End If

                ' Sex values 1 and 2 select their own buttons; any other value falls back to
                ' _optSex_0. DM, Kake and PoiOut likewise treat 1 as on and anything else as off.
                If .Sex = 1 Then
                    _optSex_1.Checked = True
                ElseIf .Sex = 2 Then
                    _optSex_2.Checked = True
                Else
                    _optSex_0.Checked = True
                End If

                txtMail.Text = .Mail
                cboDouki.SelectedIndex = .Douki
                If .DM = 1 Then
                    _optDM_1.Checked = True
                Else
                    _optDM_0.Checked = True
                End If

                txtEtc.Text = .Etc

                '２．５追加後
                If .Kake = 1 Then
                    _optKake_1.Checked = True
                Else
                    _optKake_0.Checked = True
                End If

                '経理情報
                If .PoiOut = 1 Then
                    _optPoi_1.Checked = True
                Else
                    _optPoi_0.Checked = True
                End If

                If .Poi >= 0 Then
                    Call Point_Check()
                End If
                txtPoint.Text = .Poi
                lblKinyu.Text = Format(.Kinyu, "yyyy/MM/dd HH:mm ")
                lblCount.Text = .Num

                ' First and last order dates before 1950 are shown as dashes rather than as dates.
                If CInt(Format(.FirstDay, "yyyy")) < 1950 Then
                    lblFirstDay.Text = "------------"
                Else
                    lblFirstDay.Text = Format(.FirstDay, "yyyy/MM/dd")
                End If

                If CInt(Format(.LastDay, "yyyy")) < 1950 Then
                    lblLastDay.Text = "------------"
                Else
                    lblLastDay.Text = Format(.LastDay, "yyyy/MM/dd")
                End If

                ' An empty TokuWari selects _optWari_0. A value ending in "%" selects _optWari_2
                ' and fills _cboCoo_2 with the text between its first and last characters, e.g. a
                ' four-character value "x10%" gives "10". Any other value selects _optWari_1 and
                ' fills _cboCoo_1 with everything after its first character.
                If .TokuWari = Nothing Then
                    _optWari_0.Checked = True
                ElseIf VB.Right(.TokuWari, 1) = "%" Then
                    _optWari_2.Checked = True
                    _cboCoo_2.Text = Mid(.TokuWari, 2, Len(.TokuWari) - 2)
                Else
                    _optWari_1.Checked = True
                    _cboCoo_1.Text = Mid(.TokuWari, 2)
                End If

                txtAttr.Text = .Attr

            End With
            ' The title shows the kana name as displayed in the form.
            Me.Text = "顧客情報 - [ " & txtNameKana.Text & " 様]"
        End If
    End Sub

End Class
