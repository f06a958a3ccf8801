Option Strict Off
Option Explicit On
Imports MSIME
Friend Class frmOrder_t
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set to True before each customer lookup and cleared once a Cust row is found. btnCheck_Click
    ''' uses it to pick which status branch to show, and btnOut_Click uses it to decide whether the
    ''' takeout record must be registered.
    ''' </summary>
    Dim blnNewCust As Boolean '新規顧客フラグ
    Dim intMotoNum As Short  '元の注文数
    ''' <summary>
    ''' Filled by CTI_Read from the serial device or the cti.dat file. Rireki_Set logs it and
    ''' btnCTI_Click copies it into txtTel. An empty value means nothing was read.
    ''' </summary>
    Dim strInTel As String '入力した履歴に残す電話番号
    ''' <summary>
    ''' True when the looked-up number matched the Tel1 column. Forced to True for new customers and
    ''' for the takeout record. DispToRec uses it to decide whether the entered number is written to
    ''' Tel1 or Tel2.
    ''' </summary>
    Dim blnTel1 As Boolean '電話番号がTel1に該当するか
    Dim ctiTel As ctiIntel
    ''' <summary>
    ''' Declared WithEvents so that the Converted event reaches clsFurigana_Converted. It is bound
    ''' to txtName in the Load handler.
    ''' </summary>
    Dim WithEvents clsTextBox1Furi As Deliclient.IMEComp.Furigana
    ''' <summary>
    ''' The customer-field TextChanged handlers set this to True. It is cleared after a lookup, at
    ''' the start of a new registration and after moving on to the order screen. Activated reads it
    ''' to avoid reloading over edits, and _btnNext_Click reads it to offer a save.
    ''' </summary>
    Dim blnDataChange As Boolean

    '**********************************************************
    '　　　フォームロード
    '**********************************************************
    Private Sub frmOrder_t_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Repeats the lookup whenever the form is reactivated, but only if nothing was edited and
        ' the phone box holds a number longer than six characters. For example, "0312345" (7
        ' characters) triggers it and "12345" does not. Because these are And, not AndAlso, all
        ' three conditions are always evaluated.
        If Not blnDataChange And IsNumeric(txtTel.Text) And Len(txtTel.Text) > 6 Then btnCheck_Click(btnCheck, New System.EventArgs())
    End Sub
    Private Sub frmOrder_t_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ヘルプの設定
        Dim hp As New System.Windows.Forms.HelpProvider
        hp.HelpNamespace = HELP_FILE_NAME
        hp.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        hp.SetShowHelp(Me, True)
        hp.SetHelpKeyword(Me, "310_20_cust.htm")

        ' Prefills the phone box, and the first preset button, with the shop's first number. The
        ' caret is placed at the end so keypad digits append to it.
        txtTel.Text = Deliclient.ShopData.Tel(0)
        _cmdNo_12.Text = Deliclient.ShopData.Tel(0)
        txtTel.SelectionStart = Len(txtTel.Text)
        ' Attaches the furigana helper to txtName so that its conversions are raised through
        ' clsTextBox1Furi.Converted.
        clsTextBox1Furi = New Deliclient.IMEComp.Furigana(txtName)
        ' Timer1 only acts as a timeout flag for the serial wait loops. Send_Receive and
        ' Aroha_Receive set their own 1.5 s interval before enabling it.
        Timer1.Enabled = False '初期は無効
        Timer1.Interval = 3000 '約３秒
        ' The order buttons and customer fields stay disabled until a lookup, a takeout selection
        ' or a CTI read enables them.
        Menu_enabled(False)
        Menu_enabled2(False)
        Call Re_View()

    End Sub
    '**********************************************************
    '　　　ﾒﾆｭｰの切換
    '**********************************************************
    Public Sub Menu_enabled(ByVal pTF As Boolean)
        If pTF = True Then
            _btnNext_1.Enabled = True
            _btnNext_2.Enabled = True
        Else
            _btnNext_1.Enabled = False
            _btnNext_2.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Enables or disables the customer-detail panel, its text boxes and its helper buttons
    ''' together. btnZip stays disabled even when pTF is True if both the zip and address boxes are
    ''' empty.
    ''' </summary>
    Public Sub Menu_enabled2(ByVal pTF As Boolean)
        picPanel2.Enabled = pTF
        If pTF = True Then
            btnName50.Enabled = True
            btnFuri.Enabled = True
            btnAddress.Enabled = True
            btnBuilding.Enabled = True
            ' The concatenation is empty only when both boxes are empty. This is the same rule the
            ' zip and address TextChanged handlers apply.
            If txtZip.Text & txtShiku.Text = vbNullString Then
                btnZip.Enabled = False
            Else
                btnZip.Enabled = True
            End If
        Else
            btnName50.Enabled = False
            btnFuri.Enabled = False
            btnAddress.Enabled = False
            btnBuilding.Enabled = False
            btnZip.Enabled = False
        End If
        txtNameKana.Enabled = pTF
        txtName.Enabled = pTF
        txtZip.Enabled = pTF
        txtShiku.Enabled = pTF
        txtBanchi.Enabled = pTF
        txtBuilding.Enabled = pTF
        txtEtc.Enabled = pTF
        txtAttr.Enabled = pTF
    End Sub
    '**********************************************************
    '　　　フォームのデザインを再表示
    '**********************************************************
    Public Sub Re_View()
        Dim pstrRegis As String

        'CTIボタンの活性制御
        pstrRegis = GetSetting("Deli_taro", "CTI", "USE", "")
        If pstrRegis = "1" Or pstrRegis = "2" Then
            btnCTI.Enabled = True
            cmdRireki.Enabled = True
            cmdRireki.BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
        Else
            btnCTI.Enabled = False
            cmdRireki.Enabled = False
            cmdRireki.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        End If

    End Sub
    '**********************************************************
    '　　　テンキーのクリック
    '**********************************************************
    Private Sub _cmdNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNo_9.Click, _cmdNo_8.Click, _cmdNo_7.Click, _cmdNo_6.Click, _cmdNo_5.Click, _cmdNo_4.Click, _cmdNo_3.Click, _cmdNo_2.Click, _cmdNo_1.Click, _cmdNo_0.Click
        ' The pressed key's caption (its digit) is appended to the phone box. Focus and caret go
        ' back to the end so that typing and further key presses continue from there.
        txtTel.Text = txtTel.Text & CType(sender, System.Windows.Forms.Button).Text
        txtTel.Focus()
        txtTel.SelectionStart = Len(txtTel.Text)
    End Sub
    Private Sub _cmdNo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNo_12.Click, _cmdNo_13.Click, _cmdNo_14.Click, _cmdNo_15.Click
        ' A preset button replaces the whole phone number with its own caption instead of
        ' appending to it.
        txtTel.Text = CType(sender, System.Windows.Forms.Button).Text
        txtTel.Focus()
        txtTel.SelectionStart = Len(txtTel.Text)
    End Sub
    Private Sub _cmdNo_K_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNo_12.Click, _cmdNo_13.Click, _cmdNo_14.Click, _cmdNo_15.Click
        txtTel.Text = CType(sender, System.Windows.Forms.Button).Text
        txtTel.Focus()
        txtTel.SelectionStart = Len(txtTel.Text)
    End Sub
    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        ' Acts as a backspace by dropping the last character. The empty check keeps Left from
        ' being asked for a length of -1.
        If txtTel.Text <> vbNullString Then txtTel.Text = Microsoft.VisualBasic.Left(txtTel.Text, Len(txtTel.Text) - 1)
    End Sub
    Private Sub cmdAllClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAllClear.Click
        txtTel.Text = vbNullString
    End Sub
    '**********************************************************
    '　　　履歴の選択
    '**********************************************************
    Private Sub cmdRireki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRireki.Click
        ' The history button is disabled before the history dialog opens modally. In the code
        ' shown here, only Re_View re-enables it.
        cmdRireki.Enabled = False
        frmTelIn_t.ShowDialog()
    End Sub
    '**********************************************************
    '　　　確認をクリック（店内用）
    '**********************************************************
    Public Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        Dim blnNew As Boolean   '新規フラグ
        Dim strStatus As String
        Dim pstrSQL As String

        '顧客ステータスラベルの初期化
        frmMDI.StatusBar1.Items(2).Text = ""
        ' Hyphens are stripped before validation, so "03-1234-5678" becomes "0312345678" and
        ' passes the numeric check.
        txtTel.Text = Replace(txtTel.Text, "-", vbNullString)
        If Not IsNumeric(txtTel.Text) Or txtTel.Text Like "*-*" Then
            MsgBox("数字以外は入力できません。", MsgBoxStyle.Exclamation, "数字以外が入力されました")
            txtTel.Text = vbNullString
            txtTel.Focus()
            Exit Sub
        End If
        ' The previous customer's details are cleared and the fields are enabled before searching,
        ' so a miss never leaves stale data on screen.
        txtNameKana.Text = vbNullString
        txtName.Text = vbNullString
        txtZip.Text = vbNullString
        txtShiku.Text = vbNullString
        txtBanchi.Text = vbNullString
        txtBuilding.Text = vbNullString
        txtEtc.Text = vbNullString
        txtAttr.Text = vbNullString
        Menu_enabled2(True)

        '１．顧客データを検索する
        pstrSQL = "select ID,Tel1 from Cust where (Tel1 = '" & txtTel.Text & "')or(Tel2 = '" & txtTel.Text & "') "
        sqlCom.CommandText = pstrSQL
        ' The customer is assumed to be new until a row proves otherwise.
        blnNewCust = True

        Try
            pRS = sqlCom.ExecuteReader()
            If pRS.HasRows Then
                ' Only the first matching row is used. The reader is closed before RecToDisp runs
                ' its own query, then control jumps to DispStatus, skipping the Tel-table lookup.
                ' The Finally block still runs on the way out.
                While pRS.Read '該当顧客あり
                    blnNewCust = False
                    ' If the number is the customer's Tel1, later edits are saved into Tel1.
                    ' Otherwise the number is treated as their second phone and saved into Tel2.
                    If txtTel.Text = pRS("Tel1") Then
                        blnTel1 = True
                    Else
                        blnTel1 = False
                    End If
                    CurrentID = pRS("ID")
                    pRS.Close()
                    Call RecToDisp(CurrentID)
                    GoTo DispStatus
                End While
            End If
        Catch excep As Exception

            Call DB_Error(excep.Message & New StackFrame(1).GetMethod.Name)
        Finally
            pRS.Close()
        End Try

        '顧客マスタに無かった場合、顧客ステータスをチェック
        '**********************************************
        'Tel1にこの番号がある場合は移行なので無視
        '**********************************************
        pstrSQL = "select * from Tel where (Tel = '" & txtTel.Text & "')"
        sqlCom.CommandText = pstrSQL
        blnNew = False

        Try

            pRS = sqlCom.ExecuteReader()
            If pRS.HasRows Then '該当顧客あり
                While pRS.Read
                    blnNew = True
                    ' Only the first Tel row is copied into the form.
                    txtName.Text = pRS("Name")
                    txtZip.Text = pRS("Zip")
                    txtShiku.Text = pRS("Address")
                    Exit While
                End While
            End If

        Catch excep As Exception

            Call DB_Error(excep.Message & New StackFrame(1).GetMethod.Name)
        Finally
            pRS.Close()
        End Try

