' Declares the per-instance fields of a Windows Forms form that its other partial-class code reads
' and sets.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmOrderChange_t
	Inherits System.Windows.Forms.Form
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Short fields start at 0 and String fields at Nothing until assigned.
	''' </summary>
	Dim shtGroup As Short
	Dim shtMotoNum As Short
	Dim shtBoardIdx As Short
	Dim strMenu As String
	Dim strMoney As String
	Dim strItemNo As String
	Dim shtPanelNo As Short
	'未保存の変更あり (閉じるときの保存確認)
	Dim blnChange As Boolean
	
	''' <summary>
	''' None of these lists, arrays or sorters is initialized here, so each stays Nothing until
	''' other code assigns it.
	''' </summary>
	Dim _cmd50 As List(Of Button)
	Dim _cmdMenu As List(Of Button)
	Dim _cmdMenu50 As List(Of Button)
	Dim strBoardItemNo() As String
	Dim str50ItemNo() As String
	Private listViewItemSorter As ListViewItemComparer
	Private listViewItemSorter2 As ListViewItemComparer
End Class
