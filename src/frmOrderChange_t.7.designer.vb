Partial Class frmOrderChange_t
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrderChange_t))
        Me._lblKei_11.Text = "ﾎﾟｲﾝﾄ使用："
        Me._lblKei_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(4, 114)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(97, 17)
        Me.Label8.TabIndex = 90
        Me.Label8.Text = "時間指定："
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lsvMenu.BackColor = System.Drawing.SystemColors.Window
        Me.lsvMenu.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me._lsvMenu_ColumnHeader_1, Me._lsvMenu_ColumnHeader_2, Me._lsvMenu_ColumnHeader_3})
        Me.lsvMenu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lsvMenu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lsvMenu.FullRowSelect = True
        Me.lsvMenu.GridLines = True
        Me.lsvMenu.HideSelection = False
        Me.lsvMenu.Location = New System.Drawing.Point(419, 8)
        Me.lsvMenu.MultiSelect = False
        Me.lsvMenu.Name = "lsvMenu"
        Me.lsvMenu.Size = New System.Drawing.Size(386, 217)
        Me.lsvMenu.TabIndex = 245
        Me.lsvMenu.TabStop = False
        Me.lsvMenu.Tag = "1"
        Me.lsvMenu.UseCompatibleStateImageBehavior = False
        Me.lsvMenu.View = System.Windows.Forms.View.Details
        Me._lsvMenu_ColumnHeader_1.Text = "注文品目"
        Me._lsvMenu_ColumnHeader_1.Width = 212
        Me._lsvMenu_ColumnHeader_2.Text = "数"
        Me._lsvMenu_ColumnHeader_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._lsvMenu_ColumnHeader_2.Width = 57
        Me._lsvMenu_ColumnHeader_3.Text = "単価"
        Me._lsvMenu_ColumnHeader_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._lsvMenu_ColumnHeader_3.Width = 94
        Me._cmdMai_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdMai_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMai_1.Enabled = False
        Me._cmdMai_1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMai_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMai_1.Location = New System.Drawing.Point(650, 231)
        Me._cmdMai_1.Name = "_cmdMai_1"
        Me._cmdMai_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMai_1.Size = New System.Drawing.Size(70, 31)
        Me._cmdMai_1.TabIndex = 242
        Me._cmdMai_1.Text = "数量＋１"
        Me._cmdMai_1.UseVisualStyleBackColor = False
        Me._cmdMai_0.BackColor = System.Drawing.SystemColors.Control
        Me._cmdMai_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMai_0.Enabled = False
        Me._cmdMai_0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdMai_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMai_0.Location = New System.Drawing.Point(577, 231)
        Me._cmdMai_0.Name = "_cmdMai_0"
        Me._cmdMai_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMai_0.Size = New System.Drawing.Size(70, 31)
        Me._cmdMai_0.TabIndex = 243
        Me._cmdMai_0.Text = "数量－１"
        Me._cmdMai_0.UseVisualStyleBackColor = False
        Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAdd.Enabled = False
        Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAdd.Location = New System.Drawing.Point(424, 617)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAdd.Size = New System.Drawing.Size(81, 25)
        Me.cmdAdd.TabIndex = 3
        Me.cmdAdd.Text = "ｵﾌﾟｼｮﾝ(&A) >>"
        Me.cmdAdd.UseVisualStyleBackColor = False
        Me.cmdAdd.Visible = False
        Me.cmdNumChange.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNumChange.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNumChange.Enabled = False
        Me.cmdNumChange.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdNumChange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNumChange.Location = New System.Drawing.Point(730, 231)
        Me.cmdNumChange.Name = "cmdNumChange"
        Me.cmdNumChange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNumChange.Size = New System.Drawing.Size(70, 31)
        Me.cmdNumChange.TabIndex = 6
        Me.cmdNumChange.Text = "変更"
        Me.cmdNumChange.UseVisualStyleBackColor = False
        Me.cmdReset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReset.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReset.Enabled = False
        Me.cmdReset.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdReset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReset.Location = New System.Drawing.Point(497, 231)
        Me.cmdReset.Name = "cmdReset"
        Me.cmdReset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReset.Size = New System.Drawing.Size(70, 31)
        Me.cmdReset.TabIndex = 5
        Me.cmdReset.Text = "<< ﾘｾｯﾄ"
        Me.cmdReset.UseVisualStyleBackColor = False
        Me.cmdDel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDel.Enabled = False
        Me.cmdDel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdDel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDel.Location = New System.Drawing.Point(424, 231)
        Me.cmdDel.Name = "cmdDel"
        Me.cmdDel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDel.Size = New System.Drawing.Size(70, 31)
        Me.cmdDel.TabIndex = 4
        Me.cmdDel.Text = "< 削除"
        Me.cmdDel.UseVisualStyleBackColor = False
        Me.cmdMenuSet.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMenuSet.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMenuSet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMenuSet.Location = New System.Drawing.Point(419, 574)
        Me.cmdMenuSet.Name = "cmdMenuSet"
        Me.cmdMenuSet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMenuSet.Size = New System.Drawing.Size(95, 35)
        Me.cmdMenuSet.TabIndex = 7
        Me.cmdMenuSet.Text = "ﾒﾆｭｰ設定"
        Me.cmdMenuSet.UseVisualStyleBackColor = False
        Me.imlSmall.ImageStream = CType(resources.GetObject("imlSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlSmall.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.imlSmall.Images.SetKeyName(0, "005_Task.ico")
        Me.imlSmall.Images.SetKeyName(1, "")
        Me.imlSmall.Images.SetKeyName(2, "")
        Me.imlSmall.Images.SetKeyName(3, "")
        Me.imlSmall.Images.SetKeyName(4, "Clipboard-001.ico")
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(685, 603)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(111, 45)
        Me.cmdCancel.TabIndex = 17
        Me.cmdCancel.Text = "ｷｬﾝｾﾙ"
        Me.cmdCancel.UseVisualStyleBackColor = False
        Me.lblOtu.BackColor = System.Drawing.SystemColors.Control
        Me.lblOtu.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOtu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOtu.Location = New System.Drawing.Point(216, 424)
        Me.lblOtu.Name = "lblOtu"
        Me.lblOtu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOtu.Size = New System.Drawing.Size(225, 17)
        Me.lblOtu.TabIndex = 238
        Me.cmdGo.BackColor = System.Drawing.Color.Transparent
        Me.cmdGo.Enabled = False
        Me.cmdGo.FlatAppearance.BorderSize = 0
        Me.cmdGo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tomato
        Me.cmdGo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.cmdGo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdGo.ForeColor = System.Drawing.Color.Transparent
        Me.cmdGo.Image = CType(resources.GetObject("cmdGo.Image"), System.Drawing.Image)
        Me.cmdGo.Location = New System.Drawing.Point(674, 497)
        Me.cmdGo.Name = "cmdGo"
        Me.cmdGo.Size = New System.Drawing.Size(133, 98)
        Me.cmdGo.TabIndex = 262
        Me.cmdGo.UseVisualStyleBackColor = False
        Me.AcceptButton = Me.cmdNoGo
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(818, 659)
        Me.Controls.Add(Me.picFrame)
        Me.Controls.Add(Me.cmdGo)
        Me.Controls.Add(Me.cmdChange)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.pic50)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdMenuSet)
        Me.Controls.Add(Me._cmdMai_1)
        Me.Controls.Add(Me.lsvMenu)
        Me.Controls.Add(Me._cmdMai_0)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.picDraw50)
        Me.Controls.Add(Me.cmdNumChange)
        Me.Controls.Add(Me.cmdReset)
        Me.Controls.Add(Me.cmdDel)
        Me.Controls.Add(Me.lblOtu)
        Me.Controls.Add(Me.picNo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOrderChange_t"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "注文品目の変更"
        Me.picFrame.ResumeLayout(False)
        Me.tabM.ResumeLayout(False)
        Me.picDraw.ResumeLayout(False)
        Me.picDraw50.ResumeLayout(False)
        Me.pic50.ResumeLayout(False)
        Me.pic50.PerformLayout()
        Me.picNo.ResumeLayout(False)
        Me.picNo.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
