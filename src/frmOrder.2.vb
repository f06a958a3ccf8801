' Partial code for the order form, which opens as a child window inside frmMDI. It declares empty
' button lists, fixed-size item-number string arrays, and the form's public WithEvents controls:
' number buttons, text and label controls, a scroll bar, and many numbered menu buttons. The
' constructor builds the controls and then attaches the form to its parent. Dispose releases the
' designer's component container before handing off to the base form.
Option Strict Off
Option Explicit On
Imports System.Collections.Generic
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting

Partial Friend Class frmOrder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All three lists are created empty when the form is constructed.
    ''' </summary>
    Private _cmd50 As New List(Of System.Windows.Forms.Button)
    Private _cmdMenu As New List(Of System.Windows.Forms.Button)
    Private _cmdMenu50 As New List(Of System.Windows.Forms.Button)
    ''' <summary>
    ''' A VB array bound is the last index, so this array holds 121 slots (0 to 120), matching the
    ''' highest _cmdMenu suffix declared below; str50ItemNo holds 21 (0 to 20).
    ''' </summary>
    Private strBoardItemNo(120) As String
    Private str50ItemNo(20) As String

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        MdiParent = frmMDI
        ' frmMDI is used through its default form instance; setting MdiParent before Show places
        ' this form inside that parent's client area.
        frmMDI.Show()
    End Sub

	'Form Overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Managed components are released only when Disposing is True; on the finalizer path only
		' the base call runs.
		If Disposing Then
			If components IsNot Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs on both paths, so the form's own handle is always released.
		MyBase.Dispose(Disposing)
	End Sub

    Public WithEvents cmdClear As System.Windows.Forms.Button
    Public WithEvents cmdAllClear As System.Windows.Forms.Button
	Public WithEvents _cmdNo_10 As System.Windows.Forms.Button
	Public WithEvents _cmdNo_1 As System.Windows.Forms.Button
	Public WithEvents _cmdNo_2 As System.Windows.Forms.Button
	Public WithEvents _cmdNo_3 As System.Windows.Forms.Button
	Public WithEvents _cmdNo_7 As System.Windows.Forms.Button
	Public WithEvents _cmdNo_0 As System.Windows.Forms.Button
	Public WithEvents _cmdNo_8 As System.Windows.Forms.Button
	Public WithEvents _cmdNo_6 As System.Windows.Forms.Button
	Public WithEvents _cmdNo_5 As System.Windows.Forms.Button
	Public WithEvents _cmdNo_9 As System.Windows.Forms.Button
	Public WithEvents _cmdNo_4 As System.Windows.Forms.Button
    Public WithEvents txtItemNo As System.Windows.Forms.TextBox
    Public WithEvents cmdNoGo As System.Windows.Forms.Button
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents picNo As System.Windows.Forms.Panel
	Public WithEvents _cmdMai_1 As System.Windows.Forms.Button
	Public WithEvents _cmdMai_0 As System.Windows.Forms.Button
	Public WithEvents vsbMain As System.Windows.Forms.VScrollBar
	''' <summary>
	''' The _cmdMenu suffixes are not contiguous (85 then 87, 105 then 107), so code that looks
	''' these buttons up by number cannot assume every index has a field.
	''' </summary>
	Public WithEvents _cmdMenu_102 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_103 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_104 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_105 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_110 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_109 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_108 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_107 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_117 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_118 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_119 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_120 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_115 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_114 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_113 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_112 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_82 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_83 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_84 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_85 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_90 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_89 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_88 As System.Windows.Forms.Button
	Public WithEvents _cmdMenu_87 As System.Windows.Forms.Button
End Class
