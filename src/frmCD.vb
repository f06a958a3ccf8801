''' <summary>
''' レシートプリンタにつながったキャッシュドロアを開く (RP/REGITYPE 2)。
''' 開くと (Load) ドロアを開け、すぐ閉じられる。
''' </summary>
Friend Class frmCD
    Inherits System.Windows.Forms.Form

    Private Sub frmCD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is the logical device name looked up by the POS library. The failure message tells
        ' the user to set this name.
        Dim strID As String = "DeliCD"
        Dim PosExplor As New Microsoft.PointOfService.PosExplorer()
        Dim m_Drawer As Microsoft.PointOfService.CashDrawer = Nothing

        Try
            m_Drawer = PosExplor.CreateInstance(PosExplor.GetDevice(Microsoft.PointOfService.DeviceType.CashDrawer, strID))
            m_Drawer.Open()
            ' Claim waits up to 1000 ms for exclusive use of the drawer.
            m_Drawer.Claim(1000)
            ' The device must be enabled before OpenDrawer. It is disabled and released right
            ' after, so the claim is not held.
            m_Drawer.DeviceEnabled = True
            m_Drawer.OpenDrawer()
            m_Drawer.DeviceEnabled = False
            m_Drawer.Release()
        Catch ex As Exception
            MsgBox("キャッシュドロアを開けることが出来ませんでした。" & vbCrLf & "物理デバイス名が[" & strID & "]に設定されているか確認して下さい。", MsgBoxStyle.Exclamation)
        Finally
            ' Closing in Finally also covers a failure after Open succeeded, such as a failed
            ' Claim.
            If m_Drawer IsNot Nothing Then m_Drawer.Close()
        End Try
    End Sub
End Class
