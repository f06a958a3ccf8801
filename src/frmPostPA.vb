Option Explicit On
''' <summary>
''' 郵便番号と住所の両方が入力されているとき、どちらから検索するかを選んで frmPost を開く。
''' </summary>
Friend Class frmPostPA
    Inherits System.Windows.Forms.Form

    Private Sub frmPostPA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMsg.Text = "郵便番号：" & cntPostNo.Text & vbCrLf & "住所：" & cntAddress.Text & vbCrLf & "どちらから検索しますか？"
    End Sub

    Private Sub cmdAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddress.Click
        ' Mode 1 searches by the postal code and then fills in the address from the chosen row.
        intP_A = 1
        ' Hiding first leaves only the search dialog on screen. Close runs after ShowDialog
        ' returns, so this form closes whether the search was confirmed or cancelled.
        Me.Hide()
        frmPost.ShowDialog()
        Me.Close()
    End Sub

    Private Sub cmdPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPost.Click
        ' Mode 0 searches by the address and writes back only the postal code.
        intP_A = 0
        Me.Hide()
        frmPost.ShowDialog()
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
