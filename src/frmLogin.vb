''' <summary>
''' 管理者ログイン。設定 (SET/ROOTPASS) に保存されたパスワードと照合し、合えば blnRootLogin を立てる。
''' パスワードが保存されていなければログインできない。
''' </summary>
Friend Class frmLogin

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The box is cleared each time the form loads, so no earlier entry remains.
        txtPass.Text = ""
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Dim strPass As String = GetSetting("Deli_taro", "SET", "ROOTPASS", "")
        ' With no stored password the form closes without setting blnRootLogin, so the login
        ' fails.
        If strPass = "" Then
            MsgBox("管理者パスワードが設定されていないため、ログインできません。", MsgBoxStyle.Exclamation)
            Me.Close()
        ElseIf txtPass.Text = strPass Then
            blnRootLogin = True
            Me.Close()
        Else
            MsgBox("パスワードが違います。", MsgBoxStyle.Exclamation)
            txtPass.Text = ""
            txtPass.Focus()
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
