''' <summary>起動 (frmMDI の StartUp) と主画面のメニュー・ボタン</summary>
<Collection("DB")>
Public Class StartTests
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
                 Assert.NotNull(Douki)
             End Sub)
    End Sub

    <Fact>
    Public Sub LineDisplayTurnedOnShowsItsText()
        Dim dir As String = IO.Path.Combine(db.DataDir, "pos")
        IO.Directory.CreateDirectory(dir)
        Environment.SetEnvironmentVariable("POS_DEVICE_DIR", dir)
        SaveSetting("Deli_taro", "LD", "USE", "1")
        SaveSetting("Deli_taro", "LD", "TEXT", "本日は晴天なり")
        OnUi(Sub()
                 Forms.frmMDI.LD_View()
                 Forms.frmMDI.LD_View()
             End Sub)
        SaveSetting("Deli_taro", "LD", "USE", "0")
        ' 表示器はただ一度つかまれ、文字が出る
        Dim shown As String = IO.File.ReadAllText(IO.Path.Combine(dir, "DeliLD.txt"))
        Assert.Contains("DisplayText 本日は晴天なり", shown)
        Assert.DoesNotContain("Claim failed", shown)
    End Sub

    <Fact>
    Public Sub UserCheckMakesTheSchemaAndCanRunAgain()
        UserCheck()
        For Each t As String In New String() {"Cust", "Sales", "Sales_log", "Shop", "Menu", "MenuB", "MenuB_P", "Staff", "Sitei", "Kake", "CTI", "Rank", "Tel", "Building"}
            Assert.NotNull(DbFixture.Scalar("select count(*) from " & t))
        Next
        ' Alter_Table の列も入っている
        Assert.NotNull(DbFixture.Scalar("select count(Attr) from Cust"))
        Assert.True(pOtameshi)
    End Sub

    <Fact>
    Public Sub CtiSettingsAreSavedAndRead()
        OnUi(Sub()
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
        SaveSetting("Deli_taro", "CTI", "USE", "0")
        CtiData.Use = "0"
    End Sub

    <Fact>
    Public Sub DrawerBehindTheReceiptPrinterOpens()
        Dim dir As String = IO.Path.Combine(db.DataDir, "pos")
        IO.Directory.CreateDirectory(dir)
        Environment.SetEnvironmentVariable("POS_DEVICE_DIR", dir)
        SaveSetting("Deli_taro", "RP", "REGITYPE", "2")
        OnUi(Sub() Forms.frmMDI.Regi_Open())
        SaveSetting("Deli_taro", "RP", "REGITYPE", "0")
        Assert.Contains("OpenDrawer", IO.File.ReadAllText(IO.Path.Combine(dir, "DeliCD.txt")))
    End Sub
End Class
