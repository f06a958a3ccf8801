' Draws one page of a three-part A4 slip onto a Graphics surface, repeating most blocks in three
' columns 99 units apart (i = 0, 1, 2) and putting some blocks only on the first, middle or last
' column. It first counts how many printed rows the order's items need and decides whether they
' fit on one page. It returns that page count (1 or 2), so the caller can call again with pPage =
' 2 when needed. On a two-page order, page 1 carries only the header and its share of items, and
' the last page carries the remaining items, the discounts, the totals, the receipt and the shop
' footer. It reads SalesData, CustomerData and ShopData and writes the module-level MyFont,
' MyLinePen and myText, so each font swap disposes the previous font first.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module tukPrint

	''' <summary>
	''' pPage selects which page to draw. Totals and discounts cover the whole order on either page.
	''' Only the item rows are split between pages.
	''' </summary>
	Function CardDrawDC_Nohin_A4_3(ByVal g As System.Drawing.Graphics, ByVal pPage As Short) As Short
		
		Dim wCnt As Short
		Dim nSubTotal As Decimal
		Dim nTotal As Decimal
		Dim nConsumTax As Decimal
		Dim nTotalNo As Decimal
		Dim nDDATE As Date
		
		Dim i As Integer
		Dim idx As Integer
		Dim aa As Short
		Dim cc As Short
		Dim kazu As Short
		' Index 1 holds the range for page 1 and index 2 the range for page 2. setGRInt holds each
		' page's first item and LoopLast its last item. Both pages default to ending at item 50.
		Dim setGRInt(2) As Short
		Dim LoopLast(2) As Short
		Dim LoopGYO As Short
		Dim str1 As String
		Dim str2 As String
		Dim str3 As String
		
		Dim f As System.Drawing.RectangleF
		
		' GyoCNT counts printed rows, and an item whose text wraps counts as two.
		Dim GyoCNT As Short
		
		' Page stays 0 when item 1 is empty, because the loop exits before Page is assigned. The
		' function then returns 0.
		Dim Page As Short
		
		setGRInt(1) = 1
		LoopLast(1) = 50
		LoopLast(2) = 50
		
		' Counts rows until the first empty item. As soon as the count reaches 20, the item that
		' reached it becomes the last one on page 1. For example, ten items that all wrap reach 20
		' rows at item 10, so page 1 shows items 1 to 10 and page 2 starts at item 11.
		For idx = 1 To 50
			If SalesData.Goods(idx) <> Nothing Then
				GyoCNT = GyoCNT + 1
			Else
				Exit For
			End If
			' The v_na text for the current language is removed from the option text before
			' measuring, so an empty option marker does not count toward the 43-unit wrap limit.
			str1 = Replace(SalesData.MenuSub(idx), v_na(pshtLANG), "")
			If LenApi(SalesData.Goods(idx) & str1) > 43 Then
				GyoCNT = GyoCNT + 1 '途中改行
			End If
			If GyoCNT >= 20 Then
				'行数オーバー
				Page = 2
				LoopLast(1) = idx
				setGRInt(2) = idx + 1
				Exit For
			Else
				Page = 1
			End If
		Next 
		
		Call FigSet(g)
		'■薄文字①
		If pOtameshi = True Then '■試し刷り
			For i = 0 To 2
				g.DrawImage(frmPreview.imgUsa.Image, 13 + (99 * i), 100)
			Next 
		End If
		'String to Top ▼ ========================================
		MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 16, FontStyle.Regular)
		'■文字５
		For i = 0 To 2
			' Each of the three copies gets its own title, chosen by column.
			Select Case i
				Case 0
					myText = v_nouhin(pshtLANG)
				Case 1
					myText = v_haitatsu(pshtLANG)
				Case 2
					myText = v_uriage(pshtLANG)
			End Select
			
			f.X = sngLeftMargin + 58 + (99 * i)
			f.Y = sngTopMargin + 19
			f.Width = 26
			f.Height = 6
			
			DrawText(g, myText, f, DrawMode.AL_CENTER)
		Next 
		
		'■文字６
		MyFont.Dispose()
		MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 10, FontStyle.Regular)
		' Falls back to the kana name when no name is set.
		If CustomerData.Name <> Nothing Then
			myText = CustomerData.Name & " " & v_sama(pshtLANG)
		Else
			myText = CustomerData.NameKana & " " & v_sama(pshtLANG)
		End If
		For i = 0 To 2
			f.X = sngLeftMargin + (99 * i)
			f.Y = sngTopMargin + 10
			f.Width = 65
			f.Height = 5
			
			DrawText(g, myText, f, DrawMode.AL_LEFT)
		Next 
		
		' The shop name appears only on the final page, and only when the SHOPPRI registry setting
		' is 0.
		If pPage = Page Then
			'■文字７
			myText = ShopData.Name
			
			f.X = sngLeftMargin + 13
			f.Y = sngTopMargin + 178
			f.Width = 69
			f.Height = 9
			
			If GetSetting("Deli_taro", "SET", "SHOPPRI", 0) = 0 Then
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
			End If
		End If
		
		
		MyFont.Dispose()
		MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 9, FontStyle.Regular)
		'■文字８
		If Array.IndexOf(v_na, SalesData.Sitei) <> -1 Then
			' When Sitei matches any v_na entry, there is no separate destination, so the
			' customer's own address is printed instead.
			myText = CustomerData.ShiKu & CustomerData.Banchi & " " & CustomerData.Building
		Else
			myText = SalesData.Sitei
		End If
		For i = 0 To 2
			f.X = sngLeftMargin + (99 * i)
			f.Y = sngTopMargin + 18
			f.Width = 56
			f.Height = 9.4F
			
			DrawText(g, myText, f, DrawMode.AL_LEFT)
		Next 
		
		'■文字９
		myText = SalesData.Tel
		For i = 0 To 2
			' Drawn at a point rather than in a rectangle, so the phone number is not clipped to a
			' box.
			g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 2 + (99 * i), sngTopMargin + 14)
		Next 
		
		' The shop's request text goes only on the final page. A single space stands in when it is
		' empty.
		If pPage = Page Then
			'■文字１０　当社のご依頼内容
			If ShopData.Info <> Nothing Then
				myText = ShopData.Info
			Else
				myText = " "
			End If
			For i = 0 To 2
				f.X = sngLeftMargin + (99 * i)
				f.Y = sngTopMargin + 30 + 85
				f.Width = 82
				f.Height = 5
				
				DrawText(g, myText, f, DrawMode.AL_LEFT)
			Next 
		End If
		MyLinePen = New Pen(Color.Black, 0.25)
		
		' Draws this page's item range and stops early at the first item with a zero quantity.
		' LoopGYO counts drawn items and aa counts extra wrapped rows, and together they give the
		' vertical position.
		For cc = setGRInt(pPage) To LoopLast(pPage)
			If SalesData.Num(cc) = 0 Then
				Exit For
			End If
			wCnt = wCnt + 1
			LoopGYO = LoopGYO + 1
			For i = 0 To 2
				myText = SalesData.Num(cc)
				f.X = sngLeftMargin + (99 * i)
				' Row pitch is 3.8. For example, the second item on a page whose first item
				' wrapped has LoopGYO 2 and aa 1, so Y = 37.5 + 3 × 3.8 = 48.9.
				f.Y = sngTopMargin + 37.5 + (((LoopGYO + aa) * 3.8))
				f.Width = 8
				f.Height = 3.5
				
				DrawText(g, myText, f, DrawMode.AL_CENTER)
				
				f.X = sngLeftMargin + 10 + (99 * i)
				f.Y = sngTopMargin + 37.5 + (((LoopGYO + aa) * 3.8))
				f.Width = 59
				' The description box is 7.5 high, two row pitches, so a long name can wrap onto
				' the next row.
				f.Height = 7.5F
				
				str3 = SalesData.Goods(cc)
				' The trailing "@" is removed only from the printed text, which is indented instead.
				If Microsoft.VisualBasic.Right(str3, 1) = "@" Then
					str3 = "　" & Microsoft.VisualBasic.Left(str3, Microsoft.VisualBasic.Len(str3) - 1)
				End If
				' The option is appended in full-width parentheses unless it is one of the v_na
				' "none" values.
				If Array.IndexOf(v_na, SalesData.MenuSub(cc)) <> -1 Then
					myText = str3
				Else
					myText = str3 & "（" & SalesData.MenuSub(cc) & "）"
				End If
				DrawText(g, myText, f, DrawMode.AL_LEFT)
				
				' The line amount is unit price times quantity, prefixed with the language's
				' currency symbol.
				myText = Format(SalesData.Money(cc) * SalesData.Num(cc), v_tuuka(pshtLANG) & "#,0")
				f.X = sngLeftMargin + 65.5 + (99 * i)
				f.Y = sngTopMargin + 37.5 + (((LoopGYO + aa) * 3.8))
				f.Width = 16.5
				f.Height = 3.5
				
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
			Next 
			str1 = Replace(SalesData.MenuSub(cc), v_na(pshtLANG), "")
			' The wrap check runs after drawing, so it pushes the rows below this item down by
			' one, matching the counting loop's rule.
			If LenApi(SalesData.Goods(cc) & str1) > 43 Then
				aa = aa + 1
			End If
		Next 
		'割引金額
		If SalesData.Wari < 0 And Page = pPage Then
			' The discount row sits one row below the last item and appears only on the final
			' page. The percentage is shown only when WariPar is positive.
			For i = 0 To 2
				If SalesData.WariPar > 0 Then
					myText = v_waribiki(pshtLANG) & "(" & SalesData.WariPar & "%)"
				Else
					myText = v_waribiki(pshtLANG)
				End If
				f.X = sngLeftMargin + 10 + (99 * i)
				f.Y = sngTopMargin + 37.5 + (((LoopGYO + aa) + 1) * 3.8)
				f.Width = 59
				f.Height = 3.5
				
				DrawText(g, myText, f, DrawMode.AL_LEFT)
				
				myText = Format(SalesData.Wari, v_tuuka(pshtLANG) & "#,0")
				f.X = sngLeftMargin + 65.5 + (99 * i)
				f.Y = sngTopMargin + 37.5 + (((LoopGYO + aa) + 1) * 3.8)
				f.Width = 16.5
				f.Height = 3.5
				
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
			Next 
			' Moving the row counter down keeps the point-discount row beneath the discount row.
			LoopGYO = LoopGYO + 1
		End If
		'ポイント割引
		If SalesData.WariPo < 0 And Page = pPage Then
			' The point discount takes the row after the items, or after the discount row when
			' that was printed.
			For i = 0 To 2
				myText = v_pwaribiki(pshtLANG)
				f.X = sngLeftMargin + 10 + (99 * i)
				f.Y = sngTopMargin + 37.5 + (((LoopGYO + aa) + 1) * 3.8)
				f.Width = 59
				f.Height = 3.5
				
				DrawText(g, myText, f, DrawMode.AL_LEFT)
				
				myText = Format(SalesData.WariPo, v_tuuka(pshtLANG) & "#,0")
				f.X = sngLeftMargin + 65.5 + (99 * i)
				f.Y = sngTopMargin + 37.5 + (((LoopGYO + aa) + 1) * 3.8)
				f.Width = 16.5
				f.Height = 3.5
				
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
			Next 
		End If
		
		
		nSubTotal = 0
		kazu = 0
		' The subtotal sums all 50 slots, not just this page's items, so both pages agree on the
		' total.
		For idx = 1 To 50
			nSubTotal = nSubTotal + (SalesData.Money(idx) * SalesData.Num(idx))
		Next 
		
		' The total quantity skips free items and items whose name ends in "@".
		For idx = 1 To 50
			If SalesData.Money(idx) > 0 And Microsoft.VisualBasic.Right(SalesData.Goods(idx), 1) <> "@" Then
				kazu = kazu + SalesData.Num(idx)
			End If
		Next 
		
		
		' Wari and WariPo are added, so they reduce the total only when they are stored as
		' negatives, as the checks above expect.
		nSubTotal = nSubTotal + SalesData.Wari + SalesData.WariPo
		
		' TaxView 0 adds tax on top. Any other value treats prices as tax-included and extracts
		' the tax. At 8%, a subtotal of 1000 gives tax 80 and a total of 1080, while an included
		' subtotal of 1080 gives 1080 × 8 / 108 = 80 with the total left at 1080. Int rounds down.
		If ShopData.TaxView = 0 Then
			nConsumTax = Int(nSubTotal * ShopData.Tax / 100)
			nTotal = nSubTotal + nConsumTax
		Else
			nConsumTax = Int(nSubTotal * (ShopData.Tax / (100 + ShopData.Tax)))
			nTotal = nSubTotal
		End If
		nTotalNo = nTotal
		
		' 金額表示系（テーブル）
		For i = 0 To 2
			' Gray header bars for the quantity, detail and amount columns above the item rows.
			f.X = sngLeftMargin + (99 * i)
			f.Y = sngTopMargin + 36
			f.Width = 8
			f.Height = 4
			g.FillRectangle(Brushes.LightGray, f)
			
			f.X = sngLeftMargin + 9 + (99 * i)
			f.Y = sngTopMargin + 36
			f.Width = 60
			f.Height = 4
			g.FillRectangle(Brushes.LightGray, f)
			
			f.X = sngLeftMargin + 70 + (99 * i)
			f.Y = sngTopMargin + 36
			f.Width = 12
			f.Height = 4
			g.FillRectangle(Brushes.LightGray, f)
			
			
			myText = v_suuryo(pshtLANG)
			g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 0.3 + (99 * i), sngTopMargin + 36.5)
			myText = v_syousai(pshtLANG)
			g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 12 + (99 * i), sngTopMargin + 36.5)
			myText = v_kingaku(pshtLANG)
			g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 73 + (99 * i), sngTopMargin + 36.5)
			
			' The points line shows only when the shop uses points and the customer's balance is
			' not negative.
			If ShopData.S_P_Use = "1" And CustomerData.Poi >= 0 Then
				f.X = sngLeftMargin + (99 * i)
				f.Y = sngTopMargin + 29.3
				f.Width = 55
				f.Height = 4
				g.FillRectangle(Brushes.LightGray, f)
				myText = v_ruisekip(pshtLANG) & ":" & CustomerData.Poi & "、" & v_kakutokup(pshtLANG) & ":" & Point_Sum()
				g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 2 + (99 * i), sngTopMargin + 29.8)
			End If
		Next 
		
		
		' Dates at or before the cutoff literal count as unset, so no appointment time is printed
		' for them.
		If SalesData.YoTime > #1/1/2002# Then
			myText = "*" & v_shiteinitiji(pshtLANG) & ":" & Format(SalesData.YoTime, "MM/dd HH:mm")
			g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 48, sngTopMargin + 13.9F)
		End If
		' Page 1 of a two-page order leaves out every total and footer block below. They go on the
		' final page.
		If pPage = 1 And Page = 2 Then
			
		Else
			' 金額表示系（テーブル）
			For i = 0 To 2
				f.X = sngLeftMargin + 20 + (99 * i)
				f.Y = sngTopMargin + 121
				f.Width = 8
				f.Height = 4
				g.FillRectangle(Brushes.LightGray, f)
				
				f.X = sngLeftMargin + 29 + (99 * i)
				f.Y = sngTopMargin + 121
				f.Width = 16
				f.Height = 4
				g.FillRectangle(Brushes.LightGray, f)
				
				f.X = sngLeftMargin + 46 + (99 * i)
				f.Y = sngTopMargin + 121
				f.Width = 17
				f.Height = 4
				g.FillRectangle(Brushes.LightGray, f)
				
				f.X = sngLeftMargin + 65 + (99 * i)
				f.Y = sngTopMargin + 121
				f.Width = 17
				f.Height = 4
				g.FillRectangle(Brushes.LightGray, f)
				
				myText = v_suuryo(pshtLANG)
				f.X = sngLeftMargin + 20 + (99 * i)
				f.Y = sngTopMargin + 121.5
				f.Width = 8
				f.Height = 3.5F
				
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
				
				myText = v_shokei(pshtLANG)
				f.X = sngLeftMargin + 29 + (99 * i)
				f.Y = sngTopMargin + 121.5
				f.Width = 16
				f.Height = 3.5F
				
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
				
				If ShopData.TaxView = 0 Then
					myText = v_tax(pshtLANG)
				Else
					myText = "(" & v_tax(pshtLANG) & ")"
				End If
				f.X = sngLeftMargin + 46.5 + (99 * i)
				f.Y = sngTopMargin + 121.5
				f.Width = 16
				f.Height = 3.5F
				
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
				
				myText = v_seikyu(pshtLANG)
				f.X = sngLeftMargin + 65.5 + (99 * i)
				f.Y = sngTopMargin + 121.5
				f.Width = 16
				f.Height = 3.5F
				
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
			Next 
			
			For i = 0 To 2
				' With the "#,#" format, a quantity of zero prints as blank.
				myText = Format(kazu, "#,#")
				f.X = sngLeftMargin + 20 + (99 * i)
				f.Y = sngTopMargin + 125.8
				f.Width = 8
				f.Height = 3.2F
				
				DrawText(g, myText, f, DrawMode.AL_CENTER)
				
				' The tax cell is wrapped in parentheses when tax is included, matching the label
				' above it.
				myText = Format(nSubTotal, v_tuuka(pshtLANG) & "#,0")
				f.X = sngLeftMargin + 29 + (99 * i)
				f.Y = sngTopMargin + 125.8
				f.Width = 15.5F
				f.Height = 3.2F
				
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
				
				
				If ShopData.TaxView = 0 Then
					myText = Format(nConsumTax, v_tuuka(pshtLANG) & "#,0")
				Else
					myText = Format(nConsumTax, "(" & v_tuuka(pshtLANG) & "#,0)")
				End If
				f.X = sngLeftMargin + 46 + (99 * i)
				f.Y = sngTopMargin + 125.8
				f.Width = 15.5F
				f.Height = 3.2F
				
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
				
				myText = Format(nTotalNo, v_tuuka(pshtLANG) & "#,0")
				f.X = sngLeftMargin + 65 + (99 * i)
				f.Y = sngTopMargin + 125.8
				f.Width = 16.5
				f.Height = 3.2F
				
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
			Next 
			
			
			' The customer's remarks go only on the middle and right copies, and only when
			' NOHIN_ETC is set.
			If GetSetting("Deli_taro", "SET", "NOHIN_ETC", False) Then
				For i = 1 To 2
					myText = CustomerData.Etc
					f.X = sngLeftMargin + (99 * i)
					f.Y = sngTopMargin + 37.5 + 140
					f.Width = 81.5
					f.Height = 3.5
					
					DrawText(g, myText, f, DrawMode.AL_LEFT)
				Next 
			End If
			
			'20070515
			'受付日時
			For i = 1 To 2
				f.X = sngLeftMargin + 2 + (99 * i)
				f.Y = sngTopMargin + 137
				f.Width = 18
				f.Height = 4
				
				myText = "受付日時："
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
				myText = Format(SalesData.ComeTime, "Long Date") & " " & Format(SalesData.ComeTime, "Short Time")
				g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 19 + (99 * i), sngTopMargin + 137)
			Next 
			'指定日時
			For i = 1 To 2
				f.X = sngLeftMargin + 2 + (99 * i)
				f.Y = sngTopMargin + 143
				f.Width = 18
				f.Height = 4
				
				myText = "指定日時："
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
				myText = "■■■ " & Format(SalesData.YoTime, "Long Date") & " " & Format(SalesData.YoTime, "Short Time") & " ■■■"
				' An unset YoTime keeps the Date type's zero value, so the designated time is not
				' drawn in that case.
				If SalesData.YoTime <> #12/31/1899# Then
					g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 19 + (99 * i), sngTopMargin + 143)
				End If
			Next 
			
			
			'担当者
			For i = 1 To 2
				f.X = sngLeftMargin + 2 + (99 * i)
				f.Y = sngTopMargin + 149
				f.Width = 18
				f.Height = 4
				
				myText = "担当者："
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
			Next 
			
			' The label goes on two copies, but the staff name is printed only on the right-hand
			' copy.
			myText = SalesData.StaffOrder
			g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 19 + (99 * 2), sngTopMargin + 149)
			
			'配達日時
			f.X = sngLeftMargin + 2 + (99 * 1)
			' This label is drawn only on the middle copy, and no value follows it.
			f.Y = sngTopMargin + 155
			f.Width = 18
			f.Height = 4
			
			myText = "配達日時："
			DrawText(g, myText, f, DrawMode.AL_RIGHT)
			
			'数量
			For i = 1 To 2
				f.X = sngLeftMargin + 2 + (99 * i)
				f.Y = sngTopMargin + 161
				f.Width = 18
				f.Height = 4
				
				myText = "合計数量："
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
				
				myText = kazu
				g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 19 + (99 * i), sngTopMargin + 161)
			Next 
			
			'掛売り
			If SalesData.Kake = 1 Then
				' An on-account order gets an unpaid banner on the middle and right copies.
				For i = 1 To 2
					f.X = sngLeftMargin + 2 + (99 * i)
					f.Y = sngTopMargin + 170
					f.Width = 78
					f.Height = 4
					myText = "【******** 掛売り 料金未収 ********】"
					DrawText(g, myText, f, DrawMode.AL_CENTER)
				Next 
			End If
			
			' The first copy shows the designated date if it is today or later, and otherwise
			' today's date. Language 1 uses the short date format.
			If DateDiff(DateInterval.Day, CDate(CStr(VB.Now())), SalesData.YoTime) >= 0 Then
				If pshtLANG = 1 Then
					myText = Format(SalesData.YoTime, "Short Date")
				Else
					myText = Format(SalesData.YoTime, "Long Date")
				End If
			Else
				If pshtLANG = 1 Then
					myText = Format(VB.Now(), "Short Date")
				Else
					myText = Format(VB.Now(), "Long Date")
				End If
			End If
			f.X = sngLeftMargin + 55
			f.Y = sngTopMargin + 137
			f.Width = 27
			f.Height = 4
			
			DrawText(g, myText, f, DrawMode.AL_RIGHT)
			
			' The receipt block is drawn only for paid-now orders in language 0, on the first
			' copy. Its title and recipient appear only on the final page.
			If SalesData.Kake = 0 Then
				If pshtLANG = 0 Then
					If pPage = Page Then
						MyFont.Dispose()
						MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 16, FontStyle.Regular)
						myText = "領収証"
						g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 10, sngTopMargin + 137)
						
						MyFont.Dispose()
						MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 9, FontStyle.Regular)
						myText = "様"
						g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 59, sngTopMargin + 147)
						
						' The recipient name is filled in only when the RECEIPT setting is "1".
						' Otherwise the line is left blank for handwriting.
						If GetSetting("Deli_taro", "SET", "RECEIPT", "0") = "1" Then
							If CustomerData.Name <> Nothing Then
								myText = CustomerData.Name
							Else
								myText = CustomerData.NameKana
							End If
							f.X = sngLeftMargin + 17
							f.Y = sngTopMargin + 147
							f.Width = 41
							f.Height = 3.3F
							
							DrawText(g, myText, f, DrawMode.AL_LEFT)
						End If
					End If
					
					MyFont.Dispose()
					MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 9, FontStyle.Regular)
					myText = "但し"
					g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 11, sngTopMargin + 160)
					myText = "上記正に領収いたしました"
					g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 45, sngTopMargin + 165)
					
					myText = "担当："
					g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 10, sngTopMargin + 180)
					myText = "金額"
					g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 14, sngTopMargin + 154)
					MyFont.Dispose()
					MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 12, FontStyle.Bold)
					' The trailing "-" in the format closes the receipt amount, for example
					' ¥1,080-.
					myText = Format(nTotalNo, v_tuuka(pshtLANG) & "#,#-")
					g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 28, sngTopMargin + 153.6F)
					
					g.DrawLine(MyLinePen, sngLeftMargin + 15, sngTopMargin + 151, sngLeftMargin + 63, sngTopMargin + 151)
					g.DrawLine(MyLinePen, sngLeftMargin + 10, sngTopMargin + 158, sngLeftMargin + 65, sngTopMargin + 158)
				End If
			Else 
				' Any Kake value other than 0 prints the deferred-payment note instead of the
				' receipt.
				myText = "[商品代金は後日、ご清算させていただきます]"
				g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 20, sngTopMargin + 155)
			End If
			
			
			'店舗住所
			
			MyFont.Dispose()
			MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 9, FontStyle.Regular)
			
			' Language 1 prints no postal code. Otherwise the zip is split into 3 and 4 digits.
			If pshtLANG = 1 Then
				myText = ""
			Else
				myText = "〒" & VB.Left(ShopData.Zip, 3) & "-" & Mid(ShopData.Zip, 4, 4)
			End If
			' Every shop address and phone block follows the same SHOPPRI setting as the shop
			' name.
			If GetSetting("Deli_taro", "SET", "SHOPPRI", 0) = 0 Then
				g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 30, sngTopMargin + 170)
			End If
			
			
			myText = ShopData.Address
			
			f.X = sngLeftMargin + 5
			f.Y = sngTopMargin + 174
			f.Width = 77
			f.Height = 3.3F
			
			If GetSetting("Deli_taro", "SET", "SHOPPRI", 0) = 0 Then
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
			End If
			
			
			f.X = sngLeftMargin + 50
			f.Y = sngTopMargin + 183
			f.Width = 32
			f.Height = 4
			myText = "TEL: " & ShopData.Tel(0) & "-" & ShopData.Tel(1) & "-" & ShopData.Tel(2)
			If GetSetting("Deli_taro", "SET", "SHOPPRI", 0) = 0 Then
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
			End If
			
			
			MyFont.Dispose()
			MyFont = New System.Drawing.Font("ＭＳ ゴシック", 8, FontStyle.Regular)
			' For paid-now orders, the GetOtsuriString text for the total is drawn in a box at the
			' left of the totals bar on each copy.
			If SalesData.Kake = 0 Then
				For i = 0 To 2
					f.X = sngLeftMargin + (99 * i)
					f.Y = sngTopMargin + 119.5
					f.Width = 23
					f.Height = 10.5F
					
					If pshtLANG = 1 Then
						' The extra parentheses pass nTotalNo as an expression, so a ByRef
						' parameter cannot change it.
						DrawText(g, GetOtsuriString_en((nTotalNo), True), f, DrawMode.AL_LEFT)
					Else
						DrawText(g, GetOtsuriString((nTotalNo), True), f, DrawMode.AL_LEFT)
					End If
				Next 
			End If
			
			
			For i = 0 To 2
				' The slip number is the last four characters of Day followed by Skey padded to
				' three digits.
				myText = "No." & VB.Right(SalesData.Day, 4) & VB.Format(SalesData.Skey, "000")
				g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 67 + (99 * i), sngTopMargin + 10)
			Next 
			
			
			' myText still holds the slip number from the loop above, so it is repeated on the
			' first copy, with Tno below it when set.
			f.X = sngLeftMargin + 51.5
			f.Y = sngTopMargin + 140
			f.Width = 30
			f.Height = 5
			DrawText(g, myText, f, DrawMode.AL_RIGHT)
			If ShopData.Tno <> Nothing Then
				myText = ShopData.Tno
				f.X = sngLeftMargin + 51.5
				f.Y = sngTopMargin + 143
				f.Width = 30
				f.Height = 5
				DrawText(g, myText, f, DrawMode.AL_RIGHT)
			End If
		End If
		
		For i = 0 To 2
			' The two separator lines are drawn on every page, whichever blocks were skipped.
			g.DrawLine(MyLinePen, sngLeftMargin - 1 + (99 * i), sngTopMargin + 131, sngLeftMargin + 83 + (99 * i), sngTopMargin + 131)
			g.DrawLine(MyLinePen, sngLeftMargin - 1 + (99 * i), sngTopMargin + 34.5F, sngLeftMargin + 83 + (99 * i), sngTopMargin + 34.5F)
		Next 
		
		
		MyFont.Dispose()
		MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8, FontStyle.Regular)
		'ポイントシステム2009
		If ShopData.S_P_Use = "1" And CustomerData.Poi >= 0 And (SalesData.Goods(6)) = Nothing Then
			
			' The points guide needs the shop's points feature and a non-negative balance. It
			' prints only when item slot 6 is empty, since it shares the area below the item rows.
			If CustomerData.Name <> Nothing Then
				str2 = CustomerData.Name & " 様"
			Else
				str2 = CustomerData.NameKana & " 様"
			End If
			myText = "★ポイントシステムのご案内★"
			g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 22, sngTopMargin + 82)
			' Points expire S_Kigen months after the customer's last order date.
			nDDATE = DateAdd(DateInterval.Month, ShopData.S_Kigen, CDate(CustomerData.LastDay))
			With ShopData
				myText = "お買い上げ" & .S_per_En & "円（消費税を除く）ごとに" & .S_Point & "ポイント進呈！" & .S_Point_Back & "ポイントごとに次回お買い上げより" & .S_En_back & "円割引させていただきます。" & vbCrLf & "注文時にポイント割引を使用する旨をお伝え下さい。" & vbCrLf & "ポイントの有効期限は、最終ご注文日から" & .S_Kigen & "ヶ月間です。" & vbCrLf & "最終ご注文日から" & .S_Kigen & "ヶ月間ご利用のない場合は、累積ポイントが無効になります。" & vbCrLf & str2 & "の有効期限は" & Format(nDDATE, "Long Date") & "です。"
			End With
			f.X = sngLeftMargin + 2
			f.Y = sngTopMargin + 86
			f.Width = 78
			f.Height = 26
			
			DrawText(g, myText, f, DrawMode.AL_LEFT)
		End If
		
		'********************************************************
		'メモリ解放
		MyFont.Dispose()
		' The pen was created in this call, so it is released here along with the last font.
		MyLinePen.Dispose()
		'********************************************************
		CardDrawDC_Nohin_A4_3 = Page
	End Function
	
End Module
