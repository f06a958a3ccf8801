' Adds a menu item to the order list when one of the eighteen menu buttons is clicked. It looks up
' the item in the Menu table by the ID stored in the button's Tag and holds the result in the
' shared fields strMenu, strMoney and strItemNo. Depending on the MENU setting, it either hands
' those values to the frmMenuIn dialog or adds them to lsvMenu directly. It then recalculates
' totals and marks the order as changed.
Option Explicit On


Partial Friend Class frmOrderChange_t
    Inherits System.Windows.Forms.Form


    '50ボタン
    Private Sub _cmdMenu50_Click( _
                sender As System.Object, _
                e As System.EventArgs) _
                Handles _cmdMenu50_0.Click, _
                        _cmdMenu50_1.Click, _
                        _cmdMenu50_2.Click, _
                        _cmdMenu50_3.Click, _
                        _cmdMenu50_4.Click, _
                        _cmdMenu50_5.Click, _
                        _cmdMenu50_6.Click, _
                        _cmdMenu50_7.Click, _
                        _cmdMenu50_8.Click, _
                        _cmdMenu50_9.Click, _
                        _cmdMenu50_10.Click, _
                        _cmdMenu50_11.Click, _
                        _cmdMenu50_12.Click, _
                        _cmdMenu50_13.Click, _
                        _cmdMenu50_14.Click, _
                        _cmdMenu50_15.Click, _
                        _cmdMenu50_16.Click, _
                        _cmdMenu50_17.Click


        Dim Index As Integer
        Dim Itm As System.Windows.Forms.ListViewItem
        Dim i As Short

        Index = CType(DirectCast(sender, System.Windows.Forms.Button).Tag, Integer)
        Itm = New System.Windows.Forms.ListViewItem
        ' The list holds at most 50 rows, so the check runs before any database access.
        If lsvMenu.Items.Count >= 50 Then
            MsgBox("50品目以上は登録できません。", MsgBoxStyle.Exclamation, "注文商品の上限に達しています")
            Exit Sub
        End If

        ' The button's Tag value is compared to ID as quoted text.
        strSQL = "SELECT * from Menu where ID= '" & CStr(Index) & "'"
        sqlCom.CommandText = strSQL
        Try
            pRS = sqlCom.ExecuteReader
            If pRS.HasRows = True Then
                ' If several rows match, the last one wins. If none match, the click is
                ' ignored.
                Do While pRS.Read = True
                    strMenu = CType(pRS("Small"), String)
                    strMoney = CType(pRS("Money"), String)
                    strItemNo = CType(pRS("ItemNo"), String)
                Loop
            Else
                Exit Sub
            End If

        Catch ex As Exception
            ' The reported text is the exception message followed by the name of the method that
            ' called this handler.
            DB_Error(ex.Message & New StackFrame(1).GetMethod.Name)
            Exit Sub
        Finally
            ' This runs on every exit from the Try block, including the Exit Sub paths, so the
            ' reader is closed before the next query reuses sqlCom.
            pRS.Close()
        End Try

        ' When MENU is unset or "0", the item goes to the frmMenuIn dialog with Tag "Add" instead
        ' of straight into the list, and formPreMenu tells that dialog which form opened it.
        If GetSetting("Deli_taro", "SET", "MENU", "") = Nothing Or GetSetting("Deli_taro", "SET", "MENU", "") = "0" Then
            formPreMenu = Me

            frmMenuIn.Tag = "Add"
            frmMenuIn.lblName.Text = strMenu
            frmMenuIn.lblMoney.Text = CStr(CType(strMoney, Integer))
            frmMenuIn.lblItemNo.Text = strItemNo
            frmMenuIn.ShowDialog()
            blnChange = True
            Exit Sub
        End If

        Dim bAdded As Boolean = False

        '同じ品目が登録済みなら数量を+1する
        For i = 0 To CShort(lsvMenu.Items.Count - 1)
            ' Names ending in "@" always get their own row. When DMENU is 1, every item gets its
            ' own row.
            If Microsoft.VisualBasic.Right(strMenu, 1) = "@" Then Exit For
            If GetSetting("Deli_taro", "SET", "DMENU", CStr(0)) = 1 Then Exit For
            If strMenu = lsvMenu.Items(i).Text Then
                Itm = CType(lsvMenu.Items(i), System.Windows.Forms.ListViewItem)
                ' The new quantity is one more than column 1, so 2 becomes 3.
                Itm.SubItems.Insert(1, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, CStr(CType(Itm.SubItems(1).Text, Short) + 1)))
                ' With the "\\#,0" format, a price of 1200 shows as \1,200.
                Itm.SubItems.Insert(2, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Format(CType(strMoney, Integer), "\\#,0")))
                ' The Tag holds five tab-separated fields: name, "（なし）", price, quantity and item
                ' number.
                Itm.Tag = strMenu & vbTab & "（なし）" & vbTab & strMoney & vbTab & Itm.SubItems(1).Text & vbTab & strItemNo
                Itm.Selected = True
                bAdded = True
                Exit For
            End If
        Next
        If Not bAdded Then
            Dim iNewIndex As Short
            ' A new row goes just below the selected row, or at the end when nothing is selected.
            If lsvMenu.SelectedItems.Count > 0 Then
                iNewIndex = CType((lsvMenu.SelectedItems.Item(0).Index + 1), Short)
            Else
                iNewIndex = CShort(lsvMenu.Items.Count)
            End If
            Itm = lsvMenu.Items.Insert(iNewIndex, strMenu, 4)
            Itm.SubItems.Insert(1, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, CStr(1)))
            Itm.SubItems.Insert(2, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Format(CType(strMoney, Integer), "\\#,0")))
            Itm.Tag = strMenu & vbTab & "（なし）" & vbTab & strMoney & vbTab & "1" & vbTab & strItemNo
        End If
        Itm.Selected = True
        Itm.EnsureVisible()

        cmdGo.Enabled = True
        Call RegiKeisan()
        blnChange = True

    End Sub


End Class
