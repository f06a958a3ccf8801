<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmMenuSet
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabSet = New System.Windows.Forms.TabControl
        Me.tpMenu = New System.Windows.Forms.TabPage
        Me.tpBoard = New System.Windows.Forms.TabPage
        Me.tpTitle = New System.Windows.Forms.TabPage
        Me.dgvMenu = New System.Windows.Forms.DataGridView
        Me.dgvBoard = New System.Windows.Forms.DataGridView
        Me.dgvTitle = New System.Windows.Forms.DataGridView
        Me.cboTab = New System.Windows.Forms.ComboBox
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.tabSet.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabSet
        '
        Me.tabSet.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabSet.Controls.Add(Me.tpMenu)
        Me.tabSet.Controls.Add(Me.tpBoard)
        Me.tabSet.Controls.Add(Me.tpTitle)
        Me.tabSet.Location = New System.Drawing.Point(8, 8)
        Me.tabSet.Name = "tabSet"
        Me.tabSet.Size = New System.Drawing.Size(776, 500)
        '
        'tpMenu
        '
        Me.tpMenu.Controls.Add(Me.dgvMenu)
        Me.tpMenu.Name = "tpMenu"
        Me.tpMenu.Text = "商品"
        '
        'tpBoard
        '
        Me.tpBoard.Controls.Add(Me.dgvBoard)
        Me.tpBoard.Controls.Add(Me.cboTab)
        Me.tpBoard.Name = "tpBoard"
        Me.tpBoard.Text = "メニューボード"
        '
        'tpTitle
        '
        Me.tpTitle.Controls.Add(Me.dgvTitle)
        Me.tpTitle.Name = "tpTitle"
        Me.tpTitle.Text = "タブ名"
        '
        'dgvMenu
        '
        Me.dgvMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMenu.Name = "dgvMenu"
        '
        'cboTab
        '
        Me.cboTab.Dock = System.Windows.Forms.DockStyle.Top
        Me.cboTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTab.Name = "cboTab"
        '
        'dgvBoard
        '
        Me.dgvBoard.AllowUserToAddRows = False
        Me.dgvBoard.AllowUserToDeleteRows = False
        Me.dgvBoard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvBoard.Name = "dgvBoard"
        '
        'dgvTitle
        '
        Me.dgvTitle.AllowUserToAddRows = False
        Me.dgvTitle.AllowUserToDeleteRows = False
        Me.dgvTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTitle.Name = "dgvTitle"
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(568, 516)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(104, 36)
        Me.cmdOK.Text = "登録"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(680, 516)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(104, 36)
        Me.cmdCancel.Text = "閉じる"
        '
        'frmMenuSet
        '
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(792, 560)
        Me.Controls.Add(Me.tabSet)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MinimizeBox = False
        Me.Name = "frmMenuSet"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "メニューの設定"
        Me.tabSet.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents tabSet As System.Windows.Forms.TabControl
    Friend WithEvents tpMenu As System.Windows.Forms.TabPage
    Friend WithEvents tpBoard As System.Windows.Forms.TabPage
    Friend WithEvents tpTitle As System.Windows.Forms.TabPage
    Friend WithEvents dgvMenu As System.Windows.Forms.DataGridView
    Friend WithEvents dgvBoard As System.Windows.Forms.DataGridView
    Friend WithEvents dgvTitle As System.Windows.Forms.DataGridView
    Friend WithEvents cboTab As System.Windows.Forms.ComboBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
