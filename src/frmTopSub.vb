''' <summary>
''' 出前進行状況入力。SalesData に読んである注文を 受付 → 出発 → 未収 → 完了 と進め、
''' 各段階の時刻と担当スタッフを付けて保存する。SET/SHINKO 1 (容器回収を行わない) は未収を飛ばす。
''' </summary>
Friend Class frmTopSub
    Inherits System.Windows.Forms.Form

    Private Sub frmTopSub_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Short

        'スタッフ (注文入力と同じく Staff 表から、STAFF/NAME を選んでおく)
        sqlCom.CommandText = "SELECT Name from Staff"
        ' A row whose name equals the saved STAFF/NAME setting becomes the selection; with
        ' duplicate names the last match wins.
        cboStaff.Items.Clear()
        Try
            pRS = sqlCom.ExecuteReader()
            Do While pRS.Read() = True
                i = cboStaff.Items.Add(pRS(0))
                If GetSetting("Deli_taro", "STAFF", "NAME", "") = pRS(0) Then
                    cboStaff.SelectedIndex = i
                End If
            Loop
        Catch ex As Exception
            DB_Error(ex.Message & New StackFrame(1).GetMethod.Name)
        Finally
            pRS.Close()
        End Try

        With SalesData
            ' Day from its fifth character on, then Skey padded to three digits: Skey 7 ends in
            ' 007.
            lblNo.Text = Mid(.Day, 5) & Format(.Skey, "000")
            ' Comparing a String with Nothing is also true for an empty string, so an empty Name
            ' falls back to the kana.
            If .ID = -1 Then
                lblName.Text = "削除されています"
            ElseIf CustomerData.Name = Nothing Then
                lblName.Text = CustomerData.NameKana
            Else
                lblName.Text = CustomerData.Name
            End If

            lsvStep.Items.Clear()
            ' The completion row reuses the delivery staff, since btnOK stores no staff for that
            ' step.
            Call AddStep("注文受付", .ComeTime, .StaffOrder)
            Call AddStep("出前出発", .DeliTime, .StaffDemae)
            Call AddStep("出前完了", .DeliEndTime, .StaffDemae)
            Call AddStep("容器回収", .OkeTime, .StaffOke)

            '次の段階を選んでおく
            optMisyu.Enabled = GetSetting("Deli_taro", "SET", "SHINKO", "") <> "1"
            ' Status holds the last step reached (1 received, 2 departed, 3 unpaid, 0 done);
            ' preselect the next one, skipping unpaid when it is disabled.
            Select Case .Status
                Case 1
                    optDeli.Checked = True
                Case 2
                    If optMisyu.Enabled Then optMisyu.Checked = True Else optKan.Checked = True
                Case Else
                    optKan.Checked = True
            End Select
        End With
        dtpTime.Value = Now
    End Sub

    Private Sub AddStep(ByVal strStep As String, ByVal dtm As Date, ByVal strStaff As String)
        With lsvStep.Items.Add(strStep)
            .SubItems.Add(DateToTimeView(dtm))
            .SubItems.Add(strStaff)
        End With
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim shtStatus As Short
        Dim dtm As Date = dtpTime.Value

        If optUke.Checked Then
            shtStatus = 1
        ElseIf optDeli.Checked Then
            shtStatus = 2
        ElseIf optMisyu.Checked Then
            shtStatus = 3
        Else
            shtStatus = 0
        End If

        With SalesData
            ' 進んだ段階には時刻 (とスタッフ) を入れ、まだの段階は未設定 (12/31/1899) に戻す。
            If shtStatus = 1 Then
                .DeliTime = #12/31/1899#
                .StaffDemae = Nothing
            ' A step already stamped keeps its first time and staff when the order moves forward
            ' again.
            ElseIf .DeliTime <= #1/1/2002# Then
                .DeliTime = dtm
                .StaffDemae = cboStaff.Text
            End If
            If shtStatus = 1 Or shtStatus = 2 Then
                .DeliEndTime = #12/31/1899#
            ElseIf .DeliEndTime <= #1/1/2002# Then
                .DeliEndTime = dtm
            End If
            If shtStatus <> 0 Then
                .OkeTime = #12/31/1899#
                .StaffOke = Nothing
            ' Collection is stamped only on completion and only when the unpaid step is in use, so
            ' with SHINKO 1 it stays unset.
            ElseIf .OkeTime <= #1/1/2002# And optMisyu.Enabled Then
                .OkeTime = dtm
                .StaffOke = cboStaff.Text
            End If

            ' 完了した注文を利用回数に数える (注文確定時に完了にするときと同じ)
            If .ID <> -1 And (shtStatus = 0) <> (.Status = 0) Then
                ' Counts only crossings into or out of completion: old Status 2 saved as 0 adds
                ' one, old 0 saved as 2 subtracts one.
                CustomerData.Num = CustomerData.Num + IIf(shtStatus = 0, 1, -1)
                CustomerData.UpdateData()
            End If

            ' Set after the check above, which needs the old Status.
            .Status = shtStatus
            .UpdateData()
        End With
        Me.Close()
    End Sub
End Class
