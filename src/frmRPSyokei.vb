Option Explicit On

''' <summary>レシートの書式: 用紙の幅 (RP/WIDTH, mm)。frmPrinterR が読む。</summary>
Friend Class frmRPSyokei
    Inherits System.Windows.Forms.Form

    Private Sub frmRPSyokei_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Only a stored "58" selects the narrow option. Any other value, including a missing one,
        ' shows 80 mm and is saved as "80" if OK is pressed.
        If GetSetting("Deli_taro", "RP", "WIDTH", "80") = "58" Then
            _optWidth_1.Checked = True
        Else
            _optWidth_0.Checked = True
        End If
    End Sub

    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOk.Click
        ' frmPrinterR reads this value as the paper width in millimetres.
        SaveSetting("Deli_taro", "RP", "WIDTH", IIf(_optWidth_1.Checked, "58", "80"))
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
