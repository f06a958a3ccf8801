Partial Class frmOrder
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents tabM As System.Windows.Forms.TabControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrder))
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
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.Color.Transparent
        Me.btnBack.FlatAppearance.BorderSize = 0
        Me.btnBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.ForeColor = System.Drawing.Color.Transparent
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.Location = New System.Drawing.Point(413, 560)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(100, 66)
        Me.btnBack.TabIndex = 20
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'btnGo
        '
        Me.btnGo.BackColor = System.Drawing.Color.Transparent
        Me.btnGo.Enabled = False
        Me.btnGo.FlatAppearance.BorderSize = 0
        Me.btnGo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.btnGo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnGo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGo.ForeColor = System.Drawing.Color.Transparent
        Me.btnGo.Image = CType(resources.GetObject("btnGo.Image"), System.Drawing.Image)
        Me.btnGo.Location = New System.Drawing.Point(669, 532)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(133, 98)
        Me.btnGo.TabIndex = 21
        Me.btnGo.UseVisualStyleBackColor = False
        '
        'imlSmall
        '
        Me.imlSmall.ImageStream = CType(resources.GetObject("imlSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlSmall.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.imlSmall.Images.SetKeyName(0, "005_Task.ico")
        Me.imlSmall.Images.SetKeyName(1, "")
        Me.imlSmall.Images.SetKeyName(2, "")
        Me.imlSmall.Images.SetKeyName(3, "")
        Me.imlSmall.Images.SetKeyName(4, "Clipboard-001.ico")
        '
        'frmOrder
        '
        Me.AcceptButton = Me.cmdNoGo
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(807, 638)
        Me.ControlBox = False
        Me.Controls.Add(Me.picFrame)
        Me.Controls.Add(Me.btnGo)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me._cmdMai_1)
        Me.Controls.Add(Me._cmdMai_0)
        Me.Controls.Add(Me.cmdNumChange)
        Me.Controls.Add(Me.cmdChange)
        Me.Controls.Add(Me.fraList)
        Me.Controls.Add(Me.cmdDel)
        Me.Controls.Add(Me.cmdReset)
        Me.Controls.Add(Me.fraKei)
        Me.Controls.Add(Me.lsvMenu)
        Me.Controls.Add(Me.pic50)
        Me.Controls.Add(Me.picNo)
        Me.Controls.Add(Me.picDraw50)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(11, -234)
        Me.Name = "frmOrder"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "商品の入力"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.picNo.ResumeLayout(False)
        Me.picNo.PerformLayout()
        Me.picFrame.ResumeLayout(False)
        Me.tabM.ResumeLayout(False)
        Me.picDraw.ResumeLayout(False)
        Me.pic50.ResumeLayout(False)
        Me.pic50.PerformLayout()
        Me.fraList.ResumeLayout(False)
        Me.fraList.PerformLayout()
        Me.fraKei.ResumeLayout(False)
        Me.picDraw50.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
