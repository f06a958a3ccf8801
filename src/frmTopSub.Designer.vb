<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTopSub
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
    Public WithEvents lblNoT As System.Windows.Forms.Label
    Public WithEvents lblNo As System.Windows.Forms.Label
    Public WithEvents lblNameT As System.Windows.Forms.Label
    Public WithEvents lblName As System.Windows.Forms.Label
    Public WithEvents lsvStep As System.Windows.Forms.ListView
    Public WithEvents _lsvStep_ColumnHeader_1 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lsvStep_ColumnHeader_2 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lsvStep_ColumnHeader_3 As System.Windows.Forms.ColumnHeader
    Public WithEvents fraStatus As System.Windows.Forms.GroupBox
    Public WithEvents optUke As System.Windows.Forms.RadioButton
    Public WithEvents optDeli As System.Windows.Forms.RadioButton
    Public WithEvents optMisyu As System.Windows.Forms.RadioButton
    Public WithEvents optKan As System.Windows.Forms.RadioButton
    Public WithEvents lblStaffT As System.Windows.Forms.Label
    Public WithEvents cboStaff As System.Windows.Forms.ComboBox
    Public WithEvents lblTimeT As System.Windows.Forms.Label
    Public WithEvents dtpTime As System.Windows.Forms.DateTimePicker
    Public WithEvents btnOK As System.Windows.Forms.Button
    Public WithEvents btnCancel As System.Windows.Forms.Button

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblNoT = New System.Windows.Forms.Label()
        Me.lblNo = New System.Windows.Forms.Label()
        Me.lblNameT = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lsvStep = New System.Windows.Forms.ListView()
        Me._lsvStep_ColumnHeader_1 = New System.Windows.Forms.ColumnHeader()
        Me._lsvStep_ColumnHeader_2 = New System.Windows.Forms.ColumnHeader()
        Me._lsvStep_ColumnHeader_3 = New System.Windows.Forms.ColumnHeader()
        Me.fraStatus = New System.Windows.Forms.GroupBox()
        Me.optUke = New System.Windows.Forms.RadioButton()
        Me.optDeli = New System.Windows.Forms.RadioButton()
        Me.optMisyu = New System.Windows.Forms.RadioButton()
        Me.optKan = New System.Windows.Forms.RadioButton()
        Me.lblStaffT = New System.Windows.Forms.Label()
        Me.cboStaff = New System.Windows.Forms.ComboBox()
        Me.lblTimeT = New System.Windows.Forms.Label()
        Me.dtpTime = New System.Windows.Forms.DateTimePicker()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.fraStatus.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblNoT
        '
        Me.lblNoT.Location = New System.Drawing.Point(12, 14)
        Me.lblNoT.Name = "lblNoT"
        Me.lblNoT.Size = New System.Drawing.Size(76, 18)
        Me.lblNoT.Text = "注文No"
        '
        'lblNo
        '
        Me.lblNo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo.Location = New System.Drawing.Point(90, 12)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(318, 20)
        '
        'lblNameT
        '
        Me.lblNameT.Location = New System.Drawing.Point(12, 40)
        Me.lblNameT.Name = "lblNameT"
        Me.lblNameT.Size = New System.Drawing.Size(76, 18)
        Me.lblNameT.Text = "お客様名"
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName.Location = New System.Drawing.Point(90, 38)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(318, 20)
        '
        'lsvStep
        '
        Me.lsvStep.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me._lsvStep_ColumnHeader_1, Me._lsvStep_ColumnHeader_2, Me._lsvStep_ColumnHeader_3})
        Me.lsvStep.FullRowSelect = True
        Me.lsvStep.GridLines = True
        Me.lsvStep.Location = New System.Drawing.Point(12, 64)
        Me.lsvStep.MultiSelect = False
        Me.lsvStep.Name = "lsvStep"
        Me.lsvStep.Size = New System.Drawing.Size(396, 104)
        Me.lsvStep.TabStop = False
        Me.lsvStep.UseCompatibleStateImageBehavior = False
        Me.lsvStep.View = System.Windows.Forms.View.Details
        Me._lsvStep_ColumnHeader_1.Text = "ステータス"
        Me._lsvStep_ColumnHeader_1.Width = 96
        Me._lsvStep_ColumnHeader_2.Text = "時間"
        Me._lsvStep_ColumnHeader_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._lsvStep_ColumnHeader_2.Width = 84
        Me._lsvStep_ColumnHeader_3.Text = "スタッフ名"
        Me._lsvStep_ColumnHeader_3.Width = 190
        '
        'fraStatus
        '
        Me.fraStatus.Controls.Add(Me.optUke)
        Me.fraStatus.Controls.Add(Me.optDeli)
        Me.fraStatus.Controls.Add(Me.optMisyu)
        Me.fraStatus.Controls.Add(Me.optKan)
        Me.fraStatus.Location = New System.Drawing.Point(12, 176)
        Me.fraStatus.Name = "fraStatus"
        Me.fraStatus.Size = New System.Drawing.Size(396, 52)
        Me.fraStatus.TabIndex = 0
        Me.fraStatus.TabStop = False
        Me.fraStatus.Text = "ステータス"
        '
        'optUke
        '
        Me.optUke.Location = New System.Drawing.Point(12, 20)
        Me.optUke.Name = "optUke"
        Me.optUke.Size = New System.Drawing.Size(88, 24)
        Me.optUke.TabIndex = 0
        Me.optUke.Text = "1:受付"
        '
        'optDeli
        '
        Me.optDeli.Location = New System.Drawing.Point(106, 20)
        Me.optDeli.Name = "optDeli"
        Me.optDeli.Size = New System.Drawing.Size(88, 24)
        Me.optDeli.TabIndex = 1
        Me.optDeli.Text = "2:出発"
        '
        'optMisyu
        '
        Me.optMisyu.Location = New System.Drawing.Point(200, 20)
        Me.optMisyu.Name = "optMisyu"
        Me.optMisyu.Size = New System.Drawing.Size(88, 24)
        Me.optMisyu.TabIndex = 2
        Me.optMisyu.Text = "3:未収"
        '
        'optKan
        '
        Me.optKan.Location = New System.Drawing.Point(294, 20)
        Me.optKan.Name = "optKan"
        Me.optKan.Size = New System.Drawing.Size(88, 24)
        Me.optKan.TabIndex = 3
        Me.optKan.Text = "4:完了"
        '
        'lblStaffT
        '
        Me.lblStaffT.Location = New System.Drawing.Point(12, 242)
        Me.lblStaffT.Name = "lblStaffT"
        Me.lblStaffT.Size = New System.Drawing.Size(76, 18)
        Me.lblStaffT.Text = "スタッフ"
        '
        'cboStaff
        '
        Me.cboStaff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStaff.Location = New System.Drawing.Point(90, 238)
        Me.cboStaff.Name = "cboStaff"
        Me.cboStaff.Size = New System.Drawing.Size(180, 24)
        Me.cboStaff.TabIndex = 1
        '
        'lblTimeT
        '
        Me.lblTimeT.Location = New System.Drawing.Point(12, 276)
        Me.lblTimeT.Name = "lblTimeT"
        Me.lblTimeT.Size = New System.Drawing.Size(76, 18)
        Me.lblTimeT.Text = "時刻"
        '
        'dtpTime
        '
        Me.dtpTime.CustomFormat = "MM/dd HH:mm"
        Me.dtpTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTime.Location = New System.Drawing.Point(90, 272)
        Me.dtpTime.Name = "dtpTime"
        Me.dtpTime.ShowUpDown = True
        Me.dtpTime.Size = New System.Drawing.Size(130, 24)
        Me.dtpTime.TabIndex = 2
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(228, 310)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(86, 32)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "決定"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(322, 310)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(86, 32)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "キャンセル"
        '
        'frmTopSub
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(420, 354)
        Me.Controls.Add(Me.lblNoT)
        Me.Controls.Add(Me.lblNo)
        Me.Controls.Add(Me.lblNameT)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lsvStep)
        Me.Controls.Add(Me.fraStatus)
        Me.Controls.Add(Me.lblStaffT)
        Me.Controls.Add(Me.cboStaff)
        Me.Controls.Add(Me.lblTimeT)
        Me.Controls.Add(Me.dtpTime)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTopSub"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "出前進行状況入力"
        Me.fraStatus.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
