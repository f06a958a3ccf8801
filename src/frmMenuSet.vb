''' <summary>
''' メニューの設定。商品 (Menu: かな検索と商品番号が読む)、メニューボード (MenuB: タブごとに
''' 120 ボタン、ID = (タブ-1)*120+ボタン番号、空きは Name "00000") とタブ名 (MenuB_P: Title1～10)
''' を表で直す。閉じると注文画面の Activated がボードを読み直す。
''' </summary>
Friend Class frmMenuSet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' After AcceptChanges in Load, the RowState of these tables marks exactly the user's edits.
    ''' cmdOK_Click writes only from that.
    ''' </summary>
    Dim dtMenu As DataTable
    Dim dtBoard As DataTable
    Dim dtTitle As DataTable
    'データベースにある MenuB の ID
    Dim lstBoardID As New List(Of Integer)

    Private Sub frmMenuSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim r As DataRow

        dtMenu = ReadTable("SELECT ID,Big,Small,Money,Kana,ItemNo,DelCh from Menu ORDER BY ID")
        ' Only IDs 1 to 1200 are read: 10 tabs of 120 buttons.
        dtBoard = ReadTable("SELECT ID,Name,Caption,Money,Color,ItemNo from MenuB where ID > 0 and ID <= 1200 ORDER BY ID")
        For Each r In dtBoard.Rows
            lstBoardID.Add(CInt(r("ID")))
            ' The placeholder "00000" is shown as blank. ExecRow turns a blank board name back
            ' into "00000" when saving.
            If r("Name").ToString = "00000" Then r("Name") = ""
        Next
        ' ボードは行の順にボタンへ割り当てるので、空きの行も全部持つ
        For i = 1 To 1200
            ' The values follow the column order ID, Name, Caption, Money, Color, ItemNo. For
            ' example, if the database has IDs 1 to 5, rows 6 to 1200 are added blank.
            If Not lstBoardID.Contains(i) Then dtBoard.Rows.Add(i, "", "", 0, 0, "")
        Next
        dtTitle = New DataTable
        dtTitle.Columns.Add("No", GetType(Integer))
        dtTitle.Columns.Add("Title", GetType(String))
        For i = 1 To 10
            ' Ten fixed rows keep titles aligned with tabs 1 to 10, even when MenuB_P has no row.
            dtTitle.Rows.Add(i, "")
        Next
        sqlCom.CommandText = "SELECT * from MenuB_P"
        Try
            pRS = sqlCom.ExecuteReader
            ' Each MenuB_P row overwrites all ten titles, so the last row read wins.
            Do While pRS.Read
                For i = 1 To 10
                    dtTitle.Rows(i - 1)("Title") = pRS("Title" & i)
                Next
            Loop
        Catch ex As Exception
            DB_Error(ex.Message & New StackFrame(1).GetMethod.Name)
        Finally
            pRS.Close()
        End Try
        ' This marks loaded and padded rows Unchanged, so only later edits count as Added or
        ' Modified.
        dtMenu.AcceptChanges()
        dtBoard.AcceptChanges()
        dtTitle.AcceptChanges()

        dgvMenu.DataSource = dtMenu
        ' Sorting by ID lists each tab's 120 rows in button order.
        dtBoard.DefaultView.Sort = "ID"
        dgvBoard.DataSource = dtBoard.DefaultView
        dgvTitle.DataSource = dtTitle
        For i = 1 To 10
            ' The tab names are taken once here. Renaming a tab in the grid does not change this
            ' list until the form is reopened.
            cboTab.Items.Add("タブ" & i & " " & dtTitle.Rows(i - 1)("Title").ToString)
        Next
        cboTab.SelectedIndex = 0
    End Sub

    ''' <summary>列の見出し (表示のたびに列が作り直されるので、結び付けのあとで付ける)</summary>
    Private Sub dgv_DataBindingComplete(ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs) Handles dgvMenu.DataBindingComplete, dgvBoard.DataBindingComplete, dgvTitle.DataBindingComplete
        Dim strCol() As String = Split("ID,Big,Small,Name,Caption,Money,Kana,ItemNo,DelCh,Color,No,Title", ",")
        Dim strHead() As String = Split("ID,分類,商品名,商品名,ボタン表示,価格,読み,商品番号,削除,色 (ﾀﾞﾌﾞﾙｸﾘｯｸ),タブ,タブ名", ",")
        For Each col As DataGridViewColumn In CType(sender, DataGridView).Columns
            ' Headers are matched by position in the two lists. For example, "Small" is entry 2 in
            ' strCol and gets strHead(2). "Name" gets the same header text.
            col.HeaderText = strHead(Array.IndexOf(strCol, col.Name))
            ' ID and No are keys, so those cells cannot be edited.
            col.ReadOnly = (col.Name = "ID" Or col.Name = "No")
        Next
    End Sub

    Private Function ReadTable(ByVal strSQL As String) As DataTable
        Dim dt As New DataTable
        Dim i As Integer
        Dim v() As Object
        sqlCom.CommandText = strSQL
        Try
            pRS = sqlCom.ExecuteReader
            For i = 0 To pRS.FieldCount - 1
                ' The columns copy the reader's names and field types, so the grids edit typed
                ' values that go straight into the parameters.
                dt.Columns.Add(pRS.GetName(i), pRS.GetFieldType(i))
            Next
            Do While pRS.Read
                ReDim v(pRS.FieldCount - 1)
                pRS.GetValues(v)
                dt.Rows.Add(v)
            Loop
        Catch ex As Exception
            DB_Error(ex.Message & New StackFrame(1).GetMethod.Name)
        Finally
            pRS.Close()
        End Try
        Return dt
    End Function

    Private Sub cboTab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTab.SelectedIndexChanged
        ' Worked example: index 2 gives "ID > 240 and ID <= 360", which is tab 3.
        dtBoard.DefaultView.RowFilter = "ID > " & cboTab.SelectedIndex * 120 & " and ID <= " & (cboTab.SelectedIndex + 1) * 120
    End Sub

    Private Sub dgvBoard_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvBoard.CellDoubleClick
        If e.RowIndex < 0 OrElse dgvBoard.Columns(e.ColumnIndex).Name <> "Color" Then Exit Sub
        Using dlg As New ColorDialog
            If dlg.ShowDialog = DialogResult.OK Then
                ' The color is stored as an OLE color integer.
                dgvBoard.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = ColorTranslator.ToOle(dlg.Color)
            End If
        End Using
    End Sub

    ''' <summary>行の値を同じ名前のパラメータで渡して実行する。空欄は "" か 0 にする。</summary>
    Private Sub ExecRow(ByVal strSQL As String, ByVal r As DataRow)
        Dim v As Object
        sqlCom.CommandText = strSQL
        sqlCom.Parameters.Clear()
        For Each c As DataColumn In r.Table.Columns
            ' Only columns whose @-name appears in the SQL are bound. This lets one row serve both
            ' the insert, which has no @ID for Menu, and the update.
            If Not strSQL.Contains("@" & c.ColumnName) Then Continue For
            v = r(c)
            ' A NULL cell is sent as "" for text columns and 0 for others.
            If IsDBNull(v) Then v = If(c.DataType Is GetType(String), "", 0)
            '読みはかなボタン (半角カタカナ) で探す
            If c.ColumnName = "Kana" Then v = StrConv(StrConv(v, vbKatakana), vbNarrow)
            ' This reverses Load, where "00000" was shown as blank.
            If r.Table Is dtBoard AndAlso c.ColumnName = "Name" AndAlso v = "" Then v = "00000"
            sqlCom.Parameters.AddWithValue("@" & c.ColumnName, v)
        Next
        Try
            sqlCom.ExecuteNonQuery()
        Finally
            ' Parameters are cleared in Finally, so the shared sqlCom carries none forward even
            ' when the execute throws. The exception reaches cmdOK_Click's Catch.
            sqlCom.Parameters.Clear()
        End Try
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim i As Integer
        Dim strRange As String
        ' Pending cell edits must be pushed into the tables before RowState is read. Otherwise the
        ' cell still being edited would not be saved.
        dgvMenu.EndEdit()
        dgvBoard.EndEdit()
        dgvTitle.EndEdit()
        Me.BindingContext(dtMenu).EndCurrentEdit()
        Me.BindingContext(dtBoard.DefaultView).EndCurrentEdit()
        Me.BindingContext(dtTitle).EndCurrentEdit()
        Try
            For Each r As DataRow In dtMenu.Rows
                '表の最後の空の行は書かない
                If r.RowState = DataRowState.Added And r("Small").ToString <> "" Then
                    ExecRow("insert into Menu (Big,Small,Money,Kana,ItemNo,DelCh) values(@Big,@Small,@Money,@Kana,@ItemNo,@DelCh)", r)
                ElseIf r.RowState = DataRowState.Modified Then
                    ExecRow("update Menu set Big=@Big,Small=@Small,Money=@Money,Kana=@Kana,ItemNo=@ItemNo,DelCh=@DelCh where ID=@ID", r)
                End If
            Next
            ' 直したタブは 120 行そろえて書く
            For i = 0 To 9
                strRange = "ID > " & i * 120 & " and ID <= " & (i + 1) * 120
                ' A tab with no modified row is skipped. For example, editing button 5 on tab 2
                ' (ID 125) writes tab 2 only: it inserts every ID from 121 to 240 that is not in
                ' the database and updates the modified ones.
                If dtBoard.Select(strRange, "", DataViewRowState.ModifiedCurrent).Length = 0 Then Continue For
                For Each r As DataRow In dtBoard.Select(strRange, "ID")
                    If Not lstBoardID.Contains(CInt(r("ID"))) Then
                        ExecRow("insert into MenuB (ID,Name,Caption,Money,Color,ItemNo) values(@ID,@Name,@Caption,@Money,@Color,@ItemNo)", r)
                    ElseIf r.RowState = DataRowState.Modified Then
                        ExecRow("update MenuB set Name=@Name,Caption=@Caption,Money=@Money,Color=@Color,ItemNo=@ItemNo where ID=@ID", r)
                    End If
                Next
            Next
            ' If any title changed, all titles are replaced with a single MenuB_P row with ID 1.
            If dtTitle.GetChanges IsNot Nothing Then
                sqlCom.CommandText = "delete from MenuB_P"
                sqlCom.ExecuteNonQuery()
                sqlCom.CommandText = "insert into MenuB_P (ID,Title1,Title2,Title3,Title4,Title5,Title6,Title7,Title8,Title9,Title10) values(1,@Title1,@Title2,@Title3,@Title4,@Title5,@Title6,@Title7,@Title8,@Title9,@Title10)"
                For i = 1 To 10
                    ' ToString turns a NULL title into "".
                    sqlCom.Parameters.AddWithValue("@Title" & i, dtTitle.Rows(i - 1)("Title").ToString)
                Next
                Try
                    sqlCom.ExecuteNonQuery()
                Finally
                    sqlCom.Parameters.Clear()
                End Try
            End If
        Catch ex As Exception
            DB_Error(ex.Message & New StackFrame(1).GetMethod.Name)
            MsgBox("メニューの書き込みに失敗しました。" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "エラー")
            ' After an error the form stays open with the edits still in the grids.
            Exit Sub
        End Try
        Me.Close()
    End Sub

    Private Sub frmMenuSet_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        '次に開くときは読み直す
        Me.Dispose()
    End Sub
End Class
