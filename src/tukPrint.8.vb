' Prints two report pages and declares entry points in LTPKAPI.DLL. CardDrawDC_KakeTotal reads
' credit-sale amounts for a delivery window taken from frmKake and totals them per customer ID. It
' then draws the requested page's rows in two columns of 32. CardDrawDC_OKE_LIST turns the
' day/SKey list in pstrOkeList into an SQL filter and fetches one 50-row slice per page, drawing
' delivery time, name, phone and address. Both methods rerun their query on every call, share the
' module fields sqlCom, pRS, MyFont, MyLinePen, myText and shtTotalPage, and return the total page
' count with pages numbered from 1.
Option Explicit On
Imports System.Drawing.Printing

Partial Module tukPrint
    Public Structure KakeData
        Dim strday As String
        Dim strMenu As String
        Dim shtNum As Short
        Dim curMoney As Decimal
    End Structure

    ''' <summary>
    ''' Draws one page of the per-customer credit total and returns the total page count, which is
    ''' also stored in shtTotalPage.
    ''' </summary>
    Public Function CardDrawDC_KakeTotal(ByVal g As Graphics, ByVal pPage As Short) As Short
        Dim rectProperty As New RectangleF

        Dim lngHandle As Integer
        Dim lngCount As Integer
        Dim y As Integer
        Dim x As Short
        Dim dtmStart As Date    '検索開始
        Dim dtmEnd As Date      '検索終了
        Dim shtpageNo() As Short
        Dim shtpageEnd() As Short

        '枠の線
        MyLinePen = New Pen(Color.Black, 0.25F)
        '全体印刷項目のフォント設定
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 10, System.Drawing.FontStyle.Regular)

        ' Both label texts must parse as dates, or Date.Parse throws before anything is drawn.
        dtmStart = Date.Parse(frmKake.lblStart.Text)
        dtmEnd = Date.Parse(frmKake.lblEnd.Text)
        dtmStart = GetEiKoe(dtmStart, 0)
        dtmEnd = GetEiKoe(dtmEnd, 1)
        ' Gives one row per Kake entry with its amount, customer ID and name, and both ends of the
        ' delivery window are inclusive.
        Dim strSql As String = "select Kake.Money, Sales.ID ,Cust.Name " & _
                                " from Kake INNER JOIN Sales ON Kake.day = Sales.Day and kake.SKey = Sales.SKey" & _
                                " INNER JOIN Cust ON Sales.ID = Cust.ID" & _
                                " where (Sales.DeliEndTime >= @dtmStart)and(Sales.DeliEndTime <= @dtmEnd)"

        sqlCom.CommandText = strSql
        sqlCom.Parameters.Clear()
        sqlCom.Parameters.AddWithValue("@dtmStart", dtmStart)
        sqlCom.Parameters.AddWithValue("@dtmEnd", dtmEnd)

        ' dic sums Money per customer ID, and dic2 keeps the name from the first row seen for that
        ' ID, so every key in dic has a name in dic2.
        Dim dic As New Dictionary(Of Integer, Decimal)
        Dim dic2 As New Dictionary(Of Integer, String)


        Try
            pRS = sqlCom.ExecuteReader()
            If pRS.HasRows Then
                Do While pRS.Read()
                    lngHandle = pRS(1)
                    If dic.ContainsKey(lngHandle) Then
                        dic(lngHandle) += pRS(0)
                    Else
                        dic.Add(lngHandle, pRS(0))
                        dic2(lngHandle) = pRS(2)
                    End If

                Loop
            End If
        Catch ex As Exception
            ' StackFrame(1) names the method that called this one, which is appended to the error
            ' text.
            DB_Error(ex.Message + New System.Diagnostics.StackFrame(1).GetMethod().Name)
        Finally
            pRS.Close()
            sqlCom.Parameters.Clear()
        End Try

        ' y is the number of distinct customers, and x is the number of rows in one column, so a
        ' page holds x*2 = 64 rows.
        y = dic.Count
        x = 32

        ' Worked example: 130 customers give Int(129/64)+1 = 3 pages. No customers still give 1
        ' page, because Math.Max lifts y to 1.
        shtTotalPage = CShort(Int((Math.Max(y, 1) - 1) / (x * 2)) + 1) '総頁数

        ReDim shtpageNo(shtTotalPage)   '行頁
        ReDim shtpageEnd(shtTotalPage)  '行番号

        ' Element 0 of both arrays stays 0, so page 1 starts at row 1. With 130 customers, pages
        ' cover rows 1–64, 65–128 and 129–130.
        For i As Integer = 1 To shtTotalPage
            '開始行
            shtpageNo(i) = CShort(shtpageEnd(i - 1) + 1)
            '終了行
            If i = shtTotalPage Then
                shtpageEnd(i) = CShort(y)
            Else
                shtpageEnd(i) = CShort(x * 2 * i)
            End If
        Next

        Dim shtLine As Short
        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 11, System.Drawing.FontStyle.Regular)

        For Each v As KeyValuePair(Of Integer, Decimal) In dic
            lngCount += 1

            '該当頁の行だけ印刷する
            If lngCount >= shtpageNo(pPage) And lngCount <= shtpageEnd(pPage) Then

                ' shtLine counts the rows drawn on this page. Rows 1–32 go in the left column, and
                ' rows 33–64 move 96 units right and restart at the top.
                shtLine += 1S
                Dim stx As Single
                Dim sty As Single

                ' Rows are 7 units apart. Worked example: shtLine 33 gives sty = top+43, the same
                ' height as shtLine 1, but in the right column.
                If shtLine > x Then
                    stx = sngLeftMargin + 9S + 96S
                    sty = sngTopMargin + 7 * (shtLine - x - 1) + 43S
                Else
                    stx = sngLeftMargin + 9S
                    sty = sngTopMargin + 7 * (shtLine - 1) + 43S
                End If

                '項目の枠
                '顧客名
                rectProperty.X = stx
                rectProperty.Y = sty
                rectProperty.Width = 69
                rectProperty.Height = 4
                myText = dic2(v.Key)
                DrawText(g, myText, rectProperty, DrawTextAlignment.DRAW_LEFT)

                '合計額
                rectProperty.X = stx + 71
                rectProperty.Y = sty
                rectProperty.Width = 19
                rectProperty.Height = 4
                ' The doubled backslash puts one literal backslash before the grouped digits, so
                ' 1234567 prints as \1,234,567.
                myText = Format(v.Value, "\\#,#")
                DrawText(g, myText, rectProperty, DrawTextAlignment.DRAW_RIGHT)
            End If
        Next

        '総頁数
        myText = pPage & "/" & shtTotalPage
        ' The page counter reads as current page / total pages, for example 2/3.
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 185S, sngTopMargin + 10S)

        '取引先名/日時
        rectProperty.X = sngLeftMargin + 90S
        rectProperty.Y = sngTopMargin + 10S
        rectProperty.Width = 85
        rectProperty.Height = 5
        ' The shop name and today's date are right-aligned into an 85-unit box that ends near the
        ' page counter.
        myText = ShopData.Name & "     " & Format(Now, "yyyy/MM/dd")
        DrawText(g, myText, rectProperty, DrawTextAlignment.DRAW_RIGHT)

        'タイトル
        MyFont.Dispose()
        ' MyFont is a shared field, so each old font is disposed before a new one replaces it.
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 18, System.Drawing.FontStyle.Bold)
        myText = "掛売集計表"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 135S, sngTopMargin + 20S)

        '日付
        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 14, System.Drawing.FontStyle.Bold)
        myText = frmKake.lblDay.Text
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 20S, sngTopMargin + 20S)

        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 10, System.Drawing.FontStyle.Regular)
        ' Header cells are drawn once per column, and intX shifts the second set 96 units right to
        ' match the data columns.
        For intX As Integer = 0 To 1
            '項目の枠
            '顧客名
            rectProperty.X = sngLeftMargin + 8 + 96 * intX
            rectProperty.Y = sngTopMargin + 36
            rectProperty.Width = 71
            rectProperty.Height = 4
            g.FillRectangle(Brushes.LightGray, rectProperty)

            '合計額
            rectProperty.X = sngLeftMargin + 80 + 96 * intX
            rectProperty.Y = sngTopMargin + 36
            rectProperty.Width = 20
            rectProperty.Height = 4
            g.FillRectangle(Brushes.LightGray, rectProperty)

            myText = "顧客名"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 10S + 96S * intX, sngTopMargin + 36.3)
            myText = "合計額"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 87.8 + 96S * intX, sngTopMargin + 36.3)
        Next

        '枠
        g.DrawLine(MyLinePen, sngLeftMargin + 8S, sngTopMargin + 14, sngLeftMargin + 196, sngTopMargin + 14S)

        '線
        g.DrawLine(MyLinePen, sngLeftMargin + 8S, sngTopMargin + 33S, sngLeftMargin + 196S, sngTopMargin + 33S)
        ' This vertical line at 102 divides the two columns, running from the header rule at 33
        ' down to the bottom rule at 275.
        g.DrawLine(MyLinePen, sngLeftMargin + 102S, sngTopMargin + 33S, sngLeftMargin + 102S, sngTopMargin + 275S)
        g.DrawLine(MyLinePen, sngLeftMargin + 8S, sngTopMargin + 275S, sngLeftMargin + 196S, sngTopMargin + 275S)

        MyFont.Dispose()
        MyLinePen.Dispose()
        Return shtTotalPage

    End Function

    ''' <summary>
    ''' 未回収リスト
    ''' </summary>
    ''' <returns>総頁数</returns>
    Public Function CardDrawDC_OKE_LIST(ByVal g As Graphics, ByVal pPage As Short) As Short

        ' Draws one page of the listed sales and returns the total page count. The count depends
        ' only on the number of non-empty entries in pstrOkeList.
        Dim rectProperty As New RectangleF
        Dim lngHandle As Short
        Dim shtPageMax As Short
        Dim shtCount As Short           'データカウント
        Dim strSelect As String         'select文

        Dim strName As String           '名前の編集

        '枠の線
        MyLinePen = New Pen(Color.Black, 0.25F)
        '最大行数
        shtPageMax = 5 * 10

        Dim words() As String
        Dim str_sqlParams As String
        Dim str_Day As String
        Dim int_SKey As Integer

        shtCount = 0

        ' Each comma-separated entry holds an 8-character day followed by the SKey digits, so
        ' "DDDDDDDD15" gives day "DDDDDDDD" and SKey 15. Empty entries, such as one after a
        ' trailing comma, are skipped.
        words = Split(pstrOkeList, ",")
        sqlCom.Parameters.Clear()
        For i As Integer = 0 To UBound(words)
            If words(i) <> Nothing Then
                str_Day = Left(words(i), 8)
                int_SKey = CInt(Mid(words(i), 9))
                '伝票Noを出す
                str_sqlParams = str_sqlParams & "((Day = @Day" & i & ")and(SKey = " & int_SKey & "))or"
                sqlCom.Parameters.AddWithValue("@Day" & i, str_Day)
                shtCount += 1S
            End If
        Next

        ' This removes the final "or". If there is no non-empty entry, the string is empty and
        ' Left gets -2, which throws an ArgumentException.
        str_sqlParams = Left(str_sqlParams, Len(str_sqlParams) - 2)

        ' 50 rows fit on a page, so 120 entries give Int(119/50)+1 = 3 pages.
        shtTotalPage = CShort(Int((Math.Max(shtCount, 1S) - 1) / shtPageMax) + 1) '総頁数

        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 12, System.Drawing.FontStyle.Bold)
        myText = "未回収リスト  (" & shtCount & "件)"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 10S, sngTopMargin + 8S)

        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 11, System.Drawing.FontStyle.Regular)
        myText = Format(Now, "yyyy/MM/dd(ddd) HH:mm") & " 現在           " & pPage & "/" & shtTotalPage
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 125S, sngTopMargin + 8S)

        myText = "配達完了日時"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 10S, sngTopMargin + 18S)
        myText = "顧客名"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 41S, sngTopMargin + 18S)
        myText = "電話番号"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 82S, sngTopMargin + 18S)
        myText = "住所"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 108S, sngTopMargin + 18S)

        '表示したいフィールドを抽出するためのテーブル作成
        Dim strTable As String = "Sales INNER JOIN Cust ON Sales.ID = Cust.ID"

        '表示したいフィールドを設定する
        strSelect = "SELECT * FROM (SELECT ROW_NUMBER() OVER(ORDER BY Day,Skey) AS rownum,* FROM Sales WHERE" & str_sqlParams & ") AS " & strTable & _
                   " WHERE rownum BETWEEN " & shtPageMax * (pPage - 1) + 1 & " AND " & shtPageMax * pPage & " ORDER BY Day,Skey"
        ' The inner query numbers the matching Sales rows by Day and Skey and is then joined to
        ' Cust. The outer WHERE keeps rows 50*(pPage-1)+1 to 50*pPage, so page 2 gets rows 51–100.
        ' The @Day parameters added above are still attached here.
        sqlCom.CommandText = strSelect

        Try
            pRS = sqlCom.ExecuteReader()
            If pRS.HasRows Then
                Do While pRS.Read()

                    ' lngHandle counts the rows drawn on this page, and each row sits 5 units
                    ' lower. Row 1 lands at top+23, just under the rule drawn at 22.
                    lngHandle += 1S
                    ' If Name is blank, the kana reading is used, cut to 20 characters. Otherwise
                    ' Name is cut to 10 characters. Either way the honorific is added.
                    If pRS("Name") = Nothing Then
                        strName = Left(pRS("NameKana"), 20) & " 様"
                    Else
                        strName = Left(pRS("Name"), 10) & " 様"
                    End If

                    '配達日時
                    myText = Format(pRS("DeliEndTime"), "MM/dd (ddd) HH:mm") & "  " & strName
                    g.DrawString(myText, MyFont, System.Drawing.Brushes.Black, sngLeftMargin + 10S, sngTopMargin + lngHandle * 5 + 18S)
                    '電話番号
                    myText = pRS("Tel")
                    g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 82S, sngTopMargin + lngHandle * 5 + 18S)
                    '住所
                    myText = pRS("ShiKu") & pRS("Banchi") & pRS("Building")
                    g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 107S, sngTopMargin + lngHandle * 5 + 18S)

                Loop
            End If
        Catch ex As Exception
            DB_Error(ex.Message + New System.Diagnostics.StackFrame(1).GetMethod().Name)
        Finally
            pRS.Close()
            ' Clearing the parameters here means the next query built on sqlCom starts with no
            ' leftover @Day values.
            sqlCom.Parameters.Clear()
        End Try

        '枠の線
        g.DrawLine(MyLinePen, sngLeftMargin + 8S, sngTopMargin + 22S, sngLeftMargin + 196S, sngTopMargin + 22S)
        MyFont.Dispose()
        MyLinePen.Dispose()

        Return shtTotalPage
    End Function

