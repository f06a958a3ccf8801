' Holds the event handlers for a settings form that gathers order, menu, printing, delivery,
' illustration, sorting, register and display options and writes them with SaveSetting under the
' sections SET, RP, LD and MAP. Each control's change handler copies its choice into a shared
' Short field (shtOrder, shtRegi, and so on) or into strRegiSet, shows or hides the controls it
' governs, and enables _cmdOk_1. The OK handler later reads those fields and controls and persists
' them. The enabled state of _cmdOk_1 doubles as the unsaved-changes flag: saving clears it, and
' FormClosing checks it to ask whether to save. A separate button opens the selected serial port
' and sends the receipt text as a one-off transmission.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO.Ports

Partial Friend Class frmSettei
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで必要です。"
#End Region

    ''' <summary>
    ''' Handles both OK buttons. It writes every setting from the shared fields and current control
    ''' values, then updates the in-memory language flags. It closes the form only when the clicked
    ''' button's Tag is 0.
    ''' </summary>
    Private Sub _cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _cmdOk_1.Click, _cmdOk_0.Click
        ' The button's Tag gives the index used at the end to decide whether the form closes after
        ' saving.
        Dim index As Short = CShort(CType(eventSender, System.Windows.Forms.Button).Tag)


        'オーダー設定
        SaveSetting("Deli_taro", "SET", "ORDER", CStr(shtOrder))
        'メニュー設定
        SaveSetting("Deli_taro", "SET", "MENU", CStr(shtMenu))
        '進行設定
        SaveSetting("Deli_taro", "SET", "SHINKO", CStr(shtShinko))
        '印刷設定
        SaveSetting("Deli_taro", "SET", "PRINT", CStr(shtPrint))
        '納品設定
        SaveSetting("Deli_taro", "SET", "NOHIN", CStr(shtNohin))
        'イラスト設定
        SaveSetting("Deli_taro", "SET", "FIG", CStr(shtFig))
        '
        SaveSetting("Deli_taro", "SET", "FIGPATH", lblPath.Text)
        ' The numeric up-down values are stored as their text form, and they are saved even when
        ' the illustration option is off.
        SaveSetting("Deli_taro", "SET", "FIGX", CStr(udnX.Value))
        SaveSetting("Deli_taro", "SET", "FIGY", CStr(udnY.Value))
        'ソート設定
        SaveSetting("Deli_taro", "SET", "SORT", CStr(shtSort))
        'ソート設定(ｻﾌﾞ)
        SaveSetting("Deli_taro", "SET", "SORT_VALUE", CStr(cboSort.SelectedIndex))
        'ダブルプリント（※なし　なし）
        SaveSetting("Deli_taro", "SET", "DMENU", CStr(shtDMenu))
        'ショップ印刷設定
        SaveSetting("Deli_taro", "SET", "SHOPPRI", CStr(shtShopPri))
        'レシート印刷設定
        SaveSetting("Deli_taro", "SET", "RECEIPT", CStr(shtReceipt))
        'プリンタ設定
        SaveSetting("Deli_taro", "SET", "PRINTER", CStr(IIf(_optPrinter_0.Checked = True, 0, 1)))
        'レジ設定
        With Me
            ' Separate Ifs are used rather than ElseIf. If none of the three options is checked,
            ' REGITYPE is not written and the stored value stays as it was.
            If ._optRegiSet_0.Checked = True Then
                SaveSetting("Deli_taro", "RP", "REGITYPE", CStr(0))
            End If
            If ._optRegiSet_1.Checked = True Then
                SaveSetting("Deli_taro", "RP", "REGITYPE", CStr(1))
            End If
            If ._optRegiSet_2.Checked = True Then
                SaveSetting("Deli_taro", "RP", "REGITYPE", CStr(2))
            End If
        End With

        'レジ使用設定
        ' The register-use checkbox is folded into the same stored value by adding 10, so type
        ' 2 with the box checked is saved as 12.
        SaveSetting("Deli_taro", "SET", "REGI", CStr(shtRegi + IIf(chkRegi.CheckState = 1, 10, 0)))
        ' strRegiSet holds port, speed and receipt bottom text in slots 0, 1 and 2. It is filled
        ' by cboPort, cboSpeed, txtOutput and cmdDefault, so it holds whatever those handlers last
        ' stored.
        SaveSetting("Deli_taro", "SET", "REGI_P", strRegiSet(0))
        SaveSetting("Deli_taro", "SET", "REGI_S", strRegiSet(1))
        SaveSetting("Deli_taro", "SET", "REGI_M", strRegiSet(2))


        '納品
        SaveSetting("Deli_taro", "RP", "NOHIN", CStr(_chkSyu_0.CheckState))
        ' CheckState is saved as its numeric value (0 unchecked, 1 checked, 2 indeterminate).
        SaveSetting("Deli_taro", "RP", "URI", CStr(_chkSyu_1.CheckState))
        SaveSetting("Deli_taro", "RP", "COPY0", CStr(udnCopy0.Value))
        SaveSetting("Deli_taro", "RP", "COPY1", CStr(udnCopy1.Value))
        SaveSetting("Deli_taro", "RP", "ETC0", CStr(_chkEtc_0.CheckState))
        SaveSetting("Deli_taro", "RP", "ETC1", CStr(_chkEtc_1.CheckState))
        ' Logo mode is saved as 0, 1 or 2. Any state other than the second or third option being
        ' checked falls to 0.
        If _optFigR_1.Checked = True Then
            SaveSetting("Deli_taro", "RP", "ROGO", CStr(1))
        ElseIf _optFigR_2.Checked = True Then
            SaveSetting("Deli_taro", "RP", "ROGO", CStr(2))
        Else
            SaveSetting("Deli_taro", "RP", "ROGO", CStr(0))
        End If

        ' The logo path is saved whatever mode is chosen, so switching back to the third option
        ' keeps the earlier file.
        SaveSetting("Deli_taro", "RP", "ROGOPASS", lblPathR.Text) '20121012

        'メモ
        If _optMemo_1.Checked = True Then
            SaveSetting("Deli_taro", "RP", "MEMO", CStr(1))
        Else
            SaveSetting("Deli_taro", "RP", "MEMO", CStr(0))
        End If

        ' The memo line count is saved even when the memo option is off and the up-down is
        ' disabled.
        SaveSetting("Deli_taro", "RP", "MEMO_GYO", CStr(upnMemo.Value))

        '20140207
        'LD
        SaveSetting("Deli_taro", "LD", "USE", IIf(_optLD_0.Checked = True, "0", "1"))
        ' The display text is saved even when the display is turned off.
        SaveSetting("Deli_taro", "LD", "TEXT", txtLD.Text)

        '20140715
        'web
        SaveSetting("Deli_taro", "MAP", "URL", txtURL.Text)

        ' frmMDI.LD_View is called only when the second display option is chosen. It runs after
        ' the LD values above have been written.
        If _optLD_1.Checked = True Then
            frmMDI.LD_View()
        End If

        ' shtHasu is set by optHasu_CheckedChanged to 0, 1 or 2.
        SaveSetting("Deli_taro", "SET", "HASU", CStr(shtHasu))
        SaveSetting("Deli_taro", "SET", "ETC", txtEtc.Text)

        ' The extra-settings text is compared exactly, case included, with one fixed word. A match
        ' sets both pshtLANG and pshtCMZ to 1 at once, without waiting for a restart, and any
        ' other text resets both to 0.
        If txtEtc.Text = "teltavik" Then
            pshtLANG = 1
            pshtCMZ = 1
        Else
            pshtLANG = 0
            pshtCMZ = 0
        End If

        ' Disabling this button marks the settings as saved. Every change handler below re-enables
        ' it, and FormClosing treats an enabled button as unsaved changes.
        Me._cmdOk_1.Enabled = False
        If index = 0 Then Me.Close()
    End Sub
    'URL
    Private Sub txtURL_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtURL.TextChanged
        ' This only marks the form as changed. The URL is read from txtURL when OK saves.
        Me._cmdOk_1.Enabled = True
    End Sub
    '=== レシート最下段語句 ===
    Private Sub txtOutput_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtOutput.TextChanged
        ' Besides marking the form as changed, this copies the text into strRegiSet(2). That slot
        ' is saved as REGI_M, and cmdOpen sends the same box's text.
        Me._cmdOk_1.Enabled = True
        strRegiSet(2) = Me.txtOutput.Text
    End Sub
    '=== LD表示 ===
    Private Sub txtLD_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLD.TextChanged
        Me._cmdOk_1.Enabled = True
    End Sub
    '====================
    '
    'オーダー設定値保存
    '
    '以下は全てOptionAction_Click共通処理
    '
    Private Sub _optSort_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optSort_0.CheckedChanged, _optSort_1.CheckedChanged
        ' Unchecking one radio button and checking the other raises CheckedChanged twice. This
        ' check makes only the newly checked button act. eventSender.Checked is resolved at run
        ' time because Option Strict is Off.
        If eventSender.Checked Then
            '====================
            cboSort.Enabled = _optSort_1.Checked
            Me._cmdOk_1.Enabled = True 'OK ボタンを有効に
            If Me._optSort_0.Checked Then
                shtSort = 0
            Else
                shtSort = 1
            End If
        End If
    End Sub
    ''' <summary>
    ''' This runs for both the unchecking and the checking event, but it reads current state, so the
    ''' final value is the same either way.
    ''' </summary>
    Private Sub _optShopPri_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optShopPri_0.CheckedChanged, _optShopPri_1.CheckedChanged
        If _optShopPri_0.Checked Then
            shtShopPri = 0
        Else
            shtShopPri = 1
        End If
        Me._cmdOk_1.Enabled = True
    End Sub
    ''' <summary>
    ''' Three options map to shtShinko 0, 1 and 2. Any state where the first two are unchecked gives
    ''' 2.
    ''' </summary>
    Private Sub _optShinko_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optShinko_0.CheckedChanged, _optShinko_1.CheckedChanged, _optShinko_2.CheckedChanged
        If _optShinko_0.Checked Then
            shtShinko = 0
        ElseIf _optShinko_1.Checked Then
            shtShinko = 1
        Else
            shtShinko = 2
        End If
        Me._cmdOk_1.Enabled = True
    End Sub
    ''' <summary>
    ''' This only changes what is visible. The type itself is read from these buttons when OK saves.
    ''' Option 0 hides both frames, option 1 shows both, and option 2 shows only the opening frame.
    ''' </summary>
    Private Sub _optRegiSet_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optRegiSet_0.CheckedChanged, _optRegiSet_1.CheckedChanged, _optRegiSet_2.CheckedChanged
        If _optRegiSet_0.Checked Then
            fraRegiOpen.Visible = False
            fraRegiSet.Visible = False
        ElseIf _optRegiSet_1.Checked Then
            fraRegiOpen.Visible = True
            fraRegiSet.Visible = True
        Else
            fraRegiOpen.Visible = True
            fraRegiSet.Visible = False
        End If

        Me._cmdOk_1.Enabled = True
    End Sub
    ''' <summary>
    ''' These buttons start at _optRegi_1, so shtRegi ranges from 1 to 3. OK adds 10 when chkRegi is
    ''' checked.
    ''' </summary>
    Private Sub _optRegi_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optRegi_1.CheckedChanged, _optRegi_2.CheckedChanged, _optRegi_3.CheckedChanged
        If _optRegi_1.Checked Then
            shtRegi = 1
        ElseIf _optRegi_2.Checked Then
            shtRegi = 2
        Else
            shtRegi = 3
        End If
        Me._cmdOk_1.Enabled = True
    End Sub
    Private Sub _optReceipt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optReceipt_0.CheckedChanged, _optReceipt_1.CheckedChanged
        If _optReceipt_0.Checked Then
            shtReceipt = 0
        Else
            shtReceipt = 1
        End If
        Me._cmdOk_1.Enabled = True
    End Sub
    ''' <summary>
    ''' This sets no field. OK reads _optPrinter_0 directly and saves 0 or 1, and here only the
    ''' matching printer frame is shown.
    ''' </summary>
    Private Sub _optPrinter_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optPrinter_0.CheckedChanged, _optPrinter_1.CheckedChanged
        If _optPrinter_0.Checked Then
            _fraPrinter_0.Visible = True
            _fraPrinter_1.Visible = False
        Else
            _fraPrinter_0.Visible = False
            _fraPrinter_1.Visible = True
        End If
        Me._cmdOk_1.Enabled = True
    End Sub
    Private Sub _optPrint_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optPrint_0.CheckedChanged, _optPrint_1.CheckedChanged
        If _optPrint_0.Checked Then
            shtPrint = 0
        Else
            shtPrint = 1
        End If
        Me._cmdOk_1.Enabled = True
    End Sub
    Private Sub _optOrder_0_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optOrder_0.CheckedChanged, _optOrder_1.CheckedChanged
        If _optOrder_0.Checked Then
            shtOrder = 0
        Else
            shtOrder = 1
        End If
        Me._cmdOk_1.Enabled = True
    End Sub
    ''' <summary>
    ''' Four options map to shtNohin 0 to 3 in order.
    ''' </summary>
    Private Sub _optNohin_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optNohin_0.CheckedChanged, _optNohin_1.CheckedChanged, _optNohin_2.CheckedChanged, _optNohin_3.CheckedChanged
        If _optNohin_0.Checked Then
            shtNohin = 0
        ElseIf _optNohin_1.Checked Then
            shtNohin = 1
        ElseIf _optNohin_2.Checked Then
            shtNohin = 2
        Else
            shtNohin = 3
        End If
        Me._cmdOk_1.Enabled = True
    End Sub
    Private Sub _optMenu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optMenu_0.CheckedChanged, _optMenu_1.CheckedChanged
        If _optMenu_0.Checked Then
            shtMenu = 0
        Else
            shtMenu = 1
        End If
        Me._cmdOk_1.Enabled = True
    End Sub
    ''' <summary>
    ''' The memo line count is editable only when the second memo option is chosen.
    ''' </summary>
    Private Sub _optMemo_0_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optMemo_0.CheckedChanged, _optMemo_1.CheckedChanged
        If _optMemo_0.Checked Then
            upnMemo.Enabled = False
            lblMemo.Enabled = False
        Else
            upnMemo.Enabled = True
            lblMemo.Enabled = True
        End If

        Me._cmdOk_1.Enabled = True
    End Sub

    '20140207
    Private Sub _optLD_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optLD_0.CheckedChanged, _optLD_1.CheckedChanged
        If _optLD_0.Checked Then
            fraLD.Visible = False
        Else
            fraLD.Visible = True
        End If

        Me._cmdOk_1.Enabled = True
    End Sub

    ''' <summary>
    ''' Only the third logo option allows choosing a file. The first two disable the browse button
    ''' and path label alike.
    ''' </summary>
    Private Sub _optFigR_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optFigR_0.CheckedChanged, _optFigR_1.CheckedChanged, _optFigR_2.CheckedChanged
        If _optFigR_0.Checked Then
            cmdSanR.Enabled = False
            lblPathR.Enabled = False
            _lblFig_5.Enabled = False
        ElseIf _optFigR_1.Checked Then
            cmdSanR.Enabled = False
            lblPathR.Enabled = False
            _lblFig_5.Enabled = False
        Else
            cmdSanR.Enabled = True
            lblPathR.Enabled = True
            _lblFig_5.Enabled = True
        End If
        Me._cmdOk_1.Enabled = True
    End Sub
    ''' <summary>
    ''' The illustration labels, position up-downs, browse button and path label are all enabled
    ''' only when shtFig is 1.
    ''' </summary>
    Private Sub _optFig_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optFig_0.CheckedChanged, _optFig_1.CheckedChanged
        Me._cmdOk_1.Enabled = True
        If _optFig_0.Checked Then
            shtFig = 0
        Else
            shtFig = 1
        End If
        _lblFig_0.Enabled = _optFig_1.Checked
        _lblFig_1.Enabled = _optFig_1.Checked
        _lblFig_2.Enabled = _optFig_1.Checked
        _lblFig_3.Enabled = _optFig_1.Checked
        _lblFig_4.Enabled = _optFig_1.Checked
        udnX.Enabled = _optFig_1.Checked
        udnY.Enabled = _optFig_1.Checked
        cmdSan.Enabled = _optFig_1.Checked
        lblPath.Enabled = _optFig_1.Checked
    End Sub
    ''' <summary>
    ''' This sets shtDMenu to 0 or 1 for OK to save under DMENU.
    ''' </summary>
    Private Sub _optDmenu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optDmenu_0.CheckedChanged, _optDmenu_1.CheckedChanged
        Me._cmdOk_1.Enabled = True
        If _optDmenu_0.Checked Then
            shtDMenu = 0
        Else
            shtDMenu = 1
        End If
    End Sub
    ''' <summary>
    ''' The path label changes only through cmdSanR, so picking a new logo file counts as an unsaved
    ''' change.
    ''' </summary>
    Private Sub lblPathR_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblPathR.TextChanged
        Me._cmdOk_1.Enabled = True
    End Sub
    Private Sub lblPath_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblPath.TextChanged
        Me._cmdOk_1.Enabled = True
    End Sub

    ''' <summary>
    ''' A prompt appears only when _cmdOk_1 is enabled, meaning there are unsaved changes.
    ''' </summary>
    Private Sub frmSettei_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim shtRes As Short

        If Me._cmdOk_1.Enabled = True Then
            ' Style 3 is Yes/No/Cancel. MsgBox returns 6 for Yes and 7 for No.
            shtRes = MsgBox("設定が変更されています。保存しますか？", 3 + vbExclamation, "保存確認")

            If shtRes = 6 Then
                ' Yes saves through the OK handler and passes _cmdOk_0 as the sender, so the index
                ' comes from that button's Tag.
                _cmdOk_Click(_cmdOk_0, New System.EventArgs())
                Me.Close()
            ElseIf shtRes = 7 Then
                ' No disposes the form and skips saving. Cancel, or closing the box, keeps the
                ' form open by setting Cancel.
                Me.Dispose()
            Else
                eventArgs.Cancel = True
            End If
        End If
    End Sub


    '20140715
    Private Sub cmdSyoki_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSyoki.Click
        ' This puts a fixed map search address in the URL box, which raises TextChanged and marks
        ' the form as changed. It is not stored until OK is pressed.
        txtURL.Text = "http://www.google.co.jp/maphp?hl=ja&tab=wl&q="
    End Sub

    Private Sub cmdSanR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSanR.Click
        ' Opens a file dialog to pick the receipt logo, starting in the folder of the current
        ' path. It accepts only files whose name ends in .bmp.
        Dim argus As New OpenFileDialog
        Dim FileType As String
        With argus
            .Title = "レシートロゴファイルの参照"

            ' Clearing FileName keeps an earlier choice from showing up as the default name.
            .FileName = Nothing
            '[ファイル名]に表示される初期表示ディレクトリを指定する
            .InitialDirectory = lblPathR.Text
            '[ファイルの種類]に表示される選択肢を指定する
            .Filter = "ﾋﾞｯﾄﾏｯﾌﾟ ﾌｧｲﾙ (*.bmp)|*.bmp|すべてのﾌｧｲﾙ (*.*)|*.*"
            .FilterIndex = 1

            '[ダイアログを閉じる前に現在のディレクトリを復元する]
            .RestoreDirectory = True
            .Multiselect = False

            '対話ヘルプボタンを表示する
            .ShowHelp = False

            '[読み取り専用ファイルとして開く]チェックボックスを表示する
            .ShowReadOnly = False

            '[読み取り専用ファイルとして開く]チェックボックスの初期値を設定する
            .ReadOnlyChecked = False

            ' With CheckFileExists set, the dialog itself refuses names of files that do not
            ' exist.
            .CheckFileExists = True

            'ダイアログボックスを表示する
            If .ShowDialog() = DialogResult.OK Then
                ' The last four characters are lowercased before comparing. For example,
                ' "C:\logo\Shop.BMP" gives ".bmp" and is accepted.
                FileType = VB.StrConv(VB.Right(.FileName, 4), VbStrConv.Lowercase)

                If FileType <> ".bmp" Then
                    MsgBox("BMP形式以外は指定できません", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                    ' A rejected file reopens a new dialog by calling this handler recursively.
                    ' The outer dialog is disposed only after the inner call returns, and the loop
                    ' repeats until a .bmp file is chosen or the user cancels.
                    cmdSanR_Click(cmdSanR, New System.EventArgs())
                Else
                    lblPathR.Text = .FileName
                End If

            Else
                '"キャンセル"
            End If

            ' The dialog is disposed on both the OK and the cancel paths.
            .Dispose()

        End With
    End Sub

    ''' <summary>
    ''' This works like cmdSanR_Click but for the illustration file, and it accepts .bmp, .jpg or
    ''' .gif.
    ''' </summary>
    Private Sub cmdSan_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSan.Click
        Dim argus As New OpenFileDialog
        Dim FileType As String
        With argus
            .Title = "イラストファイルの参照"

            .FileName = Nothing
            '[ファイル名]に表示される初期表示ディレクトリを指定する
            .InitialDirectory = lblPath.Text
            '[ファイルの種類]に表示される選択肢を指定する
            .Filter = "画像ﾌｧｲﾙ(*.bmp,*.jpg,*.gif)|*.bmp;*.jpg;*.gif|すべてのﾌｧｲﾙ (*.*)|*.*"
            .FilterIndex = 1

            '[ダイアログを閉じる前に現在のディレクトリを復元する]
            .RestoreDirectory = True
            .Multiselect = False

            '対話ヘルプボタンを表示する
            .ShowHelp = False

            '[読み取り専用ファイルとして開く]チェックボックスを表示する
            .ShowReadOnly = False

            '[読み取り専用ファイルとして開く]チェックボックスの初期値を設定する
            .ReadOnlyChecked = False

            .CheckFileExists = True

            'ダイアログボックスを表示する
            If .ShowDialog() = DialogResult.OK Then
                ' Only the last four characters are checked. A name ending in ".jpeg" yields
                ' "jpeg" and is rejected, which sends the user back to the dialog.
                FileType = VB.StrConv(VB.Right(.FileName, 4), VbStrConv.Lowercase)

                If FileType <> ".bmp" And FileType <> ".jpg" And FileType <> ".gif" Then
                    MsgBox("bmp/jpg/gif形式以外は指定できません", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                    cmdSan_Click(cmdSan, New System.EventArgs())
                Else
                    lblPath.Text = .FileName
                End If

            Else
                '"キャンセル"
            End If

            .Dispose()

        End With
    End Sub


    Private Sub cmdRop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRop.Click
        ' Changes made in these modal dialogs do not enable _cmdOk_1. This form's save prompt does
        ' not track them.
        frmRPSyokei.ShowDialog()
    End Sub

    Private Sub cmdOption_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOption.Click
        ' Like cmdRop, this opens a modal dialog whose changes this form's OK button and
        ' unsaved-changes flag do not cover.
        frmPrinterOP.ShowDialog()
    End Sub
    '納品
    Private Sub udnCopy0_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles udnCopy0.ValueChanged, udnCopy1.ValueChanged
        ' Only the copy counts and the unsaved-changes flag are affected. The values are read from
        ' the up-downs when OK saves.
        Me._cmdOk_1.Enabled = True
    End Sub
    Private Sub upnMemo_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles upnMemo.ValueChanged
        Me._cmdOk_1.Enabled = True
    End Sub

    Private Sub udnY_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles udnY.ValueChanged, udnX.ValueChanged
        ' X and Y share one handler because each one only marks the form as changed.
        Me._cmdOk_1.Enabled = True
    End Sub


    Private Sub cboPort_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboPort.SelectedIndexChanged
        Me._cmdOk_1.Enabled = True
        ' The port is stored as a 1-based position, not as the item's name. Selecting the first
        ' item stores "1" after the implicit conversion to String.
        strRegiSet(0) = cboPort.SelectedIndex + 1
    End Sub


    Private Sub cboSort_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboSort.SelectedIndexChanged
        ' This only marks the form as changed. The combo's index is read directly when OK saves
        ' SORT_VALUE.
        Me._cmdOk_1.Enabled = True
    End Sub

    Private Sub cboSpeed_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboSpeed.SelectedIndexChanged
        Me._cmdOk_1.Enabled = True
        ' Unlike the port, the speed is stored as the item's own text. cmdOpen reads the combo
        ' again rather than this slot.
        strRegiSet(1) = cboSpeed.Items(cboSpeed.SelectedIndex)

    End Sub
    '納品書の複数行
    Private Sub _chkEtc_0_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _chkEtc_0.CheckedChanged, _chkEtc_1.CheckedChanged
        ' This only marks the form as changed. Both checkboxes' states are read directly when OK
        ' saves ETC0 and ETC1.
        Me._cmdOk_1.Enabled = True
    End Sub

    Private Sub chkRegi_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRegi.CheckedChanged
        ' This only marks the form as changed. The checkbox state is folded into REGI when OK
        ' saves.
        Me._cmdOk_1.Enabled = True
    End Sub

    Private Sub _chkSyu_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _chkSyu_0.CheckStateChanged, _chkSyu_1.CheckStateChanged
        Me._cmdOk_1.Enabled = True
        ' CheckState 1 means checked. Each type checkbox enables its own copy count, label and
        ' multi-line checkbox.
        If _chkSyu_0.CheckState = 1 Then
            udnCopy0.Enabled = True
            _lblBu_0.Enabled = True
            _chkEtc_0.Enabled = True
        Else
            udnCopy0.Enabled = False
            _lblBu_0.Enabled = False
            _chkEtc_0.Enabled = False
        End If
        If _chkSyu_1.CheckState = 1 Then
            udnCopy1.Enabled = True
            _lblBu_1.Enabled = True
            _chkEtc_1.Enabled = True
        Else
            udnCopy1.Enabled = False
            _lblBu_1.Enabled = False
            _chkEtc_1.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' This goes through FormClosing, so unsaved changes still bring up the save prompt.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdDefault_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDefault.Click
        ' Resets to the first port and the second speed entry, then copies the port and speed into
        ' strRegiSet the same way their change handlers do. Setting txtOutput to "0" also
        ' refreshes strRegiSet(2) through its TextChanged handler.
        cboPort.SelectedIndex = 0
        strRegiSet(0) = cboPort.SelectedIndex + 1
        cboSpeed.SelectedIndex = 1
        strRegiSet(1) = cboSpeed.Text
        txtOutput.Text = "0"
    End Sub

    ''' <summary>
    ''' Sends the receipt text once over the chosen serial port with 8 data bits, no parity and one
    ''' stop bit, then closes the port. The button stays disabled for the whole exchange because
    ''' DoEvents below keeps processing clicks.
    ''' </summary>
    Private Sub cmdOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpen.Click
        Dim bytByte() As Byte
        Dim strChar, strDummy As String

        strDummy = Nothing
        cmdOpen.Enabled = False

        With SerialPort1
            ' If SerialPort1 is already open, the user gets a busy message and nothing is sent.
            ' Each early exit re-enables the button first.
            If Not .IsOpen Then
                ' The port name comes from the combo item itself, while the baud rate is parsed
                ' from the selected speed item.
                .PortName = cboPort.Items(cboPort.SelectedIndex)
                .BaudRate = CInt(cboSpeed.Items(cboSpeed.SelectedIndex))
                .Parity = Parity.None
                .DataBits = 8
                .StopBits = StopBits.One
                Try
                    .Open()
                    '送受信バッファをクリア
                    .DiscardOutBuffer()
                Catch ex As Exception
                    MsgBox("通信できません。" & vbNewLine & ex.Message, _
                    MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "通信不能")
                    cmdOpen.Enabled = True
                    Exit Sub
                End Try
            Else
                MsgBox("他のプログラムが指定ポートを使用しています。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "通信不能")
                cmdOpen.Enabled = True
                Exit Sub
            End If
        End With

        strChar = txtOutput.Text
        ' ASCII encoding turns any character outside the ASCII range into a question mark before
        ' sending.
        bytByte = System.Text.Encoding.ASCII.GetBytes(strChar)
        SerialPort1.Write(bytByte, 0, bytByte.GetLength(0))

        ' The port is closed only after the output buffer empties. DoEvents keeps the form
        ' responsive while it waits.
        Do While SerialPort1.BytesToWrite > 0
            My.Application.DoEvents()
        Loop

        If SerialPort1 IsNot Nothing Then
            SerialPort1.Close()
        End If
        cmdOpen.Enabled = True
    End Sub


    ''' <summary>
    ''' Three options map to shtHasu 0, 1 and 2, which OK saves as HASU.
    ''' </summary>
    Private Sub optHasu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optHasu_0.CheckedChanged, optHasu_1.CheckedChanged, optHasu_2.CheckedChanged
        If optHasu_0.Checked Then
            shtHasu = 0
        ElseIf optHasu_1.Checked Then
            shtHasu = 1
        Else
            shtHasu = 2
        End If
        Me._cmdOk_1.Enabled = True
    End Sub

    Private Sub txtEtc_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEtc.TextChanged
        ' This only marks the form as changed. The fixed-word check runs when OK is pressed, not
        ' while typing.
        Me._cmdOk_1.Enabled = True
    End Sub
End Class
