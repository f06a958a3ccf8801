Partial Class frmCust
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCust))
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdMap = New System.Windows.Forms.Button
        Me._cmdOk_1 = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me._cmdOk_0 = New System.Windows.Forms.Button
        Me.sstMain = New System.Windows.Forms.TabControl
        Me._sstMain_TabPage0 = New System.Windows.Forms.TabPage
        Me.txtAttr = New System.Windows.Forms.TextBox
        Me.lblAttr = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me._Text1_0 = New System.Windows.Forms.TextBox
        Me._Text1_1 = New System.Windows.Forms.TextBox
        Me._Text1_2 = New System.Windows.Forms.TextBox
        Me._Text1_3 = New System.Windows.Forms.TextBox
        Me._Text1_4 = New System.Windows.Forms.TextBox
        Me._Text1_5 = New System.Windows.Forms.TextBox
        Me.dtpBirth = New System.Windows.Forms.DateTimePicker
        Me._cboCoo_2 = New System.Windows.Forms.ComboBox
        Me.lblDouki = New System.Windows.Forms.Label
        Me.lblBuilding = New System.Windows.Forms.Label
        Me.lblBanchi = New System.Windows.Forms.Label
        Me.lblShiku = New System.Windows.Forms.Label
        Me.lblZip = New System.Windows.Forms.Label
        Me.lblNameKana = New System.Windows.Forms.Label
        Me.lblTel = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblIDLabel = New System.Windows.Forms.Label
        Me.lblID = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblAge = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me._lblUnit_1 = New System.Windows.Forms.Label
        Me._lblUnit_2 = New System.Windows.Forms.Label
        Me.lblPoi = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.Panel
        Me._optSex_2 = New System.Windows.Forms.RadioButton
        Me._optSex_1 = New System.Windows.Forms.RadioButton
        Me._optSex_0 = New System.Windows.Forms.RadioButton
        Me.txtTel = New System.Windows.Forms.TextBox
        Me.cboDouki = New System.Windows.Forms.ComboBox
        Me.txtBuilding = New System.Windows.Forms.TextBox
        Me.txtBanchi = New System.Windows.Forms.TextBox
        Me.txtShiku = New System.Windows.Forms.TextBox
        Me.txtZip = New System.Windows.Forms.TextBox
        Me.cmdZip = New System.Windows.Forms.Button
        Me.txtNameKana = New System.Windows.Forms.TextBox
        Me.txtEtc = New System.Windows.Forms.TextBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.lblKinyu = New System.Windows.Forms.Label
        Me.cmdBuilding = New System.Windows.Forms.Button
        Me.txtPoint = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtMail = New System.Windows.Forms.TextBox
        Me.txtTel2 = New System.Windows.Forms.TextBox
        Me.cmdAddress = New System.Windows.Forms.Button
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.lblCount = New System.Windows.Forms.Label
        Me.lblLastDay = New System.Windows.Forms.Label
        Me.lblFirstDay = New System.Windows.Forms.Label
        Me.Frame4 = New System.Windows.Forms.Panel
        Me._optKake_0 = New System.Windows.Forms.RadioButton
        Me._optKake_1 = New System.Windows.Forms.RadioButton
        Me._optWari_0 = New System.Windows.Forms.RadioButton
        Me._optWari_1 = New System.Windows.Forms.RadioButton
        Me._optWari_2 = New System.Windows.Forms.RadioButton
        Me._cboCoo_1 = New System.Windows.Forms.ComboBox
        Me.Frame5 = New System.Windows.Forms.Panel
        Me._optDM_0 = New System.Windows.Forms.RadioButton
        Me._optDM_1 = New System.Windows.Forms.RadioButton
        Me.cmdPointChange = New System.Windows.Forms.Button
        Me.fraPoi = New System.Windows.Forms.Panel
        Me._optPoi_0 = New System.Windows.Forms.RadioButton
        Me._optPoi_1 = New System.Windows.Forms.RadioButton
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me._sstMain_TabPage1 = New System.Windows.Forms.TabPage
        Me.dgvSales = New System.Windows.Forms.DataGridView
        Me.lsvGoods = New System.Windows.Forms.ListView
        Me.imlSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.lsvStaff = New System.Windows.Forms.ListView
        Me._lsvStaff_ColumnHeader_1 = New System.Windows.Forms.ColumnHeader
        Me._lsvStaff_ColumnHeader_2 = New System.Windows.Forms.ColumnHeader
        Me._lsvStaff_ColumnHeader_3 = New System.Windows.Forms.ColumnHeader
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lblRui = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me._sstMain_TabPage2 = New System.Windows.Forms.TabPage
        Me.dgvDM = New System.Windows.Forms.DataGridView
        Me._sstMain_TabPage3 = New System.Windows.Forms.TabPage
        Me.btnSet = New System.Windows.Forms.Button
        Me.iml24 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnWindow = New System.Windows.Forms.Button
        Me.btnDel = New System.Windows.Forms.Button
        Me.btnCopy = New System.Windows.Forms.Button
        Me.btnPaste = New System.Windows.Forms.Button
        Me.picFrame = New System.Windows.Forms.Panel
        Me.hsbMain = New System.Windows.Forms.HScrollBar
        Me.vsbMain = New System.Windows.Forms.VScrollBar
        Me.picDraw = New System.Windows.Forms.PictureBox
        Me.sstMain.SuspendLayout()
        Me._sstMain_TabPage0.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.fraPoi.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._sstMain_TabPage1.SuspendLayout()
        CType(Me.dgvSales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._sstMain_TabPage2.SuspendLayout()
        CType(Me.dgvDM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._sstMain_TabPage3.SuspendLayout()
        Me.picFrame.SuspendLayout()
        CType(Me.picDraw, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdMap
        '
        Me.cmdMap.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMap.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMap.Location = New System.Drawing.Point(88, 536)
        Me.cmdMap.Name = "cmdMap"
        Me.cmdMap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMap.Size = New System.Drawing.Size(113, 28)
        Me.cmdMap.TabIndex = 32
        Me.cmdMap.Text = "住宅地図参照(&M)"
        Me.cmdMap.UseVisualStyleBackColor = False
        '
        '_cmdOk_1
        '
        Me._cmdOk_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdOk_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdOk_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdOk_1.Location = New System.Drawing.Point(464, 536)
        Me._cmdOk_1.Name = "_cmdOk_1"
        Me._cmdOk_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdOk_1.Size = New System.Drawing.Size(81, 30)
        Me._cmdOk_1.TabIndex = 34
        Me._cmdOk_1.Tag = "1"
        Me._cmdOk_1.Text = "適用(&A)"
        Me._cmdOk_1.UseVisualStyleBackColor = False
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(560, 536)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(81, 30)
        Me.cmdCancel.TabIndex = 35
        Me.cmdCancel.Text = "ｷｬﾝｾﾙ"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        '_cmdOk_0
        '
        Me._cmdOk_0.BackColor = System.Drawing.SystemColors.Control
        Me._cmdOk_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdOk_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdOk_0.Location = New System.Drawing.Point(375, 536)
        Me._cmdOk_0.Name = "_cmdOk_0"
        Me._cmdOk_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdOk_0.Size = New System.Drawing.Size(81, 30)
        Me._cmdOk_0.TabIndex = 33
        Me._cmdOk_0.Tag = "0"
        Me._cmdOk_0.Text = "OK"
        Me._cmdOk_0.UseVisualStyleBackColor = False
        '
        'sstMain
        '
        Me.sstMain.Controls.Add(Me._sstMain_TabPage0)
        Me.sstMain.Controls.Add(Me._sstMain_TabPage1)
        Me.sstMain.Controls.Add(Me._sstMain_TabPage2)
        Me.sstMain.Controls.Add(Me._sstMain_TabPage3)
        Me.sstMain.ItemSize = New System.Drawing.Size(42, 18)
        Me.sstMain.Location = New System.Drawing.Point(8, 8)
        Me.sstMain.Name = "sstMain"
        Me.sstMain.SelectedIndex = 0
        Me.sstMain.Size = New System.Drawing.Size(657, 518)
        Me.sstMain.TabIndex = 1
        '
        '_sstMain_TabPage0
        '
        Me._sstMain_TabPage0.Controls.Add(Me.txtAttr)
        Me._sstMain_TabPage0.Controls.Add(Me.lblAttr)
        Me._sstMain_TabPage0.Controls.Add(Me.Panel1)
        Me._sstMain_TabPage0.Controls.Add(Me.dtpBirth)
        Me._sstMain_TabPage0.Controls.Add(Me._cboCoo_2)
        Me._sstMain_TabPage0.Controls.Add(Me.lblDouki)
        Me._sstMain_TabPage0.Controls.Add(Me.lblBuilding)
        Me._sstMain_TabPage0.Controls.Add(Me.lblBanchi)
        Me._sstMain_TabPage0.Controls.Add(Me.lblShiku)
        Me._sstMain_TabPage0.Controls.Add(Me.lblZip)
        Me._sstMain_TabPage0.Controls.Add(Me.lblNameKana)
        Me._sstMain_TabPage0.Controls.Add(Me.lblTel)
        Me._sstMain_TabPage0.Controls.Add(Me.Label2)
        Me._sstMain_TabPage0.Controls.Add(Me.lblIDLabel)
        Me._sstMain_TabPage0.Controls.Add(Me.lblID)
        Me._sstMain_TabPage0.Controls.Add(Me.Label1)
        Me._sstMain_TabPage0.Controls.Add(Me.Label3)
        Me._sstMain_TabPage0.Controls.Add(Me.Label8)
        Me._sstMain_TabPage0.Controls.Add(Me.Label10)
        Me._sstMain_TabPage0.Controls.Add(Me.Label11)
        Me._sstMain_TabPage0.Controls.Add(Me.Label15)
        Me._sstMain_TabPage0.Controls.Add(Me.Label12)
        Me._sstMain_TabPage0.Controls.Add(Me.lblAge)
        Me._sstMain_TabPage0.Controls.Add(Me.Label4)
        Me._sstMain_TabPage0.Controls.Add(Me.Label5)
        Me._sstMain_TabPage0.Controls.Add(Me._lblUnit_1)
        Me._sstMain_TabPage0.Controls.Add(Me._lblUnit_2)
        Me._sstMain_TabPage0.Controls.Add(Me.lblPoi)
        Me._sstMain_TabPage0.Controls.Add(Me.Frame2)
        Me._sstMain_TabPage0.Controls.Add(Me.txtTel)
        Me._sstMain_TabPage0.Controls.Add(Me.cboDouki)
        Me._sstMain_TabPage0.Controls.Add(Me.txtBuilding)
        Me._sstMain_TabPage0.Controls.Add(Me.txtBanchi)
        Me._sstMain_TabPage0.Controls.Add(Me.txtShiku)
        Me._sstMain_TabPage0.Controls.Add(Me.txtZip)
        Me._sstMain_TabPage0.Controls.Add(Me.cmdZip)
        Me._sstMain_TabPage0.Controls.Add(Me.txtNameKana)
        Me._sstMain_TabPage0.Controls.Add(Me.txtEtc)
        Me._sstMain_TabPage0.Controls.Add(Me.Frame1)
        Me._sstMain_TabPage0.Controls.Add(Me.cmdBuilding)
        Me._sstMain_TabPage0.Controls.Add(Me.txtPoint)
        Me._sstMain_TabPage0.Controls.Add(Me.txtName)
        Me._sstMain_TabPage0.Controls.Add(Me.txtMail)
        Me._sstMain_TabPage0.Controls.Add(Me.txtTel2)
        Me._sstMain_TabPage0.Controls.Add(Me.cmdAddress)
        Me._sstMain_TabPage0.Controls.Add(Me.Frame3)
        Me._sstMain_TabPage0.Controls.Add(Me.Frame4)
        Me._sstMain_TabPage0.Controls.Add(Me._optWari_0)
        Me._sstMain_TabPage0.Controls.Add(Me._optWari_1)
        Me._sstMain_TabPage0.Controls.Add(Me._optWari_2)
        Me._sstMain_TabPage0.Controls.Add(Me._cboCoo_1)
        Me._sstMain_TabPage0.Controls.Add(Me.Frame5)
        Me._sstMain_TabPage0.Controls.Add(Me.cmdPointChange)
        Me._sstMain_TabPage0.Controls.Add(Me.fraPoi)
        Me._sstMain_TabPage0.Controls.Add(Me.Chart1)
        Me._sstMain_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._sstMain_TabPage0.Name = "_sstMain_TabPage0"
        Me._sstMain_TabPage0.Size = New System.Drawing.Size(649, 492)
        Me._sstMain_TabPage0.TabIndex = 0
        Me._sstMain_TabPage0.Text = "顧客情報"
        '
        'txtAttr
        '
        Me.txtAttr.AcceptsReturn = True
        Me.txtAttr.BackColor = System.Drawing.SystemColors.Window
        Me.txtAttr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAttr.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAttr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAttr.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAttr.Location = New System.Drawing.Point(90, 460)
        Me.txtAttr.MaxLength = 25
        Me.txtAttr.Name = "txtAttr"
        Me.txtAttr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAttr.Size = New System.Drawing.Size(255, 20)
        Me.txtAttr.TabIndex = 30
        '
        'lblAttr
        '
        Me.lblAttr.BackColor = System.Drawing.SystemColors.Control
        Me.lblAttr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAttr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAttr.Location = New System.Drawing.Point(8, 460)
        Me.lblAttr.Name = "lblAttr"
        Me.lblAttr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAttr.Size = New System.Drawing.Size(73, 17)
        Me.lblAttr.TabIndex = 92
        Me.lblAttr.Text = "属性："
        Me.lblAttr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me._Text1_0)
        Me.Panel1.Controls.Add(Me._Text1_1)
        Me.Panel1.Controls.Add(Me._Text1_2)
        Me.Panel1.Controls.Add(Me._Text1_3)
        Me.Panel1.Controls.Add(Me._Text1_4)
        Me.Panel1.Controls.Add(Me._Text1_5)
        Me.Panel1.Location = New System.Drawing.Point(420, 253)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(19, 201)
        Me.Panel1.TabIndex = 91
        '
        '_Text1_0
        '
        Me._Text1_0.AcceptsReturn = True
        Me._Text1_0.BackColor = System.Drawing.Color.White
        Me._Text1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text1_0.Location = New System.Drawing.Point(7, 1)
        Me._Text1_0.MaxLength = 0
        Me._Text1_0.Name = "_Text1_0"
        Me._Text1_0.ReadOnly = True
        Me._Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_0.Size = New System.Drawing.Size(10, 13)
        Me._Text1_0.TabIndex = 53
        Me._Text1_0.TabStop = False
        Me._Text1_0.Text = "S"
        Me._Text1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Text1_1
        '
        Me._Text1_1.AcceptsReturn = True
        Me._Text1_1.BackColor = System.Drawing.Color.White
        Me._Text1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text1_1.Location = New System.Drawing.Point(7, 26)
        Me._Text1_1.MaxLength = 0
        Me._Text1_1.Name = "_Text1_1"
        Me._Text1_1.ReadOnly = True
        Me._Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_1.Size = New System.Drawing.Size(10, 13)
        Me._Text1_1.TabIndex = 54
        Me._Text1_1.TabStop = False
        Me._Text1_1.Text = "A"
        Me._Text1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Text1_2
        '
        Me._Text1_2.AcceptsReturn = True
        Me._Text1_2.BackColor = System.Drawing.Color.White
        Me._Text1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text1_2.Location = New System.Drawing.Point(7, 52)
        Me._Text1_2.MaxLength = 0
        Me._Text1_2.Name = "_Text1_2"
        Me._Text1_2.ReadOnly = True
        Me._Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_2.Size = New System.Drawing.Size(10, 13)
        Me._Text1_2.TabIndex = 55
        Me._Text1_2.TabStop = False
        Me._Text1_2.Text = "B"
        Me._Text1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Text1_3
        '
        Me._Text1_3.AcceptsReturn = True
        Me._Text1_3.BackColor = System.Drawing.Color.White
        Me._Text1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text1_3.Location = New System.Drawing.Point(7, 77)
        Me._Text1_3.MaxLength = 0
        Me._Text1_3.Name = "_Text1_3"
        Me._Text1_3.ReadOnly = True
        Me._Text1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_3.Size = New System.Drawing.Size(10, 13)
        Me._Text1_3.TabIndex = 56
        Me._Text1_3.TabStop = False
        Me._Text1_3.Text = "C"
        Me._Text1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Text1_4
        '
        Me._Text1_4.AcceptsReturn = True
        Me._Text1_4.BackColor = System.Drawing.Color.White
        Me._Text1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Text1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text1_4.Location = New System.Drawing.Point(7, 129)
        Me._Text1_4.MaxLength = 0
        Me._Text1_4.Name = "_Text1_4"
        Me._Text1_4.ReadOnly = True
        Me._Text1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_4.Size = New System.Drawing.Size(10, 13)
        Me._Text1_4.TabIndex = 60
        Me._Text1_4.TabStop = False
        Me._Text1_4.Text = "Z"
        Me._Text1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Text1_5
        '
        Me._Text1_5.AcceptsReturn = True
        Me._Text1_5.BackColor = System.Drawing.Color.White
        Me._Text1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Text1_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text1_5.Location = New System.Drawing.Point(7, 103)
        Me._Text1_5.MaxLength = 0
        Me._Text1_5.Name = "_Text1_5"
        Me._Text1_5.ReadOnly = True
        Me._Text1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_5.Size = New System.Drawing.Size(10, 13)
        Me._Text1_5.TabIndex = 61
        Me._Text1_5.TabStop = False
        Me._Text1_5.Text = "D"
        Me._Text1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dtpBirth
        '
        Me.dtpBirth.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpBirth.Location = New System.Drawing.Point(88, 195)
        Me.dtpBirth.Name = "dtpBirth"
        Me.dtpBirth.ShowCheckBox = True
        Me.dtpBirth.Size = New System.Drawing.Size(166, 19)
        Me.dtpBirth.TabIndex = 11
        '
        '_cboCoo_2
        '
        Me._cboCoo_2.BackColor = System.Drawing.SystemColors.Window
        Me._cboCoo_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboCoo_2.Enabled = False
        Me._cboCoo_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboCoo_2.Location = New System.Drawing.Point(336, 399)
        Me._cboCoo_2.Name = "_cboCoo_2"
        Me._cboCoo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboCoo_2.Size = New System.Drawing.Size(49, 20)
        Me._cboCoo_2.TabIndex = 26
        '
        'lblDouki
        '
        Me.lblDouki.BackColor = System.Drawing.SystemColors.Control
        Me.lblDouki.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDouki.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDouki.Location = New System.Drawing.Point(3, 279)
        Me.lblDouki.Name = "lblDouki"
        Me.lblDouki.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDouki.Size = New System.Drawing.Size(78, 17)
        Me.lblDouki.TabIndex = 30
        Me.lblDouki.Text = "利用動機："
        Me.lblDouki.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBuilding
        '
        Me.lblBuilding.BackColor = System.Drawing.SystemColors.Control
        Me.lblBuilding.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBuilding.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBuilding.Location = New System.Drawing.Point(24, 167)
        Me.lblBuilding.Name = "lblBuilding"
        Me.lblBuilding.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBuilding.Size = New System.Drawing.Size(57, 17)
        Me.lblBuilding.TabIndex = 31
        Me.lblBuilding.Text = "ﾏﾝｼｮﾝ名："
        Me.lblBuilding.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBanchi
        '
        Me.lblBanchi.BackColor = System.Drawing.SystemColors.Control
        Me.lblBanchi.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBanchi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBanchi.Location = New System.Drawing.Point(26, 143)
        Me.lblBanchi.Name = "lblBanchi"
        Me.lblBanchi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBanchi.Size = New System.Drawing.Size(55, 17)
        Me.lblBanchi.TabIndex = 32
        Me.lblBanchi.Text = "番地："
        Me.lblBanchi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblShiku
        '
        Me.lblShiku.BackColor = System.Drawing.SystemColors.Control
        Me.lblShiku.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShiku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShiku.Location = New System.Drawing.Point(10, 119)
        Me.lblShiku.Name = "lblShiku"
        Me.lblShiku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShiku.Size = New System.Drawing.Size(71, 17)
        Me.lblShiku.TabIndex = 33
        Me.lblShiku.Text = "市区町村："
        Me.lblShiku.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblZip
        '
        Me.lblZip.BackColor = System.Drawing.SystemColors.Control
        Me.lblZip.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblZip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblZip.Location = New System.Drawing.Point(12, 95)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZip.Size = New System.Drawing.Size(69, 17)
        Me.lblZip.TabIndex = 34
        Me.lblZip.Text = "郵便番号："
        Me.lblZip.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNameKana
        '
        Me.lblNameKana.BackColor = System.Drawing.SystemColors.Control
        Me.lblNameKana.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNameKana.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNameKana.Location = New System.Drawing.Point(32, 63)
        Me.lblNameKana.Name = "lblNameKana"
        Me.lblNameKana.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNameKana.Size = New System.Drawing.Size(49, 17)
        Me.lblNameKana.TabIndex = 35
        Me.lblNameKana.Text = "ﾌﾘｶﾞﾅ："
        Me.lblNameKana.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTel
        '
        Me.lblTel.BackColor = System.Drawing.SystemColors.Control
        Me.lblTel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTel.Location = New System.Drawing.Point(239, 39)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTel.Size = New System.Drawing.Size(66, 17)
        Me.lblTel.TabIndex = 36
        Me.lblTel.Text = "電話番号："
        Me.lblTel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(28, 338)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(53, 17)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "備考："
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIDLabel
        '
        Me.lblIDLabel.BackColor = System.Drawing.SystemColors.Control
        Me.lblIDLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIDLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIDLabel.Location = New System.Drawing.Point(16, 15)
        Me.lblIDLabel.Name = "lblIDLabel"
        Me.lblIDLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIDLabel.Size = New System.Drawing.Size(65, 17)
        Me.lblIDLabel.TabIndex = 38
        Me.lblIDLabel.Text = "顧客ID："
        Me.lblIDLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblID
        '
        Me.lblID.BackColor = System.Drawing.SystemColors.Control
        Me.lblID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblID.Location = New System.Drawing.Point(88, 15)
        Me.lblID.Name = "lblID"
        Me.lblID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblID.Size = New System.Drawing.Size(41, 17)
        Me.lblID.TabIndex = 39
        Me.lblID.Text = "00000"
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(24, 311)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(57, 17)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "DM送付："
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(440, 191)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(49, 17)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "ポイント："
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(240, 63)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(65, 17)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "電話番号2："
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(40, 39)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(41, 17)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "名前："
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(32, 199)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(49, 17)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "誕生日："
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(40, 225)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(41, 17)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "性別："
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(24, 247)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(57, 17)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = "E-Mail："
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAge
        '
        Me.lblAge.BackColor = System.Drawing.SystemColors.Control
        Me.lblAge.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAge.Location = New System.Drawing.Point(261, 199)
        Me.lblAge.Name = "lblAge"
        Me.lblAge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAge.Size = New System.Drawing.Size(57, 17)
        Me.lblAge.TabIndex = 59
        Me.lblAge.Text = "34歳"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(10, 370)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(71, 17)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "掛売り設定："
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(16, 399)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(65, 17)
        Me.Label5.TabIndex = 78
        Me.Label5.Text = "割引設定："
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblUnit_1
        '
        Me._lblUnit_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblUnit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblUnit_1.Location = New System.Drawing.Point(264, 403)
        Me._lblUnit_1.Name = "_lblUnit_1"
        Me._lblUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_1.Size = New System.Drawing.Size(25, 17)
        Me._lblUnit_1.TabIndex = 79
        Me._lblUnit_1.Text = "円引"
        '
        '_lblUnit_2
        '
        Me._lblUnit_2.BackColor = System.Drawing.SystemColors.Control
        Me._lblUnit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_2.Enabled = False
        Me._lblUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblUnit_2.Location = New System.Drawing.Point(392, 403)
        Me._lblUnit_2.Name = "_lblUnit_2"
        Me._lblUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_2.Size = New System.Drawing.Size(25, 17)
        Me._lblUnit_2.TabIndex = 80
        Me._lblUnit_2.Text = "％引"
        '
        'lblPoi
        '
        Me.lblPoi.BackColor = System.Drawing.SystemColors.Control
        Me.lblPoi.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPoi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPoi.Location = New System.Drawing.Point(8, 429)
        Me.lblPoi.Name = "lblPoi"
        Me.lblPoi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPoi.Size = New System.Drawing.Size(73, 17)
        Me.lblPoi.TabIndex = 88
        Me.lblPoi.Text = "ポイント付加："
        Me.lblPoi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me._optSex_2)
        Me.Frame2.Controls.Add(Me._optSex_1)
        Me.Frame2.Controls.Add(Me._optSex_0)
        Me.Frame2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(88, 217)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(257, 25)
        Me.Frame2.TabIndex = 12
        Me.Frame2.TabStop = True
        Me.Frame2.Text = "Frame1"
        '
        '_optSex_2
        '
        Me._optSex_2.BackColor = System.Drawing.SystemColors.Control
        Me._optSex_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSex_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optSex_2.Location = New System.Drawing.Point(112, 8)
        Me._optSex_2.Name = "_optSex_2"
        Me._optSex_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSex_2.Size = New System.Drawing.Size(65, 17)
        Me._optSex_2.TabIndex = 15
        Me._optSex_2.TabStop = True
        Me._optSex_2.Text = "女性"
        Me._optSex_2.UseVisualStyleBackColor = False
        '
        '_optSex_1
        '
        Me._optSex_1.BackColor = System.Drawing.SystemColors.Control
        Me._optSex_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSex_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optSex_1.Location = New System.Drawing.Point(62, 8)
        Me._optSex_1.Name = "_optSex_1"
        Me._optSex_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSex_1.Size = New System.Drawing.Size(49, 17)
        Me._optSex_1.TabIndex = 14
        Me._optSex_1.TabStop = True
        Me._optSex_1.Text = "男性"
        Me._optSex_1.UseVisualStyleBackColor = False
        '
        '_optSex_0
        '
        Me._optSex_0.BackColor = System.Drawing.SystemColors.Control
        Me._optSex_0.Checked = True
        Me._optSex_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSex_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optSex_0.Location = New System.Drawing.Point(0, 8)
        Me._optSex_0.Name = "_optSex_0"
        Me._optSex_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSex_0.Size = New System.Drawing.Size(65, 17)
        Me._optSex_0.TabIndex = 13
        Me._optSex_0.TabStop = True
        Me._optSex_0.Text = "未回答"
        Me._optSex_0.UseVisualStyleBackColor = False
        '
        'txtTel
        '
        Me.txtTel.AcceptsReturn = True
        Me.txtTel.BackColor = System.Drawing.SystemColors.Window
        Me.txtTel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTel.Location = New System.Drawing.Point(312, 39)
        Me.txtTel.MaxLength = 12
        Me.txtTel.Name = "txtTel"
        Me.txtTel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTel.Size = New System.Drawing.Size(105, 20)
        Me.txtTel.TabIndex = 2
        '
        'cboDouki
        '
        Me.cboDouki.BackColor = System.Drawing.SystemColors.Window
        Me.cboDouki.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboDouki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDouki.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboDouki.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboDouki.Location = New System.Drawing.Point(88, 279)
        Me.cboDouki.Name = "cboDouki"
        Me.cboDouki.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboDouki.Size = New System.Drawing.Size(153, 21)
        Me.cboDouki.TabIndex = 17
        '
        'txtBuilding
        '
        Me.txtBuilding.AcceptsReturn = True
        Me.txtBuilding.BackColor = System.Drawing.SystemColors.Window
        Me.txtBuilding.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBuilding.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBuilding.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBuilding.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBuilding.Location = New System.Drawing.Point(88, 167)
        Me.txtBuilding.MaxLength = 20
        Me.txtBuilding.Name = "txtBuilding"
        Me.txtBuilding.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBuilding.Size = New System.Drawing.Size(257, 20)
        Me.txtBuilding.TabIndex = 9
        '
        'txtBanchi
        '
        Me.txtBanchi.AcceptsReturn = True
        Me.txtBanchi.BackColor = System.Drawing.SystemColors.Window
        Me.txtBanchi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBanchi.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBanchi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBanchi.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBanchi.Location = New System.Drawing.Point(88, 143)
        Me.txtBanchi.MaxLength = 25
        Me.txtBanchi.Name = "txtBanchi"
        Me.txtBanchi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBanchi.Size = New System.Drawing.Size(257, 20)
        Me.txtBanchi.TabIndex = 8
        '
        'txtShiku
        '
        Me.txtShiku.AcceptsReturn = True
        Me.txtShiku.BackColor = System.Drawing.SystemColors.Window
        Me.txtShiku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiku.Location = New System.Drawing.Point(88, 119)
        Me.txtShiku.MaxLength = 25
        Me.txtShiku.Name = "txtShiku"
        Me.txtShiku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShiku.Size = New System.Drawing.Size(257, 20)
        Me.txtShiku.TabIndex = 6
        '
        'txtZip
        '
        Me.txtZip.AcceptsReturn = True
        Me.txtZip.BackColor = System.Drawing.SystemColors.Window
        Me.txtZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZip.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZip.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZip.Location = New System.Drawing.Point(88, 95)
        Me.txtZip.MaxLength = 8
        Me.txtZip.Name = "txtZip"
        Me.txtZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtZip.Size = New System.Drawing.Size(65, 20)
        Me.txtZip.TabIndex = 4
        '
        'cmdZip
        '
        Me.cmdZip.BackColor = System.Drawing.SystemColors.Control
        Me.cmdZip.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdZip.Enabled = False
        Me.cmdZip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZip.Location = New System.Drawing.Point(160, 94)
        Me.cmdZip.Name = "cmdZip"
        Me.cmdZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdZip.Size = New System.Drawing.Size(65, 20)
        Me.cmdZip.TabIndex = 5
        Me.cmdZip.Text = "参照(&S)..."
        Me.cmdZip.UseVisualStyleBackColor = False
        '
        'txtNameKana
        '
        Me.txtNameKana.AcceptsReturn = True
        Me.txtNameKana.BackColor = System.Drawing.SystemColors.Window
        Me.txtNameKana.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNameKana.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNameKana.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNameKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtNameKana.Location = New System.Drawing.Point(88, 63)
        Me.txtNameKana.MaxLength = 30
        Me.txtNameKana.Name = "txtNameKana"
        Me.txtNameKana.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNameKana.Size = New System.Drawing.Size(145, 20)
        Me.txtNameKana.TabIndex = 1
        '
        'txtEtc
        '
        Me.txtEtc.AcceptsReturn = True
        Me.txtEtc.BackColor = System.Drawing.SystemColors.Window
        Me.txtEtc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEtc.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEtc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEtc.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtEtc.Location = New System.Drawing.Point(88, 338)
        Me.txtEtc.MaxLength = 25
        Me.txtEtc.Name = "txtEtc"
        Me.txtEtc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEtc.Size = New System.Drawing.Size(329, 20)
        Me.txtEtc.TabIndex = 19
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.lblKinyu)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(440, 23)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(193, 41)
        Me.Frame1.TabIndex = 40
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "最終記入日"
        '
        'lblKinyu
        '
        Me.lblKinyu.BackColor = System.Drawing.SystemColors.Control
        Me.lblKinyu.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKinyu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKinyu.Location = New System.Drawing.Point(16, 16)
        Me.lblKinyu.Name = "lblKinyu"
        Me.lblKinyu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKinyu.Size = New System.Drawing.Size(153, 17)
        Me.lblKinyu.TabIndex = 41
        Me.lblKinyu.Text = "----/--/-- AM/PM --:--"
        '
        'cmdBuilding
        '
        Me.cmdBuilding.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBuilding.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBuilding.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBuilding.Location = New System.Drawing.Point(352, 167)
        Me.cmdBuilding.Name = "cmdBuilding"
        Me.cmdBuilding.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBuilding.Size = New System.Drawing.Size(65, 20)
        Me.cmdBuilding.TabIndex = 10
        Me.cmdBuilding.Text = "参照(&S)..."
        Me.cmdBuilding.UseVisualStyleBackColor = False
        '
        'txtPoint
        '
        Me.txtPoint.AcceptsReturn = True
        Me.txtPoint.BackColor = System.Drawing.SystemColors.Window
        Me.txtPoint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPoint.Enabled = False
        Me.txtPoint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPoint.Location = New System.Drawing.Point(496, 191)
        Me.txtPoint.MaxLength = 6
        Me.txtPoint.Name = "txtPoint"
        Me.txtPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPoint.Size = New System.Drawing.Size(49, 19)
        Me.txtPoint.TabIndex = 30
        '
        'txtName
        '
        Me.txtName.AcceptsReturn = True
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtName.Location = New System.Drawing.Point(88, 39)
        Me.txtName.MaxLength = 20
        Me.txtName.Name = "txtName"
        Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtName.Size = New System.Drawing.Size(145, 19)
        Me.txtName.TabIndex = 0
        '
        'txtMail
        '
        Me.txtMail.AcceptsReturn = True
        Me.txtMail.BackColor = System.Drawing.SystemColors.Window
        Me.txtMail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMail.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMail.Location = New System.Drawing.Point(88, 247)
        Me.txtMail.MaxLength = 50
        Me.txtMail.Name = "txtMail"
        Me.txtMail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMail.Size = New System.Drawing.Size(329, 19)
        Me.txtMail.TabIndex = 16
        '
        'txtTel2
        '
        Me.txtTel2.AcceptsReturn = True
        Me.txtTel2.BackColor = System.Drawing.SystemColors.Window
        Me.txtTel2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTel2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTel2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTel2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTel2.Location = New System.Drawing.Point(312, 63)
        Me.txtTel2.MaxLength = 12
        Me.txtTel2.Name = "txtTel2"
        Me.txtTel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTel2.Size = New System.Drawing.Size(105, 20)
        Me.txtTel2.TabIndex = 3
        '
        'cmdAddress
        '
        Me.cmdAddress.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAddress.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAddress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAddress.Location = New System.Drawing.Point(352, 119)
        Me.cmdAddress.Name = "cmdAddress"
        Me.cmdAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAddress.Size = New System.Drawing.Size(65, 20)
        Me.cmdAddress.TabIndex = 7
        Me.cmdAddress.Text = "参照(&S)..."
        Me.cmdAddress.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.lbl3)
        Me.Frame3.Controls.Add(Me.lbl2)
        Me.Frame3.Controls.Add(Me.lbl1)
        Me.Frame3.Controls.Add(Me.lblCount)
        Me.Frame3.Controls.Add(Me.lblLastDay)
        Me.Frame3.Controls.Add(Me.lblFirstDay)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(440, 79)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(193, 89)
        Me.Frame3.TabIndex = 64
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "利用状況"
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl3.Location = New System.Drawing.Point(8, 43)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl3.Size = New System.Drawing.Size(73, 17)
        Me.lbl3.TabIndex = 70
        Me.lbl3.Text = "初回利用日："
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.Location = New System.Drawing.Point(8, 67)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl2.Size = New System.Drawing.Size(73, 17)
        Me.lbl2.TabIndex = 69
        Me.lbl2.Text = "最終利用日："
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.Location = New System.Drawing.Point(3, 19)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl1.Size = New System.Drawing.Size(78, 17)
        Me.lbl1.TabIndex = 68
        Me.lbl1.Text = "利用回数："
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCount
        '
        Me.lblCount.BackColor = System.Drawing.SystemColors.Control
        Me.lblCount.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCount.Location = New System.Drawing.Point(88, 19)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCount.Size = New System.Drawing.Size(49, 17)
        Me.lblCount.TabIndex = 67
        Me.lblCount.Text = "-----"
        '
        'lblLastDay
        '
        Me.lblLastDay.BackColor = System.Drawing.SystemColors.Control
        Me.lblLastDay.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLastDay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLastDay.Location = New System.Drawing.Point(88, 67)
        Me.lblLastDay.Name = "lblLastDay"
        Me.lblLastDay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLastDay.Size = New System.Drawing.Size(89, 17)
        Me.lblLastDay.TabIndex = 66
        Me.lblLastDay.Text = "-----"
        '
        'lblFirstDay
        '
        Me.lblFirstDay.BackColor = System.Drawing.SystemColors.Control
        Me.lblFirstDay.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFirstDay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFirstDay.Location = New System.Drawing.Point(88, 43)
        Me.lblFirstDay.Name = "lblFirstDay"
        Me.lblFirstDay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFirstDay.Size = New System.Drawing.Size(89, 17)
        Me.lblFirstDay.TabIndex = 65
        Me.lblFirstDay.Text = "-----"
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me._optKake_0)
        Me.Frame4.Controls.Add(Me._optKake_1)
        Me.Frame4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(88, 370)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(105, 25)
        Me.Frame4.TabIndex = 20
        Me.Frame4.TabStop = True
        Me.Frame4.Text = "Frame2"
        '
        '_optKake_0
        '
        Me._optKake_0.BackColor = System.Drawing.SystemColors.Control
        Me._optKake_0.Checked = True
        Me._optKake_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optKake_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optKake_0.Location = New System.Drawing.Point(0, 0)
        Me._optKake_0.Name = "_optKake_0"
        Me._optKake_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optKake_0.Size = New System.Drawing.Size(65, 17)
        Me._optKake_0.TabIndex = 20
        Me._optKake_0.TabStop = True
        Me._optKake_0.Text = "しない"
        Me._optKake_0.UseVisualStyleBackColor = False
        '
        '_optKake_1
        '
        Me._optKake_1.BackColor = System.Drawing.SystemColors.Control
        Me._optKake_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optKake_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optKake_1.Location = New System.Drawing.Point(64, 0)
        Me._optKake_1.Name = "_optKake_1"
        Me._optKake_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optKake_1.Size = New System.Drawing.Size(65, 17)
        Me._optKake_1.TabIndex = 20
        Me._optKake_1.TabStop = True
        Me._optKake_1.Text = "する"
        Me._optKake_1.UseVisualStyleBackColor = False
        '
        '_optWari_0
        '
        Me._optWari_0.BackColor = System.Drawing.SystemColors.Control
        Me._optWari_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optWari_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optWari_0.Location = New System.Drawing.Point(88, 399)
        Me._optWari_0.Name = "_optWari_0"
        Me._optWari_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optWari_0.Size = New System.Drawing.Size(57, 17)
        Me._optWari_0.TabIndex = 22
        Me._optWari_0.TabStop = True
        Me._optWari_0.Text = "しない"
        Me._optWari_0.UseVisualStyleBackColor = False
        '
        '_optWari_1
        '
        Me._optWari_1.BackColor = System.Drawing.SystemColors.Control
        Me._optWari_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optWari_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optWari_1.Location = New System.Drawing.Point(152, 399)
        Me._optWari_1.Name = "_optWari_1"
        Me._optWari_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optWari_1.Size = New System.Drawing.Size(49, 17)
        Me._optWari_1.TabIndex = 23
        Me._optWari_1.TabStop = True
        Me._optWari_1.Text = "金額"
        Me._optWari_1.UseVisualStyleBackColor = False
        '
        '_optWari_2
        '
        Me._optWari_2.BackColor = System.Drawing.SystemColors.Control
        Me._optWari_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optWari_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optWari_2.Location = New System.Drawing.Point(301, 399)
        Me._optWari_2.Name = "_optWari_2"
        Me._optWari_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optWari_2.Size = New System.Drawing.Size(41, 17)
        Me._optWari_2.TabIndex = 25
        Me._optWari_2.TabStop = True
        Me._optWari_2.Text = "％"
        Me._optWari_2.UseVisualStyleBackColor = False
        '
        '_cboCoo_1
        '
        Me._cboCoo_1.BackColor = System.Drawing.SystemColors.Window
        Me._cboCoo_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboCoo_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboCoo_1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me._cboCoo_1.Location = New System.Drawing.Point(200, 399)
        Me._cboCoo_1.Name = "_cboCoo_1"
        Me._cboCoo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboCoo_1.Size = New System.Drawing.Size(57, 20)
        Me._cboCoo_1.TabIndex = 24
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me._optDM_0)
        Me.Frame5.Controls.Add(Me._optDM_1)
        Me.Frame5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(88, 303)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(137, 25)
        Me.Frame5.TabIndex = 18
        Me.Frame5.TabStop = True
        Me.Frame5.Text = "Frame5"
        '
        '_optDM_0
        '
        Me._optDM_0.BackColor = System.Drawing.SystemColors.Control
        Me._optDM_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDM_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optDM_0.Location = New System.Drawing.Point(0, 8)
        Me._optDM_0.Name = "_optDM_0"
        Me._optDM_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDM_0.Size = New System.Drawing.Size(49, 17)
        Me._optDM_0.TabIndex = 19
        Me._optDM_0.TabStop = True
        Me._optDM_0.Text = "する"
        Me._optDM_0.UseVisualStyleBackColor = False
        '
        '_optDM_1
        '
        Me._optDM_1.BackColor = System.Drawing.SystemColors.Control
        Me._optDM_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDM_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optDM_1.Location = New System.Drawing.Point(64, 8)
        Me._optDM_1.Name = "_optDM_1"
        Me._optDM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDM_1.Size = New System.Drawing.Size(65, 17)
        Me._optDM_1.TabIndex = 20
        Me._optDM_1.TabStop = True
        Me._optDM_1.Text = "しない"
        Me._optDM_1.UseVisualStyleBackColor = False
        '
        'cmdPointChange
        '
        Me.cmdPointChange.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPointChange.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPointChange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPointChange.Location = New System.Drawing.Point(552, 191)
        Me.cmdPointChange.Name = "cmdPointChange"
        Me.cmdPointChange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPointChange.Size = New System.Drawing.Size(65, 20)
        Me.cmdPointChange.TabIndex = 31
        Me.cmdPointChange.Text = "変更(&C)..."
        Me.cmdPointChange.UseVisualStyleBackColor = False
        '
        'fraPoi
        '
        Me.fraPoi.BackColor = System.Drawing.SystemColors.Control
        Me.fraPoi.Controls.Add(Me._optPoi_0)
        Me.fraPoi.Controls.Add(Me._optPoi_1)
        Me.fraPoi.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraPoi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPoi.Location = New System.Drawing.Point(88, 429)
        Me.fraPoi.Name = "fraPoi"
        Me.fraPoi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPoi.Size = New System.Drawing.Size(193, 25)
        Me.fraPoi.TabIndex = 27
        Me.fraPoi.TabStop = True
        Me.fraPoi.Text = "Frame2"
        '
        '_optPoi_0
        '
        Me._optPoi_0.BackColor = System.Drawing.SystemColors.Control
        Me._optPoi_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPoi_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optPoi_0.Location = New System.Drawing.Point(0, 0)
        Me._optPoi_0.Name = "_optPoi_0"
        Me._optPoi_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPoi_0.Size = New System.Drawing.Size(49, 17)
        Me._optPoi_0.TabIndex = 28
        Me._optPoi_0.TabStop = True
        Me._optPoi_0.Text = "する"
        Me._optPoi_0.UseVisualStyleBackColor = False
        '
        '_optPoi_1
        '
        Me._optPoi_1.BackColor = System.Drawing.SystemColors.Control
        Me._optPoi_1.Checked = True
        Me._optPoi_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPoi_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optPoi_1.Location = New System.Drawing.Point(64, 0)
        Me._optPoi_1.Name = "_optPoi_1"
        Me._optPoi_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPoi_1.Size = New System.Drawing.Size(65, 17)
        Me._optPoi_1.TabIndex = 29
        Me._optPoi_1.TabStop = True
        Me._optPoi_1.Text = "しない"
        Me._optPoi_1.UseVisualStyleBackColor = False
        '
        'Chart1
        '
        ChartArea5.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea5)
        Legend5.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend5)
        Me.Chart1.Location = New System.Drawing.Point(429, 253)
        Me.Chart1.Name = "Chart1"
        Series5.ChartArea = "ChartArea1"
        Series5.Legend = "Legend1"
        Series5.Name = "Series1"
        Me.Chart1.Series.Add(Series5)
        Me.Chart1.Size = New System.Drawing.Size(220, 201)
        Me.Chart1.TabIndex = 90
        Me.Chart1.Text = "Chart1"
        '
        '_sstMain_TabPage1
        '
        Me._sstMain_TabPage1.Controls.Add(Me.dgvSales)
        Me._sstMain_TabPage1.Controls.Add(Me.lsvGoods)
        Me._sstMain_TabPage1.Controls.Add(Me.lsvStaff)
        Me._sstMain_TabPage1.Controls.Add(Me.lblRui)
        Me._sstMain_TabPage1.Controls.Add(Me.Label6)
        Me._sstMain_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._sstMain_TabPage1.Name = "_sstMain_TabPage1"
        Me._sstMain_TabPage1.Size = New System.Drawing.Size(649, 492)
        Me._sstMain_TabPage1.TabIndex = 1
        Me._sstMain_TabPage1.Text = "注文履歴"
        '
        'dgvSales
        '
        Me.dgvSales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSales.Location = New System.Drawing.Point(6, 8)
        Me.dgvSales.Name = "dgvSales"
        Me.dgvSales.RowTemplate.Height = 21
        Me.dgvSales.Size = New System.Drawing.Size(290, 424)
        Me.dgvSales.TabIndex = 86
        '
        'lsvGoods
        '
        Me.lsvGoods.BackColor = System.Drawing.SystemColors.Window
        Me.lsvGoods.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lsvGoods.FullRowSelect = True
        Me.lsvGoods.GridLines = True
        Me.lsvGoods.Location = New System.Drawing.Point(304, 8)
        Me.lsvGoods.MultiSelect = False
        Me.lsvGoods.Name = "lsvGoods"
        Me.lsvGoods.Size = New System.Drawing.Size(337, 338)
        Me.lsvGoods.SmallImageList = Me.imlSmall
        Me.lsvGoods.TabIndex = 51
        Me.lsvGoods.UseCompatibleStateImageBehavior = False
        '
        'imlSmall
        '
        Me.imlSmall.ImageStream = CType(resources.GetObject("imlSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlSmall.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.imlSmall.Images.SetKeyName(0, "Clipboard-001.ico")
        Me.imlSmall.Images.SetKeyName(1, "112_DownArrowShort_Blue.ico")
        Me.imlSmall.Images.SetKeyName(2, "user.ico")
        Me.imlSmall.Images.SetKeyName(3, "")
        Me.imlSmall.Images.SetKeyName(4, "")
        '
        'lsvStaff
        '
        Me.lsvStaff.BackColor = System.Drawing.SystemColors.Window
        Me.lsvStaff.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me._lsvStaff_ColumnHeader_1, Me._lsvStaff_ColumnHeader_2, Me._lsvStaff_ColumnHeader_3})
        Me.lsvStaff.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lsvStaff.FullRowSelect = True
        Me.lsvStaff.GridLines = True
        Me.lsvStaff.Location = New System.Drawing.Point(304, 352)
        Me.lsvStaff.MultiSelect = False
        Me.lsvStaff.Name = "lsvStaff"
        Me.lsvStaff.Size = New System.Drawing.Size(337, 81)
        Me.lsvStaff.SmallImageList = Me.ImageList1
        Me.lsvStaff.TabIndex = 52
        Me.lsvStaff.UseCompatibleStateImageBehavior = False
        Me.lsvStaff.View = System.Windows.Forms.View.Details
        '
        '_lsvStaff_ColumnHeader_1
        '
        Me._lsvStaff_ColumnHeader_1.Text = "ステータス"
        Me._lsvStaff_ColumnHeader_1.Width = 96
        '
        '_lsvStaff_ColumnHeader_2
        '
        Me._lsvStaff_ColumnHeader_2.Text = "時間"
        Me._lsvStaff_ColumnHeader_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._lsvStaff_ColumnHeader_2.Width = 84
        '
        '_lsvStaff_ColumnHeader_3
        '
        Me._lsvStaff_ColumnHeader_3.Text = "スタッフ名"
        Me._lsvStaff_ColumnHeader_3.Width = 134
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ImageList1.Images.SetKeyName(0, "yoyaku.ico")
        Me.ImageList1.Images.SetKeyName(1, "car.ico")
        Me.ImageList1.Images.SetKeyName(2, "oke.ico")
        '
        'lblRui
        '
        Me.lblRui.BackColor = System.Drawing.SystemColors.Control
        Me.lblRui.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRui.Location = New System.Drawing.Point(192, 439)
        Me.lblRui.Name = "lblRui"
        Me.lblRui.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRui.Size = New System.Drawing.Size(73, 17)
        Me.lblRui.TabIndex = 85
        Me.lblRui.Text = "\0"
        Me.lblRui.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(109, 439)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(84, 17)
        Me.Label6.TabIndex = 84
        Me.Label6.Text = "累計金額："
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_sstMain_TabPage2
        '
        Me._sstMain_TabPage2.Controls.Add(Me.dgvDM)
        Me._sstMain_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._sstMain_TabPage2.Name = "_sstMain_TabPage2"
        Me._sstMain_TabPage2.Size = New System.Drawing.Size(649, 492)
        Me._sstMain_TabPage2.TabIndex = 2
        Me._sstMain_TabPage2.Text = "DM発行履歴"
        '
        'dgvDM
        '
        Me.dgvDM.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDM.Location = New System.Drawing.Point(6, 8)
        Me.dgvDM.Name = "dgvDM"
        Me.dgvDM.RowTemplate.Height = 21
        Me.dgvDM.Size = New System.Drawing.Size(638, 424)
        Me.dgvDM.TabIndex = 59
        '
        '_sstMain_TabPage3
        '
        Me._sstMain_TabPage3.Controls.Add(Me.btnSet)
        Me._sstMain_TabPage3.Controls.Add(Me.btnWindow)
        Me._sstMain_TabPage3.Controls.Add(Me.btnDel)
        Me._sstMain_TabPage3.Controls.Add(Me.btnCopy)
        Me._sstMain_TabPage3.Controls.Add(Me.btnPaste)
        Me._sstMain_TabPage3.Controls.Add(Me.picFrame)
        Me._sstMain_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._sstMain_TabPage3.Name = "_sstMain_TabPage3"
        Me._sstMain_TabPage3.Size = New System.Drawing.Size(649, 492)
        Me._sstMain_TabPage3.TabIndex = 3
        Me._sstMain_TabPage3.Text = "画像"
        '
        'btnSet
        '
        Me.btnSet.BackColor = System.Drawing.Color.Transparent
        Me.btnSet.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnSet.FlatAppearance.BorderSize = 0
        Me.btnSet.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSlateGray
        Me.btnSet.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btnSet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSet.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSet.ImageIndex = 6
        Me.btnSet.ImageList = Me.iml24
        Me.btnSet.Location = New System.Drawing.Point(3, 233)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(32, 32)
        Me.btnSet.TabIndex = 104
        Me.btnSet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSet.UseVisualStyleBackColor = False
        '
        'iml24
        '
        Me.iml24.ImageStream = CType(resources.GetObject("iml24.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.iml24.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.iml24.Images.SetKeyName(0, "")
        Me.iml24.Images.SetKeyName(1, "")
        Me.iml24.Images.SetKeyName(2, "")
        Me.iml24.Images.SetKeyName(3, "")
        Me.iml24.Images.SetKeyName(4, "")
        Me.iml24.Images.SetKeyName(5, "")
        Me.iml24.Images.SetKeyName(6, "")
        '
        'btnWindow
        '
        Me.btnWindow.BackColor = System.Drawing.Color.Transparent
        Me.btnWindow.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnWindow.FlatAppearance.BorderSize = 0
        Me.btnWindow.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSlateGray
        Me.btnWindow.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btnWindow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWindow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnWindow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnWindow.ImageIndex = 5
        Me.btnWindow.ImageList = Me.iml24
        Me.btnWindow.Location = New System.Drawing.Point(3, 146)
        Me.btnWindow.Name = "btnWindow"
        Me.btnWindow.Size = New System.Drawing.Size(32, 32)
        Me.btnWindow.TabIndex = 103
        Me.btnWindow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnWindow.UseVisualStyleBackColor = False
        '
        'btnDel
        '
        Me.btnDel.BackColor = System.Drawing.Color.Transparent
        Me.btnDel.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnDel.FlatAppearance.BorderSize = 0
        Me.btnDel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSlateGray
        Me.btnDel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btnDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDel.ImageIndex = 3
        Me.btnDel.ImageList = Me.iml24
        Me.btnDel.Location = New System.Drawing.Point(3, 98)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(32, 32)
        Me.btnDel.TabIndex = 102
        Me.btnDel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDel.UseVisualStyleBackColor = False
        '
        'btnCopy
        '
        Me.btnCopy.BackColor = System.Drawing.Color.Transparent
        Me.btnCopy.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnCopy.FlatAppearance.BorderSize = 0
        Me.btnCopy.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSlateGray
        Me.btnCopy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btnCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCopy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCopy.ImageIndex = 1
        Me.btnCopy.ImageList = Me.iml24
        Me.btnCopy.Location = New System.Drawing.Point(3, 45)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(32, 32)
        Me.btnCopy.TabIndex = 101
        Me.btnCopy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCopy.UseVisualStyleBackColor = False
        '
        'btnPaste
        '
        Me.btnPaste.BackColor = System.Drawing.Color.Transparent
        Me.btnPaste.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnPaste.FlatAppearance.BorderSize = 0
        Me.btnPaste.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSlateGray
        Me.btnPaste.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btnPaste.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPaste.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPaste.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPaste.ImageIndex = 0
        Me.btnPaste.ImageList = Me.iml24
        Me.btnPaste.Location = New System.Drawing.Point(3, 5)
        Me.btnPaste.Name = "btnPaste"
        Me.btnPaste.Size = New System.Drawing.Size(32, 32)
        Me.btnPaste.TabIndex = 100
        Me.btnPaste.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPaste.UseVisualStyleBackColor = False
        '
        'picFrame
        '
        Me.picFrame.BackColor = System.Drawing.SystemColors.ControlDark
        Me.picFrame.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picFrame.Controls.Add(Me.hsbMain)
        Me.picFrame.Controls.Add(Me.vsbMain)
        Me.picFrame.Controls.Add(Me.picDraw)
        Me.picFrame.Cursor = System.Windows.Forms.Cursors.Default
        Me.picFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picFrame.Location = New System.Drawing.Point(40, 3)
        Me.picFrame.Name = "picFrame"
        Me.picFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picFrame.Size = New System.Drawing.Size(609, 458)
        Me.picFrame.TabIndex = 73
        Me.picFrame.TabStop = True
        '
        'hsbMain
        '
        Me.hsbMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.hsbMain.LargeChange = 1
        Me.hsbMain.Location = New System.Drawing.Point(32, 312)
        Me.hsbMain.Maximum = 32767
        Me.hsbMain.Name = "hsbMain"
        Me.hsbMain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hsbMain.Size = New System.Drawing.Size(241, 17)
        Me.hsbMain.TabIndex = 77
        '
        'vsbMain
        '
        Me.vsbMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.vsbMain.LargeChange = 1
        Me.vsbMain.Location = New System.Drawing.Point(584, 0)
        Me.vsbMain.Maximum = 32767
        Me.vsbMain.Name = "vsbMain"
        Me.vsbMain.Size = New System.Drawing.Size(17, 225)
        Me.vsbMain.TabIndex = 76
        '
        'picDraw
        '
        Me.picDraw.BackColor = System.Drawing.SystemColors.ControlDark
        Me.picDraw.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picDraw.Location = New System.Drawing.Point(32, 24)
        Me.picDraw.Name = "picDraw"
        Me.picDraw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picDraw.Size = New System.Drawing.Size(237, 200)
        Me.picDraw.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picDraw.TabIndex = 75
        Me.picDraw.TabStop = False
        Me.picDraw.Visible = False
        '
        'frmCust
        '
        Me.AcceptButton = Me._cmdOk_0
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(671, 574)
        Me.Controls.Add(Me.cmdMap)
        Me.Controls.Add(Me._cmdOk_1)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me._cmdOk_0)
        Me.Controls.Add(Me.sstMain)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCust"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "顧客情報"
        Me.sstMain.ResumeLayout(False)
        Me._sstMain_TabPage0.ResumeLayout(False)
        Me._sstMain_TabPage0.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.fraPoi.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me._sstMain_TabPage1.ResumeLayout(False)
        CType(Me.dgvSales, System.ComponentModel.ISupportInitialize).EndInit()
        Me._sstMain_TabPage2.ResumeLayout(False)
        CType(Me.dgvDM, System.ComponentModel.ISupportInitialize).EndInit()
        Me._sstMain_TabPage3.ResumeLayout(False)
        Me.picFrame.ResumeLayout(False)
        Me.picFrame.PerformLayout()
        CType(Me.picDraw, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
