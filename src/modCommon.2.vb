Option Explicit On

Partial Module modCommon
    '*** ポイント ***
    ' S_per_En 円 (税抜き) ごとに S_Point ポイント、S_Point_Back ポイントで S_En_back 円引き。
    ' 残高は最終注文日から S_Kigen か月で無効。Poi = -1 の顧客はポイント制度の対象外。
    ' Sales.Poi = True の注文は、付与と使用 (WariPo) の両方が顧客の残高に反映済み。

    ''' <summary>有効期限を過ぎた残高を 0 にして保存する</summary>
    Public Sub Point_Check()
        With CustomerData
            ' Poi > 0 leaves excluded customers (-1) and empty balances alone; with S_Kigen 6, a
            ' LastDay more than six months ago zeroes the balance.
            If ShopData.S_Kigen > 0 And .Poi > 0 And DateAdd(DateInterval.Month, ShopData.S_Kigen, .LastDay) < Now Then
                .Poi = 0
                SavePoi()
            End If
        End With
    End Sub

    ''' <summary>今の注文 (SalesData) で付くポイント。割引後、税抜きの金額で数える。</summary>
    Public Function Point_Sum() As Integer
        Dim base As Decimal = SalesData.Wari
        For i As Short = 1 To 50
            ' Lines are read from slot 1 and stop at the first empty Goods, at most 50.
            If SalesData.Goods(i) = Nothing Then Exit For
            base += SalesData.Money(i) * SalesData.Num(i)
        Next
        ' Takes the tax out of a tax-included total: 1,100 at Tax 10 loses Int(11000/110) = 100,
        ' leaving 1,000.
        If ShopData.TaxView <> 0 Then base -= Int(base * ShopData.Tax / (100 + ShopData.Tax))
        If ShopData.S_per_En <= 0 Or base <= 0 Then Return 0
        ' Remainders are dropped: 1,050 with S_per_En 100 and S_Point 1 earns 10.
        Return Int(base / ShopData.S_per_En) * ShopData.S_Point
    End Function

    ''' <summary>付与して使用分を引く (保存は呼び出し側の UpdateData)</summary>
    Public Sub Point_Add()
        ' One net change, earned minus used; AddPoi keeps the balance at 0 or above.
        AddPoi(Point_Sum() - PoiUsed())
        ' Marks the order so Point_Del and Point_Wari_Clear act only on orders already applied.
        SalesData.Poi = True
    End Sub

    ''' <summary>この注文で付いたポイントを取り消して保存する</summary>
    Public Sub Point_Del()
        If SalesData.Poi Then
            ' Recomputed from the current SalesData, so it matches what Point_Add gave only while
            ' the lines and discount are unchanged.
            AddPoi(-Point_Sum())
            SavePoi()
        End If
    End Sub

    ''' <summary>この注文で使ったポイントを戻して保存する</summary>
    Public Sub Point_Wari_Clear()
        If SalesData.Poi Then
            AddPoi(PoiUsed())
            SavePoi()
        End If
    End Sub

    ''' <summary>注文入力で使うポイント数 (frmWariPo が _lblPoi_1 に "-nP" と書く)</summary>
    Public Function Point_Wari() As Integer
        ' Val stops at the P, so "-1000P" gives 1000 after negation and an empty label gives 0.
        Return -Val(frmOrder._lblPoi_1.Text)
    End Function

    ''' <summary>注文変更で使うポイント数</summary>
    Public Function Point_Wari_Change() As Integer
        Return -Val(frmOrderChange_t._lblPoi_1.Text)
    End Function

    ' SalesData.WariPo (負の円) をポイント数に
    Private Function PoiUsed() As Integer
        If ShopData.S_En_back <= 0 Then Return 0
        ' WariPo -200 with S_En_back 100 and S_Point_Back 500 gives 1,000 points.
        Return -SalesData.WariPo / ShopData.S_En_back * ShopData.S_Point_Back
    End Function

    ' 対象外 (-1) はそのまま、残高は 0 より下げない
    Private Sub AddPoi(ByVal n As Integer)
        If CustomerData.Poi < 0 Then Exit Sub
        CustomerData.Poi = Math.Max(0, CustomerData.Poi + n)
    End Sub

    Private Sub SavePoi()
        Using cmd As New SqlClient.SqlCommand("update Cust set Poi = @Poi where ID = @ID", pConnect)
            cmd.Parameters.AddWithValue("@Poi", CustomerData.Poi)
            cmd.Parameters.AddWithValue("@ID", CustomerData.ID)
            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                ' StackFrame(1) names the caller of SavePoi in the error.
                DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
            End Try
        End Using
    End Sub

    '*** データクラス (clsCust/clsSales) の読み書き ***

    ''' <summary>文字列のパラメータ値。Nothing は NULL、呼び出し側が addSlashes で重ねた ' は1つに戻す。</summary>
    Friend Function DbStr(ByVal s As String) As Object
        If s Is Nothing Then Return DBNull.Value
        ' Each doubled quote becomes one: "it''s" is stored as "it's".
        Return Replace(s, "''", "'")
    End Function

    ''' <summary>datetime 列。NULL は none。</summary>
    Friend Function DbDate(ByVal v As Object, ByVal none As Date) As Date
        Return If(IsDBNull(v), none, CDate(v))
    End Function

    ''' <summary>bit 列。NULL は False。</summary>
    Friend Function DbBit(ByVal v As Object) As Boolean
        ' AndAlso keeps CBool from ever seeing DBNull.
        Return Not IsDBNull(v) AndAlso CBool(v)
    End Function
End Module
