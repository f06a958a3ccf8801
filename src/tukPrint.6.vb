' Renders individual printed pages for several reports: a deposit and withdrawal summary, customer
' address labels, single-customer letters, a two-column product sales list, and a per-staff sales
' list. Each function reads rows from a ListView or DataGridView on an open form and draws the
' requested page onto the supplied Graphics. It also sets the module-level shtTotalPage and
' returns it, so the caller can keep asking for pages 1, 2, … until that count is reached. Fonts,
' the line pen and the text buffer are shared module fields. Each function creates its own font
' and pen and disposes them before returning.
Option Strict Off
Option Explicit On
Partial Module tukPrint

    ''' <summary>
    ''' Draws one page of the summary, with outgoing rows from lsvOutTotal in the left half and
    ''' incoming rows from lsvInTotal in the right half, 35 rows per side. The grand totals appear
    ''' only on the last page. Returns the page count.
    ''' </summary>
    Public Function CardDrawDC_InOut(ByVal g As System.Drawing.Graphics, ByVal pshtPage As Short) As Short
        Dim r As System.Drawing.RectangleF = Nothing
        Dim lvwOut As ListView, lvwIn As ListView
        Dim shtRow As Short
        Dim sngX As Single, sngY As Single
        Dim i As Integer, intStart As Integer, intEnd As Integer
        Dim intStart2 As Integer, intEnd2 As Integer
        Dim intTotalItem As Integer
        Dim shtRowMax As Short

        ' MyLinePen is a module field shared with the other drawing functions, so it is recreated
        ' here and disposed at the end of this call.
        MyLinePen = New System.Drawing.Pen(Color.Black, 0.25)

        lvwOut = frmOutTotal.lsvOutTotal
        lvwIn = frmOutTotal.lsvInTotal

        ' The longer of the two lists decides the page count; the shorter list's loop below simply
        ' stops early on later pages.
        If lvwOut.Items.Count > lvwIn.Items.Count Then
            intTotalItem = lvwOut.Items.Count
        Else
            intTotalItem = lvwIn.Items.Count
        End If
        shtRowMax = 35

        ' Rounds up: 70 items gives 70 Mod 35 = 0, so 2 pages; 71 items gives 71 \ 35 + 1 = 3
        ' pages. Empty lists give 0 pages.
        shtTotalPage = IIf(intTotalItem Mod shtRowMax = 0, intTotalItem / shtRowMax, intTotalItem \ shtRowMax + 1)

        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 14, FontStyle.Bold)
        myText = "入出金集計 " & frmOutTotal.lblDay.Text
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 10, sngTopMargin + 10)
        myText = CStr(pshtPage) & "/" & CStr(shtTotalPage)
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 180, sngTopMargin + 10)

        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 10, FontStyle.Regular)

        ' The column headings are drawn twice, the second copy shifted 95 units right to head the
        ' incoming half.
        For i = 0 To 1
            myText = "分類"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 10 + 95 * i, sngTopMargin + 17)

            myText = "項目"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 30 + 95 * i, sngTopMargin + 17)

            If i = 0 Then
                myText = "出金金額"
            Else
                myText = "入金金額"
            End If
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 85 + 95 * i, sngTopMargin + 17)

        Next i
        shtRow = 0
        ' Item numbers are 1-based here and read as Items(i - 1). For example, page 2 covers items
        ' 36 to 70.
        intStart = shtRowMax * (pshtPage - 1) + 1
        intEnd = CShort(shtRowMax * pshtPage)
        For i = intStart To intEnd
            ' Stops once the outgoing list runs out, which can happen before the incoming list
            ' does.
            If i > lvwOut.Items.Count Then
                Exit For
            End If
            shtRow = shtRow + 1
            sngX = sngLeftMargin + 10
            ' Row 1 lands at top + 25.5 and row 35 at top + 212.5, just above the rule drawn at
            ' 219 that separates the totals area.
            sngY = sngTopMargin + 5.5# * shtRow + 20
            r.X = sngX
            r.Y = sngY
            r.Width = 25
            r.Height = 4.5
            ' The first column is cut to VERTRES characters and the second to 15, so long text
            ' stays inside its rectangle.
            myText = Left(lvwOut.Items(i - 1).Text, VERTRES)
            Call DrawText(g, myText, r, 0)

            r.X = sngX + 20
            r.Y = sngY
            r.Width = 50
            r.Height = 4.5
            myText = Left(lvwOut.Items(i - 1).SubItems(1).Text, 15)
            Call DrawText(g, myText, r, 0)

            r.X = sngX + 70
            r.Y = sngY
            r.Width = 17
            r.Height = 4.5
            myText = lvwOut.Items(i - 1).SubItems(2).Text
            Call DrawText(g, myText, r, 2)

        Next i

        ' The row counter is reset so that the incoming list also starts at the top of the page.
        shtRow = 0
        intStart2 = shtRowMax * (pshtPage - 1) + 1
        intEnd2 = CShort(shtRowMax * pshtPage)
        For i = intStart2 To intEnd2
            If i > lvwIn.Items.Count Then
                Exit For
            End If
            shtRow = shtRow + 1
            ' Same layout as the outgoing half, moved 95 units right, past the vertical divider at
            ' 102.
            sngX = sngLeftMargin + 10 + 95
            sngY = sngTopMargin + 5.5# * shtRow + 20
            r.X = sngX
            r.Y = sngY
            r.Width = 25
            r.Height = 4.5
            myText = Left(lvwIn.Items(i - 1).Text, VERTRES)
            Call DrawText(g, myText, r, 0)

            r.X = sngX + 20
            r.Y = sngY
            r.Width = 50
            r.Height = 4.5
            myText = Left(lvwIn.Items(i - 1).SubItems(1).Text, 15)
            Call DrawText(g, myText, r, 0)

            r.X = sngX + 70
            r.Y = sngY
            r.Width = 17
            r.Height = 4.5
            myText = lvwIn.Items(i - 1).SubItems(2).Text
            Call DrawText(g, myText, r, 2)
        Next i

        ' Totals are taken from labels on frmOutTotal rather than recomputed from the list rows,
        ' and they are drawn only when this is the final page.
        If pshtPage = shtTotalPage Then

            myText = "仕入れ合計"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 20, sngTopMargin + 220)

            myText = "経費合計"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 20, sngTopMargin + 226)

            myText = "出金合計"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 25, sngTopMargin + 232)

            ' Each amount is drawn in a 35-wide box starting at 50, to the right of the captions
            ' drawn at 20 and 25.
            r.X = sngLeftMargin + 50
            r.Y = sngTopMargin + 220
            r.Width = 35
            r.Height = 4.5

            myText = frmOutTotal.lblOutShi.Text
            Call DrawText(g, myText, r, 2)

            r.X = sngLeftMargin + 50
            r.Y = sngTopMargin + 226
            r.Width = 35
            r.Height = 4.5
            myText = frmOutTotal.lblOutKei.Text
            Call DrawText(g, myText, r, 2)

            r.X = sngLeftMargin + 50
            r.Y = sngTopMargin + 232
            r.Width = 35
            r.Height = 4.5
            myText = frmOutTotal.lblOutTotal.Text
            Call DrawText(g, myText, r, 2)

            myText = "その他合計"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 20 + 95, sngTopMargin + 220)

            myText = "入金合計"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 25 + 95, sngTopMargin + 232)

            myText = "店頭売上"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 20 + 95, sngTopMargin + 240)

            myText = "配達売上"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 20 + 95, sngTopMargin + 246)

            myText = "売上合計"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 25 + 95, sngTopMargin + 252)

            ' The incoming-side amounts start at 155. The first box is 35 wide and the following
            ' ones are 25 wide.
            r.X = sngLeftMargin + 155
            r.Y = sngTopMargin + 220
            r.Width = 35
            r.Height = 4.5
            myText = frmOutTotal.lblInEtc.Text
            Call DrawText(g, myText, r, 2)

            r.X = sngLeftMargin + 155
            r.Y = sngTopMargin + 232
            r.Width = 25
            r.Height = 4.5
            myText = frmOutTotal.lblInTotal.Text
            Call DrawText(g, myText, r, 2)

            r.X = sngLeftMargin + 155
            r.Y = sngTopMargin + 240
            r.Width = 25
            r.Height = 4.5
            myText = frmOutTotal.lblUri.Text
            Call DrawText(g, myText, r, 2)

            r.X = sngLeftMargin + 155
            r.Y = sngTopMargin + 246
            r.Width = 25
            r.Height = 4.5
            myText = frmOutTotal.lblHai.Text
            Call DrawText(g, myText, r, 2)

            r.X = sngLeftMargin + 155
            r.Y = sngTopMargin + 252
            r.Width = 25
            r.Height = 4.5
            myText = frmOutTotal.lblUriTotal.Text
            Call DrawText(g, myText, r, 2)

            myText = "荒利"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 30, sngTopMargin + 260)

            ' The gross-profit amount and its percentage label are joined with full-width spaces
            ' into a single string.
            myText = frmOutTotal.lblAra.Text & "　　" & frmOutTotal.lblAraPa.Text
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 50, sngTopMargin + 260)

        End If

        ' The rules are drawn on every page, including pages that have no totals: one under the
        ' headings, several between the total blocks, and a vertical divider at 102 that splits
        ' the two halves.
        g.DrawLine(MyLinePen, sngLeftMargin + 8, sngTopMargin + 21, sngLeftMargin + 196, sngTopMargin + 21)
        g.DrawLine(MyLinePen, sngLeftMargin + 8, sngTopMargin + 219, sngLeftMargin + 196, sngTopMargin + 219)
        g.DrawLine(MyLinePen, sngLeftMargin + 8, sngTopMargin + 231, sngLeftMargin + 196, sngTopMargin + 231)
        g.DrawLine(MyLinePen, sngLeftMargin + 8, sngTopMargin + 239, sngLeftMargin + 196, sngTopMargin + 239)
        g.DrawLine(MyLinePen, sngLeftMargin + 8, sngTopMargin + 251, sngLeftMargin + 196, sngTopMargin + 251)
        g.DrawLine(MyLinePen, sngLeftMargin + 8, sngTopMargin + 259, sngLeftMargin + 196, sngTopMargin + 259)
        g.DrawLine(MyLinePen, sngLeftMargin + 102, sngTopMargin + 17, sngLeftMargin + 102, sngTopMargin + 259)

        ' Disposes the size-10 font that was created after the heading font was released.
        MyFont.Dispose()
        MyLinePen.Dispose()

        CardDrawDC_InOut = shtTotalPage

    End Function

    ''' <summary>
    ''' Draws one sheet of address labels laid out three across. The number of label rows and the
    ''' label geometry come from saved settings. Each label's customer is loaded through
    ''' CustomerData, and the function returns the page count.
    ''' </summary>
    Public Function CardDrawDC_DM(ByVal g As System.Drawing.Graphics, ByVal pPage As Short) As Short
        Dim r As System.Drawing.RectangleF = Nothing
        Dim i As Integer, j As Short
        Dim intTotalItem As Integer
        Dim shtRowMax As Short
        Dim shtPageMax As Short
        Dim sngTop As Single, sngLeft As Single, sngWidth As Single, sngHegt As Single
        Dim strName As String

        Dim cust As clsCust = CustomerData

        ' GetSetting reads the application's PAPER settings. TATE is the number of label rows per
        ' sheet, and each row holds 3 labels.
        shtRowMax = GetSetting("Deli_taro", "PAPER", "TATE", "")
        shtPageMax = shtRowMax * 3

        '行数（全レコードと1ページ当たりのレコードとで比較）
        intTotalItem = frmDM.dgvList.Rows.Count
        ' Same round-up as the other reports. With TATE = 8 there are 24 labels per sheet, so 50
        ' rows give 50 \ 24 + 1 = 3 pages.
        shtTotalPage = IIf(intTotalItem Mod shtPageMax = 0, intTotalItem / shtPageMax, intTotalItem \ shtPageMax + 1)

        ' UP and LEFT are the sheet offsets, and WIDTH and HEIGHT are the pitch between
        ' neighbouring labels.
        sngTop = GetSetting("Deli_taro", "PAPER", "UP", "")
        sngLeft = GetSetting("Deli_taro", "PAPER", "LEFT", "")
        sngWidth = GetSetting("Deli_taro", "PAPER", "WIDTH", "")
        sngHegt = GetSetting("Deli_taro", "PAPER", "HEIGHT", "")

        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 9, FontStyle.Regular)

        For i = 1 To shtRowMax

            For j = 1 To 3
                Dim num As Short

                ' Gives the label's 1-based position in the grid. With 24 labels per page, page 2,
                ' row 3, column 2 gives 24 + 6 + 2 = 32.
                num = (pPage - 1) * shtPageMax + (i - 1) * 3 + j
                ' Exit For leaves only the column loop. Every later row yields a larger num, so
                ' those rows exit at once as well.
                If num > intTotalItem Then
                    Exit For
                End If
                ' Column 1 of the grid holds the customer ID. CurrentID is a module field and
                ' keeps the last ID drawn after this returns.
                CurrentID = CInt(frmDM.dgvList(1, num - 1).Value)
                CustomerData.GetData(CurrentID)

                ' A 5-unit inset on each side keeps the text off the label edges, which is why the
                ' width is the pitch minus 10.
                r.X = sngLeft + (j - 1) * sngWidth + 5
                r.Y = sngTop + (i - 1) * sngHegt + 5
                r.Width = sngWidth - 10
                r.Height = 30
                ' If the customer has no name, the kana reading is printed instead.
                If cust.Name = Nothing Then
                    strName = cust.NameKana
                Else
                    strName = cust.Name
                End If
                ' The postcode is printed as its first 3 and last 4 characters joined by a hyphen.
                ' The ID is zero-padded to five digits, so 42 prints as [00042].
                myText = "〒" & Left(cust.Zip, 3) & "-" & Right(cust.Zip, 4) & vbCrLf & cust.ShiKu & cust.Banchi & vbCrLf & "　" & cust.Building & vbCrLf & vbCrLf & strName & " 様 [" & Format(cust.ID, "00000") & "]"
                Call DrawText(g, myText, r, 0)

            Next j
        Next i
        cust = Nothing
        MyFont.Dispose()

        CardDrawDC_DM = shtTotalPage

    End Function

    ''' <summary>
    ''' Prints one customer's address block per page. Page n uses grid row n, so the page count
    ''' equals the number of rows in frmDM.dgvList.
    ''' </summary>
    Public Function CardDrawDC_Letter(ByVal g As System.Drawing.Graphics, ByVal pPage As Short) As Short
        Dim r As System.Drawing.RectangleF = Nothing
        Dim custName As String
        Dim cust As clsCust = CustomerData

        shtTotalPage = frmDM.dgvList.Rows.Count

        ' pPage must lie between 1 and the row count, because it indexes row pPage - 1 directly.
        CurrentID = CInt(frmDM.dgvList(1, pPage - 1).Value)
        CustomerData.GetData(CurrentID)

        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 12, FontStyle.Regular)
        ' The postcode is split the same way as on the labels: the first 3 and last 4 characters
        ' with a hyphen between.
        myText = "〒" & Left(cust.Zip, 3) & "-" & Right(cust.Zip, 4)
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 15, sngTopMargin + 50)

        r.X = sngLeftMargin + 17
        r.Y = sngTopMargin + 57
        r.Width = 73
        r.Height = 33
        ' The street address and the building name go on separate lines inside a 73 by 33 box.
        myText = cust.ShiKu & cust.Banchi & vbCrLf & cust.Building
        Call DrawText(g, myText, r, 0)

        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 14, FontStyle.Regular)
        ' Falls back to the kana reading when the name is empty. The name is drawn in a larger
        ' 14-point font.
        If cust.Name = Nothing Then
            custName = cust.NameKana
        Else
            custName = cust.Name
        End If
        myText = custName & "　様"
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 20, sngTopMargin + 68)

        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8, FontStyle.Regular)
        ' The customer ID is drawn small, zero-padded to five digits, to the lower right of the
        ' name.
        myText = Format(cust.ID, "00000")
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 78, sngTopMargin + 76)

        cust = Nothing
        MyFont.Dispose()

        CardDrawDC_Letter = shtTotalPage

    End Function

    ''' <summary>
    ''' Draws one page of the product sales list from frmSalesM.lsvM, two items per printed line, 92
    ''' items per page. The category totals from lsvTotal are added on the last page. Returns the
    ''' page count.
    ''' </summary>
    Public Function CardDrawDC_SK(ByVal g As System.Drawing.Graphics, ByVal pPage As Short) As Short
        Dim r As System.Drawing.RectangleF = Nothing
        Dim lvw As ListView
        Dim shtRow As Short
        Dim i As Integer, intStart As Integer, intEnd As Integer, shtRowMax As Short
        Dim j As Integer
        Dim sngX As Single, sngY As Single

        MyLinePen = New System.Drawing.Pen(Color.Black, 0.25)

        lvw = frmSalesM.lsvM

        ' 92 items fill 46 printed lines, with two items side by side on each line.
        shtRowMax = 92
        shtTotalPage = IIf(lvw.Items.Count Mod shtRowMax = 0, lvw.Items.Count / shtRowMax, lvw.Items.Count \ shtRowMax + 1)

        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 14, FontStyle.Bold)
        myText = frmSalesM.Text
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 10, sngTopMargin + 10)
        myText = CStr(pPage) & "/" & CStr(shtTotalPage)
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 180, sngTopMargin + 10)

        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 10, FontStyle.Regular)

        For j = 0 To 1
            myText = "商品名"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 13 + 95 * j, sngTopMargin + 17)

            myText = "数量"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 53 + 95 * j, sngTopMargin + 17)

            myText = "単価"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 64 + 95 * j, sngTopMargin + 17)

            myText = "小計"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 81 + 95 * j, sngTopMargin + 17)

            myText = "割合"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 92.5 + 95 * j, sngTopMargin + 17)
        Next j

        shtRow = 0
        ' Indices here are 0-based. Page 2 covers items 92 to 183.
        intStart = shtRowMax * (pPage - 1)
        intEnd = CShort(shtRowMax * pPage) - 1
        For i = intStart To intEnd
            If i > lvw.Items.Count - 1 Then
                Exit For
            End If
            ' An item with empty text ends the page early, even if more items follow it.
            If lvw.Items(i).Text = Nothing Then
                Exit For
            End If
            shtRow = shtRow + 1

            ' shtRow grows on every item, so pairs share a line. For example, i = 0 gives row 1 at
            ' y 22.3 on the left and i = 1 gives (2 - 1) at y 22.3 on the right. Every page starts
            ' at a multiple of 92, which is even, so each page begins on the left.
            If i Mod 2 = 0 Then
                sngX = sngLeftMargin + 10
                sngY = sngTopMargin + 2.3# * shtRow + 20
            Else
                sngX = sngLeftMargin + 105
                sngY = sngTopMargin + 2.3# * (shtRow - 1) + 20
            End If

            r.X = sngX
            r.Y = sngY
            r.Width = 46
            r.Height = 3.6
            myText = lvw.Items(i).Text
            ' Names longer than 14 characters are cut to PLANES characters and followed by "...".
            If Len(myText) > 14 Then
                myText = Left(myText, PLANES) & "..."
            End If
            Call DrawText(g, myText, r, 0)

            r.X = sngX + 40
            r.Y = sngY
            r.Width = 10
            r.Height = 3.6
            myText = lvw.Items(i).SubItems(1).Text
            Call DrawText(g, myText, r, 2)

            r.X = sngX + 49
            r.Y = sngY
            r.Width = 13
            r.Height = 3.6
            myText = lvw.Items(i).SubItems(2).Text
            Call DrawText(g, myText, r, 2)

            r.X = sngX + 61
            r.Y = sngY
            r.Width = 18.5
            r.Height = 3.6
            myText = lvw.Items(i).SubItems(3).Text
            Call DrawText(g, myText, r, 2)

            r.X = sngX + 71
            r.Y = sngY
            r.Width = 20
            r.Height = 3.6
            myText = lvw.Items(i).SubItems(4).Text
            Call DrawText(g, myText, r, 2)

        Next i

        ' The summary block below the 234 rule is drawn only on the final page.
        If pPage = shtTotalPage Then
            myText = "区分"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 10, sngTopMargin + 240)
            myText = "件数"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 40, sngTopMargin + 240)
            myText = "数量"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 60, sngTopMargin + 240)
            myText = "売上合計"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 83, sngTopMargin + 240)
            ' ShopData.TaxView = 0 selects the tax-inclusive headings; any other value selects the
            ' "tax included within" and tax-exclusive headings. The data columns themselves are
            ' read unchanged.
            If ShopData.TaxView = 0 Then
                myText = "消費税"
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 108, sngTopMargin + 240)
            Else
                myText = "（うち消費税等）"
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 103, sngTopMargin + 240)
            End If
            If ShopData.TaxView = 0 Then
                myText = "税込合計"
            Else
                myText = "税抜合計"
            End If
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 132, sngTopMargin + 240)
            myText = "客単価"
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 157, sngTopMargin + 240)
            If ShopData.TaxView = 0 Then
                myText = "税込客単価"
            Else
                myText = "税抜客単価"
            End If
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 175, sngTopMargin + 240)

            ' lvw is now pointed at the totals list. The loop reads exactly 5 items with SubItems
            ' 1 to 7, so lsvTotal must have at least that many.
            lvw = frmSalesM.lsvTotal
            For j = 1 To 5
                ' Totals row 1 lands at top + 245.5, just under the rule at 244, and row 5 lands
                ' at top + 263.5.
                sngY = sngTopMargin + 241 + 4.5 * j

                myText = lvw.Items(j - 1).Text
                g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 10, sngY)

                r.X = sngLeftMargin + 20
                r.Y = sngY
                r.Width = 28
                r.Height = 4.5
                myText = lvw.Items(j - 1).SubItems(1).Text
                Call DrawText(g, myText, r, 2)

                r.X = sngLeftMargin + 49
                r.Y = sngY
                r.Width = 19
                r.Height = 4.5
                myText = lvw.Items(j - 1).SubItems(2).Text
                Call DrawText(g, myText, r, 2)

                r.X = sngLeftMargin + 70
                r.Y = sngY
                r.Width = 28
                r.Height = 4.5
                myText = lvw.Items(j - 1).SubItems(3).Text
                Call DrawText(g, myText, r, 2)

                r.X = sngLeftMargin + 107
                r.Y = sngY
                r.Width = 19
                r.Height = 4.5
                myText = lvw.Items(j - 1).SubItems(4).Text
                Call DrawText(g, myText, r, 2)

                r.X = sngLeftMargin + 120
                r.Y = sngY
                r.Width = 27
                r.Height = 4.5
                myText = lvw.Items(j - 1).SubItems(5).Text
                Call DrawText(g, myText, r, 2)

                r.X = sngLeftMargin + 148
                r.Y = sngY
                r.Width = 21
                r.Height = 4.5
                myText = lvw.Items(j - 1).SubItems(6).Text
                Call DrawText(g, myText, r, 2)

                r.X = sngLeftMargin + 170
                r.Y = sngY
                r.Width = 24
                r.Height = 4.5
                myText = lvw.Items(j - 1).SubItems(7).Text
                Call DrawText(g, myText, r, 2)

            Next j
        End If

        ' The rules are drawn on every page: under the headings, above the summary, and under its
        ' headings. The vertical divider at 102 splits the two item columns and stops at 236.
        g.DrawLine(MyLinePen, sngLeftMargin + 8, sngTopMargin + 244, sngLeftMargin + 196, sngTopMargin + 244)
        g.DrawLine(MyLinePen, sngLeftMargin + 8, sngTopMargin + 21, sngLeftMargin + 196, sngTopMargin + 21)
        g.DrawLine(MyLinePen, sngLeftMargin + 8, sngTopMargin + 234, sngLeftMargin + 196, sngTopMargin + 234)
        g.DrawLine(MyLinePen, sngLeftMargin + 102, sngTopMargin + 17, sngLeftMargin + 102, sngTopMargin + 236)

        MyFont.Dispose()
        MyLinePen.Dispose()

        CardDrawDC_SK = shtTotalPage

    End Function

    ''' <summary>
    ''' Draws one page of the per-staff sales list from frmSalesStaff.lsvStaff, 24 rows per page,
    ''' with the totals line on the last page. Returns the page count.
    ''' </summary>
    Public Function CardDrawDC_SS(ByVal g As System.Drawing.Graphics, ByVal pPage As Short) As Short
        Dim r As System.Drawing.RectangleF = Nothing
        Dim lvw As ListView
        Dim shtRow As Short
        Dim i As Integer, intStart As Integer, intEnd As Integer, shtRowMax As Short
        Dim sngY As Single

        MyLinePen = New System.Drawing.Pen(Color.Black, 0.25)

        lvw = frmSalesStaff.lsvStaff

        shtRowMax = 24
        ' Ceiling division: 25 items gives -Int(-1.04) = 2 pages, 24 gives 1, and an empty list
        ' gives 0.
        shtTotalPage = -Int(-lvw.Items.Count / shtRowMax)

        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 11, FontStyle.Bold)
        myText = frmSalesStaff.Text
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 2, sngTopMargin + 8)
        myText = CStr(pPage) & "/" & CStr(shtTotalPage)
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 136, sngTopMargin + 8)

        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 11, FontStyle.Regular)

        myText = "スタッフ名"
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 13, sngTopMargin + 16)

        myText = "配達件数"
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 50, sngTopMargin + 16)

        myText = "税込金額"
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 72, sngTopMargin + 16)

        myText = "割引"
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 102, sngTopMargin + 16)

        myText = "集金合計"
        g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 121, sngTopMargin + 16)

        MyFont.Dispose()
        ' The body rows use a 12-point font, larger than the 11-point headings.
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 12, FontStyle.Regular)

        shtRow = 0
        ' Indices are 0-based. Page 2 covers items 24 to 47.
        intStart = shtRowMax * (pPage - 1)
        intEnd = CShort(shtRowMax * pPage) - 1
        For i = intStart To intEnd
            If i > lvw.Items.Count - 1 Then
                Exit For
            End If
            shtRow = shtRow + 1

            ' Row 1 lands at top + 24.5 and row 24 at top + 174, above the rule at 182 that
            ' separates the totals line.
            sngY = 6.5# * shtRow + 18 + sngTopMargin

            r.X = sngLeftMargin + 8
            r.Y = sngY
            r.Width = 37
            r.Height = 4.5
            ' Staff names are cut to 20 characters so they fit the 37-wide column.
            myText = Left(lvw.Items(i).Text, 20)
            Call DrawText(g, myText, r, 0)

            r.X = sngLeftMargin + 45
            r.Y = sngY
            r.Width = 15
            r.Height = 4.5
            myText = lvw.Items(i).SubItems(1).Text
            Call DrawText(g, myText, r, 2)

            r.X = sngLeftMargin + 60
            r.Y = sngY
            r.Width = 27
            r.Height = 4.5
            myText = lvw.Items(i).SubItems(2).Text
            Call DrawText(g, myText, r, 2)

            r.X = sngLeftMargin + 87
            r.Y = sngY
            r.Width = 22
            r.Height = 4.5
            myText = lvw.Items(i).SubItems(3).Text
            Call DrawText(g, myText, r, 2)

            r.X = sngLeftMargin + 109
            r.Y = sngY
            r.Width = 27
            r.Height = 4.5
            myText = lvw.Items(i).SubItems(4).Text
            Call DrawText(g, myText, r, 2)

        Next i

        ' The totals come from labels on frmSalesStaff and use the same column positions and
        ' widths as the rows above them.
        If pPage = shtTotalPage Then

            myText = "合計："
            g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 15, sngTopMargin + 185)

            r.X = sngLeftMargin + 35
            r.Y = sngTopMargin + 185
            r.Width = 25
            r.Height = 10
            myText = frmSalesStaff.lblKen.Text
            Call DrawText(g, myText, r, 2)

            r.X = sngLeftMargin + 60
            r.Y = sngTopMargin + 185
            r.Width = 27
            r.Height = 10
            myText = frmSalesStaff.lblTotal.Text
            Call DrawText(g, myText, r, 2)

            r.X = sngLeftMargin + 87
            r.Y = sngTopMargin + 185
            r.Width = 22
            r.Height = 10
            myText = frmSalesStaff.lblTotalWari.Text
            Call DrawText(g, myText, r, 2)

            r.X = sngLeftMargin + 109
            r.Y = sngTopMargin + 185
            r.Width = 27
            r.Height = 10
            myText = frmSalesStaff.lblMoney.Text
            Call DrawText(g, myText, r, 2)

        End If

        ' Both rules are drawn on every page and span only to 140, matching this report's narrower
        ' layout.
        g.DrawLine(MyLinePen, sngLeftMargin + 8, sngTopMargin + 21, sngLeftMargin + 140, sngTopMargin + 21)
        g.DrawLine(MyLinePen, sngLeftMargin + 8, sngTopMargin + 182, sngLeftMargin + 140, sngTopMargin + 182)
        MyFont.Dispose()
        MyLinePen.Dispose()

        CardDrawDC_SS = shtTotalPage

    End Function

End Module
