Namespace IMEComp

    ''' <summary>
    ''' Carries the reading text of one finished IME conversion to the handlers of
    ''' Furigana.Converted.
    ''' </summary>
    Public Class ConvertedEventArgs
        Inherits EventArgs
        ''' <summary>
        ''' Set only in the constructor. Converted is raised only when the IME reports a non-zero
        ''' byte length for the reading.
        ''' </summary>
        Public ReadOnly FuriganaString As String
        Public Sub New(ByVal furigana As String)
            FuriganaString = furigana
        End Sub
    End Class

    ''' <summary>
    ''' テキストボックスの IME 変換が確定するたびに、その読み (GCS_RESULTREADSTR) を Converted で渡す。
    ''' Windows 以外では何もしない。
    ''' </summary>
    Public Class Furigana
        Inherits NativeWindow

        Private Const WM_IME_COMPOSITION As Integer = &H10F
        ''' <summary>
        ''' This bit is tested in the message's LParam. It is also passed as the index to
        ''' ImmGetCompositionString, to fetch the result reading.
        ''' </summary>
        Private Const GCS_RESULTREADSTR As Integer = &H200
        Private Declare Function ImmGetContext Lib "imm32.dll" (ByVal hWnd As IntPtr) As IntPtr
        Private Declare Function ImmReleaseContext Lib "imm32.dll" (ByVal hWnd As IntPtr, ByVal hIMC As IntPtr) As Boolean
        ''' <summary>
        ''' The wide-character entry point measures lengths in bytes, not characters. That is why
        ''' WndProc halves the returned length.
        ''' </summary>
        Private Declare Unicode Function ImmGetCompositionString Lib "imm32.dll" Alias "ImmGetCompositionStringW" (ByVal hIMC As IntPtr, ByVal dwIndex As Integer, ByVal lpBuf As System.Text.StringBuilder, ByVal dwBufLen As Integer) As Integer

        Public Event Converted(ByVal sender As Object, ByVal e As ConvertedEventArgs)

        Public Sub New(ByVal target As TextBox)
            ' IMM32 は Windows だけにある。ほかではテキストボックスを横取りしない (Mono では横取りすると描画が壊れる)
            If Environment.OSVersion.Platform <> PlatformID.Win32NT Then Exit Sub
            ' The text box can destroy and recreate its window handle. Subclassing is attached
            ' again on each HandleCreated and dropped on HandleDestroyed, so messages keep
            ' arriving at WndProc.
            AddHandler target.HandleCreated, Sub() AssignHandle(target.Handle)
            AddHandler target.HandleDestroyed, Sub() ReleaseHandle()
            ' If the handle already exists, HandleCreated will not fire for it, so the handle is
            ' attached here.
            If target.IsHandleCreated Then AssignHandle(target.Handle)
        End Sub

        Protected Overrides Sub WndProc(ByRef m As Message)
            ' Only composition messages that carry a finished reading are inspected. Every
            ' message, including these, still reaches the base WndProc at the end, so the text box
            ' handles input as usual.
            If m.Msg = WM_IME_COMPOSITION AndAlso (m.LParam.ToInt32() And GCS_RESULTREADSTR) <> 0 Then
                Dim hIMC As IntPtr = ImmGetContext(m.HWnd)
                ' A call with no buffer and zero length returns the size of the reading in bytes.
                Dim byteLen As Integer = ImmGetCompositionString(hIMC, GCS_RESULTREADSTR, Nothing, 0)
                If byteLen > 0 Then
                    ' Worked example: a 6-byte reading is 3 UTF-16 characters, so the capacity is
                    ' 6 \ 2 + 1 = 4.
                    Dim buf As New System.Text.StringBuilder(byteLen \ 2 + 1)
                    ImmGetCompositionString(hIMC, GCS_RESULTREADSTR, buf, byteLen)
                    ' Only byteLen \ 2 characters are taken from the buffer. For example, 6 bytes
                    ' gives the first 3 characters.
                    RaiseEvent Converted(Me, New ConvertedEventArgs(buf.ToString(0, byteLen \ 2)))
                End If
                ' The context from ImmGetContext is released whether or not Converted was raised.
                ImmReleaseContext(m.HWnd, hIMC)
            End If
            MyBase.WndProc(m)
        End Sub
    End Class

End Namespace
