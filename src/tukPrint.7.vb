' Draws one page at a time onto a Graphics surface for two printed layouts. The first is a
' two-column sales table from frmSalesY's list views, with a totals block on its last page. The
' second is a customer usage statement built from the unpaid rows of frmKake's grid. Each function
' works out the page count again on every call, stores it in shtTotalPage and returns it, so
' whatever page a caller draws first also tells it how many pages there are. Both share MyFont,
' MyLinePen and myText, creating and disposing the font and pen within each call, and place
' everything relative to sngLeftMargin and sngTopMargin.
Option Strict Off
Option Explicit On 
Partial Module tukPrint

    '１ページ内の表示枠数
    '***********************************************************************
    '*　概要　：　売上表を作成する（画面から印刷する）
    '*　機能　：　
    '*　備考　：　
    '***********************************************************************
    Public Function CardDrawDC_SKY(ByVal g As Drawing.Graphics, ByVal pPage As Short) As Short
        ' Draws page pPage of the sales table: up to 92 items of frmSalesY.lsvM in two columns,
        ' plus the five-row totals block from lsvTotal on the last page only. It returns the total
        ' page count.
        Dim rect As New RectangleF
        Dim newHeight As Single
        Dim i As Integer, j As Integer
        Dim lsv As ListView
        Dim newStart As Single
        Dim start_sht As Integer, end_sht As Integer
        Dim LineMode As Integer
        Dim shtPlanes As Short

        ' The pen and every font made in this function are disposed before it returns; each font
        ' change disposes the previous font first.
        MyLinePen = New Pen(Color.Black, 0.25)

        lsv = frmSalesY.lsvM

        ' 92 items per page, 46 rows in each of two columns. The page count rounds up: 185 items
        ' gives 185 Mod 92 = 1, so 185 \ 92 + 1 = 3 pages; 184 items gives exactly 2; an empty
        ' list gives 0.
        shtPlanes = 92
        '総ページ数の計算
        shtTotalPage = CShort(IIf((lsv.Items.Count Mod shtPlanes) = 0, lsv.Items.Count / shtPlanes, CInt(lsv.Items.Count \ shtPlanes) + 1))
        '
        'タイトル
        '
        MyFont = New Font("ＭＳ Ｐゴシック", 14, FontStyle.Bold)
        ' The title is the form's caption; the "page/total" text is drawn to its right at the same
        ' height.
        myText = frmSalesY.Text
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 10, sngTopMargin + 10) '現印刷位置
        'ページ数
        myText = CStr(pPage) & "/" & CStr(shtTotalPage)
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 180, sngTopMargin + 10) '現印刷位置
        '
        'レシートの個数で表を作成する
        '
        MyFont.Dispose()
        MyFont = New Font("ＭＳ Ｐゴシック", 10, FontStyle.Regular)
        'ヘッダー
        For i = 0 To 1
            myText = "商品名"
            ' Each heading is drawn twice, the second copy shifted 95 units right so it sits over
            ' the right column, which starts at left + 105.
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 13 + (95 * i), sngTopMargin + 17) '現印刷位置
            myText = "数量"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 53 + (95 * i), sngTopMargin + 17) '現印刷位置
            myText = "単価"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 64 + (95 * i), sngTopMargin + 17) '現印刷位置
            myText = "小計"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 81 + (95 * i), sngTopMargin + 17) '現印刷位置
            myText = "割合"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 92.5 + (95 * i), sngTopMargin + 17) '現印刷位置
        Next
        j = 0
        ' Page pPage covers list indexes 92*(pPage-1) to 92*pPage-1, so page 2 covers 92 to 183;
        ' the start index is always even.
        start_sht = shtPlanes * (pPage - 1)
        end_sht = shtPlanes * pPage - 1
        For i = start_sht To end_sht
            ' Drawing stops at the end of the list or at the first item with empty text, because
            ' VB treats an empty string as equal to Nothing. Any items after that on the page are
            ' not drawn.
            If i > lsv.Items.Count - 1 Then Exit For
            If lsv.Items(i).Text = Nothing Then Exit For
            j = CShort(j + 1)
            ' Even indexes go to the left column and odd ones to the right. j counts every item,
            ' so an odd item uses j-1 to share the row of the even item before it. At page start,
            ' j=1 puts index 0 left at top+22.3, j=2 puts index 1 right at the same height, and
            ' j=3 starts the next row 4.6 lower. The last pair (j=91) lands at top+229.3, above
            ' the rule at 234.
            LineMode = i Mod 2
            If LineMode = 0 Then
                newStart = sngLeftMargin + 10
                newHeight = sngTopMargin + (2.3 * j) + 20
            Else
                newStart = sngLeftMargin + 105
                newHeight = sngTopMargin + (2.3 * (j - 1)) + 20
            End If
            rect.X = newStart
            rect.Y = newHeight
            rect.Width = 48
            rect.Height = 4.5
            myText = lsv.Items(i).Text
            ' Names longer than PLANES characters are cut to PLANES characters followed by "...".
            If Len(myText) > PLANES Then
                myText = Left(myText, PLANES) & "..."
            End If
            ' The name is drawn with DrawText mode 0; quantity, price, subtotal and ratio below
            ' are drawn with mode 2.
            Call DrawText(g, myText, rect, 0)
            rect.X = newStart + 40
            rect.Y = newHeight
            rect.Width = 10
            rect.Height = 4.5
            ' Sub-items 1 to 4 must exist on every item drawn, since they are indexed without a
            ' check.
            myText = lsv.Items(i).SubItems(1).Text
            Call DrawText(g, myText, rect, 2)
            rect.X = newStart + 49
            rect.Y = newHeight
            rect.Width = 13
            rect.Height = 4.5
            myText = lsv.Items(i).SubItems(2).Text
            Call DrawText(g, myText, rect, 2)
            rect.X = newStart + 61
            rect.Y = newHeight
            rect.Width = 18.5
            rect.Height = 4.5
            myText = lsv.Items(i).SubItems(3).Text
            Call DrawText(g, myText, rect, 2)
            rect.X = newStart + 71
            rect.Y = newHeight
            rect.Width = 20
            rect.Height = 4.5
            myText = lsv.Items(i).SubItems(4).Text
            Call DrawText(g, myText, rect, 2)
        Next
        ' The totals block is drawn on the last page only. Its headings switch on
        ' ShopData.TaxView: 0 gives the tax and tax-included labels, and any other value gives the
        ' included-tax and tax-excluded labels.
        If pPage = shtTotalPage Then
            myText = "区分"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 10, sngTopMargin + 240) '現印刷位置
            myText = "件数"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 40, sngTopMargin + 240) '現印刷位置
            myText = "数量"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 60, sngTopMargin + 240) '現印刷位置
            myText = "売上合計"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 83, sngTopMargin + 240) '現印刷位置
            If ShopData.TaxView = 0 Then
                myText = "消費税"
                g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 108, sngTopMargin + 240) '現印刷位置
            Else
                myText = "（うち消費税等）"
                g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 103, sngTopMargin + 240) '現印刷位置
            End If

            If ShopData.TaxView = 0 Then
                myText = "税込合計"
            Else
                myText = "税抜合計"
            End If
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 132, sngTopMargin + 240) '現印刷位置
            myText = "客単価"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 157, sngTopMargin + 240) '現印刷位置
            If ShopData.TaxView = 0 Then
                myText = "税込客単価"
            Else
                myText = "税抜客単価"
            End If
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 175, sngTopMargin + 240) '現印刷位置
            ' lsv now points at the totals list. It must hold at least five items, each with
            ' sub-items 1 to 7, because rows 0 to 4 are read without a count check.
            lsv = frmSalesY.lsvTotal
            For j = 1 To 5
                ' Total rows are 4.5 apart, running from top+245.5 to top+263.5, below the rule at
                ' top+244.
                newHeight = sngTopMargin + 241 + (4.5 * j)
                myText = lsv.Items(j - 1).Text
                g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 10, newHeight) '現印刷位置
                rect.X = sngLeftMargin + 20
                rect.Y = newHeight
                rect.Width = 28
                rect.Height = 4.5
                myText = lsv.Items(j - 1).SubItems(1).Text
                Call DrawText(g, myText, rect, 2)
                rect.X = sngLeftMargin + 49
                rect.Y = newHeight
                rect.Width = 19
                rect.Height = 4.5
                myText = lsv.Items(j - 1).SubItems(2).Text
                Call DrawText(g, myText, rect, 2)
                rect.X = sngLeftMargin + 70
                rect.Y = newHeight
                rect.Width = 28
                rect.Height = 4.5
                myText = lsv.Items(j - 1).SubItems(3).Text
                Call DrawText(g, myText, rect, 2)
                rect.X = sngLeftMargin + 107
                rect.Y = newHeight
                rect.Width = 19
                rect.Height = 4.5
                myText = lsv.Items(j - 1).SubItems(4).Text
                Call DrawText(g, myText, rect, 2)
                rect.X = sngLeftMargin + 120
                rect.Y = newHeight
                rect.Width = 27
                rect.Height = 4.5
                myText = lsv.Items(j - 1).SubItems(5).Text
                Call DrawText(g, myText, rect, 2)
                rect.X = sngLeftMargin + 148
                rect.Y = newHeight
                rect.Width = 21
                rect.Height = 4.5
                myText = lsv.Items(j - 1).SubItems(6).Text
                Call DrawText(g, myText, rect, 2)
                rect.X = sngLeftMargin + 170
                rect.Y = newHeight
                rect.Width = 24
                rect.Height = 4.5
                myText = lsv.Items(j - 1).SubItems(7).Text
                Call DrawText(g, myText, rect, 2)
            Next
        End If
        '　罫線
        g.DrawLine(MyLinePen, CSng(sngLeftMargin + 8), CSng(sngTopMargin + 244), CSng(sngLeftMargin + 196), CSng(sngTopMargin + 244))
        ' These rules are drawn on every page: under the headings at 21, around the totals area at
        ' 234 and 244, and a vertical divider at 102 between the two columns.
        g.DrawLine(MyLinePen, CSng(sngLeftMargin + 8), CSng(sngTopMargin + 21), CSng(sngLeftMargin + 196), CSng(sngTopMargin + 21))
        g.DrawLine(MyLinePen, CSng(sngLeftMargin + 8), CSng(sngTopMargin + 234), CSng(sngLeftMargin + 196), CSng(sngTopMargin + 234))
        g.DrawLine(MyLinePen, CSng(sngLeftMargin + 102), CSng(sngTopMargin + 17), CSng(sngLeftMargin + 102), CSng(sngTopMargin + 236))

        MyFont.Dispose()
        MyLinePen.Dispose()
        ' The same count also stays in shtTotalPage after the call.
        Return shtTotalPage
    End Function

    '***********************************************************************
    '*　概要　：　売上合計印刷する
    '*　機能　：　
    '*　備考　：　
    '***********************************************************************
    Public Function CardDrawDC_Kake(ByVal g As Drawing.Graphics, ByVal pPage As Short) As Short
        ' Draws page pPage of a usage statement for frmKake's unpaid rows. Every call reloads
        ' every unpaid receipt and splits the receipts into pages, then draws this page's receipts
        ' in two 46-line columns. It then prints the header, the shop details and a billing total
        ' over all receipts, and returns the page count.
        Dim rect As New RectangleF
        Dim j As Integer
        Dim i As Integer
        Dim Day As String
        Dim start_sht As Short, end_sht As Short
        'Kake
        Dim sales As clsSales
        Dim strdata() As String
        Dim shtDataCount As Short
        Dim shtDataCount2() As Short
        Dim shtMaxGyou As Short
        ' Receipts are indexed from 1. Slot 0 holds the date, 1 to 50 the goods lines, 51 the
        ' service discount, 52 the point discount and 53 the subtotal; slot 54 holds only the tax
        ' amount.
        Dim shtGyou(,) As KakeData 'クレジット合計レシート表示用
        Dim newStart, newHeight As Single
        Dim curTotal As Decimal
        Dim curGoukei As Decimal
        Dim curSoto As Decimal, curUchi As Decimal
        Dim curSeikyu As Decimal, curSeikyuZei As Decimal
        Dim shtGoukei As Short
        Dim shtGaku As Short = 0 '画面表示単位でレシートは何枚になるか
        Dim shtPage() As Short
        Dim agtPage() As Short
        Dim shtPlanes As Short

        MyLinePen = New Pen(Color.Black, 0.25)
        '
        'タイトル
        '
        MyFont = New Font("ＭＳ Ｐゴシック", 10, FontStyle.Regular)

        '授掛売り帳の未収は何件あるか
        For i = 0 To frmKake.dgvKake.Rows.Count - 1
            ' This first pass only counts rows whose column 4 is "未", so both arrays can be sized;
            ' index 0 is left unused.
            If frmKake.dgvKake(4, i).Value = "未" Then
                shtGaku = CShort(shtGaku + 1)
            End If
        Next i
        ReDim shtDataCount2(shtGaku)
        ReDim shtGyou(shtGaku, 54)

        sales = SalesData
        shtGaku = 0
        For i = 0 To frmKake.dgvKake.Rows.Count - 1
            If frmKake.dgvKake(4, i).Value = "未" Then
                shtDataCount = 0
                curGoukei = 0
                curTotal = 0
                shtGaku = CShort(shtGaku + 1)

                Erase strdata
                ' Column 0 is split on tabs. From its first part, the first eight characters and
                ' the rest converted to Short are passed to GetData, and the fields are then read
                ' through sales, which was assigned from SalesData before the loop.
                strdata = Split(CStr(frmKake.dgvKake(0, i).Value), vbTab)    '年月日事業所Noレシートno
                Day = strdata(0)
                SalesData.GetData(Left(Day, 8), CShort(Mid(Day, 9)))

                shtGyou(shtGaku, 0).strDay = Format(sales.DeliEndTime, "yyyy/MM/dd")
                ' Goods lines stop at the first empty name, with at most 50. Each line amount is
                ' price times quantity. Items whose name ends in "@" count toward the amount but
                ' not toward the quantity total curGoukei.
                For j = 1 To 50
                    If sales.Goods(j) = Nothing Then Exit For
                    shtDataCount = CShort(shtDataCount + 1)
                    shtGyou(shtGaku, j).strMenu = sales.Goods(j)
                    shtGyou(shtGaku, j).shtNum = CShort(sales.Num(j))
                    shtGyou(shtGaku, j).curMoney = sales.Money(j) * sales.Num(j)
                    If Right(shtGyou(shtGaku, j).strMenu, 1) <> "@" Then
                        curGoukei += sales.Num(j)
                    End If
                    curTotal += (sales.Money(j) * sales.Num(j))
                Next j
                '
                '総額で割引
                '
                curTotal = curTotal + sales.Wari + sales.WariPo
                ' With TaxView 0, tax is added on top: a total of 1000 at Tax 10 gives curUchi 100
                ' and curSoto 1100. Otherwise tax is taken out of an inclusive total: 1100 * 10 /
                ' 110 = 100. Int drops any fraction, so 1005 at 10% gives 100.5, which becomes
                ' 100.
                If ShopData.TaxView = 0 Then
                    curSoto = CDec(Int(CDbl(curTotal) * CDbl(ShopData.Tax) / 100) + CDbl(curTotal)) '外税計算
                    curUchi = CDec(Int(CDbl(curTotal) * CDbl(ShopData.Tax) / 100)) '外税計算
                Else
                    curUchi = CDec(Int(CDbl(curTotal) * (CDbl(ShopData.Tax) / (100 + CDbl(ShopData.Tax)))))   '内税
                End If
                ' Discount lines go in the fixed slots 51 and 52 with quantity 1, so they always
                ' print after the goods, however many goods there are.
                If sales.Wari < 0 Then
                    shtDataCount = CShort(shtDataCount + 1)
                    If SalesData.WariPar > 0 Then
                        shtGyou(shtGaku, 51).strMenu = "サービス割引（" & SalesData.WariPar & "%）"
                    Else
                        shtGyou(shtGaku, 51).strMenu = "サービス割引"
                    End If
                    shtGyou(shtGaku, 51).shtNum = 1
                    shtGyou(shtGaku, 51).curMoney = sales.Wari
                End If
                If sales.WariPo < 0 Then
                    shtDataCount = CShort(shtDataCount + 1)
                    shtGyou(shtGaku, 52).strMenu = "ポイント割引"
                    shtGyou(shtGaku, 52).shtNum = 1
                    shtGyou(shtGaku, 52).curMoney = sales.WariPo
                End If

                ' With TaxView 0, slot 53 holds the tax-included amount; otherwise it holds the
                ' total as it is. Its quantity is curGoukei. Slot 54 carries the tax into the
                ' billing sum and is never drawn.
                shtDataCount = CShort(shtDataCount + 1)
                If ShopData.TaxView = 0 Then
                    shtGyou(shtGaku, 53).strMenu = "　■小計（消費税 " & curUchi & "円含む）"
                    shtGyou(shtGaku, 53).curMoney = curSoto
                Else
                    shtGyou(shtGaku, 53).strMenu = "　■小計（うち消費税等" & curUchi & "円）"
                    shtGyou(shtGaku, 53).curMoney = curTotal
                End If
                shtGyou(shtGaku, 53).shtNum = CShort(curGoukei)
                shtGyou(shtGaku, 54).curMoney = curUchi
                ' This is the number of lines the receipt takes on a page: its goods, any
                ' discounts, the subtotal and one blank spacer. That is at most 50 + 2 + 1 + 1 =
                ' 54, so any single receipt fits within a 92-line page.
                shtDataCount2(shtGaku) = CShort(shtDataCount + 1)

            End If
        Next i
        '総ページ数をもとめる
        sales = Nothing

        shtPlanes = 92 '１Pageに出す件数を決める
        ' Each page holds at least one receipt, so there are at most shtGaku pages. The loop needs
        ' one more pass after the last page to detect the end, hence shtGaku + 1.
        shtMaxGyou = CShort(shtGaku + 1) '1レシート1ページの最大と終了判定分
        ReDim shtPage(shtMaxGyou)
        ReDim agtPage(shtMaxGyou)
        ' shtPage(p) is the first receipt on page p and agtPage(p) the last; agtPage(0) is 0.
        ' Receipts are added while the running line count stays within 92. For receipts of 40, 40
        ' and 30 lines, page 1 reaches 110 at the third receipt and ends at receipt 2, and page 2
        ' holds receipt 3. At i=3, agtPage(2)=3 equals shtGaku, so there are 2 pages. With no
        ' unpaid rows there are 0 pages.
        For i = 1 To shtMaxGyou
            j = 0
            If agtPage(i - 1) = shtGaku Then
                shtTotalPage = CShort(i - 1)
                Exit For
            End If
            shtPage(i) = CShort(agtPage(i - 1) + 1)
            For shtDataCount = agtPage(i - 1) + 1 To shtGaku
                j += shtDataCount2(shtDataCount)
                agtPage(i) = shtDataCount
                If j > shtPlanes Then
                    agtPage(i) = CShort(shtDataCount - 1)
                    Exit For
                End If
            Next
        Next

        MyFont.Dispose()
        MyFont = New Font("ＭＳ Ｐゴシック", 9, FontStyle.Regular)
        '
        'レシートの個数で表を作成する
        '
        start_sht = shtPage(pPage)
        end_sht = agtPage(pPage)
        For i = start_sht To end_sht
            j = 0
            For shtDataCount = 1 To 53
                shtGoukei = CShort(shtGoukei + 1)
                If shtGoukei > shtPlanes / 2 Then
                    newStart = sngLeftMargin + 9 + 96
                    newHeight = sngTopMargin + (4.5 * (shtGoukei - (shtPlanes / 2) - 1)) + 50
                Else
                    newStart = sngLeftMargin + 9
                    newHeight = sngTopMargin + (4.5 * (shtGoukei - 1)) + 50
                End If
                ' The date is drawn once per receipt, on the row of its first slot.
                If shtDataCount = 1 Then
                    rect.X = newStart
                    rect.Y = newHeight
                    rect.Width = 30
                    rect.Height = 4.5
                    myText = shtGyou(i, 0).strDay
                    Call DrawText(g, myText, rect, 0)
                End If
                ' This reads as (strMenu = Nothing) = False, so it is true when the slot has text.
                If shtGyou(i, shtDataCount).strMenu = Nothing = False Then
                    rect.X = newStart + 20
                    rect.Y = newHeight
                    rect.Width = 44
                    rect.Height = 4.5
                    myText = shtGyou(i, shtDataCount).strMenu
                    ' Names ending in "@" are indented with a full-width space, the same items
                    ' that are left out of the quantity total.
                    If Right(myText, 1) = "@" Then
                        myText = "　" & myText
                    End If
                    Call DrawText(g, myText, rect, 0)
                    rect.X = newStart + 66
                    rect.Y = newHeight
                    rect.Width = 6.5
                    rect.Height = 4.5
                    myText = CStr(shtGyou(i, shtDataCount).shtNum)
                    Call DrawText(g, myText, rect, 2)
                    rect.X = newStart + 75
                    rect.Y = newHeight
                    rect.Width = 14
                    rect.Height = 4.5
                    ' #,# adds thousands separators, and a zero amount prints no digits.
                    myText = Format(shtGyou(i, shtDataCount).curMoney, "\\#,#")
                    Call DrawText(g, myText, rect, 2)
                Else
                    shtGoukei = CShort(shtGoukei - 1)
                End If
            Next
            ' This is the blank line after each receipt, the one counted by the +1 in
            ' shtDataCount2.
            shtGoukei = CShort(shtGoukei + 1)
        Next
        myText = CStr(pPage) & "/" & CStr(shtTotalPage)
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 185, sngTopMargin + 10) '現印刷位置

        rect.X = sngLeftMargin + 90
        rect.Y = sngTopMargin + 10
        rect.Width = 85
        rect.Height = 5
        ' Prints the shop name with today's date, not a delivery date.
        myText = ShopData.Name & "     " & Format(Now, "yyyy/MM/dd")
        Call DrawText(g, myText, rect, 2)
        myText = "毎度ありがとうございます。"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 137, sngTopMargin + 29) '現印刷位置
        myText = "今後ともよろしくお願いいたします。"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 137, sngTopMargin + 33) '現印刷位置
        MyFont.Dispose()
        MyFont = New Font("ＭＳ Ｐゴシック", 18, FontStyle.Bold)
        myText = "ご利用明細書"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 135, sngTopMargin + 20) '現印刷位置
        MyFont.Dispose()
        MyFont = New Font("ＭＳ Ｐゴシック", 14, FontStyle.Bold)
        ' Uses the kana name when Name is empty.
        If CustomerData.Name <> Nothing Then
            myText = CustomerData.Name & " 様"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 25, sngTopMargin + 30) '現印刷位置
        Else
            myText = CustomerData.NameKana & " 様"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 25, sngTopMargin + 30) '現印刷位置
        End If
        myText = frmKake.lblDay.Text
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 20, sngTopMargin + 22) '現印刷位置

        MyFont.Dispose()
        MyFont = New Font("ＭＳ Ｐゴシック", 10, FontStyle.Regular)
        For i = 0 To 1
            ' The shaded heading cells repeat 96 units to the right, the same offset the right
            ' column uses for its lines.
            rect.X = sngLeftMargin + 8 + (96 * i)
            rect.Y = sngTopMargin + 43
            rect.Width = 19
            rect.Height = 4
            g.FillRectangle(Brushes.LightGray, rect)
            rect.X = sngLeftMargin + 28 + (96 * i)
            rect.Y = sngTopMargin + 43
            rect.Width = 46
            rect.Height = 4
            g.FillRectangle(Brushes.LightGray, rect)
            rect.X = sngLeftMargin + 75 + (96 * i)
            rect.Y = sngTopMargin + 43
            rect.Width = 9
            rect.Height = 4
            g.FillRectangle(Brushes.LightGray, rect)
            rect.X = sngLeftMargin + 85 + (96 * i)
            rect.Y = sngTopMargin + 43
            rect.Width = 15
            rect.Height = 4
            g.FillRectangle(Brushes.LightGray, rect)
            myText = "配達日"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 9.5 + (96 * i), sngTopMargin + 43.3) '現印刷位置
            myText = "品目"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 29.5 + (96 * i), sngTopMargin + 43.3) '現印刷位置
            myText = "数量"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 76 + (96 * i), sngTopMargin + 43.3) '現印刷位置
            myText = "値段"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 90.5 + (96 * i), sngTopMargin + 43.3) '現印刷位置
        Next

        '郵便番号
        myText = "〒" & Left(ShopData.Zip, 3) & "-" & Mid(ShopData.Zip, 4, 4)
        ' The zip code is printed as its first three characters, a hyphen and the next four.
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 140, sngTopMargin + 260) '現印刷位置
        '住所
        rect.X = sngLeftMargin + 100
        rect.Y = sngTopMargin + 264
        rect.Width = 95
        rect.Height = 5
        myText = ShopData.Address
        Call DrawText(g, myText, rect, 2)
        '電話番号
        rect.X = sngLeftMargin + 100
        rect.Y = sngTopMargin + 275
        rect.Width = 95
        rect.Height = 5
        ' The three Tel parts are joined with hyphens.
        myText = "TEL: " & ShopData.Tel(0) & "-" & ShopData.Tel(1) & "-" & ShopData.Tel(2)
        Call DrawText(g, myText, rect, 2)

        MyFont.Dispose()
        MyFont = New Font("ＭＳ Ｐゴシック", 13, FontStyle.Regular)
        rect.X = sngLeftMargin + 100
        rect.Y = sngTopMargin + 269
        rect.Width = 95
        rect.Height = 6
        myText = ShopData.Name
        Call DrawText(g, myText, rect, 2)
        '請求金額
        For i = 1 To shtGaku
            ' Sums slots 53 and 54 over every unpaid receipt, since shtGaku again holds their
            ' count, so each page shows the same grand total rather than its own. With TaxView 0
            ' this is the tax-included sum.
            curSeikyu += shtGyou(i, 53).curMoney  '総売上の計算
            curSeikyuZei += shtGyou(i, 54).curMoney  '総売上の計算
        Next
        MyFont.Dispose()
        MyFont = New Font("ＭＳ Ｐゴシック", 13, FontStyle.Bold)
        myText = "ご請求金額"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 30, sngTopMargin + 265) '現印刷位置
        ' The trailing "-" is printed as a literal character after the amount.
        myText = Format(curSeikyu, "\\#,#-")
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 64, sngTopMargin + 265) '現印刷位置

        '消費税
        MyFont.Dispose()
        MyFont = New Font("ＭＳ Ｐゴシック", 11, FontStyle.Regular)
        myText = "（うち消費税等 " & Format(curSeikyuZei, "\\#,#-") & "）"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 46, sngTopMargin + 272.5) '現印刷位置

        '　罫線
        g.DrawLine(MyLinePen, CSng(sngLeftMargin + 8), CSng(sngTopMargin + 14), CSng(sngLeftMargin + 196), CSng(sngTopMargin + 14))
        ' The rules frame the heading band at 14 and 40, split the columns at 102, close the body
        ' at 258 and underline the billing amount at 271.
        g.DrawLine(MyLinePen, CSng(sngLeftMargin + 8), CSng(sngTopMargin + 40), CSng(sngLeftMargin + 196), CSng(sngTopMargin + 40))
        g.DrawLine(MyLinePen, CSng(sngLeftMargin + 102), CSng(sngTopMargin + 40), CSng(sngLeftMargin + 102), CSng(sngTopMargin + 258))
        g.DrawLine(MyLinePen, CSng(sngLeftMargin + 8), CSng(sngTopMargin + 258), CSng(sngLeftMargin + 196), CSng(sngTopMargin + 258))
        g.DrawLine(MyLinePen, CSng(sngLeftMargin + 25), CSng(sngTopMargin + 271), CSng(sngLeftMargin + 93), CSng(sngTopMargin + 271))

        MyFont.Dispose()
        MyLinePen.Dispose()

        ' The page count also stays in shtTotalPage after the call.
        Return shtTotalPage

    End Function

End Module
