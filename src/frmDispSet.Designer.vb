<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDispSet
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents cboUse As System.Windows.Forms.ComboBox
    Friend WithEvents cboKiki As System.Windows.Forms.ComboBox
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents txtAT As System.Windows.Forms.TextBox
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents btnPath As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cboUse = New System.Windows.Forms.ComboBox
        Me.cboKiki = New System.Windows.Forms.ComboBox
        Me.txtPort = New System.Windows.Forms.TextBox
        Me.txtAT = New System.Windows.Forms.TextBox
        Me.txtPath = New System.Windows.Forms.TextBox
        Me.btnPath = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.SuspendLayout()
        Dim captions() As String = {"CTIの使用", "機器", "COMポート", "ATコマンド", "参照フォルダ"}
        For i As Integer = 0 To 4
            Dim lbl As New System.Windows.Forms.Label
            lbl.Text = captions(i)
            lbl.Location = New System.Drawing.Point(12, 15 + i * 32)
            lbl.Size = New System.Drawing.Size(100, 20)
            Me.Controls.Add(lbl)
        Next
        Me.cboUse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUse.Items.AddRange(New Object() {"使わない", "シリアル (モデム・NDA)", "フォルダ (cti.dat)"})
        Me.cboUse.Location = New System.Drawing.Point(120, 12)
        Me.cboUse.Size = New System.Drawing.Size(220, 20)
        Me.cboKiki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKiki.Items.AddRange(New Object() {"モデム (ATコマンド)", "NDAアダプタ"})
        Me.cboKiki.Location = New System.Drawing.Point(120, 44)
        Me.cboKiki.Size = New System.Drawing.Size(220, 20)
        Me.txtPort.Location = New System.Drawing.Point(120, 76)
        Me.txtPort.Size = New System.Drawing.Size(60, 19)
        Me.txtAT.Location = New System.Drawing.Point(120, 108)
        Me.txtAT.Size = New System.Drawing.Size(220, 19)
        Me.txtPath.Location = New System.Drawing.Point(120, 140)
        Me.txtPath.Size = New System.Drawing.Size(190, 19)
        Me.btnPath.Location = New System.Drawing.Point(314, 138)
        Me.btnPath.Size = New System.Drawing.Size(26, 23)
        Me.btnPath.Text = "..."
        Me.btnOK.Location = New System.Drawing.Point(184, 180)
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.Text = "OK"
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(265, 180)
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(354, 219)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.cboUse, Me.cboKiki, Me.txtPort, Me.txtAT, Me.txtPath, Me.btnPath, Me.btnOK, Me.btnCancel})
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDispSet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "CTI設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
