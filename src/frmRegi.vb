Option Explicit On
''' <summary>
''' お釣りの計算 (F12)。呼んだ画面 (formPreMenu) の合計に対するお預かりからお釣りを出す。
''' SET/REGI が 10 以上 (レジ使用) なら「＝」でドロワーを開く。
''' </summary>
Friend Class frmRegi
    Inherits System.Windows.Forms.Form

    Private Sub frmRegi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The total is copied as displayed text, currency sign included.
        lblTotal.Text = formPreMenu.lblTotal.Text
        txtAzukari.Text = vbNullString
        lblOtsuri.Text = vbNullString
    End Sub

    Private Sub cmdEqual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEqual.Click
        If Not IsNumeric(txtAzukari.Text) Then
            txtAzukari.Focus()
            Exit Sub
        End If
        ' The currency sign is stripped before converting. With a total of \1,500 and 2000
        ' received the change is \500; receiving too little gives a negative amount.
        lblOtsuri.Text = Format(CDec(txtAzukari.Text) - CDec(Replace(lblTotal.Text, "\", "")), "\\#,0")
        ' Val reads the leading number of the setting, so register use starts at 10. The drawer
        ' opens only after a valid amount was entered.
        If Val(GetSetting("Deli_taro", "SET", "REGI", "0")) >= 10 Then
            frmMDI.Regi_Open()
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
