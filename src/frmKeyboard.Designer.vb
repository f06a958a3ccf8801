<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKeyboard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me._cmd50_168 = New System.Windows.Forms.Button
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
        Me._cmd50_169 = New System.Windows.Forms.Button
        Me._cmd50_171 = New System.Windows.Forms.Button
        Me._cmd50_170 = New System.Windows.Forms.Button
        Me._cmd50_167 = New System.Windows.Forms.Button
        Me._cmd50_174 = New System.Windows.Forms.Button
        Me._cmd50_175 = New System.Windows.Forms.Button
        Me._cmd50_173 = New System.Windows.Forms.Button
        Me._cmd50_172 = New System.Windows.Forms.Button
        Me._cmd50_176 = New System.Windows.Forms.Button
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
        Me._cmdNo_h = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txtInput = New System.Windows.Forms.TextBox
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdMojiAllClear = New System.Windows.Forms.Button
        Me.cmdMojiClear = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        '_cmdNo_0
        '
        Me._cmdNo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_0.Location = New System.Drawing.Point(735, 259)
        Me._cmdNo_0.Name = "_cmdNo_0"
        Me._cmdNo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_0.Size = New System.Drawing.Size(50, 50)
        Me._cmdNo_0.TabIndex = 20
        Me._cmdNo_0.Text = "0"
        Me._cmdNo_0.UseVisualStyleBackColor = False
        '
        '_cmdNo_9
        '
        Me._cmdNo_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_9.Location = New System.Drawing.Point(849, 88)
        Me._cmdNo_9.Name = "_cmdNo_9"
        Me._cmdNo_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_9.Size = New System.Drawing.Size(50, 50)
        Me._cmdNo_9.TabIndex = 29
        Me._cmdNo_9.Text = "9"
        Me._cmdNo_9.UseVisualStyleBackColor = False
        '
        '_cmdNo_8
        '
        Me._cmdNo_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_8.Location = New System.Drawing.Point(792, 88)
        Me._cmdNo_8.Name = "_cmdNo_8"
        Me._cmdNo_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_8.Size = New System.Drawing.Size(50, 50)
        Me._cmdNo_8.TabIndex = 28
        Me._cmdNo_8.Text = "8"
        Me._cmdNo_8.UseVisualStyleBackColor = False
        '
        '_cmdNo_7
        '
        Me._cmdNo_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_7.Location = New System.Drawing.Point(735, 88)
        Me._cmdNo_7.Name = "_cmdNo_7"
        Me._cmdNo_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_7.Size = New System.Drawing.Size(50, 50)
        Me._cmdNo_7.TabIndex = 27
        Me._cmdNo_7.Text = "7"
        Me._cmdNo_7.UseVisualStyleBackColor = False
        '
        '_cmdNo_6
        '
        Me._cmdNo_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_6.Location = New System.Drawing.Point(849, 145)
        Me._cmdNo_6.Name = "_cmdNo_6"
        Me._cmdNo_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_6.Size = New System.Drawing.Size(50, 50)
        Me._cmdNo_6.TabIndex = 26
        Me._cmdNo_6.Text = "6"
        Me._cmdNo_6.UseVisualStyleBackColor = False
        '
        '_cmdNo_4
        '
        Me._cmdNo_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_4.Location = New System.Drawing.Point(735, 145)
        Me._cmdNo_4.Name = "_cmdNo_4"
        Me._cmdNo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_4.Size = New System.Drawing.Size(50, 50)
        Me._cmdNo_4.TabIndex = 24
        Me._cmdNo_4.Text = "4"
        Me._cmdNo_4.UseVisualStyleBackColor = False
        '
        '_cmdNo_5
        '
        Me._cmdNo_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_5.Location = New System.Drawing.Point(792, 145)
        Me._cmdNo_5.Name = "_cmdNo_5"
        Me._cmdNo_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_5.Size = New System.Drawing.Size(50, 50)
        Me._cmdNo_5.TabIndex = 25
        Me._cmdNo_5.Text = "5"
        Me._cmdNo_5.UseVisualStyleBackColor = False
        '
        '_cmdNo_3
        '
        Me._cmdNo_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_3.Location = New System.Drawing.Point(849, 202)
        Me._cmdNo_3.Name = "_cmdNo_3"
        Me._cmdNo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_3.Size = New System.Drawing.Size(50, 50)
        Me._cmdNo_3.TabIndex = 23
        Me._cmdNo_3.Text = "3"
        Me._cmdNo_3.UseVisualStyleBackColor = False
        '
        '_cmdNo_2
        '
        Me._cmdNo_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_2.Location = New System.Drawing.Point(792, 202)
        Me._cmdNo_2.Name = "_cmdNo_2"
        Me._cmdNo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_2.Size = New System.Drawing.Size(50, 50)
        Me._cmdNo_2.TabIndex = 22
        Me._cmdNo_2.Text = "2"
        Me._cmdNo_2.UseVisualStyleBackColor = False
        '
        '_cmdNo_1
        '
        Me._cmdNo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_1.Location = New System.Drawing.Point(735, 202)
        Me._cmdNo_1.Name = "_cmdNo_1"
        Me._cmdNo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_1.Size = New System.Drawing.Size(50, 50)
        Me._cmdNo_1.TabIndex = 21
        Me._cmdNo_1.Text = "1"
        Me._cmdNo_1.UseVisualStyleBackColor = False
        '
        '_cmd50_168
        '
        Me._cmd50_168.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_168.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_168.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_168.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_168.Location = New System.Drawing.Point(581, 145)
        Me._cmd50_168.Name = "_cmd50_168"
        Me._cmd50_168.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_168.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_168.TabIndex = 131
        Me._cmd50_168.Tag = "168"
        Me._cmd50_168.Text = "ィ"
        Me._cmd50_168.UseVisualStyleBackColor = False
        '
        '_cmd50_177
        '
        Me._cmd50_177.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_177.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_177.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_177.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_177.Location = New System.Drawing.Point(11, 88)
        Me._cmd50_177.Name = "_cmd50_177"
        Me._cmd50_177.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_177.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_177.TabIndex = 130
        Me._cmd50_177.Tag = "177"
        Me._cmd50_177.Text = "ア"
        Me._cmd50_177.UseVisualStyleBackColor = False
        '
        '_cmd50_178
        '
        Me._cmd50_178.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_178.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_178.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_178.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_178.Location = New System.Drawing.Point(11, 145)
        Me._cmd50_178.Name = "_cmd50_178"
        Me._cmd50_178.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_178.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_178.TabIndex = 129
        Me._cmd50_178.Tag = "178"
        Me._cmd50_178.Text = "イ"
        Me._cmd50_178.UseVisualStyleBackColor = False
        '
        '_cmd50_179
        '
        Me._cmd50_179.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_179.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_179.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_179.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_179.Location = New System.Drawing.Point(11, 202)
        Me._cmd50_179.Name = "_cmd50_179"
        Me._cmd50_179.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_179.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_179.TabIndex = 128
        Me._cmd50_179.Tag = "179"
        Me._cmd50_179.Text = "ウ"
        Me._cmd50_179.UseVisualStyleBackColor = False
        '
        '_cmd50_180
        '
        Me._cmd50_180.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_180.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_180.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_180.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_180.Location = New System.Drawing.Point(11, 259)
        Me._cmd50_180.Name = "_cmd50_180"
        Me._cmd50_180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_180.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_180.TabIndex = 127
        Me._cmd50_180.Tag = "180"
        Me._cmd50_180.Text = "エ"
        Me._cmd50_180.UseVisualStyleBackColor = False
        '
        '_cmd50_181
        '
        Me._cmd50_181.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_181.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_181.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_181.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_181.Location = New System.Drawing.Point(11, 316)
        Me._cmd50_181.Name = "_cmd50_181"
        Me._cmd50_181.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_181.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_181.TabIndex = 126
        Me._cmd50_181.Tag = "181"
        Me._cmd50_181.Text = "オ"
        Me._cmd50_181.UseVisualStyleBackColor = False
        '
        '_cmd50_182
        '
        Me._cmd50_182.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_182.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_182.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_182.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_182.Location = New System.Drawing.Point(68, 88)
        Me._cmd50_182.Name = "_cmd50_182"
        Me._cmd50_182.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_182.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_182.TabIndex = 125
        Me._cmd50_182.Tag = "182"
        Me._cmd50_182.Text = "カ"
        Me._cmd50_182.UseVisualStyleBackColor = False
        '
        '_cmd50_183
        '
        Me._cmd50_183.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_183.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_183.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_183.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_183.Location = New System.Drawing.Point(68, 145)
        Me._cmd50_183.Name = "_cmd50_183"
        Me._cmd50_183.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_183.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_183.TabIndex = 124
        Me._cmd50_183.Tag = "183"
        Me._cmd50_183.Text = "キ"
        Me._cmd50_183.UseVisualStyleBackColor = False
        '
        '_cmd50_184
        '
        Me._cmd50_184.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_184.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_184.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_184.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_184.Location = New System.Drawing.Point(68, 202)
        Me._cmd50_184.Name = "_cmd50_184"
        Me._cmd50_184.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_184.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_184.TabIndex = 123
        Me._cmd50_184.Tag = "184"
        Me._cmd50_184.Text = "ク"
        Me._cmd50_184.UseVisualStyleBackColor = False
        '
        '_cmd50_186
        '
        Me._cmd50_186.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_186.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_186.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_186.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_186.Location = New System.Drawing.Point(68, 316)
        Me._cmd50_186.Name = "_cmd50_186"
        Me._cmd50_186.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_186.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_186.TabIndex = 122
        Me._cmd50_186.Tag = "186"
        Me._cmd50_186.Text = "コ"
        Me._cmd50_186.UseVisualStyleBackColor = False
        '
        '_cmd50_187
        '
        Me._cmd50_187.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_187.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_187.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_187.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_187.Location = New System.Drawing.Point(125, 88)
        Me._cmd50_187.Name = "_cmd50_187"
        Me._cmd50_187.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_187.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_187.TabIndex = 121
        Me._cmd50_187.Tag = "187"
        Me._cmd50_187.Text = "サ"
        Me._cmd50_187.UseVisualStyleBackColor = False
        '
        '_cmd50_188
        '
        Me._cmd50_188.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_188.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_188.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_188.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_188.Location = New System.Drawing.Point(125, 145)
        Me._cmd50_188.Name = "_cmd50_188"
        Me._cmd50_188.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_188.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_188.TabIndex = 120
        Me._cmd50_188.Tag = "188"
        Me._cmd50_188.Text = "シ"
        Me._cmd50_188.UseVisualStyleBackColor = False
        '
        '_cmd50_189
        '
        Me._cmd50_189.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_189.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_189.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_189.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_189.Location = New System.Drawing.Point(125, 202)
        Me._cmd50_189.Name = "_cmd50_189"
        Me._cmd50_189.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_189.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_189.TabIndex = 119
        Me._cmd50_189.Tag = "189"
        Me._cmd50_189.Text = "ス"
        Me._cmd50_189.UseVisualStyleBackColor = False
        '
        '_cmd50_190
        '
        Me._cmd50_190.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_190.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_190.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_190.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_190.Location = New System.Drawing.Point(125, 259)
        Me._cmd50_190.Name = "_cmd50_190"
        Me._cmd50_190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_190.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_190.TabIndex = 118
        Me._cmd50_190.Tag = "190"
        Me._cmd50_190.Text = "セ"
        Me._cmd50_190.UseVisualStyleBackColor = False
        '
        '_cmd50_191
        '
        Me._cmd50_191.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_191.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_191.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_191.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_191.Location = New System.Drawing.Point(125, 316)
        Me._cmd50_191.Name = "_cmd50_191"
        Me._cmd50_191.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_191.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_191.TabIndex = 117
        Me._cmd50_191.Tag = "191"
        Me._cmd50_191.Text = "ソ"
        Me._cmd50_191.UseVisualStyleBackColor = False
        '
        '_cmd50_192
        '
        Me._cmd50_192.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_192.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_192.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_192.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_192.Location = New System.Drawing.Point(182, 88)
        Me._cmd50_192.Name = "_cmd50_192"
        Me._cmd50_192.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_192.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_192.TabIndex = 116
        Me._cmd50_192.Tag = "192"
        Me._cmd50_192.Text = "タ"
        Me._cmd50_192.UseVisualStyleBackColor = False
        '
        '_cmd50_193
        '
        Me._cmd50_193.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_193.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_193.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_193.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_193.Location = New System.Drawing.Point(182, 145)
        Me._cmd50_193.Name = "_cmd50_193"
        Me._cmd50_193.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_193.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_193.TabIndex = 115
        Me._cmd50_193.Tag = "193"
        Me._cmd50_193.Text = "チ"
        Me._cmd50_193.UseVisualStyleBackColor = False
        '
        '_cmd50_194
        '
        Me._cmd50_194.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_194.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_194.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_194.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_194.Location = New System.Drawing.Point(182, 202)
        Me._cmd50_194.Name = "_cmd50_194"
        Me._cmd50_194.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_194.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_194.TabIndex = 114
        Me._cmd50_194.Tag = "194"
        Me._cmd50_194.Text = "ツ"
        Me._cmd50_194.UseVisualStyleBackColor = False
        '
        '_cmd50_195
        '
        Me._cmd50_195.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_195.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_195.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_195.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_195.Location = New System.Drawing.Point(182, 259)
        Me._cmd50_195.Name = "_cmd50_195"
        Me._cmd50_195.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_195.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_195.TabIndex = 113
        Me._cmd50_195.Tag = "195"
        Me._cmd50_195.Text = "テ"
        Me._cmd50_195.UseVisualStyleBackColor = False
        '
        '_cmd50_196
        '
        Me._cmd50_196.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_196.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_196.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_196.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_196.Location = New System.Drawing.Point(182, 316)
        Me._cmd50_196.Name = "_cmd50_196"
        Me._cmd50_196.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_196.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_196.TabIndex = 112
        Me._cmd50_196.Tag = "196"
        Me._cmd50_196.Text = "ト"
        Me._cmd50_196.UseVisualStyleBackColor = False
        '
        '_cmd50_197
        '
        Me._cmd50_197.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_197.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_197.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_197.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_197.Location = New System.Drawing.Point(239, 88)
        Me._cmd50_197.Name = "_cmd50_197"
        Me._cmd50_197.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_197.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_197.TabIndex = 111
        Me._cmd50_197.Tag = "197"
        Me._cmd50_197.Text = "ナ"
        Me._cmd50_197.UseVisualStyleBackColor = False
        '
        '_cmd50_198
        '
        Me._cmd50_198.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_198.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_198.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_198.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_198.Location = New System.Drawing.Point(239, 145)
        Me._cmd50_198.Name = "_cmd50_198"
        Me._cmd50_198.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_198.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_198.TabIndex = 110
        Me._cmd50_198.Tag = "198"
        Me._cmd50_198.Text = "ニ"
        Me._cmd50_198.UseVisualStyleBackColor = False
        '
        '_cmd50_199
        '
        Me._cmd50_199.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_199.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_199.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_199.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_199.Location = New System.Drawing.Point(239, 202)
        Me._cmd50_199.Name = "_cmd50_199"
        Me._cmd50_199.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_199.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_199.TabIndex = 109
        Me._cmd50_199.Tag = "199"
        Me._cmd50_199.Text = "ヌ"
        Me._cmd50_199.UseVisualStyleBackColor = False
        '
        '_cmd50_200
        '
        Me._cmd50_200.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_200.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_200.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_200.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_200.Location = New System.Drawing.Point(239, 259)
        Me._cmd50_200.Name = "_cmd50_200"
        Me._cmd50_200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_200.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_200.TabIndex = 108
        Me._cmd50_200.Tag = "200"
        Me._cmd50_200.Text = "ネ"
        Me._cmd50_200.UseVisualStyleBackColor = False
        '
        '_cmd50_201
        '
        Me._cmd50_201.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_201.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_201.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_201.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_201.Location = New System.Drawing.Point(239, 316)
        Me._cmd50_201.Name = "_cmd50_201"
        Me._cmd50_201.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_201.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_201.TabIndex = 107
        Me._cmd50_201.Tag = "201"
        Me._cmd50_201.Text = "ノ"
        Me._cmd50_201.UseVisualStyleBackColor = False
        '
        '_cmd50_202
        '
        Me._cmd50_202.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_202.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_202.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_202.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_202.Location = New System.Drawing.Point(296, 88)
        Me._cmd50_202.Name = "_cmd50_202"
        Me._cmd50_202.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_202.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_202.TabIndex = 106
        Me._cmd50_202.Tag = "202"
        Me._cmd50_202.Text = "ハ"
        Me._cmd50_202.UseVisualStyleBackColor = False
        '
        '_cmd50_203
        '
        Me._cmd50_203.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_203.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_203.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_203.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_203.Location = New System.Drawing.Point(296, 145)
        Me._cmd50_203.Name = "_cmd50_203"
        Me._cmd50_203.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_203.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_203.TabIndex = 105
        Me._cmd50_203.Tag = "203"
        Me._cmd50_203.Text = "ヒ"
        Me._cmd50_203.UseVisualStyleBackColor = False
        '
        '_cmd50_204
        '
        Me._cmd50_204.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_204.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_204.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_204.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_204.Location = New System.Drawing.Point(296, 202)
        Me._cmd50_204.Name = "_cmd50_204"
        Me._cmd50_204.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_204.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_204.TabIndex = 104
        Me._cmd50_204.Tag = "204"
        Me._cmd50_204.Text = "フ"
        Me._cmd50_204.UseVisualStyleBackColor = False
        '
        '_cmd50_205
        '
        Me._cmd50_205.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_205.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_205.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_205.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_205.Location = New System.Drawing.Point(296, 259)
        Me._cmd50_205.Name = "_cmd50_205"
        Me._cmd50_205.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_205.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_205.TabIndex = 103
        Me._cmd50_205.Tag = "205"
        Me._cmd50_205.Text = "ヘ"
        Me._cmd50_205.UseVisualStyleBackColor = False
        '
        '_cmd50_206
        '
        Me._cmd50_206.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_206.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_206.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_206.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_206.Location = New System.Drawing.Point(296, 316)
        Me._cmd50_206.Name = "_cmd50_206"
        Me._cmd50_206.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_206.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_206.TabIndex = 102
        Me._cmd50_206.Tag = "206"
        Me._cmd50_206.Text = "ホ"
        Me._cmd50_206.UseVisualStyleBackColor = False
        '
        '_cmd50_207
        '
        Me._cmd50_207.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_207.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_207.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_207.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_207.Location = New System.Drawing.Point(353, 88)
        Me._cmd50_207.Name = "_cmd50_207"
        Me._cmd50_207.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_207.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_207.TabIndex = 101
        Me._cmd50_207.Tag = "207"
        Me._cmd50_207.Text = "マ"
        Me._cmd50_207.UseVisualStyleBackColor = False
        '
        '_cmd50_208
        '
        Me._cmd50_208.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_208.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_208.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_208.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_208.Location = New System.Drawing.Point(353, 145)
        Me._cmd50_208.Name = "_cmd50_208"
        Me._cmd50_208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_208.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_208.TabIndex = 100
        Me._cmd50_208.Tag = "208"
        Me._cmd50_208.Text = "ミ"
        Me._cmd50_208.UseVisualStyleBackColor = False
        '
        '_cmd50_209
        '
        Me._cmd50_209.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_209.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_209.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_209.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_209.Location = New System.Drawing.Point(353, 202)
        Me._cmd50_209.Name = "_cmd50_209"
        Me._cmd50_209.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_209.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_209.TabIndex = 99
        Me._cmd50_209.Tag = "209"
        Me._cmd50_209.Text = "ム"
        Me._cmd50_209.UseVisualStyleBackColor = False
        '
        '_cmd50_210
        '
        Me._cmd50_210.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_210.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_210.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_210.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_210.Location = New System.Drawing.Point(353, 259)
        Me._cmd50_210.Name = "_cmd50_210"
        Me._cmd50_210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_210.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_210.TabIndex = 98
        Me._cmd50_210.Tag = "210"
        Me._cmd50_210.Text = "メ"
        Me._cmd50_210.UseVisualStyleBackColor = False
        '
        '_cmd50_211
        '
        Me._cmd50_211.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_211.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_211.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_211.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_211.Location = New System.Drawing.Point(353, 316)
        Me._cmd50_211.Name = "_cmd50_211"
        Me._cmd50_211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_211.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_211.TabIndex = 97
        Me._cmd50_211.Tag = "211"
        Me._cmd50_211.Text = "モ"
        Me._cmd50_211.UseVisualStyleBackColor = False
        '
        '_cmd50_212
        '
        Me._cmd50_212.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_212.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_212.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_212.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_212.Location = New System.Drawing.Point(410, 88)
        Me._cmd50_212.Name = "_cmd50_212"
        Me._cmd50_212.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_212.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_212.TabIndex = 96
        Me._cmd50_212.Tag = "212"
        Me._cmd50_212.Text = "ヤ"
        Me._cmd50_212.UseVisualStyleBackColor = False
        '
        '_cmd50_213
        '
        Me._cmd50_213.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_213.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_213.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_213.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_213.Location = New System.Drawing.Point(410, 202)
        Me._cmd50_213.Name = "_cmd50_213"
        Me._cmd50_213.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_213.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_213.TabIndex = 95
        Me._cmd50_213.Tag = "213"
        Me._cmd50_213.Text = "ユ"
        Me._cmd50_213.UseVisualStyleBackColor = False
        '
        '_cmd50_214
        '
        Me._cmd50_214.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_214.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_214.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_214.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_214.Location = New System.Drawing.Point(410, 316)
        Me._cmd50_214.Name = "_cmd50_214"
        Me._cmd50_214.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_214.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_214.TabIndex = 94
        Me._cmd50_214.Tag = "214"
        Me._cmd50_214.Text = "ヨ"
        Me._cmd50_214.UseVisualStyleBackColor = False
        '
        '_cmd50_215
        '
        Me._cmd50_215.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_215.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_215.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_215.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_215.Location = New System.Drawing.Point(467, 88)
        Me._cmd50_215.Name = "_cmd50_215"
        Me._cmd50_215.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_215.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_215.TabIndex = 93
        Me._cmd50_215.Tag = "215"
        Me._cmd50_215.Text = "ラ"
        Me._cmd50_215.UseVisualStyleBackColor = False
        '
        '_cmd50_216
        '
        Me._cmd50_216.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_216.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_216.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_216.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_216.Location = New System.Drawing.Point(467, 145)
        Me._cmd50_216.Name = "_cmd50_216"
        Me._cmd50_216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_216.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_216.TabIndex = 92
        Me._cmd50_216.Tag = "216"
        Me._cmd50_216.Text = "リ"
        Me._cmd50_216.UseVisualStyleBackColor = False
        '
        '_cmd50_217
        '
        Me._cmd50_217.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_217.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_217.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_217.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_217.Location = New System.Drawing.Point(467, 202)
        Me._cmd50_217.Name = "_cmd50_217"
        Me._cmd50_217.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_217.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_217.TabIndex = 91
        Me._cmd50_217.Tag = "217"
        Me._cmd50_217.Text = "ル"
        Me._cmd50_217.UseVisualStyleBackColor = False
        '
        '_cmd50_218
        '
        Me._cmd50_218.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_218.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_218.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_218.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_218.Location = New System.Drawing.Point(467, 259)
        Me._cmd50_218.Name = "_cmd50_218"
        Me._cmd50_218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_218.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_218.TabIndex = 90
        Me._cmd50_218.Tag = "218"
        Me._cmd50_218.Text = "レ"
        Me._cmd50_218.UseVisualStyleBackColor = False
        '
        '_cmd50_219
        '
        Me._cmd50_219.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_219.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_219.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_219.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_219.Location = New System.Drawing.Point(467, 316)
        Me._cmd50_219.Name = "_cmd50_219"
        Me._cmd50_219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_219.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_219.TabIndex = 89
        Me._cmd50_219.Tag = "219"
        Me._cmd50_219.Text = "ロ"
        Me._cmd50_219.UseVisualStyleBackColor = False
        '
        '_cmd50_220
        '
        Me._cmd50_220.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_220.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_220.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_220.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_220.Location = New System.Drawing.Point(524, 88)
        Me._cmd50_220.Name = "_cmd50_220"
        Me._cmd50_220.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_220.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_220.TabIndex = 88
        Me._cmd50_220.Tag = "220"
        Me._cmd50_220.Text = "ワ"
        Me._cmd50_220.UseVisualStyleBackColor = False
        '
        '_cmd50_221
        '
        Me._cmd50_221.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_221.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_221.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_221.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_221.Location = New System.Drawing.Point(524, 202)
        Me._cmd50_221.Name = "_cmd50_221"
        Me._cmd50_221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_221.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_221.TabIndex = 87
        Me._cmd50_221.Tag = "221"
        Me._cmd50_221.Text = "ン"
        Me._cmd50_221.UseVisualStyleBackColor = False
        '
        '_cmd50_222
        '
        Me._cmd50_222.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_222.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_222.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_222.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_222.Location = New System.Drawing.Point(524, 259)
        Me._cmd50_222.Name = "_cmd50_222"
        Me._cmd50_222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_222.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_222.TabIndex = 86
        Me._cmd50_222.Tag = "222"
        Me._cmd50_222.Text = "ﾞ"
        Me._cmd50_222.UseVisualStyleBackColor = False
        '
        '_cmd50_223
        '
        Me._cmd50_223.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_223.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_223.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_223.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_223.Location = New System.Drawing.Point(524, 316)
        Me._cmd50_223.Name = "_cmd50_223"
        Me._cmd50_223.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_223.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_223.TabIndex = 85
        Me._cmd50_223.Tag = "223"
        Me._cmd50_223.Text = "ﾟ"
        Me._cmd50_223.UseVisualStyleBackColor = False
        '
        '_cmd50_166
        '
        Me._cmd50_166.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_166.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_166.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_166.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_166.Location = New System.Drawing.Point(524, 145)
        Me._cmd50_166.Name = "_cmd50_166"
        Me._cmd50_166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_166.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_166.TabIndex = 84
        Me._cmd50_166.Tag = "166"
        Me._cmd50_166.Text = "ヲ"
        Me._cmd50_166.UseVisualStyleBackColor = False
        '
        '_cmd50_185
        '
        Me._cmd50_185.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_185.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_185.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_185.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_185.Location = New System.Drawing.Point(68, 259)
        Me._cmd50_185.Name = "_cmd50_185"
        Me._cmd50_185.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_185.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_185.TabIndex = 83
        Me._cmd50_185.Tag = "185"
        Me._cmd50_185.Text = "ケ"
        Me._cmd50_185.UseVisualStyleBackColor = False
        '
        '_cmd50_169
        '
        Me._cmd50_169.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_169.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_169.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_169.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_169.Location = New System.Drawing.Point(581, 202)
        Me._cmd50_169.Name = "_cmd50_169"
        Me._cmd50_169.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_169.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_169.TabIndex = 82
        Me._cmd50_169.Tag = "169"
        Me._cmd50_169.Text = "ゥ"
        Me._cmd50_169.UseVisualStyleBackColor = False
        '
        '_cmd50_171
        '
        Me._cmd50_171.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_171.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_171.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_171.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_171.Location = New System.Drawing.Point(581, 316)
        Me._cmd50_171.Name = "_cmd50_171"
        Me._cmd50_171.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_171.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_171.TabIndex = 81
        Me._cmd50_171.Tag = "171"
        Me._cmd50_171.Text = "ォ"
        Me._cmd50_171.UseVisualStyleBackColor = False
        '
        '_cmd50_170
        '
        Me._cmd50_170.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_170.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_170.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_170.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_170.Location = New System.Drawing.Point(581, 259)
        Me._cmd50_170.Name = "_cmd50_170"
        Me._cmd50_170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_170.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_170.TabIndex = 80
        Me._cmd50_170.Tag = "170"
        Me._cmd50_170.Text = "ェ"
        Me._cmd50_170.UseVisualStyleBackColor = False
        '
        '_cmd50_167
        '
        Me._cmd50_167.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_167.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_167.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_167.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_167.Location = New System.Drawing.Point(581, 88)
        Me._cmd50_167.Name = "_cmd50_167"
        Me._cmd50_167.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_167.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_167.TabIndex = 79
        Me._cmd50_167.Tag = "167"
        Me._cmd50_167.Text = "ァ"
        Me._cmd50_167.UseVisualStyleBackColor = False
        '
        '_cmd50_174
        '
        Me._cmd50_174.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_174.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_174.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_174.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_174.Location = New System.Drawing.Point(638, 202)
        Me._cmd50_174.Name = "_cmd50_174"
        Me._cmd50_174.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_174.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_174.TabIndex = 78
        Me._cmd50_174.Tag = "174"
        Me._cmd50_174.Text = "ョ"
        Me._cmd50_174.UseVisualStyleBackColor = False
        '
        '_cmd50_175
        '
        Me._cmd50_175.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_175.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_175.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_175.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_175.Location = New System.Drawing.Point(638, 259)
        Me._cmd50_175.Name = "_cmd50_175"
        Me._cmd50_175.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_175.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_175.TabIndex = 77
        Me._cmd50_175.Tag = "175"
        Me._cmd50_175.Text = "ッ"
        Me._cmd50_175.UseVisualStyleBackColor = False
        '
        '_cmd50_173
        '
        Me._cmd50_173.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_173.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_173.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_173.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_173.Location = New System.Drawing.Point(638, 145)
        Me._cmd50_173.Name = "_cmd50_173"
        Me._cmd50_173.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_173.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_173.TabIndex = 76
        Me._cmd50_173.Tag = "173"
        Me._cmd50_173.Text = "ュ"
        Me._cmd50_173.UseVisualStyleBackColor = False
        '
        '_cmd50_172
        '
        Me._cmd50_172.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_172.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_172.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_172.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_172.Location = New System.Drawing.Point(638, 88)
        Me._cmd50_172.Name = "_cmd50_172"
        Me._cmd50_172.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_172.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_172.TabIndex = 75
        Me._cmd50_172.Tag = "172"
        Me._cmd50_172.Text = "ャ"
        Me._cmd50_172.UseVisualStyleBackColor = False
        '
        '_cmd50_176
        '
        Me._cmd50_176.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmd50_176.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmd50_176.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmd50_176.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmd50_176.Location = New System.Drawing.Point(638, 316)
        Me._cmd50_176.Name = "_cmd50_176"
        Me._cmd50_176.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmd50_176.Size = New System.Drawing.Size(50, 50)
        Me._cmd50_176.TabIndex = 74
        Me._cmd50_176.Tag = "176"
        Me._cmd50_176.Text = "-"
        Me._cmd50_176.UseVisualStyleBackColor = False
        '
        '_lblTop_0
        '
        Me._lblTop_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblTop_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTop_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblTop_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblTop_0.Location = New System.Drawing.Point(24, 61)
        Me._lblTop_0.Name = "_lblTop_0"
        Me._lblTop_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTop_0.Size = New System.Drawing.Size(22, 21)
        Me._lblTop_0.TabIndex = 141
        Me._lblTop_0.Text = "ア"
        '
        '_lblTop_1
        '
        Me._lblTop_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblTop_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTop_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblTop_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblTop_1.Location = New System.Drawing.Point(80, 61)
        Me._lblTop_1.Name = "_lblTop_1"
        Me._lblTop_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTop_1.Size = New System.Drawing.Size(22, 21)
        Me._lblTop_1.TabIndex = 140
        Me._lblTop_1.Text = "カ"
        '
        '_lblTop_2
        '
        Me._lblTop_2.BackColor = System.Drawing.SystemColors.Control
        Me._lblTop_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTop_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblTop_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblTop_2.Location = New System.Drawing.Point(135, 61)
        Me._lblTop_2.Name = "_lblTop_2"
        Me._lblTop_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTop_2.Size = New System.Drawing.Size(22, 21)
        Me._lblTop_2.TabIndex = 139
        Me._lblTop_2.Text = "サ"
        '
        '_lblTop_3
        '
        Me._lblTop_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblTop_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTop_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblTop_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblTop_3.Location = New System.Drawing.Point(193, 61)
        Me._lblTop_3.Name = "_lblTop_3"
        Me._lblTop_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTop_3.Size = New System.Drawing.Size(22, 21)
        Me._lblTop_3.TabIndex = 138
        Me._lblTop_3.Text = "タ"
        '
        '_lblTop_4
        '
        Me._lblTop_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblTop_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTop_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblTop_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblTop_4.Location = New System.Drawing.Point(249, 61)
        Me._lblTop_4.Name = "_lblTop_4"
        Me._lblTop_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTop_4.Size = New System.Drawing.Size(22, 21)
        Me._lblTop_4.TabIndex = 137
        Me._lblTop_4.Text = "ナ"
        '
        '_lblTop_5
        '
        Me._lblTop_5.BackColor = System.Drawing.SystemColors.Control
        Me._lblTop_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTop_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblTop_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblTop_5.Location = New System.Drawing.Point(305, 61)
        Me._lblTop_5.Name = "_lblTop_5"
        Me._lblTop_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTop_5.Size = New System.Drawing.Size(22, 21)
        Me._lblTop_5.TabIndex = 136
        Me._lblTop_5.Text = "ハ"
        '
        '_lblTop_6
        '
        Me._lblTop_6.BackColor = System.Drawing.SystemColors.Control
        Me._lblTop_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTop_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblTop_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblTop_6.Location = New System.Drawing.Point(363, 61)
        Me._lblTop_6.Name = "_lblTop_6"
        Me._lblTop_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTop_6.Size = New System.Drawing.Size(22, 21)
        Me._lblTop_6.TabIndex = 135
        Me._lblTop_6.Text = "マ"
        '
        '_lblTop_7
        '
        Me._lblTop_7.BackColor = System.Drawing.SystemColors.Control
        Me._lblTop_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTop_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblTop_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblTop_7.Location = New System.Drawing.Point(419, 61)
        Me._lblTop_7.Name = "_lblTop_7"
        Me._lblTop_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTop_7.Size = New System.Drawing.Size(22, 21)
        Me._lblTop_7.TabIndex = 134
        Me._lblTop_7.Text = "ヤ"
        '
        '_lblTop_8
        '
        Me._lblTop_8.BackColor = System.Drawing.SystemColors.Control
        Me._lblTop_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTop_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblTop_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblTop_8.Location = New System.Drawing.Point(478, 61)
        Me._lblTop_8.Name = "_lblTop_8"
        Me._lblTop_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTop_8.Size = New System.Drawing.Size(22, 21)
        Me._lblTop_8.TabIndex = 133
        Me._lblTop_8.Text = "ラ"
        '
        '_lblTop_9
        '
        Me._lblTop_9.BackColor = System.Drawing.SystemColors.Control
        Me._lblTop_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTop_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblTop_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblTop_9.Location = New System.Drawing.Point(534, 61)
        Me._lblTop_9.Name = "_lblTop_9"
        Me._lblTop_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTop_9.Size = New System.Drawing.Size(22, 21)
        Me._lblTop_9.TabIndex = 132
        Me._lblTop_9.Text = "ワ"
        '
        '_cmdNo_h
        '
        Me._cmdNo_h.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._cmdNo_h.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNo_h.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmdNo_h.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNo_h.Location = New System.Drawing.Point(792, 259)
        Me._cmdNo_h.Name = "_cmdNo_h"
        Me._cmdNo_h.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNo_h.Size = New System.Drawing.Size(50, 50)
        Me._cmdNo_h.TabIndex = 142
        Me._cmdNo_h.Text = "-"
        Me._cmdNo_h.UseVisualStyleBackColor = False
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(824, 328)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(96, 38)
        Me.cmdCancel.TabIndex = 143
        Me.cmdCancel.Text = "ｷｬﾝｾﾙ"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'txtInput
        '
        Me.txtInput.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtInput.Location = New System.Drawing.Point(26, 13)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(391, 28)
        Me.txtInput.TabIndex = 144
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.Gold
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdOK.Location = New System.Drawing.Point(708, 328)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(107, 38)
        Me.cmdOK.TabIndex = 145
        Me.cmdOK.Text = "入力する"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'cmdMojiAllClear
        '
        Me.cmdMojiAllClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdMojiAllClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMojiAllClear.Enabled = False
        Me.cmdMojiAllClear.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdMojiAllClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMojiAllClear.Location = New System.Drawing.Point(521, 11)
        Me.cmdMojiAllClear.Name = "cmdMojiAllClear"
        Me.cmdMojiAllClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMojiAllClear.Size = New System.Drawing.Size(70, 32)
        Me.cmdMojiAllClear.TabIndex = 147
        Me.cmdMojiAllClear.Text = "<<"
        Me.cmdMojiAllClear.UseVisualStyleBackColor = False
        '
        'cmdMojiClear
        '
        Me.cmdMojiClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdMojiClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMojiClear.Enabled = False
        Me.cmdMojiClear.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdMojiClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMojiClear.Location = New System.Drawing.Point(436, 11)
        Me.cmdMojiClear.Name = "cmdMojiClear"
        Me.cmdMojiClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMojiClear.Size = New System.Drawing.Size(70, 32)
        Me.cmdMojiClear.TabIndex = 146
        Me.cmdMojiClear.Text = "<"
        Me.cmdMojiClear.UseVisualStyleBackColor = False
        '
        'frmKeyboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(944, 381)
        Me.Controls.Add(Me.cmdMojiAllClear)
        Me.Controls.Add(Me.cmdMojiClear)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.txtInput)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me._cmdNo_h)
        Me.Controls.Add(Me._cmd50_168)
        Me.Controls.Add(Me._cmd50_177)
        Me.Controls.Add(Me._cmd50_178)
        Me.Controls.Add(Me._cmd50_179)
        Me.Controls.Add(Me._cmd50_180)
        Me.Controls.Add(Me._cmd50_181)
        Me.Controls.Add(Me._cmd50_182)
        Me.Controls.Add(Me._cmd50_183)
        Me.Controls.Add(Me._cmd50_184)
        Me.Controls.Add(Me._cmd50_186)
        Me.Controls.Add(Me._cmd50_187)
        Me.Controls.Add(Me._cmd50_188)
        Me.Controls.Add(Me._cmd50_189)
        Me.Controls.Add(Me._cmd50_190)
        Me.Controls.Add(Me._cmd50_191)
        Me.Controls.Add(Me._cmd50_192)
        Me.Controls.Add(Me._cmd50_193)
        Me.Controls.Add(Me._cmd50_194)
        Me.Controls.Add(Me._cmd50_195)
        Me.Controls.Add(Me._cmd50_196)
        Me.Controls.Add(Me._cmd50_197)
        Me.Controls.Add(Me._cmd50_198)
        Me.Controls.Add(Me._cmd50_199)
        Me.Controls.Add(Me._cmd50_200)
        Me.Controls.Add(Me._cmd50_201)
        Me.Controls.Add(Me._cmd50_202)
        Me.Controls.Add(Me._cmd50_203)
        Me.Controls.Add(Me._cmd50_204)
        Me.Controls.Add(Me._cmd50_205)
        Me.Controls.Add(Me._cmd50_206)
        Me.Controls.Add(Me._cmd50_207)
        Me.Controls.Add(Me._cmd50_208)
        Me.Controls.Add(Me._cmd50_209)
        Me.Controls.Add(Me._cmd50_210)
        Me.Controls.Add(Me._cmd50_211)
        Me.Controls.Add(Me._cmd50_212)
        Me.Controls.Add(Me._cmd50_213)
        Me.Controls.Add(Me._cmd50_214)
        Me.Controls.Add(Me._cmd50_215)
        Me.Controls.Add(Me._cmd50_216)
        Me.Controls.Add(Me._cmd50_217)
        Me.Controls.Add(Me._cmd50_218)
        Me.Controls.Add(Me._cmd50_219)
        Me.Controls.Add(Me._cmd50_220)
        Me.Controls.Add(Me._cmd50_221)
        Me.Controls.Add(Me._cmd50_222)
        Me.Controls.Add(Me._cmd50_223)
        Me.Controls.Add(Me._cmd50_166)
        Me.Controls.Add(Me._cmd50_185)
        Me.Controls.Add(Me._cmd50_169)
        Me.Controls.Add(Me._cmd50_171)
        Me.Controls.Add(Me._cmd50_170)
        Me.Controls.Add(Me._cmd50_167)
        Me.Controls.Add(Me._cmd50_174)
        Me.Controls.Add(Me._cmd50_175)
        Me.Controls.Add(Me._cmd50_173)
        Me.Controls.Add(Me._cmd50_172)
        Me.Controls.Add(Me._cmd50_176)
        Me.Controls.Add(Me._lblTop_0)
        Me.Controls.Add(Me._lblTop_1)
        Me.Controls.Add(Me._lblTop_2)
        Me.Controls.Add(Me._lblTop_3)
        Me.Controls.Add(Me._lblTop_4)
        Me.Controls.Add(Me._lblTop_5)
        Me.Controls.Add(Me._lblTop_6)
        Me.Controls.Add(Me._lblTop_7)
        Me.Controls.Add(Me._lblTop_8)
        Me.Controls.Add(Me._lblTop_9)
        Me.Controls.Add(Me._cmdNo_0)
        Me.Controls.Add(Me._cmdNo_9)
        Me.Controls.Add(Me._cmdNo_8)
        Me.Controls.Add(Me._cmdNo_7)
        Me.Controls.Add(Me._cmdNo_6)
        Me.Controls.Add(Me._cmdNo_4)
        Me.Controls.Add(Me._cmdNo_5)
        Me.Controls.Add(Me._cmdNo_3)
        Me.Controls.Add(Me._cmdNo_2)
        Me.Controls.Add(Me._cmdNo_1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKeyboard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "入力ボード"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Public WithEvents _cmd50_168 As System.Windows.Forms.Button
    Public WithEvents _cmd50_177 As System.Windows.Forms.Button
    Public WithEvents _cmd50_178 As System.Windows.Forms.Button
    Public WithEvents _cmd50_179 As System.Windows.Forms.Button
    Public WithEvents _cmd50_180 As System.Windows.Forms.Button
    Public WithEvents _cmd50_181 As System.Windows.Forms.Button
    Public WithEvents _cmd50_182 As System.Windows.Forms.Button
    Public WithEvents _cmd50_183 As System.Windows.Forms.Button
    Public WithEvents _cmd50_184 As System.Windows.Forms.Button
    Public WithEvents _cmd50_186 As System.Windows.Forms.Button
    Public WithEvents _cmd50_187 As System.Windows.Forms.Button
    Public WithEvents _cmd50_188 As System.Windows.Forms.Button
    Public WithEvents _cmd50_189 As System.Windows.Forms.Button
    Public WithEvents _cmd50_190 As System.Windows.Forms.Button
    Public WithEvents _cmd50_191 As System.Windows.Forms.Button
    Public WithEvents _cmd50_192 As System.Windows.Forms.Button
    Public WithEvents _cmd50_193 As System.Windows.Forms.Button
    Public WithEvents _cmd50_194 As System.Windows.Forms.Button
    Public WithEvents _cmd50_195 As System.Windows.Forms.Button
    Public WithEvents _cmd50_196 As System.Windows.Forms.Button
    Public WithEvents _cmd50_197 As System.Windows.Forms.Button
    Public WithEvents _cmd50_198 As System.Windows.Forms.Button
    Public WithEvents _cmd50_199 As System.Windows.Forms.Button
    Public WithEvents _cmd50_200 As System.Windows.Forms.Button
    Public WithEvents _cmd50_201 As System.Windows.Forms.Button
    Public WithEvents _cmd50_202 As System.Windows.Forms.Button
    Public WithEvents _cmd50_203 As System.Windows.Forms.Button
    Public WithEvents _cmd50_204 As System.Windows.Forms.Button
    Public WithEvents _cmd50_205 As System.Windows.Forms.Button
    Public WithEvents _cmd50_206 As System.Windows.Forms.Button
    Public WithEvents _cmd50_207 As System.Windows.Forms.Button
    Public WithEvents _cmd50_208 As System.Windows.Forms.Button
    Public WithEvents _cmd50_209 As System.Windows.Forms.Button
    Public WithEvents _cmd50_210 As System.Windows.Forms.Button
    Public WithEvents _cmd50_211 As System.Windows.Forms.Button
    Public WithEvents _cmd50_212 As System.Windows.Forms.Button
    Public WithEvents _cmd50_213 As System.Windows.Forms.Button
    Public WithEvents _cmd50_214 As System.Windows.Forms.Button
    Public WithEvents _cmd50_215 As System.Windows.Forms.Button
    Public WithEvents _cmd50_216 As System.Windows.Forms.Button
    Public WithEvents _cmd50_217 As System.Windows.Forms.Button
    Public WithEvents _cmd50_218 As System.Windows.Forms.Button
    Public WithEvents _cmd50_219 As System.Windows.Forms.Button
    Public WithEvents _cmd50_220 As System.Windows.Forms.Button
    Public WithEvents _cmd50_221 As System.Windows.Forms.Button
    Public WithEvents _cmd50_222 As System.Windows.Forms.Button
    Public WithEvents _cmd50_223 As System.Windows.Forms.Button
    Public WithEvents _cmd50_166 As System.Windows.Forms.Button
    Public WithEvents _cmd50_185 As System.Windows.Forms.Button
    Public WithEvents _cmd50_169 As System.Windows.Forms.Button
    Public WithEvents _cmd50_171 As System.Windows.Forms.Button
    Public WithEvents _cmd50_170 As System.Windows.Forms.Button
    Public WithEvents _cmd50_167 As System.Windows.Forms.Button
    Public WithEvents _cmd50_174 As System.Windows.Forms.Button
    Public WithEvents _cmd50_175 As System.Windows.Forms.Button
    Public WithEvents _cmd50_173 As System.Windows.Forms.Button
    Public WithEvents _cmd50_172 As System.Windows.Forms.Button
    Public WithEvents _cmd50_176 As System.Windows.Forms.Button
    Public WithEvents _lblTop_0 As System.Windows.Forms.Label
    Public WithEvents _lblTop_1 As System.Windows.Forms.Label
    Public WithEvents _lblTop_2 As System.Windows.Forms.Label
    Public WithEvents _lblTop_3 As System.Windows.Forms.Label
    Public WithEvents _lblTop_4 As System.Windows.Forms.Label
    Public WithEvents _lblTop_5 As System.Windows.Forms.Label
    Public WithEvents _lblTop_6 As System.Windows.Forms.Label
    Public WithEvents _lblTop_7 As System.Windows.Forms.Label
    Public WithEvents _lblTop_8 As System.Windows.Forms.Label
    Public WithEvents _lblTop_9 As System.Windows.Forms.Label
    Public WithEvents _cmdNo_h As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents cmdMojiAllClear As System.Windows.Forms.Button
    Public WithEvents cmdMojiClear As System.Windows.Forms.Button
End Class
