Option Explicit On
''' <summary>
''' 商品の数量とオプション (表 MenuSub) を選び、formPreMenu.lsvMenu の行を追加 (Tag "Add") または
''' 選択行を変更 (Tag "Change") して、呼んだ画面の合計を計算し直す。frmOrder と frmOrderChange_t から開く。
''' 行の Text は「商品名（オプション）」、SubItems(1) 数量、SubItems(2) 単価 "\#,0"、
''' Tag は 商品名⇥オプション⇥単価⇥数量⇥品番。
''' </summary>
Friend Class frmMenuIn
    Inherits System.Windows.Forms.Form

    Private Sub frmMenuIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strTag() As String
        Dim strSub As String = "（なし）"

        ' The quantity starts at 1 for a new row. Change overwrites it with the row's quantity.
        nudNum.Value = 1
        If Me.Tag = "Change" Then
            ' The indexes follow the Tag that cmdOK_Click builds, so a Tag with fewer than five
            ' fields would fail here.
            strTag = Split(formPreMenu.lsvMenu.SelectedItems(0).Tag, vbTab)
            lblName.Text = strTag(0)
            strSub = strTag(1)
            lblMoney.Text = CInt(strTag(2))
            nudNum.Value = CShort(strTag(3))
            lblItemNo.Text = strTag(4)
        End If

        lstSub.Items.Clear()
        ' "（なし）" is always first, so a row can have no option. Options with DelCh other than 0 are
        ' not listed.
        lstSub.Items.Add("（なし）")
        sqlCom.CommandText = "SELECT Name from MenuSub where DelCh = 0 ORDER BY ID"
        Try
            pRS = sqlCom.ExecuteReader()
            Do While pRS.Read()
                lstSub.Items.Add(pRS("Name").ToString())
            Loop
        Catch ex As Exception
            DB_Error(ex.Message & (New System.Diagnostics.StackFrame(1)).GetMethod().Name)
        Finally
            pRS.Close()
        End Try
        ' 今はもう一覧にないオプションの行も、そのオプションのまま変更できるように
        If lstSub.Items.IndexOf(strSub) < 0 Then lstSub.Items.Add(strSub)
        lstSub.SelectedItem = strSub
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim lsvMenu As ListView = formPreMenu.lsvMenu
        Dim lsvItem As ListViewItem = Nothing
        Dim strName As String = lblName.Text
        Dim strSub As String = lstSub.SelectedItem
        Dim strText As String = strName
        Dim i As Integer

        ' Worked example: product "A" with option "B" gives "A（B）". With no option the text is
        ' just "A".
        If strSub <> "（なし）" Then strText = strName & "（" & strSub & "）"

        If Me.Tag = "Change" Then
            lsvItem = lsvMenu.SelectedItems(0)
            ' Change replaces the quantity rather than adding to it. The text and Tag are
            ' rewritten below from the current choices.
            lsvItem.SubItems(1).Text = nudNum.Value
        Else
            ' 同じ商品・オプションの行には数量を足す。名前が "@" で終わる商品と DMENU=1 は別の行にする
            If Strings.Right(strName, 1) <> "@" And GetSetting("Deli_taro", "SET", "DMENU", "0") <> "1" Then
                For i = 0 To lsvMenu.Items.Count - 1
                    If lsvMenu.Items(i).Text = strText Then
                        lsvItem = lsvMenu.Items(i)
                        lsvItem.SubItems(1).Text = CShort(lsvItem.SubItems(1).Text) + nudNum.Value
                        Exit For
                    End If
                Next
            End If
            If lsvItem Is Nothing Then
                ' 新しい行は選択行の次に入れる
                If lsvMenu.SelectedItems.Count > 0 Then
                    i = lsvMenu.SelectedItems(0).Index + 1
                Else
                    i = lsvMenu.Items.Count
                End If
                ' The new row uses image index 4. Quantity and price go into SubItems(1) and
                ' SubItems(2).
                lsvItem = lsvMenu.Items.Insert(i, strText, 4)
                lsvItem.SubItems.Add(CStr(nudNum.Value))
                ' The escaped backslash prints a literal "\" before the number, so 1200 shows as
                ' "\1,200".
                lsvItem.SubItems.Add(Format(CInt(lblMoney.Text), "\\#,0"))
            End If
        End If
        lsvItem.Text = strText
        ' The Tag is built from the row's quantity after any merge or change, so it always carries
        ' the summed quantity.
        lsvItem.Tag = strName & vbTab & strSub & vbTab & CInt(lblMoney.Text) & vbTab & lsvItem.SubItems(1).Text & vbTab & lblItemNo.Text
        lsvItem.Selected = True
        lsvItem.EnsureVisible()

        ' The two caller screens have different buttons. Each enables its own buttons, because the
        ' list now has at least one row.
        If TypeOf formPreMenu Is frmOrder Then
            formPreMenu.B_Con(True)
            formPreMenu.btnGo.Enabled = True
        Else
            formPreMenu.cmdDel.Enabled = True
            formPreMenu.cmdReset.Enabled = True
            formPreMenu.cmdNumChange.Enabled = True
            formPreMenu._cmdMai_0.Enabled = True
            formPreMenu._cmdMai_1.Enabled = True
            formPreMenu.cmdGo.Enabled = True
        End If
        formPreMenu.RegiKeisan()
        Me.Close()
    End Sub

    Private Sub frmMenuIn_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' 盤の番号は盤から開いたときだけ呼び出し側が入れる
        lblBoard.Text = vbNullString
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
