Option Explicit On
''' <summary>
''' 建物の選択 (表 Building)。番地が formPreAddress.txtBanchi と同じ建物を先頭に並べ、
''' 選んだ建物名を formPreAddress.txtBuilding に入れる。
''' </summary>
Friend Class frmOrderBuilding
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads every building not flagged deleted, in name order, and moves each one whose Banchi or
    ''' Banchi2 equals the address form's lot number to the top. The first row is preselected so OK
    ''' works at once, and OK is disabled when the list is empty.
    ''' </summary>
    Private Sub frmOrderBuilding_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strBanchi As String = formPreAddress.txtBanchi.Text
        Dim item As ListViewItem
        ' Next insert position for a matching building. It grows by one per match, so matches stay
        ' in name order: with names A, B, C and only B matching, A is added, B is inserted at 0
        ' and C is added, giving B, A, C.
        Dim shtTop As Short = 0

        lsvBuilding.Items.Clear()
        lblMsg.Text = "番地：" & strBanchi
        sqlCom.CommandText = "select Banchi,Banchi2,Name from Building where DelCh = 0 order by Name"
        Try
            pRS = sqlCom.ExecuteReader()
            Do While pRS.Read()
                item = New ListViewItem(pRS("Name").ToString())
                item.SubItems.Add(pRS("Banchi").ToString())
                item.SubItems.Add(pRS("Banchi2").ToString())
                '番地の合う建物は先頭へ
                If strBanchi <> vbNullString And (item.SubItems(1).Text = strBanchi Or item.SubItems(2).Text = strBanchi) Then
                    lsvBuilding.Items.Insert(shtTop, item)
                    shtTop = shtTop + 1
                Else
                    lsvBuilding.Items.Add(item)
                End If
            Loop
        Catch ex As Exception
            ' StackFrame(1) appends the calling method's name to the message passed to DB_Error.
            DB_Error(ex.Message & (New System.Diagnostics.StackFrame(1)).GetMethod().Name)
        Finally
            pRS.Close()
        End Try

        If lsvBuilding.Items.Count > 0 Then
            lsvBuilding.Items(0).Selected = True
            lsvBuilding.Items(0).Focused = True
            cmdGo.Enabled = True
        Else
            cmdGo.Enabled = False
        End If
    End Sub

    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        If lsvBuilding.SelectedItems.Count = 0 Then Exit Sub
        ' Only the building name, the item's main text, is copied back; the lot numbers shown in
        ' the sub-items are not.
        formPreAddress.txtBuilding.Text = lsvBuilding.SelectedItems(0).Text
        Me.Close()
    End Sub

    Private Sub lsvBuilding_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsvBuilding.DoubleClick
        cmdGo_Click(cmdGo, New System.EventArgs())
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
