<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettei
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents _cmdOk_1 As System.Windows.Forms.Button
    Public WithEvents _cmdOk_0 As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents _optOrder_1 As System.Windows.Forms.RadioButton
    Public WithEvents _optOrder_0 As System.Windows.Forms.RadioButton
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents _optMenu_0 As System.Windows.Forms.RadioButton
    Public WithEvents _optMenu_1 As System.Windows.Forms.RadioButton
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents cboSort As System.Windows.Forms.ComboBox
    Public WithEvents _optSort_1 As System.Windows.Forms.RadioButton
    Public WithEvents _optSort_0 As System.Windows.Forms.RadioButton
    Public WithEvents Frame12 As System.Windows.Forms.GroupBox
    Public WithEvents _optDmenu_1 As System.Windows.Forms.RadioButton
    Public WithEvents _optDmenu_0 As System.Windows.Forms.RadioButton
    Public WithEvents Frame13 As System.Windows.Forms.GroupBox
    Public WithEvents _sstSettei_TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents udnCopy0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents udnCopy1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents upnMemo As System.Windows.Forms.NumericUpDown
    Friend WithEvents udnY As System.Windows.Forms.NumericUpDown
    Friend WithEvents udnX As System.Windows.Forms.NumericUpDown
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents optHasu_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optHasu_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optHasu_0 As System.Windows.Forms.RadioButton
    Friend WithEvents _sstSettei_TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtEtc As System.Windows.Forms.TextBox
#End Region 
    Private _cmdOk As New System.Collections.Generic.List(Of System.Windows.Forms.Button)
    Private HelpProv As New System.Windows.Forms.HelpProvider
    Private shtOrder As Short
    Private shtMenu As Short
    Private shtShinko As Short
    Private shtPrint As Short
    Private shtNohin As Short
    Private shtSort As Short
    Private shtDMenu As Short
    Private shtShopPri As Short
    Private shtReceipt As Short
    Private shtRegi As Short
    Private strRegiSet(3) As String
    Private shtHasu As Short
    Private shtFig As Short
End Class
