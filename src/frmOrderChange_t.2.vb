' Fills an order-change form from the shared SalesData, ShopData and CustomerData records and
' keeps its totals current. The Load handler reads registry settings for sort order, search panel
' and the txtHai value, rebuilds the indexed button lists, and lists up to 50 ordered items. It
' also loads staff and Sitei names from the database, then restores the time, discount, point and
' flag controls. It finishes by calling RegiKeisan, which recomputes count, subtotal, discount,
' tax, total and change suggestions only from the list view and the discount and point labels, so
' those controls must be filled first.
Partial Friend Class frmOrderChange_t
    Inherits System.Windows.Forms.Form

    Private Sub frmOrderChange_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Pressing F1 on this form opens topic 310_30_change.htm in the help file named by
        ' HELP_FILE_NAME.
        Dim hlp As HelpProvider
        hlp = New HelpProvider
        hlp.HelpNamespace = HELP_FILE_NAME
        hlp.SetHelpNavigator(Me, HelpNavigator.Topic)
		hlp.SetShowHelp(Me, True)
        hlp.SetHelpKeyword(Me, "310_30_change.htm")


        Dim intI As Short
        Dim lvi As ListViewItem
        Dim intCount As Short
        Dim strMenu As String
        Dim strSub As String

        ' With SORT set to 1, the list view keeps items ordered as they are added by the menu loop
        ' below: ascending when SORT_VALUE is 0, descending otherwise. Any other SORT value keeps
        ' insertion order. Totals are summed over the whole list, so order does not change them,
        ' but it does decide which item gets the initial selection.
        If GetSetting("Deli_taro", "SET", "SORT", 0) = 1 Then
            If GetSetting("Deli_taro", "SET", "SORT_VALUE", 0) = 0 Then
                lsvMenu.Sorting = SortOrder.Ascending
            Else
                lsvMenu.Sorting = SortOrder.Descending
            End If
            lsvMenu.Sort()
        End If

        ' Each indexed list is cleared before refilling, so a repeated load does not append a
        ' second set and shift every index.
        Me._cmd50.Clear()
        ' Indexes 0 to 165 all hold the same placeholder. This makes _cmd50(n) refer to _cmd50_n for
        ' n from 166 to 223.
        For intI = 0 To 165
            Me._cmd50.Add(Me._cmd50_177)
        Next intI
        Me._cmd50.Add(Me._cmd50_166)
        Me._cmd50.Add(Me._cmd50_167)
        Me._cmd50.Add(Me._cmd50_168)
        Me._cmd50.Add(Me._cmd50_169)
        Me._cmd50.Add(Me._cmd50_170)
        Me._cmd50.Add(Me._cmd50_171)
        Me._cmd50.Add(Me._cmd50_172)
        Me._cmd50.Add(Me._cmd50_173)
        Me._cmd50.Add(Me._cmd50_174)
        Me._cmd50.Add(Me._cmd50_175)
        Me._cmd50.Add(Me._cmd50_176)
        Me._cmd50.Add(Me._cmd50_177)
        Me._cmd50.Add(Me._cmd50_178)
        Me._cmd50.Add(Me._cmd50_179)
        Me._cmd50.Add(Me._cmd50_180)
        Me._cmd50.Add(Me._cmd50_181)
        Me._cmd50.Add(Me._cmd50_182)
        Me._cmd50.Add(Me._cmd50_183)
        Me._cmd50.Add(Me._cmd50_184)
        Me._cmd50.Add(Me._cmd50_185)
        Me._cmd50.Add(Me._cmd50_186)
        Me._cmd50.Add(Me._cmd50_187)
        Me._cmd50.Add(Me._cmd50_188)
        Me._cmd50.Add(Me._cmd50_189)
        Me._cmd50.Add(Me._cmd50_190)
        Me._cmd50.Add(Me._cmd50_191)
        Me._cmd50.Add(Me._cmd50_192)
        Me._cmd50.Add(Me._cmd50_193)
        Me._cmd50.Add(Me._cmd50_194)
        Me._cmd50.Add(Me._cmd50_195)
        Me._cmd50.Add(Me._cmd50_196)
        Me._cmd50.Add(Me._cmd50_197)
        Me._cmd50.Add(Me._cmd50_198)
        Me._cmd50.Add(Me._cmd50_199)
        Me._cmd50.Add(Me._cmd50_200)
        Me._cmd50.Add(Me._cmd50_201)
        Me._cmd50.Add(Me._cmd50_202)
        Me._cmd50.Add(Me._cmd50_203)
        Me._cmd50.Add(Me._cmd50_204)
        Me._cmd50.Add(Me._cmd50_205)
        Me._cmd50.Add(Me._cmd50_206)
        Me._cmd50.Add(Me._cmd50_207)
        Me._cmd50.Add(Me._cmd50_208)
        Me._cmd50.Add(Me._cmd50_209)
        Me._cmd50.Add(Me._cmd50_210)
        Me._cmd50.Add(Me._cmd50_211)
        Me._cmd50.Add(Me._cmd50_212)
        Me._cmd50.Add(Me._cmd50_213)
        Me._cmd50.Add(Me._cmd50_214)
        Me._cmd50.Add(Me._cmd50_215)
        Me._cmd50.Add(Me._cmd50_216)
        Me._cmd50.Add(Me._cmd50_217)
        Me._cmd50.Add(Me._cmd50_218)
        Me._cmd50.Add(Me._cmd50_219)
        Me._cmd50.Add(Me._cmd50_220)
        Me._cmd50.Add(Me._cmd50_221)
        Me._cmd50.Add(Me._cmd50_222)
        Me._cmd50.Add(Me._cmd50_223)

        Me._cmdMenu.Clear()
        ' _cmdMenu_1 is added twice so that _cmdMenu(n) refers to _cmdMenu_n, with index 0 as filler.
        Me._cmdMenu.Add(Me._cmdMenu_1)
        Me._cmdMenu.Add(Me._cmdMenu_1)
        Me._cmdMenu.Add(Me._cmdMenu_2)
        Me._cmdMenu.Add(Me._cmdMenu_3)
        Me._cmdMenu.Add(Me._cmdMenu_4)
        Me._cmdMenu.Add(Me._cmdMenu_5)
        Me._cmdMenu.Add(Me._cmdMenu_6)
        Me._cmdMenu.Add(Me._cmdMenu_7)
        Me._cmdMenu.Add(Me._cmdMenu_8)
        Me._cmdMenu.Add(Me._cmdMenu_9)
        Me._cmdMenu.Add(Me._cmdMenu_10)
        Me._cmdMenu.Add(Me._cmdMenu_11)
        Me._cmdMenu.Add(Me._cmdMenu_12)
        Me._cmdMenu.Add(Me._cmdMenu_13)
        Me._cmdMenu.Add(Me._cmdMenu_14)
        Me._cmdMenu.Add(Me._cmdMenu_15)
        Me._cmdMenu.Add(Me._cmdMenu_16)
        Me._cmdMenu.Add(Me._cmdMenu_17)
        Me._cmdMenu.Add(Me._cmdMenu_18)
        Me._cmdMenu.Add(Me._cmdMenu_19)
        Me._cmdMenu.Add(Me._cmdMenu_20)
        Me._cmdMenu.Add(Me._cmdMenu_21)
        Me._cmdMenu.Add(Me._cmdMenu_22)
        Me._cmdMenu.Add(Me._cmdMenu_23)
        Me._cmdMenu.Add(Me._cmdMenu_24)
        Me._cmdMenu.Add(Me._cmdMenu_25)
        Me._cmdMenu.Add(Me._cmdMenu_26)
        Me._cmdMenu.Add(Me._cmdMenu_27)
        Me._cmdMenu.Add(Me._cmdMenu_28)
        Me._cmdMenu.Add(Me._cmdMenu_29)
        Me._cmdMenu.Add(Me._cmdMenu_30)
        Me._cmdMenu.Add(Me._cmdMenu_31)
        Me._cmdMenu.Add(Me._cmdMenu_32)
        Me._cmdMenu.Add(Me._cmdMenu_33)
        Me._cmdMenu.Add(Me._cmdMenu_34)
        Me._cmdMenu.Add(Me._cmdMenu_35)
        Me._cmdMenu.Add(Me._cmdMenu_36)
        Me._cmdMenu.Add(Me._cmdMenu_37)
        Me._cmdMenu.Add(Me._cmdMenu_38)
        Me._cmdMenu.Add(Me._cmdMenu_39)
        Me._cmdMenu.Add(Me._cmdMenu_40)
        Me._cmdMenu.Add(Me._cmdMenu_41)
        Me._cmdMenu.Add(Me._cmdMenu_42)
        Me._cmdMenu.Add(Me._cmdMenu_43)
        Me._cmdMenu.Add(Me._cmdMenu_44)
        Me._cmdMenu.Add(Me._cmdMenu_45)
        Me._cmdMenu.Add(Me._cmdMenu_46)
        Me._cmdMenu.Add(Me._cmdMenu_47)
        Me._cmdMenu.Add(Me._cmdMenu_48)
        Me._cmdMenu.Add(Me._cmdMenu_49)
        Me._cmdMenu.Add(Me._cmdMenu_50)
        Me._cmdMenu.Add(Me._cmdMenu_51)
        Me._cmdMenu.Add(Me._cmdMenu_52)
        Me._cmdMenu.Add(Me._cmdMenu_53)
        Me._cmdMenu.Add(Me._cmdMenu_54)
        Me._cmdMenu.Add(Me._cmdMenu_55)
        Me._cmdMenu.Add(Me._cmdMenu_56)
        Me._cmdMenu.Add(Me._cmdMenu_57)
        Me._cmdMenu.Add(Me._cmdMenu_58)
        Me._cmdMenu.Add(Me._cmdMenu_59)
        Me._cmdMenu.Add(Me._cmdMenu_60)
        Me._cmdMenu.Add(Me._cmdMenu_61)
        Me._cmdMenu.Add(Me._cmdMenu_62)
        Me._cmdMenu.Add(Me._cmdMenu_63)
        Me._cmdMenu.Add(Me._cmdMenu_64)
        Me._cmdMenu.Add(Me._cmdMenu_65)
        Me._cmdMenu.Add(Me._cmdMenu_66)
        Me._cmdMenu.Add(Me._cmdMenu_67)
        Me._cmdMenu.Add(Me._cmdMenu_68)
        Me._cmdMenu.Add(Me._cmdMenu_69)
        Me._cmdMenu.Add(Me._cmdMenu_70)
        Me._cmdMenu.Add(Me._cmdMenu_71)
        Me._cmdMenu.Add(Me._cmdMenu_72)
        Me._cmdMenu.Add(Me._cmdMenu_73)
        Me._cmdMenu.Add(Me._cmdMenu_74)
        Me._cmdMenu.Add(Me._cmdMenu_75)
        Me._cmdMenu.Add(Me._cmdMenu_76)
        Me._cmdMenu.Add(Me._cmdMenu_77)
        Me._cmdMenu.Add(Me._cmdMenu_78)
        Me._cmdMenu.Add(Me._cmdMenu_79)
        Me._cmdMenu.Add(Me._cmdMenu_80)
        Me._cmdMenu.Add(Me._cmdMenu_81)
        Me._cmdMenu.Add(Me._cmdMenu_82)
        Me._cmdMenu.Add(Me._cmdMenu_83)
        Me._cmdMenu.Add(Me._cmdMenu_84)
        Me._cmdMenu.Add(Me._cmdMenu_85)
        Me._cmdMenu.Add(Me._cmdMenu_86)
        Me._cmdMenu.Add(Me._cmdMenu_87)
        Me._cmdMenu.Add(Me._cmdMenu_88)
        Me._cmdMenu.Add(Me._cmdMenu_89)
        Me._cmdMenu.Add(Me._cmdMenu_90)
        Me._cmdMenu.Add(Me._cmdMenu_91)
        Me._cmdMenu.Add(Me._cmdMenu_92)
        Me._cmdMenu.Add(Me._cmdMenu_93)
        Me._cmdMenu.Add(Me._cmdMenu_94)
        Me._cmdMenu.Add(Me._cmdMenu_95)
        Me._cmdMenu.Add(Me._cmdMenu_96)
        Me._cmdMenu.Add(Me._cmdMenu_97)
        Me._cmdMenu.Add(Me._cmdMenu_98)
        Me._cmdMenu.Add(Me._cmdMenu_99)
        Me._cmdMenu.Add(Me._cmdMenu_100)
        Me._cmdMenu.Add(Me._cmdMenu_101)
        Me._cmdMenu.Add(Me._cmdMenu_102)
        Me._cmdMenu.Add(Me._cmdMenu_103)
        Me._cmdMenu.Add(Me._cmdMenu_104)
        Me._cmdMenu.Add(Me._cmdMenu_105)
        Me._cmdMenu.Add(Me._cmdMenu_106)
        Me._cmdMenu.Add(Me._cmdMenu_107)
        Me._cmdMenu.Add(Me._cmdMenu_108)
        Me._cmdMenu.Add(Me._cmdMenu_109)
        Me._cmdMenu.Add(Me._cmdMenu_110)
        Me._cmdMenu.Add(Me._cmdMenu_111)
        Me._cmdMenu.Add(Me._cmdMenu_112)
        Me._cmdMenu.Add(Me._cmdMenu_113)
        Me._cmdMenu.Add(Me._cmdMenu_114)
        Me._cmdMenu.Add(Me._cmdMenu_115)
        Me._cmdMenu.Add(Me._cmdMenu_116)
        Me._cmdMenu.Add(Me._cmdMenu_117)
        Me._cmdMenu.Add(Me._cmdMenu_118)
        Me._cmdMenu.Add(Me._cmdMenu_119)
        Me._cmdMenu.Add(Me._cmdMenu_120)

        ' _cmdMenu50(n) refers to _cmdMenu50_n for n from 0 to 17, with no filler entry.
        Me._cmdMenu50.Clear()
        Me._cmdMenu50.Add(Me._cmdMenu50_0)
        Me._cmdMenu50.Add(Me._cmdMenu50_1)
        Me._cmdMenu50.Add(Me._cmdMenu50_2)
        Me._cmdMenu50.Add(Me._cmdMenu50_3)
        Me._cmdMenu50.Add(Me._cmdMenu50_4)
        Me._cmdMenu50.Add(Me._cmdMenu50_5)
        Me._cmdMenu50.Add(Me._cmdMenu50_6)
        Me._cmdMenu50.Add(Me._cmdMenu50_7)
        Me._cmdMenu50.Add(Me._cmdMenu50_8)
        Me._cmdMenu50.Add(Me._cmdMenu50_9)
        Me._cmdMenu50.Add(Me._cmdMenu50_10)
        Me._cmdMenu50.Add(Me._cmdMenu50_11)
        Me._cmdMenu50.Add(Me._cmdMenu50_12)
        Me._cmdMenu50.Add(Me._cmdMenu50_13)
        Me._cmdMenu50.Add(Me._cmdMenu50_14)
        Me._cmdMenu50.Add(Me._cmdMenu50_15)
        Me._cmdMenu50.Add(Me._cmdMenu50_16)
        Me._cmdMenu50.Add(Me._cmdMenu50_17)

        ' Point_Wari_Clear and Point_Del run only when S_P_Use is "1", the customer's Poi is not
        ' negative and the sale has Poi set, and they run before the point labels are filled
        ' further down.
        If ShopData.S_P_Use = "1" And CustomerData.Poi >= 0 And SalesData.Poi = True Then
            Point_Wari_Clear()
            Point_Del()
        End If


        ' GetSetting returns the "" default for a missing key, and "" compares equal to Nothing in
        ' Visual Basic. An absent or empty SEARCH is therefore stored as "0" before the Select
        ' Case below reads it.
        If GetSetting("Deli_taro", "SET", "SEARCH", "") = Nothing Then
            SaveSetting("Deli_taro", "SET", "SEARCH", "0")
        End If
        ' An absent or empty HAITATSU shows as 0 in txtHai.
        If GetSetting("Deli_taro", "SET", "HAITATSU", "") = Nothing Then
            txtHai.Text = "0"
        Else
            txtHai.Text = GetSetting("Deli_taro", "SET", "HAITATSU", "")
        End If


        'リストビューにメニュー表示
        lsvMenu.Items.Clear()
        ' Reads at most 50 SalesData slots and stops at the first slot with an empty Goods name,
        ' so any later slots are ignored. A MenuSub of "（なし）" adds no suffix; any other MenuSub is
        ' appended in full-width brackets, so name A with sub B displays as A（B）.
        For intI = 1 To 50
            strMenu = SalesData.Goods(intI)
            If strMenu = "" Then Exit For
            If SalesData.MenuSub(intI) = "（なし）" Then
                strSub = Nothing
            Else
                strSub = "（" & SalesData.MenuSub(intI) & "）"
            End If
            lvi = lsvMenu.Items.Add(strMenu & strSub, 4)
            lvi.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, CStr(SalesData.Num(intI))))
            ' The price column gets a leading literal backslash from the format; RegiKeisan strips
            ' it with Replace before multiplying by the quantity column.
            lvi.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Format(SalesData.Money(intI), "\\#,0")))
            ' Tag keeps the raw values tab-separated (name, MenuSub, Money, Num, ItemNo),
            ' including a "（なし）" sub, unlike the display text.
            lvi.Tag = strMenu & vbTab & SalesData.MenuSub(intI) & vbTab & SalesData.Money(intI) & vbTab & SalesData.Num(intI) & vbTab & SalesData.ItemNo(intI)
        Next
        ' The first item is selected when the list has any items.
        If lsvMenu.Items.Count > 0 Then lsvMenu.Items(0).Selected = True

        ' Every staff name goes into cboStaff, and the one equal to frmTop.lblStaff.Text is
        ' selected. With duplicate names the last match wins because SelectedIndex is overwritten
        ' on each match. With no match nothing is selected.
        strSQL = "SELECT Name from Staff"
        sqlCom.CommandText = strSQL
        cboStaff.Items.Clear()
        Try
            pRS = sqlCom.ExecuteReader
            If pRS.HasRows Then
                Do While pRS.Read
                    intCount = cboStaff.Items.Add(pRS.Item(0))
                    If frmTop.lblStaff.Text = pRS.Item(0) Then
                        cboStaff.SelectedIndex = intCount
                    End If
                Loop
            End If
        Catch ex As Exception
            ' StackFrame(1) supplies the name of the method one frame above this handler, appended
            ' to the error message.
            DB_Error((ex.Message & New StackFrame(1).GetMethod.Name))
        Finally
            pRS.Close()
        End Try

        'シテイ追加
        cboSitei.Items.Clear()
        ' "（なし）" is always item 0, ahead of the Sitei names in reader order.
        cboSitei.Items.Add("（なし）")
        strSQL = "SELECT Name from Sitei"
        sqlCom.CommandText = strSQL
        Try
            pRS = sqlCom.ExecuteReader
            If pRS.HasRows Then
                Do While pRS.Read
                    cboSitei.Items.Add(pRS.Item("Name"))
                Loop
            End If
        Catch ex As Exception
            DB_Error((ex.Message & New StackFrame(1).GetMethod.Name))
        Finally
            pRS.Close()
        End Try
        cboSitei.Text = SalesData.Sitei

        '約束時間
        If SalesData.YoTime = Date.FromOADate(1) Then
            chkTime.CheckState = System.Windows.Forms.CheckState.Unchecked
            dtpTime.Value = Date.Parse(CStr(Now))
            dtpTime.Enabled = False
            cmdFun.Enabled = False
        Else
            chkTime.CheckState = System.Windows.Forms.CheckState.Checked
            dtpTime.Value = SalesData.YoTime
            dtpTime.Enabled = True
            cmdFun.Enabled = True
        End If

        '割引
        If SalesData.WariPar > 0 Then
            _lblKei_10.Text = "-" & SalesData.WariPar & "%"
        Else
            If SalesData.Wari >= 0 Then
                _lblKei_10.Text = Nothing
            Else
                _lblKei_10.Text = SalesData.Wari
            End If
        End If


        ' Points show only when WariPo is negative, and RegiKeisan adds _lblPoi_0 to the amount
        ' before tax. _lblPoi_1 converts the amount to points: WariPo -300 with S_En_back 100 and
        ' S_Point_Back 1 gives "-3P".
        If SalesData.WariPo >= 0 Then
            _lblPoi_0.Text = Nothing
            _lblPoi_1.Text = Nothing
        Else
            _lblPoi_0.Text = SalesData.WariPo
            _lblPoi_1.Text = SalesData.WariPo / ShopData.S_En_back * ShopData.S_Point_Back & "P"
        End If

        ' These buttons are enabled only when the list has at least one item; with an empty list
        ' they keep their designer state.
        If lsvMenu.Items.Count > 0 Then
            Me.cmdDel.Enabled = True
            Me.cmdReset.Enabled = True
            Me.cmdNumChange.Enabled = True
            Me.cmdGo.Enabled = True
            Me._cmdMai_0.Enabled = True
            Me._cmdMai_1.Enabled = True
        End If

        shtGroup = 0
        ' Only Kake = 1 checks chkKake; any other value unchecks it.
        If SalesData.Kake = 1 Then
            chkKake.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkKake.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        If SalesData.Poi = True Then
            chkPoi.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkPoi.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        ' Values 0, 2 and 3 each show one panel and hide the others. Any other value leaves every
        ' panel's visibility unchanged.
        Select Case (GetSetting("Deli_taro", "SET", "SEARCH", CStr(0)))
            Case 0
                Me.picDraw50.Visible = True
                Me.pic50.Visible = True
                Me.picFrame.Visible = False
                Me.picNo.Visible = False
            Case 2
                Me.picDraw50.Visible = False
                Me.pic50.Visible = False
                Me.picFrame.Visible = True
                Me.picNo.Visible = False
            Case 3
                Me.picDraw50.Visible = False
                Me.pic50.Visible = False
                Me.picFrame.Visible = False
                Me.picNo.Visible = True
        End Select


        ' Runs the search handler once with the current text, as if it had just changed.
        Call txtMojiSearch_TextChanged(txtMojiSearch, New System.EventArgs())


        ' RegiKeisan has to come after the list, _lblKei_10 and _lblPoi_0 are filled, since it
        ' reads only those controls.
        Call RegiKeisan()

        blnChange = False
    End Sub

    ''' <summary>
    ''' Recomputes every total from the list view rows. It sums the rows, applies the discount and
    ''' points, adds or extracts tax according to ShopData.TaxView, and subtracts the amount from
    ''' getHasu. The resulting total then drives the change suggestions.
    ''' </summary>
    Public Sub RegiKeisan()
        Dim otsusyu() As Decimal
        Dim otsuwake() As String

        Dim tempSyo As Decimal
        Dim tempWari As Decimal
		Dim tempTax As Decimal
		Dim tempKei As Decimal
		Dim tempHasu As Decimal
		Dim tempKin As Decimal
		Dim tempPoi As Decimal

		Dim intI As Short
		Dim sngPar As Decimal
		Dim strWari As String

		' With no items every label shows zero and tempKei stays 0, so the change section below
		' sets an empty lblOtu.
		If lsvMenu.Items.Count = 0 Then
			Me.lblNum.Text = "0"
			Me.lblSyo.Text = "\0"

			If ShopData.TaxView = 0 Then
				Me.lblTax.Text = "\0"
				Me._lblKei_2.Text = "税："
			Else
				Me.lblTax.Text = "(\0)"
				Me._lblKei_2.Text = "（税）："
			End If

			Me.lblWari.Text = "\0"

			Me.lblTotal.Text = "\0"
		Else
			intI = 0
			tempSyo = 0
            ' Rows \1,000 × 2 and \500 × 1 give tempSyo 2,500 and intI 3; the quantity and price
            ' texts are converted implicitly.
            For intCount As Short = 0 To lsvMenu.Items.Count - 1
                tempSyo = tempSyo + Replace(Me.lsvMenu.Items.Item(intCount).SubItems(2).Text, "\", "") * Me.lsvMenu.Items.Item(intCount).SubItems(1).Text
                intI = intI + Me.lsvMenu.Items.Item(intCount).SubItems(1).Text
            Next

			strWari = _lblKei_10.Text

			' A saved percentage takes precedence over whatever _lblKei_10 shows. The discount is
			' floor(base × rate), negated. For example, 10% of 1,980 gives -198.
			If SalesData.WariPar > 0 Then
				sngPar = SalesData.WariPar / 100
				If ShopData.TaxView = 0 Then
					tempWari = -1 * System.Math.Floor((tempSyo + tempTax) * sngPar)
				Else
					tempWari = (-1) * System.Math.Floor(tempSyo * sngPar)
				End If
            Else
                ' For "-10%", Mid from position 2 with length Len - 2 = 2 yields "10", so sngPar
                ' is 0.1. Any text without a trailing % is taken as the discount amount itself.
                If Not strWari = Nothing Then
                    If Strings.Right(strWari, 1) = "%" Then
                        sngPar = Mid(strWari, 2, Len(strWari) - 2) / 100
                        If ShopData.TaxView = 0 Then
                            tempWari = -1 * System.Math.Floor((tempSyo + tempTax) * sngPar)
                        Else
                            tempWari = -1 * System.Math.Floor(tempSyo * sngPar)
                        End If
                    Else
                        tempWari = Mid(strWari, 1)
                    End If
                End If
            End If

            ' Points count only when _lblPoi_0 has text and S_P_Use is "1"; otherwise tempPoi
            ' stays 0.
            If Me._lblPoi_0.Text <> Nothing And ShopData.S_P_Use = "1" Then
                tempPoi = CDec(Me._lblPoi_0.Text)
            End If

            ' HASU 1 drops a discount whose magnitude is below 10, and HASU 2 one below 100. With
            ' HASU 2, -50 becomes 0 while -150 is kept. A zero discount also takes this path, with
            ' the same result.
            Dim blnHasuApply As Boolean = False
			If CDbl(GetSetting("Deli_taro", "SET", "HASU", 0)) = 1 Then
                If tempWari > -10 Then
                    blnHasuApply = True
                End If
            ElseIf CDbl(GetSetting("Deli_taro", "SET", "HASU", 0)) = 2 Then
                If tempWari > -100 Then
                    blnHasuApply = True
                End If
            End If
            If blnHasuApply Then
                tempKin = tempSyo + tempPoi
                tempWari = 0
            Else
                tempKin = tempSyo + tempWari + tempPoi
            End If
            ' With TaxView 0, tax is added on top and truncated: tempKin 2,500 at Tax 10 gives tax
            ' 250 and tempKin 2,750. Otherwise prices already include tax and tempKin is left
            ' unchanged.
            If ShopData.TaxView = False Then
                tempTax = Int(tempKin * ShopData.Tax / 100)
                tempKin = tempKin + tempTax
            Else
                tempTax = Int(tempKin * (ShopData.Tax / (100 + ShopData.Tax)))
            End If

            ' Whichever branch ran above, tempTax is recalculated as the tax share of tempKin less
            ' getHasu's amount. With 2,750, an amount of 0 and Tax 10, this gives Int(2,750 × 10 /
            ' 110) = 250; an inclusive 2,500 gives 227.
            tempHasu = getHasu(tempKin)
            tempTax = Int((tempKin - tempHasu) * (ShopData.Tax / (100 + ShopData.Tax)))

			Me.lblNum.Text = CStr(intI)
            Me.lblSyo.Text = Format(tempSyo, "\\#,0")
            ' The amount from getHasu is shown as part of the discount, and lblWariKin holds the
            ' same value unformatted.
            Me.lblWari.Text = Format(tempWari - tempHasu, "\\#,0")
            Me.lblWariKin.Text = tempWari - tempHasu
			' Both branches give the same total, tempKin less getHasu's amount; only the tax
			' label's brackets and caption differ.
			If ShopData.TaxView = 0 Then
                Me.lblTax.Text = Format(tempTax, "\\#,0")
                tempKei = tempKin - tempHasu
                Me._lblKei_2.Text = "税："
            Else
                Me.lblTax.Text = Format(tempTax, "(\\#,0)")
				tempKei = tempKin - tempHasu
                Me._lblKei_2.Text = "（税）："
            End If
            Me.lblTotal.Text = Format(tempKei, "\\#,0")

		End If

		'お釣りの計算
		ReDim otsusyu(2)
		ReDim otsuwake(2)

        ' otsusyu(1) is the next multiple of 10,000 above tempKei, or 0 for an exact multiple.
        ' otsusyu(2) is 5,000 less than that and is kept only when tempKei is below it. For
        ' 12,300, Int(1.23 + 0.5) = 1, so the suggestions are 20,000 and 15,000, with change 7,700
        ' and 2,700. For 17,800, Int(2.28) gives 2, which matches 20,000, so only one suggestion
        ' is built.
        If tempKei Mod 10000 = 0 Then
            otsusyu(1) = 0
        Else
            otsusyu(1) = (Int(tempKei / 10000) * 10000) + 10000
        End If

        If Int(tempKei / 10000 + 0.5) * 10000 = otsusyu(1) Then
            otsusyu(2) = 0
        Else
            otsusyu(2) = (otsusyu(1) - 10000) + 5000
        End If

		' The second text is labelled with one less 10,000 plus 5,000, or with 5,000 alone when
		' otsusyu(1) is 10,000; for example, tempKei 3,000 gives change 2,000.
		otsuwake(1) = (otsusyu(1) / 10000) & "万：" & Format(otsusyu(1) - tempKei, "\\#,#  ")
		If otsusyu(2) = 0 Then
			otsuwake(2) = ""
		ElseIf otsusyu(1) > 10000 Then
			otsuwake(2) = (otsusyu(1) / 10000) - 1 & "万5千：" & Format(otsusyu(2) - tempKei, "\\#,# ")
		ElseIf otsusyu(1) = 10000 Then
			otsuwake(2) = "5千：" & Format(otsusyu(2) - tempKei, "\\#,#")
		End If

		' Change suggestions are shown only for the walk-in customer number "000", and not for a
		' total of an exact multiple of 10,000, as on the order screen.
		If CustomerData.Tel1 = "000" And otsusyu(1) <> 0 Then
			Me.lblOtu.Text = "お釣り： " & otsuwake(1) & otsuwake(2)
		Else
			Me.lblOtu.Text = ""
		End If


	End Sub


	
End Class
