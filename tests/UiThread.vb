''' <summary>
''' プログラムの画面を1つのスレッドで動かす (既定インスタンスはスレッドごとに別なので、
''' 起動からすべてのテストの画面操作をこのスレッドで行う)。
''' </summary>
Friend Module UiThread
    ''' <summary>
    ''' Set on the screen thread when it starts; while it is Nothing, OnUi has not yet started that
    ''' thread.
    ''' </summary>
    Private ui As Control

    ''' <summary>画面のスレッドの既定インスタンス</summary>
    Public Function Forms() As Deliclient.My.MyProject.MyForms
        ' Default instances are kept per thread, so this must be called on the screen thread to
        ' get the instances that the tests and dialog timers share.
        Return Deliclient.My.MyProject.Forms
    End Function

    ''' <summary>
    ''' Work for the screen thread; each timer tick takes at most one item, so a queued action waits
    ''' up to about 20 ms.
    ''' </summary>
    Private ReadOnly queue As New Concurrent.BlockingCollection(Of Action)

    ''' <summary>
    ''' act を画面のスレッドで実行する (Assert の失敗はそのまま返る)。画面のスレッドはタイマーで
    ''' 待ち行列から取り出して実行する: ダイアログを操作するタイマーと同じ文脈で動き、同じ既定インスタンスを見る。
    ''' </summary>
    Public Sub OnUi(ByVal act As Action)
        ' The first call starts the screen thread and waits until its timer exists, so later calls
        ' only queue work.
        If ui Is Nothing Then
            Dim ready As New Threading.ManualResetEvent(False)
            Dim t As New Threading.Thread(Sub()
                                              ' Creating a control on this thread installs the
                                              ' Windows Forms synchronization context here.
                                              ui = New Control()
                                              ' 既定インスタンスの入れ物をこのスレッドの文脈に作る (タイマーの中で初めて作ると、その呼び出しの間しか残らない)
                                              Forms()
                                              ' A Windows Forms timer ticks on the thread that
                                              ' created it, and only once Application.Run pumps
                                              ' messages.
                                              Dim tm As New Timer With {.Interval = 20}
                                              AddHandler tm.Tick, Sub()
                                                                      Dim a As Action = Nothing
                                                                      If queue.TryTake(a) Then a()
                                                                  End Sub
                                              tm.Start()
                                              ready.Set()
                                              Application.Run()
                                          End Sub)
            ' A background thread does not keep the test process alive after the tests finish.
            t.IsBackground = True
            t.Start()
            ready.WaitOne()
        End If
        Dim done As New Threading.ManualResetEvent(False)
        Dim err As Exception = Nothing
        ' The wrapper catches everything so a failing act never kills the screen thread, and sets
        ' done in Finally so the caller is always released.
        queue.Add(Sub()
                      Try
                          act()
                      Catch ex As Exception
                          err = ex
                      Finally
                          done.Set()
                      End Try
                  End Sub)
        ' The caller blocks until the tick runs, so OnUi must not be called from inside an action
        ' already on the screen thread, or it waits forever.
        done.WaitOne()
        ' Rethrows the original exception with its stack trace, so Assert failures keep their
        ' type.
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    ''' <summary>
    ''' act の間に開くメッセージは既定のボタン (OK・はい) で閉じ、本文を返す。
    ''' ほかのモーダル画面は dlg で操作する (dlg が無ければ閉じる)。dlg の失敗はここで返る。
    ''' </summary>
    Public Function Answer(ByVal act As Action, Optional ByVal dlg As Action(Of Form) = Nothing) As String
        Dim msgs As String = ""
        Dim err As Exception = Nothing
        Dim busy As New List(Of Form)
        ' This timer ticks on the calling thread, so it keeps firing inside the modal message loop
        ' that act opens.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' Forms stay in busy until hidden, so a form whose close is still
                               ' pending is not handled twice.
                               busy.RemoveAll(Function(b) Not b.Visible)
                               ' Copied to an array because closing forms changes OpenForms during
                               ' the loop.
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                   If Not f.Visible OrElse Not f.Modal OrElse busy.Contains(f) Then Continue For
                                   busy.Add(f)
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       ' Each text is followed by a line feed; messages "A" and
                                       ' then "B" give "A" vbLf "B" vbLf.
                                       msgs &= CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)) & vbLf
                                       ' BeginInvoke runs the click after this tick returns, not
                                       ' inside the timer handler.
                                       f.BeginInvoke(New Action(Sub() f.AcceptButton.PerformClick()))
                                   ElseIf dlg IsNot Nothing Then
                                       ' dlg が失敗しても、画面を閉じなくても、止まらずにテストへ返る
                                       f.BeginInvoke(New Action(Sub()
                                                                    Try
                                                                        dlg(f)
                                                                    Catch ex As Exception
                                                                        err = ex
                                                                    End Try
                                                                    ' Closes the form if dlg left it open, so act's
                                                                    ' ShowDialog returns.
                                                                    If f.Visible Then f.Close()
                                                                End Sub))
                                   Else
                                       f.BeginInvoke(New Action(AddressOf f.Close))
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            ' Disposing stops the timer even when act throws; act's exception then wins over any
            ' dlg failure.
            t.Dispose()
        End Try
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
        Return msgs
    End Function

    ''' <summary>画面 f でキー key を押す (画面の KeyDown が受ける)</summary>
    Public Sub Press(ByVal f As Form, ByVal key As Keys)
        ' Invoking the protected OnKeyDown directly raises the form's KeyDown handlers, bypassing
        ' focus and KeyPreview routing.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {New KeyEventArgs(key)})
    End Sub

End Module
