' Lists up to the thirty most recent incoming calls from the CTI table, newest first, with the
' time, the number and a caller name looked up in Cust. The chosen number is then handed to
' frmOrder_t. Load fills the list and selects the first row. Go, or a double-click while Go is
' enabled, copies the focused row's number into the order form and closes this window. Losing
' activation re-enables the order form's history button and also closes it.
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmTelIn_t
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Created in Load and kept for the form's lifetime; ColumnClick only changes its Column before
    ''' re-sorting.
    ''' </summary>
    Private listViewItemSorter As ListViewItemComparer
	
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdGo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGo.Click
        Dim t1 As String = Nothing
        Dim frm As frmOrder_t
        frm = frmOrder_t

        'ダブルクリック、キーのみの操作の時
        Try
            ' FocusedItem can be Nothing, which throws here; the exception is swallowed, so t1
            ' stays Nothing and the else branch below runs.
            t1 = lsvTel.FocusedItem.SubItems(1).Text    '電話番号
        Catch ex As Exception
        End Try

        frm.txtTel.Text = t1

        ' A numeric number runs the order form's check as if btnCheck were clicked. Anything else
        ' (Nothing, or text such as "番号非通知") resets the address fields and buttons and leaves the
        ' tel box selected for typing.
        If IsNumeric(t1) Then
            frm.btnCheck_Click(frm.btnCheck, New System.EventArgs())
        Else
            '新規以外 
            frm.txtTel.Focus()
            frm.txtTel.SelectionStart = 0
            frm.txtTel.SelectionLength = 20
            frm.txtNameKana.Text = "ｳｴ"
            frm.txtZip.Text = Nothing
            frm.txtShiku.Text = Nothing
            frm.txtBanchi.Text = Nothing
            frm.txtBuilding.Text = Nothing
            frm.txtEtc.Text = Nothing
            frm.Menu_enabled(False)
            frm.Menu_enabled2(False)
            frm.btnZip.Enabled = False
            frm.lblMsg.Text = Nothing
            frm.btnNew.Enabled = False      '初期値=true
            frm.btnChange.Enabled = False   '初期値=true
            frm.btnCust.Enabled = False     '初期値=true
            frm.lblMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        End If

        Me.Close()
    End Sub
    Private Sub frmTelIn_t_Deactivate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Deactivate
        frmOrder_t.cmdRireki.Enabled = True  '着信履歴ボタン
        Me.Close()
    End Sub

    Private Sub frmTelIn_t_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        '' Create an instance of a ListView column sorter and assign it 
        '' to the ListView control.
        listViewItemSorter = New ListViewItemComparer(0, SortOrder.Descending, ListViewItemComparer.ComparerMode.DateTime)
        With listViewItemSorter
            .ColumnModes = (New ListViewItemComparer.ComparerMode() {ListViewItemComparer.ComparerMode.String, _
            ListViewItemComparer.ComparerMode.String, ListViewItemComparer.ComparerMode.String})
        End With
        Me.lsvTel.ListViewItemSorter = listViewItemSorter


        Dim pt As Point

        ' Places the window at a fixed offset from the MDI parent's corner.
        pt.X = frmMDI.Location.X + 216
        pt.Y = frmMDI.Location.Y + 134
        Me.Location = pt

        ' Both arrays run 0 to 30 and are filled from index 1, so after reading, i equals the
        ' number of calls read.
        Dim SSQL(30) As String
        Dim SIRI_time(30) As Date
        Dim S1 As String = Nothing
        Dim i As Int16
        Dim xi As Integer
        Dim SSQL_1 As String

        lsvTel.Items.Clear()


        SSQL_1 = "select Time,Tel from CTI  ORDER BY Time DESC"
        sqlCom.CommandText = SSQL_1
        Try
            pRS = sqlCom.ExecuteReader() '抽出
            If pRS.HasRows() Then
                ' i is tested before Read, so at most 30 rows are consumed; for example, 45 stored
                ' calls still give i = 30.
                Do While i < 30 AndAlso pRS.Read()
                    i = i + 1
                    SSQL(i) = CStr(pRS("Tel"))
                    SIRI_time(i) = CDate(pRS("Time"))
                Loop
            End If
        Catch ex As Exception
            DB_Error(ex.Message & (New System.Diagnostics.StackFrame(1)).GetMethod().Name)
        Finally
            pRS.Close()
        End Try

        Dim lvi1 As System.Windows.Forms.ListViewItem
        For xi = 1 To i
            ' Single quotes are doubled so a number containing one cannot end the SQL literal.
            SSQL_1 = "select Name,NameKana from Cust WHERE (Tel1 ='" & Replace(SSQL(xi), "'", "''") & "')or(Tel2 ='" & Replace(SSQL(xi), "'", "''") & "')"
            sqlCom.CommandText = SSQL_1
            Try
                pRS = sqlCom.ExecuteReader() '抽出
                If pRS.HasRows() Then
                    ' If several customers share the number, the last row read sets the name. A
                    ' null or empty Name falls back to NameKana.
                    Do While pRS.Read()
                        If IsDBNull(pRS("Name")) Then
                            S1 = CStr(pRS("NameKana"))
                        ElseIf pRS("Name") = Nothing Then 'ヌルの時
                            S1 = CStr(pRS("NameKana"))
                        Else
                            S1 = CStr(pRS("Name"))
                        End If
                    Loop
                    ' A blank number shows no name, even when customers matched it.
                    If SSQL(xi) = Nothing Then S1 = Nothing
                Else
                    ' With no matching customer, a withheld number shows dashes and any other
                    ' number is marked as new.
                    If SSQL(xi) = "番号非通知" Then
                        S1 = "-----"
                    Else
                        S1 = "新規"
                    End If
                End If
            Catch ex As Exception
                DB_Error(ex.Message & (New System.Diagnostics.StackFrame(1)).GetMethod().Name)
            Finally
                pRS.Close()
            End Try
            ' Column 0 holds the formatted time, subitem 1 the number that cmdGo reads back, and
            ' subitem 2 the name.
            lvi1 = lsvTel.Items.Add(Format(SIRI_time(xi), "yyyy/MM/dd HH:mm"))
            lvi1.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, SSQL(xi)))
            lvi1.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, S1))
        Next xi

        ' Go is usable only when at least one call is listed; the double-click handler depends on
        ' this flag too.
        If lsvTel.Items.Count > 0 Then
            cmdGo.Enabled = True
            lsvTel.Items(0).Selected = True
        Else
            cmdGo.Enabled = False
        End If
    End Sub
    Private Sub lsvTel_ColumnClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ColumnClickEventArgs) Handles lsvTel.ColumnClick
        listViewItemSorter.Column = eventArgs.Column

        '' Perform the sort with these new sort options.
        Me.lsvTel.Sort()
    End Sub

    Private Sub lsvTel_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lsvTel.DoubleClick
        ' Routing through cmdGo keeps a single hand-off path, and an empty list makes the
        ' double-click do nothing.
        If Me.cmdGo.Enabled Then
            cmdGo_Click(cmdGo, New System.EventArgs())
        End If
    End Sub

    Private Sub Shape1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shape1.Click

    End Sub
End Class
