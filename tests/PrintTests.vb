''' <summary>印刷 (frmPreview / frmPrinterR): 5つの伝票が1ページに注文を描き、試し刷りの印が付く。印刷のオプション、レシートの部数と幅</summary>
<Collection("DB")>
Public Class PrintTests
    ''' <summary>
    ''' Every order written by these tests uses this fixed day key, so deleting and saving them
    ''' touches only that day.
    ''' </summary>
    Private Const DAY As String = "20991230"

    ''' <summary>3品の注文 (未収) を保存して SalesData に置く。1品目は「@」付き。</summary>
    Public Sub New(ByVal db As DbFixture)
        ' The customer is loaded into CustomerData before the order is saved, and the order saved
        ' earlier under this day and key is deleted so RecData writes a fresh one.
        DbFixture.Reset()
        DbFixture.Exec("delete from Cust where ID=941")
        DbFixture.Exec("insert into Cust(ID,Tel1,Name,NameKana,ShiKu,Banchi,Building,Poi,Num) values(941,'0311110941','印刷太郎','ｲﾝｻﾂﾀﾛｳ','東京都板橋区','1-2-3','',-1,0)")
        CustomerData.GetData(941)
        initLang()
        SalesData.DelData(DAY, "941")
        With SalesData
            .Day = DAY : .Skey = 941 : .ID = 941 : .Status = 3
            .ComeTime = Now : .YoTime = #12/31/1899# : .DeliTime = #12/31/1899# : .DeliEndTime = Now : .OkeTime = #12/31/1899#
            .Sitei = "（なし）" : .StaffOrder = "山田" : .Tel = "0311110941"
            ' All 50 item slots are cleared first so leftover items from another test do not
            ' print.
            For i As Short = 1 To 50
                .Goods(i) = Nothing : .MenuSub(i) = Nothing : .ItemNo(i) = Nothing : .Num(i) = 0 : .Money(i) = 0
            Next
            For i As Short = 1 To 3
                ' Three items at 800 yen each. Only the first one's name ends in @.
                .Goods(i) = "幕の内弁当" & i & IIf(i = 1, "@", "") : .MenuSub(i) = "（なし）" : .ItemNo(i) = "" : .Num(i) = 1 : .Money(i) = 800
            Next
            .Wari = 0 : .WariPo = 0 : .WariPar = 0 : .Kake = 0 : .Poi = False
        End With
        SalesData.RecData()
    End Sub

    ''' <summary>frmPreview が strPrint の伝票 (未回収リストは注文 DAY & key) を作り、プレビューに印刷したページ</summary>
    Private Shared Function Pages(ByVal strKind As String, Optional ByVal key As String = "941") As Drawing.Printing.PreviewPageInfo()
        ' strPrint picks the slip type. pstrOkeList holds day plus key followed by a comma, and
        ' the unpaid list is made from that.
        strPrint = strKind
        pstrOkeList = DAY & key & ","
        ' PreviewPrintController draws pages into images instead of sending them to a printer.
        ' GetPreviewPageInfo returns those images.
        Dim pc As New Drawing.Printing.PreviewPrintController
        With Deliclient.My.MyProject.Forms.frmPreview
            .frmPreview_Load(Nothing, EventArgs.Empty)
            .pdNohin.PrintController = pc
            .pdNohin.Print()
        End With
        Return pc.GetPreviewPageInfo()
    End Function

    ''' <summary>ページの色 c に近い点の数 (2点おき)</summary>
    Private Shared Function Count(ByVal img As Image, ByVal c As Func(Of Color, Boolean)) As Integer
        Dim bmp As New Bitmap(img)
        ' Every second pixel is checked in both directions, so about a quarter of the page is
        ' counted.
        For x As Integer = 0 To bmp.Width - 1 Step 2
            For y As Integer = 0 To bmp.Height - 1 Step 2
                If c(bmp.GetPixel(x, y)) Then Count += 1
            Next
        Next
    End Function

    <Theory>
    <InlineData("Nohin", True)>
    <InlineData("Nohin2", True)>
    <InlineData("Nohin3", True)>
    <InlineData("Nohin4", True)>
    <InlineData("OKE_LIST", False)>
    Public Sub Layout_OnePage_OrderDrawn_WithTrialMark(ByVal strKind As String, ByVal blnMark As Boolean)
        OnUi(Sub()
             ' 試し刷りの印を赤い画像にして、印刷されたかを見る
             Dim red As New Bitmap(40, 20)
             Graphics.FromImage(red).Clear(Color.Red)
             Deliclient.My.MyProject.Forms.frmPreview.imgUsa.Image = red
             Dim dark As Func(Of Color, Boolean) = Function(c) c.R < 80 And c.G < 80 And c.B < 80
             Dim pg() As Drawing.Printing.PreviewPageInfo = Pages(strKind)
             Assert.Equal(1, pg.Length)
             Assert.Equal(blnMark, Count(pg(0).Image, Function(c) c.R > 200 And c.G < 80 And c.B < 80) > 0)
             Dim drawn As Integer = Count(pg(0).Image, dark)
             ' 品名を空白にした注文の伝票 (未回収リストは載る注文の無いもの) より黒い点がずっと多い: 注文が描かれている
             For i As Short = 1 To 3
                 ' The item names are set to blanks in SalesData. Key 942 has no saved order, so
                 ' the unpaid list has nothing to list.
                 SalesData.Goods(i) = " "
             Next
             ' The blank page must have at least 100 fewer dark samples than the first page, which
             ' shows the order text was drawn.
             Assert.InRange(Count(Pages(strKind, "942")(0).Image, dark), 0, drawn - 100)
             End Sub)
    End Sub

    <Fact>
    Public Sub DotSlip_LinesFromPrinterOptions()
        OnUi(Sub()
             ' 詳細設定のオプション (frmPrinterOP) でドット伝票の行数を 2 にすると、3品は2ページ
             With Deliclient.My.MyProject.Forms.frmPrinterOP
                 .Show()
                 ' Two lines per dot slip means 3 items fill two pages.
                 .udnGyo.Value = 2
                 .cmdOk.PerformClick()
             End With
             Assert.Equal(2, Pages("Nohin4").Length)
             ' The setting is written back to 10 so that later slips print with the usual line
             ' count.
             SaveSetting("Deli_taro", "SET", "NOHIN_DOT_GYO", "10")
             End Sub)
    End Sub

    <Fact>
    Public Sub Receipt_CopiesFromSettings()
        OnUi(Sub()
             SaveSetting("Deli_taro", "RP", "NOHIN", "1")
             SaveSetting("Deli_taro", "RP", "COPY0", "2")
             SaveSetting("Deli_taro", "RP", "URI", "1")
             ' With these copy counts of 2 and 1, the preview is expected to have 3 pages.
             SaveSetting("Deli_taro", "RP", "COPY1", "1")
             ' レシートの書式 (frmRPSyokei) で用紙を 58mm 幅に
             With Deliclient.My.MyProject.Forms.frmRPSyokei
                 .Show()
                 ._optWidth_1.Checked = True
                 .cmdOk.PerformClick()
             End With
             Dim pc As New Drawing.Printing.PreviewPrintController
             With Deliclient.My.MyProject.Forms.frmPrinterR
                 .frmPrinterR_Load(Nothing, EventArgs.Empty)
                 .pdRec.PrintController = pc
                 .Go_Print()
                 .Close()
             End With
             Assert.Equal(3, pc.GetPreviewPageInfo().Length)
             ' PhysicalSize is in hundredths of an inch: 58 mm / 0.254 = 228.3, which CInt rounds
             ' to 228.
             Assert.Equal(CInt(58 / 0.254), pc.GetPreviewPageInfo()(0).PhysicalSize.Width)
             End Sub)
    End Sub
End Class
