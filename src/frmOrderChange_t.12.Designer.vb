Partial Class frmOrderChange_t
    Inherits System.Windows.Forms.Form

#Region "Windows 窗体设计器生成的代码 "
    Public WithEvents _cmdMenu_111 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_101 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_91 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_96 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_81 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_86 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_71 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_76 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_61 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_66 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_51 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_56 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_41 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_46 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_31 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_36 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_21 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_26 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_11 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_12 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_13 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_14 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_15 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_20 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_19 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_18 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_17 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_16 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_6 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_7 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_8 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_9 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_10 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_5 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_4 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_3 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_2 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_1 As System.Windows.Forms.Button
    Public WithEvents cmdGo As System.Windows.Forms.Button
#End Region 
End Class
