' Draws a dot-printer delivery note onto a Graphics surface, one page per call, and holds helpers
' for an optional illustration and a change hint. CardDrawDC_Nohin_DOT first counts how many
' printed rows the items and any discount need. From that it decides whether the note fits on one
' page or splits over two, and returns that page count so page 2 can be requested when 2 comes
' back. Page 1 carries the header, the customer block and the first items. The last page carries
' discounts, totals, shop details and the change line built by GetOtsuriString. State is shared
' through module-level fields (MyFont, MyLinePen, myText, sngLeftMargin, sngTopMargin) and through
' registry settings read with GetSetting.
Option Strict Off
Option Explicit On

Partial Module tukPrint
#Region "印刷関連"

	'テキストの左マージン　レベル０　２４：Ａ４
	'テキストの上マージン　レベル０　１１．６５：Ａ４


	'イラストの印刷
	Public Sub FigSet(g As Graphics)
		' FIG = 0 (the default) turns the illustration off; any other value loads the file named
		' in FIGPATH and draws it at FIGX/FIGY.
		Dim intFig As Short = CShort(GetSetting("Deli_taro", "SET", "FIG", CStr(0)))
		If intFig = 0 Then
		Else
			Try
				Dim intX, intY As Short
				Dim imgFig As Image = Image.FromFile(GetSetting("Deli_taro", "SET", "FIGPATH", ""))
				intX = CShort(GetSetting("Deli_taro", "SET", "FIGX", CStr(0)))
				intY = CShort(GetSetting("Deli_taro", "SET", "FIGY", CStr(0)))
				' Drawn size is the pixel size times 0.254, e.g. a 400×200 pixel image becomes
				' 102×51 units because CInt rounds 101.6 and 50.8.
				g.DrawImage(imgFig, intX, intY, CInt(imgFig.Width * 25.4 / 100), CInt(imgFig.Height * 25.4 / 100))
			Catch ex As Exception
				' A missing or unreadable file or a non-numeric position setting lands here; only
				' a warning is shown and the printout goes on without the picture.
				MsgBox("イラストファイルが正しく設定されていません。" & vbCrLf & "[ツール]-[詳細設定]-[印刷]でイラストファイルが正しく設定されているかどうか確認して下さい。", MsgBoxStyle.Exclamation)
			End Try
		End If
	End Sub

	'********************************************************************************
	'   Module          : GetOtsuriString
	'
	'   Parameters      : pcurYen お釣りに×１万円単位で切り上げる
	'
	'   Function        : 金種への両替表を作る
	'
	'   Return          : 両替表示
	'********************************************************************************
	Private Function GetOtsuriString(ByVal pcurYen As Decimal, Optional ByVal blnCRLF As Boolean = False) As String
		' Index 0 is unused; slot 1 holds the next whole 10,000 above the amount, and slot 2 holds
		' a tender ending in 5,000 below it, or 0.
		Dim pintYen(2) As Decimal
		Dim pstrYen(2) As String

		' 万円単位の数 ----------------------
		' 1万円未満
		If pcurYen Mod 10000 = 0 Then
			pintYen(1) = 0
		Else
			' e.g. 23,400 gives Int(2.34)*10000+10000 = 30,000; an exact multiple such as 20,000
			' leaves 0 here, which makes the function return Nothing.
			pintYen(1) = Int(pcurYen / 10000) * 10000 + 10000
		End If

		' 紙幣（１万円単位で、その上に請求額を含むもの）
		If Int(pcurYen / 10000 + 1 / 2) * 10000 = pintYen(1) Then
			pintYen(2) = 0
		Else
			pintYen(2) = (pintYen(1) - 10000) + 5000
		End If


		' 計算結果を表記 ---------------------
		pstrYen(1) = CStr(pintYen(1) / 10000) & "万：" & Format(pintYen(1) - pcurYen, "\\#,0  ")

		' For 3,400 slot 1 is exactly 10,000, so the last branch prints the 5千 tender with change
		' 1,600; 23,400 takes the middle branch and prints 2万5千, also with change 1,600.
		If pintYen(2) = 0 Then
			pstrYen(2) = ""
		ElseIf pintYen(1) > 10000 Then
			pstrYen(2) = CStr(pintYen(1) / 10000 - 1) & "万5千：" & Format(pintYen(2) - pcurYen, "\\#,0  ")
		ElseIf pintYen(1) = 10000 Then
			pstrYen(2) = "5千：" & Format(pintYen(2) - pcurYen, "\\#,0")
		End If

		' blnCRLF puts each tender on its own line; otherwise both parts run together on one line.
		If pintYen(1) <> 0 Then
			If blnCRLF = True Then
				Return "お釣り：" & vbCrLf & pstrYen(1) & vbCrLf & pstrYen(2)
			Else
				Return "お釣り：" & pstrYen(1) & pstrYen(2)
			End If
		Else
			Return Nothing
		End If
	End Function

	'点線未使用英語版
	Private Function GetOtsuriString_en(ByVal pcurYen As Decimal, Optional ByVal blnCRLF As Boolean = False) As String
		Dim boolData As Boolean
		Dim pintYen(1) As Decimal
		Dim pstrYen(1) As Decimal
		Dim intcnt As Short = getKeta(CSng(pcurYen)) '桁数取得
		boolData = Validation.IsDecimal(pcurYen) '数値チェック

		' The first character of the amount's text is taken as its leading digit.
		Dim ans As Short = CShort(pcurYen.ToString.Substring(0, 1))

		' A leading 9 has no higher single-digit step, so only the next power of ten is offered:
		' with intcnt 3, 950 gives 1000 and change 50, and pintYen(1) = 0 selects the
		' single-tender output.
		If ans = 9 Then
			pintYen(0) = 10 ^ (intcnt)
			pstrYen(0) = pintYen(0) - pcurYen
			pintYen(1) = 0
		Else
			' Otherwise two tenders are built, leading digit plus one at the same magnitude and
			' the next power of ten: 340 with intcnt 3 gives 400 (change 60) and 1000 (change
			' 660).
			pintYen(0) = (ans + 1) * 10 ^ (intcnt - 1)
			pstrYen(0) = pintYen(0) - pcurYen
			pintYen(1) = 10 ^ (intcnt)
			pstrYen(1) = pintYen(1) - pcurYen
		End If


		If pintYen(1) <> 0 Then
			If blnCRLF = True Then
				Return "Change:" & vbCrLf & Space(1) & pintYen(0) & ":" & pstrYen(0) & vbCrLf & pintYen(1) & ":" & pstrYen(1)
			Else
				Return "Change:" & pintYen(0) & ":" & pstrYen(0) & " " & pintYen(1) & ":" & pstrYen(1)
			End If
		Else
			If blnCRLF = True Then
				Return "Change:" & vbCrLf & pintYen(0) & ":" & pstrYen(0)
			Else
				Return "Change:" & pintYen(0) & ":" & pstrYen(0)
			End If
		End If
	End Function

	'****************************************************************************************************
	'   Module          : CardDrawDC_Nohin_DOT
	'
	'   Parameters      :
	'
	'   Function        : 納品書ドットプリンタモード　伝票印刷
	'                   :
	'   Return          : 印刷ページ数
	'****************************************************************************************************
	Public Function CardDrawDC_Nohin_DOT(g As Graphics, pPage As Short) As Short
		Dim i As Integer
		Dim ikei As Short
		Dim pos As Single
		Dim Tax As Decimal
		Dim TaxNuki As Decimal
		Dim tagrect As RectangleF
		Dim KeiKaz As Short
		Dim Kei As Decimal
		Dim syousai As String
		Dim row As Single
		Dim szName() As Short
		Dim szStart() As Short
		Dim myGyo() As Short
		Dim LineGyoSu As Short
		Dim wariMode As Short
		Dim Opt_MaIC_GYO As Short '行数配列添え字定数
		Dim Kei_OZEI As Decimal
		Dim Figy As Single

		Dim s_str As String
		Dim k As Short
		Dim msg As Short

		Dim j As Integer
		Dim l As Integer
		Dim iRow As Short
		Dim iSum As Integer
		Dim iCnt As Integer

		'２００７・０３・２４　複合印刷
		Dim n As Short

		' For page p, items szName(p) through szStart(p) are printed; page 1 starts at item 1 and
		' page 2 runs up to item 50.
		ReDim szName(2)
		ReDim szStart(2)
		' myGyo(1..50) holds the rows each item needs, and myGyo(51) holds one row for the
		' discount line.
		ReDim myGyo(51)

		szName(1) = 1
		szStart(1) = 50
		szStart(2) = 50

		Dim k平カナ As Short

		' Both discount kinds are stored as negative amounts, so a negative sum reserves the extra
		' row.
		If SalesData.Wari + SalesData.WariPo < 0 Then myGyo(51) = 1

		'行数チェック　この部分を商品商品名１行に１つのみ計上

		For i = 1 To 50

			' The item list ends at the first empty Goods entry; later entries keep a row count of
			' 0.
			If SalesData.Goods(i) = Nothing Then Exit For

			If SalesData.MenuSub(i) = "（なし）" Then
				myText = SalesData.Goods(i)
			Else
				myText = SalesData.Goods(i) & "（" & SalesData.MenuSub(i) & "）"
			End If

			' Text longer than 34 by LenApi wraps onto a second row; the drawing loop uses the
			' same threshold to push the following rows down.
			If LenApi(myText) > 34 Then
				myGyo(i) = 2
			Else
				myGyo(i) = 1
			End If

		Next

		'2010/04/11 1行数追加
		LineGyoSu = CShort(GetSetting("Deli_taro", "SET", "NOHIN_DOT_GYO", CStr(VERTRES)))

		wariMode = 1
		For j = 1 To 51
			KeiKaz = KeiKaz + myGyo(j)
			' wariMode becomes the page count: it turns to 2 as soon as the running row total
			' passes the per-page limit read from NOHIN_DOT_GYO.
			If KeiKaz > LineGyoSu Then
				wariMode = 2
				Exit For
			End If
		Next

		KeiKaz = 0
		If wariMode = 2 Then
			For l = 1 To 51
				KeiKaz = KeiKaz + myGyo(l)
				If KeiKaz > LineGyoSu Then
					' The overflowing entry starts page 2: with a limit of 10 and twelve one-row
					' items the overflow is at l = 11, so page 1 prints items 1–10 and page 2
					' starts at 11; an overflow at 51 (the discount row) leaves page 2 with no
					' items.
					szStart(1) = l - 1
					szName(2) = l
					Exit For
				End If
			Next
		End If

		'イラスト追加(2003.09.26)
		FigSet(g)
		' When pOtameshi is True, the preview form's image is overlaid at a fixed position.
		If pOtameshi = True Then
			g.DrawImage(frmPreview.imgUsa.Image, VERTRES, 60)
		End If

		'フォント設定
		MyFont = New Font("ＭＳ Ｐゴシック", 12, FontStyle.Regular)

		If pPage = 1 Then
			myText = "ご注文日時： " & Format(SalesData.ComeTime, "yyyy/MM/dd HH:mm")
			g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 26, sngTopMargin + 0 * 6)

			'offtimeがdate-0の時は表示しない
			If SalesData.YoTime > DateTime.Parse("2002/1/1") Then
				myText = "配達指定日： " & Format(SalesData.YoTime, "yyyy/MM/dd HH:mm")
				g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 26, sngTopMargin + 1 * 5)
			End If

			If SalesData.Sitei = "（なし）" Then
				myText = CustomerData.ShiKu & CustomerData.Banchi & " " & CustomerData.Building
			Else
				myText = SalesData.Sitei
			End If

			tagrect.X = sngLeftMargin + 0 * 4
			tagrect.Y = sngTopMargin + 5 * 5
			tagrect.Width = 15 * 6
			tagrect.Height = 0.85 * 10
			DrawText(g, myText, tagrect, 0)

			myText = SalesData.Tel
			g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 3, sngTopMargin + 12)

			' The point line prints only when points are enabled ("1") and the customer balance is
			' not negative.
			If ShopData.S_P_Use = "1" And CustomerData.Poi >= 0 Then
				myText = "[累積P：" & CStr(CustomerData.Poi) & "、獲得P：" & CStr(Point_Sum()) & "]"
				g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 32, sngTopMargin + 12)
			End If

		End If

		'項目名
		If pPage = 1 Then
			myText = "商品名"
			g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 5, sngTopMargin + 7 * 5)

			myText = "数量"
			g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 61, sngTopMargin + 7 * 5)

			myText = "金額"
			g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 80, sngTopMargin + 7 * 5)
		Else
		End If

		'商品を印刷
		'改ページ２行目からは商品は印刷しない
		If pPage = 1 Then
			' Page 1 items start below the column headings at 35.8; page 2 items start at the top
			' margin.
			row = 35.8
		Else
			row = 0
		End If
		If pPage = 1 Then
			' Starting at -1 on page 2 gives its first item index 0, at offset 0, while page 1's
			' first item gets index 1, one row below the headings.
			Opt_MaIC_GYO = 0
		Else
			Opt_MaIC_GYO = -1
		End If

		For iRow = szName(pPage) To szStart(pPage)
			' SKIP sits after Next, so the first zero-quantity entry ends this page's listing
			' rather than skipping just that entry.
			If SalesData.Num(iRow) = 0 Then GoTo SKIP
			ikei = ikei + 1
			Opt_MaIC_GYO = Opt_MaIC_GYO + 1
			' A trailing "@" marks an entry that is indented with a full-width space, printed
			' without the "@", and left out of the quantity total n.
			s_str = SalesData.Goods(iRow)
			If Right(s_str, 1) = "@" Then s_str = "　" & Left(s_str, Len(s_str) - 1)
			If SalesData.MenuSub(iRow) = "（なし）" Then
				syousai = s_str
			Else
				syousai = s_str & "（" & SalesData.MenuSub(iRow) & "）"
			End If

			tagrect.X = sngLeftMargin + 1
			' Y = top + row + (item index + extra wrapped rows) * 5; e.g. on page 1 the item after
			' a two-row first item sits at 35.8 + (2 + 1) * 5 = 50.8.
			tagrect.Y = sngTopMargin + row + (Opt_MaIC_GYO + k平カナ) * 5
			tagrect.Width = 10 * 6
			tagrect.Height = 4

			myText = syousai
			DrawText(g, myText, tagrect, 0)

			myText = CStr(SalesData.Num(iRow))
			tagrect.X = sngLeftMargin + 62
			tagrect.Y = sngTopMargin + row + (Opt_MaIC_GYO + k平カナ) * 5
			tagrect.Width = 8
			tagrect.Height = 5
			DrawText(g, myText, tagrect, 1)

			myText = Format(SalesData.Money(iRow) * SalesData.Num(iRow), "\\###,##0")
			tagrect.X = sngLeftMargin + 11.5 * 6
			tagrect.Y = sngTopMargin + row + (Opt_MaIC_GYO + k平カナ) * 5
			tagrect.Width = 3.5 * 6
			tagrect.Height = 5
			DrawText(g, myText, tagrect, 2)

			If LenApi(syousai) > 34 Then
				k平カナ = k平カナ + 1
			End If

		Next
