Option Explicit On
''' <summary>
''' 郵便番号検索 (ZipDB.zipdata)。intP_A 0:住所から郵便番号 1:郵便番号から住所。
''' 選んだ行を modPost.cntPostNo / cntAddress に書き戻す。
''' </summary>
Friend Class frmPost
    Inherits System.Windows.Forms.Form

    Private Sub frmPost_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strIS As String
        Dim item As ListViewItem

        lsvPost.Items.Clear()
        ' A registry value of "1" selects SQL Server login with the sa account; any other value
        ' uses Windows integrated security.
        If GetSetting("Deli_taro", "PROKEY", "SQLNIN", "0") = "1" Then
            strIS = " User Id=sa;Password=YOUR_SA_PASSWORD;"
        Else
            strIS = " Integrated Security=True;"
        End If

        Using cn As New SqlClient.SqlConnection("server=" & pConNameSQL & ";Initial Catalog= ZipDB;User Instance=false;" & strIS)
            Dim cmd As SqlClient.SqlCommand = cn.CreateCommand()
            ' Mode 0 finds postal codes whose town contains the entered address anywhere. Mode 1
            ' matches postal codes that begin with the entered number with hyphens removed, so
            ' "123-45" searches "12345%".
            If intP_A = 0 Then
                lblMsg.Text = "住所「" & cntAddress.Text & "」の郵便番号"
                cmd.CommandText = "select zip,town from zipdata where town like @town order by zip"
                cmd.Parameters.AddWithValue("@town", "%" & cntAddress.Text & "%")
            Else
                lblMsg.Text = "郵便番号「" & cntPostNo.Text & "」の住所"
                cmd.CommandText = "select zip,town from zipdata where zip like @zip order by zip"
                cmd.Parameters.AddWithValue("@zip", Replace(cntPostNo.Text, "-", vbNullString) & "%")
            End If
            ' A connection or query failure only shows a message. The code then falls through to
            ' the empty-list branch below, so the label also reports that nothing was found.
            Try
                cn.Open()
                Using rs As SqlClient.SqlDataReader = cmd.ExecuteReader()
                    Do While rs.Read
                        item = lsvPost.Items.Add(CStr(rs("zip")))
                        item.SubItems.Add(CStr(rs("town")))
                    Loop
                End Using
            Catch ex As Exception
                MsgBox("コンピュータ名：" & pConName & "上の" & pConNameSQL & " に接続できません。" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End Using

        ' Preselecting the first row lets OK or a double-click take the top match at once.
        If lsvPost.Items.Count > 0 Then
            lsvPost.Items(0).Selected = True
            lsvPost.Items(0).Focused = True
            cmdGo.Enabled = True
        Else
            lblMsg.Text = lblMsg.Text & "は見つかりません"
            cmdGo.Enabled = False
        End If
    End Sub

    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        If lsvPost.SelectedItems.Count = 0 Then Exit Sub
        With lsvPost.SelectedItems(0)
            ' The postal code is always written back. The address is overwritten only in mode 1,
            ' so a search by address keeps the user's own address text.
            cntPostNo.Text = .Text
            If intP_A = 1 Then cntAddress.Text = .SubItems(1).Text
        End With
        Me.Close()
    End Sub

    Private Sub lsvPost_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsvPost.DoubleClick
        cmdGo_Click(cmdGo, New System.EventArgs())
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
