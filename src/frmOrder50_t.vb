' Lets the user build a kana name with on-screen character buttons and hands it back to
' frmOrder_t. Loading copies frmOrder_t.txtNameKana into txtName50, and each character button
' appends its caption after StrConv converts it to narrow (half-width) form. The two clear buttons
' shorten or empty the text, and every text change enables or disables them. Only the completion
' button writes txtName50 back to frmOrder_t.txtNameKana, and cancelling closes without touching
' it.
Option Strict Off
Option Explicit On
Friend Class frmOrder50_t
    Inherits System.Windows.Forms.Form

    'キャンセルボタンが押された
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click


        'ウインドウを閉じる
        Me.Close()

    End Sub

    '入力完了ボタンが押された
    Private Sub cmdGo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGo.Click

        'カナ名を入力に転送
        frmOrder_t.txtNameKana.Text = txtName50.Text

        '入力画面を閉じる
        Me.Close()

    End Sub

    '全文字クリアが押された
    Private Sub cmdMojiAllClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMojiAllClear.Click

        ' Emptying the text raises TextChanged, which then disables both clear buttons.
        txtName50.Text = vbNullString

    End Sub

    '入力文字クリアが押された
    Private Sub cmdMojiClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMojiClear.Click

        Dim int_moji As Short


        ' Length counts characters, so one press removes exactly one character: "ｱｲｳ" has length 3
        ' and becomes "ｱｲ" through Left(text, 2).
        int_moji = Len(Me.txtName50.Text)
        ' Stops Left from being called with a negative length, so a press on empty text does
        ' nothing.
        If int_moji > 0 Then

            Me.txtName50.Text = Microsoft.VisualBasic.Left(Me.txtName50.Text, int_moji - 1)

        End If

    End Sub

    '名前入力フォームロード
    Private Sub frmOrder50_t_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'カナ名を転送する
        txtName50.Text = frmOrder_t.txtNameKana.Text

    End Sub

    '入力文字が変化した
    Private Sub txtName50_TextChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtName50.TextChanged

        '全文字クリアボタンの状態によって、背景色と色を制御する
        If Me.txtName50.Text = vbNullString Then

            '文字がない場合(ボタン押下不能)
            Me.cmdMojiClear.Enabled = False
            ' Both clear buttons always share one enabled state and colour, since each only has an
            ' effect when text exists.
            Me.cmdMojiAllClear.Enabled = False

            ' This colour differs from the one set in the other branch, so the buttons' state can
            ' be seen as well as their enabled flag.
            Me.cmdMojiClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            Me.cmdMojiAllClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)

        Else

            '文字がある場合(ボタン押下可能)
            Me.cmdMojiClear.Enabled = True
            Me.cmdMojiAllClear.Enabled = True

            Me.cmdMojiClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            Me.cmdMojiAllClear.BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)

        End If

    End Sub

    '各ボタンを押された
    Private Sub _cmd50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmd50_166.Click, _cmd50_167.Click, _cmd50_168.Click, _cmd50_169.Click, _cmd50_170.Click, _cmd50_171.Click, _cmd50_172.Click, _cmd50_173.Click, _cmd50_174.Click, _cmd50_175.Click, _cmd50_176.Click, _cmd50_177.Click, _cmd50_178.Click, _cmd50_179.Click, _cmd50_180.Click, _cmd50_181.Click, _cmd50_182.Click, _cmd50_183.Click, _cmd50_184.Click, _cmd50_185.Click, _cmd50_186.Click, _cmd50_187.Click, _cmd50_188.Click, _cmd50_189.Click, _cmd50_190.Click, _cmd50_191.Click, _cmd50_192.Click, _cmd50_193.Click, _cmd50_194.Click, _cmd50_195.Click, _cmd50_196.Click, _cmd50_197.Click, _cmd50_198.Click, _cmd50_199.Click, _cmd50_200.Click, _cmd50_201.Click, _cmd50_202.Click, _cmd50_203.Click, _cmd50_204.Click, _cmd50_205.Click, _cmd50_206.Click, _cmd50_207.Click, _cmd50_208.Click, _cmd50_209.Click, _cmd50_210.Click, _cmd50_211.Click, _cmd50_212.Click, _cmd50_213.Click, _cmd50_214.Click, _cmd50_215.Click, _cmd50_216.Click, _cmd50_217.Click, _cmd50_218.Click, _cmd50_219.Click, _cmd50_220.Click, _cmd50_221.Click, _cmd50_222.Click, _cmd50_223.Click

        '文字を追加する
        Me.txtName50.Text = Me.txtName50.Text & StrConv(CType(sender, Button).Text, vbNarrow)

    End Sub

End Class
