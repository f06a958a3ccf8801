Option Explicit On

Imports VB = Microsoft.VisualBasic
''' <summary>
''' Splash form whose only shown behaviour is filling the version label when it loads.
''' </summary>
Friend Class frmSplash_t
	Inherits System.Windows.Forms.Form
	Private Declare Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" (ByVal RootPathName As String, ByVal VolumeName As String, ByVal VolumeNameSize As Integer, ByRef SerialNumber As Integer, ByRef MaxFileLen As Integer, ByRef FileSystemFlags As Integer, ByVal FileSystemName As String, ByVal FileSystemNameSize As Integer) As Integer
	
	Private Sub frmSplash_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		'========================================================================================
		'   機能：スプラッシュフォームロード
		'========================================================================================
		
		'VERSION情報を表示
		lblVersion.Text = "Ver. " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build
		
	End Sub
End Class
