Option Explicit On

''' <summary>
''' レシートプリンターで今の注文 (SalesData/CustomerData/ShopData) を印刷する。
''' 納品書 (お客様用) と売上伝票 (控用・配達用) を詳細設定の RP の値 (部数、顧客備考、ロゴ、メモ欄) で、
''' 用紙の幅は frmRPSyokei の RP/WIDTH で印刷する。SET/PRINT が "0" のときはダイアログとして開き、プリンターを選ぶ。
''' </summary>
Friend Class frmPrinterR
    Inherits System.Windows.Forms.Form

    Friend WithEvents pdRec As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Filled by Load, one entry per printed page, so its length is the page count of a job.
    ''' </summary>
    Friend shtKinds As New List(Of Short)           '印刷する伝票の並び (0:納品書 1:売上伝票)
    Private shtPage As Short
    Private imgRogo As Image
    Private sngWidth As Single, sngHeight As Single '用紙の幅と長さ(mm)

    ''' <summary>
    ''' Public so the form can be loaded without being shown. It must run before Go_Print, since it
    ''' creates pdRec, fills the printer list and computes the paper length.
    ''' </summary>
    Public Sub frmPrinterR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        pdRec = New System.Drawing.Printing.PrintDocument
        cboPrinter.Items.Clear()
        For Each strName As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            cboPrinter.Items.Add(strName)
        Next
        cboPrinter.SelectedItem = pdRec.PrinterSettings.PrinterName

        shtKinds.Clear()
        If GetSetting("Deli_taro", "RP", "NOHIN", "0") = "1" Then
            ' All copies of the delivery slip come before all copies of the sales slip. With NOHIN
            ' on and COPY0 = 2, and URI on and COPY1 = 1, shtKinds is 0, 0, 1 and three pages
            ' print.
            For i = 1 To CInt(GetSetting("Deli_taro", "RP", "COPY0", "1")) : shtKinds.Add(0) : Next
        End If
        If GetSetting("Deli_taro", "RP", "URI", "0") = "1" Then
            For i = 1 To CInt(GetSetting("Deli_taro", "RP", "COPY1", "1")) : shtKinds.Add(1) : Next
        End If

        ' ロゴ: 2 はビットマップファイル。1 (TMFLogo) はプリンターに登録したロゴで、プリンター自身が出す
        imgRogo = Nothing
        ' Only mode 2 with an existing file loads an image. Any other mode or a missing file
        ' leaves no logo, and its height then counts as 0.
        If GetSetting("Deli_taro", "RP", "ROGO", "0") = "2" And IO.File.Exists(GetSetting("Deli_taro", "RP", "ROGOPASS", "")) Then
            imgRogo = Image.FromFile(GetSetting("Deli_taro", "RP", "ROGOPASS", ""))
        End If

        ' sngWidth must be set before the height, because RogoHeight scales the logo to the width.
        sngWidth = CSng(GetSetting("Deli_taro", "RP", "WIDTH", "80"))
        ' One paper length serves every page, sized for the longer of the two slip kinds: 20 mm of
        ' margin and title, 4.5 mm per line, plus the logo. With 30 lines and no logo the page is
        ' 155 mm long.
        sngHeight = 20 + 4.5F * Math.Max(RecLines(0).Count, RecLines(1).Count) + RogoHeight()
    End Sub

    Public Sub Go_Print()
        If shtKinds.Count = 0 Then Exit Sub
        If cboPrinter.Text <> "" Then pdRec.PrinterSettings.PrinterName = cboPrinter.Text
        ' PaperSize takes hundredths of an inch, so millimetres are divided by 0.254: 80 mm
        ' becomes 315 and 155 mm becomes 610.
        pdRec.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("Receipt", CInt(sngWidth / 0.254), CInt(sngHeight / 0.254))
        pdRec.Print()
    End Sub

    Private Function RogoHeight() As Single
        If imgRogo Is Nothing Then Return 0
        ' The logo fills the printable width (paper width less 3 mm each side) at its own aspect
        ' ratio, plus 2 mm of space. For 80 mm paper and an image twice as wide as tall this gives
        ' 74 / 2 + 2 = 39 mm.
        Return (sngWidth - 6) * imgRogo.Height / imgRogo.Width + 2
    End Function

    ''' <summary>伝票の行 (左の文字, 右寄せの金額)。"-" は罫線、"_" はメモを書く下線。</summary>
    Private Function RecLines(ByVal shtKind As Short) As List(Of String())
        Dim lst As New List(Of String())
        Dim decKei, decTax As Decimal
        Dim strGoods As String
        Dim i As Integer

        ' The first entry is always the title; DrawReceipt draws it centred in the large font and
        ' starts the body from the second entry.
        lst.Add(New String() {IIf(shtKind = 0, "納品書", "売上伝票"), ""})
        ' The shop name, address and phone are printed only while SET/SHOPPRI is 0.
        If CDbl(GetSetting("Deli_taro", "SET", "SHOPPRI", CStr(0))) = 0 Then
            lst.Add(New String() {ShopData.Name, ""})
            lst.Add(New String() {"〒" & Microsoft.VisualBasic.Left(ShopData.Zip, 3) & "-" & Mid(ShopData.Zip, 4, 4) & " " & ShopData.Address, ""})
            lst.Add(New String() {"TEL: " & ShopData.Tel(0) & "-" & ShopData.Tel(1) & "-" & ShopData.Tel(2), ""})
        End If
        ' The slip number joins the last four characters of Day with Skey padded to three digits,
        ' so a Day ending in "1234" with Skey 7 gives "No.1234007".
        lst.Add(New String() {"No." & Microsoft.VisualBasic.Right(SalesData.Day, 4) & Format(SalesData.Skey, "000"), Format(SalesData.ComeTime, "yyyy/MM/dd HH:mm")})
        If SalesData.YoTime > Date.Parse("2002/1/1") Then lst.Add(New String() {"指定日時", Format(SalesData.YoTime, "yyyy/MM/dd HH:mm")})
        lst.Add(New String() {IIf(CustomerData.Name = Nothing, CustomerData.NameKana, CustomerData.Name) & " 様", ""})
        ' With no delivery designation the customer's own address is printed; otherwise the
        ' designated destination replaces it.
        If SalesData.Sitei = "（なし）" Then
            lst.Add(New String() {CustomerData.ShiKu & CustomerData.Banchi & " " & CustomerData.Building, ""})
        Else
            lst.Add(New String() {SalesData.Sitei, ""})
        End If
        lst.Add(New String() {"TEL: " & SalesData.Tel, ""})
        lst.Add(New String() {"-", ""})

        ' Reads at most 50 items and stops at the first empty one. A trailing "@" on an item is
        ' replaced by a leading full-width space, which indents it.
        For i = 1 To 50
            If SalesData.Goods(i) = Nothing Then Exit For
            strGoods = SalesData.Goods(i)
            If Microsoft.VisualBasic.Right(strGoods, 1) = "@" Then strGoods = "　" & Microsoft.VisualBasic.Left(strGoods, Len(strGoods) - 1)
            If SalesData.MenuSub(i) <> "（なし）" Then strGoods = strGoods & "（" & SalesData.MenuSub(i) & "）"
            lst.Add(New String() {strGoods & " ×" & SalesData.Num(i), Format(SalesData.Money(i) * SalesData.Num(i), "\\#,0")})
            decKei = decKei + SalesData.Money(i) * SalesData.Num(i)
        Next
        If SalesData.Wari < 0 Then lst.Add(New String() {"サービス割引", Format(SalesData.Wari, "\\#,0")})
        If SalesData.WariPo < 0 Then lst.Add(New String() {"ポイント割引", Format(SalesData.WariPo, "\\#,0")})
        ' Discounts are stored as negative values, so adding them lowers the total; only negative
        ' ones get their own line.
        decKei = decKei + SalesData.Wari + SalesData.WariPo

        ' 税は納品書と同じ: TaxView 0 は外税 (切り捨て)、それ以外は内税
        lst.Add(New String() {"-", ""})
        ' Example with a total of 1000 and a 10% rate: exclusive tax gives 100 and a bill of 1100,
        ' while inclusive tax gives Int(1000 × 10 / 110) = 90, shown in brackets, with a bill of
        ' 1000. Int drops the fraction.
        If ShopData.TaxView = 0 Then
            decTax = Int(decKei * ShopData.Tax / 100)
            lst.Add(New String() {"小計", Format(decKei, "\\#,0")})
            lst.Add(New String() {"消費税", Format(decTax, "\\#,0")})
            decKei = decKei + decTax
        Else
            decTax = Int(decKei * (ShopData.Tax / (100 + ShopData.Tax)))
            lst.Add(New String() {"（うち消費税等）", Format(decTax, "(\\#,0)")})
        End If
        lst.Add(New String() {IIf(SalesData.Kake = 0, "ご請求額", "ご請求額（掛売）"), Format(decKei, "\\#,0")})

        ' The points line needs point use switched on and a non-negative customer balance.
        If ShopData.S_P_Use = "1" And CustomerData.Poi >= 0 Then lst.Add(New String() {"累積ﾎﾟｲﾝﾄ：" & CustomerData.Poi & "、獲得ﾎﾟｲﾝﾄ：" & Point_Sum(), ""})
        ' The remarks setting is read per kind: RP/ETC0 for the delivery slip, RP/ETC1 for the
        ' sales slip.
        If GetSetting("Deli_taro", "RP", "ETC" & shtKind, "0") = "1" Then lst.Add(New String() {CustomerData.Etc, ""})
        If shtKind = 0 Then
            If GetSetting("Deli_taro", "RP", "MEMO", "0") = "1" Then
                lst.Add(New String() {"メモ", ""})
                ' Each "_" entry becomes one underline for handwriting.
                For i = 1 To CInt(GetSetting("Deli_taro", "RP", "MEMO_GYO", "1")) : lst.Add(New String() {"_", ""}) : Next
            End If
            ' The receipt sentence appears only on the delivery slip and only for a non-credit
            ' sale.
            If SalesData.Kake = 0 Then lst.Add(New String() {"上記正に領収いたしました", ""})
        End If
        Return lst
    End Function

    Private Sub pdRec_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles pdRec.BeginPrint
        shtPage = 0
    End Sub

    Private Sub pdRec_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pdRec.PrintPage
        DrawPageMm(e, pdRec.PrintController.IsPreview, AddressOf DrawReceipt)
        shtPage += 1
        ' The counter moves before the check. With three entries, pages 0, 1 and 2 are drawn, and
        ' the third sets HasMorePages to False.
        e.HasMorePages = shtPage < shtKinds.Count
    End Sub

    ''' <summary>shtKinds(shtPage) の伝票を1枚描く</summary>
    Private Function DrawReceipt(ByVal g As Graphics) As Short
        Dim fntBody As New Font("ＭＳ ゴシック", 9, FontStyle.Regular)
        Dim fntTitle As New Font("ＭＳ ゴシック", 14, FontStyle.Bold)
        Dim penLine As New Pen(Color.Black, 0.25)
        Dim sfLeft As New StringFormat(StringFormatFlags.NoWrap)
        Dim sfRight As New StringFormat(StringFormatFlags.NoWrap)
        Dim sfCenter As New StringFormat
        ' Text runs 3 mm in from each side of the paper. sngY advances in millimetres: 4.5 per
        ' body line, with an extra 9 after the title.
        Dim sngX As Single = sngLeftMargin + 3, sngR As Single = sngLeftMargin + sngWidth - 3
        Dim sngY As Single = sngTopMargin + 5
        Dim lst As List(Of String()) = RecLines(shtKinds(shtPage))

        sfRight.Alignment = StringAlignment.Far
        sfCenter.Alignment = StringAlignment.Center
        If imgRogo IsNot Nothing Then
            g.DrawImage(imgRogo, sngX, sngY, sngR - sngX, RogoHeight() - 2)
            sngY = sngY + RogoHeight()
        End If
        g.DrawString(lst(0)(0), fntTitle, Brushes.Black, New RectangleF(sngX, sngY, sngR - sngX, 8), sfCenter)
        sngY = sngY + 9
        For i As Integer = 1 To lst.Count - 1
            Select Case lst(i)(0)
                Case "-"
                    g.DrawLine(penLine, sngX, sngY + 2, sngR, sngY + 2)
                Case "_"
                    g.DrawLine(penLine, sngX, sngY + 4, sngR, sngY + 4)
                Case Else
                    ' When a line has an amount, the left text is narrowed by 18 mm so it does not
                    ' run under the right-aligned amount.
                    g.DrawString(lst(i)(0), fntBody, Brushes.Black, New RectangleF(sngX, sngY, sngR - sngX - IIf(lst(i)(1) = "", 0, 18), 4.5), sfLeft)
                    g.DrawString(lst(i)(1), fntBody, Brushes.Black, New RectangleF(sngX, sngY, sngR - sngX, 4.5), sfRight)
            End Select
            sngY = sngY + 4.5F
        Next
        fntBody.Dispose() : fntTitle.Dispose() : penLine.Dispose()
        ' The return value is the page count, the same for every page.
        Return shtKinds.Count
    End Function

    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPrint.Click
        Go_Print()
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
