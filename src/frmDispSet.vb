''' <summary>
''' CTI設定: 起動時に読む CTI のキー (USE, KIKI, PORT, AT, PATH) を編集し、CtiData を読み直す。
''' </summary>
Friend Class frmDispSet

    Private Sub frmDispSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The saved value is an index stored as text. Val turns missing or non-numeric text into
        ' index 0.
        cboUse.SelectedIndex = CInt(Val(GetSetting("Deli_taro", "CTI", "USE", "0")))
        cboKiki.SelectedIndex = CInt(Val(GetSetting("Deli_taro", "CTI", "KIKI", "0")))
        ' If nothing is saved, the port defaults to "1". AT and PATH default to empty.
        txtPort.Text = GetSetting("Deli_taro", "CTI", "PORT", "1")
        txtAT.Text = GetSetting("Deli_taro", "CTI", "AT", "")
        txtPath.Text = GetSetting("Deli_taro", "CTI", "PATH", "")
    End Sub

    Private Sub btnPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPath.Click
        FolderBrowserDialog1.SelectedPath = txtPath.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then txtPath.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The indexes are saved as text, the same form Load reads back with Val.
        SaveSetting("Deli_taro", "CTI", "USE", CStr(cboUse.SelectedIndex))
        SaveSetting("Deli_taro", "CTI", "KIKI", CStr(cboKiki.SelectedIndex))
        SaveSetting("Deli_taro", "CTI", "PORT", txtPort.Text)
        SaveSetting("Deli_taro", "CTI", "AT", txtAT.Text)
        SaveSetting("Deli_taro", "CTI", "PATH", txtPath.Text)
        ' The in-memory CtiData is updated with the same values just saved, so it matches the
        ' settings without reading them again.
        CtiData.Use = CStr(cboUse.SelectedIndex)
        CtiData.KIKI = CStr(cboKiki.SelectedIndex)
        CtiData.Port = txtPort.Text
        CtiData.AT = txtAT.Text
        CtiData.Path = txtPath.Text
        ' OK tells a ShowDialog caller that the settings were saved.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
