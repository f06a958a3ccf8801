' Form code that, on load, sets up F1 help and gathers the numbered button controls into the lists
' _cmd50, _cmdMenu and _cmdMenu50. It then restores values from the Deli_taro registry section,
' chooses which search panel is visible and calls Re_View. Re_View fills the staff and Sitei combo
' boxes from the database through the shared sqlCom command and pRS reader. In search mode 2 it
' also loads the menu tab titles and lays out the tab strip, and it then refreshes the search
' results, discounts, points and totals. The two quantity buttons change the selected line in
' lsvMenu, keep its Tag in step and recompute the total with RegiKeisan.
Option Strict Off
Option Explicit On
Imports System.Drawing.Color

Partial Friend Class frmOrder
    Inherits System.Windows.Forms.Form

    Public WithEvents dtpTime As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Supplies the small icons for lsvMenu; Load assigns it as the list's SmallImageList before
    ''' Re_View fills anything.
    ''' </summary>
    Public WithEvents imlSmall As System.Windows.Forms.ImageList
    Public WithEvents btnGo As System.Windows.Forms.Button

    Private Sub frmOrder_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' With ShowHelp on and navigation set to Topic, pressing F1 on the form opens the given
        ' topic inside HELP_FILE_NAME.
        Dim hpHelp As New HelpProvider
        ' Assign the help file 
        hpHelp.HelpNamespace = HELP_FILE_NAME
        ' assign navigation mode
        hpHelp.SetHelpNavigator(Me, HelpNavigator.Topic)
        ' assign keywords
        hpHelp.SetShowHelp(Me, True)
        hpHelp.SetHelpKeyword(Me, "310_25_order.htm")

        '    ボタンの配列に入れる
        _cmd50.Clear()
        ' The first 166 slots, indices 0 to 165, all hold _cmd50_177 so that from index 166 on,
        ' list index n refers to _cmd50_n; for example _cmd50(200) is _cmd50_200, and the last
        ' index is 223.
        For i As Integer = 0 To 165
            _cmd50.Add(_cmd50_177)
        Next
        _cmd50.Add(_cmd50_166)
        _cmd50.Add(_cmd50_167)
        _cmd50.Add(_cmd50_168)
        _cmd50.Add(_cmd50_169)
        _cmd50.Add(_cmd50_170)
        _cmd50.Add(_cmd50_171)
        _cmd50.Add(_cmd50_172)
        _cmd50.Add(_cmd50_173)
        _cmd50.Add(_cmd50_174)
        _cmd50.Add(_cmd50_175)
        _cmd50.Add(_cmd50_176)
        _cmd50.Add(_cmd50_177)
        _cmd50.Add(_cmd50_178)
        _cmd50.Add(_cmd50_179)
        _cmd50.Add(_cmd50_180)
        _cmd50.Add(_cmd50_181)
        _cmd50.Add(_cmd50_182)
        _cmd50.Add(_cmd50_183)
        _cmd50.Add(_cmd50_184)
        _cmd50.Add(_cmd50_185)
        _cmd50.Add(_cmd50_186)
        _cmd50.Add(_cmd50_187)
        _cmd50.Add(_cmd50_188)
        _cmd50.Add(_cmd50_189)
        _cmd50.Add(_cmd50_190)
        _cmd50.Add(_cmd50_191)
        _cmd50.Add(_cmd50_192)
        _cmd50.Add(_cmd50_193)
        _cmd50.Add(_cmd50_194)
        _cmd50.Add(_cmd50_195)
        _cmd50.Add(_cmd50_196)
        _cmd50.Add(_cmd50_197)
        _cmd50.Add(_cmd50_198)
        _cmd50.Add(_cmd50_199)
        _cmd50.Add(_cmd50_200)
        _cmd50.Add(_cmd50_201)
        _cmd50.Add(_cmd50_202)
        _cmd50.Add(_cmd50_203)
        _cmd50.Add(_cmd50_204)
        _cmd50.Add(_cmd50_205)
        _cmd50.Add(_cmd50_206)
        _cmd50.Add(_cmd50_207)
        _cmd50.Add(_cmd50_208)
        _cmd50.Add(_cmd50_209)
        _cmd50.Add(_cmd50_210)
        _cmd50.Add(_cmd50_211)
        _cmd50.Add(_cmd50_212)
        _cmd50.Add(_cmd50_213)
        _cmd50.Add(_cmd50_214)
        _cmd50.Add(_cmd50_215)
        _cmd50.Add(_cmd50_216)
        _cmd50.Add(_cmd50_217)
        _cmd50.Add(_cmd50_218)
        _cmd50.Add(_cmd50_219)
        _cmd50.Add(_cmd50_220)
        _cmd50.Add(_cmd50_221)
        _cmd50.Add(_cmd50_222)
        _cmd50.Add(_cmd50_223)


        _cmdMenu.Clear()
        ' _cmdMenu_1 is added twice so that index n holds _cmdMenu_n for n from 1 to 120, with
        ' index 0 a duplicate of _cmdMenu_1.
        _cmdMenu.Add(_cmdMenu_1)
        _cmdMenu.Add(_cmdMenu_1)
        _cmdMenu.Add(_cmdMenu_2)
        _cmdMenu.Add(_cmdMenu_3)
        _cmdMenu.Add(_cmdMenu_4)
        _cmdMenu.Add(_cmdMenu_5)
        _cmdMenu.Add(_cmdMenu_6)
        _cmdMenu.Add(_cmdMenu_7)
        _cmdMenu.Add(_cmdMenu_8)
        _cmdMenu.Add(_cmdMenu_9)
        _cmdMenu.Add(_cmdMenu_10)
        _cmdMenu.Add(_cmdMenu_11)
        _cmdMenu.Add(_cmdMenu_12)
        _cmdMenu.Add(_cmdMenu_13)
        _cmdMenu.Add(_cmdMenu_14)
        _cmdMenu.Add(_cmdMenu_15)
        _cmdMenu.Add(_cmdMenu_16)
        _cmdMenu.Add(_cmdMenu_17)
        _cmdMenu.Add(_cmdMenu_18)
        _cmdMenu.Add(_cmdMenu_19)
        _cmdMenu.Add(_cmdMenu_20)
        _cmdMenu.Add(_cmdMenu_21)
        _cmdMenu.Add(_cmdMenu_22)
        _cmdMenu.Add(_cmdMenu_23)
        _cmdMenu.Add(_cmdMenu_24)
        _cmdMenu.Add(_cmdMenu_25)
        _cmdMenu.Add(_cmdMenu_26)
        _cmdMenu.Add(_cmdMenu_27)
        _cmdMenu.Add(_cmdMenu_28)
        _cmdMenu.Add(_cmdMenu_29)
        _cmdMenu.Add(_cmdMenu_30)
        _cmdMenu.Add(_cmdMenu_31)
        _cmdMenu.Add(_cmdMenu_32)
        _cmdMenu.Add(_cmdMenu_33)
        _cmdMenu.Add(_cmdMenu_34)
        _cmdMenu.Add(_cmdMenu_35)
        _cmdMenu.Add(_cmdMenu_36)
        _cmdMenu.Add(_cmdMenu_37)
        _cmdMenu.Add(_cmdMenu_38)
        _cmdMenu.Add(_cmdMenu_39)
        _cmdMenu.Add(_cmdMenu_40)
        _cmdMenu.Add(_cmdMenu_41)
        _cmdMenu.Add(_cmdMenu_42)
        _cmdMenu.Add(_cmdMenu_43)
        _cmdMenu.Add(_cmdMenu_44)
        _cmdMenu.Add(_cmdMenu_45)
        _cmdMenu.Add(_cmdMenu_46)
        _cmdMenu.Add(_cmdMenu_47)
        _cmdMenu.Add(_cmdMenu_48)
        _cmdMenu.Add(_cmdMenu_49)
        _cmdMenu.Add(_cmdMenu_50)
        _cmdMenu.Add(_cmdMenu_51)
        _cmdMenu.Add(_cmdMenu_52)
        _cmdMenu.Add(_cmdMenu_53)
        _cmdMenu.Add(_cmdMenu_54)
        _cmdMenu.Add(_cmdMenu_55)
        _cmdMenu.Add(_cmdMenu_56)
        _cmdMenu.Add(_cmdMenu_57)
        _cmdMenu.Add(_cmdMenu_58)
        _cmdMenu.Add(_cmdMenu_59)
        _cmdMenu.Add(_cmdMenu_60)
        _cmdMenu.Add(_cmdMenu_61)
        _cmdMenu.Add(_cmdMenu_62)
        _cmdMenu.Add(_cmdMenu_63)
        _cmdMenu.Add(_cmdMenu_64)
        _cmdMenu.Add(_cmdMenu_65)
        _cmdMenu.Add(_cmdMenu_66)
        _cmdMenu.Add(_cmdMenu_67)
        _cmdMenu.Add(_cmdMenu_68)
        _cmdMenu.Add(_cmdMenu_69)
        _cmdMenu.Add(_cmdMenu_70)
        _cmdMenu.Add(_cmdMenu_71)
        _cmdMenu.Add(_cmdMenu_72)
        _cmdMenu.Add(_cmdMenu_73)
        _cmdMenu.Add(_cmdMenu_74)
        _cmdMenu.Add(_cmdMenu_75)
        _cmdMenu.Add(_cmdMenu_76)
        _cmdMenu.Add(_cmdMenu_77)
        _cmdMenu.Add(_cmdMenu_78)
        _cmdMenu.Add(_cmdMenu_79)
        _cmdMenu.Add(_cmdMenu_80)
        _cmdMenu.Add(_cmdMenu_81)
        _cmdMenu.Add(_cmdMenu_82)
        _cmdMenu.Add(_cmdMenu_83)
        _cmdMenu.Add(_cmdMenu_84)
        _cmdMenu.Add(_cmdMenu_85)
        _cmdMenu.Add(_cmdMenu_86)
        _cmdMenu.Add(_cmdMenu_87)
        _cmdMenu.Add(_cmdMenu_88)
        _cmdMenu.Add(_cmdMenu_89)
        _cmdMenu.Add(_cmdMenu_90)
        _cmdMenu.Add(_cmdMenu_91)
        _cmdMenu.Add(_cmdMenu_92)
        _cmdMenu.Add(_cmdMenu_93)
        _cmdMenu.Add(_cmdMenu_94)
        _cmdMenu.Add(_cmdMenu_95)
        _cmdMenu.Add(_cmdMenu_96)
        _cmdMenu.Add(_cmdMenu_97)
        _cmdMenu.Add(_cmdMenu_98)
        _cmdMenu.Add(_cmdMenu_99)
        _cmdMenu.Add(_cmdMenu_100)
        _cmdMenu.Add(_cmdMenu_101)
        _cmdMenu.Add(_cmdMenu_102)
        _cmdMenu.Add(_cmdMenu_103)
        _cmdMenu.Add(_cmdMenu_104)
        _cmdMenu.Add(_cmdMenu_105)
        _cmdMenu.Add(_cmdMenu_106)
        _cmdMenu.Add(_cmdMenu_107)
        _cmdMenu.Add(_cmdMenu_108)
        _cmdMenu.Add(_cmdMenu_109)
        _cmdMenu.Add(_cmdMenu_110)
        _cmdMenu.Add(_cmdMenu_111)
        _cmdMenu.Add(_cmdMenu_112)
        _cmdMenu.Add(_cmdMenu_113)
        _cmdMenu.Add(_cmdMenu_114)
        _cmdMenu.Add(_cmdMenu_115)
        _cmdMenu.Add(_cmdMenu_116)
        _cmdMenu.Add(_cmdMenu_117)
        _cmdMenu.Add(_cmdMenu_118)
        _cmdMenu.Add(_cmdMenu_119)
        _cmdMenu.Add(_cmdMenu_120)

        _cmdMenu50.Clear()
        ' In this list the index equals the suffix directly: index n holds _cmdMenu50_n for n from
        ' 0 to 17.
        _cmdMenu50.Add(_cmdMenu50_0)
        _cmdMenu50.Add(_cmdMenu50_1)
        _cmdMenu50.Add(_cmdMenu50_2)
        _cmdMenu50.Add(_cmdMenu50_3)
        _cmdMenu50.Add(_cmdMenu50_4)
        _cmdMenu50.Add(_cmdMenu50_5)
        _cmdMenu50.Add(_cmdMenu50_6)
        _cmdMenu50.Add(_cmdMenu50_7)
        _cmdMenu50.Add(_cmdMenu50_8)
        _cmdMenu50.Add(_cmdMenu50_9)
        _cmdMenu50.Add(_cmdMenu50_10)
        _cmdMenu50.Add(_cmdMenu50_11)
        _cmdMenu50.Add(_cmdMenu50_12)
        _cmdMenu50.Add(_cmdMenu50_13)
        _cmdMenu50.Add(_cmdMenu50_14)
        _cmdMenu50.Add(_cmdMenu50_15)
        _cmdMenu50.Add(_cmdMenu50_16)
        _cmdMenu50.Add(_cmdMenu50_17)


        ' ##########################################
        '変更20100309
        If GetSetting("Deli_taro", "SET", "HAITATSU") = Nothing Then
            txtHai.Text = "0"
        Else
            txtHai.Text = GetSetting("Deli_taro", "SET", "HAITATSU")
        End If
        ' ##########################################


        ' 時間は現在の時刻に設定する
        dtpTime.Value = System.DateTime.Parse(Now)

        ' Reset on every load because Re_View shows this value as the Sitei combo's text, so the
        ' form opens with （なし） chosen.
        strSiteiSet = "（なし）"
        ' The search mode defaults to 0 when unset. Mode 0 shows picDraw50 and pic50, mode 2 shows
        ' picFrame (the mode in which Re_View loads tab titles), and mode 3 shows picNo. Any other
        ' value leaves visibility as the designer set it.
        Select Case GetSetting("Deli_taro", "SET", "SEARCH", 0)
            Case 0
                picDraw50.Visible = True
                pic50.Visible = True
                picFrame.Visible = False
                picNo.Visible = False
            Case 2
                picDraw50.Visible = False
                pic50.Visible = False
                picFrame.Visible = True
                picNo.Visible = False
            Case 3
                picDraw50.Visible = False
                pic50.Visible = False
                picFrame.Visible = False
                picNo.Visible = True
        End Select

        ' Shows the customer's TokuWari value; Re_View2 repeats only this step for callers that
        ' need just this label refreshed.
        _lblKei_10.Text = CustomerData.TokuWari


        lsvMenu.SmallImageList = imlSmall

        ' Runs last so that the button lists, settings and image list set up above are already in
        ' place.
        Re_View()

    End Sub

    ''' <summary>
    ''' Rebuilds the form's data-driven parts. Each query reuses sqlCom and the shared reader pRS,
    ''' and the reader is closed in Finally before the next query starts.
    ''' </summary>
    Public Sub Re_View()
        Dim TAB_NO As Short
        Dim i As Short
        Dim str_taro_strSQL As String
        Dim rsPanel_taro_Cnt As String


        str_taro_strSQL = "SELECT Name from Staff"
        sqlCom.CommandText = str_taro_strSQL
        cboStaff.Items.Clear()

        Try
            pRS = sqlCom.ExecuteReader()

            'データが１件以上ある場合
            If pRS.HasRows Then
                Do While pRS.Read() = True
                    ' Items.Add returns the new index. When the name equals the saved STAFF NAME
                    ' setting that index is selected; if several rows match, the last one stays
                    ' selected.
                    TAB_NO = cboStaff.Items.Add(pRS(0))
                    If GetSetting("Deli_taro", "STAFF", "NAME", "") = pRS(0) Then
                        cboStaff.SelectedIndex = TAB_NO
                    End If
                Loop
            End If
        Catch ex As Exception
            ' StackFrame(1) gives the name of the method that called Re_View, which is appended to
            ' the message passed to DB_Error.
            DB_Error(ex.Message & New StackFrame(1).GetMethod.Name)
        Finally
            pRS.Close()
        End Try

        ' =========================================================================================
        '   サイトを追加
        ' =========================================================================================
        cboSitei.Items.Clear()
        ' （なし） is always item 0, ahead of the database names, so the default in strSiteiSet
        ' matches an entry even when Sitei has no rows.
        cboSitei.Items.Add("（なし）")
        str_taro_strSQL = "SELECT Name from Sitei"
        sqlCom.CommandText = str_taro_strSQL
        Try
            pRS = sqlCom.ExecuteReader()

            'データが１件以上ある場合
            If pRS.HasRows Then
                Do While pRS.Read() = True
                    cboSitei.Items.Add(pRS("Name"))
                Loop
            End If
        Catch ex As Exception
            DB_Error(ex.Message & New StackFrame(1).GetMethod.Name)
        Finally
            pRS.Close()
        End Try
        cboSitei.Text = strSiteiSet

        ' Tab titles are loaded only in search mode 2, the same mode in which Load shows picFrame.
        If GetSetting("Deli_taro", "SET", "SEARCH") = "2" Then
            str_taro_strSQL = "SELECT * from MenuB_P"
            sqlCom.CommandText = str_taro_strSQL

            Try
                pRS = sqlCom.ExecuteReader()

                'データが１件以上ある場合
                If pRS.HasRows Then
                    Do While pRS.Read() = True
                        ' Columns Title1 to Title10 map to tab pages 0 to 9, so tabM must have at
                        ' least ten pages. A null column clears that tab's text, and with several
                        ' rows the last row's titles remain.
                        For i = 1 To 10
                            rsPanel_taro_Cnt = "Title" & i
                            If Not IsDBNull(pRS(rsPanel_taro_Cnt)) Then
                                tabM.TabPages.Item(i - 1).Text = pRS(rsPanel_taro_Cnt)
                            Else
                                tabM.TabPages.Item(i - 1).Text = Nothing
                            End If
                        Next
                    Loop
                End If
            Catch ex As Exception
                DB_Error(ex.Message & New StackFrame(1).GetMethod.Name)
            Finally
                pRS.Close()
            End Try

            ' PANEL_GYO 0 keeps a single row of tabs. Any other value lets the tabs wrap to a
            ' second row, so the strip grows from 39 to 65 and picDraw moves from 38 to 64 to stay
            ' just below it.
            If GetSetting("Deli_taro", "SET", "PANEL_GYO", "0") = "0" Then
                tabM.Multiline = False
                picDraw.Top = 38
                tabM.Height = 39
            Else
                tabM.Multiline = True
                picDraw.Top = 64
                tabM.Height = 65
            End If
            ' Each tab is a fifth of the strip's width less 3 pixels, so five fit per row. For
            ' example, a 500-wide tabM gives 500 / 5 − 3 = 97-pixel tabs, 26 high.
            tabM.ItemSize = New System.Drawing.Size(((tabM.Width / 5) - 3), 26)

            Borad_set()
            Panel_View()    ' 配置されたパネルの表示
        End If

        ' The text-changed handler is called directly so the search reruns with the current text
        ' without waiting for an edit.
        txtMojiSearch_TextChanged(txtMojiSearch, New System.EventArgs())

        Wari_view()

        ' Point_Check runs only when the customer's point value is zero or more.
        If CustomerData.Poi >= 0 Then
            Point_Check()
        End If

        ' Point use is a shop-level switch: only S_P_Use "1" shows the point label and lets chkPoi
        ' be toggled.
        If ShopData.S_P_Use = "1" Then
            lblPoint.Visible = True
            chkPoi.Enabled = True
        Else
            lblPoint.Visible = False
            chkPoi.Enabled = False
        End If

        lblPoint.Text = "現在のポイント：" & CustomerData.Poi & "P"

        ' Totals are recomputed last, after the discount and point values above have been
        ' refreshed.
        RegiKeisan() '合計の計算
    End Sub

    Public Sub Re_View2()
        _lblKei_10.Text = CustomerData.TokuWari
    End Sub

    ''' <summary>
    ''' One shared handler for both quantity buttons: _cmdMai_0 lowers the selected line's quantity
    ''' by one, and _cmdMai_1 raises it.
    ''' </summary>
    Public Sub cmdMai_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _cmdMai_1.Click, _cmdMai_0.Click
        Dim strCHK() As String
        Dim wk_Int As Short
        Dim Item As System.Windows.Forms.ListViewItem

        ' 枚数(1か-1)
        Try
            ' The Name property is read late-bound under Option Strict Off; if that lookup throws,
            ' the step falls back to +1.
            If sender.name = "_cmdMai_0" Then
                wk_Int = -1
            Else
                wk_Int = 1
            End If
        Catch ex As Exception
            wk_Int = 1

        End Try

        ' An item must be selected; with none, nothing changes.
        If lsvMenu.SelectedItems.Count = 0 Then Exit Sub
        Item = lsvMenu.SelectedItems(0)

        ' 数量が1の時、「数量-」は何もしない
        If CDbl(Item.SubItems(1).Text) <= 1 And wk_Int = -1 Then
            Exit Sub
        End If
        ' The quantity text is converted with CShort, so it has to fit the Short range before one
        ' is added or subtracted.
        Item.SubItems(1).Text = CStr(CShort(Item.SubItems(1).Text) + wk_Int)

        ' The Tag holds at least five tab-separated fields, with the quantity in the fourth. It is
        ' rebuilt with only that field replaced, so after a plus click "A·B·C·2·D" becomes
        ' "A·B·C·3·D". Any fields past the fifth are not kept.
        strCHK = Split(CStr(Item.Tag), vbTab)
        Item.Tag = strCHK(0) & vbTab & strCHK(1) & vbTab & strCHK(2) & vbTab & Item.SubItems(1).Text & vbTab & strCHK(4)

        RegiKeisan() '合計の計算
    End Sub

End Class
