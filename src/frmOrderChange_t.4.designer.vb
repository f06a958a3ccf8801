Partial Class frmOrderChange_t
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        '_cmdMenu_61
        '
        Me._cmdMenu_61.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu_61.Location = New System.Drawing.Point(8, 392)
        Me._cmdMenu_61.Name = "_cmdMenu_61"
        Me._cmdMenu_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu_61.Size = New System.Drawing.Size(98, 26)
        Me._cmdMenu_61.TabIndex = 72
        Me._cmdMenu_61.Tag = "61"
        Me._cmdMenu_61.UseVisualStyleBackColor = False
        '
        '_cmdMenu_66
        '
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
        '
        '_cmdMenu_51
        '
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
        '
        '_cmdMenu_56
        '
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
        '
        '_cmdMenu_41
        '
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
        '
        '_cmdMenu_46
        '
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
        '
        '_cmdMenu_31
        '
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
        '
        '_cmdMenu_36
        '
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
        '
        '_cmdMenu_21
        '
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
        '
        '_cmdMenu_26
        '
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
        '
        '_cmdMenu_11
        '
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
        '
        '_cmdMenu_12
        '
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
        '
        '_cmdMenu_13
        '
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
        '
        '_cmdMenu_14
        '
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
        '
        '_cmdMenu_15
        '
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
        '
        '_cmdMenu_20
        '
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
        '
        '_cmdMenu_19
        '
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
        '
        '_cmdMenu_18
        '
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
        '
        '_cmdMenu_17
        '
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
        '
        '_cmdMenu_16
        '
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
        '
        '_cmdMenu_6
        '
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
        '
        '_cmdMenu_7
        '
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
        '
        '_cmdMenu_8
        '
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
        '
        '_cmdMenu_9
        '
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
        '
        '_cmdMenu_10
        '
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
        '
        '_cmdMenu_5
        '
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
        '
        '_cmdMenu_4
        '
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
        '
        '_cmdMenu_3
        '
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
        '
        '_cmdMenu_2
        '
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
        '
        '_cmdMenu_1
        '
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
        '
        'cmdChange
        '
        Me.cmdChange.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdChange.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdChange.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdChange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChange.Location = New System.Drawing.Point(419, 509)
        Me.cmdChange.Name = "cmdChange"
        Me.cmdChange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdChange.Size = New System.Drawing.Size(95, 41)
        Me.cmdChange.TabIndex = 260
        Me.cmdChange.Text = "メニュー切替" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.cmdChange.UseVisualStyleBackColor = False
        '
        'picDraw50
        '
        Me.picDraw50.BackColor = System.Drawing.SystemColors.ControlDark
        Me.picDraw50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picDraw50.Controls.Add(Me._cmdMenu50_0)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_9)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_1)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_10)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_2)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_11)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_3)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_12)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_4)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_13)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_5)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_14)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_6)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_15)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_7)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_16)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_8)
        Me.picDraw50.Controls.Add(Me._cmdMenu50_17)
        Me.picDraw50.Cursor = System.Windows.Forms.Cursors.Default
        Me.picDraw50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picDraw50.Location = New System.Drawing.Point(8, 8)
        Me.picDraw50.Name = "picDraw50"
        Me.picDraw50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picDraw50.Size = New System.Drawing.Size(395, 297)
        Me.picDraw50.TabIndex = 259
        Me.picDraw50.TabStop = True
        '
        '_cmdMenu50_0
        '
        Me._cmdMenu50_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_0.Location = New System.Drawing.Point(8, 8)
        Me._cmdMenu50_0.Name = "_cmdMenu50_0"
        Me._cmdMenu50_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_0.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_0.TabIndex = 250
        Me._cmdMenu50_0.Tag = "0"
        Me._cmdMenu50_0.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_9
        '
        Me._cmdMenu50_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_9.Location = New System.Drawing.Point(200, 8)
        Me._cmdMenu50_9.Name = "_cmdMenu50_9"
        Me._cmdMenu50_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_9.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_9.TabIndex = 249
        Me._cmdMenu50_9.Tag = "9"
        Me._cmdMenu50_9.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_1
        '
        Me._cmdMenu50_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_1.Location = New System.Drawing.Point(8, 40)
        Me._cmdMenu50_1.Name = "_cmdMenu50_1"
        Me._cmdMenu50_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_1.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_1.TabIndex = 248
        Me._cmdMenu50_1.Tag = "1"
        Me._cmdMenu50_1.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_10
        '
        Me._cmdMenu50_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_10.Location = New System.Drawing.Point(200, 40)
        Me._cmdMenu50_10.Name = "_cmdMenu50_10"
        Me._cmdMenu50_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_10.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_10.TabIndex = 247
        Me._cmdMenu50_10.Tag = "10"
        Me._cmdMenu50_10.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_2
        '
        Me._cmdMenu50_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_2.Location = New System.Drawing.Point(8, 72)
        Me._cmdMenu50_2.Name = "_cmdMenu50_2"
        Me._cmdMenu50_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_2.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_2.TabIndex = 246
        Me._cmdMenu50_2.Tag = "2"
        Me._cmdMenu50_2.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_11
        '
        Me._cmdMenu50_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_11.Location = New System.Drawing.Point(200, 72)
        Me._cmdMenu50_11.Name = "_cmdMenu50_11"
        Me._cmdMenu50_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_11.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_11.TabIndex = 245
        Me._cmdMenu50_11.Tag = "11"
        Me._cmdMenu50_11.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_3
        '
        Me._cmdMenu50_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_3.Location = New System.Drawing.Point(8, 104)
        Me._cmdMenu50_3.Name = "_cmdMenu50_3"
        Me._cmdMenu50_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_3.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_3.TabIndex = 244
        Me._cmdMenu50_3.Tag = "3"
        Me._cmdMenu50_3.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_12
        '
        Me._cmdMenu50_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_12.Location = New System.Drawing.Point(200, 104)
        Me._cmdMenu50_12.Name = "_cmdMenu50_12"
        Me._cmdMenu50_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_12.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_12.TabIndex = 243
        Me._cmdMenu50_12.Tag = "12"
        Me._cmdMenu50_12.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_4
        '
        Me._cmdMenu50_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_4.Location = New System.Drawing.Point(8, 136)
        Me._cmdMenu50_4.Name = "_cmdMenu50_4"
        Me._cmdMenu50_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_4.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_4.TabIndex = 242
        Me._cmdMenu50_4.Tag = "4"
        Me._cmdMenu50_4.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_13
        '
        Me._cmdMenu50_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_13.Location = New System.Drawing.Point(200, 136)
        Me._cmdMenu50_13.Name = "_cmdMenu50_13"
        Me._cmdMenu50_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_13.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_13.TabIndex = 241
        Me._cmdMenu50_13.Tag = "13"
        Me._cmdMenu50_13.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_5
        '
        Me._cmdMenu50_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_5.Location = New System.Drawing.Point(8, 168)
        Me._cmdMenu50_5.Name = "_cmdMenu50_5"
        Me._cmdMenu50_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_5.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_5.TabIndex = 240
        Me._cmdMenu50_5.Tag = "5"
        Me._cmdMenu50_5.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_14
        '
        Me._cmdMenu50_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_14.Location = New System.Drawing.Point(200, 168)
        Me._cmdMenu50_14.Name = "_cmdMenu50_14"
        Me._cmdMenu50_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_14.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_14.TabIndex = 239
        Me._cmdMenu50_14.Tag = "14"
        Me._cmdMenu50_14.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_6
        '
        Me._cmdMenu50_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_6.Location = New System.Drawing.Point(8, 200)
        Me._cmdMenu50_6.Name = "_cmdMenu50_6"
        Me._cmdMenu50_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_6.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_6.TabIndex = 238
        Me._cmdMenu50_6.Tag = "6"
        Me._cmdMenu50_6.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_15
        '
        Me._cmdMenu50_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_15.Location = New System.Drawing.Point(200, 200)
        Me._cmdMenu50_15.Name = "_cmdMenu50_15"
        Me._cmdMenu50_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_15.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_15.TabIndex = 237
        Me._cmdMenu50_15.Tag = "15"
        Me._cmdMenu50_15.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_7
        '
        Me._cmdMenu50_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_7.Location = New System.Drawing.Point(8, 232)
        Me._cmdMenu50_7.Name = "_cmdMenu50_7"
        Me._cmdMenu50_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_7.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_7.TabIndex = 236
        Me._cmdMenu50_7.Tag = "7"
        Me._cmdMenu50_7.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_16
        '
        Me._cmdMenu50_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_16.Location = New System.Drawing.Point(200, 232)
        Me._cmdMenu50_16.Name = "_cmdMenu50_16"
        Me._cmdMenu50_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_16.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_16.TabIndex = 235
        Me._cmdMenu50_16.Tag = "16"
        Me._cmdMenu50_16.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_8
        '
        Me._cmdMenu50_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_8.Location = New System.Drawing.Point(8, 264)
        Me._cmdMenu50_8.Name = "_cmdMenu50_8"
        Me._cmdMenu50_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_8.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_8.TabIndex = 234
        Me._cmdMenu50_8.Tag = "8"
        Me._cmdMenu50_8.UseVisualStyleBackColor = False
        '
        '_cmdMenu50_17
        '
        Me._cmdMenu50_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._cmdMenu50_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMenu50_17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMenu50_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMenu50_17.Location = New System.Drawing.Point(200, 264)
        Me._cmdMenu50_17.Name = "_cmdMenu50_17"
        Me._cmdMenu50_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMenu50_17.Size = New System.Drawing.Size(185, 26)
        Me._cmdMenu50_17.TabIndex = 233
        Me._cmdMenu50_17.Tag = "17"
        Me._cmdMenu50_17.UseVisualStyleBackColor = False
        '
        'pic50
        '
        Me.pic50.BackColor = System.Drawing.SystemColors.Control
        Me.pic50.Controls.Add(Me._cmd50_168)
        Me.pic50.Controls.Add(Me._cmd50_176)
        Me.pic50.Controls.Add(Me._cmd50_172)
        Me.pic50.Controls.Add(Me._cmd50_173)
        Me.pic50.Controls.Add(Me._cmd50_175)
        Me.pic50.Controls.Add(Me._cmd50_174)
        Me.pic50.Controls.Add(Me._cmd50_167)
        Me.pic50.Controls.Add(Me._cmd50_170)
        Me.pic50.Controls.Add(Me._cmd50_171)
        Me.pic50.Controls.Add(Me._cmd50_169)
        Me.pic50.Controls.Add(Me._cmd50_185)
        Me.pic50.Controls.Add(Me._cmd50_166)
        Me.pic50.Controls.Add(Me._cmd50_223)
        Me.pic50.Controls.Add(Me._cmd50_222)
        Me.pic50.Controls.Add(Me._cmd50_221)
        Me.pic50.Controls.Add(Me._cmd50_220)
        Me.pic50.Controls.Add(Me._cmd50_219)
        Me.pic50.Controls.Add(Me._cmd50_218)
        Me.pic50.Controls.Add(Me._cmd50_217)
        Me.pic50.Controls.Add(Me._cmd50_216)
        Me.pic50.Controls.Add(Me._cmd50_215)
        Me.pic50.Controls.Add(Me._cmd50_214)
        Me.pic50.Controls.Add(Me._cmd50_213)
        Me.pic50.Controls.Add(Me._cmd50_212)
        Me.pic50.Controls.Add(Me._cmd50_211)
        Me.pic50.Controls.Add(Me._cmd50_210)
        Me.pic50.Controls.Add(Me._cmd50_209)
        Me.pic50.Controls.Add(Me._cmd50_208)
        Me.pic50.Controls.Add(Me._cmd50_207)
        Me.pic50.Controls.Add(Me._cmd50_206)
        Me.pic50.Controls.Add(Me._cmd50_205)
        Me.pic50.Controls.Add(Me._cmd50_204)
        Me.pic50.Controls.Add(Me._cmd50_203)
        Me.pic50.Controls.Add(Me._cmd50_202)
        Me.pic50.Controls.Add(Me._cmd50_201)
        Me.pic50.Controls.Add(Me._cmd50_200)
        Me.pic50.Controls.Add(Me._cmd50_199)
        Me.pic50.Controls.Add(Me._cmd50_198)
        Me.pic50.Controls.Add(Me._cmd50_197)
        Me.pic50.Controls.Add(Me._cmd50_196)
        Me.pic50.Controls.Add(Me._cmd50_195)
        Me.pic50.Controls.Add(Me._cmd50_194)
        Me.pic50.Controls.Add(Me._cmd50_193)
        Me.pic50.Controls.Add(Me._cmd50_192)
        Me.pic50.Controls.Add(Me._cmd50_191)
        Me.pic50.Controls.Add(Me._cmd50_190)
        Me.pic50.Controls.Add(Me._cmd50_189)
        Me.pic50.Controls.Add(Me._cmd50_188)
        Me.pic50.Controls.Add(Me._cmd50_187)
        Me.pic50.Controls.Add(Me._cmd50_186)
        Me.pic50.Controls.Add(Me._cmd50_184)
        Me.pic50.Controls.Add(Me._cmd50_183)
        Me.pic50.Controls.Add(Me._cmd50_182)
        Me.pic50.Controls.Add(Me._cmd50_181)
        Me.pic50.Controls.Add(Me._cmd50_180)
        Me.pic50.Controls.Add(Me._cmd50_179)
        Me.pic50.Controls.Add(Me._cmd50_178)
        Me.pic50.Controls.Add(Me._cmd50_177)
        Me.pic50.Controls.Add(Me.cmdMojiAllClear)
        Me.pic50.Controls.Add(Me.txtMojiSearch)
        Me.pic50.Controls.Add(Me.cmdMojiClear)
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
        Me.pic50.TabIndex = 19
        Me.pic50.TabStop = True
        '
        '_cmd50_168
        '
        Me._cmd50_168.BackColor = System.Drawing.SystemColors.Control
        Me._cmd50_168.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_168.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_168.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_168.Location = New System.Drawing.Point(328, 113)
        Me._cmd50_168.Name = "_cmd50_168"
        Me._cmd50_168.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_168.Size = New System.Drawing.Size(27, 43)
        Me._cmd50_168.TabIndex = 194
        Me._cmd50_168.Tag = "168"
        Me._cmd50_168.Text = "ィ"
        Me._cmd50_168.UseVisualStyleBackColor = False
        '
        '_cmd50_176
        '
        Me._cmd50_176.BackColor = System.Drawing.SystemColors.Control
        Me._cmd50_176.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_176.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_176.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_176.Location = New System.Drawing.Point(360, 256)
        Me._cmd50_176.Name = "_cmd50_176"
        Me._cmd50_176.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_176.Size = New System.Drawing.Size(27, 43)
        Me._cmd50_176.TabIndex = 193
        Me._cmd50_176.Tag = "176"
        Me._cmd50_176.Text = "-"
        Me._cmd50_176.UseVisualStyleBackColor = False
        '
        '_cmd50_172
        '
        Me._cmd50_172.BackColor = System.Drawing.SystemColors.Control
        Me._cmd50_172.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_172.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_172.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_172.Location = New System.Drawing.Point(360, 64)
        Me._cmd50_172.Name = "_cmd50_172"
        Me._cmd50_172.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_172.Size = New System.Drawing.Size(27, 43)
        Me._cmd50_172.TabIndex = 192
        Me._cmd50_172.Tag = "172"
        Me._cmd50_172.Text = "ャ"
        Me._cmd50_172.UseVisualStyleBackColor = False
        '
        '_cmd50_173
        '
        Me._cmd50_173.BackColor = System.Drawing.SystemColors.Control
        Me._cmd50_173.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_173.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_173.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_173.Location = New System.Drawing.Point(360, 113)
        Me._cmd50_173.Name = "_cmd50_173"
        Me._cmd50_173.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_173.Size = New System.Drawing.Size(27, 43)
        Me._cmd50_173.TabIndex = 191
        Me._cmd50_173.Tag = "173"
        Me._cmd50_173.Text = "ュ"
        Me._cmd50_173.UseVisualStyleBackColor = False
        '
        '_cmd50_175
        '
        Me._cmd50_175.BackColor = System.Drawing.SystemColors.Control
        Me._cmd50_175.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_175.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_175.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_175.Location = New System.Drawing.Point(360, 208)
        Me._cmd50_175.Name = "_cmd50_175"
        Me._cmd50_175.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_175.Size = New System.Drawing.Size(27, 43)
        Me._cmd50_175.TabIndex = 190
        Me._cmd50_175.Tag = "175"
        Me._cmd50_175.Text = "ッ"
        Me._cmd50_175.UseVisualStyleBackColor = False
        '
        '_cmd50_174
        '
        Me._cmd50_174.BackColor = System.Drawing.SystemColors.Control
        Me._cmd50_174.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_174.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_174.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_174.Location = New System.Drawing.Point(360, 160)
        Me._cmd50_174.Name = "_cmd50_174"
        Me._cmd50_174.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_174.Size = New System.Drawing.Size(27, 43)
        Me._cmd50_174.TabIndex = 189
        Me._cmd50_174.Tag = "174"
        Me._cmd50_174.Text = "ョ"
        Me._cmd50_174.UseVisualStyleBackColor = False
        '
        '_cmd50_167
        '
        Me._cmd50_167.BackColor = System.Drawing.SystemColors.Control
        Me._cmd50_167.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_167.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_167.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_167.Location = New System.Drawing.Point(328, 64)
        Me._cmd50_167.Name = "_cmd50_167"
    End Sub
#End Region
End Class
