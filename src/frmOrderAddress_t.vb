''' <summary>
''' A pick list that narrows the Address table by the leading characters of ShikuName as they are
''' typed on a bank of character buttons, then copies the chosen row's Zip and Shiku into
''' formPreAddress. Each button click appends its character to txtMojiSearch, and
''' txtMojiSearch_TextChanged reruns the prefix query, rebinds dgvPick through init_dgv, and enables
''' only the buttons whose character can come next. shtMotoNum carries the previous text length
''' between TextChanged calls so the handler can tell typing from deleting, and it auto-extends the
''' text only when typing. Load must fill _cmd50 before the first TextChanged call, because that
''' handler indexes the list by character code.
''' </summary>
Friend Class frmOrderAddress_t
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text length seen by the previous TextChanged call; compared with the new length to decide
    ''' whether the text grew or held (auto-extend allowed) or shrank.
    ''' </summary>
    Private shtMotoNum As Short
    ''' <summary>
    ''' Buttons indexed by the character code they type: Load pads indices 0 to 165 with one button
    ''' so that the list index of each key from 166 to 223 equals its code.
    ''' </summary>
    Private _cmd50 As New List(Of Button)
    ''' <summary>
    ''' Cell font shared by all grid columns, so rebuilding the columns creates no new fonts.
    ''' </summary>
    Private fntPick As New Font("ＭＳ Ｐゴシック", 18)


	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		Me.Close()
	End Sub

	Private Sub cmdGo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGo.Click
        ' Any error while copying the values is skipped and the form still closes.
        On Error Resume Next

        Dim selCell As Point

        selCell = Me.dgvPick.CurrentCellAddress
        ' A Y below zero means the grid has no current row, for example when the search matched
        ' nothing; the form then stays open.
        If selCell.Y < 0 Then
            Exit Sub
        End If

        ' Column 1 is the 〒 column bound to COL1 (Zip) and column 2 is 地名 bound to COL2 (Shiku),
        ' in the order init_dgv adds them; reordering those columns changes what is copied.
        formPreAddress.txtZip.Text = Me.dgvPick.Item(1, Me.dgvPick.CurrentCellAddress.Y).Value
        formPreAddress.txtShiku.Text = Me.dgvPick.Item(2, Me.dgvPick.CurrentCellAddress.Y).Value

        ' Focus moves to the next field on the calling form before this one closes.
        formPreAddress.txtBanchi.Focus()

        Me.Close()
    End Sub

    Private Sub cmdMojiAllClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMojiAllClear.Click
        ' Emptying the text fires TextChanged with length zero, which empties the grid and enables
        ' only the keys for characters that begin some ShikuName.
        Me.txtMojiSearch.Text = Nothing
    End Sub


    Private Sub cmdMojiClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMojiClear.Click
        Dim lngLength As Short

        ' Removes only the last character; the shorter text makes TextChanged see a shrink, so it
        ' does not auto-extend and undo the deletion.
        lngLength = Len(Me.txtMojiSearch.Text)

        If lngLength > 0 Then
            Me.txtMojiSearch.Text = Microsoft.VisualBasic.Left(Me.txtMojiSearch.Text, lngLength - 1)
        End If
    End Sub

    Private Sub frmOrderAddress_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim helpProvider1 As New HelpProvider()
        ' Links F1 on this form to the 200_60_cust.htm topic of the help file.
        helpProvider1.HelpNamespace = modCommon.HELP_FILE_NAME
        helpProvider1.SetHelpNavigator(Me, HelpNavigator.Topic)
        helpProvider1.SetShowHelp(Me, True)
        helpProvider1.SetHelpKeyword(Me, "200_60_cust.htm")

        ' 配列を初期化する
        With Me._cmd50
            ' Indices 0 to 165 are placeholders, all the same button; TextChanged only touches
            ' indices 166 to 223.
            .Clear()

            Dim cnt As Integer
            For cnt = 0 To 165
                .Add(Me._cmd50_177)
            Next
        End With
        ' かなを設定する
        With Me._cmd50
            ' Added in order so _cmd50(n) is _cmd50_n for n from 166 to 223, 58 keys in all.
            .Add(Me._cmd50_166)
            .Add(Me._cmd50_167)
            .Add(Me._cmd50_168)
            .Add(Me._cmd50_169)
            .Add(Me._cmd50_170)
            .Add(Me._cmd50_171)
            .Add(Me._cmd50_172)
            .Add(Me._cmd50_173)
            .Add(Me._cmd50_174)
            .Add(Me._cmd50_175)
            .Add(Me._cmd50_176)
            .Add(Me._cmd50_177)
            .Add(Me._cmd50_178)
            .Add(Me._cmd50_179)
            .Add(Me._cmd50_180)
            .Add(Me._cmd50_181)
            .Add(Me._cmd50_182)
            .Add(Me._cmd50_183)
            .Add(Me._cmd50_184)
            .Add(Me._cmd50_185)
            .Add(Me._cmd50_186)
            .Add(Me._cmd50_187)
            .Add(Me._cmd50_188)
            .Add(Me._cmd50_189)
            .Add(Me._cmd50_190)
            .Add(Me._cmd50_191)
            .Add(Me._cmd50_192)
            .Add(Me._cmd50_193)
            .Add(Me._cmd50_194)
            .Add(Me._cmd50_195)
            .Add(Me._cmd50_196)
            .Add(Me._cmd50_197)
            .Add(Me._cmd50_198)
            .Add(Me._cmd50_199)
            .Add(Me._cmd50_200)
            .Add(Me._cmd50_201)
            .Add(Me._cmd50_202)
            .Add(Me._cmd50_203)
            .Add(Me._cmd50_204)
            .Add(Me._cmd50_205)
            .Add(Me._cmd50_206)
            .Add(Me._cmd50_207)
            .Add(Me._cmd50_208)
            .Add(Me._cmd50_209)
            .Add(Me._cmd50_210)
            .Add(Me._cmd50_211)
            .Add(Me._cmd50_212)
            .Add(Me._cmd50_213)
            .Add(Me._cmd50_214)
            .Add(Me._cmd50_215)
            .Add(Me._cmd50_216)
            .Add(Me._cmd50_217)
            .Add(Me._cmd50_218)
            .Add(Me._cmd50_219)
            .Add(Me._cmd50_220)
            .Add(Me._cmd50_221)
            .Add(Me._cmd50_222)
            .Add(Me._cmd50_223)
        End With
        init_dgv()

        ' Runs the empty-text search by hand so the keys start in the right enabled state; with
        ' length 0 and shtMotoNum 0 no auto-extend happens, and the grid stays empty so cmdGo
        ' starts disabled.
        Call Me.txtMojiSearch_TextChanged(Me.txtMojiSearch, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Rebuilds the whole view from the current text on every change, whether it comes from a key,
    ''' a clear button or this handler's own auto-extend.
    ''' </summary>
    Private Sub txtMojiSearch_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMojiSearch.TextChanged
        Dim lngLength As Short
        Dim blnState As Boolean
        Dim datax As New ListViewItem
        Dim blnSameSearchState(223) As Boolean
        Dim adoAdrs As Short
        Dim lngOffset As Short
        Dim lngCnt As Short
        Dim strNowFirstChar As String
        Dim strNextNeedChars As String
        Dim blnLast As Boolean
        Dim blnNextNeed As Boolean
        Dim strSql As String
        Dim strTest As String
        Dim strMojiText As String

        lngLength = Len(Me.txtMojiSearch.Text)

        ' Equal length counts as typing too, so a change that keeps the length can still
        ' auto-extend.
        If lngLength >= shtMotoNum Then
            blnState = True
        Else
            blnState = False
        End If
        shtMotoNum = lngLength

        'リストをクリアする
        strMojiText = Me.txtMojiSearch.Text
        ' Clears the grid's data and columns, so an empty search or a failed query leaves no rows.
        init_dgv()

        ' Every key starts disabled; only characters found in the query results are enabled again
        ' below.
        For lngCnt = 166 To 223
            Me._cmd50(lngCnt).Enabled = False
            Me._cmd50(lngCnt).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        Next lngCnt

        strNowFirstChar = Nothing
        lngOffset = 0
        strNextNeedChars = Nothing
        blnLast = True
        strTest = Nothing
        If lngLength <> 0 Then

            Me.cmdMojiClear.Enabled = True
            Me.cmdMojiAllClear.Enabled = True

            Dim dt As System.Data.DataTable = New System.Data.DataTable()
            Dim adCol As System.Data.DataColumn
            Dim adRow As System.Data.DataRow

            adCol = New System.Data.DataColumn()
            adCol.DataType = System.Type.GetType("System.String")
            adCol.ColumnName = "COL0"
            dt.Columns.Add(adCol)

            adCol = New System.Data.DataColumn()
            adCol.DataType = System.Type.GetType("System.String")
            adCol.ColumnName = "COL1"
            dt.Columns.Add(adCol)

            adCol = New System.Data.DataColumn()
            adCol.DataType = System.Type.GetType("System.String")
            adCol.ColumnName = "COL2"
            dt.Columns.Add(adCol)

            ' Prefix match with quotes doubled: for the text "ab" the query is SELECT * from
            ' Address where left(ShikuName,2) = 'ab'.
            strSql = "SELECT * from Address where left(ShikuName," & lngLength & ") = '" & Replace(strMojiText, "'", "''") & "'"
            sqlCom.CommandText = strSql
            Try
                pRS = sqlCom.ExecuteReader()
                If pRS.HasRows Then
                    While pRS.Read()
                        adRow = dt.NewRow()
                        adRow("COL0") = pRS("ShikuName")
                        adRow("COL1") = pRS("Zip")
                        adRow("COL2") = pRS("Shiku")
                        ' The character just after the prefix: for prefix length 2 and the name
                        ' "abcd" it is "c", and it is empty when the name equals the prefix.
                        strNowFirstChar = Mid(pRS("ShikuName"), lngLength + 1, 1)
                        If strNowFirstChar <> Nothing Then
                            lngOffset = Asc(strNowFirstChar)
                            ' Only codes 166 to 223 have keys, so other characters enable nothing
                            ' but are still collected below.
                            If lngOffset >= 166 And lngOffset <= 223 Then
                                Me._cmd50(lngOffset).Enabled = True
                                Me._cmd50(lngOffset).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
                            End If

                            ' Compares the whole collected string with one character, so
                            ' strNextNeedChars stays one character long only while every row's
                            ' next character is the same: rows giving a, a, b yield "a", then "a",
                            ' then "ab". Only its length is used later.
                            If strNextNeedChars <> strNowFirstChar Then
                                strNextNeedChars = strNextNeedChars & strNowFirstChar
                            End If
                        Else
                            ' A name that ends at the prefix means the current text is already a
                            ' complete reading, so auto-extend is turned off.
                            blnLast = False
                        End If
                        dt.Rows.Add(adRow)
                    End While
                End If
            Catch ex As Exception
                ' The logged text gets the name of the method one frame up the stack, the caller
                ' of this handler.
                DB_Error(ex.Message + New StackFrame(1).GetMethod().Name)
            Finally
                pRS.Close()
            End Try
            ' Rows reach the columns made by init_dgv through their COL0 to COL2 DataPropertyName
            ' values.
            dgvPick.DataSource = dt
        Else
            ' With no text there is nothing to delete, so both delete keys are off; the grid stays
            ' unbound and empty.
            Me.cmdMojiClear.Enabled = False
            Me.cmdMojiAllClear.Enabled = False

            ' Reads every address only to enable the keys for first characters; no rows go into
            ' the grid.
            strSql = "SELECT * from Address"
            sqlCom.CommandText = strSql
            Try
                pRS = sqlCom.ExecuteReader()
                If pRS.HasRows Then
                    While pRS.Read()
                        ' A null ShikuName gives an empty first character and enables no key.
                        If IsDBNull(pRS("ShikuName")) Then
                            strTest = Nothing
                        Else
                            strTest = pRS("ShikuName")
                        End If
                        strNowFirstChar = Mid(strTest, 1, 1)
                        If strNowFirstChar <> "" Then
                            lngOffset = Asc(strNowFirstChar)
                            If lngOffset >= 166 And lngOffset <= 223 Then
                                Me._cmd50(lngOffset).Enabled = True
                                Me._cmd50(lngOffset).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
                            End If
                        End If
                    End While
                End If
            Catch ex As Exception
                DB_Error(ex.Message + New StackFrame(1).GetMethod().Name)
            Finally
                pRS.Close()
            End Try
        End If
        ' cmdGo is enabled only when the search produced rows.
        If Me.dgvPick.Rows.Count > 0 Then
            cmdGo.Enabled = True
        Else
            cmdGo.Enabled = False
        End If

        ' Auto-extends when the text grew or held, no match ends at the prefix, and all matches
        ' share one next character: if every name after "ab" continues with "c", the text becomes
        ' "abc". Setting Text re-enters this handler, which repeats until the matches branch or
        ' one ends.
        If blnLast And (Len(strNextNeedChars) = 1) And blnState Then
            Me.txtMojiSearch.Text = strMojiText & strNextNeedChars
            ' Puts the caret after the added characters.
            Me.txtMojiSearch.SelectionStart = Len(Me.txtMojiSearch.Text)
        End If

    End Sub

    ''' <summary>
    ''' One handler serves all 58 character keys.
    ''' </summary>
    Private Sub _cmd50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    _cmd50_183.Click, _cmd50_182.Click, _cmd50_181.Click, _cmd50_180.Click, _cmd50_179.Click, _
    _cmd50_178.Click, _cmd50_177.Click, _cmd50_168.Click, _cmd50_176.Click, _cmd50_175.Click, _
    _cmd50_174.Click, _cmd50_173.Click, _cmd50_172.Click, _cmd50_171.Click, _cmd50_169.Click, _
    _cmd50_170.Click, _cmd50_167.Click, _cmd50_166.Click, _
    _cmd50_191.Click, _cmd50_190.Click, _cmd50_189.Click, _cmd50_188.Click, _
    _cmd50_187.Click, _cmd50_186.Click, _cmd50_185.Click, _cmd50_184.Click, _cmd50_199.Click, _
    _cmd50_198.Click, _cmd50_197.Click, _cmd50_196.Click, _cmd50_195.Click, _cmd50_194.Click, _
    _cmd50_193.Click, _cmd50_192.Click, _cmd50_207.Click, _cmd50_206.Click, _cmd50_205.Click, _
    _cmd50_204.Click, _cmd50_203.Click, _cmd50_202.Click, _cmd50_201.Click, _cmd50_200.Click, _
    _cmd50_215.Click, _cmd50_214.Click, _cmd50_213.Click, _cmd50_212.Click, _cmd50_211.Click, _
    _cmd50_210.Click, _cmd50_209.Click, _cmd50_208.Click, _cmd50_223.Click, _cmd50_222.Click, _
    _cmd50_221.Click, _cmd50_220.Click, _cmd50_219.Click, _cmd50_218.Click, _cmd50_217.Click, _
    _cmd50_216.Click

        Dim blnSearch As Boolean
        Dim lngLength As Short
        Dim shtMojiNo As Short

        ' Each key's Tag holds the character code it types; Chr turns it into the character, and
        ' appending it fires TextChanged.
        shtMojiNo = CType(sender, Button).Tag
        Me.txtMojiSearch.Text &= Chr(shtMojiNo)
    End Sub

    ' 地名表示グリッドの設定をする
    Private Sub init_dgv()


        With Me.dgvPick
            ' Unbinds before clearing the columns; TextChanged calls this before every search so
            ' each result starts from fresh columns.
            .DataSource = Nothing
            .Columns.Clear()
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeRows = False
            .MultiSelect = False
            .ReadOnly = True
            .RowHeadersVisible = False
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            ' The DataPropertyName values must match the DataTable column names built in
            ' TextChanged, or the cells stay blank.
            Dim ADDRESS_KANA = New DataGridViewTextBoxColumn With {.DataPropertyName = "COL0", .Name = "地名ヨミ", .Width = 350}
            Dim ADDRESS_ZIP = New DataGridViewTextBoxColumn With {.DataPropertyName = "COL1", .Name = "〒", .Width = 120}
            Dim ADDRESS_ADDRESS = New DataGridViewTextBoxColumn With {.DataPropertyName = "COL2", .Name = "地名", .Width = 420}

            .Columns.AddRange(ADDRESS_KANA, ADDRESS_ZIP, ADDRESS_ADDRESS)

            .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns(0).DefaultCellStyle.Font = fntPick
            .Columns(1).DefaultCellStyle.Font = fntPick
            .Columns(2).DefaultCellStyle.Font = fntPick
        End With

    End Sub

    Private Sub dgvPick_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPick.CellDoubleClick
        ' Double-clicking a row picks it as cmdGo would, using the grid's current row.
        Call Me.cmdGo_Click(Me.cmdGo, New System.EventArgs())
    End Sub

    Private Sub frmOrderAddress_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' The shared font is created with the form and released here once, when the form is
        ' disposed.
        fntPick.Dispose()
    End Sub

    Private Sub pic50_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic50.Paint

    End Sub
End Class
