Imports System.Collections.Generic

Partial Friend Class frmOrderChange_t
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        _cmd50 = New List(Of System.Windows.Forms.Button)()
        _cmdMenu = New List(Of System.Windows.Forms.Button)()
        _cmdMenu50 = New List(Of System.Windows.Forms.Button)()
        strBoardItemNo = New String(120) {}
        str50ItemNo = New String(20) {}
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents txtItemNo As System.Windows.Forms.TextBox
    Public WithEvents cmdNoGo As System.Windows.Forms.Button
    Public WithEvents chkPoi As System.Windows.Forms.CheckBox
    Public WithEvents chkKake As System.Windows.Forms.CheckBox
    Public WithEvents _cmdMai_0 As System.Windows.Forms.Button
    Public WithEvents _cmdMai_1 As System.Windows.Forms.Button
    Public WithEvents cmdWari As System.Windows.Forms.Button
    Public WithEvents cmdPoi As System.Windows.Forms.Button
    Public WithEvents cmdHai As System.Windows.Forms.Button
    Public WithEvents txtHai As System.Windows.Forms.TextBox
    Public WithEvents chkTime As System.Windows.Forms.CheckBox
    Public WithEvents cboSitei As System.Windows.Forms.ComboBox
    Public WithEvents cboStaff As System.Windows.Forms.ComboBox
    Public WithEvents lblTotal As System.Windows.Forms.Label
    Public WithEvents lblWari As System.Windows.Forms.Label
    Public WithEvents _lblKei_12 As System.Windows.Forms.Label
    Public WithEvents _lblKei_1 As System.Windows.Forms.Label
    Public WithEvents _lblKei_3 As System.Windows.Forms.Label
    Public WithEvents lblNum As System.Windows.Forms.Label
    Public WithEvents _lblKei_0 As System.Windows.Forms.Label
    Public WithEvents _lblKei_2 As System.Windows.Forms.Label
    Public WithEvents lblTax As System.Windows.Forms.Label
    Public WithEvents lblSyo As System.Windows.Forms.Label
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents lblWariKin As System.Windows.Forms.Label
    Public WithEvents _lblPoi_1 As System.Windows.Forms.Label
    Public WithEvents _lblKei_11 As System.Windows.Forms.Label
    Public WithEvents _lblKei_9 As System.Windows.Forms.Label
    Public WithEvents _lblKei_10 As System.Windows.Forms.Label
    Public WithEvents _lblKei_7 As System.Windows.Forms.Label
    Public WithEvents _lblKei_8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents _lblPoi_0 As System.Windows.Forms.Label
    Public WithEvents cmdAdd As System.Windows.Forms.Button
    Public WithEvents cmdNumChange As System.Windows.Forms.Button
    Public WithEvents cmdReset As System.Windows.Forms.Button
    Public WithEvents cmdDel As System.Windows.Forms.Button
    Public WithEvents cmdMenuSet As System.Windows.Forms.Button
    Public WithEvents cmdMojiAllClear As System.Windows.Forms.Button
    Public WithEvents txtMojiSearch As System.Windows.Forms.TextBox
    Public WithEvents cmdMojiClear As System.Windows.Forms.Button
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
    Public WithEvents pic50 As System.Windows.Forms.Panel
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents lblOtu As System.Windows.Forms.Label
End Class
