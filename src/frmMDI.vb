' Main MDI window of the application: on load it runs StartUp (data folder, single-instance check,
' shared settings, data objects, optional line display), then hosts child screens that its toolbar
' buttons open. Almost every setting is read from the per-user registry store through GetSetting
' under the "Deli_taro" key, so changes made elsewhere take effect on the next read. The line
' display is shared through m_Display: LD_Init claims and enables it, LD_View scrolls the
' configured text on it, and FormClosed releases it. Regi_Open sends a configured string over
' SerialPort1 or hands off to frmCD.
Option Strict Off
Option Explicit On

#Region "Imports"
Imports System.IO.Ports
Imports Microsoft.PointOfService

#End Region

Friend Class frmMDI
	Inherits System.Windows.Forms.Form
#Region "変数宣言"
	Dim strInTel As String
	''' <summary>
	''' Stays Nothing when the display is turned off in settings or the device lookup fails; LD_View
	''' uses that to decide whether to initialise first.
	''' </summary>
	Public m_Display As LineDisplay = Nothing
#End Region

    Private Sub frmMDI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'MDI子画面 flag初期化
        ToolStripStatusLabel1.Text = vbNullString
        ToolStripStatusLabel2.Text = vbNullString
        ' The splash is shown and pumped before StartUp because StartUp opens the device, reads
        ' the database and may show message boxes.
        ToolStripStatusLabel3.Text = vbNullString
        'スプラッシュスクリーン
        frmSplash_t.Show()
        frmSplash_t.Refresh()
        Application.DoEvents()

        '２重起動チェック & LoginID のセット
        StartUp()

        frmSplash_t.Close()
        frmSplash_t.Dispose()

        '前回の状態に持つメイン画面のサイズ、表示位置
        Me.WindowState = CShort(GetSetting("Deli_taro", "WINDOW_C", "WindowState", 0))

        Me.Text = My.Application.Info.Title

        btnClose.Enabled = True
        frmTop.MdiParent = Me
        frmTop.WindowState = FormWindowState.Maximized
        frmTop.Show()
        frmTop.Activate()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim frmTmp As Form

        frmTmp = Me.ActiveMdiChild
        ' Errors are ignored so that clicking with no active child (frmTmp is Nothing) does
        ' nothing instead of failing.
        On Error Resume Next

        frmTmp.Close()

        ' Checked again after closing, since another child may now be active; the button is
        ' disabled only when none remains.
        frmTmp = Me.ActiveMdiChild
        If frmTmp Is Nothing Then
            btnClose.Enabled = False
        End If

    End Sub

    Private Sub btnOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrder.Click

        ' Both top and order screens are closed first so only frmOrder_t is left as the maximized
        ' child.
        frmTop.Close()
        frmOrder.Close()

        btnClose.Enabled = True
        frmOrder_t.MdiParent = Me
        frmOrder_t.WindowState = FormWindowState.Maximized
        frmOrder_t.Show()
        frmOrder_t.Activate()

    End Sub

    Private Sub btnRegi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegi.Click
        Regi_Open()

    End Sub

    Private Sub btnTel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTel.Click
        ''電話注文に移行すること。
        '' フォーム表示

        Call frmOrder_t.CTI_Read()

        ' CTI_Read runs before Rireki_Set, so any data it reads is in place when Rireki_Set runs.
        Call frmOrder_t.Rireki_Set()

    End Sub

    Private Sub btnTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTop.Click

        btnClose.Enabled = True
        frmTop.MdiParent = Me
        frmTop.WindowState = FormWindowState.Maximized
        frmTop.Show()
        frmTop.Activate()
    End Sub

    ''' <summary>
    ''' Sequence is lookup, create, Open, Claim, enable; each failing step jumps to ErrorMsg with
    ''' its own text, so later steps never run on a device that failed earlier.
    ''' </summary>
    Public Sub LD_Init()
        'ラインディスプレイチェック
        If GetSetting("Deli_taro", "LD", "USE", "0") = "0" Then
            Exit Sub
        End If

        '初期化
        Dim strID = "DeliLD"
        Dim Msg As String
        Dim PosExplor As New PosExplorer()

        Try
            ' "DeliLD" is the device name the POS for .NET explorer must know; the error text
            ' tells the user to set it.
            Dim device As DeviceInfo = PosExplor.GetDevice(DeviceType.LineDisplay, strID)
            m_Display = PosExplor.CreateInstance(device)
        Catch ex As System.Exception
            Msg = "ラインディスプレイとの接続に失敗しました。" + vbCrLf + "物理デバイス名が[" + strID + "]に設定されているか確認して下さい。"
            GoTo ErrorMsg
        End Try

        Try
            m_Display.Open()
        Catch ex As PosControlException
            Msg = "ラインディスプレイとの接続に失敗しました。" + vbCrLf + "物理デバイス名が[" + strID + "]に設定されているか確認して下さい。"
            GoTo ErrorMsg
        End Try

        Try
            ' このデバイスへの排他権を得る
            m_Display.Claim(1000)
        Catch ex As PosControlException
            Msg = "このデバイスへの排他権を得ることが出来ませんでした。"
            GoTo ErrorMsg
        End Try

        If (m_Display.CapPowerReporting <> PowerReporting.None) Then
            ' Power notification is switched on only when the device reports it can report power
            ' state.
            m_Display.PowerNotify = PowerNotification.Enabled
        End If

        Try
            ' このデバイスを使用可にする
            m_Display.DeviceEnabled = True
        Catch ex As PosControlException
            Msg = "このデバイスは現在使用できません。"
            GoTo ErrorMsg
        End Try
        
        Call LD_View()
        Exit Sub

