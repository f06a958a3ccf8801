<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreview
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ppvMain As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents picTool As System.Windows.Forms.Panel
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents imgUsa As System.Windows.Forms.PictureBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ppvMain = New System.Windows.Forms.PrintPreviewControl()
        Me.picTool = New System.Windows.Forms.Panel()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.imgUsa = New System.Windows.Forms.PictureBox()
        Me.picTool.SuspendLayout()
        Me.SuspendLayout()
        '
        'ppvMain
        '
        Me.ppvMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ppvMain.Location = New System.Drawing.Point(0, 40)
        Me.ppvMain.Name = "ppvMain"
        Me.ppvMain.Size = New System.Drawing.Size(784, 622)
        Me.ppvMain.TabIndex = 1
        '
        'picTool
        '
        Me.picTool.Controls.Add(Me.cmdPrint)
        Me.picTool.Controls.Add(Me.cmdBack)
        Me.picTool.Controls.Add(Me.cmdNext)
        Me.picTool.Controls.Add(Me.cmdClose)
        Me.picTool.Dock = System.Windows.Forms.DockStyle.Top
        Me.picTool.Location = New System.Drawing.Point(0, 0)
        Me.picTool.Name = "picTool"
        Me.picTool.Size = New System.Drawing.Size(784, 40)
        Me.picTool.TabIndex = 0
        '
        'cmdPrint
        '
        Me.cmdPrint.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdPrint.Location = New System.Drawing.Point(8, 6)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(96, 28)
        Me.cmdPrint.TabIndex = 0
        Me.cmdPrint.Text = "印刷(&P)"
        '
        'cmdBack
        '
        Me.cmdBack.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdBack.Location = New System.Drawing.Point(120, 6)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(96, 28)
        Me.cmdBack.TabIndex = 1
        Me.cmdBack.Text = "前ページ(&B)"
        '
        'cmdNext
        '
        Me.cmdNext.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdNext.Location = New System.Drawing.Point(222, 6)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(96, 28)
        Me.cmdNext.TabIndex = 2
        Me.cmdNext.Text = "次ページ(&N)"
        '
        'cmdClose
        '
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(334, 6)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(96, 28)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "閉じる(&C)"
        '
        'imgUsa (試し刷りの印。絵がないので白紙の画像)
        '
        Me.imgUsa.Image = New System.Drawing.Bitmap(200, 100)
        Me.imgUsa.Location = New System.Drawing.Point(0, 0)
        Me.imgUsa.Name = "imgUsa"
        Me.imgUsa.Size = New System.Drawing.Size(200, 100)
        Me.imgUsa.TabStop = False
        Me.imgUsa.Visible = False
        '
        'frmPreview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(784, 662)
        Me.Controls.Add(Me.ppvMain)
        Me.Controls.Add(Me.picTool)
        Me.Controls.Add(Me.imgUsa)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MinimizeBox = False
        Me.Name = "frmPreview"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "印刷プレビュー"
        Me.picTool.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