SKIP:

		' pos is the height taken by the item rows; the totals and rules below are placed relative
		' to it.
		pos = (Opt_MaIC_GYO + k平カナ) * 5

		'割引
		If SalesData.Wari < 0 And wariMode = pPage Then
			pos = (Opt_MaIC_GYO + k平カナ + 1) * 5
			If SalesData.WariPar > 0 Then
				myText = "サービス割引（" & CStr(SalesData.WariPar) & "%）"
			Else
				myText = "サービス割引"
			End If
			tagrect.X = sngLeftMargin + 1
			tagrect.Y = sngTopMargin + row + ((Opt_MaIC_GYO + k平カナ + 1) * 5)
			tagrect.Width = 10 * 6
			tagrect.Height = 5
			DrawText(g, myText, tagrect, 0)

			myText = Format(SalesData.Wari, "\\#,0")
			tagrect.X = sngLeftMargin + 11.5 * 6
			tagrect.Y = sngTopMargin + row + ((Opt_MaIC_GYO + k平カナ + 1) * 5)
			tagrect.Width = 3.5 * 6
			tagrect.Height = 5
			DrawText(g, myText, tagrect, 2)
			' Advancing the row index lets a point discount land on the row after the service
			' discount.
			Opt_MaIC_GYO = Opt_MaIC_GYO + 1

		End If
		If SalesData.WariPo < 0 And wariMode = pPage Then
			pos = (Opt_MaIC_GYO + k平カナ + 1) * 5
			myText = "ポイント割引"
			tagrect.X = sngLeftMargin + 1
			tagrect.Y = sngTopMargin + row + ((Opt_MaIC_GYO + k平カナ + 1) * 5)
			tagrect.Width = 10 * 6
			tagrect.Height = 5
			DrawText(g, myText, tagrect, 0)

			myText = Format(SalesData.WariPo, "\\#,0")
			tagrect.X = sngLeftMargin + 11.5 * 6
			tagrect.Y = sngTopMargin + row + ((Opt_MaIC_GYO + k平カナ + 1) * 5)
			tagrect.Width = 3.5 * 6
			tagrect.Height = 5
			DrawText(g, myText, tagrect, 2)
		End If

		'消費税計算
		Kei = 0
		n = 0
		' Totals add up all 50 entries, not just this page's range, so the last page shows the
		' whole order.
		For iSum = 1 To 50
			Kei = Kei + SalesData.Money(iSum) * SalesData.Num(iSum)
		Next
		For iCnt = 1 To 50
			' n counts quantities of priced entries only, leaving out zero-price lines and entries
			' marked with "@".
			If SalesData.Money(iCnt) > 0 And Right(SalesData.Goods(iCnt), 1) <> "@" Then
				n = n + SalesData.Num(iCnt)
			End If
		Next
		Kei = Kei + SalesData.Wari + SalesData.WariPo
		If ShopData.TaxView = 0 Then
			' TaxView 0 adds tax on top: 1,000 at 10% gives tax 100 and a bill of 1,100; otherwise
			' tax is taken out of the total, so 1,000 gives Int(1,000*10/110) = 90 in parentheses,
			' with the bill left at 1,000.
			Tax = Int(Kei * ShopData.Tax / 100)
			TaxNuki = Kei + Tax
		Else
			Tax = Int(Kei * (ShopData.Tax / (100 + ShopData.Tax)))
			TaxNuki = Kei
		End If
		' Kei_OZEI is the billed amount, printed as ご請求額 and used for the change hint.
		Kei_OZEI = TaxNuki

		If pPage = wariMode Then
			myText = "小計"
			tagrect.X = sngLeftMargin + 5
			tagrect.Y = sngTopMargin + row + 6.7 + pos
			tagrect.Width = 4.65 * 6
			tagrect.Height = 0.75 * 6
			DrawText(g, myText, tagrect, 2)

			If ShopData.TaxView = 0 Then
				myText = "消費税"
				tagrect.X = sngLeftMargin + 5
				tagrect.Y = sngTopMargin + row + 11.2 + pos
				tagrect.Width = 5 * 6
				tagrect.Height = 0.75 * 6
				DrawText(g, myText, tagrect, 2)
			Else
				myText = "（うち消費税等）"
				tagrect.X = sngLeftMargin + 5
				tagrect.Y = sngTopMargin + row + 11.2 + pos
				tagrect.Width = 35
				tagrect.Height = 0.75 * 6
				DrawText(g, myText, tagrect, 2)
			End If

			If SalesData.Kake = 0 Then
				myText = "ご請求額"
			Else
				myText = "ご請求額（掛売）"
			End If
			tagrect.X = sngLeftMargin + 5
			tagrect.Y = sngTopMargin + row + 17.2 + pos
			tagrect.Width = 50
			tagrect.Height = 0.75 * 6
			DrawText(g, myText, tagrect, 2)

			tagrect.X = sngLeftMargin + 11.5 * 6
			tagrect.Y = sngTopMargin + row + 6.7 + pos
			tagrect.Width = 3.5 * 6
			tagrect.Height = 0.75 * 6
			myText = Format(Kei, "\\#,0")
			DrawText(g, myText, tagrect, 2)

			tagrect.X = sngLeftMargin + 10 * 6
			tagrect.Y = sngTopMargin + row + 6.7 + pos
			tagrect.Width = 2 * 6
			tagrect.Height = 0.75 * 6
			myText = CStr(n)
			DrawText(g, myText, tagrect, 1)

			tagrect.X = sngLeftMargin + 11.5 * 6
			tagrect.Y = sngTopMargin + row + 11.2 + pos
			tagrect.Width = 3.5 * 6
			tagrect.Height = 0.75 * 6
			If ShopData.TaxView = 0 Then
				myText = Format(Tax, "\\#,0")
			Else
				myText = Format(Tax, "(\\#,0)")
			End If
			DrawText(g, myText, tagrect, 2)

			tagrect.X = sngLeftMargin + 11.5 * 6
			tagrect.Y = sngTopMargin + row + 17.2 + pos
			tagrect.Width = 3.5 * 6
			tagrect.Height = 0.75 * 6
			myText = Format(Kei_OZEI, "\\#,0")
			DrawText(g, myText, tagrect, 2)
		End If

		'格枠線の設定
		MyLinePen = New Pen(Color.Black, 0.25)
		If pPage = 1 Then
			g.DrawLine(MyLinePen, sngLeftMargin + 0 * 6, sngTopMargin + 34.8F, sngLeftMargin + 15 * 6, sngTopMargin + 34.8F)
			g.DrawLine(MyLinePen, sngLeftMargin + 0 * 6, sngTopMargin + 39.5F, sngLeftMargin + 15 * 6, sngTopMargin + 39.5F)
		Else
		End If

		If pPage = wariMode Then
			' Three rules bracket the totals block: above 小計, below the tax line, and below ご請求額.
			g.DrawLine(MyLinePen, sngLeftMargin + 0 * 6, sngTopMargin + row + CSng(5.7 + pos), sngLeftMargin + 15 * 6, sngTopMargin + row + CSng(5.7 + pos))
			g.DrawLine(MyLinePen, sngLeftMargin + 0 * 6, sngTopMargin + row + CSng(16.2 + pos), sngLeftMargin + 15 * 6, sngTopMargin + row + CSng(16.2 + pos))
			g.DrawLine(MyLinePen, sngLeftMargin + 0 * 6, sngTopMargin + row + CSng(22.2 + pos), sngLeftMargin + 15 * 6, sngTopMargin + row + CSng(22.2 + pos))
		End If

		'案内文（SHOP）の印刷
		If Not ShopData.Info = Nothing And pPage = wariMode Then
			tagrect.X = sngLeftMargin + 0 * 6
			tagrect.Y = sngTopMargin + row + 23.5 + pos
			tagrect.Width = 15 * 6
			tagrect.Height = 13.3
			myText = ShopData.Info
			'データベースの\nを実際の改行コードに変換
			myText = Replace(ShopData.Info, "\n", vbCrLf)

			k = DrawText(g, myText, tagrect, 0)
			If k >= 108 Then
				msg = VERTRES
			ElseIf k > 54 Then
				msg = 5
			Else
				msg = 0
			End If
			pos = pos + 5 + msg
		End If
		'表示位置補正(2009.08.05)


		Figy = sngTopMargin + 15 * 6


		'店の情報
		If pPage = wariMode Then
			' Shop details hang from Figy, fixed at top margin + 90, so they do not move with the
			' number of item rows.
			tagrect.X = sngLeftMargin + 0 * 6
			tagrect.Y = Figy + 24.2
			tagrect.Width = 15 * 6
			tagrect.Height = 0.75 * 6
			' The postal code is split after three characters, e.g. 1234567 becomes 〒123-4567.
			myText = "〒" & Left(ShopData.Zip, 3) & "-" & Mid(ShopData.Zip, 4, 4)

			' SHOPPRI 0 (the default) prints the shop's postal code, address, phone and name; any
			' other value leaves them off.
			If GetSetting("Deli_taro", "SET", "SHOPPRI", CStr(0)) = 0 Then
				DrawText(g, myText, tagrect, 2)
			End If

			myText = ShopData.Address

			tagrect.X = sngLeftMargin + 0 * 6
			tagrect.Y = Figy + 28.7
			tagrect.Width = 15 * 6
			tagrect.Height = 0.75 * 6
			If GetSetting("Deli_taro", "SET", "SHOPPRI", CStr(0)) = 0 Then
				DrawText(g, myText, tagrect, 2)
			End If
			'２行表示
			tagrect.X = sngLeftMargin + 0 * 6
			tagrect.Y = Figy + 39.2
			tagrect.Width = 15 * 6
			tagrect.Height = 0.75 * 6
			myText = "TEL: " & ShopData.Tel(0) & "-" & ShopData.Tel(1) & "-" & ShopData.Tel(2)
			If GetSetting("Deli_taro", "SET", "SHOPPRI", CStr(0)) = 0 Then
				DrawText(g, myText, tagrect, 2)
			End If

			' Slip number = last 4 characters of Day followed by Skey padded to three digits, e.g.
			' Skey 7 gives …007.
			myText = "No." & Right(SalesData.Day, 4) & Format(SalesData.Skey, "000")
			g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 1, Figy + 39.2)
			g.DrawLine(MyLinePen, sngLeftMargin + 0 * 6, Figy + 44.7F, sngLeftMargin + 15 * 6, Figy + 44.7F)

		End If

		If pPage = wariMode Then
			'お釣り表示
			myText = GetOtsuriString(Kei_OZEI, False)
			g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 0 * 6, Figy + 45.7)
		End If

		' NOHIN_ETC (default False) adds the customer's note on the last page.
		If CBool(GetSetting("Deli_taro", "SET", "NOHIN_ETC", CStr(False))) And pPage = wariMode Then
			tagrect.X = sngLeftMargin + 0 * 6
			tagrect.Y = Figy + 50.5
			tagrect.Width = 89
			tagrect.Height = 4.4
			myText = CustomerData.Etc
			DrawText(g, myText, tagrect, 0)
		End If

		'店の情報（店名）
		MyFont.Dispose()
		MyFont = New Font("ＭＳ Ｐゴシック", 14, FontStyle.Regular)
		If pPage = wariMode Then
			myText = ShopData.Name
			tagrect.X = sngLeftMargin + 0 * 6
			tagrect.Y = Figy + 33.7
			tagrect.Width = 15 * 6
			tagrect.Height = 5.5
			If GetSetting("Deli_taro", "SET", "SHOPPRI", CStr(0)) = 0 Then
				DrawText(g, myText, tagrect, 2)
			End If
		End If


		'お客様情報の印刷
		If pPage = 1 Then


			' With no name on record, the kana reading is printed instead.
			If CustomerData.Name <> Nothing Then
				myText = CustomerData.Name & " 様"
			Else
				myText = CustomerData.NameKana & " 様"
			End If
			g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 0 * 5, sngTopMargin + 17.8)
			MyFont.Dispose()
			MyFont = New Font("ＭＳ Ｐゴシック", 18, FontStyle.Regular)
			myText = "納品書"
			g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 2, sngTopMargin + 2)

		End If

		MyFont.Dispose()
		MyLinePen.Dispose()

		' Returns the page count (1 or 2), so a second call for page 2 is needed only when 2 comes
		' back.
		Return wariMode

	End Function
#End Region
End Module
