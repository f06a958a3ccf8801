Option Explicit On

Module modCommon
    ''' <summary>CTI (ナンバーディスプレイ) の設定。起動時と CTI 設定の後に読み込む。</summary>
    Structure CtiSet
        Dim KIKI As String  '0:モデム(AT) 1:NDA
        Dim Use As String   '0:使わない 1:シリアル 2:cti.dat
        Dim Port As String
        Dim AT As String
        Dim Path As String  'cti.dat のあるフォルダ
    End Structure

    ''' <summary>顧客ランク集計の1か月分 (RankMake)</summary>
    Structure RankSum
        Dim Num As Integer
        Dim Money As Decimal
    End Structure

    'ヘルプ
    Public HELP_FILE_NAME As String = IO.Path.Combine(Application.StartupPath, "help", "index.htm")
    Public HELP_FILE_NAME_T As String = HELP_FILE_NAME

    'サーバー
    Public pConName As String
    Public pConNameSQL As String
    Public pOtameshi As Boolean = True

    Public pstrDataPath As String
    Public pstrFirstKey As String
    Public pshtScreenDPI As Short
    Public pshtCMZ As Short
    Public blnRootLogin As Boolean = False
    Public pblnOrderDay As Boolean = False
    Public pstrOrderDay As String
    Public CtiData As CtiSet
    Public Douki() As String
    Public CustRank(,) As RankSum

    '印刷する伝票 (Nohin, Nohin2, Nohin3, Nohin4, OKE_LIST)
    Public strPrint As String

    'ダイアログを開いたフォーム
    Public formPreAddress As Object
    Public formPreMenu As Object
    Public formPreYoTime As Object

    'メール・FAX注文 (0:注文の印 1:電話 2:ｶﾅ 3:名前 4:〒 5:市区 6:番地 7:建物 8:ﾒｰﾙ 9:DM 10:品番:数:ｻﾌﾞ,… 11:希望時間)
    Public pstrMailOrder(11) As String
    Public pstrMailOrderSub As String
    Public pbleMailOrderItem As Boolean

    ''' <summary>
    ''' サーバーの設定 (PROKEY) を読み、データベースにつないで表を最新にする。
    ''' ライセンスは登録されていないので、お試し版として動く。
    ''' </summary>
    Public Sub UserCheck()
        pConName = GetSetting("Deli_taro", "PROKEY", "PCNAME", My.Computer.Name)
        pConNameSQL = GetSetting("Deli_taro", "PROKEY", "SQLNAME", pConName & "\SQLEXPRESS")
        Call DB_Connect()
        Call Create_Table()
        Call Alter_Table()
        pOtameshi = True
    End Sub

    ''' <summary>利用動機の一覧 (Cust.Douki はこの番号)</summary>
    Public Sub DoukiSettei()
        Douki = New String() {"チラシ", "ホームページ", "紹介", "看板", "雑誌", "通りがかり", "その他"}
    End Sub
End Module
