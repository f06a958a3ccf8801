''' <summary>印刷 (frmPreview / frmPrinterR): 5つの伝票のページ数と試し刷りの印、2ページの納品書、印刷のオプション、レシートの部数と幅</summary>
<Collection("DB")>
Public Class PrintTests
    Private Const DAY As String = "20991230"

    Public Sub New(ByVal db As DbFixture)
        DbFixture.Reset()
        DbFixture.Exec("delete from Cust where ID=941")
        DbFixture.Exec("insert into Cust(ID,Tel1,Name,NameKana,ShiKu,Banchi,Building,Poi,Num) values(941,'0311110941','印刷太郎','ｲﾝｻﾂﾀﾛｳ','東京都板橋区','1-2-3','',-1,0)")
        CustomerData.GetData(941)
        initLang()
        Order(3)
    End Sub

    ''' <summary>品数 n の注文 (未収) を保存して SalesData に置く。1品目は「@」付き。</summary>
    Private Shared Sub Order(ByVal n As Short)
        SalesData.DelData(DAY, "941")
        With SalesData
            .Day = DAY : .Skey = 941 : .ID = 941 : .Status = 3
            .ComeTime = Now : .YoTime = #12/31/1899# : .DeliTime = #12/31/1899# : .DeliEndTime = Now : .OkeTime = #12/31/1899#
            .Sitei = "（なし）" : .StaffOrder = "山田" : .Tel = "0311110941"
            For i As Short = 1 To 50
                .Goods(i) = Nothing : .MenuSub(i) = Nothing : .ItemNo(i) = Nothing : .Num(i) = 0 : .Money(i) = 0
            Next
            For i As Short = 1 To n
                .Goods(i) = "幕の内弁当" & i & IIf(i = 1, "@", "") : .MenuSub(i) = "（なし）" : .ItemNo(i) = "" : .Num(i) = 1 : .Money(i) = 800
            Next
            .Wari = 0 : .WariPo = 0 : .WariPar = 0 : .Kake = 0 : .Poi = False
        End With
        SalesData.RecData()
    End Sub

    ''' <summary>frmPreview が strPrint の伝票を作り、プレビューに印刷したページ</summary>
    Private Shared Function Pages(ByVal strKind As String) As Drawing.Printing.PreviewPageInfo()
        strPrint = strKind
        pstrOkeList = DAY & "941,"
        Dim pc As New Drawing.Printing.PreviewPrintController
        With Deliclient.My.MyProject.Forms.frmPreview
            .frmPreview_Load(Nothing, EventArgs.Empty)
            .pdNohin.PrintController = pc
            .pdNohin.Print()
        End With
        Return pc.GetPreviewPageInfo()
    End Function

    ''' <summary>ページに色 c に近い点があるか</summary>
    Private Shared Function Has(ByVal img As Image, ByVal c As Func(Of Color, Boolean)) As Boolean
        Dim bmp As New Bitmap(img)
        For x As Integer = 0 To bmp.Width - 1 Step 2
            For y As Integer = 0 To bmp.Height - 1 Step 2
                If c(bmp.GetPixel(x, y)) Then Return True
            Next
        Next
        Return False
    End Function

    <Theory>
    <InlineData("Nohin", True)>
    <InlineData("Nohin2", True)>
    <InlineData("Nohin3", True)>
    <InlineData("Nohin4", True)>
    <InlineData("OKE_LIST", False)>
    Public Sub Layout_OnePage_WithTrialMark(ByVal strKind As String, ByVal blnMark As Boolean)
        OnUi(Sub()
             ' 試し刷りの印を赤い画像にして、印刷されたかを見る
             Dim red As New Bitmap(40, 20)
             Graphics.FromImage(red).Clear(Color.Red)
             Deliclient.My.MyProject.Forms.frmPreview.imgUsa.Image = red
             Dim pg() As Drawing.Printing.PreviewPageInfo = Pages(strKind)
             Assert.Equal(1, pg.Length)
             Assert.True(Has(pg(0).Image, Function(c) c.R < 80 And c.G < 80 And c.B < 80))
             Assert.Equal(blnMark, Has(pg(0).Image, Function(c) c.R > 200 And c.G < 80 And c.B < 80))
             End Sub)
    End Sub

    <Fact>
    Public Sub Nohin_TwoPages_ItemsKept()
        OnUi(Sub()
             Order(22)
             Assert.Equal(2, Pages("Nohin").Length)
             For Each strKind As String In New String() {"Nohin", "Nohin2", "Nohin3", "Nohin4"}
                 Pages(strKind)
             Next
             ' 「@」の品は字下げして印刷するが、注文の品名は変わらない
             Assert.Equal("幕の内弁当1@", SalesData.Goods(1))
             End Sub)
    End Sub

    <Fact>
    Public Sub DotSlip_LinesFromPrinterOptions()
        OnUi(Sub()
             ' 詳細設定のオプション (frmPrinterOP) でドット伝票の行数を 2 にすると、3品は2ページ
             With Deliclient.My.MyProject.Forms.frmPrinterOP
                 .Show()
                 .udnGyo.Value = 2
                 .cmdOk.PerformClick()
             End With
             Assert.Equal(2, Pages("Nohin4").Length)
             SaveSetting("Deli_taro", "SET", "NOHIN_DOT_GYO", "10")
             End Sub)
    End Sub

    <Fact>
    Public Sub Receipt_CopiesFromSettings()
        OnUi(Sub()
             SaveSetting("Deli_taro", "RP", "NOHIN", "1")
             SaveSetting("Deli_taro", "RP", "COPY0", "2")
             SaveSetting("Deli_taro", "RP", "URI", "1")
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
             Assert.Equal(CInt(58 / 0.254), pc.GetPreviewPageInfo()(0).PhysicalSize.Width)
             End Sub)
    End Sub
End Class
