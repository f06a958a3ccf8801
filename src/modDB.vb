' Manages one shared SQL Server connection, two reusable commands and their readers, and the data
' objects that other parts of the program use, and provides schema setup and lookup helpers built
' on them. DB_Connect points pConnect at the deli catalog and binds both commands to it. Create_DB
' leaves the connection closed, so DB_Connect must reopen it before Create_Table or Alter_Table
' send their DDL through sqlCom. RankMake totals recent Sales per customer and writes grades to
' Cust, GetMaxID and GetMaxKey return the highest keys in use, and AddressByZip switches pConnect
' to ZipDB and back. The routines share the same command and reader objects, and the connection
' string does not enable multiple active result sets, so a reader must be closed before the next
' command runs.
Option Explicit On
Imports System.Data.SqlClient

Module modDB
    ''' <summary>
    ''' Row shape with the same four fields as the Tel table that Create_Table defines.
    ''' </summary>
    Structure TelTable
        Dim Tel As String
        Dim Name As String
        Dim Zip As String
        Dim Address As String
    End Structure

    ''' <summary>
    ''' Every routine here uses this one connection. DB_Connect, Create_DB and AddressByZip each
    ''' reassign its ConnectionString, so its catalog depends on which of them ran last.
    ''' </summary>
    Public pConnect As New SqlConnection
    ''' <summary>
    ''' sqlCom runs most statements in this module, and pRS reads its results. In this module
    ''' sqlCom2 and pRS2 are used only by GetMaxKey. Both commands are bound to pConnect.
    ''' </summary>
    Public sqlCom As New SqlCommand
    Public sqlCom2 As New SqlCommand
    Public DB_PASS As String
    ''' <summary>
    ''' Shared statement text. RankMake, GetMaxID and GetMaxKey declare a local strSQL that hides
    ''' this field.
    ''' </summary>
    Public strSQL As String
    Public pRS As SqlDataReader
    Public pRS2 As SqlDataReader
    Public ShopData As clsShop
    Public CustomerData As clsCust
    Public SalesData As clsSales
    Public SalesData_log As clsSales
    Public RankData As clsRank
    Public CurrentID As Long
    Public pControl As Control

    ''' <summary>
    ''' Rebuilds the connection string for the deli catalog, opens pConnect and binds both commands
    ''' to it. On success the result is True. On failure it shows a message naming the machine and
    ''' the server, then End terminates the application, so a caller never receives False.
    ''' </summary>
    Public Function DB_Connect() As Boolean
        Dim strIS As String

        ' The connection may already be open or closed. ConnectionString can only be set on a
        ' closed connection, and the Try ignores any error from Close.
        Try
            pConnect.Close()
        Catch ex As Exception

        End Try
        ' When the stored SQLNIN setting is "1", the connection uses a SQL Server login as sa. Any
        ' other value, including the default "0" for a missing setting, uses Windows integrated
        ' security. Create_DB and AddressByZip repeat this choice.
        If GetSetting("Deli_taro", "PROKEY", "SQLNIN", "0") = "1" Then
            strIS = " User Id=sa;Password=YOUR_SA_PASSWORD;"
        Else
            strIS = " Integrated Security=True;"
        End If

        ' pConNameSQL names the server. pConName appears only in the error text.
        pConnect.ConnectionString = "server=" & pConNameSQL & ";Initial Catalog=deli;User Instance=false;" & strIS
        Try
            pConnect.Open()
            DB_Connect = True
        Catch ex As Exception
            DB_Connect = False
            MsgBox("コンピュータ名：" & pConName & "上の" & pConNameSQL & " に接続できません。DB_Connect" & vbCrLf & pConName & "の" & My.Application.Info.Title & "を起動させて下さい。DB_Connect" & vbCrLf & Err.Description, MsgBoxStyle.Exclamation)
            End
        End Try
        ' Both commands are bound to the same connection, so only one of them can have an open
        ' reader at a time.
        sqlCom.Connection = pConnect
        sqlCom2.Connection = pConnect
    End Function

    ''' <summary>
    ''' Connects to the server without a catalog, drops ZipDB and deli if they can be dropped, and
    ''' creates an empty deli. The result is True only when CREATE DATABASE succeeds. A failed
    ''' connection ends the application. The connection is left closed, so DB_Connect must run
    ''' before Create_Table.
    ''' </summary>
    Public Function Create_DB() As Boolean
        Dim strIS As String
        Create_DB = False
        If GetSetting("Deli_taro", "PROKEY", "SQLNIN", "0") = "1" Then
            strIS = " User Id=sa;Password=YOUR_SA_PASSWORD;"
        Else
            strIS = " Integrated Security=True;"
        End If
        ' No Initial Catalog is set here because SQL Server will not drop the database that a
        ' connection is currently using.
        pConnect.ConnectionString = "server=" & pConNameSQL & ";User Instance=false;" & strIS
        Try
            pConnect.Open()
        Catch ex As Exception
            MsgBox("コンピュータ名：" & pConName & "上の" & pConNameSQL & " に接続できません。Create_DB" & vbCrLf & pConName & "の" & My.Application.Info.Title & "を起動させて下さい。" & vbCrLf & Err.Description, MsgBoxStyle.Exclamation)
            End
        End Try
        sqlCom.Connection = pConnect
        ' Any drop failure is ignored, for example when the database does not exist or another
        ' connection is using it. If deli could not be dropped, the CREATE below fails and that
        ' failure is reported.
        strSQL = "DROP DATABASE ZipDB"
        sqlCom.CommandText = strSQL
        Try
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        strSQL = "DROP DATABASE deli"
        sqlCom.CommandText = strSQL
        Try
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        strSQL = "CREATE DATABASE deli"
        sqlCom.CommandText = strSQL
        Try
            sqlCom.ExecuteNonQuery()
            Create_DB = True
        Catch ex As Exception
            MsgBox("データベースを作成することが出来ませんでした。" & vbCrLf & Err.Description, MsgBoxStyle.Critical)
            Create_DB = False
        End Try
        sqlCom.Dispose()
        pConnect.Close()
    End Function

    ''' <summary>
    ''' Sends one CREATE TABLE per table through sqlCom on the open connection. Each statement has
    ''' its own empty Catch, so an existing table or any other error is skipped and the remaining
    ''' tables are still tried. Every column that Alter_Table adds is already listed here, so a new
    ''' database gets the full schema from this routine.
    ''' </summary>
    Public Sub Create_Table()

        Try
            ' The application supplies ID, because it is not IDENTITY; GetMaxID reads max(ID) from
            ' this table. Rank1 to Rank6 default to 7, the same value RankMake writes for months
            ' with no grade. The datetime columns with defaults get 1900/1/1 instead of NULL.
            strSQL = "create table Cust(ID int not null PRIMARY KEY," & _
                                    "Tel1 varchar(14) not null," & _
                                    "Tel2 varchar(14) default '-1'," & _
                                    "Name varchar(40) ,         " & _
                                    "NameKana varchar(30) ," & _
                                    "Zip varchar(7) ,           " & _
                                    "ShiKu varchar(50) ," & _
                                    "Banchi varchar(50) ,       " & _
                                    "Poi int default 0," & _
                                    "Building varchar(50) ,     " & _
                                    "FirstDay datetime default 1900/1/1," & _
                                    "LastDay datetime default 1900/1/1 ,    " & _
                                    "Num int default 0," & _
                                    "Douki smallint default 0,  " & _
                                    "Kinyu datetime default 1900/1/1 ," & _
                                    "Etc varchar(50) ,          " & _
                                    "DM smallint default 0," & _
                                    "Birth datetime  ," & _
                                    "Sex smallint default 0, " & _
                                    "Mail varchar(50) ," & _
                                    "Rank1 smallint default 7,  " & _
                                    "Rank2 smallint default 7," & _
                                    "Rank3 smallint default 7,  " & _
                                    "Rank4 smallint default 7," & _
                                    "Rank5 smallint default 7,  " & _
                                    "Rank6 smallint default 7," & _
                                    "FigID char(32)          ,  " & _
                                    "Keido int ," & _
                                    "Ido int," & _
                                    "Attr varchar(32)," & _
                                    "Kake  bit      default 0 ," & _
                                    "TokuWari  varchar(7)," & _
                                    "PoiOut  bit default 0)"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' The key is an 8-character day plus a per-day SKey; GetMaxKey builds the day as
            ' yyyyMMdd. Num and Money hold tab-separated lists. RankMake skips field 0 and pairs
            ' position n of Num with position n of Money.
            strSQL = "create table Sales(Day char(8) not null,SKey smallint not null, PRIMARY KEY(Day,SKey)," & _
                                    "ID int not null,           " & _
                                    "ComeTime datetime default 1900/1/1," & _
                                    "StaffOrder varchar(20),    " & _
                                    "Goods text ," & _
                                    "Num text,          " & _
                                    "Money text," & _
                                    "MenuSub text,      " & _
                                    "Sitei varchar(40)," & _
                                    "WariPo int default 0,      " & _
                                    "Wari int default 0, " & _
                                    "WariPar real default 0," & _
                                    "YoTime datetime default 1900/1/1,      " & _
                                    "DeliTime datetime default 1900/1/1," & _
                                    "StaffDemae varchar(20),    " & _
                                    "DeliEndTime datetime default 1900/1/1," & _
                                    "OkeTime datetime default 1900/1/1,     " & _
                                    "StaffOke varchar(20)," & _
                                    "Status smallint not null default 1 , " & _
                                    "Tel varchar(14)," & _
                                    "Kake  bit      default 0 ," & _
                                    "Poi  bit      default 0 , " & _
                                    "sFlag  smallint      default 0 , " & _
                                    "ItemNo text)"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Same columns as Sales, plus EditTime. GetMaxKey checks both tables, so a day's SKey
            ' is not reused in either one.
            strSQL = "create table Sales_log(Day char(8) not null,SKey smallint not null, PRIMARY KEY(Day,SKey)," & _
                                    "ID int not null,           " & _
                                    "ComeTime datetime default 1900/1/1," & _
                                    "StaffOrder varchar(20),    " & _
                                    "Goods text ," & _
                                    "Num text,          " & _
                                    "Money text," & _
                                    "MenuSub text,      " & _
                                    "Sitei varchar(40)," & _
                                    "WariPo int default 0,      " & _
                                    "Wari int default 0,     " & _
                                    "WariPar real default 0," & _
                                    "YoTime datetime default 1900/1/1,      " & _
                                    "DeliTime datetime default 1900/1/1," & _
                                    "StaffDemae varchar(20),    " & _
                                    "DeliEndTime datetime default 1900/1/1," & _
                                    "OkeTime datetime default 1900/1/1,     " & _
                                    "StaffOke varchar(20)," & _
                                    "Status smallint not null default 1 , " & _
                                    "Tel varchar(14)," & _
                                    "Kake  bit      default 0 , " & _
                                    "sFlag smallint default 0," & _
                                    "EditTime datetime ," & _
                                    "Poi  bit      default 0 , " & _
                                    "ItemNo text)"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' One row per shop, keyed by its name.
            strSQL = "create table Shop(Name varchar(80) not null PRIMARY KEY," & _
                                    "Zip varchar(7) , " & _
                                    "Address varchar(120)," & _
                                    "Tel1 varchar(6), " & _
                                    "Tel2 varchar(6)," & _
                                    "Tel3 varchar(6)," & _
                                    "Tax smallint default 0,    " & _
                                    "Renraku varchar(120)," & _
                                    "Info varchar(120),      " & _
                                    "Mail varchar(50),     " & _
                                    "S_P_Use smallint default 0," & _
                                    "S_per_En smallint default 0, " & _
                                    "S_Point smallint default 0," & _
                                    "S_Point_Back smallint default 0, " & _
                                    "S_En_back smallint default 0," & _
                                    "S_Kigen smallint default 0, " & _
                                    "TaxView smallint      default 0, " & _
                                    "EiTime char(4))"

            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' IDENTITY (0, 1) numbers rows from 0 upward. Staff, MenuSub, Sitei, Building and
            ' Stock use the same scheme, and most of them carry a DelCh bit.
            strSQL = "create table Menu(ID int IDENTITY (0, 1) NOT NULL PRIMARY KEY," & _
                                    "Big varchar(50),       " & _
                                    "Small varchar(60),Money money default 0, Kana varchar(60),DelCh bit default 0, ItemNo varchar(15))"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            strSQL = "create table Staff(ID int IDENTITY (0, 1) NOT NULL PRIMARY KEY," & _
                                    "Name varchar(60)  ,DelCh bit default 0)"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            strSQL = "create table MenuSub(ID int IDENTITY (0, 1) NOT NULL PRIMARY KEY," & _
                                    "Name varchar(60),  DelCh bit default 0)"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            strSQL = "create table Sitei(ID int IDENTITY (0, 1) NOT NULL PRIMARY KEY," & _
                                    "Name varchar(60),  DelCh bit default 0)"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            strSQL = "create table Building(ID int IDENTITY (0, 1) NOT NULL PRIMARY KEY," & _
                                    "Banchi varchar(60), " & _
                                    "Banchi2 varchar(60),    " & _
                                    "Name varchar(60), " & _
                                    "DelCh bit default 0)"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            strSQL = "create table DM(DMID int IDENTITY (0, 1) NOT NULL PRIMARY KEY," & _
                                    "Moku varchar(80)," & _
                                    "Date datetime,  " & _
                                    "Method smallint ," & _
                                    "Num smallint  ,  " & _
                                    "Jyo varchar(220)," & _
                                    "Ken varchar(100)  ,  " & _
                                    "Hon varchar(2000),)"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Links a DM row to Cust IDs. The composite key allows each pair only once.
            strSQL = "create table DM_Cust(DMID int not null," & _
                                    "ID int not null, PRIMARY KEY(DMID,ID))"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' ID is not IDENTITY here, so the caller must supply it.
            strSQL = "create table MenuB(ID smallint  NOT NULL PRIMARY KEY," & _
                                    "Name varchar(60),      " & _
                                    "Caption varchar(20)," & _
                                    "Money money default 0, DelCh bit default 0 , Color int default 0, ItemNo varchar(15))"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' Keyed by phone number, with the same fields as TelTable.
            strSQL = "create table Tel(Tel varchar(14)  NOT NULL PRIMARY KEY," & _
                                    "Name varchar(60)," & _
                                    "Zip varchar(7) ," & _
                                    "Address varchar(80))"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' RankMake reads these thresholds through RankData. Num_Use and Money_Use each switch
            ' the count test or the spend test on when set to 1.
            strSQL = "create table Rank(YN smallint  NOT NULL PRIMARY KEY," & _
                                    "Num_Use smallint default 0 ,    " & _
                                    "Money_Use smallint default 0," & _
                                    "NumS smallint default 0 ,    " & _
                                    "NumA smallint default 0," & _
                                    "NumB smallint default 0 , " & _
                                    " NumC smallint default 0  ,  " & _
                                    "NumD smallint default 0," & _
                                    "MoneyS smallmoney default 0, " & _
                                    "MoneyA smallmoney default 0 ," & _
                                    "MoneyB smallmoney default 0 , " & _
                                    " MoneyC smallmoney default 0 ,  " & _
                                    "MoneyD smallmoney default 0)"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' Keyed by the datetime alone, so two rows with the same timestamp cannot both be
            ' stored.
            strSQL = "create table CTI(Time datetime  NOT NULL PRIMARY KEY," & _
                                    "Tel varchar(14) ," & _
                                    "Name    varchar(50))"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            strSQL = "create table Address(ShikuName varchar(50) NOT NULL," & _
                                    "Zip varchar(7) NOT NULL,PRIMARY KEY(ShikuName,Zip)," & _
                                    "Shiku varchar(50))"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            strSQL = "create table MenuB_P(ID smallint NOT NULL PRIMARY KEY," & _
                                    "Title1 varchar(20),    " & _
                                    "Title2 varchar(20),Title3 varchar(20),    " & _
                                    "Title4 varchar(20),Title5 varchar(20),    " & _
                                    "Title6 varchar(20),Title7 varchar(20),    " & _
                                    "Title8 varchar(20),Title9 varchar(20),    " & _
                                    "Title10 varchar(20),)"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            strSQL = "create table Stock(ID int IDENTITY (0, 1) not null PRIMARY KEY," & _
                                    "Name varchar(40),   " & _
                                    "sType smallint default 0," & _
                                    "DelCh bit default 0)"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' OutMoney and Kake use the same Day plus SKey key pattern as Sales.
            strSQL = "create table OutMoney(Day char(8) not null,SKey smallint not null, PRIMARY KEY(Day,SKey)," & _
                                    "Name varchar(40) not null,  " & _
                                    "Stype smallint default 0, " & _
                                    "OutTime datetime default 1900/1/1," & _
                                    "Money money default 0)"

            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            strSQL = "create table Kake(Day char(8) not null,SKey smallint not null, PRIMARY KEY(Day,SKey)," & _
                                    "Money money default 0," & _
                                    "        sFlag bit default 0,)"

            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Updates an older schema by adding columns and dropping two tables. Each statement has its
    ''' own empty Catch, so a column that already exists or a table that is already gone only raises
    ''' an ignored error, and the routine can be run again.
    ''' </summary>
    Public Sub Alter_Table()

        Try
            strSQL = "alter table Sales_log ADD ItemNo text"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            strSQL = "alter table Sales ADD ItemNo text"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            strSQL = "alter table MenuB ADD ItemNo varchar(15)"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' This column is nullable and no WITH VALUES is given, so SQL Server leaves existing
            ' rows NULL. Only rows inserted later get the default. The same applies to the other
            ' ADD statements that have a default.
            strSQL = "alter table Cust ADD PoiOut  bit default 0"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            strSQL = "alter table Cust ADD TokuWari  varchar(7)"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            strSQL = "drop table MapBookMark"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            strSQL = "drop table MapMyShop"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            strSQL = "alter table Sales ADD Poi bit default 0"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            strSQL = "alter table Sales ADD sFlag smallint default 0"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            strSQL = "alter table Sales_log ADD Poi bit default 0"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            strSQL = "alter table Building ADD Banchi2 varchar(60)"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            strSQL = "alter table Sales ADD WariPar real default 0"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            strSQL = "alter table Sales_log ADD WariPar real default 0"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            strSQL = "alter table Cust ADD Attr varchar(32)"
            sqlCom.CommandText = strSQL
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Resets the cursor, closes pConnect while ignoring errors, and asks the user to retry or
    ''' quit. Cancel ends the application at once. Retry calls DB_Connect, which itself ends the
    ''' application if the server is still unreachable.
    ''' </summary>
    Public Sub Connect_Error()

        Cursor.Current = Cursors.Default
        On Error Resume Next
        pConnect.Close()
        On Error GoTo 0
        If (MsgBox("データベースに接続できません。SQLサーバーを起動させて下さい。" & vbCrLf & "[ｷｬﾝｾﾙ]ボタンで　" & My.Application.Info.Title & "　を強制終了します。" & vbCrLf & Err.Description, MsgBoxStyle.RetryCancel Or _
                          MsgBoxStyle.Exclamation)) = MsgBoxResult.Cancel Then
            End
        Else
            Call DB_Connect()
        End If
    End Sub
    ''' <summary>
    ''' Reconnects, then offers Retry or Cancel. Cancel ends the application. Retry just returns,
    ''' and the caller carries on after its own Catch. RankMake's and GetMaxID's callers append
    ''' StackFrame(1) of their own frame to strErrMsg, so that text names the method that called
    ''' them.
    ''' </summary>
    Public Sub DB_Error(Optional ByVal strErrMsg As String = Nothing)

        ' The cursor is reset first because callers such as RankMake set WaitCursor before the
        ' query that can fail.
        Cursor.Current = Cursors.Default
        Try
            ' The message below shows after the reconnect attempt, with strErrMsg. StackFrame(1)
            ' names the method that called DB_Error.
            Call DB_Connect()
        Catch ex As Exception

        End Try
        If (MsgBox("何らかのエラーが発生しました。" & vbCrLf & vbCrLf & strErrMsg & vbCrLf & vbCrLf & New System.Diagnostics.StackFrame(1).GetMethod().Name, MsgBoxStyle.RetryCancel Or _
                    MsgBoxStyle.Exclamation)) = MsgBoxResult.Cancel Then End
    End Sub

    ''' <summary>
    ''' Rebuilds Rank1 to Rank6 for every customer ID from 1 to max(ID). It sums each customer's
    ''' order count and spend per month back, over Sales delivered in the six whole months before
    ''' the current one. It grades each month against RankData's thresholds and writes the grades to
    ''' Cust. It drives frmCustRankSub's progress bar and disposes that form on every exit shown.
    ''' </summary>
    Public Sub RankMake()
        Dim sw As Integer
        Dim buf As String
        Dim strTempArray() As String
        Dim a() As Integer
        Dim b() As Decimal
        Dim c As Integer
        Dim cc As Integer
        Dim DD As Short
        Dim Rank As Short
        Dim rank2 As Short
        Dim strRank() As String
        Dim nRank() As Short
        Dim Max As Integer
        Dim NowR As String
        Dim strMonth As String
        Dim RakeiSQL As String
        Dim MinMonth As String
        Dim strSQL As String

        strSQL = "select max(ID) from Cust"
        sqlCom.CommandText = strSQL
        Max = 0
        Try
            pRS = sqlCom.ExecuteReader
            If pRS.HasRows Then
                Do While pRS.Read
                    ' max over an empty table still returns one row, holding NULL, which becomes 0
                    ' here.
                    Max = IIf(IsDBNull(pRS.Item(0)), 0, pRS.Item(0))
                Loop
            End If
        Catch ex As Exception
            DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
        Finally
            pRS.Close()
        End Try
        If Max > 0 Then
            ' The array is sized (max ID, 6) so it can be indexed directly by customer ID and
            ' month offset. ReDim without Preserve also clears the totals from any previous run.
            ReDim CustRank(Max, 6)
        Else
            frmCustRankSub.Dispose()
            MsgBox("顧客が未登録です。", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        frmCustRankSub.prgRank.Value = 1
        frmCustRankSub.prgRank.Visible = True
        System.Windows.Forms.Application.DoEvents()
        ' A YN of 0 stops the run before any sales query is made.
        If RankData.YN = 0 Then
            frmCustRankSub.Dispose()
            MsgBox("ランク分けの条件が設定されていません。", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        frmCustRankSub.Enabled = False

        ' For current month M, the window is M-6 through M-1, inclusive. The SQL side joins the
        ' year with a zero-padded month, and the bounds are unquoted numbers, so SQL Server
        ' converts the string and compares numerically. Because the year comes first, the order
        ' stays correct across a year boundary.
        strMonth = Format(DateAdd(DateInterval.Month, -6, Date.Parse(Now)), "yyyyMM")
        MinMonth = Format(DateAdd(DateInterval.Month, -1, Date.Parse(Now)), "yyyyMM")
        RakeiSQL = " where (cast(DATEPART(yy,DeliEndTime) as varchar(4)) + RIGHT('00' + cast(DATEPART(mm,DeliEndTime) as varchar(2)),2))  between " & strMonth & " and " & MinMonth

        strSQL = "select DATEPART(mm,DeliEndTime),ID,Num,Money from Sales" & RakeiSQL
        ' Each order can hold up to 50 line items. Index 0 is never filled, because the loops
        ' start at 1.
        ReDim a(50)
        ReDim b(50)
        sqlCom.CommandText = strSQL

        Try
            pRS = sqlCom.ExecuteReader
            If pRS.HasRows Then
                Do While pRS.Read
                    Dim KKK As Decimal
                    KKK = 0
                    ' Only the quantities are cleared for each row. Prices left from a longer
                    ' earlier order are never read, because the sum stops at the first zero
                    ' quantity. For example, Num "\t2\t1" and Money "\t500\t300" give 2*500 +
                    ' 1*300 = 1300.
                    Array.Clear(a, 0, a.Length)
                    strTempArray = Nothing
                    strTempArray = Split(pRS("Num"), vbTab)
                    For sw = 1 To UBound(strTempArray)
                        a(sw) = CShort(strTempArray(sw))
                    Next
                    strTempArray = Nothing
                    strTempArray = Split(pRS("Money"), vbTab)
                    For sw = 1 To UBound(strTempArray)
                        b(sw) = strTempArray(sw)
                    Next
                    For sw = 1 To 50
                        If a(sw) > 0 Then
                            KKK = KKK + a(sw) * b(sw)
                        Else
                            Exit For
                        End If
                    Next
                    ' Converts the delivery month into months back, wrapping across the year. With
                    ' current month 2 and delivery month 11, the result is 2 - 11 = -9, plus 12 =
                    ' 3. Inside the window the result is always 1 to 6.
                    If Month(Date.Parse(Now)) - pRS(0) < 0 Then
                        rank2 = 12 + (Month(Date.Parse(Now)) - pRS(0))
                    Else
                        rank2 = Month(Date.Parse(Now)) - pRS(0)
                    End If
                    ' Rows with ID 0 are not counted, so row 0 of CustRank stays empty.
                    If pRS("ID") > 0 Then
                        CustRank(pRS("ID"), rank2).Num = CustRank(pRS("ID"), rank2).Num + 1
                        CustRank(pRS("ID"), rank2).Money = CustRank(pRS("ID"), rank2).Money + KKK
                    End If
                Loop
            End If
        Catch ex As Exception
            DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
        Finally
            pRS.Close()
        End Try
        ReDim nRank(6)

        ' The bar counts in steps of 100 customers. With a max ID of 250, Maximum is 3 and Value
        ' runs from 0 to 2.
        frmCustRankSub.prgRank.Maximum = Int(UBound(CustRank) / 100) + 1

        ReDim strRank(6)
        NowR = Nothing
        For rank2 = 0 To 6
            ' yyy pads the year to at least three digits, which gives the same text as yyyy for
            ' four-digit years. strRank(k) is the month k months back.
            strRank(rank2) = Format(DateAdd(DateInterval.Month, rank2 * -1, Date.Parse(Now)), "yyyMM")
        Next

        With RankData

            For c = 1 To UBound(CustRank)

                ' Reads each customer's FirstDay with its own query. If an ID has no Cust row,
                ' grading is skipped and the UPDATE below matches no row.
                strSQL = "select FirstDay from Cust where ID = " & c
                sqlCom.CommandText = strSQL
                Try
                    pRS = sqlCom.ExecuteReader
                    If pRS.HasRows Then
                        Do While pRS.Read
                            NowR = Format(pRS.Item(0), "yyyyMM")
                        Loop
                    Else
                        GoTo exit_cust_rank
                    End If
                Catch ex As Exception
                    DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
                Finally
                    pRS.Close()
                End Try

                ' rank2 becomes the offset of the customer's first month if it is the current
                ' month or one of the previous six; otherwise it stays 10. A first order two
                ' months ago gives rank2 = 2.
                rank2 = 10
                For cc = 0 To 6
                    If NowR = strRank(cc) Then
                        rank2 = cc
                        Exit For
                    End If

                Next

                ' yyyyMM strings compare in date order. A first day before 197001, including the
                ' 1900/1/1 default, or a first day in the current month sets all six slots to 7.
                If NowR < "197001" Or rank2 = 0 Then
                    For cc = 1 To 6
                        nRank(cc) = 7
                    Next
                Else
                    Array.Clear(nRank, 0, nRank.Length)

                    ' For month offset cc, DD grades the order count and Rank grades the spend,
                    ' from 1 (best) to 5. Either grade is 6 when it is below every threshold or
                    ' its test is switched off, and the smaller grade wins. With NumS 10, NumA 5
                    ' and a count of 6, DD is 2; if spend is off, the slot gets 2.
                    For cc = 1 To 6
                        DD = 6 : Rank = 6
                        If .Num_Use = 1 Then
                            Max = CustRank(c, cc).Num
                            If Max >= .NumS Then
                                DD = 1
                            ElseIf Max >= .NumA Then
                                DD = 2
                            ElseIf Max >= .NumB Then
                                DD = 3
                            ElseIf Max >= .NumC Then
                                DD = 4
                            ElseIf Max >= .NumD Then
                                DD = 5
                            End If
                        End If
                        If .Money_Use = 1 Then
                            Dim curMoney As Decimal
                            curMoney = CustRank(c, cc).Money
                            If curMoney >= .MoneyS Then
                                Rank = 1
                            ElseIf curMoney >= .MoneyA Then
                                Rank = 2
                            ElseIf curMoney >= .MoneyB Then
                                Rank = 3
                            ElseIf curMoney >= .MoneyC Then
                                Rank = 4
                            ElseIf curMoney >= .MoneyD Then
                                Rank = 5
                            End If
                        End If

                        nRank(cc) = IIf(DD < Rank, DD, Rank)
                        ' Months before the customer's first month are reset to 7. With rank2 = 2,
                        ' slots 3 to 6 become 7, even though this loop runs on each pass. When
                        ' rank2 is 10, nothing is reset.
                        For DD = 1 To 6
                            If rank2 = DD Then
                                Rank = DD + 1
                                Do Until Rank > 6
                                    nRank(Rank) = 7
                                    Rank = Rank + 1
                                Loop
                            End If
                        Next

                    Next
                End If

exit_cust_rank:
                ' All six slots are always written, including the 7s set on the paths above.
                buf = "update Cust set Rank1 = " & nRank(1) & " ,Rank2 = " & nRank(2) & " ,Rank3 = " & nRank(3) & "  ,Rank4 = " & nRank(4) & " ,Rank5 = " & nRank(5) & " ,Rank6 = " & nRank(6) & " where ID = " & c
                strSQL = buf
                sqlCom.CommandText = strSQL

                Try
                    sqlCom.ExecuteNonQuery()
                Catch ex As Exception
                    DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
                Finally
                    pRS.Close()
                End Try

                ' DoEvents keeps the form repainting during the long loop, and the disabled form
                ' blocks user input in the meantime.
                frmCustRankSub.prgRank.Value = Int(c / 100)
                System.Windows.Forms.Application.DoEvents()

            Next
        End With
        ' After the per-customer pass, rows whose Tel1 is '000' are set back to 7 in every slot.
        strSQL = "update Cust set Rank1 = 7 ,Rank2 = 7 ,Rank3 = 7 ,Rank4 = 7 ,Rank5 = 7 ,Rank6 = 7 where Tel1 = '000'"
        sqlCom.CommandText = strSQL
        Try
            sqlCom.ExecuteNonQuery()
        Catch ex As Exception
            DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
        Finally
            pRS.Close()
        End Try

        frmCustRankSub.Close()
        frmCustRankSub.Dispose()
        Cursor.Current = Cursors.Default
        ' Records the current month number under CUST/MONTH. The early exits above return before
        ' this point, so they leave the setting unchanged.
        SaveSetting("Deli_taro", "CUST", "MONTH", Month(Date.Parse(Now)))
        MsgBox("ランクの更新が完了しました。", MsgBoxStyle.Information)

    End Sub


    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a '...' SQL literal. For example, ab'c
    ''' becomes ab''c.
    ''' </summary>
    Public Function addSlashes(ByVal pString As String) As String
        addSlashes = Replace(pString, "'", "''")
    End Function


    ''' <summary>
    ''' Returns the highest Cust.ID. It returns 0 when the table is empty, because max yields one
    ''' NULL row, and also after a failed query once DB_Error returns.
    ''' </summary>
    Public Function GetMaxID() As Integer
        Dim strSQL As String
        strSQL = "select max(ID) from Cust"
        sqlCom.CommandText = strSQL
        Try
            pRS = sqlCom.ExecuteReader

            If pRS.HasRows Then
                Do While pRS.Read
                    If IsDBNull(pRS(0)) Then
                        GetMaxID = 0
                    Else
                        GetMaxID = pRS(0)
                    End If
                Loop
            Else
                GetMaxID = 0
            End If
        Catch ex As Exception
            DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
            GetMaxID = 0
        Finally
            pRS.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns the largest SKey used on the order day in either Sales or Sales_log, so a key
    ''' derived from it does not clash with rows in either table. The day is pstrOrderDay when
    ''' pblnOrderDay is set; otherwise it is today as yyyyMMdd. Any error counts as 0, and DB_Error
    ''' is not called.
    ''' </summary>
    Public Function GetMaxKey() As Short
        Dim tmpMaxKey1 As Short, tmpMaxKey2 As Short
        Dim strDay As String
        Dim strSQL As String

        If pblnOrderDay = True Then
            strDay = pstrOrderDay
        Else
            strDay = Format(Now, "yyyyMMdd")
        End If

        strSQL = "select max(SKey) from Sales where Day = @Day"
        sqlCom2.CommandText = strSQL
        sqlCom2.Parameters.Clear()
        ' The @Day parameter stays on sqlCom2 for the Sales_log query and is removed in the second
        ' Finally.
        sqlCom2.Parameters.AddWithValue("@Day", If(strDay, ""))
        Try
            pRS2 = sqlCom2.ExecuteReader

            If pRS2.HasRows Then
                Do While pRS2.Read
                    ' On a day with no rows, max still returns one row holding NULL. Converting
                    ' that to Short throws, and the Catch sets 0.
                    tmpMaxKey1 = pRS2(0)
                Loop
            Else
                tmpMaxKey1 = 0
            End If
        Catch ex As Exception
            tmpMaxKey1 = 0
        Finally
            pRS2.Close()
        End Try
        strSQL = "select max(SKey) from Sales_log where Day = @Day"
        sqlCom2.CommandText = strSQL
        Try
            pRS2 = sqlCom2.ExecuteReader

            If pRS2.HasRows Then
                Do While pRS2.Read
                    tmpMaxKey2 = pRS2(0)
                Loop
            Else
                tmpMaxKey2 = 0
            End If
        Catch ex As Exception
            tmpMaxKey2 = 0
        Finally
            sqlCom2.Parameters.Clear()
            pRS2.Close()
        End Try

        ' If Sales peaks at 4 and Sales_log at 7, the result is 7.
        If tmpMaxKey1 > tmpMaxKey2 Then
            GetMaxKey = tmpMaxKey1
        Else
            GetMaxKey = tmpMaxKey2
        End If

    End Function

    ''' <summary>
    ''' Looks up the town for a postal code in ZipDB's zipdata table by reopening pConnect on that
    ''' catalog, then reconnects to deli through DB_Connect before returning. Because the shared
    ''' connection is closed and reopened, no reader may be open on it when this is called.
    ''' </summary>
    Public Function AddressByZip(ByVal strZip As String) As String
        Dim NowCount As Short
        Dim Keep As String
        Dim strIS As String

        ' Close is ignored if it fails. The connection must be closed before its ConnectionString
        ' can change.
        Try
            pConnect.Close()
        Catch ex As Exception

        End Try
        ' Uses the same login choice as DB_Connect.
        If GetSetting("Deli_taro", "PROKEY", "SQLNIN", "0") = "1" Then
            strIS = " User Id=sa;Password=YOUR_SA_PASSWORD;"
        Else
            strIS = " Integrated Security=True;"
        End If

        pConnect.ConnectionString = "server=" & pConNameSQL & ";Initial Catalog= ZipDB;User Instance=false;" & strIS
        Try
            pConnect.Open()
        Catch ex As Exception
            MsgBox("コンピュータ名：" & pConName & "上の" & pConNameSQL & " に接続できません。AddressByZip" & vbCrLf & pConName & "の" & My.Application.Info.Title & "を起動させて下さい。" & vbCrLf & Err.Description, MsgBoxStyle.Exclamation)
            ' On this path the function returns "0" and pConnect is reopened on deli by
            ' DB_Connect.
            AddressByZip = 0
            Call DB_Connect()
            Exit Function
        End Try


        strSQL = "select * from zipdata WHERE zip = @zip"
        NowCount = 0
        Keep = Nothing
        sqlCom.CommandText = strSQL
        ' Parameters are cleared before and after so that neither a stale parameter nor @zip is
        ' left on sqlCom for later statements.
        sqlCom.Parameters.Clear()
        sqlCom.Parameters.AddWithValue("@zip", If(strZip, ""))
        Try
            pRS = sqlCom.ExecuteReader

            If pRS.HasRows Then
                ' When several rows match, the result is the last town read, cut to 20 characters.
                ' The loop stops after the 11th row, because NowCount reaches 11 before the exit
                ' test.
                Do While pRS.Read
                    Keep = Left(pRS("town"), 20)
                    NowCount = NowCount + 1
                    If NowCount > 10 Then Exit Do
                Loop
            Else
                ' The same fixed text is returned when nothing matches and when the query fails.
                Keep = "不明"
            End If
        Catch ex As Exception

            Keep = "不明"
        Finally
            sqlCom.Parameters.Clear()
            pRS.Close()
        End Try
        ' A zip equal to this literal is returned unchanged, whatever the lookup found.
        If strZip = "その他" Then Keep = "その他"
        AddressByZip = Keep

        ' Returns the shared connection to the deli catalog for the rest of the program.
        pConnect.Close()
        Call DB_Connect()
    End Function

End Module
