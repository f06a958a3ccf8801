Partial Class frmOrderChange_t
    Inherits System.Windows.Forms.Form

    'メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me._cmdMenu_98.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_98.TabIndex = 109
        Me._cmdMenu_98.Tag = "98"
        Me._cmdMenu_98.UseVisualStyleBackColor = False
        '
        '_cmdMenu_99
        '
        Me._cmdMenu_99.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_99.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_99.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_99.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_99.Location = New System.Drawing.Point(240, 616)
        Me._cmdMenu_99.Name = "_cmdMenu_99"
        Me._cmdMenu_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_99.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_99.TabIndex = 110
        Me._cmdMenu_99.Tag = "99"
        Me._cmdMenu_99.UseVisualStyleBackColor = False
        '
        '_cmdMenu_100
        '
        Me._cmdMenu_100.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_100.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_100.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_100.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_100.Location = New System.Drawing.Point(304, 616)
        Me._cmdMenu_100.Name = "_cmdMenu_100"
        Me._cmdMenu_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_100.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_100.TabIndex = 111
        Me._cmdMenu_100.Tag = "100"
        Me._cmdMenu_100.UseVisualStyleBackColor = False
        '
        '_cmdMenu_95
        '
        Me._cmdMenu_95.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_95.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_95.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_95.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_95.Location = New System.Drawing.Point(304, 584)
        Me._cmdMenu_95.Name = "_cmdMenu_95"
        Me._cmdMenu_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_95.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_95.TabIndex = 106
        Me._cmdMenu_95.Tag = "95"
        Me._cmdMenu_95.UseVisualStyleBackColor = False
        '
        '_cmdMenu_94
        '
        Me._cmdMenu_94.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_94.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_94.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_94.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_94.Location = New System.Drawing.Point(240, 584)
        Me._cmdMenu_94.Name = "_cmdMenu_94"
        Me._cmdMenu_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_94.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_94.TabIndex = 105
        Me._cmdMenu_94.Tag = "94"
        Me._cmdMenu_94.UseVisualStyleBackColor = False
        '
        '_cmdMenu_93
        '
        Me._cmdMenu_93.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_93.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_93.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_93.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_93.Location = New System.Drawing.Point(176, 584)
        Me._cmdMenu_93.Name = "_cmdMenu_93"
        Me._cmdMenu_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_93.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_93.TabIndex = 104
        Me._cmdMenu_93.Tag = "93"
        Me._cmdMenu_93.UseVisualStyleBackColor = False
        '
        '_cmdMenu_92
        '
        Me._cmdMenu_92.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_92.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_92.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_92.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_92.Location = New System.Drawing.Point(112, 584)
        Me._cmdMenu_92.Name = "_cmdMenu_92"
        Me._cmdMenu_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_92.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_92.TabIndex = 103
        Me._cmdMenu_92.Tag = "92"
        Me._cmdMenu_92.UseVisualStyleBackColor = False
        '
        '_cmdMenu_62
        '
        Me._cmdMenu_62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_62.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_62.Location = New System.Drawing.Point(112, 392)
        Me._cmdMenu_62.Name = "_cmdMenu_62"
        Me._cmdMenu_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_62.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_62.TabIndex = 73
        Me._cmdMenu_62.Tag = "62"
        Me._cmdMenu_62.UseVisualStyleBackColor = False
        '
        '_cmdMenu_63
        '
        Me._cmdMenu_63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_63.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_63.Location = New System.Drawing.Point(176, 392)
        Me._cmdMenu_63.Name = "_cmdMenu_63"
        Me._cmdMenu_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_63.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_63.TabIndex = 74
        Me._cmdMenu_63.Tag = "63"
        Me._cmdMenu_63.UseVisualStyleBackColor = False
        '
        '_cmdMenu_64
        '
        Me._cmdMenu_64.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_64.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_64.Location = New System.Drawing.Point(240, 392)
        Me._cmdMenu_64.Name = "_cmdMenu_64"
        Me._cmdMenu_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_64.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_64.TabIndex = 75
        Me._cmdMenu_64.Tag = "64"
        Me._cmdMenu_64.UseVisualStyleBackColor = False
        '
        '_cmdMenu_65
        '
        Me._cmdMenu_65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_65.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_65.Location = New System.Drawing.Point(304, 392)
        Me._cmdMenu_65.Name = "_cmdMenu_65"
        Me._cmdMenu_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_65.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_65.TabIndex = 76
        Me._cmdMenu_65.Tag = "65"
        Me._cmdMenu_65.UseVisualStyleBackColor = False
        '
        '_cmdMenu_70
        '
        Me._cmdMenu_70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_70.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_70.Location = New System.Drawing.Point(304, 424)
        Me._cmdMenu_70.Name = "_cmdMenu_70"
        Me._cmdMenu_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_70.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_70.TabIndex = 81
        Me._cmdMenu_70.Tag = "70"
        Me._cmdMenu_70.UseVisualStyleBackColor = False
        '
        '_cmdMenu_69
        '
        Me._cmdMenu_69.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_69.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_69.Location = New System.Drawing.Point(240, 424)
        Me._cmdMenu_69.Name = "_cmdMenu_69"
        Me._cmdMenu_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_69.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_69.TabIndex = 80
        Me._cmdMenu_69.Tag = "69"
        Me._cmdMenu_69.UseVisualStyleBackColor = False
        '
        '_cmdMenu_68
        '
        Me._cmdMenu_68.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_68.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_68.Location = New System.Drawing.Point(176, 424)
        Me._cmdMenu_68.Name = "_cmdMenu_68"
        Me._cmdMenu_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_68.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_68.TabIndex = 79
        Me._cmdMenu_68.Tag = "68"
        Me._cmdMenu_68.UseVisualStyleBackColor = False
        '
        '_cmdMenu_67
        '
        Me._cmdMenu_67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_67.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_67.Location = New System.Drawing.Point(112, 424)
        Me._cmdMenu_67.Name = "_cmdMenu_67"
        Me._cmdMenu_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_67.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_67.TabIndex = 78
        Me._cmdMenu_67.Tag = "67"
        Me._cmdMenu_67.UseVisualStyleBackColor = False
        '
        '_cmdMenu_77
        '
        Me._cmdMenu_77.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_77.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_77.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_77.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_77.Location = New System.Drawing.Point(112, 488)
        Me._cmdMenu_77.Name = "_cmdMenu_77"
        Me._cmdMenu_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_77.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_77.TabIndex = 88
        Me._cmdMenu_77.Tag = "77"
        Me._cmdMenu_77.UseVisualStyleBackColor = False
        '
        '_cmdMenu_78
        '
        Me._cmdMenu_78.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_78.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_78.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_78.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_78.Location = New System.Drawing.Point(176, 488)
        Me._cmdMenu_78.Name = "_cmdMenu_78"
        Me._cmdMenu_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_78.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_78.TabIndex = 89
        Me._cmdMenu_78.Tag = "78"
        Me._cmdMenu_78.UseVisualStyleBackColor = False
        '
        '_cmdMenu_79
        '
        Me._cmdMenu_79.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_79.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_79.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_79.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_79.Location = New System.Drawing.Point(240, 488)
        Me._cmdMenu_79.Name = "_cmdMenu_79"
        Me._cmdMenu_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_79.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_79.TabIndex = 90
        Me._cmdMenu_79.Tag = "79"
        Me._cmdMenu_79.UseVisualStyleBackColor = False
        '
        '_cmdMenu_80
        '
        Me._cmdMenu_80.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_80.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_80.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_80.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_80.Location = New System.Drawing.Point(304, 488)
        Me._cmdMenu_80.Name = "_cmdMenu_80"
        Me._cmdMenu_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_80.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_80.TabIndex = 91
        Me._cmdMenu_80.Tag = "80"
        Me._cmdMenu_80.UseVisualStyleBackColor = False
        '
        '_cmdMenu_75
        '
        Me._cmdMenu_75.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_75.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_75.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_75.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_75.Location = New System.Drawing.Point(304, 456)
        Me._cmdMenu_75.Name = "_cmdMenu_75"
        Me._cmdMenu_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_75.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_75.TabIndex = 86
        Me._cmdMenu_75.Tag = "75"
        Me._cmdMenu_75.UseVisualStyleBackColor = False
        '
        '_cmdMenu_74
        '
        Me._cmdMenu_74.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_74.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_74.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_74.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_74.Location = New System.Drawing.Point(240, 456)
        Me._cmdMenu_74.Name = "_cmdMenu_74"
        Me._cmdMenu_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_74.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_74.TabIndex = 85
        Me._cmdMenu_74.Tag = "74"
        Me._cmdMenu_74.UseVisualStyleBackColor = False
        '
        '_cmdMenu_73
        '
        Me._cmdMenu_73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_73.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_73.Location = New System.Drawing.Point(176, 456)
        Me._cmdMenu_73.Name = "_cmdMenu_73"
        Me._cmdMenu_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_73.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_73.TabIndex = 84
        Me._cmdMenu_73.Tag = "73"
        Me._cmdMenu_73.UseVisualStyleBackColor = False
        '
        '_cmdMenu_72
        '
        Me._cmdMenu_72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_72.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_72.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_72.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_72.Location = New System.Drawing.Point(112, 456)
        Me._cmdMenu_72.Name = "_cmdMenu_72"
        Me._cmdMenu_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_72.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_72.TabIndex = 83
        Me._cmdMenu_72.Tag = "72"
        Me._cmdMenu_72.UseVisualStyleBackColor = False
        '
        '_cmdMenu_42
        '
        Me._cmdMenu_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_42.Location = New System.Drawing.Point(112, 264)
        Me._cmdMenu_42.Name = "_cmdMenu_42"
        Me._cmdMenu_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_42.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_42.TabIndex = 53
        Me._cmdMenu_42.Tag = "42"
        Me._cmdMenu_42.UseVisualStyleBackColor = False
        '
        '_cmdMenu_43
        '
        Me._cmdMenu_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_43.Location = New System.Drawing.Point(176, 264)
        Me._cmdMenu_43.Name = "_cmdMenu_43"
        Me._cmdMenu_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_43.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_43.TabIndex = 54
        Me._cmdMenu_43.Tag = "43"
        Me._cmdMenu_43.UseVisualStyleBackColor = False
        '
        '_cmdMenu_44
        '
        Me._cmdMenu_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_44.Location = New System.Drawing.Point(240, 264)
        Me._cmdMenu_44.Name = "_cmdMenu_44"
        Me._cmdMenu_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_44.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_44.TabIndex = 55
        Me._cmdMenu_44.Tag = "44"
        Me._cmdMenu_44.UseVisualStyleBackColor = False
        '
        '_cmdMenu_45
        '
        Me._cmdMenu_45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_45.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_45.Location = New System.Drawing.Point(304, 264)
        Me._cmdMenu_45.Name = "_cmdMenu_45"
        Me._cmdMenu_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_45.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_45.TabIndex = 56
        Me._cmdMenu_45.Tag = "45"
        Me._cmdMenu_45.UseVisualStyleBackColor = False
        '
        '_cmdMenu_50
        '
        Me._cmdMenu_50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_50.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_50.Location = New System.Drawing.Point(304, 296)
        Me._cmdMenu_50.Name = "_cmdMenu_50"
        Me._cmdMenu_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_50.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_50.TabIndex = 61
        Me._cmdMenu_50.Tag = "50"
        Me._cmdMenu_50.UseVisualStyleBackColor = False
        '
        '_cmdMenu_49
        '
        Me._cmdMenu_49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_49.Location = New System.Drawing.Point(240, 296)
        Me._cmdMenu_49.Name = "_cmdMenu_49"
        Me._cmdMenu_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_49.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_49.TabIndex = 60
        Me._cmdMenu_49.Tag = "49"
        Me._cmdMenu_49.UseVisualStyleBackColor = False
        '
        '_cmdMenu_48
        '
        Me._cmdMenu_48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_48.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_48.Location = New System.Drawing.Point(176, 296)
        Me._cmdMenu_48.Name = "_cmdMenu_48"
        Me._cmdMenu_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_48.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_48.TabIndex = 59
        Me._cmdMenu_48.Tag = "48"
        Me._cmdMenu_48.UseVisualStyleBackColor = False
        '
        '_cmdMenu_47
        '
        Me._cmdMenu_47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_47.Location = New System.Drawing.Point(112, 296)
        Me._cmdMenu_47.Name = "_cmdMenu_47"
        Me._cmdMenu_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_47.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_47.TabIndex = 58
        Me._cmdMenu_47.Tag = "47"
        Me._cmdMenu_47.UseVisualStyleBackColor = False
        '
        '_cmdMenu_57
        '
        Me._cmdMenu_57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_57.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_57.Location = New System.Drawing.Point(112, 360)
        Me._cmdMenu_57.Name = "_cmdMenu_57"
        Me._cmdMenu_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_57.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_57.TabIndex = 68
        Me._cmdMenu_57.Tag = "57"
        Me._cmdMenu_57.UseVisualStyleBackColor = False
        '
        '_cmdMenu_58
        '
        Me._cmdMenu_58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_58.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_58.Location = New System.Drawing.Point(176, 360)
        Me._cmdMenu_58.Name = "_cmdMenu_58"
        Me._cmdMenu_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_58.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_58.TabIndex = 69
        Me._cmdMenu_58.Tag = "58"
        Me._cmdMenu_58.UseVisualStyleBackColor = False
        '
        '_cmdMenu_59
        '
        Me._cmdMenu_59.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_59.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_59.Location = New System.Drawing.Point(240, 360)
        Me._cmdMenu_59.Name = "_cmdMenu_59"
        Me._cmdMenu_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_59.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_59.TabIndex = 70
        Me._cmdMenu_59.Tag = "59"
        Me._cmdMenu_59.UseVisualStyleBackColor = False
        '
        '_cmdMenu_60
        '
        Me._cmdMenu_60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_60.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_60.Location = New System.Drawing.Point(304, 360)
        Me._cmdMenu_60.Name = "_cmdMenu_60"
        Me._cmdMenu_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_60.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_60.TabIndex = 71
        Me._cmdMenu_60.Tag = "60"
        Me._cmdMenu_60.UseVisualStyleBackColor = False
        '
        '_cmdMenu_55
        '
        Me._cmdMenu_55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_55.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_55.Location = New System.Drawing.Point(304, 328)
        Me._cmdMenu_55.Name = "_cmdMenu_55"
        Me._cmdMenu_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_55.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_55.TabIndex = 66
        Me._cmdMenu_55.Tag = "55"
        Me._cmdMenu_55.UseVisualStyleBackColor = False
        '
        '_cmdMenu_54
        '
        Me._cmdMenu_54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_54.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_54.Location = New System.Drawing.Point(240, 328)
        Me._cmdMenu_54.Name = "_cmdMenu_54"
        Me._cmdMenu_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_54.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_54.TabIndex = 65
        Me._cmdMenu_54.Tag = "54"
        Me._cmdMenu_54.UseVisualStyleBackColor = False
        '
        '_cmdMenu_53
        '
        Me._cmdMenu_53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_53.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_53.Location = New System.Drawing.Point(176, 328)
        Me._cmdMenu_53.Name = "_cmdMenu_53"
        Me._cmdMenu_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_53.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_53.TabIndex = 64
        Me._cmdMenu_53.Tag = "53"
        Me._cmdMenu_53.UseVisualStyleBackColor = False
        '
        '_cmdMenu_52
        '
        Me._cmdMenu_52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_52.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_52.Location = New System.Drawing.Point(112, 328)
        Me._cmdMenu_52.Name = "_cmdMenu_52"
        Me._cmdMenu_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_52.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_52.TabIndex = 63
        Me._cmdMenu_52.Tag = "52"
        Me._cmdMenu_52.UseVisualStyleBackColor = False
        '
        '_cmdMenu_22
        '
        Me._cmdMenu_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_22.Location = New System.Drawing.Point(112, 136)
        Me._cmdMenu_22.Name = "_cmdMenu_22"
        Me._cmdMenu_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_22.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_22.TabIndex = 33
        Me._cmdMenu_22.Tag = "22"
        Me._cmdMenu_22.UseVisualStyleBackColor = False
        '
        '_cmdMenu_23
        '
        Me._cmdMenu_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_23.Location = New System.Drawing.Point(176, 136)
        Me._cmdMenu_23.Name = "_cmdMenu_23"
        Me._cmdMenu_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_23.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_23.TabIndex = 34
        Me._cmdMenu_23.Tag = "23"
        Me._cmdMenu_23.UseVisualStyleBackColor = False
        '
        '_cmdMenu_24
        '
        Me._cmdMenu_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_24.Location = New System.Drawing.Point(240, 136)
        Me._cmdMenu_24.Name = "_cmdMenu_24"
        Me._cmdMenu_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_24.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_24.TabIndex = 35
        Me._cmdMenu_24.Tag = "24"
        Me._cmdMenu_24.UseVisualStyleBackColor = False
        '
        '_cmdMenu_25
        '
        Me._cmdMenu_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_25.Location = New System.Drawing.Point(304, 136)
        Me._cmdMenu_25.Name = "_cmdMenu_25"
        Me._cmdMenu_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_25.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_25.TabIndex = 36
        Me._cmdMenu_25.Tag = "25"
        Me._cmdMenu_25.UseVisualStyleBackColor = False
        '
        '_cmdMenu_30
        '
        Me._cmdMenu_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_30.Location = New System.Drawing.Point(304, 168)
        Me._cmdMenu_30.Name = "_cmdMenu_30"
        Me._cmdMenu_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_30.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_30.TabIndex = 41
        Me._cmdMenu_30.Tag = "30"
        Me._cmdMenu_30.UseVisualStyleBackColor = False
        '
        '_cmdMenu_29
        '
        Me._cmdMenu_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_29.Location = New System.Drawing.Point(240, 168)
        Me._cmdMenu_29.Name = "_cmdMenu_29"
        Me._cmdMenu_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_29.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_29.TabIndex = 40
        Me._cmdMenu_29.Tag = "29"
        Me._cmdMenu_29.UseVisualStyleBackColor = False
        '
        '_cmdMenu_28
        '
        Me._cmdMenu_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu_28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_28.Location = New System.Drawing.Point(176, 168)
        Me._cmdMenu_28.Name = "_cmdMenu_28"
        Me._cmdMenu_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_28.Size = New System.Drawing.Size(58, 26)
        Me._cmdMenu_28.TabIndex = 39
        Me._cmdMenu_28.Tag = "28"
        Me._cmdMenu_28.UseVisualStyleBackColor = False
        '
        '_cmdMenu_27
        '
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
        '
        '_cmdMenu_37
        '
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
        '
        '_cmdMenu_38
        '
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
        '
        '_cmdMenu_39
        '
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
        '
        '_cmdMenu_40
        '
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
        '
        '_cmdMenu_35
        '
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
        '
        '_cmdMenu_34
        '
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
        '
        '_cmdMenu_33
        '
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
        '
        '_cmdMenu_32
        '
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
        '
        '_cmdMenu_116
        '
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
        '
        '_cmdMenu_106
        '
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
        '
        '_cmdMenu_111
        '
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
        '
        '_cmdMenu_101
        '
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
        '
        '_cmdMenu_91
        '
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
        '
        '_cmdMenu_96
        '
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
        '
        '_cmdMenu_81
        '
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
        '
        '_cmdMenu_86
        '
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
        '
        '_cmdMenu_71
        '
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
        '
        '_cmdMenu_76
        '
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
        '
        '_cmdMenu_61
        '
        Me._cmdMenu_61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu_61.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