' Reached either by the GoTo after a Cust match or by falling through after the Tel-table search.
DispStatus:
        If blnNewCust = True Then
            '新規顧客処理
            lblMsg.Text = vbCrLf & "新規客です"
            lblMsg.Visible = True
            lblMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
            btnNew.Enabled = True
            btnChange.Enabled = False
            btnCust.Enabled = False

            Menu_enabled(False)

            ' If the Tel table supplied nothing, the kana box gets the placeholder "ｳｴ", fully
            ' selected, so that the first keystroke replaces it.
            If blnNew = False Then 'NewRecord
                txtName.Text = vbNullString
                txtNameKana.Text = "ｳｴ"
                txtNameKana.SelectionStart = 0
                txtNameKana.SelectionLength = 2
                txtNameKana.Focus()
            End If
            ' A new customer's number will be stored as Tel1 when registered.
            blnTel1 = True
        Else
            '既存顧客処理
            Select Case CustomerData.Rank(1)
                Case 1
                    strStatus = "Ｓ"
                Case 2
                    strStatus = "Ａ"
                Case 3
                    strStatus = "Ｂ"
                Case 4
                    strStatus = "Ｃ"
                Case 5
                    strStatus = "Ｄ"
                Case 6
                    strStatus = "Ｚ"
                Case Else
                    strStatus = ""
            End Select
            lblMsg.Text = vbCrLf & strStatus & "顧客です"
            lblMsg.Visible = True
            lblMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0C0)
            btnNew.Enabled = False
            btnChange.Enabled = True
            btnCust.Enabled = True
            Menu_enabled(True)
        End If

        ' When pstrMailOrder(1) holds a value, elements 2 to 7 overwrite the displayed name and
        ' address fields. Elements 8 and 9 set mail and DM, and any conversion error on those two
        ' is swallowed.
        If pstrMailOrder(1) <> vbNullString Then

            txtNameKana.Text = pstrMailOrder(2)
            txtName.Text = pstrMailOrder(3)
            txtZip.Text = pstrMailOrder(4)
            txtShiku.Text = pstrMailOrder(5)
            txtBanchi.Text = pstrMailOrder(6)
            txtBuilding.Text = pstrMailOrder(7)
            Try
                CustomerData.Mail = pstrMailOrder(8)
                CustomerData.DM = pstrMailOrder(9)
            Catch excp As Exception
            End Try
        End If
        ' This is cleared last because filling the text boxes above fires the TextChanged
        ' handlers, which set it to True.
        blnDataChange = False
    End Sub
    '********************************************************
    '　　　CTI
    '********************************************************
    Private Sub btnCTI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCTI.Click
        ' The order matters: CTI_Read fills strInTel, Rireki_Set logs it, and only then is it
        ' copied into the phone box.
        Call CTI_Read()
        Call Rireki_Set()
        txtTel.Text = strInTel
        ' Text that is not numeric means no usable number arrived. This covers an empty result or
        ' a status message from Send_Receive or Aroha_Receive. In that case the form is reset to a
        ' blank, locked state with the text selected for typing. A numeric result runs the normal
        ' lookup.
        If Not IsNumeric(txtTel.Text) Then
            txtTel.Focus()
            txtTel.SelectionStart = 0
            txtTel.SelectionLength = 20
            txtNameKana.Text = "ｳｴ"
            txtName.Text = ""
            txtZip.Text = vbNullString
            txtShiku.Text = vbNullString
            txtBanchi.Text = vbNullString
            txtBuilding.Text = vbNullString
            txtEtc.Text = vbNullString
            txtAttr.Text = vbNullString
            Menu_enabled(False)
            Menu_enabled2(False)
            lblMsg.Text = vbNullString
            btnNew.Enabled = False
            btnChange.Enabled = False
            btnCust.Enabled = False
            lblMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        Else
            btnCheck_Click(btnCheck, New System.EventArgs())
        End If
    End Sub
    ''' <summary>
    ''' Chooses the caller-ID source from CtiData.Use. With "1", KIKI "0" sends the configured AT
    ''' command through Send_Receive and KIKI "1" polls through Aroha_Receive. With "2", the first
    ''' line of cti.dat in CtiData.Path is read. With any other value, strInTel stays empty.
    ''' </summary>
    Public Sub CTI_Read()
        Dim intFilenum As Short
        strInTel = vbNullString
        'ＣＴＩタイプにより分岐する
        If CtiData.Use = "1" Then  'アドバンス
            'ＡＴコマンド
            If CtiData.KIKI = "0" Then
                strInTel = Send_Receive(CtiData.AT & vbCrLf)
            ElseIf CtiData.KIKI = "1" Then
                strInTel = Aroha_Receive(1)

            End If


        ElseIf CtiData.Use = "2" Then

            'フォルダ参照

            intFilenum = FreeFile()
            ' Errors are suppressed so that a missing or locked file leaves strInTel empty. That
            ' empty value then produces the settings message below.
            On Error Resume Next
            FileOpen(intFilenum, CtiData.Path & "\cti.dat", OpenMode.Input, , OpenShare.LockReadWrite)
            strInTel = LineInput(intFilenum)
            FileClose(intFilenum)

            If strInTel = vbNullString Then
                MsgBox("着信番号参照フォルダの設定が間違っています。" & vbCrLf & _
                    "左メニューの[設定]-[CTI設定]で参照フォルダを確認して下さい。", MsgBoxStyle.Exclamation, "着信番号を参照できません")
            End If


            On Error GoTo 0

        End If

    End Sub
    ''' <summary>
    ''' Opens the port at 38400 baud, 8 data bits, no parity, 1 stop bit and sends pstrOUT. It
    ''' collects reply lines until "USER" appears or about 1.5 s pass. If the reply has no
    ''' calling-party line, it discards it and sends again. Finally it extracts the number after "=
    ''' " on that line.
    ''' </summary>
    Private Function Send_Receive(ByVal pstrOUT As String) As String
        Dim bytStr() As Byte
        Dim str1 As String = Nothing
        Dim strBuff As String = Nothing
        Dim strREQ As String
        Dim strREQ2() As String
        Dim strREQ3() As String
        Dim i As Short

        ' The second assignment is the one that counts: reading stops once the buffer contains
        ' "USER".
        strREQ = "OK" & vbCrLf
        strREQ = "USER"

        With SerialPort1
            ' A port that is already open is reported as in use by another program. Every exit
            ' path through EndProcess closes it again.
            If .IsOpen = False Then
                .PortName = "COM" & CtiData.Port
                .BaudRate = 38400
                .Parity = IO.Ports.Parity.None
                .DataBits = 8
                .StopBits = IO.Ports.StopBits.One
                .RtsEnable = True
                .ReadTimeout = 1500
                Try
                    .Open()
                    .DiscardInBuffer()
                Catch ex As Exception
                    MsgBox("通信できません。" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "通信不能")
                    Send_Receive = vbNullString
                    GoTo EndProcess
                End Try
            Else
                MsgBox("他のプログラムが指定ポートを使用しています。", MsgBoxStyle.Exclamation, "通信不能")
                Send_Receive = vbNullString
                GoTo EndProcess
            End If
        End With

        ' btnCTI is disabled during the exchange and re-enabled at EndProcess.
        btnCTI.Enabled = False

        bytStr = System.Text.Encoding.ASCII.GetBytes(pstrOUT)  '送信
        Do
            SerialPort1.Write(bytStr, 0, bytStr.GetLength(0))
            ' Pumps UI messages until the output buffer has drained.
            While SerialPort1.BytesToWrite > 0
                My.Application.DoEvents()
            End While

            ' Timer1_Tick disables the timer, which ends the wait loop below after about 1.5 s.
            ' The form is disabled because DoEvents would otherwise let the user click during the
            ' wait.
            Timer1.Interval = 1500  'タイマーを１.５秒に設定
            Timer1.Enabled = True
            Me.Enabled = False
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            Do While Timer1.Enabled = True

                System.Windows.Forms.Application.DoEvents() '他の処理の実行を許可する
                If SerialPort1.BytesToRead > 0 Then
                    Try
                        ' ReadLine waits up to ReadTimeout (1500 ms) for a newline. A timeout
                        ' shows a message and returns an empty string.
                        strBuff = strBuff & SerialPort1.ReadLine()
                    Catch ex As System.TimeoutException
                        MsgBox("通信できません。" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "通信不能")
                        Send_Receive = vbNullString
                        GoTo EndProcess
                    End Try
                    If InStr(strBuff, strREQ) > 0 Then Exit Do
                End If
            Loop

            ' If text arrived but has no calling-party line, it is discarded and the command is
            ' sent again. The loop exits when the buffer is empty after the timeout, or when it
            ' contains the calling-party line.
            If (Len(strBuff) > 0 And InStr(strBuff, "RECEIVE CALLING PARTY") = 0) Then
                strBuff = vbNullString
                SerialPort1.DiscardInBuffer()
            Else
                Exit Do
            End If
        Loop

        Console.WriteLine(strBuff)

        ' An empty buffer returns non-numeric text, which btnCTI_Click treats as "no number".
        If strBuff = "" Then
            Send_Receive = "通信できません"
            GoTo EndProcess
        End If

        ' Splits on CR and scans every piece except the last. For example, "RECEIVE CALLING PARTY
        ' = 0312345678" splits at "= " into "0312345678". That has four digits in a row, matches
        ' "*####*" and is returned. "BUFFER EMPTY" maps to the withheld-number text, and anything
        ' else maps to the unknown text.
        strREQ2 = Split(strBuff, vbCr, , vbBinaryCompare)
        For i = 0 To (UBound(strREQ2) - 1)
            If InStr(strREQ2(i), "RECEIVE CALLING PARTY") > 0 Then
                strREQ3 = Split(strREQ2(i), "= ", , vbBinaryCompare)
                If strREQ3(1) Like "*####*" Then
                    Send_Receive = strREQ3(1)
                ElseIf strREQ3(1) = "BUFFER EMPTY" Then
                    Send_Receive = "番号非通知"
                Else
                    Send_Receive = "不明"
                End If
                GoTo EndProcess
            End If
        Next i
' Every exit path lands here to close the port, restore the cursor, re-enable the form and
' re-enable btnCTI. If no calling-party line was found, the function returns Nothing.
EndProcess:
        If Not SerialPort1 Is Nothing Then SerialPort1.Close()
        Cursor.Current = System.Windows.Forms.Cursors.Default
        Me.Enabled = True
        btnCTI.Enabled = True

    End Function
    ''' <summary>
    ''' Makes up to three attempts at 9600 baud, 7 data bits, even parity, 1 stop bit. Each attempt
    ''' sends STX "M01" ETX and gathers the reply until an ETX arrives or about 1.5 s pass. The
    ''' number is then read from fixed positions in the reply.
    ''' </summary>
    Public Function Aroha_Receive(ByVal pintMemory As Short) As String
        Dim bytStr() As Byte
        Dim str1 As String = Nothing
        Dim pstrIN As String = Nothing
        Dim pstrRET As String
        Dim i As Integer
        For i = 1 To 3

            With SerialPort1
                ' As in Send_Receive, a port that is already open is reported as in use and no
                ' request is sent.
                If .IsOpen = False Then
                    .PortName = "COM" & CtiData.Port
                    .BaudRate = 9600
                    .Parity = IO.Ports.Parity.Even
                    .DataBits = 7
                    .StopBits = IO.Ports.StopBits.One
                    .RtsEnable = True
                    .ReadTimeout = 1500
                    ' 一度閉じて再openする(通信一時停止状態解除のため)
                    Try
                        .Open()
                        .Close()
                        .Open()
                    Catch ex As Exception
                        MsgBox("通信できません。" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "通信不能")
                        pstrRET = vbNullString
                        GoTo EndProcess
                    End Try
                Else
                    MsgBox("他のプログラムが指定ポートを使用しています。", MsgBoxStyle.Exclamation, "通信不能")
                    pstrRET = vbNullString
                    GoTo EndProcess
                End If
            End With

            Me.Enabled = False
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            bytStr = System.Text.Encoding.ASCII.GetBytes(Chr(2) & "M01" & Chr(3))  '送信
            SerialPort1.Write(bytStr, 0, bytStr.GetLength(0))
            While SerialPort1.BytesToWrite > 0
                My.Application.DoEvents()
            End While
            Timer1.Interval = 1500  'タイマーを１.５秒に設定
            Timer1.Enabled = True

            Do While Timer1.Enabled = True
                System.Windows.Forms.Application.DoEvents() '他の処理の実行を許可する
                If SerialPort1.ReceivedBytesThreshold > 0 Then
                    Try
                        ' ReadExisting appends whatever is buffered. The loop ends at an ETX
                        ' character or when the timer tick clears Enabled.
                        pstrIN = pstrIN & SerialPort1.ReadExisting()
                    Catch ex As System.TimeoutException
                        MsgBox("通信できません。", MsgBoxStyle.Exclamation, "通信不能")
                        pstrRET = vbNullString
                        GoTo EndProcess
                    End Try
                    If InStr(pstrIN, Chr(3)) > 0 Then Exit Do
                End If
            Loop
            ' Any received text ends the retries. Otherwise the port is closed and the loop
            ' reopens it for the next attempt, writing the attempt number to the console.
            If pstrIN <> vbNullString Then Exit For
            SerialPort1.Close()
            Console.Write(i)
        Next


        If pstrIN = vbNullString Then
            MsgBox("通信できません。", MsgBoxStyle.Exclamation, "通信不能")
            pstrRET = vbNullString
            GoTo EndProcess
        End If

        ' Characters 2 to 10 form a nine-character field, and all nines means there is no call
        ' history. Characters 11 to 30, trimmed, are the number. For example, a reply whose
        ' positions 11 to 30 hold "0312345678" padded with spaces yields "0312345678".
        If Mid(pstrIN, 2, 9) = "999999999" Then
            pstrRET = "着信履歴がありません"
            GoTo EndProcess
        End If
        pstrRET = Trim(Mid(pstrIN, 11, 20))
        Select Case pstrRET
            ' A single letter O, C, P or S in the number field is reported as a withheld number.
            ' An empty field is reported as a communication failure.
            Case "O", "C", "P", "S"
                pstrRET = "番号非通知"
            Case ""
                pstrRET = "NDAと通信できません"
        End Select

