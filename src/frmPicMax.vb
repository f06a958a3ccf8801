''' <summary>顧客情報の画像を大きな画面で表示する (見るだけ)</summary>
Friend Class frmPicMax

    Private Sub frmPicMax_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        picFrame.AutoScrollPosition = New Point(0, 0)
        ' The large view shows the same Image instance as the customer form's picture box; nothing
        ' is edited here.
        picMax.Image = frmCust.picDraw.Image
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
