Option Strict Off
Option Explicit On

#Region "Imports"
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMDI
#Region "Windows フォーム デザイナによる生成コード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
	End Sub
	'Form は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
    Public WithEvents mnuSetCTI As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSettei As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSet As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMokuji As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MnuS1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuVer As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    '注: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMDI))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnuSet = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetCTI = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSettei = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMokuji = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuS1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuVer = New System.Windows.Forms.ToolStripMenuItem
        Me.picSide = New System.Windows.Forms.Panel
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnRegi = New System.Windows.Forms.Button
        Me.btnTel = New System.Windows.Forms.Button
        Me.btnOrder = New System.Windows.Forms.Button
        Me.btnTop = New System.Windows.Forms.Button
        Me.imgTitle = New System.Windows.Forms.PictureBox
        Me.StatusBar1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.MainMenu1.SuspendLayout()
        Me.picSide.SuspendLayout()
        CType(Me.imgTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusBar1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSet, Me.mnuHelp})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MainMenu1.Size = New System.Drawing.Size(939, 24)
        Me.MainMenu1.TabIndex = 2
        '
        'mnuSet
        '
        Me.mnuSet.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSetCTI, Me.mnuSettei})
        Me.mnuSet.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuSet.Name = "mnuSet"
        Me.mnuSet.Size = New System.Drawing.Size(56, 20)
        Me.mnuSet.Text = "設定(&S)"
        '
        'mnuSetCTI
        '
        Me.mnuSetCTI.Name = "mnuSetCTI"
        Me.mnuSetCTI.Size = New System.Drawing.Size(139, 22)
        Me.mnuSetCTI.Text = "CTI設定(&C)..."
        '
        'mnuSettei
        '
        Me.mnuSettei.Name = "mnuSettei"
        Me.mnuSettei.Size = New System.Drawing.Size(139, 22)
        Me.mnuSettei.Text = "詳細設定(&S)..."
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMokuji, Me.MnuS1, Me.mnuVer})
        Me.mnuHelp.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(58, 20)
        Me.mnuHelp.Text = "ﾍﾙﾌﾟ(&H)"
        '
        'mnuMokuji
        '
        Me.mnuMokuji.Name = "mnuMokuji"
        Me.mnuMokuji.Size = New System.Drawing.Size(153, 22)
        Me.mnuMokuji.Text = "目次(&C)"
        '
        'MnuS1
        '
        Me.MnuS1.Name = "MnuS1"
        Me.MnuS1.Size = New System.Drawing.Size(150, 6)
        '
        'mnuVer
        '
        Me.mnuVer.Name = "mnuVer"
        Me.mnuVer.Size = New System.Drawing.Size(153, 22)
        Me.mnuVer.Text = "ﾗｲｾﾝｽ情報(&A)..."
        '
        'picSide
        '
        Me.picSide.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picSide.BackgroundImage = CType(resources.GetObject("picSide.BackgroundImage"), System.Drawing.Image)
        Me.picSide.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picSide.Controls.Add(Me.btnClose)
        Me.picSide.Controls.Add(Me.btnRegi)
        Me.picSide.Controls.Add(Me.btnTel)
        Me.picSide.Controls.Add(Me.btnOrder)
        Me.picSide.Controls.Add(Me.btnTop)
        Me.picSide.Controls.Add(Me.imgTitle)
        Me.picSide.Cursor = System.Windows.Forms.Cursors.Default
        Me.picSide.Dock = System.Windows.Forms.DockStyle.Left
        Me.picSide.ForeColor = System.Drawing.Color.Transparent
        Me.picSide.Location = New System.Drawing.Point(0, 24)
        Me.picSide.Name = "picSide"
        Me.picSide.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picSide.Size = New System.Drawing.Size(125, 650)
        Me.picSide.TabIndex = 5
        Me.picSide.TabStop = True
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(13, 567)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 65)
        Me.btnClose.TabIndex = 23
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnRegi
        '
        Me.btnRegi.BackColor = System.Drawing.Color.Transparent
        Me.btnRegi.FlatAppearance.BorderSize = 0
        Me.btnRegi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnRegi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnRegi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRegi.Image = CType(resources.GetObject("btnRegi.Image"), System.Drawing.Image)
        Me.btnRegi.Location = New System.Drawing.Point(13, 437)
        Me.btnRegi.Name = "btnRegi"
        Me.btnRegi.Size = New System.Drawing.Size(100, 65)
        Me.btnRegi.TabIndex = 22
        Me.btnRegi.UseVisualStyleBackColor = False
        '
        'btnTel
        '
        Me.btnTel.BackColor = System.Drawing.Color.Transparent
        Me.btnTel.FlatAppearance.BorderSize = 0
        Me.btnTel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnTel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnTel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTel.Image = CType(resources.GetObject("btnTel.Image"), System.Drawing.Image)
        Me.btnTel.Location = New System.Drawing.Point(13, 253)
        Me.btnTel.Name = "btnTel"
        Me.btnTel.Size = New System.Drawing.Size(100, 66)
        Me.btnTel.TabIndex = 21
        Me.btnTel.UseVisualStyleBackColor = False
        '
        'btnOrder
        '
        Me.btnOrder.BackColor = System.Drawing.Color.Transparent
        Me.btnOrder.FlatAppearance.BorderSize = 0
        Me.btnOrder.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnOrder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOrder.Image = CType(resources.GetObject("btnOrder.Image"), System.Drawing.Image)
        Me.btnOrder.Location = New System.Drawing.Point(13, 150)
        Me.btnOrder.Name = "btnOrder"
        Me.btnOrder.Size = New System.Drawing.Size(100, 66)
        Me.btnOrder.TabIndex = 20
        Me.btnOrder.UseVisualStyleBackColor = False
        '
        'btnTop
        '
        Me.btnTop.BackColor = System.Drawing.Color.Transparent
        Me.btnTop.FlatAppearance.BorderSize = 0
        Me.btnTop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnTop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnTop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTop.Image = CType(resources.GetObject("btnTop.Image"), System.Drawing.Image)
        Me.btnTop.Location = New System.Drawing.Point(13, 71)
        Me.btnTop.Name = "btnTop"
        Me.btnTop.Size = New System.Drawing.Size(100, 66)
        Me.btnTop.TabIndex = 18
        Me.btnTop.UseVisualStyleBackColor = False
        '
        'imgTitle
        '
        Me.imgTitle.BackColor = System.Drawing.Color.Transparent
        Me.imgTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgTitle.Image = CType(resources.GetObject("imgTitle.Image"), System.Drawing.Image)
        Me.imgTitle.Location = New System.Drawing.Point(1, 2)
        Me.imgTitle.Name = "imgTitle"
        Me.imgTitle.Size = New System.Drawing.Size(120, 57)
        Me.imgTitle.TabIndex = 12
        Me.imgTitle.TabStop = False
        '
        'StatusBar1
        '
        Me.StatusBar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel2})
        Me.StatusBar1.Location = New System.Drawing.Point(0, 674)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(939, 22)
        Me.StatusBar1.TabIndex = 0
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(117, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(117, 17)
        Me.ToolStripStatusLabel3.Text = "ToolStripStatusLabel3"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(117, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'frmMDI
        '
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(939, 696)
        Me.Controls.Add(Me.picSide)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(4, 42)
        Me.MainMenuStrip = Me.MainMenu1
        Me.Name = "frmMDI"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "でり太郎クライアント"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.picSide.ResumeLayout(False)
        CType(Me.imgTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusBar1.ResumeLayout(False)
        Me.StatusBar1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents picSide As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnRegi As System.Windows.Forms.Button
    Friend WithEvents btnTel As System.Windows.Forms.Button
    Friend WithEvents btnOrder As System.Windows.Forms.Button
    Friend WithEvents btnTop As System.Windows.Forms.Button
    Public WithEvents imgTitle As System.Windows.Forms.PictureBox
    Public WithEvents StatusBar1 As System.Windows.Forms.StatusStrip
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
#End Region
End Class
