' Draws a delivery note with an attached receipt onto an A5 page through System.Drawing, and
' supplies helpers that count Shift-JIS bytes and query the default printer's physical offsets.
' CardDrawDC_Nohin_A5 is called once per page with that page's Graphics. It first splits up to 50
' order lines into one or two pages, then draws the header, item rows and discounts, and then the
' totals and receipt block, except on page 1 of a two-page note. It returns the page count it
' computed. Font, pen and text buffer are module fields that each call recreates and disposes, and
' every position is an offset from sngLeftMargin and sngTopMargin, which are read but not assigned
' in this file.
Imports System.Drawing.Drawing2D

Partial Module tukPrint
    ''' <summary>
    ''' Shared font used by every DrawString call; each size change disposes the previous instance
    ''' before creating the next, and the drawing routine disposes the last one before returning.
    ''' </summary>
    Private MyFont As System.Drawing.Font
    ''' <summary>
    ''' Line pen created at the start of each CardDrawDC_Nohin_A5 call and disposed at its end.
    ''' </summary>
    Private MyLinePen As Pen
    Private crossBrush As HatchBrush
    Public shtTotalPage As Short
    Public pstrOkeList As String

    ''' <summary>
    ''' Scratch buffer for the next draw call's text; it is overwritten before every use.
    ''' </summary>
    Private myText As String
    ''' <summary>
    ''' These values match the Win32 DrawText format flags and GetDeviceCaps index constants; of
    ''' them, only PHYSICALOFFSETX and PHYSICALOFFSETY are passed to GetDeviceCaps in this file.
    ''' </summary>
    Public Const DT_LEFT As Integer = &H0
    Public Const DT_CENTER As Integer = &H1
	Public Const DT_RIGHT As Integer = &H2
	Public Const DT_WORDBREAK As Integer = &H10
	Public Const LOGPIXELSX As Integer = 88
	Public Const VERTSIZE As Integer = 6
	Public Const HORZRES As Integer = 8
	Public Const VERTRES As Integer = 10
	Public Const BITSPIXEL As Integer = 12
	Public Const PLANES As Integer = 14
	Public Const PHYSICALHEIGHT As Short = 111
	Public Const PHYSICALWIDTH As Short = 110
	Public Const PHYSICALOFFSETX As Short = 112
	Public Const PHYSICALOFFSETY As Short = 113

	Private sngBai As Single
	Private sngFBai As Single

	Public pshtNohinGoodsNo As Short
	''' <summary>
	''' Offsets added to every coordinate the note draws, so the whole layout shifts together when
	''' they change.
	''' </summary>
	Public sngLeftMargin As Single, sngTopMargin As Single

    Public Declare Function GetEnhMetaFile Lib "gdi32" Alias "GetEnhMetaFileA" (ByVal MetaFileName As String) As Integer
    Public Declare Function GetDC Lib "user32" (ByVal hwnd As Integer) As Integer
    Public Declare Function ReleaseDC Lib "user32" (ByVal hwnd As Integer, ByVal hDC As Integer) As Integer
    Public Declare Function GetDeviceCaps Lib "gdi32" (ByVal hDC As Integer, ByVal nIndex As Integer) As Integer

    ''' <summary>
    ''' Counts bytes as code page 932 (Shift-JIS) encodes them, so half-width characters count 1 and
    ''' full-width characters count 2; e.g. "AB" gives 2 and two full-width kana give 4. In VB a
    ''' String compared to Nothing is also equal when empty, so both cases return 0.
    ''' </summary>
    Public Function LenApi(ByVal tx As String) As Integer
        If tx = Nothing Then Return 0
        Return System.Text.Encoding.GetEncoding(932).GetByteCount(tx)
    End Function

    '20180627 tukP
    ''' <summary>
    ''' プリンタの余白を取得する
    ''' </summary>
    ''' <remarks>より正確な値を取得するため、Graphicsを使用</remarks>
    Function PrinterLeftMargin() As Short
        ' PrinterDef用PrintDocument
        Dim pd As New System.Drawing.Printing.PrintDocument

        ' Graphicsオブジェクトを取得
        Dim g As Graphics = pd.PrinterSettings.CreateMeasurementGraphics
        ' GetHdc returns an IntPtr; it is narrowed to Integer to match the GetDeviceCaps
        ' declaration.
        Dim hDC As Integer = CType(g.GetHdc, Integer)

        ' PHYSICALOFFSETX is the unprintable left edge in device pixels; it is scaled by 25.4 /
        ' pshtScreenDPI, and the Short return rounds the result, e.g. 100 pixels with
        ' pshtScreenDPI 600 gives 4.23, returned as 4.
        Return GetDeviceCaps(hDC, PHYSICALOFFSETX) * 25.4 / pshtScreenDPI

    End Function

    Function PrinterTopMargin() As Short
        ' PrinterDef用PrintDocument
        Dim pd As New System.Drawing.Printing.PrintDocument

        ' Graphicsオブジェクトを取得
        Dim g As Graphics = pd.PrinterSettings.CreateMeasurementGraphics
        Dim hDC As Integer = CType(g.GetHdc, Integer)

        ' Same scaling as PrinterLeftMargin, applied to the top edge through PHYSICALOFFSETY.
        Return GetDeviceCaps(hDC, PHYSICALOFFSETY) * 25.4 / pshtScreenDPI

    End Function

    ''' <summary>
    ''' Draws page pPage of the note for the current SalesData, CustomerData and ShopData and
    ''' returns the page count: 1 or 2, or 0 when Goods(1) is empty, because the counting loop exits
    ''' before assigning it. pPage indexes the page-range arrays, so it is expected to be 1 or 2.
    ''' </summary>
    Function CardDrawDC_Nohin_A5(ByVal g As System.Drawing.Graphics, ByVal pPage As Short) As Short
        '納品書印刷（A5ハガキ印刷）

        Dim MyRect As RectangleF
        MyLinePen = New Pen(Color.Black, 0.25)
        Dim i As Short, s As Short, w As Short
        Dim shtLine As Short                         '印刷行数
        Dim shtKariP As Short
        Dim shtWarningF As Short
        Dim pshtTotalPage As Short                   '総ページ数

        ' Indexes 1 and 2 hold the page 1 and page 2 item ranges and index 0 is not used; page 2
        ' ends at 50, and its start is set only when the note splits.
        Dim shtLdetailNumRelation(2) As Short        'ページ毎の開始行
        Dim shtRdetailNumRelation(2) As Short        'ページ毎の最終行

        Dim decGokei As Decimal                      '合計金額(消費税含まない)()
        Dim decTax As Decimal                        '消費税
        Dim decOtsuri As Decimal                     '内金（おつり）
        Dim decSeikyu As Decimal                     'ご請求額
        Dim m_mstrMenuName As String                   '商品名作業用
        Dim shtGokeiNum As Short                     '合計数量
        Dim m_mstrMenuSubName As String                '商品オプション名作業用
        Dim shtInstruction As Short                  '特記事項

        '-----------------------------
        '表示行数調整
        '-----------------------------

        shtLine = 0
        shtInstruction = 0

        shtLdetailNumRelation(1) = 1
        shtRdetailNumRelation(1) = 50
        shtRdetailNumRelation(2) = 50

        ' Each item costs one line, plus one more when its name and option exceed 43 Shift-JIS
        ' bytes. Once the count reaches 21, the current item closes page 1 and the next item
        ' starts page 2. E.g. 19 short items followed by a long 20th give counts 19 and 21, so
        ' page 1 holds items 1 to 20. Counting stops at the first empty Goods entry.
        For i = 1 To 50
            '印刷行数をカウント
            If SalesData.Goods(i) <> Nothing Then shtLine = shtLine + 1 Else Exit For

            '商品オプション((なし))は印字しない
            m_mstrMenuSubName = Replace(SalesData.MenuSub(i), "（なし）", "")
            If LenApi(SalesData.Goods(i) & m_mstrMenuSubName) > 43 Then shtLine = shtLine + 1
            '商品（商品オプション）の総合バイト数が43を超える場合、行数が２行であるとして計算
            If shtLine >= 21 Then    '2ページ目
                pshtTotalPage = 2
                shtRdetailNumRelation(1) = i
                shtLdetailNumRelation(2) = i + 1
                Exit For
            Else
                pshtTotalPage = 1
            End If
        Next
        ' 図面設定
        FigSet(g)

        '-----------------
        '帳票ヘッダー印字
        '-----------------

        If pOtameshi = True Then g.DrawImage(frmPreview.imgUsa.Image, 40, 120)

        '1）商品注文日時
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 10, FontStyle.Regular)
        myText = "受付日時： " & Format(SalesData.ComeTime, "yyyy/MM/dd HH:mm")
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 95, sngTopMargin + 9.5)

        '2）指定日時
        If SalesData.YoTime > Date.Parse("2002/1/1") Then
            myText = "指定日時： " & Format(SalesData.YoTime, "yyyy/MM/dd HH:mm")
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 95, sngTopMargin + 13)
        End If
        '3）宛先施設名
        If SalesData.Sitei = "（なし）" Then
            myText = CustomerData.ShiKu & CustomerData.Banchi & " " & CustomerData.Building
        Else
            myText = SalesData.Sitei   '宛先の施設名
        End If
        MyRect.X = sngLeftMargin + 12 'x    'X座標設定
        MyRect.Y = sngTopMargin + 12 'y    'Y座標設定
        MyRect.Width = 83 'width  '幅設定
        MyRect.Height = 7 'height 'ボックスの高さ
        ' DrawText's last argument is always 0 or 2 in this method, the same values as DT_LEFT and
        ' DT_RIGHT.
        DrawText(g, myText, MyRect, 0)

        'TEL
        myText = SalesData.Tel
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 16, sngTopMargin + 24.5)
        'ご利用ありがとうございました。
        myText = "ご利用ありがとうございました。" & vbCrLf & "今後ともよろしくお願いいたします。"
        MyRect.X = sngLeftMargin + 85    'X座標設定
        MyRect.Y = sngTopMargin + 26     'Y座標設定
        MyRect.Width = 81 + 3   '幅設定
        MyRect.Height = 65   'ボックスの高さ
        DrawText(g, myText, MyRect, 0)

        'infoテキスト印刷
        If ShopData.Info <> Nothing Then
            myText = ShopData.Info
        Else
            myText = " "
        End If
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 12, sngTopMargin + 35)

        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5, FontStyle.Regular)
        ' s and w select this page's item range; page 2 runs from its start toward index 50 unless
        ' a quantity of 0 ends it sooner.
        s = shtLdetailNumRelation(pPage)
        w = shtRdetailNumRelation(pPage)

        '4）商品リスト
        For i = s To w
            myText = SalesData.Goods(i)

            ' The first item with quantity 0 ends the list on this page.
            If SalesData.Num(i) = 0 Then             '数量0
                Exit For                             '以降は印字しない
            Else
                ' This per-row count does not reach the printout, because the totals section
                ' resets shtGokeiNum before computing the real quantity.
                shtGokeiNum = shtGokeiNum + 1        '合計数算出用
                shtKariP = shtKariP + 1              '実印字行番号
                ' A trailing "@" prints indented by a full-width space, without the "@". Only the
                ' printed copy changes; SalesData.Goods keeps the "@" for the quantity total below.
                m_mstrMenuName = SalesData.Goods(i)
                If Right(m_mstrMenuName, 1) = "@" Then m_mstrMenuName = "　" & Left(m_mstrMenuName, Len(m_mstrMenuName) - 1)
                If SalesData.MenuSub(i) = "（なし）" Then    '商品オプション((なし))は印字しない
                    myText = m_mstrMenuName
                Else
                    myText = m_mstrMenuName & "（" & SalesData.MenuSub(i) & "）"
                End If

                MyRect.X = sngLeftMargin + 29    'X座標設定
                MyRect.Y = sngTopMargin + 43 + (shtKariP + shtWarningF) * 4.5 'Y座標設定
                MyRect.Width = 92 '幅設定
                MyRect.Height = 8 'ボックスの高さ
                DrawText(g, myText, MyRect, 0)

                myText = SalesData.Num(i)                '数量
                MyRect.X = sngLeftMargin + 4.1 'X座標設定
                MyRect.Y = sngTopMargin + 43 + (shtKariP + shtWarningF) * 4.5   'Y座標設定
                MyRect.Width = 16 '幅設定
                MyRect.Height = 4 'ボックスの高さ
                DrawText(g, myText, MyRect, 2)

                ' The line amount is unit price times quantity. In the format, \\ emits a literal
                ' backslash and #,0 groups thousands, e.g. price 1200 with quantity 3 prints
                ' \3,600.
                myText = Format(SalesData.Money(i) * SalesData.Num(i), "\\#,0") '計算
                MyRect.X = sngLeftMargin + 115 'X座標設定
                MyRect.Y = sngTopMargin + 43 + (shtKariP + shtWarningF) * 4.5 'Y座標設定
                MyRect.Width = 21.5 '幅設定
                MyRect.Height = 4   'ボックスの高さ
                DrawText(g, myText, MyRect, 2)

                '商品オプション((なし))は印字しない
                m_mstrMenuSubName = Replace(SalesData.MenuSub(i), "（なし）", "")
                '商品（商品オプション）の総合バイト数が43を超える場合、行数が２行であるとして計算
                If LenApi(SalesData.Goods(i) & m_mstrMenuSubName) > 43 Then shtWarningF = shtWarningF + 1
            End If
        Next

        'a)サービス割引
        If SalesData.Wari < 0 And pPage = pshtTotalPage Then
            ' The percentage is shown only when WariPar is positive.
            If SalesData.WariPar > 0 Then
                myText = "サービス割引（" & SalesData.WariPar & "%）"
            Else
                myText = "サービス割引"
            End If

            MyRect.X = sngLeftMargin + 29    'X座標設定
            MyRect.Y = sngTopMargin + 43 + (shtKariP + shtWarningF + 1) * 4.5 'Y座標設定
            MyRect.Width = 92     '幅設定
            MyRect.Height = 4     'ボックスの高さ
            DrawText(g, myText, MyRect, 0)

            myText = Format(SalesData.Wari, "\\#,0") '計算
            MyRect.X = sngLeftMargin + 115 'X座標設定
            MyRect.Y = sngTopMargin + 43 + (shtKariP + shtWarningF + 1) * 4.5 'Y座標設定
            MyRect.Width = 21.5 '幅設定
            MyRect.Height = 4   'ボックスの高さ
            DrawText(g, myText, MyRect, 2)
            shtKariP = shtKariP + 1
        End If

        'b)ポイント割引
        If SalesData.WariPo < 0 And pPage = pshtTotalPage Then
            myText = "ポイント割引"

            MyRect.X = sngLeftMargin + 29  'X座標設定
            MyRect.Y = sngTopMargin + 43 + (shtKariP + shtWarningF + 1) * 4.5 'Y座標設定
            MyRect.Width = 92    '幅設定
            MyRect.Height = 4   'ボックスの高さ
            DrawText(g, myText, MyRect, 0)

            myText = Format(SalesData.WariPo, "\\#,0") '計算
            MyRect.X = sngLeftMargin + 115 'X座標設定
            MyRect.Y = sngTopMargin + 43 + (shtKariP + shtWarningF + 1) * 4.5 'Y座標設定
            MyRect.Width = 21.5 '幅設定
            MyRect.Height = 4 'ボックスの高さ
            DrawText(g, myText, MyRect, 2)
        End If

        'ETCをフッターに印字したい場合の処理
        If CBool(GetSetting("Deli_taro", "SET", "NOHIN_ETC", CStr(False))) = True And pPage = pshtTotalPage Then
            MyRect.X = sngLeftMargin + 12  'X座標設定
            MyRect.Y = sngTopMargin + 43 + 92 'Y座標設定
            MyRect.Width = 128    '幅設定
            MyRect.Height = 4     'ボックスの高さ
            myText = CustomerData.Etc
            DrawText(g, myText, MyRect, 2)
        End If

        'ポイント制度使用設定かつ、ポイントがある顧客の場合、ポイント残高印字
        If ShopData.S_P_Use = "1" And CustomerData.Poi >= 0 Then
            MyRect.X = sngLeftMargin + 12   'X座標設定
            MyRect.Y = sngTopMargin + 29 'Y座標設定
            MyRect.Width = 66    '幅設定
            MyRect.Height = 5   'ボックスの高さ
            g.FillRectangle(System.Drawing.Brushes.LightGray, MyRect)
            myText = "累積ﾎﾟｲﾝﾄ：" & CustomerData.Poi & "、獲得ﾎﾟｲﾝﾄ：" & Point_Sum()
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 14, sngTopMargin + 29.5)
        End If

        '5）項目
        'A)数量の項目表示
        MyRect.X = sngLeftMargin + 12  'X座標設定
        MyRect.Y = sngTopMargin + 42 'Y座標設定
        MyRect.Width = 13   '幅設定
        MyRect.Height = 4.5 'ボックスの高さ
        g.FillRectangle(System.Drawing.Brushes.LightGray, MyRect)
        'b)商品の項目表示
        MyRect.X = sngLeftMargin + 27 'X座標設定
        MyRect.Y = sngTopMargin + 42 'Y座標設定
        MyRect.Width = 94     '幅設定
        MyRect.Height = 4.5   'ボックスの高さ
        g.FillRectangle(System.Drawing.Brushes.LightGray, MyRect)
        'c)金額の項目表示
        MyRect.X = sngLeftMargin + 123  'X座標設定
        MyRect.Y = sngTopMargin + 42 'Y座標設定
        MyRect.Width = 13 '幅設定
        MyRect.Height = 4.5 'ボックスの高さ
        g.FillRectangle(System.Drawing.Brushes.LightGray, MyRect)
        '商品
        myText = "商品名"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 32, sngTopMargin + 42.4)
        '数量
        myText = "数量"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 14, sngTopMargin + 42.4)
        '金額
        myText = "金額"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 126, sngTopMargin + 42.4)

        '--------------
        '領収証領収
        '--------------
        '宛先
        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 13, FontStyle.Regular)
        ' Name compared with Nothing is also equal when Name is empty, so a blank name falls back
        ' to the kana reading.
        If CustomerData.Name = Nothing Then
            myText = CustomerData.NameKana & " 様"
        Else
            myText = CustomerData.Name & " 様"                          '顧客(必須)
        End If
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 15, sngTopMargin + 19.5)
        '納品書
        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 18, FontStyle.Regular)
        myText = "納品書"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 98, sngTopMargin + 18)

        ' On page 1 of a two-page note, the totals and receipt are skipped and control jumps to
        ' the rules and points guide; with a count of 1 or 0 they print on this page.
        If pPage = 1 And pshtTotalPage = 2 Then GoTo PAGE_SKIP

        '------------------
        '領収内容集計処理
        '------------------
        decGokei = 0
        shtGokeiNum = 0
        For i = 1 To 50
            If SalesData.Goods(i) = Nothing Then
                Exit For
            Else
                decGokei = decGokei + (SalesData.Money(i) * SalesData.Num(i))
                ' The quantity total counts only items with a positive price whose name lacks the
                ' trailing @.
                If SalesData.Money(i) > 0 And Right(SalesData.Goods(i), 1) <> "@" Then shtGokeiNum = shtGokeiNum + SalesData.Num(i)
            End If
        Next
        decGokei = decGokei + SalesData.Wari + SalesData.WariPo

        ' With TaxView 0, tax is added on top: Int(sum * rate / 100), e.g. 1000 at rate 8 gives 80
        ' and a bill of 1080. Otherwise the tax is taken out of the sum: Int(sum * rate / (100 +
        ' rate)), e.g. 1080 at 8 gives 80, and the bill stays 1080. Int rounds toward negative
        ' infinity.
        If ShopData.TaxView = 0 Then
            decTax = Int(decGokei * ShopData.Tax / 100)
            decOtsuri = decGokei + decTax
        Else
            decTax = Int(decGokei * (ShopData.Tax / (100 + ShopData.Tax)))
            decOtsuri = decGokei
        End If

        decSeikyu = decOtsuri

        'a)会社名
        '＊領収の下に施設名
        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 13, FontStyle.Regular)
        myText = ShopData.Name
        MyRect.X = sngLeftMargin + 50  'X座標設定
        MyRect.Y = sngTopMargin + 183 'Y座標設定
        MyRect.Width = 85   '幅設定
        MyRect.Height = 27 'ボックスの高さ
        ' Shop name, postal code, address and telephone print only while the SHOPPRI setting reads
        ' 0.
        If CDbl(GetSetting("Deli_taro", "SET", "SHOPPRI", CStr(0))) = 0 Then DrawText(g, myText, MyRect, 2)


        'b)当月請求額
        'タイトル罫線
        MyRect.X = sngLeftMargin + 50 'X座標設定
        MyRect.Y = sngTopMargin + 140 'Y座標設定
        MyRect.Width = 12 '幅設定
        MyRect.Height = 4.5  'ボックスの高さ
        g.FillRectangle(System.Drawing.Brushes.LightGray, MyRect)
        MyRect.X = sngLeftMargin + 63 'X座標設定
        MyRect.Y = sngTopMargin + 140 'Y座標設定
        MyRect.Width = 23  '幅設定
        MyRect.Height = 4.5  'ボックスの高さ
        g.FillRectangle(System.Drawing.Brushes.LightGray, MyRect)
        MyRect.X = sngLeftMargin + 87 'X座標設定
        MyRect.Y = sngTopMargin + 140 'Y座標設定
        MyRect.Width = 21 '幅設定
        MyRect.Height = 4.5  'ボックスの高さ
        g.FillRectangle(System.Drawing.Brushes.LightGray, MyRect)
        MyRect.X = sngLeftMargin + 110 'X座標設定
        MyRect.Y = sngTopMargin + 140 'Y座標設定
        MyRect.Width = 26 '幅設定
        MyRect.Height = 4.5  'ボックスの高さ
        g.FillRectangle(System.Drawing.Brushes.LightGray, MyRect)
        'タイトル文字
        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5, FontStyle.Regular)
        '数量
        myText = "数量"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 52, sngTopMargin + 140.4)
        '金額
        myText = "金額"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 76, sngTopMargin + 140.4)
        'ご請求額
        If ShopData.TaxView = 0 Then
            myText = "消費税"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 92, sngTopMargin + 140.4)
        Else
            myText = "（消費税）"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 89.8, sngTopMargin + 140.4)
        End If
        myText = "ご請求額"
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 118, sngTopMargin + 140.4)
        '各項目内訳
        'a)数量
        MyRect.X = sngLeftMargin + 45  'X座標設定
        MyRect.Y = sngTopMargin + 145   'Y座標設定
        MyRect.Width = 14   '幅設定
        MyRect.Height = 5  'ボックスの高さ
        myText = shtGokeiNum
        DrawText(g, myText, MyRect, 2)
        'b)金額
        MyRect.X = sngLeftMargin + 57  'X座標設定
        MyRect.Y = sngTopMargin + 145   'Y座標設定
        MyRect.Width = 28   '幅設定
        MyRect.Height = 5  'ボックスの高さ
        myText = Format(decGokei, "\\#,0") '計算
        DrawText(g, myText, MyRect, 2)
        'c)消費税
        MyRect.X = sngLeftMargin + 87   'X座標設定
        MyRect.Y = sngTopMargin + 145  'Y座標設定
        MyRect.Width = 18    '幅設定
        MyRect.Height = 5   'ボックスの高さ
        ' When tax is inside the sum, both its caption and its amount are wrapped in parentheses,
        ' because it is not added to the billed amount.
        If ShopData.TaxView = 0 Then
            myText = Format(decTax, "\\#,0") '計算
        Else
            myText = Format(decTax, "(\\#,0)") '計算
        End If
        DrawText(g, myText, MyRect, 2)
        'd)ご請求額
        MyRect.X = sngLeftMargin + 110  'X座標設定
        MyRect.Y = sngTopMargin + 145  'Y座標設定
        MyRect.Width = 25   '幅設定
        MyRect.Height = 5   'ボックスの高さ
        myText = Format(decSeikyu, "\\#,0") '計算
        DrawText(g, myText, MyRect, 2)
        '----------------------------------------------
        '納期 '---------------------------------納期↓
        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 10, FontStyle.Regular)

        ' DateDiff counts calendar-day boundaries from now to YoTime; a value of 0 or more prints
        ' YoTime as a long date, and otherwise today's date is printed.
        If DateDiff(DateInterval.Day, Date.Parse(CStr(Now)), SalesData.YoTime) >= 0 Then
            myText = Format(SalesData.YoTime, "Long Date")
        Else
            myText = Format(Now, "Long Date")
        End If

        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 110, sngTopMargin + 154)
        'No.
        myText = "No." & Right(SalesData.Day, 4) & Format(SalesData.Skey, "000")
        g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 117.3, sngTopMargin + 158)
        'TNo.
        If ShopData.Tno <> Nothing Then
            myText = ShopData.Tno
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 119.1 - 9.84, sngTopMargin + 162)
        End If

        ' Kake 0 prints the full receipt; any other value prints a deferred-payment line instead.
        If SalesData.Kake = 0 Then '１（現金以外の場合　ひとまず、全て現金）
            '領収証
            MyFont.Dispose()
            MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 16, FontStyle.Bold)
            myText = "領収証"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 15, sngTopMargin + 154)
            '＊金額
            MyFont.Dispose()
            MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 14, FontStyle.Bold)
            ' The trailing - is a literal suffix, e.g. 1080 prints as \1,080-.
            myText = Format(decSeikyu, "\\#,0-")
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 66, sngTopMargin + 163)
            '＊様

            MyFont.Dispose()
            MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 13, FontStyle.Regular)
            myText = "様"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 94, sngTopMargin + 155)
            ' (レジストリから取得)
            If GetSetting("Deli_taro", "SET", "RECEIPT", "0") = "1" Then
                If CustomerData.Name <> Nothing Then
                    myText = CustomerData.Name
                Else
                    myText = CustomerData.NameKana
                End If '納品書送り状に顧客  必須
                MyRect.X = sngLeftMargin + 44    'X座標設定
                MyRect.Y = sngTopMargin + 155 'Y座標設定
                MyRect.Width = 48   '幅設定
                MyRect.Height = 4.8 'ボックスの高さ
                DrawText(g, myText, MyRect, 0)
            End If
            '但し
            MyFont.Dispose()
            MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 10, FontStyle.Regular)
            myText = "但し"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 42, sngTopMargin + 170)
            '上記正に領収いたしました
            myText = "上記正に領収いたしました"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 27, sngTopMargin + 178)
            '担当
            myText = "担当："
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 30, sngTopMargin + 185)
            'b)項目見出し（領収の部分にかぶさっている）（内金）
            myText = "金額"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 38, sngTopMargin + 164)
        Else
            myText = "[商品代金は後日、ご清算させていただきます]"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 15, sngTopMargin + 162)
        End If

        '店名
        'a)郵便番号
        myText = "〒" & Left(ShopData.Zip, 3) & "-" & Mid(ShopData.Zip, 4, 4)
        If CDbl(GetSetting("Deli_taro", "SET", "SHOPPRI", CStr(0))) = 0 Then g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 80, sngTopMargin + 172)
        'b)住所(横文字化)
        myText = ShopData.Address
        MyRect.X = sngLeftMargin + 75  'X座標設定
        MyRect.Y = sngTopMargin + 176 'Y座標設定
        MyRect.Width = 60 '幅設定
        MyRect.Height = 24  'ボックスの高さ
        If CDbl(GetSetting("Deli_taro", "SET", "SHOPPRI", CStr(0))) = 0 Then DrawText(g, myText, MyRect, 2)
        'c)TEL.FAX
        MyRect.X = sngLeftMargin + 90  'X座標設定
        MyRect.Y = sngTopMargin + 188 'Y座標設定
        MyRect.Width = 45    '幅設定
        MyRect.Height = 7  'ボックスの高さ
        myText = "TEL: " & ShopData.Tel(0) & "-" & ShopData.Tel(1) & "-" & ShopData.Tel(2)
        If CDbl(GetSetting("Deli_taro", "SET", "SHOPPRI", CStr(0))) = 0 Then DrawText(g, myText, MyRect, 2)

        '＊＊＊お釣り
        g.DrawString(GetOtsuriString(decSeikyu, True), MyFont, Brushes.Black, sngLeftMargin + 10, sngTopMargin + 139)
        ' The two underlines below the receipt name and amount are drawn only for the receipt
        ' layout.
        If SalesData.Kake = 0 Then
            '下罫線
            g.DrawLine(MyLinePen, sngLeftMargin + 42, sngTopMargin + 160, sngLeftMargin + 100, sngTopMargin + 160)
            g.DrawLine(MyLinePen, sngLeftMargin + 35, sngTopMargin + 168, sngLeftMargin + 105, sngTopMargin + 168)
        End If
