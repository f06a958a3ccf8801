<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRPSyokei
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
    Public WithEvents fraWidth As System.Windows.Forms.GroupBox
    Public WithEvents _optWidth_0 As System.Windows.Forms.RadioButton
    Public WithEvents _optWidth_1 As System.Windows.Forms.RadioButton
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.fraWidth = New System.Windows.Forms.GroupBox()
        Me._optWidth_0 = New System.Windows.Forms.RadioButton()
        Me._optWidth_1 = New System.Windows.Forms.RadioButton()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.fraWidth.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraWidth
        '
        Me.fraWidth.Controls.Add(Me._optWidth_0)
        Me.fraWidth.Controls.Add(Me._optWidth_1)
        Me.fraWidth.Location = New System.Drawing.Point(12, 10)
        Me.fraWidth.Name = "fraWidth"
        Me.fraWidth.Size = New System.Drawing.Size(280, 70)
        Me.fraWidth.TabIndex = 0
        Me.fraWidth.TabStop = False
        Me.fraWidth.Text = "レシート用紙の幅"
        '
        '_optWidth_0
        '
        Me._optWidth_0.Location = New System.Drawing.Point(16, 20)
        Me._optWidth_0.Name = "_optWidth_0"
        Me._optWidth_0.Size = New System.Drawing.Size(240, 20)
        Me._optWidth_0.TabIndex = 0
        Me._optWidth_0.Text = "80mm（初期値）"
        '
        '_optWidth_1
        '
        Me._optWidth_1.Location = New System.Drawing.Point(16, 42)
        Me._optWidth_1.Name = "_optWidth_1"
        Me._optWidth_1.Size = New System.Drawing.Size(240, 20)
        Me._optWidth_1.TabIndex = 1
        Me._optWidth_1.Text = "58mm"
        '
        'cmdOk
        '
        Me.cmdOk.Location = New System.Drawing.Point(108, 90)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(88, 28)
        Me.cmdOk.TabIndex = 1
        Me.cmdOk.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(204, 90)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(88, 28)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "キャンセル"
        '
        'frmRPSyokei
        '
        Me.AcceptButton = Me.cmdOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(304, 130)
        Me.Controls.Add(Me.fraWidth)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.cmdCancel)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRPSyokei"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "レシートの書式"
        Me.fraWidth.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
