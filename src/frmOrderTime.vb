Option Explicit On
''' <summary>
''' お届け時間の入力。formPreYoTime.dtpTime の日付はそのままに、時・分を入れる。
''' </summary>
Friend Class frmOrderTime
    Inherits System.Windows.Forms.Form

    Private Sub frmOrderTime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim datTime As Date = formPreYoTime.dtpTime.Value

        lblDay.Text = Format(datTime, "yyyy/MM/dd (ddd)")
        ' The spinners start from the picker's current hour and minute, so OK without changes
        ' keeps the existing time apart from its seconds.
        nudHour.Value = datTime.Hour
        nudMin.Value = datTime.Minute
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim datTime As Date = formPreYoTime.dtpTime.Value

        ' Keeps the date part of the delivery form's picker and replaces hour and minute, so
        ' seconds become zero; for example 14:37:20 with 18 and 5 entered becomes 18:05:00 on the
        ' same day.
        formPreYoTime.dtpTime.Value = datTime.Date.AddHours(nudHour.Value).AddMinutes(nudMin.Value)
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
