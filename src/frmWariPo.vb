Option Explicit On
''' <summary>
''' ポイント割引。持ちポイント (CustomerData.Poi) までを S_Point_Back 単位で使い、
''' formPreMenu._lblPoi_0 に割引額 (円、マイナス)、_lblPoi_1 に使うポイント ("-nP") を入れる。
''' S_Point_Back ポイントごとに S_En_back 円引き。
''' </summary>
Friend Class frmWariPo
    Inherits System.Windows.Forms.Form

    Private Sub frmWariPo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblPoi.Text = "現在のポイント：" & CustomerData.Poi & "P"
        lblRate.Text = ShopData.S_Point_Back & "P ごとに " & ShopData.S_En_back & "円引き"
        nudPoi.Increment = ShopData.S_Point_Back
        ' Rounded down to a whole number of steps: 2,350 points with S_Point_Back 500 allows at
        ' most 2,000.
        nudPoi.Maximum = Int(CustomerData.Poi / ShopData.S_Point_Back) * ShopData.S_Point_Back
        If formPreMenu._lblPoi_1.Text = vbNullString Then
            nudPoi.Value = 0
        Else
            ' The label holds "-nP", so "-1000P" restores 1000.
            nudPoi.Value = -CInt(Replace(formPreMenu._lblPoi_1.Text, "P", ""))
        End If
        ' Called directly because ValueChanged does not fire when the value stays the same, such
        ' as 0.
        nudPoi_ValueChanged(nudPoi, New System.EventArgs())
    End Sub

    Private Sub nudPoi_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudPoi.ValueChanged
        ' Yen off is whole steps times S_En_back: 1,200 points at 500 per 100 yen is two steps, so
        ' 200.
        lblYen.Text = Format(Int(nudPoi.Value / ShopData.S_Point_Back) * ShopData.S_En_back, "\\#,0") & " 引き"
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' 使えるのは S_Point_Back の倍数だけ
        Dim lngPoi As Integer = Int(nudPoi.Value / ShopData.S_Point_Back) * ShopData.S_Point_Back

        If lngPoi = 0 Then
            formPreMenu._lblPoi_0.Text = vbNullString
            formPreMenu._lblPoi_1.Text = vbNullString
        Else
            ' Negative yen: 1,000 points at 500 per 100 yen gives -200.
            formPreMenu._lblPoi_0.Text = -lngPoi / ShopData.S_Point_Back * ShopData.S_En_back
            ' Point_Wari reads this back with Val, which stops at the P: "-1000P" gives -1000.
            formPreMenu._lblPoi_1.Text = -lngPoi & "P"
        End If
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
