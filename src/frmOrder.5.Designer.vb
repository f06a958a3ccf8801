Partial Class frmOrder
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

    Public WithEvents _lblKei_0 As System.Windows.Forms.Label
    Public WithEvents _lblKei_2 As System.Windows.Forms.Label
    Public WithEvents lblTax As System.Windows.Forms.Label
    Public WithEvents lblSyo As System.Windows.Forms.Label
    Public WithEvents fraKei As System.Windows.Forms.GroupBox
    Public WithEvents _lsvMenu_ColumnHeader_1 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lsvMenu_ColumnHeader_2 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lsvMenu_ColumnHeader_3 As System.Windows.Forms.ColumnHeader
    Public WithEvents lsvMenu As System.Windows.Forms.ListView
    Public WithEvents _cmdMenu50_0 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_9 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_1 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_10 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_2 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_11 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_3 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_12 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_4 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_13 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_5 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_14 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_6 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_15 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_7 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_16 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_8 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu50_17 As System.Windows.Forms.Button
    Public WithEvents picDraw50 As System.Windows.Forms.Panel
#End Region
End Class
