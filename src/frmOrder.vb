' Declares part of a designer-marked order form with a tooltip, ten tab pages bound for events,
' and private text and small-number fields; Option Strict Off permits late binding and implicit
' narrowing conversions.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmOrder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets methods on this form with Handles clauses respond to each tab page's events.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage

#Region "プロパティ・フィールド"
    Dim strSiteiSet As String                                     ' 指定したテーブル番号を求める
    ''' <summary>
    ''' A Short holds only -32768 to 32767, so assigning a larger value overflows.
    ''' </summary>
    Dim shtMotoNum As Short
    Dim strMenu As String                                       ' メニューを編集
    ''' <summary>
    ''' The amount is kept as text, so numeric use relies on conversions that Option Strict Off
    ''' allows implicitly.
    ''' </summary>
    Dim strMoney As String
    Dim strItemNo As String                                      ' 品番
    Dim shtPanelNo As Short                                       ' パネル番号

#End Region
End Class
