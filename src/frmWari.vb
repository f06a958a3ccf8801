Option Explicit On
''' <summary>
''' 金額の割引。formPreMenu._lblKei_10 に "-500" (円引き)、"-10%" (％引き)、割引なしは空を入れ、
''' SalesData.WariPar (％引きの％、ほかは 0) を合わせる。ラベルの変更で呼んだ画面が合計を計算し直す。
''' </summary>
Friend Class frmWari
    Inherits System.Windows.Forms.Form

    Private Sub frmWari_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strWari As String = formPreMenu._lblKei_10.Text

        ' A trailing % selects percent mode; anything else, including an empty label, selects yen.
        optPar.Checked = (Strings.Right(strWari, 1) = "%")
        optEn.Checked = Not optPar.Checked
        ' Strips the signs, so "-10%" shows as 10 and "-500" as 500.
        txtWari.Text = Replace(Replace(strWari, "-", ""), "%", "")
        txtWari.SelectAll()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' An empty box passes here and is treated as no discount below.
        If txtWari.Text <> vbNullString And Not IsNumeric(txtWari.Text) Then
            MsgBox("数字以外は入力できません。", MsgBoxStyle.Exclamation, "数字以外が入力されました")
            txtWari.Focus()
            Exit Sub
        End If

        ' Val of an empty string is 0, so empty or 0 clears the discount.
        If Val(txtWari.Text) = 0 Then
            SalesData.WariPar = 0
            formPreMenu._lblKei_10.Text = vbNullString
        ElseIf optPar.Checked Then
            ' Abs makes an entered -10 the same as 10.
            SalesData.WariPar = Math.Abs(CSng(txtWari.Text))
            formPreMenu._lblKei_10.Text = "-" & Math.Abs(CSng(txtWari.Text)) & "%"
        Else
            SalesData.WariPar = 0
            ' CInt rounds half to even, so 500.5 yen becomes 500.
            formPreMenu._lblKei_10.Text = "-" & Math.Abs(CInt(txtWari.Text))
        End If
        Me.Close()
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        txtWari.Text = vbNullString
        ' Clears by running OK with an empty box, which also closes the form.
        cmdOK_Click(cmdOK, New System.EventArgs())
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
