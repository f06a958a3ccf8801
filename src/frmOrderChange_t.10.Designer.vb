Imports Microsoft.VisualBasic.CompilerServices

Partial Friend Class frmOrderChange_t
    Inherits System.Windows.Forms.Form

    Public WithEvents _cmdMenu50_17 As System.Windows.Forms.Button
    Public WithEvents cmdChange As System.Windows.Forms.Button
    Public WithEvents picFrame As System.Windows.Forms.Panel
    Friend WithEvents tabM As System.Windows.Forms.TabControl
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
    Public WithEvents vsbMain As System.Windows.Forms.VScrollBar
    Public WithEvents picDraw As System.Windows.Forms.Panel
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
    Public WithEvents _cmdMenu_97 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_98 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_99 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_100 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_95 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_94 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_93 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_92 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_62 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_63 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_64 As System.Windows.Forms.Button
    Public WithEvents _cmdMenu_65 As System.Windows.Forms.Button
End Class
