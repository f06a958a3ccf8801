''' <summary>
''' 顧客のポイント残高の変更。新しい値は顧客情報画面の txtPoint に入り、顧客情報の OK で保存される。
''' </summary>
Friend Class frmPointChange

    ''' <summary>開いている顧客情報画面 (ここから開かれる)</summary>
    Private Function Cust() As frmCust
        ' Prefers a customer form listed in Application.OpenForms and falls back to the default
        ' instance, so the value goes to the window in use.
        For Each f As Form In Application.OpenForms
            If TypeOf f Is frmCust Then Return f
        Next
        Return frmCust
    End Function

    Private Sub frmPointChange_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblNow.Text = Cust.txtPoint.Text
        txtNew.Text = Cust.txtPoint.Text
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Rejects an empty entry and any entry containing a character other than 0-9, which also
        ' rules out signs and decimal points.
        If txtNew.Text = "" Or txtNew.Text Like "*[!0-9]*" Then
            MsgBox("数字以外は入力できません。", MsgBoxStyle.Exclamation, "数字以外が入力されました")
            Exit Sub
        End If
        ' Round-tripping through CInt drops leading zeros, so "007" is written back as "7".
        Cust.txtPoint.Text = CStr(CInt(txtNew.Text))
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