' Shared exit: closes the port, restores the cursor and form and returns pstrRET. Unlike
' Send_Receive, this path does not touch btnCTI.
EndProcess:
        If Not SerialPort1 Is Nothing Then SerialPort1.Close()
        Cursor.Current = System.Windows.Forms.Cursors.Default
        Me.Enabled = True
        Aroha_Receive = pstrRET
    End Function

    ''' <summary>
    ''' Logs strInTel into the CTI table and skips it when it repeats the newest entry. It then
    ''' trims the table back to 30 rows and shows the number in the status bar.
    ''' </summary>
    Public Sub Rireki_Set()
        Dim pstrSubTel As String
        Dim datTime As Date
        Dim intHd As Short
        Dim pstrSQL As String

        If strInTel = vbNullString Then Exit Sub
        pstrSubTel = vbNullString

        '１．重複処理（最新日時が同じであればなにもしない）
        pstrSQL = "select Time,Tel,Name from CTI ORDER BY Time DESC"
        sqlCom.CommandText = pstrSQL
        Try
            pRS = sqlCom.ExecuteReader()

            If pRS.HasRows Then '該当あり
                ' Because of ORDER BY Time DESC, only the newest entry's number is read.
                While pRS.Read
                    pstrSubTel = pRS("Tel")
                    Exit While
                End While
            End If



        Catch excep As Exception
            Call DB_Error(excep.Message & New StackFrame(1).GetMethod.Name)
        Finally
            pRS.Close()
        End Try
        '２．データのInsert
        datTime = Date.Parse(Now)
        ' Consecutive duplicates are not logged. If the same caller is read twice in a row, only
        ' one row is stored.
        If strInTel <> pstrSubTel Then
            pstrSQL = "insert into CTI (Time,Tel) values('" & datTime & "','" & addSlashes(strInTel) & "')"
            sqlCom.CommandText = pstrSQL
            Try

                pRS = sqlCom.ExecuteReader()


            Catch excep As Exception
                Call DB_Error(excep.Message & New StackFrame(1).GetMethod.Name)
            Finally
                pRS.Close()
            End Try
        End If
        '３．CTIレコード数を調べ、３０を越えていた場合、日時の古いレコードを３０まで削る
        pstrSQL = "select COUNT(Time) from CTI"
        sqlCom.CommandText = pstrSQL
        Try
            pRS = sqlCom.ExecuteReader()
            If pRS.HasRows Then '該当あり
                While pRS.Read
                    intHd = pRS.Item(0)
                    Exit While
                End While
            End If

        Catch excep As Exception
            Call DB_Error(excep.Message & New StackFrame(1).GetMethod.Name)
        Finally
            pRS.Close()
        End Try
        ' Deletes one oldest row per pass and counts down. For example, 32 rows lead to two
        ' deletes and leave 30.
        Do While intHd > 30
            pstrSQL = "delete from CTI WHERE TIME = (SELECT min(TIME) FROM CTI) "
            sqlCom.CommandText = pstrSQL
            Try
                pRS = sqlCom.ExecuteReader()


            Catch excep As Exception
                Call DB_Error(excep.Message & New StackFrame(1).GetMethod.Name)
            Finally
                pRS.Close()
            End Try
            intHd = intHd - 1
        Loop

        frmMDI.StatusBar1.Items(0).Text = "最新着信番号：" & strInTel & " " & ctiTel.Name


    End Sub

    ''' <summary>
    ''' Loads the record through CustomerData.GetData, then copies it into the form. The coordinate
    ''' check runs only when Poi is 0 or more; btnOut_Click stores -1 for the takeout record.
    ''' </summary>
    Private Sub RecToDisp(ByVal intId As Integer)
        CustomerData.GetData(intId)
        CurrentID = intId

        With CustomerData
            txtNameKana.Text = .NameKana
            txtName.Text = .Name
            txtZip.Text = .Zip
            txtShiku.Text = .ShiKu
            txtBanchi.Text = .Banchi
            txtBuilding.Text = .Building
            txtEtc.Text = .Etc
            txtAttr.Text = .Attr
            '座標データがあれば座標のチェック
            If .Poi >= 0 Then Call Deliclient.Point_Check()
        End With
    End Sub
    ''' <summary>
    ''' Fills CustomerData from the form. For "New", Mail and DM are kept across ResetData, the ID
    ''' becomes GetMaxID()+1 and Rank 1 to 6 are set to 7, which shows no letter grade. Any other
    ''' status keeps CurrentID.
    ''' </summary>
    Private Sub DispToRec(ByVal strStatus As String)
        Dim pstrMail As String
        Dim intId As Integer
        Dim intDM As Short
        Dim shtI As Short
        Dim pstrTel1 As String

        If strStatus = "New" Then
            pstrMail = CustomerData.Mail
            intDM = CustomerData.DM
            intId = GetMaxID() + 1
            CustomerData.ResetData()
            With CustomerData
                For shtI = 1 To 6
                    .Rank(shtI) = 7
                Next
                .Mail = pstrMail
                .DM = intDM
            End With

        Else
            intId = CurrentID
        End If

        ' Spaces are removed from the phone number before it is stored.
        pstrTel1 = Replace(txtTel.Text, " ", "")

        With CustomerData
            ' If the half-width conversion fails, NameKana simply keeps its previous value.
            On Error Resume Next
            .NameKana = StrConv(txtNameKana.Text, vbNarrow)
            On Error GoTo 0
            .ID = intId
            ' Only one phone slot is overwritten. The other keeps whatever CustomerData already
            ' held, which for a new record is the reset value.
            If blnTel1 = True Then
                ' The number is limited to 14 characters.
                .Tel1 = addSlashes(Microsoft.VisualBasic.Left(pstrTel1, 14))
                .Tel2 = .Tel2
            Else
                .Tel1 = .Tel1
                .Tel2 = addSlashes(Microsoft.VisualBasic.Left(pstrTel1, 14))
            End If
            ' Field limits: kana is 30 characters with spaces removed, and name is 20 characters.
            ' Zip is 7 characters after removing hyphens, so "123-4567" becomes "1234567". The
            ' address, building and note fields are cut to 50 by SubstringByte and the attribute
            ' to 32. Every field passes through addSlashes.
            .NameKana = addSlashes(Microsoft.VisualBasic.Left(Replace(.NameKana, " ", ""), 30))
            .Name = addSlashes(Microsoft.VisualBasic.Left(txtName.Text, 20))
            .Zip = addSlashes(Microsoft.VisualBasic.Left(Replace(txtZip.Text, "-", vbNullString), 7))
            .ShiKu = addSlashes(SubstringByte(txtShiku.Text, 0, 50))
            .Banchi = addSlashes(SubstringByte(txtBanchi.Text, 0, 50))
            .Building = addSlashes(SubstringByte(txtBuilding.Text, 0, 50))
            .Etc = addSlashes(SubstringByte(txtEtc.Text, 0, 50))
            .Attr = addSlashes(SubstringByte(txtAttr.Text, 0, 32))
            ' The update timestamp is the current time, with sub-second precision dropped.
            .Kinyu = Date.Parse(Now)

            ' The Douki flag is set only on new records.
            If strStatus = "New" Then .Douki = True
        End With
    End Sub

    '**********************************************************
    '　　　お持ち帰り
    '**********************************************************
    Private Sub btnOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOut.Click
        ' Takeout orders use a fixed pseudo-customer with phone "000". If that record is absent,
        ' it is created with DM 1 and no coordinates. The order screen then opens directly.
        Dim pstrSQL As String
        frmMDI.StatusBar1.Items(2).Text = ""
        txtTel.Text = "000"
        txtNameKana.Text = "ｵﾓﾁｶｴﾘ"
        txtName.Text = "お持ち帰り"
        txtZip.Text = "0000000"
        txtShiku.Text = "店頭お持帰り"
        txtBanchi.Text = ""
        txtBuilding.Text = ""
        txtEtc.Text = vbNullString
        txtAttr.Text = vbNullString

        '１．顧客データを検索する
        pstrSQL = "select ID from Cust where (Tel1 = '000')or(Tel2 = '000')"
        sqlCom.CommandText = pstrSQL
        blnNewCust = True

        Try
            pRS = sqlCom.ExecuteReader()
            If pRS.HasRows Then
                ' The loop reads every match, so when several rows have "000", the last one read
                ' becomes CurrentID.
                While pRS.Read '該当顧客あり
                    blnNewCust = False
                    CurrentID = pRS(0)
                End While
            End If
        Catch excep As Exception

            Call DB_Error(excep.Message & New StackFrame(1).GetMethod.Name)
        Finally
            pRS.Close()
        End Try

        If blnNewCust = False Then
            '顧客マスタにあった場合個人情報を表示
            Call RecToDisp(CurrentID)
        Else
            '無かった場合新規登録
            blnTel1 = True
            ' DispToRec reads the placeholder values that were just written into the text boxes.
            Call DispToRec("New")
            CustomerData.DM = 1
            CustomerData.Poi = -1
            Call CustomerData.RecData()
        End If

        '顧客ステータスの表示
        lblMsg.Text = vbCrLf & "お持帰り"
        lblMsg.Visible = True
        lblMsg.BackColor = System.Drawing.Color.Yellow
        btnNew.Enabled = False
        btnChange.Enabled = True
        btnCust.Enabled = True
        Menu_enabled2(True)
        Menu_enabled(True)
        ' The phone "000" exempts this call from the save prompt in _btnNext_Click.
        Call _btnNext_Click(_btnNext_1, New System.EventArgs())
    End Sub

    '********************************************************
    '　　　５０音で名前入力
    '********************************************************
    Private Sub btnName50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnName50.Click
        ' pControl is set to the target box before the on-screen keyboard opens, and the keyboard
        ' starts with that box's current text.
        pControl = txtNameKana
        frmKeyboard.txtInput.Text = txtNameKana.Text
        frmKeyboard.ShowDialog()
    End Sub
    '********************************************************
    '　　　漢字→ふりがな
    '********************************************************
    Private Sub btnFuri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFuri.Click
        ' Tries the IME's phonetic lookup first. On any exception it falls back to the Excel
        ' automation GetPhonetic. Either reading is converted to katakana and then to half-width
        ' before filling the kana box.
        Dim pInstance As New MSIME.MSIMEJPNClass '具象クラスのインスタンスを生成
        Dim iEnum As MSIME.IFELanguage = Nothing

        Dim pstrCstNameKana As String
        Dim objExcel As Object = Nothing
        Dim getName As String
        Dim setName As String

        Try
            iEnum = pInstance
            iEnum.Open()
            ' Requests the reading from character 1 through the end of the name.
            Dim reading As String = iEnum.GetPhonetic(txtName.Text, 1, -1)

            pstrCstNameKana = StrConv(reading, vbKatakana) 'カタカナへ
            pstrCstNameKana = StrConv(pstrCstNameKana, vbNarrow) '半角へ
            txtNameKana.Text = pstrCstNameKana
            iEnum.Close() '再変換を「終了」する（閉じないとWord, Excelのアプリケーション・エラーになる場合がある）

        Catch ex As Exception

            'excelを使う方法
            Try
                objExcel = CreateObject("Excel.Application")
                setName = txtName.Text
                getName = objExcel.GetPhonetic(setName)
                pstrCstNameKana = StrConv(getName, vbKatakana) 'カタカナへ
                pstrCstNameKana = StrConv(pstrCstNameKana, vbNarrow) '半角へ
                txtNameKana.Text = pstrCstNameKana
            Catch ex1 As Exception
                MsgBox("何らかの原因でフリガナ機能を利用できません。", MsgBoxStyle.Exclamation)

            Finally
                ' The Excel instance is quit and its COM object released, whether the fallback
                ' succeeded or not.
                If Not objExcel Is Nothing Then
                    objExcel.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(objExcel)
                    objExcel = Nothing
                End If
            End Try
        Finally
            iEnum = Nothing
        End Try
    End Sub
    '********************************************************
    '　　　住所変換
    '********************************************************
    Private Sub btnAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddress.Click
        ' formPreAddress is set before the address dialog opens modally.
        formPreAddress = Me
        frmOrderAddress_t.ShowDialog()
    End Sub
    '********************************************************
    '　　　住所変換
    '********************************************************
    Private Sub btnBuilding_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuilding.Click
        formPreAddress = Me
        frmOrderBuilding.ShowDialog()
        ' After the building dialog closes, focus returns with the caret at the end of the
        ' building text.
        Me.Focus()
        txtBuilding.SelectionStart = txtBuilding.Text.Length
        txtBuilding.Focus()
    End Sub
    '**********************************************************
    '　　　変更したら色を付け替える
    '**********************************************************
    Private Sub txtZip_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZip.TextChanged
        ' The zip button stays available as long as either the zip or the address has text.
        If txtZip.Text & txtShiku.Text = vbNullString Then
            btnZip.Enabled = False

        Else
            btnZip.Enabled = True

        End If
        blnDataChange = True
    End Sub
    Private Sub frmOrder_t_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = e.KeyCode
        Dim Shift As Short = e.KeyData \ &H10000
        Select Case KeyCode

            ' F10 opens the frmOrderSub_t dialog modally.
            Case System.Windows.Forms.Keys.F10
                frmOrderSub_t.ShowDialog()

        End Select
    End Sub
    Private Sub frmOrder_t_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
    End Sub
    '********************************************************
    '　　　顧客一覧
    '********************************************************
    Private Sub btnCust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCust.Click
        ' After the customer list closes, whatever CustomerData then holds is copied into the
        ' fields.
        frmCust.ShowDialog()
        With CustomerData
            txtNameKana.Text = .NameKana
            txtName.Text = .Name
            txtZip.Text = .Zip
            txtShiku.Text = .ShiKu
            txtBanchi.Text = .Banchi
            txtBuilding.Text = .Building
            txtEtc.Text = .Etc
            txtAttr.Text = .Attr
        End With

    End Sub
    '********************************************************
    '　　　変更
    '********************************************************
    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        Call ChangeData()

    End Sub
    '********************************************************
    '　　　郵便→住所変換（クラスを増やしたら追加必須）
    '********************************************************
    Private Sub btnZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZip.Click
        ' cntPostNo and cntAddress are set before PostAddress runs, to point at the zip source box
        ' and the address target box.
        cntPostNo = txtZip
        cntAddress = txtShiku
        Call PostAddress()
    End Sub

    Private Sub txtBanchi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBanchi.TextChanged
        blnDataChange = True
    End Sub
    Private Sub txtBuilding_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBuilding.TextChanged
        blnDataChange = True
    End Sub
    Private Sub txtEtc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEtc.TextChanged
        blnDataChange = True
    End Sub
    Private Sub txtNameKana_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNameKana.TextChanged
        blnDataChange = True
    End Sub
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        ' Clearing the name also clears the kana and disables the furigana button.
        If txtName.Text = vbNullString Then
            btnFuri.Enabled = False
            txtNameKana.Text = vbNullString
        Else
            btnFuri.Enabled = True
        End If
        blnDataChange = True
    End Sub
    Private Sub txtShiku_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShiku.TextChanged
        If txtZip.Text & txtShiku.Text = vbNullString Then
            btnZip.Enabled = False
        Else
            btnZip.Enabled = True
        End If
        blnDataChange = True
    End Sub

    ''' <summary>
    ''' The check, backspace and clear buttons are usable only while the phone box has text.
    ''' </summary>
    Private Sub txtTel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTel.TextChanged
        If txtTel.Text = vbNullString Then
            btnCheck.Enabled = False
            cmdClear.Enabled = False
            cmdAllClear.Enabled = False
            cmdClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            cmdAllClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        Else
            btnCheck.Enabled = True
            cmdClear.Enabled = True
            cmdAllClear.Enabled = True
            cmdClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            cmdAllClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
        End If
        ' Any change to the number locks the customer fields and order buttons, so a fresh check
        ' is needed before editing or ordering.
        Menu_enabled2(False)
        _btnNext_1.Enabled = False
        _btnNext_2.Enabled = False
    End Sub
    '*********************************************************
    '　　　FAXファイルをドロップ
    '*********************************************************
    Private Sub txtTel_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtTel.DragDrop
        Dim fileD() As String

        ' Only the first dropped file is used. MailOrderFile's result is converted to half-width,
        ' placed in the phone box and looked up immediately.
        fileD = CType(e.Data.GetData(DataFormats.FileDrop, False), String())
        If System.IO.File.Exists(fileD(0).ToString()) Then
            txtTel.Text = StrConv(MailOrderFile(fileD(0).ToString()), vbNarrow)

            Call btnCheck_Click(btnCheck, New System.EventArgs())
        End If
    End Sub
    Private Sub txtTel_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtTel.DragEnter
        'オブジェクトにFileDropのデータ形式が含まれている場合
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Registers the form as a new customer. It requires kana and a phone number, asks for
    ''' confirmation and refuses a number already held in Tel1 or Tel2. A nonzero result from
    ''' RecData counts as success.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click

        Dim pstrSQL As String
        blnDataChange = False


        If txtNameKana.Text = "" Then
            MsgBox("ﾌﾘｶﾞﾅを入力して下さい。", MsgBoxStyle.Exclamation, "ﾌﾘｶﾞﾅが入力されていません")
            txtNameKana.Focus()
            Exit Sub
        End If
        If txtTel.Text = vbNullString Then
            MsgBox("電話番号が入力されていません。", MsgBoxStyle.Exclamation, "電話番号の未入力")
            txtTel.Focus()
            Exit Sub
        End If

        If MsgBox("新規登録してもよろしいですか？", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question) = MsgBoxResult.Cancel Then Exit Sub

        pstrSQL = "SELECT ID from Cust where (Tel1='" & addSlashes(txtTel.Text) & "')or(Tel2='" & addSlashes(txtTel.Text) & "')"
        sqlCom.CommandText = pstrSQL
        Try
            pRS = sqlCom.ExecuteReader()
            If pRS.HasRows Then
                MsgBox("電話番号が重複しているため、新規登録できません。", MsgBoxStyle.Exclamation)
                ' Leaving the Try here still runs the Finally block, which closes the reader.
                Exit Sub
            End If

        Catch excep As Exception
            Call DB_Error(excep.Message & New StackFrame(1).GetMethod.Name)
        Finally
            pRS.Close()
        End Try
        Call DispToRec("New")

        If CustomerData.RecData() <> 0 Then
            CurrentID = CustomerData.ID
            MsgBox("顧客登録が完了しました。", MsgBoxStyle.Information, "登録完了")
            Menu_enabled(True)
        Else
            MsgBox("顧客登録に失敗しました。", MsgBoxStyle.Exclamation, "登録失敗")
        End If

    End Sub

    ''' <summary>
    ''' Offers to save edits, then checks for kana and a phone number. It opens the order form
    ''' maximized inside frmMDI and, when a mail order is pending, replays its items into that form.
    ''' </summary>
    Private Sub _btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _btnNext_1.Click, _btnNext_2.Click
        Dim shtI As Short
        Dim shtJ As Short
        Dim strTemp() As String
        Dim strSub() As String

        If blnDataChange = True Then
            ' The save prompt is skipped for the takeout number "000" and while a mail order is
            ' pending.
            If txtTel.Text <> "000" And pstrMailOrder(0) = vbNullString Then
                If MsgBox("注文者データが変更されています。保存しますか？", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "保存確認") = MsgBoxResult.Yes Then
                    Call ChangeData()

                End If
            End If
        End If


        ' The buttons are disabled before validation, so a failed check leaves them off until the
        ' next lookup enables them.
        _btnNext_1.Enabled = False
        _btnNext_2.Enabled = False

        If txtNameKana.Text = "" Then
            MsgBox("ﾌﾘｶﾞﾅを入力して下さい。", MsgBoxStyle.Exclamation, "ﾌﾘｶﾞﾅが入力されていません")
            txtNameKana.Focus()
            Exit Sub
        End If
        If txtTel.Text = vbNullString Then
            MsgBox("電話番号が入力されていません。", MsgBoxStyle.Exclamation, "電話番号の未入力")
            txtTel.Focus()
            Exit Sub
        End If
        ' Resets the discount value before the order form opens.
        SalesData.WariPar = 0
        frmOrder.MdiParent = frmMDI
        frmOrder.WindowState = System.Windows.Forms.FormWindowState.Maximized
        frmOrder.Show()
        frmOrder.Activate()

        Call frmOrder.Re_View()
        Call frmOrder.Re_View2()

        'gmap2の注文転送をくり返す（2010.7.26)
        If pstrMailOrder(0) <> vbNullString Then
            ' pstrMailOrder(10) holds comma-separated entries of the form item:quantity[:extra].
            ' For "12:3", the item number is set to 12 and cmdNoGo_Click runs once. If
            ' pbleMailOrderItem is then True, cmdMai_Click runs twice more. A missing third part
            ' leaves pstrMailOrderSub empty.
            strTemp = Split(pstrMailOrder(10), ",", , vbBinaryCompare)
            For shtI = 0 To UBound(strTemp)
                Erase strSub
                strSub = Split(strTemp(shtI), ":", , vbBinaryCompare)
                frmOrder.txtItemNo.Text = strSub(0)
                pstrMailOrderSub = vbNullString
                On Error Resume Next
                pstrMailOrderSub = strSub(2)
                On Error GoTo 0
                Call frmOrder.cmdNoGo_Click(Nothing, New System.EventArgs())
                If pbleMailOrderItem = True Then
                    For shtJ = 1 To CShort(strSub(1) - 1)
                        Call frmOrder.cmdMai_Click(Nothing, New System.EventArgs())
                    Next
                End If

            Next shtI
            ' Clearing elements 0 and 1 keeps the replay, and btnCheck_Click's field overwrite,
            ' from running again.
            pstrMailOrder(0) = vbNullString
            pstrMailOrder(1) = vbNullString
        End If

        blnDataChange = False

    End Sub
    ''' <summary>
    ''' Saves edits to the current customer. It refuses a phone number that another record already
    ''' uses, then rebuilds CustomerData with DispToRec and calls UpdateData.
    ''' </summary>
    Private Sub ChangeData()
        Dim pstrSQL As String
        If txtTel.Text = vbNullString Then
            MsgBox("電話番号が入力されていません。", MsgBoxStyle.Exclamation, "電話番号の未入力")
            Exit Sub
        End If

        ' The ID condition excludes the customer's own record, so keeping the same number is
        ' allowed.
        pstrSQL = "SELECT ID from Cust where ((Tel1='" & addSlashes(txtTel.Text) & "')or(Tel2='" & addSlashes(txtTel.Text) & "'))and(ID != " & CurrentID & ")"
        sqlCom.CommandText = pstrSQL
        Try
            pRS = sqlCom.ExecuteReader()
            If pRS.HasRows Then
                MsgBox("電話番号が重複しているため、登録変更できません。", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

        Catch excep As Exception
            Call DB_Error(excep.Message & New StackFrame(1).GetMethod.Name)
        Finally
            pRS.Close()
        End Try
        Call DispToRec("Change")

        If CustomerData.UpdateData() = True Then
            MsgBox("登録内容の変更が完了しました。", MsgBoxStyle.Information, "変更完了")
        Else
            MsgBox("登録内容の変更に失敗しました。", MsgBoxStyle.Exclamation, "変更失敗")
        End If


    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The tick only disables the timer, which is how the serial wait loops detect their
        ' timeout.
        Timer1.Enabled = False
    End Sub

    Private Sub clsFurigana_Converted(ByVal sender As Object, ByVal e As Deliclient.IMEComp.ConvertedEventArgs) Handles clsTextBox1Furi.Converted
        ' Only half-width furigana is appended to the kana box.
        If modFuri.IsNarrow(e.FuriganaString) Then
            Me.txtNameKana.Text += e.FuriganaString
        End If
    End Sub

    Private Sub txtZip_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZip.DoubleClick
        pControl = txtZip
        frmKeyboard.txtInput.Text = txtZip.Text
        frmKeyboard.ShowDialog()
    End Sub

    Private Structure ctiIntel
        Dim Tel As String
        Dim Time As Date
        Dim Name As String
    End Structure

    Private Sub txtBanchi_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBanchi.DoubleClick
        pControl = txtBanchi
        frmKeyboard.txtInput.Text = txtBanchi.Text
        frmKeyboard.ShowDialog()
    End Sub

    Private Sub txtNameKana_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNameKana.DoubleClick
        pControl = txtNameKana
        frmKeyboard.txtInput.Text = txtNameKana.Text
        frmKeyboard.ShowDialog()
    End Sub

    Private Sub txtBuilding_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBuilding.DoubleClick
        pControl = txtBuilding
        frmKeyboard.txtInput.Text = txtBuilding.Text
        frmKeyboard.ShowDialog()
    End Sub

    Private Sub txtAttr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAttr.TextChanged
        blnDataChange = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMap.Click

        Dim urlstr As String
        Dim address As String
        address = txtShiku.Text & txtBanchi.Text
        If address = "" Then
            MsgBox("市区町村・番地欄に住所が入力されていないため、表示できません。", MsgBoxStyle.Exclamation, "表示不可能")
            Exit Sub
        End If
        ' The map URL prefix comes from the registry value MAP/URL, with a built-in default. The
        ' URL-encoded address is appended and the result is opened with the system's default
        ' handler.
        urlstr = GetSetting("Deli_taro", "MAP", "URL", "http://www.google.co.jp/maphp?hl=ja&tab=wl&q=") & System.Web.HttpUtility.UrlEncode(address)
        System.Diagnostics.Process.Start(urlstr)

    End Sub
End Class
