' Stand-in for POS for .NET (Microsoft.PointOfService), which can't be had here.
' Only the members the program calls. A device is a plain text file: what the line display
' shows and what the cash drawer does is written to <POS_DEVICE_DIR or temp>\<logical name>.txt.
Namespace Microsoft.PointOfService

    Public Enum DeviceType
        LineDisplay
        CashDrawer
    End Enum

    Public Enum PowerReporting
        None
        Standard
    End Enum

    Public Enum PowerNotification
        Enabled
    End Enum

    Public Enum DisplayMarqueeFormat
        Walk
    End Enum

    Public Enum DisplayMarqueeType
        Left
        Init
    End Enum

    Public Enum DisplayTextMode
        Normal
    End Enum

    Public Class PosControlException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class DeviceInfo
        Public ReadOnly Type As DeviceType
        Public ReadOnly LogicalName As String
        Friend Sub New(ByVal t As DeviceType, ByVal name As String)
            Type = t
            LogicalName = name
        End Sub
    End Class

    Public Class PosExplorer
        Public Function GetDevice(ByVal type As DeviceType, ByVal logicalName As String) As DeviceInfo
            Return New DeviceInfo(type, logicalName)
        End Function

        Public Function CreateInstance(ByVal device As DeviceInfo) As PosCommon
            If device.Type = DeviceType.CashDrawer Then Return New CashDrawer(device.LogicalName)
            Return New LineDisplay(device.LogicalName)
        End Function
    End Class

    ''' <summary>Open/Claim/Enable/Release/Close of every device; claims are exclusive per logical name.</summary>
    Public MustInherit Class PosCommon
        Private Shared ReadOnly Claimed As New List(Of String)
        Private ReadOnly strName As String
        Private blnOpen As Boolean
        Private blnClaimed As Boolean
        Private blnEnabled As Boolean
        Public PowerNotify As PowerNotification

        Protected Sub New(ByVal name As String)
            strName = name
        End Sub

        Public ReadOnly Property CapPowerReporting As PowerReporting
            Get
                ' Always Standard in this stub; in POS for .NET the service object reports the
                ' device's own capability.
                Return PowerReporting.Standard
            End Get
        End Property

        Public Sub Open()
            blnOpen = True
            Record("Open")
        End Sub

        Public Sub Claim(ByVal timeout As Integer)
            SyncLock Claimed
                ' The timeout is ignored here and a claim held elsewhere fails at once, whereas
                ' POS for .NET waits up to timeout milliseconds for that claim to be released.
                If Not blnOpen OrElse Claimed.Contains(strName) Then Throw New PosControlException("Claim failed: " & strName)
                Claimed.Add(strName)
            End SyncLock
            blnClaimed = True
        End Sub

        Public Property DeviceEnabled As Boolean
            Get
                Return blnEnabled
            End Get
            Set(ByVal value As Boolean)
                If value AndAlso Not blnClaimed Then Throw New PosControlException("Not claimed: " & strName)
                blnEnabled = value
            End Set
        End Property

        Public Sub Release()
            SyncLock Claimed
                Claimed.Remove(strName)
            End SyncLock
            blnClaimed = False
            blnEnabled = False
        End Sub

        Public Sub Close()
            If blnClaimed Then Release()
            blnOpen = False
            Record("Close")
        End Sub

        Protected Sub CheckEnabled()
            If Not blnEnabled Then Throw New PosControlException("Not enabled: " & strName)
        End Sub

        ''' <summary>The device's output: one line per action in its text file.</summary>
        Protected Sub Record(ByVal line As String)
            Dim dir As String = Environment.GetEnvironmentVariable("POS_DEVICE_DIR")
            If String.IsNullOrEmpty(dir) Then dir = Path.GetTempPath()
            File.AppendAllText(Path.Combine(dir, strName & ".txt"), line & Environment.NewLine, System.Text.Encoding.UTF8)
        End Sub
    End Class

    ''' <summary>A two-row, twenty-column customer display.</summary>
    Public Class LineDisplay
        Inherits PosCommon
        Public CharacterSet As Integer
        Public MarqueeFormat As DisplayMarqueeFormat
        Public MarqueeType As DisplayMarqueeType
        Public MarqueeUnitWait As Integer

        Friend Sub New(ByVal name As String)
            MyBase.New(name)
        End Sub

        ''' <summary>
        ''' Fixed at two rows here, and DeviceColumns at twenty; POS for .NET reports the connected
        ''' display's size.
        ''' </summary>
        Public ReadOnly Property DeviceRows As Integer
            Get
                Return 2
            End Get
        End Property

        Public ReadOnly Property DeviceColumns As Integer
            Get
                Return 20
            End Get
        End Property

        Public Sub ClearText()
            CheckEnabled()
            Record("ClearText")
        End Sub

        Public Sub CreateWindow(ByVal viewportRow As Integer, ByVal viewportColumn As Integer, ByVal viewportHeight As Integer, ByVal viewportWidth As Integer, ByVal windowHeight As Integer, ByVal windowWidth As Integer)
            CheckEnabled()
            ' Only these bounds are checked and only windowWidth is recorded; POS for .NET checks
            ' every argument and makes the new window the current one.
            If viewportRow < 0 OrElse viewportRow >= DeviceRows OrElse viewportWidth > DeviceColumns Then Throw New PosControlException("Bad window")
            Record("CreateWindow " & windowWidth)
        End Sub

        Public Sub DisplayText(ByVal data As String, ByVal attribute As DisplayTextMode)
            CheckEnabled()
            Record("DisplayText " & data)
        End Sub
    End Class

    ''' <summary>The drawer behind the receipt printer.</summary>
    Public Class CashDrawer
        Inherits PosCommon

        Friend Sub New(ByVal name As String)
            MyBase.New(name)
        End Sub

        Public Sub OpenDrawer()
            CheckEnabled()
            Record("OpenDrawer")
        End Sub
    End Class

End Namespace
