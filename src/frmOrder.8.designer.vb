Partial Class frmOrder
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me._cmdMenu_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_28.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_28.TabIndex = 39
		Me._cmdMenu_28.Tag = "28"
		Me._cmdMenu_28.UseVisualStyleBackColor = False
		Me._cmdMenu_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_27.Location = New System.Drawing.Point(112, 168)
		Me._cmdMenu_27.Name = "_cmdMenu_27"
		Me._cmdMenu_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_27.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_27.TabIndex = 38
		Me._cmdMenu_27.Tag = "27"
		Me._cmdMenu_27.UseVisualStyleBackColor = False
		Me._cmdMenu_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_37.Location = New System.Drawing.Point(112, 232)
		Me._cmdMenu_37.Name = "_cmdMenu_37"
		Me._cmdMenu_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_37.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_37.TabIndex = 48
		Me._cmdMenu_37.Tag = "37"
		Me._cmdMenu_37.UseVisualStyleBackColor = False
		Me._cmdMenu_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_38.Location = New System.Drawing.Point(176, 232)
		Me._cmdMenu_38.Name = "_cmdMenu_38"
		Me._cmdMenu_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_38.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_38.TabIndex = 49
		Me._cmdMenu_38.Tag = "38"
		Me._cmdMenu_38.UseVisualStyleBackColor = False
		Me._cmdMenu_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_39.Location = New System.Drawing.Point(240, 232)
		Me._cmdMenu_39.Name = "_cmdMenu_39"
		Me._cmdMenu_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_39.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_39.TabIndex = 50
		Me._cmdMenu_39.Tag = "39"
		Me._cmdMenu_39.UseVisualStyleBackColor = False
		Me._cmdMenu_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_40.Location = New System.Drawing.Point(304, 232)
		Me._cmdMenu_40.Name = "_cmdMenu_40"
		Me._cmdMenu_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_40.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_40.TabIndex = 51
		Me._cmdMenu_40.Tag = "40"
		Me._cmdMenu_40.UseVisualStyleBackColor = False
		Me._cmdMenu_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_35.Location = New System.Drawing.Point(304, 200)
		Me._cmdMenu_35.Name = "_cmdMenu_35"
		Me._cmdMenu_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_35.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_35.TabIndex = 46
		Me._cmdMenu_35.Tag = "35"
		Me._cmdMenu_35.UseVisualStyleBackColor = False
		Me._cmdMenu_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_34.Location = New System.Drawing.Point(240, 200)
		Me._cmdMenu_34.Name = "_cmdMenu_34"
		Me._cmdMenu_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_34.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_34.TabIndex = 45
		Me._cmdMenu_34.Tag = "34"
		Me._cmdMenu_34.UseVisualStyleBackColor = False
		Me._cmdMenu_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_33.Location = New System.Drawing.Point(176, 200)
		Me._cmdMenu_33.Name = "_cmdMenu_33"
		Me._cmdMenu_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_33.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_33.TabIndex = 44
		Me._cmdMenu_33.Tag = "33"
		Me._cmdMenu_33.UseVisualStyleBackColor = False
		Me._cmdMenu_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_32.Location = New System.Drawing.Point(112, 200)
		Me._cmdMenu_32.Name = "_cmdMenu_32"
		Me._cmdMenu_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_32.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_32.TabIndex = 43
		Me._cmdMenu_32.Tag = "32"
		Me._cmdMenu_32.UseVisualStyleBackColor = False
		Me._cmdMenu_116.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_116.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_116.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_116.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_116.Location = New System.Drawing.Point(8, 744)
		Me._cmdMenu_116.Name = "_cmdMenu_116"
		Me._cmdMenu_116.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_116.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_116.TabIndex = 127
		Me._cmdMenu_116.Tag = "116"
		Me._cmdMenu_116.UseVisualStyleBackColor = False
		Me._cmdMenu_106.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_106.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_106.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_106.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_106.Location = New System.Drawing.Point(8, 680)
		Me._cmdMenu_106.Name = "_cmdMenu_106"
		Me._cmdMenu_106.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_106.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_106.TabIndex = 117
		Me._cmdMenu_106.Tag = "106"
		Me._cmdMenu_106.UseVisualStyleBackColor = False
		Me._cmdMenu_111.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_111.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_111.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_111.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_111.Location = New System.Drawing.Point(8, 712)
		Me._cmdMenu_111.Name = "_cmdMenu_111"
		Me._cmdMenu_111.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_111.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_111.TabIndex = 122
		Me._cmdMenu_111.Tag = "111"
		Me._cmdMenu_111.UseVisualStyleBackColor = False
		Me._cmdMenu_101.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_101.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_101.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_101.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_101.Location = New System.Drawing.Point(8, 648)
		Me._cmdMenu_101.Name = "_cmdMenu_101"
		Me._cmdMenu_101.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_101.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_101.TabIndex = 112
		Me._cmdMenu_101.Tag = "101"
		Me._cmdMenu_101.UseVisualStyleBackColor = False
		Me._cmdMenu_91.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_91.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_91.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_91.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_91.Location = New System.Drawing.Point(8, 584)
		Me._cmdMenu_91.Name = "_cmdMenu_91"
		Me._cmdMenu_91.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_91.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_91.TabIndex = 102
		Me._cmdMenu_91.Tag = "91"
		Me._cmdMenu_91.UseVisualStyleBackColor = False
		Me._cmdMenu_96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_96.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_96.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_96.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_96.Location = New System.Drawing.Point(8, 616)
		Me._cmdMenu_96.Name = "_cmdMenu_96"
		Me._cmdMenu_96.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_96.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_96.TabIndex = 107
		Me._cmdMenu_96.Tag = "96"
		Me._cmdMenu_96.UseVisualStyleBackColor = False
		Me._cmdMenu_81.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_81.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_81.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_81.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_81.Location = New System.Drawing.Point(8, 520)
		Me._cmdMenu_81.Name = "_cmdMenu_81"
		Me._cmdMenu_81.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_81.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_81.TabIndex = 92
		Me._cmdMenu_81.Tag = "81"
		Me._cmdMenu_81.UseVisualStyleBackColor = False
		Me._cmdMenu_86.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_86.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_86.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_86.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_86.Location = New System.Drawing.Point(8, 552)
		Me._cmdMenu_86.Name = "_cmdMenu_86"
		Me._cmdMenu_86.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_86.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_86.TabIndex = 97
		Me._cmdMenu_86.Tag = "86"
		Me._cmdMenu_86.UseVisualStyleBackColor = False
		Me._cmdMenu_71.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_71.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_71.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_71.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_71.Location = New System.Drawing.Point(8, 456)
		Me._cmdMenu_71.Name = "_cmdMenu_71"
		Me._cmdMenu_71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_71.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_71.TabIndex = 82
		Me._cmdMenu_71.Tag = "71"
		Me._cmdMenu_71.UseVisualStyleBackColor = False
		Me._cmdMenu_76.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_76.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_76.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_76.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_76.Location = New System.Drawing.Point(8, 488)
		Me._cmdMenu_76.Name = "_cmdMenu_76"
		Me._cmdMenu_76.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_76.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_76.TabIndex = 87
		Me._cmdMenu_76.Tag = "76"
		Me._cmdMenu_76.UseVisualStyleBackColor = False
		Me._cmdMenu_61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_61.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_61.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_61.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_61.Location = New System.Drawing.Point(8, 392)
		Me._cmdMenu_61.Name = "_cmdMenu_61"
		Me._cmdMenu_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_61.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_61.TabIndex = 72
		Me._cmdMenu_61.Tag = "61"
		Me._cmdMenu_61.UseVisualStyleBackColor = False
		Me._cmdMenu_66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_66.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_66.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_66.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_66.Location = New System.Drawing.Point(8, 424)
		Me._cmdMenu_66.Name = "_cmdMenu_66"
		Me._cmdMenu_66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_66.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_66.TabIndex = 77
		Me._cmdMenu_66.Tag = "66"
		Me._cmdMenu_66.UseVisualStyleBackColor = False
		Me._cmdMenu_51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_51.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_51.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_51.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_51.Location = New System.Drawing.Point(8, 328)
		Me._cmdMenu_51.Name = "_cmdMenu_51"
		Me._cmdMenu_51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_51.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_51.TabIndex = 62
		Me._cmdMenu_51.Tag = "51"
		Me._cmdMenu_51.UseVisualStyleBackColor = False
		Me._cmdMenu_56.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_56.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_56.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_56.Location = New System.Drawing.Point(8, 360)
		Me._cmdMenu_56.Name = "_cmdMenu_56"
		Me._cmdMenu_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_56.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_56.TabIndex = 67
		Me._cmdMenu_56.Tag = "56"
		Me._cmdMenu_56.UseVisualStyleBackColor = False
		Me._cmdMenu_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_41.Location = New System.Drawing.Point(8, 264)
		Me._cmdMenu_41.Name = "_cmdMenu_41"
		Me._cmdMenu_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_41.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_41.TabIndex = 52
		Me._cmdMenu_41.Tag = "41"
		Me._cmdMenu_41.UseVisualStyleBackColor = False
		Me._cmdMenu_46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_46.Location = New System.Drawing.Point(8, 296)
		Me._cmdMenu_46.Name = "_cmdMenu_46"
		Me._cmdMenu_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_46.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_46.TabIndex = 57
		Me._cmdMenu_46.Tag = "46"
		Me._cmdMenu_46.UseVisualStyleBackColor = False
		Me._cmdMenu_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_31.Location = New System.Drawing.Point(8, 200)
		Me._cmdMenu_31.Name = "_cmdMenu_31"
		Me._cmdMenu_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_31.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_31.TabIndex = 42
		Me._cmdMenu_31.Tag = "31"
		Me._cmdMenu_31.UseVisualStyleBackColor = False
		Me._cmdMenu_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_36.Location = New System.Drawing.Point(8, 232)
		Me._cmdMenu_36.Name = "_cmdMenu_36"
		Me._cmdMenu_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_36.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_36.TabIndex = 47
		Me._cmdMenu_36.Tag = "36"
		Me._cmdMenu_36.UseVisualStyleBackColor = False
		Me._cmdMenu_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_21.Location = New System.Drawing.Point(8, 136)
		Me._cmdMenu_21.Name = "_cmdMenu_21"
		Me._cmdMenu_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_21.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_21.TabIndex = 32
		Me._cmdMenu_21.Tag = "21"
		Me._cmdMenu_21.UseVisualStyleBackColor = False
		Me._cmdMenu_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_26.Location = New System.Drawing.Point(8, 168)
		Me._cmdMenu_26.Name = "_cmdMenu_26"
		Me._cmdMenu_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_26.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_26.TabIndex = 37
		Me._cmdMenu_26.Tag = "26"
		Me._cmdMenu_26.UseVisualStyleBackColor = False
		Me._cmdMenu_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_11.Location = New System.Drawing.Point(8, 72)
		Me._cmdMenu_11.Name = "_cmdMenu_11"
		Me._cmdMenu_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_11.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_11.TabIndex = 22
		Me._cmdMenu_11.Tag = "11"
		Me._cmdMenu_11.UseVisualStyleBackColor = False
		Me._cmdMenu_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_12.Location = New System.Drawing.Point(112, 72)
		Me._cmdMenu_12.Name = "_cmdMenu_12"
		Me._cmdMenu_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_12.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_12.TabIndex = 23
		Me._cmdMenu_12.Tag = "12"
		Me._cmdMenu_12.UseVisualStyleBackColor = False
		Me._cmdMenu_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_13.Location = New System.Drawing.Point(176, 72)
		Me._cmdMenu_13.Name = "_cmdMenu_13"
		Me._cmdMenu_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_13.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_13.TabIndex = 24
		Me._cmdMenu_13.Tag = "13"
		Me._cmdMenu_13.UseVisualStyleBackColor = False
		Me._cmdMenu_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_14.Location = New System.Drawing.Point(240, 72)
		Me._cmdMenu_14.Name = "_cmdMenu_14"
		Me._cmdMenu_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_14.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_14.TabIndex = 25
		Me._cmdMenu_14.Tag = "14"
		Me._cmdMenu_14.UseVisualStyleBackColor = False
		Me._cmdMenu_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_15.Location = New System.Drawing.Point(304, 72)
		Me._cmdMenu_15.Name = "_cmdMenu_15"
		Me._cmdMenu_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_15.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_15.TabIndex = 26
		Me._cmdMenu_15.Tag = "15"
		Me._cmdMenu_15.UseVisualStyleBackColor = False
		Me._cmdMenu_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_20.Location = New System.Drawing.Point(304, 104)
		Me._cmdMenu_20.Name = "_cmdMenu_20"
		Me._cmdMenu_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_20.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_20.TabIndex = 31
		Me._cmdMenu_20.Tag = "20"
		Me._cmdMenu_20.UseVisualStyleBackColor = False
		Me._cmdMenu_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_19.Location = New System.Drawing.Point(240, 104)
		Me._cmdMenu_19.Name = "_cmdMenu_19"
		Me._cmdMenu_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_19.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_19.TabIndex = 30
		Me._cmdMenu_19.Tag = "19"
		Me._cmdMenu_19.UseVisualStyleBackColor = False
		Me._cmdMenu_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_18.Location = New System.Drawing.Point(176, 104)
		Me._cmdMenu_18.Name = "_cmdMenu_18"
		Me._cmdMenu_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_18.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_18.TabIndex = 29
		Me._cmdMenu_18.Tag = "18"
		Me._cmdMenu_18.UseVisualStyleBackColor = False
		Me._cmdMenu_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_17.Location = New System.Drawing.Point(112, 104)
		Me._cmdMenu_17.Name = "_cmdMenu_17"
		Me._cmdMenu_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_17.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_17.TabIndex = 28
		Me._cmdMenu_17.Tag = "17"
		Me._cmdMenu_17.UseVisualStyleBackColor = False
		Me._cmdMenu_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_16.Location = New System.Drawing.Point(8, 104)
		Me._cmdMenu_16.Name = "_cmdMenu_16"
		Me._cmdMenu_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_16.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_16.TabIndex = 27
		Me._cmdMenu_16.Tag = "16"
		Me._cmdMenu_16.UseVisualStyleBackColor = False
		Me._cmdMenu_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_6.Location = New System.Drawing.Point(8, 40)
		Me._cmdMenu_6.Name = "_cmdMenu_6"
		Me._cmdMenu_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_6.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_6.TabIndex = 17
		Me._cmdMenu_6.Tag = "6"
		Me._cmdMenu_6.UseVisualStyleBackColor = False
		Me._cmdMenu_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_7.Location = New System.Drawing.Point(112, 40)
		Me._cmdMenu_7.Name = "_cmdMenu_7"
		Me._cmdMenu_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_7.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_7.TabIndex = 18
		Me._cmdMenu_7.Tag = "7"
		Me._cmdMenu_7.UseVisualStyleBackColor = False
		Me._cmdMenu_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_8.Location = New System.Drawing.Point(176, 40)
		Me._cmdMenu_8.Name = "_cmdMenu_8"
		Me._cmdMenu_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_8.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_8.TabIndex = 19
		Me._cmdMenu_8.Tag = "8"
		Me._cmdMenu_8.UseVisualStyleBackColor = False
		Me._cmdMenu_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_9.Location = New System.Drawing.Point(240, 40)
		Me._cmdMenu_9.Name = "_cmdMenu_9"
		Me._cmdMenu_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_9.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_9.TabIndex = 20
		Me._cmdMenu_9.Tag = "9"
		Me._cmdMenu_9.UseVisualStyleBackColor = False
		Me._cmdMenu_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_10.Location = New System.Drawing.Point(304, 40)
		Me._cmdMenu_10.Name = "_cmdMenu_10"
		Me._cmdMenu_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_10.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_10.TabIndex = 21
		Me._cmdMenu_10.Tag = "10"
		Me._cmdMenu_10.UseVisualStyleBackColor = False
		Me._cmdMenu_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_5.Location = New System.Drawing.Point(304, 8)
		Me._cmdMenu_5.Name = "_cmdMenu_5"
		Me._cmdMenu_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_5.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_5.TabIndex = 16
		Me._cmdMenu_5.Tag = "5"
		Me._cmdMenu_5.UseVisualStyleBackColor = False
		Me._cmdMenu_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_4.Location = New System.Drawing.Point(240, 8)
		Me._cmdMenu_4.Name = "_cmdMenu_4"
		Me._cmdMenu_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_4.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_4.TabIndex = 15
		Me._cmdMenu_4.Tag = "4"
		Me._cmdMenu_4.UseVisualStyleBackColor = False
		Me._cmdMenu_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_3.Location = New System.Drawing.Point(176, 8)
		Me._cmdMenu_3.Name = "_cmdMenu_3"
		Me._cmdMenu_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_3.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_3.TabIndex = 14
		Me._cmdMenu_3.Tag = "3"
		Me._cmdMenu_3.UseVisualStyleBackColor = False
		Me._cmdMenu_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_2.Location = New System.Drawing.Point(112, 8)
		Me._cmdMenu_2.Name = "_cmdMenu_2"
		Me._cmdMenu_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_2.Size = New System.Drawing.Size(58, 26)
		Me._cmdMenu_2.TabIndex = 13
		Me._cmdMenu_2.Tag = "2"
		Me._cmdMenu_2.Text = "更新焼"
		Me._cmdMenu_2.UseVisualStyleBackColor = False
		Me._cmdMenu_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._cmdMenu_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMenu_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdMenu_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdMenu_1.Location = New System.Drawing.Point(8, 8)
		Me._cmdMenu_1.Name = "_cmdMenu_1"
		Me._cmdMenu_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMenu_1.Size = New System.Drawing.Size(98, 26)
		Me._cmdMenu_1.TabIndex = 12
		Me._cmdMenu_1.Tag = "1"
		Me._cmdMenu_1.Text = "更新焼更新焼"
		Me._cmdMenu_1.UseVisualStyleBackColor = False
		Me.cmdNumChange.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNumChange.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNumChange.Enabled = False
		Me.cmdNumChange.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdNumChange.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNumChange.Location = New System.Drawing.Point(720, 232)
		Me.cmdNumChange.Name = "cmdNumChange"
		Me.cmdNumChange.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNumChange.Size = New System.Drawing.Size(76, 31)
		Me.cmdNumChange.TabIndex = 7
		Me.cmdNumChange.Text = "変更"
		Me.cmdNumChange.UseVisualStyleBackColor = False
		Me.cmdChange.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.cmdChange.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdChange.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdChange.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdChange.Location = New System.Drawing.Point(416, 504)
		Me.cmdChange.Name = "cmdChange"
		Me.cmdChange.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdChange.Size = New System.Drawing.Size(95, 41)
		Me.cmdChange.TabIndex = 19
		Me.cmdChange.Text = "メニュー切替" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10)
		Me.cmdChange.UseVisualStyleBackColor = False
		Me.pic50.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.pic50.Controls.Add(Me._cmd50_177)
		Me.pic50.Controls.Add(Me._cmd50_178)
		Me.pic50.Controls.Add(Me._cmd50_179)
		Me.pic50.Controls.Add(Me._cmd50_180)
		Me.pic50.Controls.Add(Me._cmd50_181)
		Me.pic50.Controls.Add(Me._cmd50_182)
		Me.pic50.Controls.Add(Me._cmd50_183)
		Me.pic50.Controls.Add(Me._cmd50_184)
		Me.pic50.Controls.Add(Me._cmd50_186)
		Me.pic50.Controls.Add(Me._cmd50_187)
		Me.pic50.Controls.Add(Me._cmd50_188)
		Me.pic50.Controls.Add(Me._cmd50_189)
		Me.pic50.Controls.Add(Me._cmd50_190)
		Me.pic50.Controls.Add(Me._cmd50_191)
		Me.pic50.Controls.Add(Me._cmd50_192)
		Me.pic50.Controls.Add(Me._cmd50_193)
		Me.pic50.Controls.Add(Me._cmd50_194)
		Me.pic50.Controls.Add(Me._cmd50_195)
		Me.pic50.Controls.Add(Me._cmd50_196)
		Me.pic50.Controls.Add(Me._cmd50_197)
		Me.pic50.Controls.Add(Me._cmd50_198)
		Me.pic50.Controls.Add(Me._cmd50_199)
		Me.pic50.Controls.Add(Me._cmd50_200)
		Me.pic50.Controls.Add(Me._cmd50_201)
		Me.pic50.Controls.Add(Me._cmd50_202)
		Me.pic50.Controls.Add(Me._cmd50_203)
		Me.pic50.Controls.Add(Me._cmd50_204)
		Me.pic50.Controls.Add(Me._cmd50_205)
		Me.pic50.Controls.Add(Me._cmd50_206)
		Me.pic50.Controls.Add(Me._cmd50_207)
		Me.pic50.Controls.Add(Me._cmd50_208)
		Me.pic50.Controls.Add(Me._cmd50_209)
		Me.pic50.Controls.Add(Me._cmd50_210)
		Me.pic50.Controls.Add(Me._cmd50_211)
		Me.pic50.Controls.Add(Me._cmd50_212)
		Me.pic50.Controls.Add(Me._cmd50_213)
		Me.pic50.Controls.Add(Me._cmd50_214)
		Me.pic50.Controls.Add(Me._cmd50_215)
		Me.pic50.Controls.Add(Me._cmd50_216)
		Me.pic50.Controls.Add(Me._cmd50_217)
		Me.pic50.Controls.Add(Me._cmd50_218)
		Me.pic50.Controls.Add(Me._cmd50_219)
		Me.pic50.Controls.Add(Me._cmd50_220)
		Me.pic50.Controls.Add(Me._cmd50_221)
		Me.pic50.Controls.Add(Me._cmd50_222)
		Me.pic50.Controls.Add(Me._cmd50_223)
		Me.pic50.Controls.Add(Me._cmd50_166)
		Me.pic50.Controls.Add(Me._cmd50_185)
		Me.pic50.Controls.Add(Me.txtMojiSearch)
		Me.pic50.Controls.Add(Me.cmdMojiClear)
		Me.pic50.Controls.Add(Me._cmd50_169)
		Me.pic50.Controls.Add(Me._cmd50_171)
		Me.pic50.Controls.Add(Me._cmd50_170)
		Me.pic50.Controls.Add(Me._cmd50_167)
		Me.pic50.Controls.Add(Me._cmd50_174)
		Me.pic50.Controls.Add(Me._cmd50_175)
		Me.pic50.Controls.Add(Me._cmd50_173)
		Me.pic50.Controls.Add(Me._cmd50_172)
		Me.pic50.Controls.Add(Me._cmd50_176)
		Me.pic50.Controls.Add(Me._cmd50_168)
		Me.pic50.Controls.Add(Me.cmdMojiAllClear)
		Me.pic50.Controls.Add(Me._lblTop_0)
		Me.pic50.Controls.Add(Me._lblTop_1)
		Me.pic50.Controls.Add(Me._lblTop_2)
		Me.pic50.Controls.Add(Me._lblTop_3)
		Me.pic50.Controls.Add(Me._lblTop_4)
		Me.pic50.Controls.Add(Me._lblTop_5)
		Me.pic50.Controls.Add(Me._lblTop_6)
		Me.pic50.Controls.Add(Me._lblTop_7)
		Me.pic50.Controls.Add(Me._lblTop_8)
		Me.pic50.Controls.Add(Me._lblTop_9)
		Me.pic50.Cursor = System.Windows.Forms.Cursors.Default
		Me.pic50.ForeColor = System.Drawing.SystemColors.WindowText
		Me.pic50.Location = New System.Drawing.Point(8, 319)
		Me.pic50.Name = "pic50"
		Me.pic50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pic50.Size = New System.Drawing.Size(393, 307)
		Me.pic50.TabIndex = 156
		Me.pic50.TabStop = True
		Me._cmd50_177.BackColor = System.Drawing.SystemColors.Control
		Me._cmd50_177.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmd50_177.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmd50_177.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmd50_177.Location = New System.Drawing.Point(8, 64)
		Me._cmd50_177.Name = "_cmd50_177"
		Me._cmd50_177.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmd50_177.Size = New System.Drawing.Size(27, 43)
		Me._cmd50_177.TabIndex = 216
		Me._cmd50_177.Tag = "177"
		Me._cmd50_177.Text = "ア"
		Me._cmd50_177.UseVisualStyleBackColor = False
		Me._cmd50_178.BackColor = System.Drawing.SystemColors.Control
		Me._cmd50_178.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmd50_178.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmd50_178.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmd50_178.Location = New System.Drawing.Point(8, 112)
		Me._cmd50_178.Name = "_cmd50_178"
		Me._cmd50_178.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmd50_178.Size = New System.Drawing.Size(27, 43)
		Me._cmd50_178.TabIndex = 215
		Me._cmd50_178.Tag = "178"
		Me._cmd50_178.Text = "イ"
		Me._cmd50_178.UseVisualStyleBackColor = False
		Me._cmd50_179.BackColor = System.Drawing.SystemColors.Control
		Me._cmd50_179.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmd50_179.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmd50_179.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmd50_179.Location = New System.Drawing.Point(8, 160)
		Me._cmd50_179.Name = "_cmd50_179"
		Me._cmd50_179.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmd50_179.Size = New System.Drawing.Size(27, 43)
		Me._cmd50_179.TabIndex = 214
		Me._cmd50_179.Tag = "179"
		Me._cmd50_179.Text = "ウ"
		Me._cmd50_179.UseVisualStyleBackColor = False
		Me._cmd50_180.BackColor = System.Drawing.SystemColors.Control
		Me._cmd50_180.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmd50_180.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmd50_180.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmd50_180.Location = New System.Drawing.Point(8, 208)
		Me._cmd50_180.Name = "_cmd50_180"
		Me._cmd50_180.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmd50_180.Size = New System.Drawing.Size(27, 43)
		Me._cmd50_180.TabIndex = 213
		Me._cmd50_180.Tag = "180"
		Me._cmd50_180.Text = "エ"
		Me._cmd50_180.UseVisualStyleBackColor = False
		Me._cmd50_181.BackColor = System.Drawing.SystemColors.Control
		Me._cmd50_181.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmd50_181.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmd50_181.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmd50_181.Location = New System.Drawing.Point(8, 256)
		Me._cmd50_181.Name = "_cmd50_181"
		Me._cmd50_181.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmd50_181.Size = New System.Drawing.Size(27, 43)
		Me._cmd50_181.TabIndex = 212
		Me._cmd50_181.Tag = "181"
		Me._cmd50_181.Text = "オ"
		Me._cmd50_181.UseVisualStyleBackColor = False
		Me._cmd50_182.BackColor = System.Drawing.SystemColors.Control
		Me._cmd50_182.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmd50_182.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmd50_182.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmd50_182.Location = New System.Drawing.Point(40, 64)
		Me._cmd50_182.Name = "_cmd50_182"
		Me._cmd50_182.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmd50_182.Size = New System.Drawing.Size(27, 43)
		Me._cmd50_182.TabIndex = 211
		Me._cmd50_182.Tag = "182"
		Me._cmd50_182.Text = "カ"
		Me._cmd50_182.UseVisualStyleBackColor = False
		Me._cmd50_183.BackColor = System.Drawing.SystemColors.Control
		Me._cmd50_183.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmd50_183.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmd50_183.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmd50_183.Location = New System.Drawing.Point(40, 112)
		Me._cmd50_183.Name = "_cmd50_183"
	End Sub
#End Region
End Class
