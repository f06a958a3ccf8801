<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrder_t
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        Me.MdiParent = frmMDI
        frmMDI.Show()
    End Sub
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents txtEtc As System.Windows.Forms.TextBox
    Public WithEvents txtShiku As System.Windows.Forms.TextBox
    Public WithEvents txtBanchi As System.Windows.Forms.TextBox
    Public WithEvents txtBuilding As System.Windows.Forms.TextBox
    Public WithEvents txtZip As System.Windows.Forms.TextBox
    Public WithEvents txtName As System.Windows.Forms.TextBox
    Public WithEvents txtNameKana As System.Windows.Forms.TextBox
    Public WithEvents _lbl2_6 As System.Windows.Forms.Label
    Public WithEvents lblMsg As System.Windows.Forms.Label
    Public WithEvents _lbl2_3 As System.Windows.Forms.Label
    Public WithEvents _lbl2_4 As System.Windows.Forms.Label
    Public WithEvents _lbl2_5 As System.Windows.Forms.Label
    Public WithEvents _lbl2_2 As System.Windows.Forms.Label
    Public WithEvents _lbl2_0 As System.Windows.Forms.Label
    Public WithEvents _lbl2_1 As System.Windows.Forms.Label
    Public WithEvents _cmdNo_13 As System.Windows.Forms.Button
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents cmdRireki As System.Windows.Forms.Button
    Public WithEvents txtTel As System.Windows.Forms.TextBox
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrder_t))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnFuri = New System.Windows.Forms.Button
        Me.btnName50 = New System.Windows.Forms.Button
        Me.btnAddress = New System.Windows.Forms.Button
        Me.btnNew = New System.Windows.Forms.Button
        Me.btnCust = New System.Windows.Forms.Button
        Me.txtEtc = New System.Windows.Forms.TextBox
        Me.txtShiku = New System.Windows.Forms.TextBox
        Me.txtBanchi = New System.Windows.Forms.TextBox
        Me.txtBuilding = New System.Windows.Forms.TextBox
        Me.txtZip = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtNameKana = New System.Windows.Forms.TextBox
        Me._lbl2_6 = New System.Windows.Forms.Label
        Me.lblMsg = New System.Windows.Forms.Label
        Me._lbl2_3 = New System.Windows.Forms.Label
        Me._lbl2_4 = New System.Windows.Forms.Label
        Me._lbl2_5 = New System.Windows.Forms.Label
        Me._lbl2_2 = New System.Windows.Forms.Label
        Me._lbl2_0 = New System.Windows.Forms.Label
        Me._lbl2_1 = New System.Windows.Forms.Label
        Me._btnNext_2 = New System.Windows.Forms.Button
        Me.btnChange = New System.Windows.Forms.Button
        Me.btnZip = New System.Windows.Forms.Button
        Me.btnBuilding = New System.Windows.Forms.Button
        Me._cmdNo_13 = New System.Windows.Forms.Button
        Me.cmdRireki = New System.Windows.Forms.Button
        Me.txtTel = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnCTI = New System.Windows.Forms.Button
        Me.btnOut = New System.Windows.Forms.Button
        Me.btnCheck = New System.Windows.Forms.Button
        Me.picPanel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me._cmdNo_15 = New System.Windows.Forms.Button
        Me._cmdNo_14 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me._btnNext_1 = New System.Windows.Forms.Button
        Me.cmdAllClear = New System.Windows.Forms.Button
        Me.cmdClear = New System.Windows.Forms.Button
        Me._cmdNo_0 = New System.Windows.Forms.Button
        Me._cmdNo_9 = New System.Windows.Forms.Button
        Me._cmdNo_8 = New System.Windows.Forms.Button
        Me._cmdNo_7 = New System.Windows.Forms.Button
        Me._cmdNo_6 = New System.Windows.Forms.Button
        Me._cmdNo_4 = New System.Windows.Forms.Button
        Me._cmdNo_5 = New System.Windows.Forms.Button
        Me._cmdNo_3 = New System.Windows.Forms.Button
        Me._cmdNo_2 = New System.Windows.Forms.Button
        Me._cmdNo_1 = New System.Windows.Forms.Button
        Me._cmdNo_12 = New System.Windows.Forms.Button
        Me.picPanel2 = New System.Windows.Forms.Panel
        Me.btnMap = New System.Windows.Forms.Button
        Me.txtAttr = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.picPanel1.SuspendLayout()
        Me.picPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnFuri
        '
        Me.btnFuri.BackColor = System.Drawing.Color.Transparent
        Me.btnFuri.FlatAppearance.BorderSize = 0
        Me.btnFuri.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnFuri.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnFuri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFuri.ForeColor = System.Drawing.Color.Transparent
        Me.btnFuri.Image = CType(resources.GetObject("btnFuri.Image"), System.Drawing.Image)
        Me.btnFuri.Location = New System.Drawing.Point(446, 69)
        Me.btnFuri.Name = "btnFuri"
        Me.btnFuri.Size = New System.Drawing.Size(84, 44)
        Me.btnFuri.TabIndex = 25
        Me.btnFuri.UseVisualStyleBackColor = False
        '
        'btnName50
        '
        Me.btnName50.BackColor = System.Drawing.Color.Transparent
        Me.btnName50.FlatAppearance.BorderSize = 0
        Me.btnName50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnName50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnName50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnName50.ForeColor = System.Drawing.Color.Transparent
        Me.btnName50.Image = CType(resources.GetObject("btnName50.Image"), System.Drawing.Image)
        Me.btnName50.Location = New System.Drawing.Point(350, 69)
        Me.btnName50.Name = "btnName50"
        Me.btnName50.Size = New System.Drawing.Size(84, 44)
        Me.btnName50.TabIndex = 24
        Me.btnName50.UseVisualStyleBackColor = False
        '
        'btnAddress
        '
        Me.btnAddress.BackColor = System.Drawing.Color.Transparent
        Me.btnAddress.FlatAppearance.BorderSize = 0
        Me.btnAddress.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnAddress.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnAddress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddress.ForeColor = System.Drawing.Color.Transparent
        Me.btnAddress.Image = CType(resources.GetObject("btnAddress.Image"), System.Drawing.Image)
        Me.btnAddress.Location = New System.Drawing.Point(446, 123)
        Me.btnAddress.Name = "btnAddress"
        Me.btnAddress.Size = New System.Drawing.Size(84, 44)
        Me.btnAddress.TabIndex = 27
        Me.btnAddress.UseVisualStyleBackColor = False
        '
        'btnNew
        '
        Me.btnNew.BackColor = System.Drawing.Color.Transparent
        Me.btnNew.FlatAppearance.BorderSize = 0
        Me.btnNew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNew.ForeColor = System.Drawing.Color.Transparent
        Me.btnNew.Image = CType(resources.GetObject("btnNew.Image"), System.Drawing.Image)
        Me.btnNew.Location = New System.Drawing.Point(553, 109)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(100, 66)
        Me.btnNew.TabIndex = 34
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'btnCust
        '
        Me.btnCust.BackColor = System.Drawing.Color.Transparent
        Me.btnCust.FlatAppearance.BorderSize = 0
        Me.btnCust.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnCust.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnCust.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCust.ForeColor = System.Drawing.Color.Transparent
        Me.btnCust.Image = CType(resources.GetObject("btnCust.Image"), System.Drawing.Image)
        Me.btnCust.Location = New System.Drawing.Point(553, 180)
        Me.btnCust.Name = "btnCust"
        Me.btnCust.Size = New System.Drawing.Size(100, 66)
        Me.btnCust.TabIndex = 36
        Me.btnCust.UseVisualStyleBackColor = False
        '
        'txtEtc
        '
        Me.txtEtc.AcceptsReturn = True
        Me.txtEtc.BackColor = System.Drawing.SystemColors.Window
        Me.txtEtc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEtc.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEtc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtEtc.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtEtc.Location = New System.Drawing.Point(74, 294)
        Me.txtEtc.MaxLength = 25
        Me.txtEtc.Name = "txtEtc"
        Me.txtEtc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEtc.Size = New System.Drawing.Size(362, 23)
        Me.txtEtc.TabIndex = 33
        '
        'txtShiku
        '
        Me.txtShiku.AcceptsReturn = True
        Me.txtShiku.BackColor = System.Drawing.SystemColors.Window
        Me.txtShiku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiku.Location = New System.Drawing.Point(74, 134)
        Me.txtShiku.MaxLength = 25
        Me.txtShiku.Name = "txtShiku"
        Me.txtShiku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShiku.Size = New System.Drawing.Size(361, 23)
        Me.txtShiku.TabIndex = 26
        '
        'txtBanchi
        '
        Me.txtBanchi.AcceptsReturn = True
        Me.txtBanchi.BackColor = System.Drawing.SystemColors.Window
        Me.txtBanchi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBanchi.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBanchi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBanchi.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtBanchi.Location = New System.Drawing.Point(74, 174)
        Me.txtBanchi.MaxLength = 25
        Me.txtBanchi.Name = "txtBanchi"
        Me.txtBanchi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBanchi.Size = New System.Drawing.Size(361, 23)
        Me.txtBanchi.TabIndex = 28
        '
        'txtBuilding
        '
        Me.txtBuilding.AcceptsReturn = True
        Me.txtBuilding.BackColor = System.Drawing.SystemColors.Window
        Me.txtBuilding.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBuilding.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBuilding.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBuilding.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBuilding.Location = New System.Drawing.Point(74, 214)
        Me.txtBuilding.MaxLength = 20
        Me.txtBuilding.Name = "txtBuilding"
        Me.txtBuilding.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBuilding.Size = New System.Drawing.Size(361, 23)
        Me.txtBuilding.TabIndex = 29
        '
        'txtZip
        '
        Me.txtZip.AcceptsReturn = True
        Me.txtZip.BackColor = System.Drawing.SystemColors.Window
        Me.txtZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZip.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtZip.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZip.Location = New System.Drawing.Point(74, 254)
        Me.txtZip.MaxLength = 8
        Me.txtZip.Name = "txtZip"
        Me.txtZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtZip.Size = New System.Drawing.Size(73, 23)
        Me.txtZip.TabIndex = 31
        '
        'txtName
        '
        Me.txtName.AcceptsReturn = True
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtName.Location = New System.Drawing.Point(74, 40)
        Me.txtName.MaxLength = 0
        Me.txtName.Name = "txtName"
        Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtName.Size = New System.Drawing.Size(268, 23)
        Me.txtName.TabIndex = 22
        '
        'txtNameKana
        '
        Me.txtNameKana.AcceptsReturn = True
        Me.txtNameKana.BackColor = System.Drawing.SystemColors.Window
        Me.txtNameKana.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNameKana.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNameKana.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNameKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtNameKana.Location = New System.Drawing.Point(74, 80)
        Me.txtNameKana.MaxLength = 30
        Me.txtNameKana.Name = "txtNameKana"
        Me.txtNameKana.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNameKana.Size = New System.Drawing.Size(268, 23)
        Me.txtNameKana.TabIndex = 23
        '
        '_lbl2_6
        '
        Me._lbl2_6.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lbl2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lbl2_6.Location = New System.Drawing.Point(28, 294)
        Me._lbl2_6.Name = "_lbl2_6"
        Me._lbl2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_6.Size = New System.Drawing.Size(49, 17)
        Me._lbl2_6.TabIndex = 31
        Me._lbl2_6.Text = "備考："
        Me._lbl2_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.SystemColors.Control
        Me.lblMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMsg.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMsg.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMsg.Location = New System.Drawing.Point(557, 41)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMsg.Size = New System.Drawing.Size(201, 57)
        Me.lblMsg.TabIndex = 28
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblMsg.Visible = False
        '
        '_lbl2_3
        '
        Me._lbl2_3.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lbl2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lbl2_3.Location = New System.Drawing.Point(2, 134)
        Me._lbl2_3.Name = "_lbl2_3"
        Me._lbl2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_3.Size = New System.Drawing.Size(75, 17)
        Me._lbl2_3.TabIndex = 27
        Me._lbl2_3.Text = "市区町村："
        Me._lbl2_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lbl2_4
        '
        Me._lbl2_4.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lbl2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lbl2_4.Location = New System.Drawing.Point(28, 174)
        Me._lbl2_4.Name = "_lbl2_4"
        Me._lbl2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_4.Size = New System.Drawing.Size(49, 17)
        Me._lbl2_4.TabIndex = 26
        Me._lbl2_4.Text = "番地："
        Me._lbl2_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lbl2_5
        '
        Me._lbl2_5.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lbl2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lbl2_5.Location = New System.Drawing.Point(4, 214)
        Me._lbl2_5.Name = "_lbl2_5"
        Me._lbl2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_5.Size = New System.Drawing.Size(73, 17)
        Me._lbl2_5.TabIndex = 25
        Me._lbl2_5.Text = "ﾏﾝｼｮﾝ名："
        Me._lbl2_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lbl2_2
        '
        Me._lbl2_2.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lbl2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lbl2_2.Location = New System.Drawing.Point(-4, 254)
        Me._lbl2_2.Name = "_lbl2_2"
        Me._lbl2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_2.Size = New System.Drawing.Size(81, 17)
        Me._lbl2_2.TabIndex = 24
        Me._lbl2_2.Text = "郵便番号："
        Me._lbl2_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lbl2_0
        '
        Me._lbl2_0.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lbl2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lbl2_0.Location = New System.Drawing.Point(29, 40)
        Me._lbl2_0.Name = "_lbl2_0"
        Me._lbl2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_0.Size = New System.Drawing.Size(48, 17)
        Me._lbl2_0.TabIndex = 23
        Me._lbl2_0.Text = "名前："
        Me._lbl2_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lbl2_1
        '
        Me._lbl2_1.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lbl2_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._lbl2_1.Location = New System.Drawing.Point(25, 80)
        Me._lbl2_1.Name = "_lbl2_1"
        Me._lbl2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_1.Size = New System.Drawing.Size(52, 17)
        Me._lbl2_1.TabIndex = 22
        Me._lbl2_1.Text = "ﾌﾘｶﾞﾅ："
        Me._lbl2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_btnNext_2
        '
        Me._btnNext_2.BackColor = System.Drawing.Color.Transparent
        Me._btnNext_2.FlatAppearance.BorderSize = 0
        Me._btnNext_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me._btnNext_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me._btnNext_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._btnNext_2.ForeColor = System.Drawing.Color.Transparent
        Me._btnNext_2.Image = CType(resources.GetObject("_btnNext_2.Image"), System.Drawing.Image)
        Me._btnNext_2.Location = New System.Drawing.Point(607, 269)
        Me._btnNext_2.Name = "_btnNext_2"
        Me._btnNext_2.Size = New System.Drawing.Size(100, 66)
        Me._btnNext_2.TabIndex = 37
        Me._btnNext_2.UseVisualStyleBackColor = False
        '
        'btnChange
        '
        Me.btnChange.BackColor = System.Drawing.Color.Transparent
        Me.btnChange.FlatAppearance.BorderSize = 0
        Me.btnChange.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnChange.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnChange.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChange.ForeColor = System.Drawing.Color.Transparent
        Me.btnChange.Image = CType(resources.GetObject("btnChange.Image"), System.Drawing.Image)
        Me.btnChange.Location = New System.Drawing.Point(659, 109)
        Me.btnChange.Name = "btnChange"
        Me.btnChange.Size = New System.Drawing.Size(100, 66)
        Me.btnChange.TabIndex = 35
        Me.btnChange.UseVisualStyleBackColor = False
        '
        'btnZip
        '
        Me.btnZip.BackColor = System.Drawing.Color.Transparent
        Me.btnZip.FlatAppearance.BorderSize = 0
        Me.btnZip.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnZip.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnZip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnZip.ForeColor = System.Drawing.Color.Transparent
        Me.btnZip.Image = CType(resources.GetObject("btnZip.Image"), System.Drawing.Image)
        Me.btnZip.Location = New System.Drawing.Point(160, 243)
        Me.btnZip.Name = "btnZip"
        Me.btnZip.Size = New System.Drawing.Size(84, 44)
        Me.btnZip.TabIndex = 32
        Me.btnZip.UseVisualStyleBackColor = False
        '
        'btnBuilding
        '
        Me.btnBuilding.BackColor = System.Drawing.Color.Transparent
        Me.btnBuilding.FlatAppearance.BorderSize = 0
        Me.btnBuilding.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnBuilding.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnBuilding.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuilding.ForeColor = System.Drawing.Color.Transparent
        Me.btnBuilding.Image = CType(resources.GetObject("btnBuilding.Image"), System.Drawing.Image)
        Me.btnBuilding.Location = New System.Drawing.Point(446, 202)
        Me.btnBuilding.Name = "btnBuilding"
        Me.btnBuilding.Size = New System.Drawing.Size(84, 44)
        Me.btnBuilding.TabIndex = 30
        Me.btnBuilding.UseVisualStyleBackColor = False
        '
        '_cmdNo_13
        '
        Me._cmdNo_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_13.Location = New System.Drawing.Point(432, 87)
        Me._cmdNo_13.Name = "_cmdNo_13"
        Me._cmdNo_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_13.Size = New System.Drawing.Size(73, 41)
        Me._cmdNo_13.TabIndex = 7
        Me._cmdNo_13.Text = "090"
        Me._cmdNo_13.UseVisualStyleBackColor = False
        '
        'cmdRireki
        '
        Me.cmdRireki.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdRireki.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRireki.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdRireki.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRireki.Location = New System.Drawing.Point(276, 43)
        Me.cmdRireki.Name = "cmdRireki"
        Me.cmdRireki.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRireki.Size = New System.Drawing.Size(97, 32)
        Me.cmdRireki.TabIndex = 1
        Me.cmdRireki.Text = "▼着信履歴"
        Me.cmdRireki.UseVisualStyleBackColor = False
        '
        'txtTel
        '
        Me.txtTel.AcceptsReturn = True
        Me.txtTel.AllowDrop = True
        Me.txtTel.BackColor = System.Drawing.SystemColors.Window
        Me.txtTel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 19.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTel.Location = New System.Drawing.Point(74, 43)
        Me.txtTel.MaxLength = 12
        Me.txtTel.Name = "txtTel"
        Me.txtTel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTel.Size = New System.Drawing.Size(195, 33)
        Me.txtTel.TabIndex = 0
        Me.txtTel.Text = "09012345678"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'btnCTI
        '
        Me.btnCTI.BackColor = System.Drawing.Color.Transparent
        Me.btnCTI.FlatAppearance.BorderSize = 0
        Me.btnCTI.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnCTI.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnCTI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCTI.ForeColor = System.Drawing.Color.Transparent
        Me.btnCTI.Image = CType(resources.GetObject("btnCTI.Image"), System.Drawing.Image)
        Me.btnCTI.Location = New System.Drawing.Point(71, 86)
        Me.btnCTI.Name = "btnCTI"
        Me.btnCTI.Size = New System.Drawing.Size(199, 66)
        Me.btnCTI.TabIndex = 2
        Me.btnCTI.UseVisualStyleBackColor = False
        '
        'btnOut
        '
        Me.btnOut.BackColor = System.Drawing.Color.Transparent
        Me.btnOut.FlatAppearance.BorderSize = 0
        Me.btnOut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnOut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnOut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOut.ForeColor = System.Drawing.Color.Transparent
        Me.btnOut.Image = CType(resources.GetObject("btnOut.Image"), System.Drawing.Image)
        Me.btnOut.Location = New System.Drawing.Point(170, 155)
        Me.btnOut.Name = "btnOut"
        Me.btnOut.Size = New System.Drawing.Size(100, 66)
        Me.btnOut.TabIndex = 4
        Me.btnOut.UseVisualStyleBackColor = False
        '
        'btnCheck
        '
        Me.btnCheck.BackColor = System.Drawing.Color.Transparent
        Me.btnCheck.FlatAppearance.BorderSize = 0
        Me.btnCheck.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnCheck.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCheck.ForeColor = System.Drawing.Color.Transparent
        Me.btnCheck.Image = CType(resources.GetObject("btnCheck.Image"), System.Drawing.Image)
        Me.btnCheck.Location = New System.Drawing.Point(71, 155)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(100, 66)
        Me.btnCheck.TabIndex = 3
        Me.btnCheck.UseVisualStyleBackColor = False
        '
        'picPanel1
        '
        Me.picPanel1.BackColor = System.Drawing.Color.Transparent
        Me.picPanel1.Controls.Add(Me.txtTel)
        Me.picPanel1.Controls.Add(Me.Panel2)
        Me.picPanel1.Controls.Add(Me._cmdNo_15)
        Me.picPanel1.Controls.Add(Me._cmdNo_14)
        Me.picPanel1.Controls.Add(Me.Label1)
        Me.picPanel1.Controls.Add(Me._cmdNo_13)
        Me.picPanel1.Controls.Add(Me.btnCheck)
        Me.picPanel1.Controls.Add(Me._btnNext_1)
        Me.picPanel1.Controls.Add(Me.cmdAllClear)
        Me.picPanel1.Controls.Add(Me.cmdClear)
        Me.picPanel1.Controls.Add(Me.btnCTI)
        Me.picPanel1.Controls.Add(Me._cmdNo_0)
        Me.picPanel1.Controls.Add(Me.btnOut)
        Me.picPanel1.Controls.Add(Me.cmdRireki)
        Me.picPanel1.Controls.Add(Me._cmdNo_9)
        Me.picPanel1.Controls.Add(Me._cmdNo_8)
        Me.picPanel1.Controls.Add(Me._cmdNo_7)
        Me.picPanel1.Controls.Add(Me._cmdNo_6)
        Me.picPanel1.Controls.Add(Me._cmdNo_4)
        Me.picPanel1.Controls.Add(Me._cmdNo_5)
        Me.picPanel1.Controls.Add(Me._cmdNo_3)
        Me.picPanel1.Controls.Add(Me._cmdNo_2)
        Me.picPanel1.Controls.Add(Me._cmdNo_1)
        Me.picPanel1.Controls.Add(Me._cmdNo_12)
        Me.picPanel1.ForeColor = System.Drawing.Color.Gray
        Me.picPanel1.Location = New System.Drawing.Point(10, 10)
        Me.picPanel1.Name = "picPanel1"
        Me.picPanel1.Size = New System.Drawing.Size(794, 233)
        Me.picPanel1.TabIndex = 23
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(792, 24)
        Me.Panel2.TabIndex = 24
        '
        '_cmdNo_15
        '
        Me._cmdNo_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_15.Location = New System.Drawing.Point(432, 177)
        Me._cmdNo_15.Name = "_cmdNo_15"
        Me._cmdNo_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_15.Size = New System.Drawing.Size(73, 41)
        Me._cmdNo_15.TabIndex = 9
        Me._cmdNo_15.Text = "070"
        Me._cmdNo_15.UseVisualStyleBackColor = False
        '
        '_cmdNo_14
        '
        Me._cmdNo_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_14.Location = New System.Drawing.Point(432, 132)
        Me._cmdNo_14.Name = "_cmdNo_14"
        Me._cmdNo_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_14.Size = New System.Drawing.Size(73, 41)
        Me._cmdNo_14.TabIndex = 8
        Me._cmdNo_14.Text = "080"
        Me._cmdNo_14.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(-3, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(80, 19)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "電話番号："
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_btnNext_1
        '
        Me._btnNext_1.BackColor = System.Drawing.Color.Transparent
        Me._btnNext_1.FlatAppearance.BorderSize = 0
        Me._btnNext_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me._btnNext_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me._btnNext_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._btnNext_1.ForeColor = System.Drawing.Color.Transparent
        Me._btnNext_1.Image = CType(resources.GetObject("_btnNext_1.Image"), System.Drawing.Image)
        Me._btnNext_1.Location = New System.Drawing.Point(274, 155)
        Me._btnNext_1.Name = "_btnNext_1"
        Me._btnNext_1.Size = New System.Drawing.Size(100, 66)
        Me._btnNext_1.TabIndex = 5
        Me._btnNext_1.UseVisualStyleBackColor = False
        '
        'cmdAllClear
        '
        Me.cmdAllClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdAllClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAllClear.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdAllClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAllClear.Location = New System.Drawing.Point(679, 87)
        Me.cmdAllClear.Name = "cmdAllClear"
        Me.cmdAllClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAllClear.Size = New System.Drawing.Size(65, 41)
        Me.cmdAllClear.TabIndex = 21
        Me.cmdAllClear.Text = "<<"
        Me.cmdAllClear.UseVisualStyleBackColor = False
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear.Location = New System.Drawing.Point(679, 42)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear.Size = New System.Drawing.Size(65, 41)
        Me.cmdClear.TabIndex = 20
        Me.cmdClear.Text = "<"
        Me.cmdClear.UseVisualStyleBackColor = False
        '
        '_cmdNo_0
        '
        Me._cmdNo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_0.Location = New System.Drawing.Point(519, 177)
        Me._cmdNo_0.Name = "_cmdNo_0"
        Me._cmdNo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_0.Size = New System.Drawing.Size(41, 41)
        Me._cmdNo_0.TabIndex = 10
        Me._cmdNo_0.Text = "0"
        Me._cmdNo_0.UseVisualStyleBackColor = False
        '
        '_cmdNo_9
        '
        Me._cmdNo_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_9.Location = New System.Drawing.Point(611, 42)
        Me._cmdNo_9.Name = "_cmdNo_9"
        Me._cmdNo_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_9.Size = New System.Drawing.Size(41, 41)
        Me._cmdNo_9.TabIndex = 19
        Me._cmdNo_9.Text = "9"
        Me._cmdNo_9.UseVisualStyleBackColor = False
        '
        '_cmdNo_8
        '
        Me._cmdNo_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_8.Location = New System.Drawing.Point(565, 42)
        Me._cmdNo_8.Name = "_cmdNo_8"
        Me._cmdNo_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_8.Size = New System.Drawing.Size(41, 41)
        Me._cmdNo_8.TabIndex = 18
        Me._cmdNo_8.Text = "8"
        Me._cmdNo_8.UseVisualStyleBackColor = False
        '
        '_cmdNo_7
        '
        Me._cmdNo_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_7.Location = New System.Drawing.Point(519, 42)
        Me._cmdNo_7.Name = "_cmdNo_7"
        Me._cmdNo_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_7.Size = New System.Drawing.Size(41, 41)
        Me._cmdNo_7.TabIndex = 17
        Me._cmdNo_7.Text = "7"
        Me._cmdNo_7.UseVisualStyleBackColor = False
        '
        '_cmdNo_6
        '
        Me._cmdNo_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_6.Location = New System.Drawing.Point(611, 87)
        Me._cmdNo_6.Name = "_cmdNo_6"
        Me._cmdNo_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_6.Size = New System.Drawing.Size(41, 41)
        Me._cmdNo_6.TabIndex = 16
        Me._cmdNo_6.Text = "6"
        Me._cmdNo_6.UseVisualStyleBackColor = False
        '
        '_cmdNo_4
        '
        Me._cmdNo_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_4.Location = New System.Drawing.Point(519, 87)
        Me._cmdNo_4.Name = "_cmdNo_4"
        Me._cmdNo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_4.Size = New System.Drawing.Size(41, 41)
        Me._cmdNo_4.TabIndex = 14
        Me._cmdNo_4.Text = "4"
        Me._cmdNo_4.UseVisualStyleBackColor = False
        '
        '_cmdNo_5
        '
        Me._cmdNo_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_5.Location = New System.Drawing.Point(565, 87)
        Me._cmdNo_5.Name = "_cmdNo_5"
        Me._cmdNo_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_5.Size = New System.Drawing.Size(41, 41)
        Me._cmdNo_5.TabIndex = 15
        Me._cmdNo_5.Text = "5"
        Me._cmdNo_5.UseVisualStyleBackColor = False
        '
        '_cmdNo_3
        '
        Me._cmdNo_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_3.Location = New System.Drawing.Point(611, 132)
        Me._cmdNo_3.Name = "_cmdNo_3"
        Me._cmdNo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_3.Size = New System.Drawing.Size(41, 41)
        Me._cmdNo_3.TabIndex = 13
        Me._cmdNo_3.Text = "3"
        Me._cmdNo_3.UseVisualStyleBackColor = False
        '
        '_cmdNo_2
        '
        Me._cmdNo_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_2.Location = New System.Drawing.Point(565, 132)
        Me._cmdNo_2.Name = "_cmdNo_2"
        Me._cmdNo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_2.Size = New System.Drawing.Size(41, 41)
        Me._cmdNo_2.TabIndex = 12
        Me._cmdNo_2.Text = "2"
        Me._cmdNo_2.UseVisualStyleBackColor = False
        '
        '_cmdNo_1
        '
        Me._cmdNo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_1.Location = New System.Drawing.Point(519, 132)
        Me._cmdNo_1.Name = "_cmdNo_1"
        Me._cmdNo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_1.Size = New System.Drawing.Size(41, 41)
        Me._cmdNo_1.TabIndex = 11
        Me._cmdNo_1.Text = "1"
        Me._cmdNo_1.UseVisualStyleBackColor = False
        '
        '_cmdNo_12
        '
        Me._cmdNo_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_12.Location = New System.Drawing.Point(432, 42)
        Me._cmdNo_12.Name = "_cmdNo_12"
        Me._cmdNo_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_12.Size = New System.Drawing.Size(73, 41)
        Me._cmdNo_12.TabIndex = 6
        Me._cmdNo_12.Text = "0"
        Me._cmdNo_12.UseVisualStyleBackColor = False
        '
        'picPanel2
        '
        Me.picPanel2.BackColor = System.Drawing.Color.Transparent
        Me.picPanel2.Controls.Add(Me.btnMap)
        Me.picPanel2.Controls.Add(Me.txtAttr)
        Me.picPanel2.Controls.Add(Me.Label2)
        Me.picPanel2.Controls.Add(Me.btnFuri)
        Me.picPanel2.Controls.Add(Me.Panel4)
        Me.picPanel2.Controls.Add(Me.btnName50)
        Me.picPanel2.Controls.Add(Me.txtName)
        Me.picPanel2.Controls.Add(Me.btnAddress)
        Me.picPanel2.Controls.Add(Me.btnBuilding)
        Me.picPanel2.Controls.Add(Me.btnNew)
        Me.picPanel2.Controls.Add(Me.btnZip)
        Me.picPanel2.Controls.Add(Me.btnCust)
        Me.picPanel2.Controls.Add(Me.btnChange)
        Me.picPanel2.Controls.Add(Me.txtEtc)
        Me.picPanel2.Controls.Add(Me._btnNext_2)
        Me.picPanel2.Controls.Add(Me.txtShiku)
        Me.picPanel2.Controls.Add(Me.txtBanchi)
        Me.picPanel2.Controls.Add(Me._lbl2_0)
        Me.picPanel2.Controls.Add(Me.txtBuilding)
        Me.picPanel2.Controls.Add(Me.txtZip)
        Me.picPanel2.Controls.Add(Me.txtNameKana)
        Me.picPanel2.Controls.Add(Me.lblMsg)
        Me.picPanel2.Controls.Add(Me._lbl2_1)
        Me.picPanel2.Controls.Add(Me._lbl2_2)
        Me.picPanel2.Controls.Add(Me._lbl2_5)
        Me.picPanel2.Controls.Add(Me._lbl2_4)
        Me.picPanel2.Controls.Add(Me._lbl2_3)
        Me.picPanel2.Controls.Add(Me._lbl2_6)
        Me.picPanel2.Location = New System.Drawing.Point(10, 259)
        Me.picPanel2.Name = "picPanel2"
        Me.picPanel2.Size = New System.Drawing.Size(794, 367)
        Me.picPanel2.TabIndex = 25
        '
        'btnMap
        '
        Me.btnMap.BackColor = System.Drawing.Color.Transparent
        Me.btnMap.FlatAppearance.BorderSize = 0
        Me.btnMap.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnMap.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnMap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMap.ForeColor = System.Drawing.Color.Transparent
        Me.btnMap.Image = CType(resources.GetObject("btnMap.Image"), System.Drawing.Image)
        Me.btnMap.Location = New System.Drawing.Point(659, 180)
        Me.btnMap.Name = "btnMap"
        Me.btnMap.Size = New System.Drawing.Size(100, 66)
        Me.btnMap.TabIndex = 41
        Me.btnMap.UseVisualStyleBackColor = False
        '
        'txtAttr
        '
        Me.txtAttr.AcceptsReturn = True
        Me.txtAttr.BackColor = System.Drawing.SystemColors.Window
        Me.txtAttr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAttr.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAttr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtAttr.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAttr.Location = New System.Drawing.Point(74, 334)
        Me.txtAttr.MaxLength = 25
        Me.txtAttr.Name = "txtAttr"
        Me.txtAttr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAttr.Size = New System.Drawing.Size(362, 23)
        Me.txtAttr.TabIndex = 39
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(29, 334)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "属性："
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(792, 24)
        Me.Panel4.TabIndex = 25
        '
        'frmOrder_t
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(807, 638)
        Me.ControlBox = False
        Me.Controls.Add(Me.picPanel2)
        Me.Controls.Add(Me.picPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "frmOrder_t"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "注文受付"
        Me.picPanel1.ResumeLayout(False)
        Me.picPanel1.PerformLayout()
        Me.picPanel2.ResumeLayout(False)
        Me.picPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCTI As System.Windows.Forms.Button
    Friend WithEvents btnOut As System.Windows.Forms.Button
    Friend WithEvents btnCheck As System.Windows.Forms.Button
    Friend WithEvents picPanel1 As System.Windows.Forms.Panel
    Friend WithEvents _btnNext_1 As System.Windows.Forms.Button
    Public WithEvents cmdAllClear As System.Windows.Forms.Button
    Public WithEvents cmdClear As System.Windows.Forms.Button
    Public WithEvents _cmdNo_0 As System.Windows.Forms.Button
    Public WithEvents _cmdNo_9 As System.Windows.Forms.Button
    Public WithEvents _cmdNo_8 As System.Windows.Forms.Button
    Public WithEvents _cmdNo_7 As System.Windows.Forms.Button
    Public WithEvents _cmdNo_6 As System.Windows.Forms.Button
    Public WithEvents _cmdNo_4 As System.Windows.Forms.Button
    Public WithEvents _cmdNo_5 As System.Windows.Forms.Button
    Public WithEvents _cmdNo_3 As System.Windows.Forms.Button
    Public WithEvents _cmdNo_2 As System.Windows.Forms.Button
    Public WithEvents _cmdNo_1 As System.Windows.Forms.Button
    Public WithEvents _cmdNo_12 As System.Windows.Forms.Button
    Friend WithEvents btnFuri As System.Windows.Forms.Button
    Friend WithEvents btnName50 As System.Windows.Forms.Button
    Friend WithEvents btnAddress As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnCust As System.Windows.Forms.Button
    Friend WithEvents _btnNext_2 As System.Windows.Forms.Button
    Friend WithEvents btnChange As System.Windows.Forms.Button
    Friend WithEvents btnZip As System.Windows.Forms.Button
    Friend WithEvents btnBuilding As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents _cmdNo_15 As System.Windows.Forms.Button
    Public WithEvents _cmdNo_14 As System.Windows.Forms.Button
    Friend WithEvents picPanel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Public WithEvents txtAttr As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnMap As System.Windows.Forms.Button
#End Region
End Class
