<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTop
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
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents _lsvOrder_ColumnHeader_1 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lsvOrder_ColumnHeader_2 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lsvOrder_ColumnHeader_3 As System.Windows.Forms.ColumnHeader
    Public WithEvents lsvOrder As System.Windows.Forms.ListView
    Public WithEvents _lblRankName_6 As System.Windows.Forms.Label
    Public WithEvents _lblRankName_5 As System.Windows.Forms.Label
    Public WithEvents _lblRankName_4 As System.Windows.Forms.Label
    Public WithEvents _lblRankName_3 As System.Windows.Forms.Label
    Public WithEvents _lblRankName_2 As System.Windows.Forms.Label
    Public WithEvents _lblRankName_1 As System.Windows.Forms.Label
    Public WithEvents lblRank As System.Windows.Forms.Label
    Public WithEvents _lblRankColor_6 As System.Windows.Forms.Label
    Public WithEvents _lblRankColor_5 As System.Windows.Forms.Label
    Public WithEvents _lblRankColor_4 As System.Windows.Forms.Label
    Public WithEvents _lblRankColor_3 As System.Windows.Forms.Label
    Public WithEvents _lblRankColor_2 As System.Windows.Forms.Label
    Public WithEvents _lblRankColor_1 As System.Windows.Forms.Label
    Public WithEvents _lblRankName_0 As System.Windows.Forms.Label
    Public WithEvents _lblRankColor_0 As System.Windows.Forms.Label
    Public WithEvents lblZip As System.Windows.Forms.Label
    Public WithEvents lblStaff As System.Windows.Forms.Label
    Public WithEvents lblStafflbl As System.Windows.Forms.Label
    Friend WithEvents btnPreView As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Public WithEvents lblNamelbl As System.Windows.Forms.Label
    Public WithEvents lblName As System.Windows.Forms.Label
    Public WithEvents lblAddresslbl As System.Windows.Forms.Label
    Public WithEvents lblAddress As System.Windows.Forms.Label
    Public WithEvents lblBuilding As System.Windows.Forms.Label
    Public WithEvents lblTellbl As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblSitei As System.Windows.Forms.Label
    Public WithEvents cmdDetail As System.Windows.Forms.Button
    Public WithEvents cmdMap As System.Windows.Forms.Button
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnStatus As System.Windows.Forms.Button
    Friend WithEvents btnChange As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Public WithEvents imlBig As System.Windows.Forms.ImageList
    Public WithEvents imlSmall As System.Windows.Forms.ImageList
    Friend WithEvents dgvMain As System.Windows.Forms.DataGridView
    Friend WithEvents picTotal As System.Windows.Forms.Panel
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents lblTotal As System.Windows.Forms.Label
    Public WithEvents lblNum As System.Windows.Forms.Label
    Public WithEvents lblEtc As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents lblTel As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuInput As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCustView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPre As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuChange As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuOkePre As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOkePrint As System.Windows.Forms.ToolStripMenuItem

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTop))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lsvOrder = New System.Windows.Forms.ListView()
        Me._lsvOrder_ColumnHeader_1 = New System.Windows.Forms.ColumnHeader()
        Me._lsvOrder_ColumnHeader_2 = New System.Windows.Forms.ColumnHeader()
        Me._lsvOrder_ColumnHeader_3 = New System.Windows.Forms.ColumnHeader()
        Me.imlSmall = New System.Windows.Forms.ImageList(Me.components)
        Me._lblRankName_6 = New System.Windows.Forms.Label()
        Me._lblRankName_5 = New System.Windows.Forms.Label()
        Me._lblRankName_4 = New System.Windows.Forms.Label()
        Me._lblRankName_3 = New System.Windows.Forms.Label()
        Me._lblRankName_2 = New System.Windows.Forms.Label()
        Me._lblRankName_1 = New System.Windows.Forms.Label()
        Me.lblRank = New System.Windows.Forms.Label()
        Me._lblRankColor_6 = New System.Windows.Forms.Label()
        Me._lblRankColor_5 = New System.Windows.Forms.Label()
        Me._lblRankColor_4 = New System.Windows.Forms.Label()
        Me._lblRankColor_3 = New System.Windows.Forms.Label()
        Me._lblRankColor_2 = New System.Windows.Forms.Label()
        Me._lblRankColor_1 = New System.Windows.Forms.Label()
        Me._lblRankName_0 = New System.Windows.Forms.Label()
        Me._lblRankColor_0 = New System.Windows.Forms.Label()
        Me.lblZip = New System.Windows.Forms.Label()
        Me.lblStaff = New System.Windows.Forms.Label()
        Me.lblStafflbl = New System.Windows.Forms.Label()
        Me.btnPreView = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.lblNamelbl = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblAddresslbl = New System.Windows.Forms.Label()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.lblBuilding = New System.Windows.Forms.Label()
        Me.lblTellbl = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblSitei = New System.Windows.Forms.Label()
        Me.cmdDetail = New System.Windows.Forms.Button()
        Me.cmdMap = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.lblEtc = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblTel = New System.Windows.Forms.Label()
        Me.btnStatus = New System.Windows.Forms.Button()
        Me.btnChange = New System.Windows.Forms.Button()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.imlBig = New System.Windows.Forms.ImageList(Me.components)
        Me.dgvMain = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuInput = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCustView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMap = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPre = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuChange = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuOkePre = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOkePrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.picTotal = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.lblNum = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        CType(Me.dgvMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.picTotal.SuspendLayout()
        Me.SuspendLayout()
        '
        'lsvOrder
        '
        Me.lsvOrder.BackColor = System.Drawing.SystemColors.Window
        Me.lsvOrder.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me._lsvOrder_ColumnHeader_1, Me._lsvOrder_ColumnHeader_2, Me._lsvOrder_ColumnHeader_3})
        Me.lsvOrder.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lsvOrder.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lsvOrder.FullRowSelect = True
        Me.lsvOrder.GridLines = True
        Me.lsvOrder.Location = New System.Drawing.Point(432, 82)
        Me.lsvOrder.Name = "lsvOrder"
        Me.lsvOrder.Size = New System.Drawing.Size(361, 155)
        Me.lsvOrder.SmallImageList = Me.imlSmall
        Me.lsvOrder.TabIndex = 7
        Me.lsvOrder.UseCompatibleStateImageBehavior = False
        Me.lsvOrder.View = System.Windows.Forms.View.Details
        '
        '_lsvOrder_ColumnHeader_1
        '
        Me._lsvOrder_ColumnHeader_1.Text = "品目"
        Me._lsvOrder_ColumnHeader_1.Width = 208
        '
        '_lsvOrder_ColumnHeader_2
        '
        Me._lsvOrder_ColumnHeader_2.Text = "数量"
        Me._lsvOrder_ColumnHeader_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._lsvOrder_ColumnHeader_2.Width = 48
        '
        '_lsvOrder_ColumnHeader_3
        '
        Me._lsvOrder_ColumnHeader_3.Text = "単価"
        Me._lsvOrder_ColumnHeader_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._lsvOrder_ColumnHeader_3.Width = 83
        '
        'imlSmall
        '
        Me.imlSmall.ImageStream = CType(resources.GetObject("imlSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlSmall.TransparentColor = System.Drawing.Color.FromArgb(192, 192, 192)
        Me.imlSmall.Images.SetKeyName(0, "Generic_Application.ico")
        Me.imlSmall.Images.SetKeyName(1, "112_DownArrowShort_Blue.ico")
        Me.imlSmall.Images.SetKeyName(2, "112_DownArrowShort_Orange.ico")
        '
        '_lblRankName_6
        '
        Me._lblRankName_6.BackColor = System.Drawing.Color.Transparent
        Me._lblRankName_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRankName_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblRankName_6.Location = New System.Drawing.Point(296, 244)
        Me._lblRankName_6.Name = "_lblRankName_6"
        Me._lblRankName_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRankName_6.Size = New System.Drawing.Size(25, 17)
        Me._lblRankName_6.TabIndex = 34
        Me._lblRankName_6.Text = "新規"
        '
        '_lblRankName_5
        '
        Me._lblRankName_5.BackColor = System.Drawing.Color.Transparent
        Me._lblRankName_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRankName_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblRankName_5.Location = New System.Drawing.Point(264, 244)
        Me._lblRankName_5.Name = "_lblRankName_5"
        Me._lblRankName_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRankName_5.Size = New System.Drawing.Size(9, 17)
        Me._lblRankName_5.TabIndex = 33
        Me._lblRankName_5.Text = "Z"
        '
        '_lblRankName_4
        '
        Me._lblRankName_4.BackColor = System.Drawing.Color.Transparent
        Me._lblRankName_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRankName_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblRankName_4.Location = New System.Drawing.Point(232, 244)
        Me._lblRankName_4.Name = "_lblRankName_4"
        Me._lblRankName_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRankName_4.Size = New System.Drawing.Size(9, 17)
        Me._lblRankName_4.TabIndex = 32
        Me._lblRankName_4.Text = "D"
        '
        '_lblRankName_3
        '
        Me._lblRankName_3.BackColor = System.Drawing.Color.Transparent
        Me._lblRankName_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRankName_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblRankName_3.Location = New System.Drawing.Point(200, 244)
        Me._lblRankName_3.Name = "_lblRankName_3"
        Me._lblRankName_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRankName_3.Size = New System.Drawing.Size(9, 17)
        Me._lblRankName_3.TabIndex = 31
        Me._lblRankName_3.Text = "C"
        '
        '_lblRankName_2
        '
        Me._lblRankName_2.BackColor = System.Drawing.Color.Transparent
        Me._lblRankName_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRankName_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblRankName_2.Location = New System.Drawing.Point(168, 244)
        Me._lblRankName_2.Name = "_lblRankName_2"
        Me._lblRankName_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRankName_2.Size = New System.Drawing.Size(9, 17)
        Me._lblRankName_2.TabIndex = 30
        Me._lblRankName_2.Text = "B"
        '
        '_lblRankName_1
        '
        Me._lblRankName_1.BackColor = System.Drawing.Color.Transparent
        Me._lblRankName_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRankName_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblRankName_1.Location = New System.Drawing.Point(136, 244)
        Me._lblRankName_1.Name = "_lblRankName_1"
        Me._lblRankName_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRankName_1.Size = New System.Drawing.Size(9, 17)
        Me._lblRankName_1.TabIndex = 29
        Me._lblRankName_1.Text = "A"
        '
        'lblRank
        '
        Me.lblRank.BackColor = System.Drawing.Color.Transparent
        Me.lblRank.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRank.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRank.Location = New System.Drawing.Point(40, 243)
        Me.lblRank.Name = "lblRank"
        Me.lblRank.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRank.Size = New System.Drawing.Size(41, 17)
        Me.lblRank.TabIndex = 28
        Me.lblRank.Text = "ランク："
        Me.lblRank.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblRankColor_6
        '
        Me._lblRankColor_6.BackColor = System.Drawing.Color.Transparent
        Me._lblRankColor_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRankColor_6.ForeColor = System.Drawing.Color.Cyan
        Me._lblRankColor_6.Location = New System.Drawing.Point(280, 244)
        Me._lblRankColor_6.Name = "_lblRankColor_6"
        Me._lblRankColor_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRankColor_6.Size = New System.Drawing.Size(17, 17)
        Me._lblRankColor_6.TabIndex = 27
        Me._lblRankColor_6.Text = "■"
        Me._lblRankColor_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRankColor_5
        '
        Me._lblRankColor_5.BackColor = System.Drawing.Color.Transparent
        Me._lblRankColor_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRankColor_5.ForeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._lblRankColor_5.Location = New System.Drawing.Point(248, 244)
        Me._lblRankColor_5.Name = "_lblRankColor_5"
        Me._lblRankColor_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRankColor_5.Size = New System.Drawing.Size(17, 17)
        Me._lblRankColor_5.TabIndex = 26
        Me._lblRankColor_5.Text = "■"
        Me._lblRankColor_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRankColor_4
        '
        Me._lblRankColor_4.BackColor = System.Drawing.Color.Transparent
        Me._lblRankColor_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRankColor_4.ForeColor = System.Drawing.Color.FromArgb(255, 0, 255)
        Me._lblRankColor_4.Location = New System.Drawing.Point(216, 244)
        Me._lblRankColor_4.Name = "_lblRankColor_4"
        Me._lblRankColor_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRankColor_4.Size = New System.Drawing.Size(17, 17)
        Me._lblRankColor_4.TabIndex = 25
        Me._lblRankColor_4.Text = "■"
        Me._lblRankColor_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRankColor_3
        '
        Me._lblRankColor_3.BackColor = System.Drawing.Color.Transparent
        Me._lblRankColor_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRankColor_3.ForeColor = System.Drawing.Color.Yellow
        Me._lblRankColor_3.Location = New System.Drawing.Point(184, 244)
        Me._lblRankColor_3.Name = "_lblRankColor_3"
        Me._lblRankColor_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRankColor_3.Size = New System.Drawing.Size(17, 17)
        Me._lblRankColor_3.TabIndex = 24
        Me._lblRankColor_3.Text = "■"
        Me._lblRankColor_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRankColor_2
        '
        Me._lblRankColor_2.BackColor = System.Drawing.Color.Transparent
        Me._lblRankColor_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRankColor_2.ForeColor = System.Drawing.Color.Blue
        Me._lblRankColor_2.Location = New System.Drawing.Point(152, 244)
        Me._lblRankColor_2.Name = "_lblRankColor_2"
        Me._lblRankColor_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRankColor_2.Size = New System.Drawing.Size(17, 17)
        Me._lblRankColor_2.TabIndex = 23
        Me._lblRankColor_2.Text = "■"
        Me._lblRankColor_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRankColor_1
        '
        Me._lblRankColor_1.BackColor = System.Drawing.Color.Transparent
        Me._lblRankColor_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRankColor_1.ForeColor = System.Drawing.Color.Green
        Me._lblRankColor_1.Location = New System.Drawing.Point(120, 244)
        Me._lblRankColor_1.Name = "_lblRankColor_1"
        Me._lblRankColor_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRankColor_1.Size = New System.Drawing.Size(17, 17)
        Me._lblRankColor_1.TabIndex = 22
        Me._lblRankColor_1.Text = "■"
        Me._lblRankColor_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRankName_0
        '
        Me._lblRankName_0.BackColor = System.Drawing.Color.Transparent
        Me._lblRankName_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRankName_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblRankName_0.Location = New System.Drawing.Point(104, 244)
        Me._lblRankName_0.Name = "_lblRankName_0"
        Me._lblRankName_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRankName_0.Size = New System.Drawing.Size(9, 17)
        Me._lblRankName_0.TabIndex = 21
        Me._lblRankName_0.Text = "S"
        '
        '_lblRankColor_0
        '
        Me._lblRankColor_0.BackColor = System.Drawing.Color.Transparent
        Me._lblRankColor_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRankColor_0.ForeColor = System.Drawing.Color.Red
        Me._lblRankColor_0.Location = New System.Drawing.Point(88, 244)
        Me._lblRankColor_0.Name = "_lblRankColor_0"
        Me._lblRankColor_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRankColor_0.Size = New System.Drawing.Size(17, 17)
        Me._lblRankColor_0.TabIndex = 20
        Me._lblRankColor_0.Text = "■"
        Me._lblRankColor_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblZip
        '
        Me.lblZip.BackColor = System.Drawing.Color.Transparent
        Me.lblZip.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblZip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblZip.Location = New System.Drawing.Point(736, 9)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZip.Size = New System.Drawing.Size(65, 17)
        Me.lblZip.TabIndex = 14
        Me.lblZip.Visible = False
        '
        'lblStaff
        '
        Me.lblStaff.BackColor = System.Drawing.Color.Transparent
        Me.lblStaff.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStaff.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStaff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStaff.Location = New System.Drawing.Point(656, 49)
        Me.lblStaff.Name = "lblStaff"
        Me.lblStaff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStaff.Size = New System.Drawing.Size(129, 17)
        Me.lblStaff.TabIndex = 101
        '
        'lblStafflbl
        '
        Me.lblStafflbl.BackColor = System.Drawing.Color.Transparent
        Me.lblStafflbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStafflbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStafflbl.Location = New System.Drawing.Point(648, 33)
        Me.lblStafflbl.Name = "lblStafflbl"
        Me.lblStafflbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStafflbl.Size = New System.Drawing.Size(41, 17)
        Me.lblStafflbl.TabIndex = 100
        Me.lblStafflbl.Text = "受付："
        Me.lblStafflbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnPreView
        '
        Me.btnPreView.BackColor = System.Drawing.Color.Transparent
        Me.btnPreView.FlatAppearance.BorderSize = 0
        Me.btnPreView.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnPreView.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnPreView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPreView.ForeColor = System.Drawing.Color.Transparent
        Me.btnPreView.Image = CType(resources.GetObject("btnPreView.Image"), System.Drawing.Image)
        Me.btnPreView.Location = New System.Drawing.Point(12, 6)
        Me.btnPreView.Name = "btnPreView"
        Me.btnPreView.Size = New System.Drawing.Size(100, 66)
        Me.btnPreView.TabIndex = 0
        Me.btnPreView.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint.FlatAppearance.BorderSize = 0
        Me.btnPrint.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(124, 6)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(100, 66)
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'lblNamelbl
        '
        Me.lblNamelbl.BackColor = System.Drawing.Color.Transparent
        Me.lblNamelbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNamelbl.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNamelbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNamelbl.Location = New System.Drawing.Point(5, 62)
        Me.lblNamelbl.Name = "lblNamelbl"
        Me.lblNamelbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNamelbl.Size = New System.Drawing.Size(40, 17)
        Me.lblNamelbl.TabIndex = 7
        Me.lblNamelbl.Text = "名前："
        Me.lblNamelbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.lblName.Location = New System.Drawing.Point(40, 61)
        Me.lblName.Name = "lblName"
        Me.lblName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblName.Size = New System.Drawing.Size(358, 17)
        Me.lblName.TabIndex = 8
        Me.lblName.Text = "名前"
        '
        'lblAddresslbl
        '
        Me.lblAddresslbl.BackColor = System.Drawing.Color.Transparent
        Me.lblAddresslbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAddresslbl.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddresslbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAddresslbl.Location = New System.Drawing.Point(5, 22)
        Me.lblAddresslbl.Name = "lblAddresslbl"
        Me.lblAddresslbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddresslbl.Size = New System.Drawing.Size(40, 17)
        Me.lblAddresslbl.TabIndex = 9
        Me.lblAddresslbl.Text = "住所："
        Me.lblAddresslbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAddress
        '
        Me.lblAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAddress.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddress.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.lblAddress.Location = New System.Drawing.Point(40, 21)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddress.Size = New System.Drawing.Size(362, 17)
        Me.lblAddress.TabIndex = 10
        Me.lblAddress.Text = "住所"
        '
        'lblBuilding
        '
        Me.lblBuilding.BackColor = System.Drawing.Color.Transparent
        Me.lblBuilding.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBuilding.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBuilding.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.lblBuilding.Location = New System.Drawing.Point(48, 40)
        Me.lblBuilding.Name = "lblBuilding"
        Me.lblBuilding.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBuilding.Size = New System.Drawing.Size(353, 17)
        Me.lblBuilding.TabIndex = 11
        Me.lblBuilding.Text = "マンション名"
        '
        'lblTellbl
        '
        Me.lblTellbl.BackColor = System.Drawing.Color.Transparent
        Me.lblTellbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTellbl.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTellbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTellbl.Location = New System.Drawing.Point(5, 85)
        Me.lblTellbl.Name = "lblTellbl"
        Me.lblTellbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTellbl.Size = New System.Drawing.Size(40, 17)
        Me.lblTellbl.TabIndex = 12
        Me.lblTellbl.Text = "TEL："
        Me.lblTellbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(5, 109)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(40, 17)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "届先："
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSitei
        '
        Me.lblSitei.BackColor = System.Drawing.Color.Transparent
        Me.lblSitei.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSitei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSitei.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.lblSitei.Location = New System.Drawing.Point(40, 108)
        Me.lblSitei.Name = "lblSitei"
        Me.lblSitei.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSitei.Size = New System.Drawing.Size(275, 17)
        Me.lblSitei.TabIndex = 16
        Me.lblSitei.Text = "指定場所"
        '
        'cmdDetail
        '
        Me.cmdDetail.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me.cmdDetail.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDetail.Enabled = False
        Me.cmdDetail.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdDetail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDetail.Location = New System.Drawing.Point(317, 72)
        Me.cmdDetail.Name = "cmdDetail"
        Me.cmdDetail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDetail.Size = New System.Drawing.Size(84, 33)
        Me.cmdDetail.TabIndex = 5
        Me.cmdDetail.Text = "顧客詳細"
        Me.cmdDetail.UseVisualStyleBackColor = False
        '
        'cmdMap
        '
        Me.cmdMap.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me.cmdMap.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMap.Enabled = False
        Me.cmdMap.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdMap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMap.Location = New System.Drawing.Point(317, 112)
        Me.cmdMap.Name = "cmdMap"
        Me.cmdMap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMap.Size = New System.Drawing.Size(84, 33)
        Me.cmdMap.TabIndex = 6
        Me.cmdMap.Text = "概略地図"
        Me.cmdMap.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Frame1.Controls.Add(Me.cmdMap)
        Me.Frame1.Controls.Add(Me.lblEtc)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.cmdDetail)
        Me.Frame1.Controls.Add(Me.lblSitei)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.lblTel)
        Me.Frame1.Controls.Add(Me.lblTellbl)
        Me.Frame1.Controls.Add(Me.lblBuilding)
        Me.Frame1.Controls.Add(Me.lblAddress)
        Me.Frame1.Controls.Add(Me.lblAddresslbl)
        Me.Frame1.Controls.Add(Me.lblName)
        Me.Frame1.Controls.Add(Me.lblNamelbl)
        Me.Frame1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Frame1.Location = New System.Drawing.Point(16, 82)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(409, 153)
        Me.Frame1.TabIndex = 6
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "お客様情報"
        '
        'lblEtc
        '
        Me.lblEtc.BackColor = System.Drawing.Color.Transparent
        Me.lblEtc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEtc.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEtc.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.lblEtc.Location = New System.Drawing.Point(40, 132)
        Me.lblEtc.Name = "lblEtc"
        Me.lblEtc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEtc.Size = New System.Drawing.Size(275, 17)
        Me.lblEtc.TabIndex = 18
        Me.lblEtc.Text = "備考"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(5, 133)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(40, 17)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "備考："
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTel
        '
        Me.lblTel.BackColor = System.Drawing.Color.Transparent
        Me.lblTel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTel.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.lblTel.Location = New System.Drawing.Point(40, 83)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTel.Size = New System.Drawing.Size(179, 17)
        Me.lblTel.TabIndex = 13
        Me.lblTel.Text = "TEL"
        '
        'btnStatus
        '
        Me.btnStatus.BackColor = System.Drawing.Color.Transparent
        Me.btnStatus.FlatAppearance.BorderSize = 0
        Me.btnStatus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnStatus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStatus.ForeColor = System.Drawing.Color.Transparent
        Me.btnStatus.Image = CType(resources.GetObject("btnStatus.Image"), System.Drawing.Image)
        Me.btnStatus.Location = New System.Drawing.Point(261, 6)
        Me.btnStatus.Name = "btnStatus"
        Me.btnStatus.Size = New System.Drawing.Size(100, 66)
        Me.btnStatus.TabIndex = 2
        Me.btnStatus.UseVisualStyleBackColor = False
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
        Me.btnChange.Location = New System.Drawing.Point(405, 6)
        Me.btnChange.Name = "btnChange"
        Me.btnChange.Size = New System.Drawing.Size(100, 66)
        Me.btnChange.TabIndex = 3
        Me.btnChange.UseVisualStyleBackColor = False
        '
        'btnDel
        '
        Me.btnDel.BackColor = System.Drawing.Color.Transparent
        Me.btnDel.FlatAppearance.BorderSize = 0
        Me.btnDel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnDel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDel.ForeColor = System.Drawing.Color.Transparent
        Me.btnDel.Image = CType(resources.GetObject("btnDel.Image"), System.Drawing.Image)
        Me.btnDel.Location = New System.Drawing.Point(517, 6)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(100, 66)
        Me.btnDel.TabIndex = 4
        Me.btnDel.UseVisualStyleBackColor = False
        '
        'imlBig
        '
        Me.imlBig.ImageStream = CType(resources.GetObject("imlBig.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlBig.TransparentColor = System.Drawing.Color.FromArgb(192, 192, 192)
        Me.imlBig.Images.SetKeyName(0, "order32.ico")
        Me.imlBig.Images.SetKeyName(1, "car.ico")
        Me.imlBig.Images.SetKeyName(2, "oke.ico")
        Me.imlBig.Images.SetKeyName(3, "goal2.ico")
        '
        'dgvMain
        '
        Me.dgvMain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMain.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvMain.Location = New System.Drawing.Point(16, 264)
        Me.dgvMain.Name = "dgvMain"
        Me.dgvMain.RowTemplate.Height = 21
        Me.dgvMain.Size = New System.Drawing.Size(777, 327)
        Me.dgvMain.TabIndex = 8
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuInput, Me.mnuDel, Me.ToolStripSeparator1, Me.mnuCustView, Me.mnuMap, Me.ToolStripSeparator2, Me.mnuPre, Me.mnuPrint, Me.mnuChange, Me.ToolStripSeparator3, Me.mnuOkePre, Me.mnuOkePrint})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(157, 242)
        '
        'mnuInput
        '
        Me.mnuInput.Name = "mnuInput"
        Me.mnuInput.Size = New System.Drawing.Size(156, 22)
        Me.mnuInput.Text = "出前進行状況入力(&J)"
        '
        'mnuDel
        '
        Me.mnuDel.Name = "mnuDel"
        Me.mnuDel.Size = New System.Drawing.Size(156, 22)
        Me.mnuDel.Text = "注文取消(&D)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(153, 6)
        '
        'mnuCustView
        '
        Me.mnuCustView.Name = "mnuCustView"
        Me.mnuCustView.Size = New System.Drawing.Size(156, 22)
        Me.mnuCustView.Text = "顧客詳細(&K)"
        '
        'mnuMap
        '
        Me.mnuMap.Name = "mnuMap"
        Me.mnuMap.Size = New System.Drawing.Size(156, 22)
        Me.mnuMap.Text = "地図(&M)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(153, 6)
        '
        'mnuPre
        '
        Me.mnuPre.Name = "mnuPre"
        Me.mnuPre.Size = New System.Drawing.Size(156, 22)
        Me.mnuPre.Text = "納品書のﾌﾟﾚﾋﾞｭｰ(&V)"
        '
        'mnuPrint
        '
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(156, 22)
        Me.mnuPrint.Text = "納品書の印刷(&P)"
        '
        'mnuChange
        '
        Me.mnuChange.Name = "mnuChange"
        Me.mnuChange.Size = New System.Drawing.Size(156, 22)
        Me.mnuChange.Text = "注文品目の変更(&C)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(153, 6)
        '
        'mnuOkePre
        '
        Me.mnuOkePre.Name = "mnuOkePre"
        Me.mnuOkePre.Size = New System.Drawing.Size(156, 22)
        Me.mnuOkePre.Text = "未回収リストのﾌﾟﾚﾋﾞｭｰ"
        '
        'mnuOkePrint
        '
        Me.mnuOkePrint.Name = "mnuOkePrint"
        Me.mnuOkePrint.Size = New System.Drawing.Size(156, 22)
        Me.mnuOkePrint.Text = "未回収リストの印刷"
        '
        'picTotal
        '
        Me.picTotal.BackColor = System.Drawing.Color.Transparent
        Me.picTotal.Controls.Add(Me.Label2)
        Me.picTotal.Controls.Add(Me.lblTotal)
        Me.picTotal.Controls.Add(Me.lblNum)
        Me.picTotal.Location = New System.Drawing.Point(579, 238)
        Me.picTotal.Name = "picTotal"
        Me.picTotal.Size = New System.Drawing.Size(206, 22)
        Me.picTotal.TabIndex = 77
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(5, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(60, 17)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "売上合計："
        '
        'lblTotal
        '
        Me.lblTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTotal.Location = New System.Drawing.Point(127, 2)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal.Size = New System.Drawing.Size(73, 17)
        Me.lblTotal.TabIndex = 21
        Me.lblTotal.Text = "\0"
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNum
        '
        Me.lblNum.BackColor = System.Drawing.Color.Transparent
        Me.lblNum.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNum.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNum.Location = New System.Drawing.Point(73, 1)
        Me.lblNum.Name = "lblNum"
        Me.lblNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNum.Size = New System.Drawing.Size(45, 17)
        Me.lblNum.TabIndex = 20
        Me.lblNum.Text = "0"
        Me.lblNum.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmTop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(807, 643)
        Me.ControlBox = False
        Me.Controls.Add(Me.dgvMain)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.lsvOrder)
        Me.Controls.Add(Me._lblRankName_6)
        Me.Controls.Add(Me._lblRankName_5)
        Me.Controls.Add(Me._lblRankName_4)
        Me.Controls.Add(Me._lblRankName_3)
        Me.Controls.Add(Me._lblRankName_2)
        Me.Controls.Add(Me._lblRankName_1)
        Me.Controls.Add(Me.lblRank)
        Me.Controls.Add(Me._lblRankColor_6)
        Me.Controls.Add(Me._lblRankColor_5)
        Me.Controls.Add(Me._lblRankColor_4)
        Me.Controls.Add(Me._lblRankColor_3)
        Me.Controls.Add(Me._lblRankColor_2)
        Me.Controls.Add(Me._lblRankColor_1)
        Me.Controls.Add(Me._lblRankName_0)
        Me.Controls.Add(Me._lblRankColor_0)
        Me.Controls.Add(Me.lblZip)
        Me.Controls.Add(Me.lblStaff)
        Me.Controls.Add(Me.lblStafflbl)
        Me.Controls.Add(Me.btnPreView)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnStatus)
        Me.Controls.Add(Me.btnChange)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.picTotal)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 42)
        Me.Name = "frmTop"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "出前状況"
        Me.Frame1.ResumeLayout(False)
        CType(Me.dgvMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.picTotal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
