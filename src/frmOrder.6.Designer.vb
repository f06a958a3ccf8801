Partial Class frmOrder
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.picNo = New System.Windows.Forms.Panel
        Me.cmdClear = New System.Windows.Forms.Button
        Me.cmdAllClear = New System.Windows.Forms.Button
        Me._cmdNo_10 = New System.Windows.Forms.Button
        Me._cmdNo_1 = New System.Windows.Forms.Button
        Me._cmdNo_2 = New System.Windows.Forms.Button
        Me._cmdNo_3 = New System.Windows.Forms.Button
        Me._cmdNo_7 = New System.Windows.Forms.Button
        Me._cmdNo_0 = New System.Windows.Forms.Button
        Me._cmdNo_8 = New System.Windows.Forms.Button
        Me._cmdNo_6 = New System.Windows.Forms.Button
        Me._cmdNo_5 = New System.Windows.Forms.Button
        Me._cmdNo_9 = New System.Windows.Forms.Button
        Me._cmdNo_4 = New System.Windows.Forms.Button
        Me.txtItemNo = New System.Windows.Forms.TextBox
        Me.cmdNoGo = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me._cmdMai_1 = New System.Windows.Forms.Button
        Me._cmdMai_0 = New System.Windows.Forms.Button
        Me.picFrame = New System.Windows.Forms.Panel
        Me.tabM = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.vsbMain = New System.Windows.Forms.VScrollBar
        Me.picDraw = New System.Windows.Forms.Panel
        Me._cmdMenu_102 = New System.Windows.Forms.Button
        Me._cmdMenu_103 = New System.Windows.Forms.Button
        Me._cmdMenu_104 = New System.Windows.Forms.Button
        Me._cmdMenu_105 = New System.Windows.Forms.Button
        Me._cmdMenu_110 = New System.Windows.Forms.Button
        Me._cmdMenu_109 = New System.Windows.Forms.Button
        Me._cmdMenu_108 = New System.Windows.Forms.Button
        Me._cmdMenu_107 = New System.Windows.Forms.Button
        Me._cmdMenu_117 = New System.Windows.Forms.Button
        Me._cmdMenu_118 = New System.Windows.Forms.Button
        Me._cmdMenu_119 = New System.Windows.Forms.Button
        Me._cmdMenu_120 = New System.Windows.Forms.Button
        Me._cmdMenu_115 = New System.Windows.Forms.Button
        Me._cmdMenu_114 = New System.Windows.Forms.Button
        Me._cmdMenu_113 = New System.Windows.Forms.Button
        Me._cmdMenu_112 = New System.Windows.Forms.Button
        Me._cmdMenu_82 = New System.Windows.Forms.Button
        Me._cmdMenu_83 = New System.Windows.Forms.Button
        Me._cmdMenu_84 = New System.Windows.Forms.Button
        Me._cmdMenu_85 = New System.Windows.Forms.Button
        Me._cmdMenu_90 = New System.Windows.Forms.Button
        Me._cmdMenu_89 = New System.Windows.Forms.Button
        Me._cmdMenu_88 = New System.Windows.Forms.Button
        Me._cmdMenu_87 = New System.Windows.Forms.Button
        Me._cmdMenu_97 = New System.Windows.Forms.Button
        Me._cmdMenu_98 = New System.Windows.Forms.Button
        Me._cmdMenu_99 = New System.Windows.Forms.Button
        Me._cmdMenu_100 = New System.Windows.Forms.Button
        Me._cmdMenu_95 = New System.Windows.Forms.Button
        Me._cmdMenu_94 = New System.Windows.Forms.Button
        Me._cmdMenu_93 = New System.Windows.Forms.Button
        Me._cmdMenu_92 = New System.Windows.Forms.Button
        Me._cmdMenu_62 = New System.Windows.Forms.Button
        Me._cmdMenu_63 = New System.Windows.Forms.Button
        Me._cmdMenu_64 = New System.Windows.Forms.Button
        Me._cmdMenu_65 = New System.Windows.Forms.Button
        Me._cmdMenu_70 = New System.Windows.Forms.Button
        Me._cmdMenu_69 = New System.Windows.Forms.Button
        Me._cmdMenu_68 = New System.Windows.Forms.Button
        Me._cmdMenu_67 = New System.Windows.Forms.Button
        Me._cmdMenu_77 = New System.Windows.Forms.Button
        Me._cmdMenu_78 = New System.Windows.Forms.Button
        Me._cmdMenu_79 = New System.Windows.Forms.Button
        Me._cmdMenu_80 = New System.Windows.Forms.Button
        Me._cmdMenu_75 = New System.Windows.Forms.Button
        Me._cmdMenu_74 = New System.Windows.Forms.Button
        Me._cmdMenu_73 = New System.Windows.Forms.Button
        Me._cmdMenu_72 = New System.Windows.Forms.Button
        Me._cmdMenu_42 = New System.Windows.Forms.Button
        Me._cmdMenu_43 = New System.Windows.Forms.Button
        Me._cmdMenu_44 = New System.Windows.Forms.Button
        Me._cmdMenu_45 = New System.Windows.Forms.Button
        Me._cmdMenu_50 = New System.Windows.Forms.Button
        Me._cmdMenu_49 = New System.Windows.Forms.Button
        Me._cmdMenu_48 = New System.Windows.Forms.Button
        Me._cmdMenu_47 = New System.Windows.Forms.Button
        Me._cmdMenu_57 = New System.Windows.Forms.Button
        Me._cmdMenu_58 = New System.Windows.Forms.Button
        Me._cmdMenu_59 = New System.Windows.Forms.Button
        Me._cmdMenu_60 = New System.Windows.Forms.Button
        Me._cmdMenu_55 = New System.Windows.Forms.Button
        Me._cmdMenu_54 = New System.Windows.Forms.Button
        Me._cmdMenu_53 = New System.Windows.Forms.Button
        Me._cmdMenu_52 = New System.Windows.Forms.Button
        Me._cmdMenu_22 = New System.Windows.Forms.Button
        Me._cmdMenu_23 = New System.Windows.Forms.Button
        Me._cmdMenu_24 = New System.Windows.Forms.Button
        Me._cmdMenu_25 = New System.Windows.Forms.Button
        Me._cmdMenu_30 = New System.Windows.Forms.Button
        Me._cmdMenu_29 = New System.Windows.Forms.Button
        Me._cmdMenu_28 = New System.Windows.Forms.Button
        Me._cmdMenu_27 = New System.Windows.Forms.Button
        Me._cmdMenu_37 = New System.Windows.Forms.Button
        Me._cmdMenu_38 = New System.Windows.Forms.Button
        Me._cmdMenu_39 = New System.Windows.Forms.Button
        Me._cmdMenu_40 = New System.Windows.Forms.Button
        Me._cmdMenu_35 = New System.Windows.Forms.Button
        Me._cmdMenu_34 = New System.Windows.Forms.Button
        Me._cmdMenu_33 = New System.Windows.Forms.Button
        Me._cmdMenu_32 = New System.Windows.Forms.Button
        Me._cmdMenu_116 = New System.Windows.Forms.Button
        Me._cmdMenu_106 = New System.Windows.Forms.Button
        Me._cmdMenu_111 = New System.Windows.Forms.Button
        Me._cmdMenu_101 = New System.Windows.Forms.Button
        Me._cmdMenu_91 = New System.Windows.Forms.Button
        Me._cmdMenu_96 = New System.Windows.Forms.Button
        Me._cmdMenu_81 = New System.Windows.Forms.Button
        Me._cmdMenu_86 = New System.Windows.Forms.Button
        Me._cmdMenu_71 = New System.Windows.Forms.Button
        Me._cmdMenu_76 = New System.Windows.Forms.Button
        Me._cmdMenu_61 = New System.Windows.Forms.Button
        Me._cmdMenu_66 = New System.Windows.Forms.Button
        Me._cmdMenu_51 = New System.Windows.Forms.Button
        Me._cmdMenu_56 = New System.Windows.Forms.Button
        Me._cmdMenu_41 = New System.Windows.Forms.Button
        Me._cmdMenu_46 = New System.Windows.Forms.Button
        Me._cmdMenu_31 = New System.Windows.Forms.Button
        Me._cmdMenu_36 = New System.Windows.Forms.Button
        Me._cmdMenu_21 = New System.Windows.Forms.Button
        Me._cmdMenu_26 = New System.Windows.Forms.Button
        Me._cmdMenu_11 = New System.Windows.Forms.Button
        Me._cmdMenu_12 = New System.Windows.Forms.Button
        Me._cmdMenu_13 = New System.Windows.Forms.Button
        Me._cmdMenu_14 = New System.Windows.Forms.Button
        Me._cmdMenu_15 = New System.Windows.Forms.Button
        Me._cmdMenu_20 = New System.Windows.Forms.Button
        Me._cmdMenu_19 = New System.Windows.Forms.Button
        Me._cmdMenu_18 = New System.Windows.Forms.Button
        Me._cmdMenu_17 = New System.Windows.Forms.Button
        Me._cmdMenu_16 = New System.Windows.Forms.Button
        Me._cmdMenu_6 = New System.Windows.Forms.Button
        Me._cmdMenu_7 = New System.Windows.Forms.Button
        Me._cmdMenu_8 = New System.Windows.Forms.Button
        Me._cmdMenu_9 = New System.Windows.Forms.Button
        Me._cmdMenu_10 = New System.Windows.Forms.Button
        Me._cmdMenu_5 = New System.Windows.Forms.Button
        Me._cmdMenu_4 = New System.Windows.Forms.Button
        Me._cmdMenu_3 = New System.Windows.Forms.Button
        Me._cmdMenu_2 = New System.Windows.Forms.Button
        Me._cmdMenu_1 = New System.Windows.Forms.Button
        Me.cmdNumChange = New System.Windows.Forms.Button
        Me.cmdChange = New System.Windows.Forms.Button
        Me.pic50 = New System.Windows.Forms.Panel
        Me._cmd50_177 = New System.Windows.Forms.Button
        Me._cmd50_178 = New System.Windows.Forms.Button
        Me._cmd50_179 = New System.Windows.Forms.Button
        Me._cmd50_180 = New System.Windows.Forms.Button
        Me._cmd50_181 = New System.Windows.Forms.Button
        Me._cmd50_182 = New System.Windows.Forms.Button
        Me._cmd50_183 = New System.Windows.Forms.Button
        Me._cmd50_184 = New System.Windows.Forms.Button
        Me._cmd50_186 = New System.Windows.Forms.Button
        Me._cmd50_187 = New System.Windows.Forms.Button
        Me._cmd50_188 = New System.Windows.Forms.Button
        Me._cmd50_189 = New System.Windows.Forms.Button
        Me._cmd50_190 = New System.Windows.Forms.Button
        Me._cmd50_191 = New System.Windows.Forms.Button
        Me._cmd50_192 = New System.Windows.Forms.Button
        Me._cmd50_193 = New System.Windows.Forms.Button
        Me._cmd50_194 = New System.Windows.Forms.Button
        Me._cmd50_195 = New System.Windows.Forms.Button
        Me._cmd50_196 = New System.Windows.Forms.Button
        Me._cmd50_197 = New System.Windows.Forms.Button
        Me._cmd50_198 = New System.Windows.Forms.Button
        Me._cmd50_199 = New System.Windows.Forms.Button
        Me._cmd50_200 = New System.Windows.Forms.Button
        Me._cmd50_201 = New System.Windows.Forms.Button
        Me._cmd50_202 = New System.Windows.Forms.Button
        Me._cmd50_203 = New System.Windows.Forms.Button
        Me._cmd50_204 = New System.Windows.Forms.Button
        Me._cmd50_205 = New System.Windows.Forms.Button
        Me._cmd50_206 = New System.Windows.Forms.Button
        Me._cmd50_207 = New System.Windows.Forms.Button
        Me._cmd50_208 = New System.Windows.Forms.Button
        Me._cmd50_209 = New System.Windows.Forms.Button
        Me._cmd50_210 = New System.Windows.Forms.Button
        Me._cmd50_211 = New System.Windows.Forms.Button
        Me._cmd50_212 = New System.Windows.Forms.Button
        Me._cmd50_213 = New System.Windows.Forms.Button
        Me._cmd50_214 = New System.Windows.Forms.Button
        Me._cmd50_215 = New System.Windows.Forms.Button
        Me._cmd50_216 = New System.Windows.Forms.Button
        Me._cmd50_217 = New System.Windows.Forms.Button
        Me._cmd50_218 = New System.Windows.Forms.Button
        Me._cmd50_219 = New System.Windows.Forms.Button
        Me._cmd50_220 = New System.Windows.Forms.Button
        Me._cmd50_221 = New System.Windows.Forms.Button
        Me._cmd50_222 = New System.Windows.Forms.Button
        Me._cmd50_223 = New System.Windows.Forms.Button
        Me._cmd50_166 = New System.Windows.Forms.Button
        Me._cmd50_185 = New System.Windows.Forms.Button
        Me.txtMojiSearch = New System.Windows.Forms.TextBox
        Me.cmdMojiClear = New System.Windows.Forms.Button
        Me._cmd50_169 = New System.Windows.Forms.Button
        Me._cmd50_171 = New System.Windows.Forms.Button
        Me._cmd50_170 = New System.Windows.Forms.Button
        Me._cmd50_167 = New System.Windows.Forms.Button
        Me._cmd50_174 = New System.Windows.Forms.Button
        Me._cmd50_175 = New System.Windows.Forms.Button
        Me._cmd50_173 = New System.Windows.Forms.Button
        Me._cmd50_172 = New System.Windows.Forms.Button
        Me._cmd50_176 = New System.Windows.Forms.Button
        Me._cmd50_168 = New System.Windows.Forms.Button
        Me.cmdMojiAllClear = New System.Windows.Forms.Button
        Me._lblTop_0 = New System.Windows.Forms.Label
        Me._lblTop_1 = New System.Windows.Forms.Label
        Me._lblTop_2 = New System.Windows.Forms.Label
        Me._lblTop_3 = New System.Windows.Forms.Label
        Me._lblTop_4 = New System.Windows.Forms.Label
        Me._lblTop_5 = New System.Windows.Forms.Label
        Me._lblTop_6 = New System.Windows.Forms.Label
        Me._lblTop_7 = New System.Windows.Forms.Label
        Me._lblTop_8 = New System.Windows.Forms.Label
        Me._lblTop_9 = New System.Windows.Forms.Label
        Me.fraList = New System.Windows.Forms.GroupBox
        Me.dtpTime = New System.Windows.Forms.DateTimePicker
        Me.chkPoi = New System.Windows.Forms.CheckBox
        Me.cmdFun = New System.Windows.Forms.Button
        Me.chkKake = New System.Windows.Forms.CheckBox
        Me.cmdWari = New System.Windows.Forms.Button
        Me.cmdHai = New System.Windows.Forms.Button
        Me.txtHai = New System.Windows.Forms.TextBox
        Me.cmdPoi = New System.Windows.Forms.Button
        Me.chkTime = New System.Windows.Forms.CheckBox
        Me.cboSitei = New System.Windows.Forms.ComboBox
        Me.cboStaff = New System.Windows.Forms.ComboBox
        Me.lblPoint = New System.Windows.Forms.Label
        Me.lblWariKin = New System.Windows.Forms.Label
        Me._lblPoi_1 = New System.Windows.Forms.Label
        Me._lblKei_7 = New System.Windows.Forms.Label
        Me._lblKei_8 = New System.Windows.Forms.Label
        Me._lblKei_11 = New System.Windows.Forms.Label
        Me._lblKei_10 = New System.Windows.Forms.Label
        Me._lblKei_9 = New System.Windows.Forms.Label
        Me._lblKei_5 = New System.Windows.Forms.Label
        Me._lblKei_6 = New System.Windows.Forms.Label
        Me._lblKei_4 = New System.Windows.Forms.Label
        Me._lblPoi_0 = New System.Windows.Forms.Label
        Me.cmdDel = New System.Windows.Forms.Button
        Me.cmdReset = New System.Windows.Forms.Button
        Me.fraKei = New System.Windows.Forms.GroupBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.lblWari = New System.Windows.Forms.Label
        Me._lblKei_12 = New System.Windows.Forms.Label
        Me._lblKei_1 = New System.Windows.Forms.Label
        Me._lblKei_3 = New System.Windows.Forms.Label
        Me.lblNum = New System.Windows.Forms.Label
        Me._lblKei_0 = New System.Windows.Forms.Label
        Me._lblKei_2 = New System.Windows.Forms.Label
        Me.lblTax = New System.Windows.Forms.Label
        Me.lblSyo = New System.Windows.Forms.Label
        Me.lsvMenu = New System.Windows.Forms.ListView
        Me._lsvMenu_ColumnHeader_1 = New System.Windows.Forms.ColumnHeader
        Me._lsvMenu_ColumnHeader_2 = New System.Windows.Forms.ColumnHeader
        Me._lsvMenu_ColumnHeader_3 = New System.Windows.Forms.ColumnHeader
        Me.picDraw50 = New System.Windows.Forms.Panel
        Me._cmdMenu50_0 = New System.Windows.Forms.Button
        Me._cmdMenu50_9 = New System.Windows.Forms.Button
        Me._cmdMenu50_1 = New System.Windows.Forms.Button
        Me._cmdMenu50_10 = New System.Windows.Forms.Button
        Me._cmdMenu50_2 = New System.Windows.Forms.Button
        Me._cmdMenu50_11 = New System.Windows.Forms.Button
        Me._cmdMenu50_3 = New System.Windows.Forms.Button
        Me._cmdMenu50_12 = New System.Windows.Forms.Button
        Me._cmdMenu50_4 = New System.Windows.Forms.Button
        Me._cmdMenu50_13 = New System.Windows.Forms.Button
        Me._cmdMenu50_5 = New System.Windows.Forms.Button
        Me._cmdMenu50_14 = New System.Windows.Forms.Button
        Me._cmdMenu50_6 = New System.Windows.Forms.Button
        Me._cmdMenu50_15 = New System.Windows.Forms.Button
        Me._cmdMenu50_7 = New System.Windows.Forms.Button
        Me._cmdMenu50_16 = New System.Windows.Forms.Button
        Me._cmdMenu50_8 = New System.Windows.Forms.Button
        Me._cmdMenu50_17 = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnGo = New System.Windows.Forms.Button
        Me.imlSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.picNo.SuspendLayout()
        Me.picFrame.SuspendLayout()
        Me.tabM.SuspendLayout()
        Me.picDraw.SuspendLayout()
        Me.pic50.SuspendLayout()
        Me.fraList.SuspendLayout()
        Me.fraKei.SuspendLayout()
        Me.picDraw50.SuspendLayout()
        Me.SuspendLayout()
        '
        'picNo
        '
        Me.picNo.BackColor = System.Drawing.SystemColors.ControlDark
        Me.picNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picNo.Controls.Add(Me.cmdClear)
        Me.picNo.Controls.Add(Me.cmdAllClear)
        Me.picNo.Controls.Add(Me._cmdNo_10)
        Me.picNo.Controls.Add(Me._cmdNo_1)
        Me.picNo.Controls.Add(Me._cmdNo_2)
        Me.picNo.Controls.Add(Me._cmdNo_3)
        Me.picNo.Controls.Add(Me._cmdNo_7)
        Me.picNo.Controls.Add(Me._cmdNo_0)
        Me.picNo.Controls.Add(Me._cmdNo_8)
        Me.picNo.Controls.Add(Me._cmdNo_6)
        Me.picNo.Controls.Add(Me._cmdNo_5)
        Me.picNo.Controls.Add(Me._cmdNo_9)
        Me.picNo.Controls.Add(Me._cmdNo_4)
        Me.picNo.Controls.Add(Me.txtItemNo)
        Me.picNo.Controls.Add(Me.cmdNoGo)
        Me.picNo.Controls.Add(Me.Label2)
        Me.picNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.picNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picNo.Location = New System.Drawing.Point(8, 8)
        Me.picNo.Name = "picNo"
        Me.picNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picNo.Size = New System.Drawing.Size(395, 393)
        Me.picNo.TabIndex = 253
        Me.picNo.TabStop = True
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear.Enabled = False
        Me.cmdClear.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear.Location = New System.Drawing.Point(288, 160)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear.Size = New System.Drawing.Size(65, 41)
        Me.cmdClear.TabIndex = 269
        Me.cmdClear.Text = "<"
        Me.cmdClear.UseVisualStyleBackColor = False
        '
        'cmdAllClear
        '
        Me.cmdAllClear.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAllClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAllClear.Enabled = False
        Me.cmdAllClear.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdAllClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAllClear.Location = New System.Drawing.Point(288, 224)
        Me.cmdAllClear.Name = "cmdAllClear"
        Me.cmdAllClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAllClear.Size = New System.Drawing.Size(65, 41)
        Me.cmdAllClear.TabIndex = 268
        Me.cmdAllClear.Text = "<<"
        Me.cmdAllClear.UseVisualStyleBackColor = False
        '
        '_cmdNo_10
        '
        Me._cmdNo_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_10.Location = New System.Drawing.Point(200, 288)
        Me._cmdNo_10.Name = "_cmdNo_10"
        Me._cmdNo_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_10.Size = New System.Drawing.Size(49, 49)
        Me._cmdNo_10.TabIndex = 267
        Me._cmdNo_10.Text = "-"
        Me._cmdNo_10.UseVisualStyleBackColor = False
        '
        '_cmdNo_1
        '
        Me._cmdNo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_1.Location = New System.Drawing.Point(88, 232)
        Me._cmdNo_1.Name = "_cmdNo_1"
        Me._cmdNo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_1.Size = New System.Drawing.Size(49, 49)
        Me._cmdNo_1.TabIndex = 266
        Me._cmdNo_1.Text = "1"
        Me._cmdNo_1.UseVisualStyleBackColor = False
        '
        '_cmdNo_2
        '
        Me._cmdNo_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_2.Location = New System.Drawing.Point(144, 232)
        Me._cmdNo_2.Name = "_cmdNo_2"
        Me._cmdNo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_2.Size = New System.Drawing.Size(49, 49)
        Me._cmdNo_2.TabIndex = 265
        Me._cmdNo_2.Text = "2"
        Me._cmdNo_2.UseVisualStyleBackColor = False
        '
        '_cmdNo_3
        '
        Me._cmdNo_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_3.Location = New System.Drawing.Point(200, 232)
        Me._cmdNo_3.Name = "_cmdNo_3"
        Me._cmdNo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_3.Size = New System.Drawing.Size(49, 49)
        Me._cmdNo_3.TabIndex = 264
        Me._cmdNo_3.Text = "3"
        Me._cmdNo_3.UseVisualStyleBackColor = False
        '
        '_cmdNo_7
        '
        Me._cmdNo_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_7.Location = New System.Drawing.Point(88, 120)
        Me._cmdNo_7.Name = "_cmdNo_7"
        Me._cmdNo_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_7.Size = New System.Drawing.Size(49, 49)
        Me._cmdNo_7.TabIndex = 263
        Me._cmdNo_7.Text = "7"
        Me._cmdNo_7.UseVisualStyleBackColor = False
        '
        '_cmdNo_0
        '
        Me._cmdNo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_0.Location = New System.Drawing.Point(88, 288)
        Me._cmdNo_0.Name = "_cmdNo_0"
        Me._cmdNo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_0.Size = New System.Drawing.Size(105, 49)
        Me._cmdNo_0.TabIndex = 262
        Me._cmdNo_0.Text = "0"
        Me._cmdNo_0.UseVisualStyleBackColor = False
        '
        '_cmdNo_8
        '
        Me._cmdNo_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_8.Location = New System.Drawing.Point(144, 120)
        Me._cmdNo_8.Name = "_cmdNo_8"
        Me._cmdNo_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_8.Size = New System.Drawing.Size(49, 49)
        Me._cmdNo_8.TabIndex = 261
        Me._cmdNo_8.Text = "8"
        Me._cmdNo_8.UseVisualStyleBackColor = False
        '
        '_cmdNo_6
        '
        Me._cmdNo_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_6.Location = New System.Drawing.Point(200, 176)
        Me._cmdNo_6.Name = "_cmdNo_6"
        Me._cmdNo_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_6.Size = New System.Drawing.Size(49, 49)
        Me._cmdNo_6.TabIndex = 260
        Me._cmdNo_6.Text = "6"
        Me._cmdNo_6.UseVisualStyleBackColor = False
        '
        '_cmdNo_5
        '
        Me._cmdNo_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_5.Location = New System.Drawing.Point(144, 176)
        Me._cmdNo_5.Name = "_cmdNo_5"
        Me._cmdNo_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_5.Size = New System.Drawing.Size(49, 49)
        Me._cmdNo_5.TabIndex = 259
        Me._cmdNo_5.Text = "5"
        Me._cmdNo_5.UseVisualStyleBackColor = False
        '
        '_cmdNo_9
        '
        Me._cmdNo_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_9.Location = New System.Drawing.Point(200, 120)
        Me._cmdNo_9.Name = "_cmdNo_9"
        Me._cmdNo_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_9.Size = New System.Drawing.Size(49, 49)
        Me._cmdNo_9.TabIndex = 258
        Me._cmdNo_9.Text = "9"
        Me._cmdNo_9.UseVisualStyleBackColor = False
        '
        '_cmdNo_4
        '
        Me._cmdNo_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_4.Location = New System.Drawing.Point(88, 176)
        Me._cmdNo_4.Name = "_cmdNo_4"
        Me._cmdNo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_4.Size = New System.Drawing.Size(49, 49)
        Me._cmdNo_4.TabIndex = 257
        Me._cmdNo_4.Text = "4"
        Me._cmdNo_4.UseVisualStyleBackColor = False
        '
        'txtItemNo
        '
        Me.txtItemNo.AcceptsReturn = True
        Me.txtItemNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtItemNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtItemNo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtItemNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtItemNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtItemNo.Location = New System.Drawing.Point(80, 56)
        Me.txtItemNo.MaxLength = 15
        Me.txtItemNo.Name = "txtItemNo"
        Me.txtItemNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtItemNo.Size = New System.Drawing.Size(177, 26)
        Me.txtItemNo.TabIndex = 255
        '
        'cmdNoGo
        '
        Me.cmdNoGo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNoGo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNoGo.Enabled = False
        Me.cmdNoGo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdNoGo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNoGo.Location = New System.Drawing.Point(272, 56)
        Me.cmdNoGo.Name = "cmdNoGo"
        Me.cmdNoGo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNoGo.Size = New System.Drawing.Size(89, 41)
        Me.cmdNoGo.TabIndex = 254
        Me.cmdNoGo.Text = "入力"
        Me.cmdNoGo.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(75, 17)
        Me.Label2.TabIndex = 256
        Me.Label2.Text = "商品番号："
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_cmdMai_1
        '
        Me._cmdMai_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdMai_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMai_1.Enabled = False
        Me._cmdMai_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMai_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMai_1.Location = New System.Drawing.Point(640, 232)
        Me._cmdMai_1.Name = "_cmdMai_1"
        Me._cmdMai_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMai_1.Size = New System.Drawing.Size(70, 31)
        Me._cmdMai_1.TabIndex = 6
        Me._cmdMai_1.Text = "数量＋１"
        Me._cmdMai_1.UseVisualStyleBackColor = False
        '
        '_cmdMai_0
        '
        Me._cmdMai_0.BackColor = System.Drawing.SystemColors.Control
        Me._cmdMai_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMai_0.Enabled = False
        Me._cmdMai_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMai_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMai_0.Location = New System.Drawing.Point(568, 232)
        Me._cmdMai_0.Name = "_cmdMai_0"
        Me._cmdMai_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMai_0.Size = New System.Drawing.Size(70, 31)
        Me._cmdMai_0.TabIndex = 5
        Me._cmdMai_0.Text = "数量－１"
        Me._cmdMai_0.UseVisualStyleBackColor = False
        '
        'picFrame
        '
        Me.picFrame.BackColor = System.Drawing.SystemColors.ControlDark
        Me.picFrame.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picFrame.Controls.Add(Me.tabM)
        Me.picFrame.Controls.Add(Me.vsbMain)
        Me.picFrame.Controls.Add(Me.picDraw)
        Me.picFrame.Cursor = System.Windows.Forms.Cursors.Default
        Me.picFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picFrame.Location = New System.Drawing.Point(7, 9)
        Me.picFrame.Name = "picFrame"
        Me.picFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picFrame.Size = New System.Drawing.Size(394, 826)
        Me.picFrame.TabIndex = 1
        Me.picFrame.TabStop = True
        '
        'tabM
        '
        Me.tabM.Controls.Add(Me.TabPage1)
        Me.tabM.Controls.Add(Me.TabPage2)
        Me.tabM.Controls.Add(Me.TabPage3)
        Me.tabM.Controls.Add(Me.TabPage4)
        Me.tabM.Controls.Add(Me.TabPage5)
        Me.tabM.Controls.Add(Me.TabPage6)
        Me.tabM.Controls.Add(Me.TabPage7)
        Me.tabM.Controls.Add(Me.TabPage8)
        Me.tabM.Controls.Add(Me.TabPage9)
        Me.tabM.Controls.Add(Me.TabPage10)
        Me.tabM.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tabM.Location = New System.Drawing.Point(1, 0)
        Me.tabM.Name = "tabM"
        Me.tabM.SelectedIndex = 0
        Me.tabM.Size = New System.Drawing.Size(389, 39)
        Me.tabM.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabM.TabIndex = 167
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(381, 13)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "パネル1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(381, 13)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "パネル2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(381, 13)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "パネル3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(381, 13)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "パネル4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(381, 13)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "パネル5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(381, 13)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "パネル6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(381, 13)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "パネル7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(381, 13)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "パネル8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(381, 13)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "パネル9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(381, 13)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "パネル10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'vsbMain
        '
        Me.vsbMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.vsbMain.LargeChange = 1
        Me.vsbMain.Location = New System.Drawing.Point(368, 112)
        Me.vsbMain.Maximum = 32767
        Me.vsbMain.Name = "vsbMain"
        Me.vsbMain.Size = New System.Drawing.Size(22, 185)
        Me.vsbMain.TabIndex = 132
        '
        'picDraw
        '
        Me.picDraw.BackColor = System.Drawing.SystemColors.ControlDark
        Me.picDraw.Controls.Add(Me._cmdMenu_102)
        Me.picDraw.Controls.Add(Me._cmdMenu_103)
        Me.picDraw.Controls.Add(Me._cmdMenu_104)
        Me.picDraw.Controls.Add(Me._cmdMenu_105)
        Me.picDraw.Controls.Add(Me._cmdMenu_110)
        Me.picDraw.Controls.Add(Me._cmdMenu_109)
        Me.picDraw.Controls.Add(Me._cmdMenu_108)
        Me.picDraw.Controls.Add(Me._cmdMenu_107)
        Me.picDraw.Controls.Add(Me._cmdMenu_117)
        Me.picDraw.Controls.Add(Me._cmdMenu_118)
        Me.picDraw.Controls.Add(Me._cmdMenu_119)
        Me.picDraw.Controls.Add(Me._cmdMenu_120)
        Me.picDraw.Controls.Add(Me._cmdMenu_115)
        Me.picDraw.Controls.Add(Me._cmdMenu_114)
        Me.picDraw.Controls.Add(Me._cmdMenu_113)
        Me.picDraw.Controls.Add(Me._cmdMenu_112)
        Me.picDraw.Controls.Add(Me._cmdMenu_82)
        Me.picDraw.Controls.Add(Me._cmdMenu_83)
        Me.picDraw.Controls.Add(Me._cmdMenu_84)
        Me.picDraw.Controls.Add(Me._cmdMenu_85)
        Me.picDraw.Controls.Add(Me._cmdMenu_90)
        Me.picDraw.Controls.Add(Me._cmdMenu_89)
        Me.picDraw.Controls.Add(Me._cmdMenu_88)
        Me.picDraw.Controls.Add(Me._cmdMenu_87)
        Me.picDraw.Controls.Add(Me._cmdMenu_97)
        Me.picDraw.Controls.Add(Me._cmdMenu_98)
        Me.picDraw.Controls.Add(Me._cmdMenu_99)
        Me.picDraw.Controls.Add(Me._cmdMenu_100)
        Me.picDraw.Controls.Add(Me._cmdMenu_95)
        Me.picDraw.Controls.Add(Me._cmdMenu_94)
        Me.picDraw.Controls.Add(Me._cmdMenu_93)
        Me.picDraw.Controls.Add(Me._cmdMenu_92)
        Me.picDraw.Controls.Add(Me._cmdMenu_62)
        Me.picDraw.Controls.Add(Me._cmdMenu_63)
        Me.picDraw.Controls.Add(Me._cmdMenu_64)
        Me.picDraw.Controls.Add(Me._cmdMenu_65)
        Me.picDraw.Controls.Add(Me._cmdMenu_70)
        Me.picDraw.Controls.Add(Me._cmdMenu_69)
        Me.picDraw.Controls.Add(Me._cmdMenu_68)
        Me.picDraw.Controls.Add(Me._cmdMenu_67)
        Me.picDraw.Controls.Add(Me._cmdMenu_77)
        Me.picDraw.Controls.Add(Me._cmdMenu_78)
        Me.picDraw.Controls.Add(Me._cmdMenu_79)
        Me.picDraw.Controls.Add(Me._cmdMenu_80)
        Me.picDraw.Controls.Add(Me._cmdMenu_75)
        Me.picDraw.Controls.Add(Me._cmdMenu_74)
        Me.picDraw.Controls.Add(Me._cmdMenu_73)
        Me.picDraw.Controls.Add(Me._cmdMenu_72)
        Me.picDraw.Controls.Add(Me._cmdMenu_42)
        Me.picDraw.Controls.Add(Me._cmdMenu_43)
        Me.picDraw.Controls.Add(Me._cmdMenu_44)
        Me.picDraw.Controls.Add(Me._cmdMenu_45)
        Me.picDraw.Controls.Add(Me._cmdMenu_50)
        Me.picDraw.Controls.Add(Me._cmdMenu_49)
        Me.picDraw.Controls.Add(Me._cmdMenu_48)
        Me.picDraw.Controls.Add(Me._cmdMenu_47)
        Me.picDraw.Controls.Add(Me._cmdMenu_57)
        Me.picDraw.Controls.Add(Me._cmdMenu_58)
        Me.picDraw.Controls.Add(Me._cmdMenu_59)
        Me.picDraw.Controls.Add(Me._cmdMenu_60)
        Me.picDraw.Controls.Add(Me._cmdMenu_55)
        Me.picDraw.Controls.Add(Me._cmdMenu_54)
        Me.picDraw.Controls.Add(Me._cmdMenu_53)
        Me.picDraw.Controls.Add(Me._cmdMenu_52)
        Me.picDraw.Controls.Add(Me._cmdMenu_22)
        Me.picDraw.Controls.Add(Me._cmdMenu_23)
        Me.picDraw.Controls.Add(Me._cmdMenu_24)
        Me.picDraw.Controls.Add(Me._cmdMenu_25)
        Me.picDraw.Controls.Add(Me._cmdMenu_30)
        Me.picDraw.Controls.Add(Me._cmdMenu_29)
        Me.picDraw.Controls.Add(Me._cmdMenu_28)
        Me.picDraw.Controls.Add(Me._cmdMenu_27)
        Me.picDraw.Controls.Add(Me._cmdMenu_37)
        Me.picDraw.Controls.Add(Me._cmdMenu_38)
        Me.picDraw.Controls.Add(Me._cmdMenu_39)
        Me.picDraw.Controls.Add(Me._cmdMenu_40)
        Me.picDraw.Controls.Add(Me._cmdMenu_35)
        Me.picDraw.Controls.Add(Me._cmdMenu_34)
        Me.picDraw.Controls.Add(Me._cmdMenu_33)
        Me.picDraw.Controls.Add(Me._cmdMenu_32)
        Me.picDraw.Controls.Add(Me._cmdMenu_116)
        Me.picDraw.Controls.Add(Me._cmdMenu_106)
        Me.picDraw.Controls.Add(Me._cmdMenu_111)
        Me.picDraw.Controls.Add(Me._cmdMenu_101)
        Me.picDraw.Controls.Add(Me._cmdMenu_91)
        Me.picDraw.Controls.Add(Me._cmdMenu_96)
        Me.picDraw.Controls.Add(Me._cmdMenu_81)
        Me.picDraw.Controls.Add(Me._cmdMenu_86)
        Me.picDraw.Controls.Add(Me._cmdMenu_71)
        Me.picDraw.Controls.Add(Me._cmdMenu_76)
        Me.picDraw.Controls.Add(Me._cmdMenu_61)
        Me.picDraw.Controls.Add(Me._cmdMenu_66)
        Me.picDraw.Controls.Add(Me._cmdMenu_51)
        Me.picDraw.Controls.Add(Me._cmdMenu_56)
        Me.picDraw.Controls.Add(Me._cmdMenu_41)
        Me.picDraw.Controls.Add(Me._cmdMenu_46)
        Me.picDraw.Controls.Add(Me._cmdMenu_31)
        Me.picDraw.Controls.Add(Me._cmdMenu_36)
        Me.picDraw.Controls.Add(Me._cmdMenu_21)
        Me.picDraw.Controls.Add(Me._cmdMenu_26)
        Me.picDraw.Controls.Add(Me._cmdMenu_11)
        Me.picDraw.Controls.Add(Me._cmdMenu_12)
        Me.picDraw.Controls.Add(Me._cmdMenu_13)
        Me.picDraw.Controls.Add(Me._cmdMenu_14)
        Me.picDraw.Controls.Add(Me._cmdMenu_15)
        Me.picDraw.Controls.Add(Me._cmdMenu_20)
        Me.picDraw.Controls.Add(Me._cmdMenu_19)
        Me.picDraw.Controls.Add(Me._cmdMenu_18)
        Me.picDraw.Controls.Add(Me._cmdMenu_17)
        Me.picDraw.Controls.Add(Me._cmdMenu_16)
        Me.picDraw.Controls.Add(Me._cmdMenu_6)
        Me.picDraw.Controls.Add(Me._cmdMenu_7)
        Me.picDraw.Controls.Add(Me._cmdMenu_8)
        Me.picDraw.Controls.Add(Me._cmdMenu_9)
        Me.picDraw.Controls.Add(Me._cmdMenu_10)
        Me.picDraw.Controls.Add(Me._cmdMenu_5)
        Me.picDraw.Controls.Add(Me._cmdMenu_4)
        Me.picDraw.Controls.Add(Me._cmdMenu_3)
        Me.picDraw.Controls.Add(Me._cmdMenu_2)
        Me.picDraw.Controls.Add(Me._cmdMenu_1)
        Me.picDraw.Cursor = System.Windows.Forms.Cursors.Default
        Me.picDraw.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picDraw.Location = New System.Drawing.Point(0, 40)
        Me.picDraw.Name = "picDraw"
        Me.picDraw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picDraw.Size = New System.Drawing.Size(376, 780)
        Me.picDraw.TabIndex = 2
        Me.picDraw.TabStop = True
        '
        '_cmdMenu_102
        '
        Me._cmdMenu_102.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_102.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_102.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_102.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_102.Location = New System.Drawing.Point(112, 648)
        Me._cmdMenu_102.Name = "_cmdMenu_102"
        Me._cmdMenu_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_102.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_102.TabIndex = 113
        Me._cmdMenu_102.Tag = "102"
        Me._cmdMenu_102.UseVisualStyleBackColor = False
        '
        '_cmdMenu_103
        '
        Me._cmdMenu_103.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_103.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_103.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_103.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_103.Location = New System.Drawing.Point(176, 648)
        Me._cmdMenu_103.Name = "_cmdMenu_103"
        Me._cmdMenu_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_103.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_103.TabIndex = 114
        Me._cmdMenu_103.Tag = "103"
        Me._cmdMenu_103.UseVisualStyleBackColor = False
        '
        '_cmdMenu_104
        '
        Me._cmdMenu_104.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_104.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_104.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_104.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_104.Location = New System.Drawing.Point(240, 648)
        Me._cmdMenu_104.Name = "_cmdMenu_104"
        Me._cmdMenu_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_104.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_104.TabIndex = 115
        Me._cmdMenu_104.Tag = "104"
        Me._cmdMenu_104.UseVisualStyleBackColor = False
        '
        '_cmdMenu_105
        '
        Me._cmdMenu_105.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_105.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_105.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_105.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_105.Location = New System.Drawing.Point(304, 648)
        Me._cmdMenu_105.Name = "_cmdMenu_105"
        Me._cmdMenu_105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_105.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_105.TabIndex = 116
        Me._cmdMenu_105.Tag = "105"
        Me._cmdMenu_105.UseVisualStyleBackColor = False
        '
        '_cmdMenu_110
        '
        Me._cmdMenu_110.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_110.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_110.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_110.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_110.Location = New System.Drawing.Point(304, 680)
        Me._cmdMenu_110.Name = "_cmdMenu_110"
        Me._cmdMenu_110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_110.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_110.TabIndex = 121
        Me._cmdMenu_110.Tag = "110"
        Me._cmdMenu_110.UseVisualStyleBackColor = False
        '
        '_cmdMenu_109
        '
        Me._cmdMenu_109.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_109.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_109.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_109.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_109.Location = New System.Drawing.Point(240, 680)
        Me._cmdMenu_109.Name = "_cmdMenu_109"
        Me._cmdMenu_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_109.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_109.TabIndex = 120
        Me._cmdMenu_109.Tag = "109"
        Me._cmdMenu_109.UseVisualStyleBackColor = False
        '
        '_cmdMenu_108
        '
        Me._cmdMenu_108.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_108.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_108.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
#End Region
End Class
