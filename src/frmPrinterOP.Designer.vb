<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrinterOP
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
    Public WithEvents chkEtc As System.Windows.Forms.CheckBox
    Public WithEvents lblGyo As System.Windows.Forms.Label
    Public WithEvents udnGyo As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkEtc = New System.Windows.Forms.CheckBox()
        Me.lblGyo = New System.Windows.Forms.Label()
        Me.udnGyo = New System.Windows.Forms.NumericUpDown()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        CType(Me.udnGyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkEtc
        '
        Me.chkEtc.Location = New System.Drawing.Point(16, 14)
        Me.chkEtc.Name = "chkEtc"
        Me.chkEtc.Size = New System.Drawing.Size(300, 20)
        Me.chkEtc.TabIndex = 0
        Me.chkEtc.Text = "納品書に顧客備考を印刷する(&E)"
        '
        'lblGyo
        '
        Me.lblGyo.Location = New System.Drawing.Point(16, 48)
        Me.lblGyo.Name = "lblGyo"
        Me.lblGyo.Size = New System.Drawing.Size(230, 16)
        Me.lblGyo.TabIndex = 1
        Me.lblGyo.Text = "ドットプリンター伝票の1ページの商品行数："
        '
        'udnGyo
        '
        Me.udnGyo.Location = New System.Drawing.Point(250, 44)
        Me.udnGyo.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.udnGyo.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udnGyo.Name = "udnGyo"
        Me.udnGyo.Size = New System.Drawing.Size(50, 19)
        Me.udnGyo.TabIndex = 2
        Me.udnGyo.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'cmdOk
        '
        Me.cmdOk.Location = New System.Drawing.Point(132, 80)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(88, 28)
        Me.cmdOk.TabIndex = 3
        Me.cmdOk.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(228, 80)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(88, 28)
        Me.cmdCancel.TabIndex = 4
        Me.cmdCancel.Text = "キャンセル"
        '
        'frmPrinterOP
        '
        Me.AcceptButton = Me.cmdOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(330, 120)
        Me.Controls.Add(Me.chkEtc)
        Me.Controls.Add(Me.lblGyo)
        Me.Controls.Add(Me.udnGyo)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.cmdCancel)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrinterOP"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "納品書のオプション"
        CType(Me.udnGyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