ErrorMsg:
        MsgBox(Msg & vbCrLf & "ラインディスプレイ接続で何らかのエラーが発生しました。", MsgBoxStyle.Exclamation)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Shows the TEXT setting scrolling leftward on the bottom row; an empty TEXT leaves the
    ''' display untouched.
    ''' </summary>
    Public Sub LD_View()

        'ラインディスプレイチェック
        If GetSetting("Deli_taro", "LD", "USE", "0") = "0" Then
            Exit Sub
        End If

        ' 起動後に表示器を使う設定にしたときは、ここで初期化する (LD_Init が LD_View を呼ぶ)
        If m_Display Is Nothing Then
            ' LD_Init calls LD_View itself after a successful setup, so returning here avoids
            ' drawing twice.
            LD_Init()
            Exit Sub
        End If

        Dim InText As String = GetSetting("Deli_taro", "LD", "TEXT", vbNullString)

        Dim DotLen As Short = Len(InText)
        If DotLen <= 0 Then Exit Sub

        Try
            With m_Display

                ' The character set is set to 932 before any text is written.
                .CharacterSet = 932
                .ClearText()

                'ウィンドィ生成
                .CreateWindow(.DeviceRows - 1, 0, 1, .DeviceColumns, 1, DotLen + .DeviceColumns)
                ' 表示方法設定
                .MarqueeFormat = DisplayMarqueeFormat.Walk
                ' Init type loads the text without moving it; switching to Left below starts the
                ' scroll, one step every 150 ms.
                .MarqueeType = DisplayMarqueeType.Init
                .MarqueeUnitWait = 150

                ' テキスト表示
                .DisplayText(InText, DisplayTextMode.Normal)

                .MarqueeType = DisplayMarqueeType.Left

            End With


        Catch ex As Exception
            MsgBox("ラインディスプレイ接続で何らかのエラーが発生しました。", MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Public Sub Regi_Open()

        '動作タイプ
        Dim RegiType As String
        ' REGITYPE "2" uses frmCD, "0" means no register link, and any other value sends a string
        ' over the serial port.
        RegiType = GetSetting("Deli_taro", "RP", "REGITYPE", "0")
        If RegiType = "2" Then
            Regi_Open_RP()
            Exit Sub
        End If

        '動機設定無しのとき
        Dim Errmsg As String = vbNullString

        Dim INI_Port As String = GetSetting("Deli_taro", "SET", "REGI", "")
        Dim INI_PortNo As String = GetSetting("Deli_taro", "SET", "REGI_P", "")
        Dim INI_Baudate As String = GetSetting("Deli_taro", "SET", "REGI_S", "")
        Dim INI_BSCCS5 As String = GetSetting("Deli_taro", "SET", "REGI_M", "")

        If RegiType = "0" Then
            Exit Sub
        End If

        ' All three port settings are needed; an empty one stops before any port is touched.
        If INI_PortNo = vbNullString Or INI_Baudate = vbNullString Or INI_BSCCS5 = vbNullString Then
            MsgBox("レジ連動の設定エラーです。" & vbCrLf & Err.Description & vbCrLf & Errmsg, MsgBoxStyle.Exclamation, "通信不能")
            Exit Sub
        End If

        With SerialPort1
            If .IsOpen = False Then
                '初期設定
                .PortName = "COM" & INI_PortNo
                .BaudRate = CInt(INI_Baudate)
                .Parity = Parity.None
                .DataBits = 8
                .StopBits = StopBits.One

                ''ポートオープン
                Try
                    .Open()
                    ' Clears anything left in the output buffer before the command is written.
                    .DiscardOutBuffer()
                Catch ex As Exception
                    MsgBox("通信できません。" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "通信不能")
                    Exit Sub

                End Try
            Else
                MsgBox("他のプログラムが指定ポートを使用しています。", MsgBoxStyle.Exclamation, "通信不能")
                Exit Sub
            End If
        End With

        Dim buf() As Byte
       
        ' REGI_M is sent as ASCII bytes, so any character outside ASCII is replaced with '?'.
        buf = System.Text.Encoding.ASCII.GetBytes(INI_BSCCS5)

        '終了を待つ
        SerialPort1.Write(buf, 0, buf.GetLength(0))
        ' The port is closed only after the output buffer drains; events keep being pumped while
        ' waiting.
        Do While SerialPort1.BytesToWrite > 0
            My.Application.DoEvents()
        Loop
       
        If Not SerialPort1 Is Nothing Then
            SerialPort1.Close()
        End If
    End Sub
    Public Sub Regi_Open_RP()
        ' The wait cursor stays up while frmCD is shown and closed.
        Cursor.Current = Cursors.WaitCursor
        frmCD.Show()
        frmCD.Close()
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub frmMDI_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The state is saved here for frmMDI_Load to restore; End then terminates the whole
        ' application.
        SaveSetting("Deli_taro", "WINDOW_C", "WindowState", Me.WindowState)
        End
    End Sub

    Private Sub frmMDI_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If m_Display Is Nothing Then
            Exit Sub
        End If


        ' Disable, then release the claim; Close sits in Finally so it runs even when either step
        ' throws.
        Try
            '  このデバイスを使用不能状態にする
            m_Display.DeviceEnabled = False
            '  このデバイスの排他権を解放する
            m_Display.Release()
        Catch ex As PosControlException
            ' 保留
        Finally
            '  オープン状態の場合、オブジェクトを閉じます
            m_Display.Close()
        End Try

    End Sub

    Private Sub frmMDI_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        '表示位置調整
        btnClose.Top = Me.ClientSize.Height - 140

    End Sub
    Private Sub frmMDI_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' The active child is matched by type name and asked to refresh its view.
        Select Case TypeName(Me.ActiveMdiChild)
            Case "frmOrder_t"
                frmOrder_t.Re_View()
            Case "frmTop"
                frmTop.Re_View()
        End Select
        

        'CTIチェック
        Dim CtiUse As String = GetSetting("Deli_taro", "CTI", "USE", "")
        ' Settings are read again on every activation, so a change made while this form was
        ' inactive shows here once it is active again.
        If CtiUse = "1" Or CtiUse = "2" Then
            btnTel.Enabled = True
        Else
            btnTel.Enabled = False
        End If

        'レジボタン使用可能ですか？
        'レジ連動
        If GetSetting("Deli_taro", "RP", "REGITYPE", "0") = "0" Then
            btnRegi.Enabled = False
        Else
            btnRegi.Enabled = True
        End If

    End Sub
    
    Private Sub mnuMokuji_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMokuji.Click
        ' The help file name comes from HELP_FILE_NAME_T and opens at its topic view.
        Dim HelpProv As New HelpProvider
        'マニュアルを呼び出す
        'NOTES.TXTをHTMLHelp形式に変換したもの

        HelpProv.HelpNamespace = HELP_FILE_NAME_T

        HelpProv.SetHelpNavigator(Me, HelpNavigator.Topic)
        HelpProv.SetShowHelp(Me, True)
        Help.ShowHelp(Me, (HelpProv.HelpNamespace), HelpNavigator.Topic)

    End Sub

    Private Sub mnuVer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuVer.Click
        frmRegist.ShowDialog()
    End Sub

    Private Sub StartUp()

        'アプリケーション データ ディレクトリのパスを取得
        pstrDataPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) & "\でり太郎クライアント"

        ' CreateDirectory does nothing if the folder already exists; the current user is then
        ' granted full control inherited by subfolders, and any failure there is ignored.
        Dim regPath As System.IO.DirectoryInfo = System.IO.Directory.CreateDirectory(pstrDataPath)

        Try
            ' ディレクトリに対するアクセス コントロールを取得する
            Dim regDirectorySecurity As System.Security.AccessControl.DirectorySecurity = regPath.GetAccessControl()

            ' アクセス規則を作成する
            Dim regRule As New System.Security.AccessControl.FileSystemAccessRule( _
                System.Security.Principal.WindowsIdentity.GetCurrent().User, _
                System.Security.AccessControl.FileSystemRights.FullControl, _
                System.Security.AccessControl.InheritanceFlags.ContainerInherit, _
                System.Security.AccessControl.PropagationFlags.None, _
                System.Security.AccessControl.AccessControlType.Allow)

            ' アクセス規則を追加
            regDirectorySecurity.AddAccessRule(regRule)

            ' アクセス コントロールを設定する
            regPath.SetAccessControl(regDirectorySecurity)

        Catch ex As Exception

        End Try

        '２重起動
        If UBound(System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName)) > 0 Then

            MsgBox("すでに「" & Application.ProductName & "」は起動されています。" & vbCrLf & vbCrLf & _
                    "ニ重起動はできません。", MsgBoxStyle.Exclamation, "起動できません")
            Call Application.Exit()
        End If

        '作業ディレクトリチェンジ
        Try
            ' The drive is switched from the startup path first so ChDir lands on the data folder
            ' even when it sits on another drive.
            ChDrive(Windows.Forms.Application.StartupPath)
            ChDir(pstrDataPath)
        Catch ex As Exception

        End Try

        Call initLang()
        ' Language 1 is chosen only for one exact ETC value; every other value, including unset,
        ' gives 0.
        If GetSetting("Deli_taro", "SET", "ETC", "") = "ishida" Then
            pshtLANG = 1
        Else
            pshtLANG = 0
        End If
        '共用情報取得
        Call UserCheck()
        Call DoukiSettei()
        'CTI情報
        CtiData.KIKI = GetSetting("Deli_taro", "CTI", "KIKI", "0")
        CtiData.Use = GetSetting("Deli_taro", "CTI", "USE", "0")
        CtiData.Port = GetSetting("Deli_taro", "CTI", "PORT", "1")
        CtiData.AT = GetSetting("Deli_taro", "CTI", "AT", "")
        CtiData.Path = GetSetting("Deli_taro", "CTI", "PATH", "")

        ' The line display is set up here, after the settings above, while the splash is still
        ' showing.
        Call LD_Init()

        ShopData = New clsShop
        CustomerData = New clsCust(0)
        SalesData = New clsSales("00000000", 0)
        SalesData_log = New clsSales("00000000", 0)
        RankData = New clsRank
        strSQL = "select min(Day) from Sales"
        sqlCom.CommandText = strSQL
        ' min(Day) is NULL when Sales is empty; the fixed key "20010619" is then used as the first
        ' key.
        If IsDBNull(sqlCom.ExecuteScalar()) Then
            pstrFirstKey = "20010619"
        Else
            pstrFirstKey = CStr(sqlCom.ExecuteScalar())
        End If
        sqlCom.Dispose()

        '画面解像度（DPI）
        Using g As Graphics = Me.CreateGraphics()
            pshtScreenDPI = g.DpiX
        End Using
    End Sub

    Private Sub mnuSetCTI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetCTI.Click
        frmDispSet.ShowDialog()
    End Sub

    Private Sub mnuSettei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSettei.Click
        frmSettei.ShowDialog()
    End Sub

End Class
