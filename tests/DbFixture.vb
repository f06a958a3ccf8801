''' <summary>
''' SQL Server の代替 (stubs/SqlServer) を空のデータフォルダで起動し、プログラムを起動する (画面は UiThread のスレッドで動く)。テストはすべてこの1つのデータベースを使う。
''' </summary>
Public Class DbFixture
    Implements IDisposable

    ''' <summary>
    ''' Uses DELI_TEST_PORT when it is set, otherwise 14331.
    ''' </summary>
    Public Shared ReadOnly Port As Integer = CInt(If(Environment.GetEnvironmentVariable("DELI_TEST_PORT"), "14331"))
    Private ReadOnly server As Process
    Public ReadOnly DataDir As String

    Public Sub New()
        DataDir = IO.Path.Combine(IO.Path.GetTempPath(), "deliclient-tests-" & Process.GetCurrentProcess().Id)
        IO.Directory.CreateDirectory(DataDir)
        ' Goes four folders up from the test output folder to reach the stub server built under
        ' stubs.
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "SqlServer", "bin", "Debug", "net48", "SqlServer.exe")
        server = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.GetFullPath(exe) & """ --port " & Port & " --data """ & DataDir & """") With {.UseShellExecute = False})
        ' Tries to connect up to 100 times, 100 ms apart (about 10 s), until the server accepts a
        ' connection. After the last try, startup continues anyway.
        For i As Integer = 1 To 100
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", Port)
                End Using
                Exit For
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        ' These registry values point the program's connection at the local server, so they must
        ' be written before frmMDI starts.
        SaveSetting("Deli_taro", "PROKEY", "SQLNIN", "1")
        SaveSetting("Deli_taro", "PROKEY", "SQLNAME", "127.0.0.1," & Port)
        ' プログラムの起動 (frmMDI の StartUp が接続し、表を作り、データを読む)
        OnUi(Sub() Answer(Sub() Forms.frmMDI.Show()))
    End Sub

    ''' <summary>
    ''' 起動した直後の状態に戻す: 主画面のほかの画面を捨てて配達状況を開き、店・顧客・売上を読み直す。
    ''' 各テストクラスのコンストラクタ (テストごと) で呼ぶ。
    ''' </summary>
    Public Shared Sub Reset()
        ' Reconnects if the connection was closed, since every helper here runs on pConnect.
        If pConnect.State <> ConnectionState.Open Then DB_Connect()
        OnUi(Sub()
                 ' OpenForms is copied first because disposing a form removes it from that
                 ' collection during the loop.
                 For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                     If f IsNot Forms.frmMDI Then f.Dispose()
                 Next
                 Forms.frmMDI.btnTop.PerformClick()
             End Sub)
        ' Each global data object is rebuilt, so values a test left behind do not reach the next
        ' one.
        ShopData = New clsShop
        CustomerData = New clsCust(0)
        SalesData = New clsSales("00000000", 0)
        CurrentID = 0
    End Sub

    ''' <summary>テスト用の SQL をそのまま実行する</summary>
    Public Shared Sub Exec(ByVal sql As String)
        Using cmd As New SqlCommand(sql, pConnect)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Shared Function Scalar(ByVal sql As String) As Object
        Using cmd As New SqlCommand(sql, pConnect)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' 画面を閉じずに捨てる (閉じると frmMDI が End する)。閉じたダイアログも含め、残すと Mono ではドメインの後始末で止まる
        OnUi(Sub()
                 For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                     f.Dispose()
                 Next
                 ' Default instances that are not open, such as ones closed earlier, are still
                 ' held in My.Forms fields. They are found by reflection and disposed as well.
                 For Each fld As Reflection.FieldInfo In GetType(Deliclient.My.MyProject.MyForms).GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
                     Dim f As Form = TryCast(fld.GetValue(Forms), Form)
                     If f IsNot Nothing Then f.Dispose()
                 Next
                 ' Ends the message loop of the UI thread that OnUi uses.
                 Application.ExitThread()
             End Sub)
        pConnect.Close()
        If Not server.HasExited Then server.Kill()
    End Sub
End Class

''' <summary>
''' Every test class marked "DB" shares this one DbFixture. Because they are in the same xUnit
''' collection, their tests do not run in parallel.
''' </summary>
<CollectionDefinition("DB")>
Public Class DbCollection
    Implements ICollectionFixture(Of DbFixture)
End Class