' Every page, including page 1 of two, gets the rules at 40 and 151 and may get the points guide.
PAGE_SKIP:
        'L字型罫線
        g.DrawLine(MyLinePen, sngLeftMargin + 10, sngTopMargin + 40, sngLeftMargin + 138, sngTopMargin + 40)
        g.DrawLine(MyLinePen, sngLeftMargin + 10, sngTopMargin + 151, sngLeftMargin + 138, sngTopMargin + 151)

        MyFont.Dispose()
        MyFont = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.5, FontStyle.Regular)
        'ポイント制度使用設定かつ、ポイントがある顧客で、商品が14件未満の場合、ポイントシステムの案内を印字
        If ShopData.S_P_Use = "1" And CustomerData.Poi >= 0 And SalesData.Goods(14) = Nothing Then

            myText = "★ポイントシステムのご案内★"
            g.DrawString(myText, MyFont, Brushes.Black, sngLeftMargin + 15, sngTopMargin + 108)

            '有効期限取得
            Dim dtKigen As Date, stName As String, m_clsShop As clsShop

            ' The expiry is the customer's last order day plus S_Kigen months.
            dtKigen = DateAdd(DateInterval.Month, CDbl(ShopData.S_Kigen), CustomerData.LastDay)
            '顧客　set
            If CustomerData.Name = Nothing Then
                stName = CustomerData.NameKana & " 様"
            Else
                stName = CustomerData.Name & " 様"                          '顧客(必須)
            End If

            'ポイント扱いshop set
            m_clsShop = ShopData
            myText = "お買い上げ" & m_clsShop.S_per_En & "円（消費税を除く）ごとに" & m_clsShop.S_Point & "ポイント進呈！" & vbCrLf &
                m_clsShop.S_Point_Back & "ポイントごとに次回お買い上げより" & m_clsShop.S_En_back & "円割引させていただきます。" & vbCrLf &
                "注文時にポイント割引を使用する旨をお伝え下さい。" & vbCrLf &
                "ポイントの有効期限は、最終ご注文日から" & m_clsShop.S_Kigen & "ヶ月間です。" & vbCrLf &
                "最終ご注文日から" & m_clsShop.S_Kigen & "ヶ月間ご利用のない場合は、累積ポイントが無効になります。" & vbCrLf &
                stName & "の有効期限は" & Format(dtKigen, "Long Date") & "です。"
            m_clsShop = Nothing
            MyRect.X = sngLeftMargin + 18 'X座標設定
            MyRect.Y = sngTopMargin + 112.5 'Y座標設定
            MyRect.Width = 122 '幅設定
            MyRect.Height = 27.5   'ボックスの高さ
            DrawText(g, myText, MyRect, 0)
        End If
        ' The last font and the pen are disposed here, so both must be recreated before any
        ' further drawing.
        MyFont.Dispose()
        MyLinePen.Dispose()
        Return pshtTotalPage
    End Function

End Module
