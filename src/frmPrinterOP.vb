Option Explicit On

''' <summary>納品書 (ノーマルプリンター) のオプション: 顧客備考の印刷 (SET/NOHIN_ETC) とドット伝票の行数 (SET/NOHIN_DOT_GYO)</summary>
Friend Class frmPrinterOP
    Inherits System.Windows.Forms.Form

    Private Sub frmPrinterOP_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Missing values fall back to False for customer remarks and to VERTRES for the dot-slip
        ' line count. Assigning a stored count outside udnGyo's Minimum to Maximum range throws
        ' ArgumentOutOfRangeException.
        chkEtc.Checked = CBool(GetSetting("Deli_taro", "SET", "NOHIN_ETC", CStr(False)))
        udnGyo.Value = CShort(GetSetting("Deli_taro", "SET", "NOHIN_DOT_GYO", CStr(VERTRES)))
    End Sub

    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOk.Click
        ' Both settings are saved as text and only on OK; Cancel leaves the stored values
        ' unchanged.
        SaveSetting("Deli_taro", "SET", "NOHIN_ETC", CStr(chkEtc.Checked))
        SaveSetting("Deli_taro", "SET", "NOHIN_DOT_GYO", CStr(udnGyo.Value))
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