End Module

''' <summary>
''' Declare binds each entry point in LTPKAPI.DLL on its first call, so the DLL must be on the
''' Windows loader search path by then, or the call throws DllNotFoundException. SKAPIGetUserData
''' writes its result into the byte array the caller allocates.
''' </summary>
Module modRockStar

    ''' <summary>
    ''' ロックスターを使えるようにする。
    ''' </summary>
    ''' <returns>0以外 は失敗</returns>
    Public Declare Function SKAPIInitialize Lib "LTPKAPI.DLL" () As Short

    ''' <summary>
    ''' ロックスターを使わなくする。
    ''' </summary>
    Public Declare Sub SKAPIClose Lib "LTPKAPI.DLL" ()
    ''' <summary>
    ''' SKAPIGetUserData : 一致チェックをして、ロックスターが受信したデータを取得する。
    ''' </summary>
    ''' <param name="DevelopID">開発者ID：20Byte (データを送った側と一致を調べる)</param>
    ''' <param name="readPwd">一致チェックパスワード(データを送った側と一致を調べる)</param>
    ''' <param name="buffer">取得した受信データ格納場所：2048Byte(strBuf)</param>
    ''' <returns>0以外:一致しないかデータがない。</returns>
    Public Declare Function SKAPIGetUserData Lib "LTPKAPI.DLL" (ByRef DevelopID As Guid, ByVal readPwd As Integer, ByVal buffer As Byte()) As Short

End Module
