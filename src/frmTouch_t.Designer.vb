<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTouch_t
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgvKake = New System.Windows.Forms.DataGridView()
        Me.dgvList = New System.Windows.Forms.DataGridView()
        Me.lblAra = New System.Windows.Forms.Label()
        Me.lblAraPa = New System.Windows.Forms.Label()
        Me.lblDay = New System.Windows.Forms.Label()
        Me.lblEnd = New System.Windows.Forms.Label()
        Me.lblHai = New System.Windows.Forms.Label()
        Me.lblInEtc = New System.Windows.Forms.Label()
        Me.lblKen = New System.Windows.Forms.Label()
        Me.lblInTotal = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.lblTotalWari = New System.Windows.Forms.Label()
        Me.lblOutShi = New System.Windows.Forms.Label()
        Me.lblMoney = New System.Windows.Forms.Label()
        Me.lblOutKei = New System.Windows.Forms.Label()
        Me.lblOutTotal = New System.Windows.Forms.Label()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.lblUri = New System.Windows.Forms.Label()
        Me.lblUriTotal = New System.Windows.Forms.Label()
        Me.lsvOutTotalee = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lsvM = New System.Windows.Forms.ListView()
        Me.lsvStaff = New System.Windows.Forms.ListView()
        Me.lsvOutTotal = New System.Windows.Forms.ListView()
        Me.lsvInTotal = New System.Windows.Forms.ListView()
        Me.lsvTotal = New System.Windows.Forms.ListView()
        CType(Me.dgvKake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvKake
        '
        Me.dgvKake.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKake.Location = New System.Drawing.Point(32, 17)
        Me.dgvKake.Name = "dgvKake"
        Me.dgvKake.RowTemplate.Height = 21
        Me.dgvKake.Size = New System.Drawing.Size(78, 27)
        Me.dgvKake.TabIndex = 0
        '
        'dgvList
        '
        Me.dgvList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvList.Location = New System.Drawing.Point(32, 68)
        Me.dgvList.Name = "dgvList"
        Me.dgvList.RowTemplate.Height = 21
        Me.dgvList.Size = New System.Drawing.Size(78, 27)
        Me.dgvList.TabIndex = 1
        '
        'lblAra
        '
        Me.lblAra.AutoSize = True
        Me.lblAra.Location = New System.Drawing.Point(212, 17)
        Me.lblAra.Name = "lblAra"
        Me.lblAra.Size = New System.Drawing.Size(35, 12)
        Me.lblAra.TabIndex = 2
        Me.lblAra.Text = "lblAra"
        '
        'lblAraPa
        '
        Me.lblAraPa.AutoSize = True
        Me.lblAraPa.Location = New System.Drawing.Point(212, 45)
        Me.lblAraPa.Name = "lblAraPa"
        Me.lblAraPa.Size = New System.Drawing.Size(48, 12)
        Me.lblAraPa.TabIndex = 3
        Me.lblAraPa.Text = "lblAraPa"
        '
        'lblDay
        '
        Me.lblDay.AutoSize = True
        Me.lblDay.Location = New System.Drawing.Point(212, 83)
        Me.lblDay.Name = "lblDay"
        Me.lblDay.Size = New System.Drawing.Size(37, 12)
        Me.lblDay.TabIndex = 4
        Me.lblDay.Text = "lblDay"
        '
        'lblEnd
        '
        Me.lblEnd.AutoSize = True
        Me.lblEnd.Location = New System.Drawing.Point(212, 115)
        Me.lblEnd.Name = "lblEnd"
        Me.lblEnd.Size = New System.Drawing.Size(36, 12)
        Me.lblEnd.TabIndex = 5
        Me.lblEnd.Text = "lblEnd"
        '
        'lblHai
        '
        Me.lblHai.AutoSize = True
        Me.lblHai.Location = New System.Drawing.Point(116, 17)
        Me.lblHai.Name = "lblHai"
        Me.lblHai.Size = New System.Drawing.Size(34, 12)
        Me.lblHai.TabIndex = 6
        Me.lblHai.Text = "lblHai"
        '
        'lblInEtc
        '
        Me.lblInEtc.AutoSize = True
        Me.lblInEtc.Location = New System.Drawing.Point(116, 32)
        Me.lblInEtc.Name = "lblInEtc"
        Me.lblInEtc.Size = New System.Drawing.Size(43, 12)
        Me.lblInEtc.TabIndex = 7
        Me.lblInEtc.Text = "lblInEtc"
        '
        'lblKen
        '
        Me.lblKen.AutoSize = True
        Me.lblKen.Location = New System.Drawing.Point(116, 55)
        Me.lblKen.Name = "lblKen"
        Me.lblKen.Size = New System.Drawing.Size(36, 12)
        Me.lblKen.TabIndex = 8
        Me.lblKen.Text = "lblKen"
        '
        'lblInTotal
        '
        Me.lblInTotal.AutoSize = True
        Me.lblInTotal.Location = New System.Drawing.Point(116, 68)
        Me.lblInTotal.Name = "lblInTotal"
        Me.lblInTotal.Size = New System.Drawing.Size(52, 12)
        Me.lblInTotal.TabIndex = 9
        Me.lblInTotal.Text = "lblInTotal"
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Location = New System.Drawing.Point(116, 83)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(43, 12)
        Me.lblTotal.TabIndex = 10
        Me.lblTotal.Text = "lblTotal"
        '
        'lblTotalWari
        '
        Me.lblTotalWari.AutoSize = True
        Me.lblTotalWari.Location = New System.Drawing.Point(116, 95)
        Me.lblTotalWari.Name = "lblTotalWari"
        Me.lblTotalWari.Size = New System.Drawing.Size(65, 12)
        Me.lblTotalWari.TabIndex = 11
        Me.lblTotalWari.Text = "lblTotalWari"
        '
        'lblOutShi
        '
        Me.lblOutShi.AutoSize = True
        Me.lblOutShi.Location = New System.Drawing.Point(116, 115)
        Me.lblOutShi.Name = "lblOutShi"
        Me.lblOutShi.Size = New System.Drawing.Size(51, 12)
        Me.lblOutShi.TabIndex = 12
        Me.lblOutShi.Text = "lblOutShi"
        '
        'lblMoney
        '
        Me.lblMoney.AutoSize = True
        Me.lblMoney.Location = New System.Drawing.Point(116, 130)
        Me.lblMoney.Name = "lblMoney"
        Me.lblMoney.Size = New System.Drawing.Size(50, 12)
        Me.lblMoney.TabIndex = 13
        Me.lblMoney.Text = "lblMoney"
        '
        'lblOutKei
        '
        Me.lblOutKei.AutoSize = True
        Me.lblOutKei.Location = New System.Drawing.Point(116, 149)
        Me.lblOutKei.Name = "lblOutKei"
        Me.lblOutKei.Size = New System.Drawing.Size(51, 12)
        Me.lblOutKei.TabIndex = 14
        Me.lblOutKei.Text = "lblOutKei"
        '
        'lblOutTotal
        '
        Me.lblOutTotal.AutoSize = True
        Me.lblOutTotal.Location = New System.Drawing.Point(110, 172)
        Me.lblOutTotal.Name = "lblOutTotal"
        Me.lblOutTotal.Size = New System.Drawing.Size(61, 12)
        Me.lblOutTotal.TabIndex = 15
        Me.lblOutTotal.Text = "lblOutTotal"
        '
        'lblStart
        '
        Me.lblStart.AutoSize = True
        Me.lblStart.Location = New System.Drawing.Point(212, 140)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(42, 12)
        Me.lblStart.TabIndex = 16
        Me.lblStart.Text = "lblStart"
        '
        'lblUri
        '
        Me.lblUri.AutoSize = True
        Me.lblUri.Location = New System.Drawing.Point(210, 172)
        Me.lblUri.Name = "lblUri"
        Me.lblUri.Size = New System.Drawing.Size(32, 12)
        Me.lblUri.TabIndex = 17
        Me.lblUri.Text = "lblUri"
        '
        'lblUriTotal
        '
        Me.lblUriTotal.AutoSize = True
        Me.lblUriTotal.Location = New System.Drawing.Point(210, 197)
        Me.lblUriTotal.Name = "lblUriTotal"
        Me.lblUriTotal.Size = New System.Drawing.Size(58, 12)
        Me.lblUriTotal.TabIndex = 18
        Me.lblUriTotal.Text = "lblUriTotal"
        '
        'lsvOutTotalee
        '
        Me.lsvOutTotalee.AutoSize = True
        Me.lsvOutTotalee.Location = New System.Drawing.Point(210, 220)
        Me.lsvOutTotalee.Name = "lsvOutTotalee"
        Me.lsvOutTotalee.Size = New System.Drawing.Size(64, 12)
        Me.lsvOutTotalee.TabIndex = 19
        Me.lsvOutTotalee.Text = "lsvOutTotal"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(211, 242)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 12)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Label5"
        '
        'lsvM
        '
        Me.lsvM.Location = New System.Drawing.Point(23, 130)
        Me.lsvM.Name = "lsvM"
        Me.lsvM.Size = New System.Drawing.Size(68, 19)
        Me.lsvM.TabIndex = 21
        Me.lsvM.UseCompatibleStateImageBehavior = False
        '
        'lsvStaff
        '
        Me.lsvStaff.Location = New System.Drawing.Point(23, 165)
        Me.lsvStaff.Name = "lsvStaff"
        Me.lsvStaff.Size = New System.Drawing.Size(68, 19)
        Me.lsvStaff.TabIndex = 22
        Me.lsvStaff.UseCompatibleStateImageBehavior = False
        '
        'lsvOutTotal
        '
        Me.lsvOutTotal.Location = New System.Drawing.Point(23, 188)
        Me.lsvOutTotal.Name = "lsvOutTotal"
        Me.lsvOutTotal.Size = New System.Drawing.Size(68, 19)
        Me.lsvOutTotal.TabIndex = 23
        Me.lsvOutTotal.UseCompatibleStateImageBehavior = False
        '
        'lsvInTotal
        '
        Me.lsvInTotal.Location = New System.Drawing.Point(23, 213)
        Me.lsvInTotal.Name = "lsvInTotal"
        Me.lsvInTotal.Size = New System.Drawing.Size(68, 19)
        Me.lsvInTotal.TabIndex = 24
        Me.lsvInTotal.UseCompatibleStateImageBehavior = False
        '
        'lsvTotal
        '
        Me.lsvTotal.Location = New System.Drawing.Point(23, 235)
        Me.lsvTotal.Name = "lsvTotal"
        Me.lsvTotal.Size = New System.Drawing.Size(68, 19)
        Me.lsvTotal.TabIndex = 25
        Me.lsvTotal.UseCompatibleStateImageBehavior = False
        '
        'frmTouch_t
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.Add(Me.lsvTotal)
        Me.Controls.Add(Me.lsvInTotal)
        Me.Controls.Add(Me.lsvOutTotal)
        Me.Controls.Add(Me.lsvStaff)
        Me.Controls.Add(Me.lsvM)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lsvOutTotalee)
        Me.Controls.Add(Me.lblUriTotal)
        Me.Controls.Add(Me.lblUri)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.lblOutTotal)
        Me.Controls.Add(Me.lblOutKei)
        Me.Controls.Add(Me.lblMoney)
        Me.Controls.Add(Me.lblOutShi)
        Me.Controls.Add(Me.lblTotalWari)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.lblInTotal)
        Me.Controls.Add(Me.lblKen)
        Me.Controls.Add(Me.lblInEtc)
        Me.Controls.Add(Me.lblHai)
        Me.Controls.Add(Me.lblEnd)
        Me.Controls.Add(Me.lblDay)
        Me.Controls.Add(Me.lblAraPa)
        Me.Controls.Add(Me.lblAra)
        Me.Controls.Add(Me.dgvList)
        Me.Controls.Add(Me.dgvKake)
        Me.Name = "frmTouch_t"
        Me.Text = "frmTouch"
        CType(Me.dgvKake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvKake As System.Windows.Forms.DataGridView
    Friend WithEvents dgvList As System.Windows.Forms.DataGridView
    Friend WithEvents lblAra As System.Windows.Forms.Label
    Friend WithEvents lblAraPa As System.Windows.Forms.Label
    Friend WithEvents lblDay As System.Windows.Forms.Label
    Friend WithEvents lblEnd As System.Windows.Forms.Label
    Friend WithEvents lblHai As System.Windows.Forms.Label
    Friend WithEvents lblInEtc As System.Windows.Forms.Label
    Friend WithEvents lblKen As System.Windows.Forms.Label
    Friend WithEvents lblInTotal As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblTotalWari As System.Windows.Forms.Label
    Friend WithEvents lblOutShi As System.Windows.Forms.Label
    Friend WithEvents lblMoney As System.Windows.Forms.Label
    Friend WithEvents lblOutKei As System.Windows.Forms.Label
    Friend WithEvents lblOutTotal As System.Windows.Forms.Label
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents lblUri As System.Windows.Forms.Label
    Friend WithEvents lblUriTotal As System.Windows.Forms.Label
    Friend WithEvents lsvOutTotalee As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lsvM As System.Windows.Forms.ListView
    Friend WithEvents lsvStaff As System.Windows.Forms.ListView
    Friend WithEvents lsvOutTotal As System.Windows.Forms.ListView
    Friend WithEvents lsvInTotal As System.Windows.Forms.ListView
    Friend WithEvents lsvTotal As System.Windows.Forms.ListView
End Class
