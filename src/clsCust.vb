Option Explicit On

''' <summary>顧客 (Cust の1行)</summary>
Public Class clsCust
    Public ID As Integer
    Public Tel1 As String
    ''' <summary>
    ''' "-1" marks "no second phone". GetData sets it for NULL, and Save writes it when Tel2 is
    ''' empty.
    ''' </summary>
    Public Tel2 As String
    Public Name As String
    Public NameKana As String
    Public Zip As String
    Public ShiKu As String
    Public Banchi As String
    Public Building As String
    Public Etc As String
    Public Mail As String
    Public Attr As String
    Public TokuWari As String
    Public Poi As Integer
    Public Num As Integer
    Public FirstDay As Date
    Public LastDay As Date
    Public Kinyu As Date
    Public Birth As Date
    Public Douki As Short
    Public DM As Short
    Public Sex As Short
    Public Kake As Short
    Public PoiOut As Short
    ''' <summary>
    ''' The indexes run 0 to 6, but only 1 to 6 are used. Rank 7 is what ResetData sets and what a
    ''' NULL rank column reads as.
    ''' </summary>
    Public Rank(6) As Short

    ''' <summary>
    ''' Insert and update both build their column and parameter lists from this string, so each name
    ''' here needs an @-parameter of the same name in Save. ID is left out: insert puts it first,
    ''' and update uses it in the where clause.
    ''' </summary>
    Private Const COLS As String = "Tel1,Tel2,Name,NameKana,Zip,ShiKu,Banchi,Building,Poi,FirstDay,LastDay,Num,Douki,Kinyu,Etc,DM,Birth,Sex,Mail,Rank1,Rank2,Rank3,Rank4,Rank5,Rank6,Attr,Kake,TokuWari,PoiOut"

    ''' <summary>
    ''' ResetData runs first, so if no row is found or the read fails, the object holds the defaults
    ''' rather than bare type defaults (for example, Tel2 is "-1" and the ranks are 7).
    ''' </summary>
    Public Sub New(ByVal ID As Integer)
        ResetData()
        GetData(ID)
    End Sub

    ''' <summary>Cust の1行を読む。無ければ False。</summary>
    Public Function GetData(ByVal ID As Integer) As Boolean
        ' The result stays False unless a row is read completely.
        GetData = False
        Using cmd As New SqlClient.SqlCommand("select * from Cust where ID = @ID", pConnect)
            cmd.Parameters.AddWithValue("@ID", ID)
            Try
                Using rd As SqlClient.SqlDataReader = cmd.ExecuteReader
                    If rd.Read Then
                        Me.ID = rd("ID")
                        Tel1 = rd("Tel1").ToString
                        ' A NULL second phone reads as "-1". This is the same marker Save writes
                        ' back.
                        Tel2 = If(IsDBNull(rd("Tel2")), "-1", rd("Tel2").ToString)
                        Name = rd("Name").ToString
                        NameKana = rd("NameKana").ToString
                        Zip = rd("Zip").ToString
                        ShiKu = rd("ShiKu").ToString
                        Banchi = rd("Banchi").ToString
                        Building = rd("Building").ToString
                        Etc = rd("Etc").ToString
                        Mail = rd("Mail").ToString
                        Attr = rd("Attr").ToString
                        TokuWari = rd("TokuWari").ToString
                        ' Val on the text turns a NULL column, whose text is empty, into 0.
                        Poi = Val(rd("Poi").ToString)
                        Num = Val(rd("Num").ToString)
                        ' The fallback date passed here matches the one ResetData uses, so a NULL
                        ' date and a reset record look the same.
                        FirstDay = DbDate(rd("FirstDay"), #1/1/1900#)
                        LastDay = DbDate(rd("LastDay"), #1/1/1900#)
                        Kinyu = DbDate(rd("Kinyu"), #1/1/1900#)
                        Birth = DbDate(rd("Birth"), #1/1/1900#)
                        Douki = Val(rd("Douki").ToString)
                        DM = Val(rd("DM").ToString)
                        Sex = Val(rd("Sex").ToString)
                        ' bit は Boolean で返る。呼び出し側は = 1 と比べるので 0/1 にする。
                        Kake = If(DbBit(rd("Kake")), 1, 0)
                        PoiOut = If(DbBit(rd("PoiOut")), 1, 0)
                        For i As Short = 1 To 6
                            ' A NULL rank becomes 7, as in ResetData. Rank columns are read as
                            ' "Rank1" to "Rank6".
                            Rank(i) = If(IsDBNull(rd("Rank" & i)), 7, CShort(rd("Rank" & i)))
                        Next
                        GetData = True
                    End If
                End Using
            Catch ex As Exception
                ' StackFrame(1) appends the name of the method that called GetData. GetData then
                ' returns False.
                DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
            End Try
        End Using
    End Function

    ''' <summary>ID をそのまま使って登録する。成功で 1、失敗で 0。</summary>
    Public Function RecData() As Integer
        ' Each comma in COLS becomes ",@", so "Tel1,Tel2" gives "@Tel1,@Tel2". The result is the
        ' affected row count: 1 when inserted, 0 when Save fails.
        RecData = Save("insert into Cust (ID," & COLS & ") values (@ID,@" & Replace(COLS, ",", ",@") & ")")
    End Function

    Public Function UpdateData() As Boolean
        Dim sets As String = ""
        ' This produces ",Tel1 = @Tel1,Tel2 = @Tel2,..."; Mid(…, 2) then drops the leading comma.
        For Each c As String In Split(COLS, ",")
            sets &= "," & c & " = @" & c
        Next
        ' The result is True only if some row with this ID was changed. A missing ID gives False.
        UpdateData = Save("update Cust set " & Mid(sets, 2) & " where ID = @ID") > 0
    End Function

    Private Function Save(ByVal pSQL As String) As Integer
        Save = 0
        Using cmd As New SqlClient.SqlCommand(pSQL, pConnect)
            With cmd.Parameters
                .AddWithValue("@ID", ID)
                .AddWithValue("@Tel1", DbStr(Tel1))
                ' In VB, comparing a string with = Nothing is also true for "", so an empty Tel2
                ' is saved as "-1".
                .AddWithValue("@Tel2", DbStr(If(Tel2 = Nothing, "-1", Tel2)))
                .AddWithValue("@Name", DbStr(Name))
                .AddWithValue("@NameKana", DbStr(NameKana))
                .AddWithValue("@Zip", DbStr(Zip))
                .AddWithValue("@ShiKu", DbStr(ShiKu))
                .AddWithValue("@Banchi", DbStr(Banchi))
                .AddWithValue("@Building", DbStr(Building))
                .AddWithValue("@Poi", Poi)
                .AddWithValue("@FirstDay", FirstDay)
                .AddWithValue("@LastDay", LastDay)
                .AddWithValue("@Num", Num)
                .AddWithValue("@Douki", Douki)
                .AddWithValue("@Kinyu", Kinyu)
                .AddWithValue("@Etc", DbStr(Etc))
                .AddWithValue("@DM", DM)
                .AddWithValue("@Birth", Birth)
                .AddWithValue("@Sex", Sex)
                .AddWithValue("@Mail", DbStr(Mail))
                For i As Short = 1 To 6
                    .AddWithValue("@Rank" & i, Rank(i))
                Next
                .AddWithValue("@Attr", DbStr(Attr))
                ' The 0/1 Short becomes a Boolean for the bit column. Any value other than 1 is
                ' saved as False.
                .AddWithValue("@Kake", Kake = 1)
                .AddWithValue("@TokuWari", DbStr(TokuWari))
                .AddWithValue("@PoiOut", PoiOut = 1)
            End With
            Try
                Save = cmd.ExecuteNonQuery()
            Catch ex As Exception
                DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
            End Try
        End Using
    End Function

    ''' <summary>新規登録の前に全項目を初期値に戻す (Tel2 は "-1"、日付は 1900/1/1、ランクは 7)</summary>
    Public Sub ResetData()
        ' ID 0 is what RecData would insert unless the caller sets an ID first.
        ID = 0
        Tel1 = Nothing : Tel2 = "-1" : Name = Nothing : NameKana = Nothing : Zip = Nothing
        ShiKu = Nothing : Banchi = Nothing : Building = Nothing : Etc = Nothing : Mail = Nothing
        Attr = Nothing : TokuWari = Nothing
        Poi = 0 : Num = 0 : Douki = 0 : DM = 0 : Sex = 0 : Kake = 0 : PoiOut = 0
        FirstDay = #1/1/1900# : LastDay = #1/1/1900# : Kinyu = #1/1/1900# : Birth = #1/1/1900#
        For i As Short = 1 To 6
            Rank(i) = 7
        Next
    End Sub
End Class
