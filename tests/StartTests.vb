''' <summary>起動 (frmMDI の StartUp) と主画面のメニュー・ボタン</summary>
<Collection("DB")>
Public Class StartTests
    ''' <summary>
    ''' The fixture is kept for DataDir, the folder where these tests write device logs and point
    ''' the CTI path.
    ''' </summary>
    Private ReadOnly db As DbFixture

    Public Sub New(ByVal fixture As DbFixture)
        DbFixture.Reset()
        db = fixture
    End Sub

    <Fact>
    Public Sub StartShowsTheBoard()
        OnUi(Sub()
                 ' 起動は DbFixture が frmMDI を開いて行った
                 Assert.IsType(Of frmTop)(Forms.frmMDI.ActiveMdiChild)
                 Assert.False(Forms.frmSplash_t.Visible)
                 Assert.True(pOtameshi)
                 Assert.True(pshtScreenDPI > 0)
                 Assert.Equal(ConnectionState.Open, pConnect.State)
             End Sub)
    End Sub

    <Fact>
    Public Sub LineDisplayTurnedOnShowsItsText()
        Dim dir As String = IO.Path.Combine(db.DataDir, "pos")
        IO.Directory.CreateDirectory(dir)
        ' POS_DEVICE_DIR tells the device code to write to this folder. The log file is read after
        ' the UI work is done.
        Environment.SetEnvironmentVariable("POS_DEVICE_DIR", dir)
        SaveSetting("Deli_taro", "LD", "USE", "1")
        SaveSetting("Deli_taro", "LD", "TEXT", "本日は晴天なり")
        OnUi(Sub()
                 Forms.frmMDI.LD_View()
                 ' LD_View is called twice. The log must not contain "Claim failed", which shows
                 ' the device is claimed only once.
                 Forms.frmMDI.LD_View()
             End Sub)
        ' The line display is switched off again so later tests do not use it.
        SaveSetting("Deli_taro", "LD", "USE", "0")
        ' 表示器はただ一度つかまれ、文字が出る
        Dim shown As String = IO.File.ReadAllText(IO.Path.Combine(dir, "DeliLD.txt"))
        Assert.Contains("DisplayText 本日は晴天なり", shown)
        Assert.DoesNotContain("Claim failed", shown)
    End Sub

    <Fact>
    Public Sub UserCheckMakesMissingTablesAndAddsNewColumns()
        ' 古い版のデータベース: 住所の表が無く、建物の表に後から足した列 Banchi2 が無い
        DbFixture.Exec("drop table Address")
        DbFixture.Exec("drop table Building")
        DbFixture.Exec("create table Building(ID int IDENTITY (0, 1) NOT NULL PRIMARY KEY,Banchi varchar(60),Name varchar(60),DelCh bit default 0)")
        UserCheck()
        DbFixture.Exec("insert into Address (ShikuName,Zip,Shiku) values ('ｱ','1000001','東京都')")
        ' These inserts work only if UserCheck created Address and added Banchi2.
        DbFixture.Exec("insert into Building (Banchi,Banchi2,Name) values ('1','2','ビル')")
        Assert.Equal("2", DbFixture.Scalar("select Banchi2 from Building where Name = 'ビル'"))
        Assert.Equal(1, CInt(DbFixture.Scalar("select count(*) from Address")))
        ' The test rows are removed so other tests start with empty tables.
        DbFixture.Exec("delete from Address")
        DbFixture.Exec("delete from Building")
    End Sub

    <Fact>
    Public Sub CtiSettingsAreSavedAndRead()
        OnUi(Sub()
                 ' A new frmDispSet is created here. btnOK is expected to save index 2 as the
                 ' setting "2" and also update CtiData.
                 Dim frm As New frmDispSet
                 frm.Show()
                 frm.cboUse.SelectedIndex = 2
                 frm.txtPath.Text = db.DataDir
                 frm.btnOK.PerformClick()
                 frm.Dispose()
             End Sub)
        Assert.Equal("2", GetSetting("Deli_taro", "CTI", "USE"))
        Assert.Equal("2", CtiData.Use)
        Assert.Equal(db.DataDir, CtiData.Path)
        ' The setting and CtiData are both reset, so later tests do not read the CTI folder.
        SaveSetting("Deli_taro", "CTI", "USE", "0")
        CtiData.Use = "0"
    End Sub

    <Fact>
    Public Sub DrawerBehindTheReceiptPrinterOpens()
        Dim dir As String = IO.Path.Combine(db.DataDir, "pos")
        IO.Directory.CreateDirectory(dir)
        Environment.SetEnvironmentVariable("POS_DEVICE_DIR", dir)
        ' With REGITYPE at 2, Regi_Open opens the drawer through the device. The drawer writes
        ' OpenDrawer to DeliCD.txt in the device folder.
        SaveSetting("Deli_taro", "RP", "REGITYPE", "2")
        OnUi(Sub() Forms.frmMDI.Regi_Open())
        SaveSetting("Deli_taro", "RP", "REGITYPE", "0")
        Assert.Contains("OpenDrawer", IO.File.ReadAllText(IO.Path.Combine(dir, "DeliCD.txt")))
    End Sub
End Class
