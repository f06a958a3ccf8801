''' <summary>
''' Holds the label strings for printed slips, each array indexed by a language constant, with
''' Japanese at 0 and English at 1. initLang must run before any label is read, since until then
''' every array entry is Nothing.
''' </summary>
Module modLang

    Public Const LANG_ja As Int16 = 0
    Public Const LANG_en As Int16 = 1

    'Language
    Public pshtLANG As Int16

    'Array
    Public v_na(2) As String
    ''' <summary>
    ''' Each array, like this one, has bounds 0 to 2; initLang fills only 0 and 1, so index 2 stays
    ''' Nothing.
    ''' </summary>
    Public v_nouhin(2) As String
    Public v_haitatsu(2) As String
    Public v_uriage(2) As String
    Public v_sama(2) As String
    Public v_waribiki(2) As String
    Public v_tuuka(2) As String
    Public v_pwaribiki(2) As String
    Public v_suuryo(2) As String
    Public v_syousai(2) As String
    Public v_kingaku(2) As String
    Public v_ruisekip(2) As String
    Public v_kakutokup(2) As String
    Public v_shiteinitiji(2) As String
    Public v_shokei(2) As String
    Public v_tax(2) As String
    Public v_seikyu(2) As String


    Public Sub initLang()
        v_na(LANG_ja) = "（なし）"
        v_na(LANG_en) = "(n/a)"
        v_nouhin(LANG_ja) = "納品書"
        v_nouhin(LANG_en) = "INVOICE"
        v_haitatsu(LANG_ja) = "配達伝票"
        ' English uses one title for all three slip types.
        v_haitatsu(LANG_en) = "INVOICE"
        v_uriage(LANG_ja) = "売上伝票"
        v_uriage(LANG_en) = "INVOICE"
        v_sama(LANG_ja) = "様"
        ' English uses an empty string where Japanese has an honorific.
        v_sama(LANG_en) = ""
        v_waribiki(LANG_ja) = "サービス割引"
        v_waribiki(LANG_en) = "discount"
        v_pwaribiki(LANG_ja) = "ポイント割引"
        v_pwaribiki(LANG_en) = "point discount"
        ' VB does not escape backslashes, so this literal holds two backslash characters.
        v_tuuka(LANG_ja) = "\\"
        v_tuuka(LANG_en) = ""

        v_suuryo(LANG_ja) = "数量"
        v_suuryo(LANG_en) = "Qty."
        v_syousai(LANG_ja) = "商品名"
        v_syousai(LANG_en) = "Description"
        v_kingaku(LANG_ja) = "金額"
        v_kingaku(LANG_en) = "Price"
        v_ruisekip(LANG_ja) = "累積ﾎﾟｲﾝﾄ"
        v_ruisekip(LANG_en) = "Total Points"
        v_kakutokup(LANG_ja) = "獲得ﾎﾟｲﾝﾄ"
        v_kakutokup(LANG_en) = "Get Points"
        v_shiteinitiji(LANG_ja) = "指定日時"
        v_shiteinitiji(LANG_en) = "Designation"
        v_shokei(LANG_ja) = "小計"
        v_shokei(LANG_en) = "Subtotal"
        v_tax(LANG_ja) = "消費税"
        v_tax(LANG_en) = "Tax"
        v_seikyu(LANG_ja) = "ご請求額"
        v_seikyu(LANG_en) = "Total"
    End Sub

End Module
