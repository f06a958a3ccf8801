''' <summary>
''' An on-screen keyboard form that builds a string in txtInput from button clicks and hands it back
''' through pControl. Digit buttons append their caption unchanged, and the _cmd50 buttons append
''' their caption in narrow (half-width) form. Two buttons remove either the last character or
''' everything. After each text change, txtInput_TextChanged enables the two delete buttons only
''' while there is text. OK copies the text to pControl.Text and closes, Cancel closes without
''' copying, and either way closing disposes the form.
''' </summary>
Public Class frmKeyboard

    ''' <summary>
    ''' Holds the character buttons so that a button's index matches its numeric suffix, from 166 to
    ''' 223.
    ''' </summary>
    Dim _cmd50 As New List(Of Button)

    Private Sub frmKeyboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Clearing first keeps the index-to-suffix mapping intact if Load runs again on this
        ' instance.
        _cmd50.Clear()
        ' Indices 0 to 165 are filler that all point at _cmd50_177, so the next Add lands at index
        ' 166.
        For i As Integer = 0 To 165
            _cmd50.Add(_cmd50_177)
        Next
        ' From here each Add puts _cmd50_n at index n, so _cmd50_200 sits at index 200 and the
        ' list ends with 224 entries.
        _cmd50.Add(_cmd50_166)
        _cmd50.Add(_cmd50_167)
        _cmd50.Add(_cmd50_168)
        _cmd50.Add(_cmd50_169)
        _cmd50.Add(_cmd50_170)
        _cmd50.Add(_cmd50_171)
        _cmd50.Add(_cmd50_172)
        _cmd50.Add(_cmd50_173)
        _cmd50.Add(_cmd50_174)
        _cmd50.Add(_cmd50_175)
        _cmd50.Add(_cmd50_176)
        _cmd50.Add(_cmd50_177)
        _cmd50.Add(_cmd50_178)
        _cmd50.Add(_cmd50_179)
        _cmd50.Add(_cmd50_180)
        _cmd50.Add(_cmd50_181)
        _cmd50.Add(_cmd50_182)
        _cmd50.Add(_cmd50_183)
        _cmd50.Add(_cmd50_184)
        _cmd50.Add(_cmd50_185)
        _cmd50.Add(_cmd50_186)
        _cmd50.Add(_cmd50_187)
        _cmd50.Add(_cmd50_188)
        _cmd50.Add(_cmd50_189)
        _cmd50.Add(_cmd50_190)
        _cmd50.Add(_cmd50_191)
        _cmd50.Add(_cmd50_192)
        _cmd50.Add(_cmd50_193)
        _cmd50.Add(_cmd50_194)
        _cmd50.Add(_cmd50_195)
        _cmd50.Add(_cmd50_196)
        _cmd50.Add(_cmd50_197)
        _cmd50.Add(_cmd50_198)
        _cmd50.Add(_cmd50_199)
        _cmd50.Add(_cmd50_200)
        _cmd50.Add(_cmd50_201)
        _cmd50.Add(_cmd50_202)
        _cmd50.Add(_cmd50_203)
        _cmd50.Add(_cmd50_204)
        _cmd50.Add(_cmd50_205)
        _cmd50.Add(_cmd50_206)
        _cmd50.Add(_cmd50_207)
        _cmd50.Add(_cmd50_208)
        _cmd50.Add(_cmd50_209)
        _cmd50.Add(_cmd50_210)
        _cmd50.Add(_cmd50_211)
        _cmd50.Add(_cmd50_212)
        _cmd50.Add(_cmd50_213)
        _cmd50.Add(_cmd50_214)
        _cmd50.Add(_cmd50_215)
        _cmd50.Add(_cmd50_216)
        _cmd50.Add(_cmd50_217)
        _cmd50.Add(_cmd50_218)
        _cmd50.Add(_cmd50_219)
        _cmd50.Add(_cmd50_220)
        _cmd50.Add(_cmd50_221)
        _cmd50.Add(_cmd50_222)
        _cmd50.Add(_cmd50_223)

    End Sub

    Private Sub _cmdNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _cmdNo_0.Click, _cmdNo_1.Click, _cmdNo_2.Click, _cmdNo_3.Click, _cmdNo_4.Click, _cmdNo_5.Click, _cmdNo_6.Click, _cmdNo_7.Click, _cmdNo_8.Click, _cmdNo_9.Click, _cmdNo_h.Click

        ' The caption is appended exactly as shown, with no width conversion.
        txtInput.Text = txtInput.Text & DirectCast(sender, Button).Text
    End Sub

    Private Sub _cmd50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _cmd50_166.Click, _cmd50_167.Click, _cmd50_168.Click, _cmd50_169.Click, _cmd50_170.Click, _cmd50_171.Click, _cmd50_172.Click, _cmd50_173.Click, _cmd50_174.Click, _cmd50_175.Click, _cmd50_176.Click, _cmd50_177.Click, _cmd50_178.Click, _cmd50_179.Click, _cmd50_180.Click, _cmd50_181.Click, _cmd50_182.Click, _cmd50_183.Click, _cmd50_184.Click, _cmd50_185.Click, _cmd50_186.Click, _cmd50_187.Click, _cmd50_188.Click, _cmd50_189.Click, _cmd50_190.Click, _cmd50_191.Click, _cmd50_192.Click, _cmd50_193.Click, _cmd50_194.Click, _cmd50_195.Click, _cmd50_196.Click, _cmd50_197.Click, _cmd50_198.Click, _cmd50_199.Click, _cmd50_200.Click, _cmd50_201.Click, _cmd50_202.Click, _cmd50_203.Click, _cmd50_204.Click, _cmd50_205.Click, _cmd50_206.Click, _cmd50_207.Click, _cmd50_208.Click, _cmd50_209.Click, _cmd50_210.Click, _cmd50_211.Click, _cmd50_212.Click, _cmd50_213.Click, _cmd50_214.Click, _cmd50_215.Click, _cmd50_216.Click, _cmd50_217.Click, _cmd50_218.Click, _cmd50_219.Click, _cmd50_220.Click, _cmd50_221.Click, _cmd50_222.Click, _cmd50_223.Click

        ' StrConv with VbStrConv.Narrow turns full-width characters in the caption into their
        ' half-width forms before appending.
        txtInput.Text = txtInput.Text & StrConv(DirectCast(sender, Button).Text, VbStrConv.Narrow)
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub frmKeyboard_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on close means this instance cannot be shown again, so callers need a new
        ' frmKeyboard each time.
        Me.Dispose()
    End Sub

    Private Sub cmdMojiClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMojiClear.Click
        ' Removes one character from the end. For "AB1" the length is 3, and Substring(0, 2)
        ' leaves "AB".
        Dim position As Short = Len(txtInput.Text)

        ' Guards empty text, where position - 1 would be -1 and Substring would throw.
        If position > 0 Then
            txtInput.Text = txtInput.Text.Substring(0, position - 1)
        End If
    End Sub

    Private Sub txtInput_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInput.TextChanged
        ' Runs after every edit, including the delete buttons' own changes, so after any change
        ' the delete buttons are enabled only when there is something to delete.
        If Len(txtInput.Text) > 0 Then

            cmdMojiClear.Enabled = True
            cmdMojiAllClear.Enabled = True
        Else

            cmdMojiClear.Enabled = False
            cmdMojiAllClear.Enabled = False
        End If
    End Sub

    Private Sub cmdMojiAllClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMojiAllClear.Click
        ' Assigning Nothing leaves the TextBox empty and raises TextChanged, which then disables
        ' both delete buttons.
        txtInput.Text = Nothing
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click


        ' The result is copied before Close, because closing disposes this form along with
        ' txtInput.
        pControl.Text = txtInput.Text

        Me.Close()
    End Sub
End Class
