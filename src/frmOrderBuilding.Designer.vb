<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrderBuilding
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
    'フォームは コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Public WithEvents lblMsg As System.Windows.Forms.Label
    Public WithEvents lsvBuilding As System.Windows.Forms.ListView
    Public WithEvents _lsvBuilding_ColumnHeader_1 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lsvBuilding_ColumnHeader_2 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lsvBuilding_ColumnHeader_3 As System.Windows.Forms.ColumnHeader
    Public WithEvents cmdGo As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblMsg = New System.Windows.Forms.Label
        Me.lsvBuilding = New System.Windows.Forms.ListView
        Me._lsvBuilding_ColumnHeader_1 = New System.Windows.Forms.ColumnHeader
        Me._lsvBuilding_ColumnHeader_2 = New System.Windows.Forms.ColumnHeader
        Me._lsvBuilding_ColumnHeader_3 = New System.Windows.Forms.ColumnHeader
        Me.cmdGo = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblMsg
        '
        Me.lblMsg.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(8, 8)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(534, 22)
        Me.lblMsg.TabIndex = 3
        '
        'lsvBuilding
        '
        Me.lsvBuilding.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me._lsvBuilding_ColumnHeader_1, Me._lsvBuilding_ColumnHeader_2, Me._lsvBuilding_ColumnHeader_3})
        Me.lsvBuilding.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lsvBuilding.FullRowSelect = True
        Me.lsvBuilding.GridLines = True
        Me.lsvBuilding.HideSelection = False
        Me.lsvBuilding.Location = New System.Drawing.Point(8, 34)
        Me.lsvBuilding.MultiSelect = False
        Me.lsvBuilding.Name = "lsvBuilding"
        Me.lsvBuilding.Size = New System.Drawing.Size(534, 262)
        Me.lsvBuilding.TabIndex = 0
        Me.lsvBuilding.UseCompatibleStateImageBehavior = False
        Me.lsvBuilding.View = System.Windows.Forms.View.Details
        '
        '_lsvBuilding_ColumnHeader_1
        '
        Me._lsvBuilding_ColumnHeader_1.Text = "建物名"
        Me._lsvBuilding_ColumnHeader_1.Width = 260
        '
        '_lsvBuilding_ColumnHeader_2
        '
        Me._lsvBuilding_ColumnHeader_2.Text = "番地"
        Me._lsvBuilding_ColumnHeader_2.Width = 130
        '
        '_lsvBuilding_ColumnHeader_3
        '
        Me._lsvBuilding_ColumnHeader_3.Text = "番地2"
        Me._lsvBuilding_ColumnHeader_3.Width = 130
        '
        'cmdGo
        '
        Me.cmdGo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdGo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdGo.Location = New System.Drawing.Point(370, 304)
        Me.cmdGo.Name = "cmdGo"
        Me.cmdGo.Size = New System.Drawing.Size(80, 37)
        Me.cmdGo.TabIndex = 1
        Me.cmdGo.Text = "入力"
        Me.cmdGo.UseVisualStyleBackColor = False
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(462, 304)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 37)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "ｷｬﾝｾﾙ"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'frmOrderBuilding
        '
        Me.AcceptButton = Me.cmdGo
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(550, 349)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.lsvBuilding)
        Me.Controls.Add(Me.cmdGo)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOrderBuilding"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "建物選択"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
