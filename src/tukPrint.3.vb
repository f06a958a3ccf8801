' Draws one page of a three-part delivery slip. It prints a sales slip, a delivery slip and a
' delivery note side by side, each pane 65 units to the right of the last. It reads the
' module-level SalesData, CustomerData and ShopData records and GetSetting options, and writes
' through the shared MyFont, myText and MyLinePen fields. The function first counts rows to decide
' whether the order needs one page or two. It draws the header and that page's item rows, then
' draws the totals, receipt and shop footer only when the page is the final one. It returns the
' page count it worked out, so the caller can request the second page when the result is 2.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module tukPrint
    ''' <summary>
    ''' pPage selects which slice of the item list to draw: 1 draws the first slice, 2 draws the
    ''' items that did not fit on page 1. The return value is CntL2Strt, recomputed from SalesData
    ''' on every call, so both calls agree on the split.
    ''' </summary>
    Function CardDrawDC_Nohin_A5_3(ByVal g As System.Drawing.Graphics, ByVal pPage As Short) As Short
        Dim buf As System.Drawing.RectangleF = New System.Drawing.RectangleF

        ' MaxPage counts printed rows, not pages. It reaches the threshold of 19 when the items no
        ' longer fit on one page.
        Dim MaxPage As Short
        Dim meicnt As Integer
        Dim CntL, CntL2, CntL2Strt, cntMeisai, Cnt As Short
        Dim Z, Z2, Ket, Kei As Decimal
        Dim ToDay As Date
        Dim i, ii, x As Integer
        Dim ssa As Short
        ' Both arrays are indexed by page number 1 or 2, and element 0 is unused. PagePos holds
        ' the first item index of each page and PageMenuCnt holds the last item index.
        Dim PagePos(2) As Short
        Dim PageMenuCnt(2) As Short

        '１ページの上段と下段の商品数(取りあえず両段とも50品目）
        PagePos(1) = 1
        PageMenuCnt(1) = 50
        PageMenuCnt(2) = 50

        Dim cust, tmpText As String

        ' Wari and WariPo are stored as negative amounts. One row is reserved when either or both
        ' discounts are present, even though two discount lines can print.
        If (SalesData.Wari + SalesData.WariPo) < 0 Then MaxPage += 1

        ' Each item takes one row, and a name longer than 30 by LenApi takes two. Example with a
        ' discount and short names: the count starts at 1, item k brings it to k+1, and it hits 19
        ' at item 18. Page 1 then ends at item 18 and page 2 starts at item 19. The item that
        ' crosses the threshold stays on page 1.
        For meicnt = 1 To 50 Step 1
            If SalesData.Goods(meicnt) = Nothing Then Exit For
            MaxPage += 1
            If LenApi(SalesData.Goods(meicnt)) > 30 Then MaxPage += 1
            If MaxPage >= 19 Then
                CntL2Strt = 2
                PageMenuCnt(1) = meicnt
                PagePos(2) = CShort(meicnt + 1)
                Exit For
            End If

            ' CntL2Strt is set to 1 only after an item fits. When Goods(1) is empty, the loop
            ' exits at once and CntL2Strt stays 0, so no later pPage = CntL2Strt test matches.
            CntL2Strt = 1
        Next meicnt

        FigSet(g)
        ' When pOtameshi is set, the preview form's image is stamped onto each of the three panes
        ' at x offsets 4, 69 and 134.
        If pOtameshi = True Then '【送信時・自動印刷に対応】02/26
            For i = 0 To 2
                g.DrawImage(frmPreview.imgUsa.Image, 4 + (65 * i), 80)
            Next
        End If

        ' The three titles label the panes left to right: sales slip, delivery slip and delivery
        ' note.
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 12, System.Drawing.FontStyle.Regular)
        myText = "売上伝票"
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 10, sngTopMargin + 5)
        myText = "配達伝票"
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 75, sngTopMargin + 5)
        myText = "納品書"
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 140, sngTopMargin + 5)

        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 10, System.Drawing.FontStyle.Regular)
        ' VB string comparison treats an empty string as equal to Nothing, so an empty Name also
        ' falls back to the kana reading.
        If CustomerData.Name <> Nothing Then
            myText = CustomerData.Name & " 様"
        Else
            myText = CustomerData.NameKana & " 様"
        End If
        For i = 0 To 2
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 5 + (65 * i), sngTopMargin + 1)
        Next

        '納品書の方に発行元を明記09/25
        If pPage = CntL2Strt Then
            ' The issuer name goes only in the delivery-note pane, and only on the final page. It
            ' is suppressed when the SHOPPRI setting is non-zero.
            myText = ShopData.Name
            buf.X = sngLeftMargin + 145 : buf.Y = sngTopMargin + 129 : buf.Width = 49 : buf.Height = 4
            If CDbl(GetSetting("Deli_taro", "SET", "SHOPPRI", 0)) = 0 Then DrawText(g, myText, buf, DT_RIGHT) '01/06
        End If

        '■配達先【市区・番地】【ビル】
        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8, System.Drawing.FontStyle.Regular)
        ' The literal "（なし）" means "none". When no delivery destination is designated, the
        ' customer's own address is printed instead.
        If SalesData.Sitei = "（なし）" Then
            myText = CustomerData.ShiKu & CustomerData.Banchi & " " & CustomerData.Building
        Else
            myText = SalesData.Sitei '指定が有る時はここに指定を入力
        End If
        For i = 0 To 2
            buf.X = sngLeftMargin + 5 + (65 * i) : buf.Y = sngTopMargin + 11 : buf.Width = 60 : buf.Height = 8.4
            DrawText(g, myText, buf, DT_LEFT)
        Next

        '■配達先【電話番号】
        myText = SalesData.Tel
        For i = 0 To 2
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 5 + (65 * i), sngTopMargin + 20.5)
        Next

        MyLinePen = New System.Drawing.Pen(System.Drawing.Color.Black, 0.25)
        ' Page 1 starts at item 1. Page 2 starts at the item after the split found in the counting
        ' loop.
        meicnt = PagePos(pPage)

        Dim pMax As Short
        pMax = PageMenuCnt(pPage)

        ' The loop also stops early at the first zero quantity, so page 2 never runs past the last
        ' entered item even though pMax is 50.
        For ssa = meicnt To pMax
            If SalesData.Num(ssa) = 0 Then Exit For '明細クリアで「数量＝０」はEnd扱い

            cntMeisai += 1 '印字カウンタの増加
            ' The row position is (CntL + CntL2) * 3 below offset 28. For example, the third item
            ' after one long name has CntL 3 and CntL2 1, so it sits at 28 + 12 = 40.
            CntL = CShort(CntL + 1)
            For i = 0 To 2
                buf.X = sngLeftMargin + 5 + (65 * i) : buf.Y = sngTopMargin + 28 + (CShort(CntL + CntL2) * 3) : buf.Width = 40 : buf.Height = 3
                ' The "@" mark stays in the stored name because the quantity count below relies on
                ' it to leave such items out; only the printed copy is indented and drops it.
                tmpText = SalesData.Goods(ssa)
                If VB.Right(tmpText, 1) = "@" Then tmpText = "　" & Left(tmpText, Len(tmpText) - 1)
                ' A sub-menu other than "（なし）" is appended in full-width parentheses.
                If SalesData.MenuSub(ssa) = "（なし）" Then myText = tmpText Else myText = tmpText & "（" & SalesData.MenuSub(ssa) & "）"
                DrawText(g, myText, buf, DT_LEFT)

                myText = SalesData.Num(ssa)
                buf.X = sngLeftMargin + 44.8 + (65 * i) : buf.Y = sngTopMargin + 28 + (CShort(CntL + CntL2) * 3) : buf.Width = 5 : buf.Height = 3
                DrawText(g, myText, buf, DT_RIGHT)

                ' The line amount is unit price times quantity. The escaped backslash in the
                ' format prints as a currency mark before the thousands-grouped number.
                myText = Format(CDec(SalesData.Money(ssa)) * CDec(SalesData.Num(ssa)), "\\#,0")
                buf.X = sngLeftMargin + 52 + (65 * i) : buf.Y = sngTopMargin + 28 + (CShort(CntL + CntL2) * 3) : buf.Width = 11 : buf.Height = 3
                DrawText(g, myText, buf, DT_RIGHT)
            Next
            ' CntL2 grows only after the long item is drawn, so the extra row opens below that
            ' item and pushes the next item down.
            If LenApi(SalesData.Goods(ssa)) > 30 Then CntL2 += 1

        Next

        '割り引きがあるか？
        If SalesData.Wari < 0 And CntL2Strt = pPage Then
            ' Discount lines print only on the final page, one row below the last used row. The
            ' label shows the percentage when WariPar is positive.
            For i = 0 To 2
                If SalesData.WariPar > 0 Then
                    myText = "サービス割引（" & SalesData.WariPar & "%）"
                Else
                    myText = "サービス割引"
                End If
                buf.X = sngLeftMargin + 5 + (65 * i) : buf.Y = sngTopMargin + 28 + ((CShort(CntL + CntL2) + 1) * 3) : buf.Width = 39 : buf.Height = 3
                DrawText(g, myText, buf, DT_LEFT)

                myText = Format(SalesData.Wari, "\\#,0")
                buf.X = sngLeftMargin + 52 + (65 * i) : buf.Y = sngTopMargin + 28 + ((CShort(CntL + CntL2) + 1) * 3) : buf.Width = 11 : buf.Height = 3
                DrawText(g, myText, buf, DT_RIGHT)
            Next
            ' Advancing CntL here puts the point discount on the row under the service discount,
            ' not on top of it.
            CntL = CShort(CntL + 1)
        End If
        ' The point discount line is also limited to the final page.
        If SalesData.WariPo < 0 And CntL2Strt = pPage Then
            For i = 0 To 2
                myText = "ポイント割引"
                buf.X = sngLeftMargin + 5 + (65 * i) : buf.Y = sngTopMargin + 28 + ((CShort(CntL + CntL2) + 1) * 3) : buf.Width = 39 : buf.Height = 3
                DrawText(g, myText, buf, DT_LEFT)

                myText = Format(SalesData.WariPo, "\\#,0")
                buf.X = sngLeftMargin + 52 + (65 * i) : buf.Y = sngTopMargin + 28 + ((CShort(CntL + CntL2) + 1) * 3) : buf.Width = 11 : buf.Height = 3
                DrawText(g, myText, buf, DT_RIGHT)
            Next
        End If

        '******************************************************************************
        '****************************** 合計等２にセット ******************************
        '******************************************************************************
        Ket = 0 : Cnt = 0
        ' Totals cover all 50 item slots, not just this page's slice. Both pages therefore compute
        ' the same figures, and empty slots are expected to hold zero price or quantity.
        For ii = 1 To 50
            Ket = Ket + (SalesData.Money(ii) * SalesData.Num(ii))
        Next
        For ii = 1 To 50
            ' Items whose name ends in "@" are priced into the subtotal above but left out of the
            ' quantity count, as are zero-price items.
            If SalesData.Money(ii) > 0 And Right(SalesData.Goods(ii), 1) <> "@" Then
                Cnt = Cnt + SalesData.Num(ii)
            End If
        Next
        ' Adding the negative discounts gives the subtotal that tax is based on.
        Ket = Ket + SalesData.Wari + SalesData.WariPo
        ' With TaxView 0, tax is added on top: Ket 1080 and Tax 8 give Z = Int(86.4) = 86 and a
        ' bill of 1166. Otherwise tax is already included: Z = Int(1080*8/108) = 80 and the bill
        ' stays 1080. Int floors, so fractions are dropped.
        If ShopData.TaxView = 0 Then
            Z = CDec(Int(CDbl(Ket) * ShopData.Tax / 100))
            Z2 = Ket + Z
        Else
            Z = CDec(Int(CDbl(Ket) * ShopData.Tax / (100 + ShopData.Tax)))
            Z2 = Ket
        End If
        Kei = Z2
        For x = 0 To 2
            ' The grey header band for item name, quantity and amount sits just above the first
            ' item row at 31.
            buf.X = sngLeftMargin + 5 + (65 * x) : buf.Y = sngTopMargin + 26.2 : buf.Width = 38 : buf.Height = 3.6
            g.FillRectangle(System.Drawing.Brushes.LightGray, buf)
            buf.X = sngLeftMargin + 44 + (65 * x) : buf.Y = sngTopMargin + 26.2 : buf.Width = 8 : buf.Height = 3.6
            g.FillRectangle(System.Drawing.Brushes.LightGray, buf)
            buf.X = sngLeftMargin + 53 + (65 * x) : buf.Y = sngTopMargin + 26.2 : buf.Width = 10 : buf.Height = 3.6
            g.FillRectangle(System.Drawing.Brushes.LightGray, buf)

            myText = "商品名"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 12 + (65 * x), sngTopMargin + 26.7)
            myText = "数量"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 45.2 + (65 * x), sngTopMargin + 26.7)
            myText = "金額"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 55 + (65 * x), sngTopMargin + 26.7)

            'ポイントシステムご案内
            If ShopData.S_P_Use = "1" And CustomerData.Poi >= 0 Then
                ' The point balance box shows the customer's stored points and the points earned
                ' from Point_Sum. It prints in all three panes when the shop uses points and the
                ' balance is not negative.
                buf.X = sngLeftMargin + 23 + (65 * x) : buf.Y = sngTopMargin + 21.48 : buf.Width = 40 : buf.Height = 3.4
                g.FillRectangle(System.Drawing.Brushes.LightGray, buf)
                myText = "累積P：" & CustomerData.Poi & "、獲得P：" & Point_Sum()
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 24.5 + (65 * x), sngTopMargin + 21.9)
            End If
        Next
        ' The designated time prints at the top of the third pane only for dates after the cutoff,
        ' so an unset default date never shows.
        If SalesData.YoTime > Date.Parse("2002/1/1") Then
            myText = "■指定： " & Format(SalesData.YoTime, "MM/dd HH:mm")
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 166.3, sngTopMargin + 7.7)
        End If
        ' When the order splits, page 1 skips the whole footer, so totals and the receipt print
        ' only once, on page 2.
        If pPage = 1 And CntL2Strt = 2 Then
            'この場合、２ページ目にプリントする！
        Else
            ' The customer's remarks print in the first two panes only, and only when the
            ' NOHIN_ETC setting is true.
            If CBool(GetSetting("Deli_taro", "SET", "NOHIN_ETC", CStr(False))) = True Then
                For i = 0 To 1
                    myText = CustomerData.Etc
                    buf.X = sngLeftMargin + 5 + (65 * i) : buf.Y = sngTopMargin + 28 + 60 : buf.Width = 60 : buf.Height = 2.9
                    DrawText(g, myText, buf, DT_LEFT)
                Next
            End If

            '****************************** 合計等２印字   *******************************
            For x = 0 To 2
                ' The totals band has four grey header cells per pane. The tax heading is wrapped
                ' in parentheses when tax is included in the price.
                buf.X = sngLeftMargin + 6 + (65 * x) : buf.Y = sngTopMargin + 91.7 : buf.Width = 8 : buf.Height = 3.6
                g.FillRectangle(System.Drawing.Brushes.LightGray, buf)
                buf.X = sngLeftMargin + 15 + (65 * x) : buf.Y = sngTopMargin + 91.7 : buf.Width = 14 : buf.Height = 3.6
                g.FillRectangle(System.Drawing.Brushes.LightGray, buf)
                buf.X = sngLeftMargin + 30 + (65 * x) : buf.Y = sngTopMargin + 91.7 : buf.Width = 13 : buf.Height = 3.6
                g.FillRectangle(System.Drawing.Brushes.LightGray, buf)
                buf.X = sngLeftMargin + 46 + (65 * x) : buf.Y = sngTopMargin + 91.7 : buf.Width = 17 : buf.Height = 3.6
                g.FillRectangle(System.Drawing.Brushes.LightGray, buf)

                myText = "数量"
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 7.4 + (65 * x), sngTopMargin + 92.2)
                myText = "小計"
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 22.2 + (65 * x), sngTopMargin + 92.2)
                If ShopData.TaxView = 0 Then
                    myText = "消費税"
                    g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 33 + (65 * x), sngTopMargin + 92.2)
                Else
                    myText = "（消費税）"
                    g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 31.4 + (65 * x), sngTopMargin + 92.2)
                End If
                myText = "ご請求額"
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 50.2 + (65 * x), sngTopMargin + 92.2)
            Next

            MyFont.Dispose()
            MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 9, System.Drawing.FontStyle.Regular)
            ' The quantity, subtotal, tax and billed amount print in all three panes. Included tax
            ' is shown in parentheses to mark that it is not added on top.
            For x = 0 To 2
                myText = Format(Cnt, "#,0")
                buf.X = sngLeftMargin + 6 + (65 * x) : buf.Y = sngTopMargin + 95.7 : buf.Width = 5.5 : buf.Height = 4.3
                DrawText(g, myText, buf, DT_RIGHT)

                myText = Format(Ket, "\\#,0") '小計
                buf.X = sngLeftMargin + 15 + (65 * x) : buf.Y = sngTopMargin + 95.7 : buf.Width = 13.2 : buf.Height = 4.3
                DrawText(g, myText, buf, DT_RIGHT)

                If ShopData.TaxView = 0 Then
                    myText = Format(Z, "\\#,0") '消費税
                Else
                    myText = Format(Z, "(\\#,0)") '内税（内消費税)
                End If
                buf.X = sngLeftMargin + 30 + (65 * x) : buf.Y = sngTopMargin + 95.7 : buf.Width = 12.2 : buf.Height = 4.3
                DrawText(g, myText, buf, DT_RIGHT)

                myText = Format(Kei, "\\#,0") 'ご請求額
                buf.X = sngLeftMargin + 46 + (65 * x) : buf.Y = sngTopMargin + 95.7 : buf.Width = 16.2 : buf.Height = 4.3
                DrawText(g, myText, buf, DT_RIGHT)
            Next
            MyFont.Dispose()
            MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8, System.Drawing.FontStyle.Regular)

            ' Reception, designation, staff and total-quantity lines go only in the first two
            ' panes. The third pane's area is used for the receipt and shop details.
            For i = 0 To 1
                buf.X = sngLeftMargin + 5 + (65 * i) : buf.Y = sngTopMargin + 102 : buf.Width = 16 : buf.Height = 3
                myText = "受付日時："
                DrawText(g, myText, buf, DT_RIGHT)
                myText = Format(SalesData.ComeTime, "Long Date") & " " & Format(SalesData.ComeTime, "Short Time")
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 22 + (65 * i), sngTopMargin + 102)
            Next
            For i = 0 To 1
                buf.X = sngLeftMargin + 5 + (65 * i) : buf.Y = sngTopMargin + 107 : buf.Width = 16 : buf.Height = 3
                myText = "指定日時："
                DrawText(g, myText, buf, DT_RIGHT)
                myText = "■■ " & Format(SalesData.YoTime, "Long Date") & " " & Format(SalesData.YoTime, "Short Time") & " ■■" '前日に時間指定をもらう時
                ' The designated-time line is skipped for the 12/31/1899 value, while the label
                ' above it still prints.
                If SalesData.YoTime <> #12/31/1899# Then
                    g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 22 + (65 * i), sngTopMargin + 107)
                End If
            Next
            For i = 0 To 1
                buf.X = sngLeftMargin + 5 + (65 * i) : buf.Y = sngTopMargin + 112 : buf.Width = 16 : buf.Height = 3
                myText = "担当者："
                DrawText(g, myText, buf, DT_RIGHT)
            Next
            ' The staff name fills only the first pane. The middle pane shows the label alone.
            myText = SalesData.StaffOrder
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 22, sngTopMargin + 112)

            ' The delivery-time label appears only in the middle pane and has no value, leaving a
            ' blank to write in.
            buf.X = sngLeftMargin + 5 + 65 : buf.Y = sngTopMargin + 117 : buf.Width = 16 : buf.Height = 3
            myText = "配達日時："
            DrawText(g, myText, buf, DT_RIGHT)

            For i = 0 To 1
                buf.X = sngLeftMargin + 5 + (65 * i) : buf.Y = sngTopMargin + 122 : buf.Width = 16 : buf.Height = 3
                myText = "合計数量："
                DrawText(g, myText, buf, DT_RIGHT)

                myText = CStr(Cnt)
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 22 + (65 * i), sngTopMargin + 122)
            Next

            '****************************** 掛売り時 *******************************
            '***********************************************************************
            '掛売りかどうか？
            If SalesData.Kake = 1 Then
                ' For a credit sale, an unpaid banner spans each of the first two panes.
                For i = 0 To 1
                    buf.X = sngLeftMargin + 5 + (65 * i) : buf.Y = sngTopMargin + 129 : buf.Width = 65 : buf.Height = 3
                    myText = "【******** 掛売り 料金未収 ********】"
                    DrawText(g, myText, buf, DT_CENTER)
                Next
            End If
            MyFont.Dispose()
            MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8, System.Drawing.FontStyle.Regular)

            ' The issue date printed on the note is the designated date when DateDiff places it
            ' zero or more days ahead of now. Otherwise today's date is used.
            If DateDiff(DateInterval.Day, Date.Parse(Now), SalesData.YoTime) >= 0 Then '前日に時間指定をもらう時 10/11
                myText = Format(SalesData.YoTime, "Long Date")
            Else
                myText = Format(Now, "Long Date")
            End If
            buf.X = sngLeftMargin + 170 : buf.Y = sngTopMargin + 102 : buf.Width = 24 : buf.Height = 3
            DrawText(g, myText, buf, DT_RIGHT)

            ' The receipt block prints only for a cash sale. Its title and addressee additionally
            ' require pPage to equal CntL2Strt, which excludes the case where no items were
            ' counted.
            If SalesData.Kake = 0 Then
                If pPage = CntL2Strt Then
                    MyFont.Dispose()
                    MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8, System.Drawing.FontStyle.Regular)
                    myText = "領収証"
                    g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 137, sngTopMargin + 102)

                    MyFont.Dispose()
                    MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 10, System.Drawing.FontStyle.Regular)
                    myText = "様"
                    g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 173, sngTopMargin + 106.5)

                    ' The addressee name is written in only when the RECEIPT setting is "1". It
                    ' word-wraps inside a 35-unit box before the honorific.
                    If GetSetting("Deli_taro", "SET", "RECEIPT", "0") = "1" Then
                        If CustomerData.Name <> Nothing Then
                            myText = CustomerData.Name
                        Else
                            myText = CustomerData.NameKana
                        End If
                        buf.X = sngLeftMargin + 139 : buf.Y = sngTopMargin + 106.41 : buf.Width = 35 : buf.Height = 4
                        DrawText(g, myText, buf, DT_WORDBREAK)
                    End If
                End If

                MyFont.Dispose()
                MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8, System.Drawing.FontStyle.Regular)
                '******************************** 但し書き ***************************
                myText = "但し"
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 139, sngTopMargin + 116.1)

                myText = "上記正に領収いたしました"
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 161, sngTopMargin + 116.1)

                '******************************** 担当 *******************************
                myText = "担当："
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 137, sngTopMargin + 130)

                myText = "金額"
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 144, sngTopMargin + 112)
                MyFont.Dispose()
                MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8, System.Drawing.FontStyle.Bold)
                ' The billed amount prints in bold with a trailing hyphen after the number. Two
                ' rules underline the addressee and the amount.
                myText = Format(Kei, "\\#,0-") 'ご請求額
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 155, sngTopMargin + 112)

                g.DrawLine(MyLinePen, sngLeftMargin + 140, sngTopMargin + 110, sngLeftMargin + 177, sngTopMargin + 110)
                g.DrawLine(MyLinePen, sngLeftMargin + 142, sngTopMargin + 115, sngLeftMargin + 178, sngTopMargin + 115)
            Else
                ' A credit sale replaces the receipt with a note that payment will be settled
                ' later.
                myText = "[商品代金は後日、ご清算させていただきます]"
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 137, sngTopMargin + 112)
            End If
            MyFont.Dispose()
            MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8, System.Drawing.FontStyle.Regular)

            ' The shop postal code is split after its third character: a stored "1234567" prints
            ' as "〒123-4567". The zip, address and phone are all hidden when SHOPPRI is non-zero.
            myText = "〒" & Left(ShopData.Zip, 3) & "-" & Mid(ShopData.Zip, 4, 4)
            If CDbl(GetSetting("Deli_taro", "SET", "SHOPPRI", 0)) = 0 Then
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 155, sngTopMargin + 120)
            End If

            myText = ShopData.Address
            buf.X = sngLeftMargin + 140 : buf.Y = sngTopMargin + 123 : buf.Width = 54 : buf.Height = 7
            If CDbl(GetSetting("Deli_taro", "SET", "SHOPPRI", 0)) = 0 Then DrawText(g, myText, buf, DT_RIGHT)

            buf.X = sngLeftMargin + 150 : buf.Y = sngTopMargin + 133 : buf.Width = 44 : buf.Height = 3
            ' The phone number joins the three stored parts with hyphens.
            myText = "TEL: " & ShopData.Tel(0) & "-" & ShopData.Tel(1) & "-" & ShopData.Tel(2)
            If CDbl(GetSetting("Deli_taro", "SET", "SHOPPRI", 0)) = 0 Then
                DrawText(g, myText, buf, DT_RIGHT)
            End If

            If SalesData.Kake = 0 Then
                ' For a cash sale, the string returned by GetOtsuriString for the billed amount
                ' prints near the bottom of the middle pane.
                g.DrawString(GetOtsuriString(Kei, False), MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 75, sngTopMargin + 127)
            End If


            For i = 0 To 2
                ' The slip number is the last four characters of SalesData.Day followed by Skey
                ' padded to three digits. For example, a Day ending in "1234" with Skey 7 gives
                ' "No.1234007".
                myText = "No." & VB.Right(SalesData.Day, 4) & Format(SalesData.Skey, "000")
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 48 + (65 * i), sngTopMargin + 5)
            Next

            ' myText still holds the slip number from the loop, so the same number is repeated in
            ' the receipt area.
            buf.X = sngLeftMargin + 170 : buf.Y = sngTopMargin + 105 : buf.Width = 24 : buf.Height = 3
            DrawText(g, myText, buf, DT_RIGHT)

            '------------- 店舗のお試番号 09/06 ---------------
            If ShopData.Tno <> Nothing Then
                ' ShopData.Tno prints in brackets beside the receipt title when it is set.
                myText = "[" & ShopData.Tno & "]"
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 147, sngTopMargin + 102)
            End If
        End If


        ' This separator above the footer is drawn on every page, including a page 1 whose footer
        ' was skipped.
        For i = 0 To 2 '１ラインの描画
            g.DrawLine(MyLinePen, sngLeftMargin + 6 + (65 * i), sngTopMargin + 100, sngLeftMargin + 64 + (65 * i), sngTopMargin + 100)
        Next

        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 7, System.Drawing.FontStyle.Regular)

        ' The point-system guide occupies the third pane from y 63 to 88, where item rows fall
        ' from row 12 onward (28 + 3*12 = 64). It is printed only when Goods(6) is empty, so at
        ' most five counted items precede it.
        If ShopData.S_P_Use = "1" And CustomerData.Poi >= 0 And SalesData.Goods(6) = Nothing Then
            If CustomerData.Name <> Nothing Then
                cust = CustomerData.Name & " 様"
            Else
                cust = CustomerData.NameKana & " 様"
            End If

            myText = "★ポイントシステムのご案内★"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 145, sngTopMargin + 63)

            ' The expiry shown is the customer's last order day plus S_Kigen months.
            ToDay = DateAdd(DateInterval.Month, ShopData.S_Kigen, CustomerData.LastDay)

            With ShopData
                myText = "お買い上げ" & .S_per_En & "円（消費税を除く）ごとに" & .S_Point & "ポイント進呈！" & .S_Point_Back & "ポイントごとに次回お買い上げより" & .S_En_back & "円割引させていただきます。" & vbCrLf & _
                         "注文時にポイント割引を使用する旨をお伝え下さい。" & vbCrLf & _
                         "ポイントの有効期限は、最終ご注文日から" & .S_Kigen & "ヶ月間です。" & vbCrLf & _
                         "最終ご注文日から" & .S_Kigen & "ヶ月間ご利用のない場合は、累積ポイントが無効になります。" & vbCrLf & _
                         cust & "の有効期限は" & Format(ToDay, "Long Date") & "です。"
            End With

            buf.X = sngLeftMargin + 136 : buf.Y = sngTopMargin + 66 : buf.Width = 57 : buf.Height = 25
            DrawText(g, myText, buf, DT_LEFT)
        End If

        MyFont.Dispose()
        MyLinePen.Dispose()
        ' The font and pen are disposed before returning. The function returns the page count
        ' derived above: 1 for one page, 2 when a second page is needed, and 0 when no items were
        ' found.
        CardDrawDC_Nohin_A5_3 = CntL2Strt
    End Function

End Module
