' Settings dialog that, on load, reads stored preferences from the application's registry section
' through GetSetting and shows them in option buttons, check boxes, combo boxes, up-down controls
' and text boxes across several tabs. Many raw strings are first turned into the shared values
' shtOrder, shtMenu, shtShinko, shtPrint, shtNohin, shtRegi, shtHasu, shtFig and strRegiSet. Those
' values then decide which control is checked, so they still hold the loaded state after Load
' ends. Missing keys fall back to defaults, and in several groups an unrecognised code selects the
' last option. F1 on the form and the Help button open the same topic of the shared help file.
Partial Friend Class frmSettei
    Inherits System.Windows.Forms.Form

    Public WithEvents Label5 As System.Windows.Forms.Label

    Private Sub frmSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both OK buttons go into the _cmdOk collection in the order 0 then 1, so code using the
        ' collection can reach them by position.
        _cmdOk.Add(Me._cmdOk_0)
        _cmdOk.Add(Me._cmdOk_1)

        'Help
        HelpProv.HelpNamespace = modCommon.HELP_FILE_NAME
        ' F1 on the form opens the topic named below in HELP_FILE_NAME, the same topic that
        ' cmdHelp_Click shows.
        HelpProv.SetHelpNavigator(Me, HelpNavigator.Topic)
        HelpProv.SetShowHelp(Me, True)
        HelpProv.SetHelpKeyword(Me, "200_90_syo.htm")


        '******************** タブ１ ************************
        Dim RegStr, sNohin, sShinko, sPrint, sRegi, sRegiCom(3) As String
        Dim i As Short
        Dim tmpChk1 As String


        '<ＦＡＸ欄>
        Me.cboPort.Items.Clear()
        Me.cboSpeed.Items.Clear()
        ' The list holds COM1 to COM12, so each list index is the port number minus one; this is
        ' how the stored port is selected further down.
        For i = 1 To 12
            cboPort.Items.Add("COM" & i)
        Next i
        ' The speeds are added as text because the stored speed is matched against the item text
        ' further down; a stored speed not in this list leaves the box unselected.
        Me.cboSpeed.Items.Add("110")
        Me.cboSpeed.Items.Add("300")
        Me.cboSpeed.Items.Add("600")
        Me.cboSpeed.Items.Add("1200")
        Me.cboSpeed.Items.Add("2400")
        Me.cboSpeed.Items.Add("9600")
        Me.cboSpeed.Items.Add("14400")
        Me.cboSpeed.Items.Add("19200")



        ' ORDER and MENU are only read here and are converted to shtOrder and shtMenu after all
        ' the other keys are read.
        tmpChk1 = GetSetting("Deli_taro", "SET", "ORDER", "")
        RegStr = GetSetting("Deli_taro", "SET", "MENU", "")
        If GetSetting("Deli_taro", "SET", "SORT", CStr(0)) = 0 Then
            Me._optSort_0.Checked = True
        Else
            Me._optSort_1.Checked = True
        End If
        Me.cboSort.Items.Clear()
        Me.cboSort.Items.Add("昇順")
        Me.cboSort.Items.Add("降順")
        ' The stored value is used directly as the list index, so 0 selects the first entry and 1
        ' the second.
        cboSort.SelectedIndex = GetSetting("Deli_taro", "SET", "SORT_VALUE", CStr(0))
        ' The sort-direction box can only be used when the second sort option is the one checked.
        Me.cboSort.Enabled = Me._optSort_1.Checked
        If GetSetting("Deli_taro", "SET", "DMENU", CStr(0)) = 0 Then
            Me._optDmenu_0.Checked = True
        Else
            Me._optDmenu_1.Checked = True
        End If
        If GetSetting("Deli_taro", "SET", "SHOPPRI", CStr(0)) = 0 Then
            Me._optShopPri_0.Checked = True
        Else
            Me._optShopPri_1.Checked = True
        End If
        If GetSetting("Deli_taro", "SET", "RECEIPT", CStr(0)) = 0 Then
            Me._optReceipt_0.Checked = True
        Else
            Me._optReceipt_1.Checked = True
        End If


        'レジ連動決済
        sShinko = GetSetting("Deli_taro", "SET", "SHINKO", "")

        '<印刷操作>
        sPrint = GetSetting("Deli_taro", "SET", "PRINT", "")

        '<納品書・領収書・送り状>
        sNohin = GetSetting("Deli_taro", "SET", "NOHIN", "")

        '<伝票用レジ連動部>
        sRegi = GetSetting("Deli_taro", "SET", "REGI", "")

        sRegiCom(0) = GetSetting("Deli_taro", "SET", "REGI_P", "")
        sRegiCom(1) = GetSetting("Deli_taro", "SET", "REGI_S", "")
        sRegiCom(2) = GetSetting("Deli_taro", "SET", "REGI_M", "")

        ' shtHasu is read here but only used at the tab 4 section to choose among optHasu_0 to
        ' optHasu_2.
        shtHasu = GetSetting("Deli_taro", "SET", "HASU", CStr(0))

        If GetSetting("Deli_taro", "SET", "PRINTER", CStr(0)) = 0 Then
            Me._optPrinter_0.Checked = True
        Else
            Me._optPrinter_1.Checked = True
        End If
        ' A stored 0 maps to CheckState.Unchecked and 1 to CheckState.Checked through the enum
        ' values.
        Me._chkSyu_0.CheckState = GetSetting("Deli_taro", "RP", "NOHIN", CStr(0))
        Me._chkSyu_1.CheckState = GetSetting("Deli_taro", "RP", "URI", CStr(0))
        ' If the stored copy count cannot be converted or lies outside the up-down range, the
        ' exception is caught and the count falls back to 1.
        Try
            udnCopy0.Value = GetSetting("Deli_taro", "RP", "COPY0", "1")
        Catch objException As Exception
            udnCopy0.Value = 1
        End Try
        Try
            udnCopy1.Value = GetSetting("Deli_taro", "RP", "COPY1", "1")
        Catch objException As Exception
            udnCopy1.Value = 1
        End Try
        Me._chkEtc_0.CheckState = GetSetting("Deli_taro", "RP", "ETC0", CStr(0))
        Me._chkEtc_1.CheckState = GetSetting("Deli_taro", "RP", "ETC1", CStr(0))
        ' No default is given, so a missing key shows an empty path.
        Me.lblPathR.Text = GetSetting("Deli_taro", "RP", "ROGOPASS")
        Dim RogoFig As String
        RogoFig = GetSetting("Deli_taro", "RP", "ROGO", CStr(0))
        ' ROGO 1 and 2 pick their own buttons; 0, a missing key or any other value picks
        ' _optFigR_0.
        If RogoFig = CStr(1) Then
            Me._optFigR_1.Checked = True
        ElseIf RogoFig = CStr(2) Then
            Me._optFigR_2.Checked = True
        Else
            Me._optFigR_0.Checked = True
        End If

        If GetSetting("Deli_taro", "RP", "MEMO", CStr(0)) = 0 Then
            Me._optMemo_0.Checked = True
        Else
            Me._optMemo_1.Checked = True
        End If
        Me.upnMemo.Value = GetSetting("Deli_taro", "RP", "MEMO_GYO", "1")


        '******************** タブ２ ************************
        '予約客カルテ連動でのユーザーマーク
        shtFig = GetSetting("Deli_taro", "SET", "FIG", CStr(0))
        Me.lblPath.Text = GetSetting("Deli_taro", "SET", "FIGPATH", "")
        Me.udnX.Text = GetSetting("Deli_taro", "SET", "FIGX", CStr(0))
        Me.udnY.Text = GetSetting("Deli_taro", "SET", "FIGY", CStr(0))


        '******************** タブ３ ************************
        If GetSetting("Deli_taro", "RP", "REGITYPE", CStr(0)) = 0 Then
            Me._optRegiSet_0.Checked = True
        Else
            If GetSetting("Deli_taro", "RP", "REGITYPE", "") = 1 Then
                Me._optRegiSet_1.Checked = True
            Else
                Me._optRegiSet_2.Checked = True
            End If
        End If


        ' An empty ORDER gives False, which is stored as 0, so it reads the same as a stored "0".
        If tmpChk1 = vbNullString Then
            shtOrder = False
        Else
            shtOrder = CShort(tmpChk1)
        End If
        If RegStr = vbNullString Then
            shtMenu = 0
        Else
            shtMenu = CShort(RegStr)
        End If
        If sShinko = vbNullString Then
            shtShinko = 0
        Else
            shtShinko = CShort(sShinko)
        End If
        If sPrint = vbNullString Then
            shtPrint = 0
        Else
            shtPrint = CShort(sPrint)
        End If
        If sNohin = vbNullString Then
            shtNohin = 0
        Else
            shtNohin = CShort(sNohin)
        End If
        If sRegi = vbNullString Then
            shtRegi = 0
        Else
            shtRegi = CShort(sRegi)
        End If
        ' A REGI value of 10 or more means the check box is on, plus a mode in the units; for
        ' example "12" checks chkRegi and leaves shtRegi = 2, which selects _optRegi_2.
        If shtRegi >= 10 Then
            shtRegi = shtRegi - 10
            Me.chkRegi.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            Me.chkRegi.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        '伝票用レジ
        If sRegiCom(0) = vbNullString Then
            ' Without stored values the register link starts at port "1" and speed "300"; the
            ' output text has no default.
            strRegiSet(0) = "1"
        Else
            strRegiSet(0) = sRegiCom(0)
        End If
        If sRegiCom(1) = vbNullString Then
            strRegiSet(1) = "300"
        Else
            strRegiSet(1) = sRegiCom(1)
        End If
        strRegiSet(2) = sRegiCom(2)


        If shtOrder = 0 Then
            Me._optOrder_0.Checked = True
        Else
            Me._optOrder_1.Checked = True
        End If
        If shtMenu = 0 Then
            Me._optMenu_0.Checked = True
        Else
            Me._optMenu_1.Checked = True
        End If
        ' Codes 0 and 1 pick their own buttons, and every other value falls to _optShinko_2.
        If shtShinko = 0 Then
            Me._optShinko_0.Checked = True
        ElseIf shtShinko = 1 Then
            Me._optShinko_1.Checked = True
        Else
            Me._optShinko_2.Checked = True
        End If
        If shtPrint = 0 Then
            Me._optPrint_0.Checked = True
        Else
            Me._optPrint_1.Checked = True
        End If
        ' Codes 0 to 2 pick their own buttons, and every other value falls to _optNohin_3.
        If shtNohin = 0 Then
            Me._optNohin_0.Checked = True
        ElseIf shtNohin = 1 Then
            Me._optNohin_1.Checked = True
        ElseIf shtNohin = 2 Then
            Me._optNohin_2.Checked = True
        Else
            Me._optNohin_3.Checked = True
        End If
        '予約客カルテ連動でのユーザーマーク
        If shtFig = 0 Then
            Me._optFig_0.Checked = True
        Else
            Me._optFig_1.Checked = True
        End If
        ' After the 10 is stripped, only 1 to 3 pick an _optRegi button; 0 or larger values leave
        ' the group as the designer set it.
        If shtRegi >= 1 And shtRegi <= 3 Then
            If shtRegi = 1 Then
                Me._optRegi_1.Checked = True
            ElseIf shtRegi = 2 Then
                Me._optRegi_2.Checked = True
            Else
                Me._optRegi_3.Checked = True
            End If
        End If

        '伝票用レジ
        Me.cboPort.SelectedIndex = CShort(strRegiSet(0)) - 1
        ' The speed is matched by text; the default "300" is found at index 1.
        For i = 0 To Me.cboSpeed.Items.Count - 1
            If Me.cboSpeed.Items.Item(i) = strRegiSet(1) Then
                Me.cboSpeed.SelectedIndex = i
                Exit For
            End If
        Next i
        Me.txtOutput.Text = strRegiSet(2)

        'LD
        If GetSetting("Deli_taro", "LD", "USE", "0") = 0 Then
            Me._optLD_0.Checked = True
        Else
            Me._optLD_1.Checked = True
        End If
        txtLD.Text = GetSetting("Deli_taro", "LD", "TEXT")

        'MAP
        txtURL.Text = GetSetting("Deli_taro", "MAP", "URL", "http://www.google.co.jp/maphp?hl=ja&tab=wl&q=")


        '******************** タブ４ ************************
        If shtHasu = 2 Then
            Me.optHasu_2.Checked = True
        ElseIf shtHasu = 1 Then
            Me.optHasu_1.Checked = True
        Else
            Me.optHasu_0.Checked = True
        End If

        '******************** タブ７ ************************
        Me.txtEtc.Text = GetSetting("Deli_taro", "SET", "ETC", "")

        ' The second OK button is disabled after all the loaded values have been set, so the
        ' dialog always opens with it off.
        Me._cmdOk_1.Enabled = False

    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        ' This shows the same help file and topic that the help provider set up in Load.
        Help.ShowHelp(Me, HelpProv.HelpNamespace, HelpNavigator.Topic, "200_90_syo.htm")
    End Sub

End Class
