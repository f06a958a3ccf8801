Partial Friend Class frmOrderChange_t
    Inherits System.Windows.Forms.Form

    Private Sub frmOrderChange_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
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

        ' SORT 1 turns sorting on, and SORT_VALUE 0 picks ascending. Sorting set here also orders
        ' the items added below. RegiKeisan reads rows by index, so the order does not affect
        ' totals.
        If GetSetting("Deli_taro", "SET", "SORT", 0) = 1 Then
            If GetSetting("Deli_taro", "SET", "SORT_VALUE", 0) = 0 Then
                lsvMenu.Sorting = SortOrder.Ascending
            Else
                lsvMenu.Sorting = SortOrder.Descending
            End If
            lsvMenu.Sort()
        End If

        Me.cmd50.Clear()
        ' Indexes 0 to 165 all hold the same placeholder. This makes cmd50(n) refer to cmd50_n for
        ' n from 166 to 223.
        For intI = 0 To 165
            Me.cmd50.Add(Me.cmd50_177)
        Next intI
        Me.cmd50.Add(Me.cmd50_166)
        Me.cmd50.Add(Me.cmd50_167)
        Me.cmd50.Add(Me.cmd50_168)
        Me.cmd50.Add(Me.cmd50_169)
        Me.cmd50.Add(Me.cmd50_170)
        Me.cmd50.Add(Me.cmd50_171)
        Me.cmd50.Add(Me.cmd50_172)
        Me.cmd50.Add(Me.cmd50_173)
        Me.cmd50.Add(Me.cmd50_174)
        Me.cmd50.Add(Me.cmd50_175)
        Me.cmd50.Add(Me.cmd50_176)
        Me.cmd50.Add(Me.cmd50_177)
        Me.cmd50.Add(Me.cmd50_178)
        Me.cmd50.Add(Me.cmd50_179)
        Me.cmd50.Add(Me.cmd50_180)
        Me.cmd50.Add(Me.cmd50_181)
        Me.cmd50.Add(Me.cmd50_182)
        Me.cmd50.Add(Me.cmd50_183)
        Me.cmd50.Add(Me.cmd50_184)
        Me.cmd50.Add(Me.cmd50_185)
        Me.cmd50.Add(Me.cmd50_186)
        Me.cmd50.Add(Me.cmd50_187)
        Me.cmd50.Add(Me.cmd50_188)
        Me.cmd50.Add(Me.cmd50_189)
        Me.cmd50.Add(Me.cmd50_190)
        Me.cmd50.Add(Me.cmd50_191)
        Me.cmd50.Add(Me.cmd50_192)
        Me.cmd50.Add(Me.cmd50_193)
        Me.cmd50.Add(Me.cmd50_194)
        Me.cmd50.Add(Me.cmd50_195)
        Me.cmd50.Add(Me.cmd50_196)
        Me.cmd50.Add(Me.cmd50_197)
        Me.cmd50.Add(Me.cmd50_198)
        Me.cmd50.Add(Me.cmd50_199)
        Me.cmd50.Add(Me.cmd50_200)
        Me.cmd50.Add(Me.cmd50_201)
        Me.cmd50.Add(Me.cmd50_202)
        Me.cmd50.Add(Me.cmd50_203)
        Me.cmd50.Add(Me.cmd50_204)
        Me.cmd50.Add(Me.cmd50_205)
        Me.cmd50.Add(Me.cmd50_206)
        Me.cmd50.Add(Me.cmd50_207)
        Me.cmd50.Add(Me.cmd50_208)
        Me.cmd50.Add(Me.cmd50_209)
        Me.cmd50.Add(Me.cmd50_210)
        Me.cmd50.Add(Me.cmd50_211)
        Me.cmd50.Add(Me.cmd50_212)
        Me.cmd50.Add(Me.cmd50_213)
        Me.cmd50.Add(Me.cmd50_214)
        Me.cmd50.Add(Me.cmd50_215)
        Me.cmd50.Add(Me.cmd50_216)
        Me.cmd50.Add(Me.cmd50_217)
        Me.cmd50.Add(Me.cmd50_218)
        Me.cmd50.Add(Me.cmd50_219)
        Me.cmd50.Add(Me.cmd50_220)
        Me.cmd50.Add(Me.cmd50_221)
        Me.cmd50.Add(Me.cmd50_222)
        Me.cmd50.Add(Me.cmd50_223)

        Me.cmdMenu.Clear()
        ' cmdMenu_1 is added twice so that cmdMenu(n) refers to cmdMenu_n, with index 0 as filler.
        Me.cmdMenu.Add(Me.cmdMenu_1)
        Me.cmdMenu.Add(Me.cmdMenu_1)
        Me.cmdMenu.Add(Me.cmdMenu_2)
        Me.cmdMenu.Add(Me.cmdMenu_3)
        Me.cmdMenu.Add(Me.cmdMenu_4)
        Me.cmdMenu.Add(Me.cmdMenu_5)
        Me.cmdMenu.Add(Me.cmdMenu_6)
        Me.cmdMenu.Add(Me.cmdMenu_7)
        Me.cmdMenu.Add(Me.cmdMenu_8)
        Me.cmdMenu.Add(Me.cmdMenu_9)
        Me.cmdMenu.Add(Me.cmdMenu_10)
        Me.cmdMenu.Add(Me.cmdMenu_11)
        Me.cmdMenu.Add(Me.cmdMenu_12)
        Me.cmdMenu.Add(Me.cmdMenu_13)
        Me.cmdMenu.Add(Me.cmdMenu_14)
        Me.cmdMenu.Add(Me.cmdMenu_15)
        Me.cmdMenu.Add(Me.cmdMenu_16)
        Me.cmdMenu.Add(Me.cmdMenu_17)
        Me.cmdMenu.Add(Me.cmdMenu_18)
        Me.cmdMenu.Add(Me.cmdMenu_19)
        Me.cmdMenu.Add(Me.cmdMenu_20)
        Me.cmdMenu.Add(Me.cmdMenu_21)
        Me.cmdMenu.Add(Me.cmdMenu_22)
        Me.cmdMenu.Add(Me.cmdMenu_23)
        Me.cmdMenu.Add(Me.cmdMenu_24)
        Me.cmdMenu.Add(Me.cmdMenu_25)
        Me.cmdMenu.Add(Me.cmdMenu_26)
        Me.cmdMenu.Add(Me.cmdMenu_27)
        Me.cmdMenu.Add(Me.cmdMenu_28)
        Me.cmdMenu.Add(Me.cmdMenu_29)
        Me.cmdMenu.Add(Me.cmdMenu_30)
        Me.cmdMenu.Add(Me.cmdMenu_31)
        Me.cmdMenu.Add(Me.cmdMenu_32)
        Me.cmdMenu.Add(Me.cmdMenu_33)
        Me.cmdMenu.Add(Me.cmdMenu_34)
        Me.cmdMenu.Add(Me.cmdMenu_35)
        Me.cmdMenu.Add(Me.cmdMenu_36)
        Me.cmdMenu.Add(Me.cmdMenu_37)
        Me.cmdMenu.Add(Me.cmdMenu_38)
        Me.cmdMenu.Add(Me.cmdMenu_39)
        Me.cmdMenu.Add(Me.cmdMenu_40)
        Me.cmdMenu.Add(Me.cmdMenu_41)
        Me.cmdMenu.Add(Me.cmdMenu_42)
        Me.cmdMenu.Add(Me.cmdMenu_43)
        Me.cmdMenu.Add(Me.cmdMenu_44)
        Me.cmdMenu.Add(Me.cmdMenu_45)
        Me.cmdMenu.Add(Me.cmdMenu_46)
        Me.cmdMenu.Add(Me.cmdMenu_47)
        Me.cmdMenu.Add(Me.cmdMenu_48)
        Me.cmdMenu.Add(Me.cmdMenu_49)
        Me.cmdMenu.Add(Me.cmdMenu_50)
        Me.cmdMenu.Add(Me.cmdMenu_51)
        Me.cmdMenu.Add(Me.cmdMenu_52)
        Me.cmdMenu.Add(Me.cmdMenu_53)
        Me.cmdMenu.Add(Me.cmdMenu_54)
        Me.cmdMenu.Add(Me.cmdMenu_55)
        Me.cmdMenu.Add(Me.cmdMenu_56)
        Me.cmdMenu.Add(Me.cmdMenu_57)
        Me.cmdMenu.Add(Me.cmdMenu_58)
        Me.cmdMenu.Add(Me.cmdMenu_59)
        Me.cmdMenu.Add(Me.cmdMenu_60)
        Me.cmdMenu.Add(Me.cmdMenu_61)
        Me.cmdMenu.Add(Me.cmdMenu_62)
        Me.cmdMenu.Add(Me.cmdMenu_63)
        Me.cmdMenu.Add(Me.cmdMenu_64)
        Me.cmdMenu.Add(Me.cmdMenu_65)
        Me.cmdMenu.Add(Me.cmdMenu_66)
        Me.cmdMenu.Add(Me.cmdMenu_67)
        Me.cmdMenu.Add(Me.cmdMenu_68)
        Me.cmdMenu.Add(Me.cmdMenu_69)
        Me.cmdMenu.Add(Me.cmdMenu_70)
        Me.cmdMenu.Add(Me.cmdMenu_71)
        Me.cmdMenu.Add(Me.cmdMenu_72)
        Me.cmdMenu.Add(Me.cmdMenu_73)
        Me.cmdMenu.Add(Me.cmdMenu_74)
        Me.cmdMenu.Add(Me.cmdMenu_75)
        Me.cmdMenu.Add(Me.cmdMenu_76)
        Me.cmdMenu.Add(Me.cmdMenu_77)
        Me.cmdMenu.Add(Me.cmdMenu_78)
        Me.cmdMenu.Add(Me.cmdMenu_79)
        Me.cmdMenu.Add(Me.cmdMenu_80)
        Me.cmdMenu.Add(Me.cmdMenu_81)
        Me.cmdMenu.Add(Me.cmdMenu_82)
        Me.cmdMenu.Add(Me.cmdMenu_83)
        Me.cmdMenu.Add(Me.cmdMenu_84)
        Me.cmdMenu.Add(Me.cmdMenu_85)
        Me.cmdMenu.Add(Me.cmdMenu_86)
        Me.cmdMenu.Add(Me.cmdMenu_87)
        Me.cmdMenu.Add(Me.cmdMenu_88)
        Me.cmdMenu.Add(Me.cmdMenu_89)
        Me.cmdMenu.Add(Me.cmdMenu_90)
        Me.cmdMenu.Add(Me.cmdMenu_91)
        Me.cmdMenu.Add(Me.cmdMenu_92)
        Me.cmdMenu.Add(Me.cmdMenu_93)
        Me.cmdMenu.Add(Me.cmdMenu_94)
        Me.cmdMenu.Add(Me.cmdMenu_95)
        Me.cmdMenu.Add(Me.cmdMenu_96)
        Me.cmdMenu.Add(Me.cmdMenu_97)
        Me.cmdMenu.Add(Me.cmdMenu_98)
        Me.cmdMenu.Add(Me.cmdMenu_99)
        Me.cmdMenu.Add(Me.cmdMenu_100)
        Me.cmdMenu.Add(Me.cmdMenu_101)
        Me.cmdMenu.Add(Me.cmdMenu_102)
        Me.cmdMenu.Add(Me.cmdMenu_103)
        Me.cmdMenu.Add(Me.cmdMenu_104)
        Me.cmdMenu.Add(Me.cmdMenu_105)
        Me.cmdMenu.Add(Me.cmdMenu_106)
        Me.cmdMenu.Add(Me.cmdMenu_107)
        Me.cmdMenu.Add(Me.cmdMenu_108)
        Me.cmdMenu.Add(Me.cmdMenu_109)
        Me.cmdMenu.Add(Me.cmdMenu_110)
        Me.cmdMenu.Add(Me.cmdMenu_111)
        Me.cmdMenu.Add(Me.cmdMenu_112)
        Me.cmdMenu.Add(Me.cmdMenu_113)
        Me.cmdMenu.Add(Me.cmdMenu_114)
        Me.cmdMenu.Add(Me.cmdMenu_115)
        Me.cmdMenu.Add(Me.cmdMenu_116)
        Me.cmdMenu.Add(Me.cmdMenu_117)
        Me.cmdMenu.Add(Me.cmdMenu_118)
        Me.cmdMenu.Add(Me.cmdMenu_119)
        Me.cmdMenu.Add(Me.cmdMenu_120)

        Me.cmdMenu50.Clear()
        Me.cmdMenu50.Add(Me.cmdMenu50_0)
        Me.cmdMenu50.Add(Me.cmdMenu50_1)
        Me.cmdMenu50.Add(Me.cmdMenu50_2)
        Me.cmdMenu50.Add(Me.cmdMenu50_3)
        Me.cmdMenu50.Add(Me.cmdMenu50_4)
        Me.cmdMenu50.Add(Me.cmdMenu50_5)
        Me.cmdMenu50.Add(Me.cmdMenu50_6)
        Me.cmdMenu50.Add(Me.cmdMenu50_7)
        Me.cmdMenu50.Add(Me.cmdMenu50_8)
        Me.cmdMenu50.Add(Me.cmdMenu50_9)
        Me.cmdMenu50.Add(Me.cmdMenu50_10)
        Me.cmdMenu50.Add(Me.cmdMenu50_11)
        Me.cmdMenu50.Add(Me.cmdMenu50_12)
        Me.cmdMenu50.Add(Me.cmdMenu50_13)
        Me.cmdMenu50.Add(Me.cmdMenu50_14)
        Me.cmdMenu50.Add(Me.cmdMenu50_15)
        Me.cmdMenu50.Add(Me.cmdMenu50_16)
        Me.cmdMenu50.Add(Me.cmdMenu50_17)

        ' This runs before the discount and point labels below are filled from SalesData.
        If ShopData.S_P_Use = "1" And CustomerData.Poi >= 0 And SalesData.Poi = True Then
            Point_Wari_Clear()
            Point_Del()
        End If


        ' The saved "0" default is read later by the Select Case on SEARCH.
        If GetSetting("Deli_taro", "SET", "SEARCH", "") = Nothing Then
            SaveSetting("Deli_taro", "SET", "SEARCH", "0")
        End If
        If GetSetting("Deli_taro", "SET", "HAITATSU", "") = Nothing Then
            txtHai.Text = "0"
        Else
            txtHai.Text = GetSetting("Deli_taro", "SET", "HAITATSU", "")
        End If


        'リストビューにメニュー表示
        lsvMenu.Items.Clear()
        ' SalesData arrays start at 1 and hold at most 50 items. Loading stops at the first empty
        ' item name.
        For intI = 1 To 50
            strMenu = SalesData.Goods(intI)
            If strMenu = "" Then Exit For
            ' "（なし）" means no sub-option and is shown without parentheses. The Tag still keeps it.
            If SalesData.MenuSub(intI) = "（なし）" Then
                strSub = Nothing
            Else
                strSub = "（" & SalesData.MenuSub(intI) & "）"
            End If
            lvi = lsvMenu.Items.Add(strMenu & strSub, 4)
            lvi.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, CStr(SalesData.Num(intI))))
            lvi.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Format(SalesData.Money(intI), "\\#,0")))
            ' The Tag holds five tab-separated fields: name, sub-option, price, quantity and item
            ' number.
            lvi.Tag = strMenu & vbTab & SalesData.MenuSub(intI) & vbTab & SalesData.Money(intI) & vbTab & SalesData.Num(intI) & vbTab & SalesData.ItemNo(intI)
        Next
        ' At least one item is required here. With none, Items(0) raises an exception.
        lsvMenu.Items(0).Selected = True

        strSQL = "SELECT Name from Staff"
        sqlCom.CommandText = strSQL
        cboStaff.Items.Clear()
        Try
            pRS = sqlCom.ExecuteReader
            If pRS.HasRows Then
                Do While pRS.Read
                    intCount = cboStaff.Items.Add(pRS.Item(0))
                    ' The staff named on frmTop is preselected. If names repeat, the last match
                    ' wins.
                    If frmTop.lblStaff.Text = pRS.Item(0) Then
                        cboStaff.SelectedIndex = intCount
                    End If
                Loop
            End If
        Catch ex As Exception
            ' The caller's method name is appended so that DB_Error reports where the query ran.
            DB_Error((ex.Message & New StackFrame(1).GetMethod.Name))
        Finally
            pRS.Close()
        End Try

        'シテイ追加
        cboSitei.Items.Clear()
        ' "（なし）" is always the first choice, ahead of the rows from the database.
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
        ' This is set after the list is filled so that a stored name matching an item is shown.
        cboSitei.Text = SalesData.Sitei

        '約束時間
        If SalesData.YoTime = Date.FromOADate(1) Then
            chkTime.CheckState = System.Windows.Forms.CheckState.Unchecked
            ' Going through a string drops the fractional seconds of Now.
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
            lblKei_10.Text = "-" & SalesData.WariPar & "%"
        Else
            If SalesData.Wari >= 0 Then
                lblKei_10.Text = Nothing
            Else
                lblKei_10.Text = SalesData.Wari
            End If
        End If


        If SalesData.WariPo >= 0 Then
            lblPoi_0.Text = Nothing
            lblPoi_1.Text = Nothing
        Else
            lblPoi_0.Text = SalesData.WariPo
            ' The stored point discount is negative yen, converted to points. For example, -100
            ' yen with S_En_back 100 and S_Point_Back 1 shows "-1P".
            lblPoi_1.Text = SalesData.WariPo / ShopData.S_En_back * ShopData.S_Point_Back & "P"
        End If

        ' With no items, these buttons keep their designer state.
        If lsvMenu.Items.Count > 0 Then
            Me.cmdDel.Enabled = True
            Me.cmdReset.Enabled = True
            Me.cmdNumChange.Enabled = True
            Me.cmdGo.Enabled = True
            Me.cmdMai_0.Enabled = True
            Me.cmdMai_1.Enabled = True
        End If

        shtGroup = 0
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

        ' Any value other than 0, 2 or 3 leaves these panels as designed.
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


        Call txtMojiSearch_TextChanged(txtMojiSearch, New System.EventArgs())


        Call RegiKeisan()

        ' This is cleared last, after all the loading above, so the form starts out unmodified.
        blnChange = False
    End Sub

    Public Sub RegiKeisan()
        Dim otsusyu() As Decimal
        Dim otsuwake() As String

        Dim tempSyo As Decimal
        Dim tempWari As Decimal
		Dim tempTax As Decimal
		Dim tempKei As Decimal
		Dim tempHasu As Decimal
		Dim tempKin As Decimal

		Dim intI As Short
		Dim sngPar As Single
		Dim strWari As String

		If lsvMenu.Items.Count = 0 Then
			Me.lblNum.Text = "0"
			Me.lblSyo.Text = "\0"

			If ShopData.TaxView = 0 Then
				Me.lblTax.Text = "\0"
				Me.lblKei_2.Text = "税："
			Else
				Me.lblTax.Text = "(\0)"
				Me.lblKei_2.Text = "（税）："
			End If

			Me.lblWari.Text = "\0"

			Me.lblTotal.Text = "\0"
		Else
			intI = 0
			tempSyo = 0
            For intCount As Short = 0 To lsvMenu.Items.Count - 1
                ' Price text is multiplied by quantity text and converted implicitly. For example,
                ' 2 × "\600" plus 1 × "\780" gives 1,980.
                tempSyo = tempSyo + Me.lsvMenu.Items.Item(intCount).SubItems(2).Text * Me.lsvMenu.Items.Item(intCount).SubItems(1).Text
                intI = intI + Me.lsvMenu.Items.Item(intCount).SubItems(1).Text
            Next

			strWari = lblKei_10.Text

			' A saved percentage takes precedence over whatever lblKei_10 shows. The discount is
			' floor(base × rate), negated. For example, 10% of 1,980 gives -198.
			If SalesData.WariPar > 0 Then
				sngPar = SalesData.WariPar / 100
				If ShopData.TaxView = 0 Then
					tempWari = -1 * System.Math.Floor(CSng(tempSyo + tempTax) * sngPar)
				Else
					tempWari = (-1) * System.Math.Floor(CSng(tempSyo) * sngPar)
				End If
            Else
                If Not strWari = Nothing Then
                    ' This parses the label text written by frmOrderChange_Load. "-15%" minus its
                    ' first and last characters leaves "15", which becomes 0.15.
                    If Strings.Right(strWari, 1) = "%" Then
                        sngPar = Mid(strWari, 2, Len(strWari) - 2) / 100
                        If ShopData.TaxView = 0 Then
                            tempWari = -1 * System.Math.Floor(CSng(tempSyo + tempTax) * sngPar)
                        Else
                            tempWari = -1 * System.Math.Floor(CSng(tempSyo) * sngPar)
                        End If
                    Else
                        ' Any other non-empty label text is taken as a fixed negative yen amount.
                        tempWari = Mid(strWari, 1)
                    End If
                End If
            End If

            If Me.lblPoi_0.Text <> Nothing And ShopData.S_P_Use = "1" Then
            End If

            ' With HASU 1, discounts smaller than 10 yen are dropped. With HASU 2, those smaller
            ' than 100 yen are dropped. For example, with HASU 2 a -80 discount becomes 0 and the
            ' subtotal is charged in full.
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
                tempKin = tempSyo
                tempWari = 0
            Else
                tempKin = tempSyo + tempWari
            End If
            ' With tax added on top, 1,800 at 8% gives Int(144) tax and 1,944 in total. Otherwise
            ' the amount already includes tax, and 1,944 at 8% gives 144 as the tax portion.
            If ShopData.TaxView = False Then
                tempTax = Int(tempKin * ShopData.Tax / 100)
                tempKin = tempKin + tempTax
            Else
                tempTax = Int(tempKin * (ShopData.Tax / (100 + ShopData.Tax)))
            End If

            tempHasu = getHasu(tempKin)
            ' This overwrites the tax computed above. It always uses the tax-included ratio on the
            ' amount left after getHasu.
            tempTax = Int((tempKin - tempHasu) * (ShopData.Tax / (100 + ShopData.Tax)))

			Me.lblNum.Text = CStr(intI)
            Me.lblSyo.Text = Format(tempSyo, "\\#,0")
            ' The getHasu amount is shown as part of the discount and is also taken off the total.
            Me.lblWari.Text = Format(tempWari - tempHasu, "\\#,0")
            Me.lblWariKin.Text = tempWari - tempHasu
			If ShopData.TaxView = 0 Then
                Me.lblTax.Text = Format(tempTax, "\\#,0")
                tempKei = tempKin - tempHasu
                Me.lblKei_2.Text = "税："
            Else
                Me.lblTax.Text = Format(tempTax, "(\\#,0)")
				tempKei = tempSyo + tempWari - tempHasu
                Me.lblKei_2.Text = "（税）："
            End If
            Me.lblTotal.Text = Format(tempKei, "\\#,0")

		End If

		'お釣りの計算
		ReDim otsusyu(2)
		ReDim otsuwake(2)

        ' otsusyu(1) is the next multiple of 10,000 above the total, or 0 when the total is an
        ' exact multiple. When the list is empty, tempKei is still 0 here.
        If tempKei Mod 10000 = 0 Then
            otsusyu(1) = 0
        Else
            otsusyu(1) = (Int(tempKei / 10000) * 10000) + 10000
        End If

        ' A 5,000 option is offered only when the remainder above the last 10,000 is under 5,000.
        ' For example, 12,340 gives 20,000 (change 7,660) and 15,000 (change 2,660). A total of
        ' 17,000 gives only 20,000.
        If Int(tempKei / 10000 + 0.5) * 10000 = otsusyu(1) Then
            otsusyu(2) = 0
        Else
            otsusyu(2) = (otsusyu(1) - 10000) + 5000
        End If

		otsuwake(1) = (otsusyu(1) / 10000) & "万：" & Format(otsusyu(1) - tempKei, "\\#,#  ")
		If otsusyu(2) = 0 Then
			otsuwake(2) = ""
		ElseIf otsusyu(1) > 10000 Then
			otsuwake(2) = (otsusyu(1) / 10000) - 1 & "万5千：" & Format(otsusyu(2) - tempKei, "\\#,# ")
		ElseIf otsusyu(1) = 10000 Then
			otsuwake(2) = "5千：" & Format(otsusyu(2) - tempKei, "\\#,#")
		End If

		' Change suggestions are shown only for the walk-in customer number "000".
		If CustomerData.Tel1 = "000" Then
			Me.lblOtu.Text = "お釣り： " & otsuwake(1) & otsuwake(2)
		Else
			Me.lblOtu.Text = ""
		End If


	End Sub


	
End Class
