''' <summary>顧客の画像を保存するフォルダ (SET/PICPATH) の設定</summary>
Friend Class frmCustPicSet

    Private Sub frmCustPicSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When no setting has been saved, the path defaults to the "\data\pic" folder under
        ' pstrDataPath.
        txtPath.Text = GetSetting("Deli_taro", "SET", "PICPATH", pstrDataPath & "\data\pic")
    End Sub

    Private Sub cmdRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRef.Click
        Dim fbd As New FolderBrowserDialog
        fbd.Description = "画像を保存するフォルダを選択して下さい。"
        ' The dialog starts at the path currently typed in the box.
        fbd.SelectedPath = txtPath.Text
        If fbd.ShowDialog() = DialogResult.OK Then
            txtPath.Text = fbd.SelectedPath
        End If
        fbd.Dispose()
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        'フォルダが無ければ作る
        Try
            ' CreateDirectory does nothing if the folder exists. The setting is saved only after
            ' this succeeds.
            My.Computer.FileSystem.CreateDirectory(txtPath.Text)
        Catch ex As Exception
            MsgBox("フォルダを作成できませんでした。" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
            ' On failure the form stays open, so the path can be corrected.
            Exit Sub
        End Try
        SaveSetting("Deli_taro", "SET", "PICPATH", txtPath.Text)
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
