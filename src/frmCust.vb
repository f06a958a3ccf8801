' Declares a Windows Forms dialog's controls as public WithEvents fields, plus two Boolean flags
' and a button list. The constructor builds the form through InitializeComponent, and Dispose
' releases the designer's component container before the base form. WithEvents lets other parts of
' this partial class attach handlers to these fields with Handles clauses.
Imports System.Security.Cryptography
Imports System.Web
Imports System.ComponentModel
Imports Deliclient.IMEComp

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmCust
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base Form must be constructed before InitializeComponent adds controls to it.
        MyBase.New()
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call, so managed objects are released
        ' only then and not during finalization.
        If Disposing Then
            ' The container can be Nothing when no container-owned components were created, so it
            ' is checked before use.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths so the form's own resources are always released.
        MyBase.Dispose(Disposing)
    End Sub
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can bind to this tooltip's events.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents cmdMap As System.Windows.Forms.Button
    ''' <summary>
    ''' The indexed names _cmdOk_0 and _cmdOk_1 sit beside the _cmdOk list declared below.
    ''' </summary>
    Public WithEvents _cmdOk_1 As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents _cmdOk_0 As System.Windows.Forms.Button
    Public WithEvents lblDouki As System.Windows.Forms.Label
    Public WithEvents lblBuilding As System.Windows.Forms.Label
    Public WithEvents lblBanchi As System.Windows.Forms.Label
    Public WithEvents lblShiku As System.Windows.Forms.Label
    Public WithEvents lblZip As System.Windows.Forms.Label
    Public WithEvents lblNameKana As System.Windows.Forms.Label
    Public WithEvents lblTel As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents lblIDLabel As System.Windows.Forms.Label
    Public WithEvents lblID As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents lblAge As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents _lblUnit_1 As System.Windows.Forms.Label
    Public WithEvents _lblUnit_2 As System.Windows.Forms.Label
    Public WithEvents lblPoi As System.Windows.Forms.Label
    Public WithEvents txtTel As System.Windows.Forms.TextBox
    Public WithEvents cboDouki As System.Windows.Forms.ComboBox
    Public WithEvents txtBuilding As System.Windows.Forms.TextBox
    Public WithEvents txtBanchi As System.Windows.Forms.TextBox
    Public WithEvents sstMain As System.Windows.Forms.TabControl
    Public WithEvents dtpBirth As System.Windows.Forms.DateTimePicker
    Public WithEvents btnPaste As System.Windows.Forms.Button
    Public WithEvents btnSet As System.Windows.Forms.Button
    Public WithEvents btnWindow As System.Windows.Forms.Button
    Public WithEvents btnDel As System.Windows.Forms.Button
    Public WithEvents btnCopy As System.Windows.Forms.Button
    Public WithEvents Frame2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The three _optSex buttons are indexed 0 to 2.
    ''' </summary>
    Public WithEvents _optSex_2 As System.Windows.Forms.RadioButton
    Public WithEvents _optSex_1 As System.Windows.Forms.RadioButton
    Public WithEvents _optSex_0 As System.Windows.Forms.RadioButton
    Public WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Public WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents dgvSales As System.Windows.Forms.DataGridView
    Public WithEvents dgvDM As System.Windows.Forms.DataGridView
    Public WithEvents txtAttr As System.Windows.Forms.TextBox
    Public WithEvents lblAttr As System.Windows.Forms.Label
    ''' <summary>
    ''' Furigana comes from the Deliclient.IMEComp namespace imported at the top of the file.
    ''' </summary>
    Public WithEvents clsTextBox1Furi As Deliclient.IMEComp.Furigana
#End Region
    ''' <summary>
    ''' Dim at class level makes these fields Private, and both start False.
    ''' </summary>
    Dim blnPicChange As Boolean
    Dim blnPicDraw As Boolean
    ''' <summary>
    ''' The list is created when fields initialize, before the constructor body runs, and it starts
    ''' empty.
    ''' </summary>
    Private _cmdOk As New List(Of Button)
#Region " ﾌｫｰﾑの動作 "

#End Region


End Class
