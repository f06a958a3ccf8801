''' <summary>顧客ランク作成の進み具合 (RankMake が使う)</summary>
Friend Class frmCustRankSub
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The bar is public so the caller can set its range and value and show it. It starts hidden.
    ''' </summary>
    Public WithEvents prgRank As System.Windows.Forms.ProgressBar

    Public Sub New()
        MyBase.New()
        prgRank = New System.Windows.Forms.ProgressBar
        prgRank.Location = New System.Drawing.Point(12, 12)
        prgRank.Size = New System.Drawing.Size(300, 23)
        prgRank.Visible = False
        ' The client area is the bar plus a 12-pixel margin on each side: 12+300+12 = 324 wide and
        ' 12+23+12 = 47 high.
        Me.ClientSize = New System.Drawing.Size(324, 47)
        Me.Controls.Add(prgRank)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "顧客ランク作成"
    End Sub
End Class
