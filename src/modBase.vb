''' <summary>
''' Derives a three-digit string from the volume serial of the drive the executable runs from. It
''' calls the Windows GetVolumeInformation function with zero-sized name buffers, so only the serial
''' is read.
''' </summary>
Module modBase

    Private Declare Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" (ByVal RootPathName As String, ByVal VolumeName As String, ByVal VolumeNameSize As Integer, ByRef SerialNumber As Integer, ByRef MaxFileLen As Integer, ByRef FileSystemFlags As Integer, ByVal FileSystemName As String, ByVal FileSystemNameSize As Integer) As Integer

    Public Function GetSerialNumber() As String
        Dim VSerialNumber As Integer
        Dim VMaxFileLength As Integer
        Dim VFileSystemFlags As Integer
        Dim VRoot As String
        Dim VVolumeName As String = Nothing
        Dim VFileSystemName As String = Nothing

        VRoot = Left(Application.ExecutablePath, 3)

        Call GetVolumeInformation(VRoot, VVolumeName, 0, VSerialNumber, VMaxFileLength, VFileSystemFlags, VFileSystemName, 0)

        ' Subtracts the serial's last three digits from 1000, so a serial ending in 789 gives
        ' "211".
        Return Format(1000 - Right(CStr(VSerialNumber), 3), "000")

    End Function

End Module
