Imports System.Reflection
Imports System.Runtime.ExceptionServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' テストから Form1 をプログラムと同じ形で動かすための道具。
' My.Forms の既定インスタンスはスレッドごとなので、テストごとに新しい STA スレッドで動かす。
Friend Module Ui

    ''' <summary>
    ''' Test harness that runs each test body on its own STA thread with reset settings, starts
    ''' Form1 as that thread's default instance with its timers stopped, and drives timers, the tray
    ''' icon and modal windows by hand. Run collects the first exception from the body or from
    ''' Application.ThreadException and rethrows it on the calling thread. WhileShown polls for a
    ''' modal form while the ShowDialog loop runs. Settings and Forms expose the application's
    ''' settings object and default form instances.
    ''' </summary>
    ReadOnly Property Settings As Elrerel.My.MySettings
        Get
            Return Elrerel.My.MySettings.Default
        End Get
    End Property

    ReadOnly Property Forms As Elrerel.My.MyProject.MyForms
        Get
            Return Elrerel.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Blocks until the thread ends, then rethrows the captured failure with its original stack
    ''' trace.
    ''' </summary>
    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Threading.Thread(Sub()
                                ' Catches exceptions that WinForms routes here from event
                                ' handlers, so they fail the test instead of being lost.
                                AddHandler Application.ThreadException, Sub(s, e) failure = e.Exception
                                Try
                                    Settings.Reset()
                                    ' hikitsugi "True" is set after Reset for every test; the
                                    ' startup theory overrides it.
                                    Settings.hikitsugi = "True"
                                    body()
                                Catch ex As Exception
                                    ' A failure already reported through ThreadException takes
                                    ' precedence over a later one.
                                    failure = If(failure, ex)
                                Finally
                                    ' Takes a snapshot first, because disposing a form removes it
                                    ' from OpenForms.
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                        f.Dispose()
                                    Next
                                    If started IsNot Nothing Then
                                        '終了(X) と同じく、アイコンを隠してから片付ける
                                        started.NotifyIcon1.Visible = False
                                        started.Dispose()
                                    End If
                                End Try
                            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then
            ExceptionDispatchInfo.Capture(failure).Throw()
        End If
    End Sub

    ''' <summary>
    ''' Kept per thread, matching the per-thread default instances, so a test never disposes another
    ''' thread's Form1.
    ''' </summary>
    <ThreadStatic> Private started As Elrerel.Form1

    ' MyApplication が作るのと同じ既定インスタンスを読み込み、タイマーはテストが自分で進める
    Function StartForm1() As Elrerel.Form1
        ' This is the same default instance that code such as settingwindow reaches as Form1, so
        ' settings pushed there land on this object.
        Dim f As Elrerel.Form1 = Forms.Form1
        started = f
        f.Show()
        ' Stopped so that ticks happen only when a test calls Tick.
        f.Timer1.Stop()
        f.Timer2.Stop()
        f.Timer3.Stop()
        Return f
    End Function

    Sub Tick(ByVal timer As Timer)
        ' OnTick is protected, and invoking it raises Tick synchronously on this thread.
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, New Object() {EventArgs.Empty})
    End Sub

    Sub MoveCursor(ByVal x As Integer, ByVal y As Integer)
        Cursor.Position = New Point(x, y)
    End Sub

    Sub DoubleClickTray(ByVal f As Elrerel.Form1)
        ' Calls the private handler with a left-button, two-click event.
        GetType(Elrerel.Form1).GetMethod("NotifyIcon1_MouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(f, New Object() {f.NotifyIcon1, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
    End Sub

    ' open が開いたモーダルの T を inspect に渡す。inspect がその画面を閉じる
    Sub WhileShown(Of T As Form)(ByVal open As Action, ByVal inspect As Action(Of T))
        Dim failure As Exception = Nothing
        ' ShowDialog runs its own message loop, so this timer still fires while the modal is open
        ' and finds the first visible T.
        Dim poll As New Timer With {.Interval = 100}
        AddHandler poll.Tick, Sub()
                                  Dim f As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible)
                                  If f Is Nothing Then Return
                                  ' Stopped before inspect, so inspect runs only once.
                                  poll.Stop()
                                  Try
                                      inspect(f)
                                  Catch ex As Exception
                                      failure = ex
                                      ' Closing lets ShowDialog return, so the failure can be
                                      ' rethrown.
                                      f.Close()
                                  End Try
                              End Sub
        poll.Start()
        open()
        ' Also stops polling when open returned without ever showing a T.
        poll.Stop()
        If failure IsNot Nothing Then
            ExceptionDispatchInfo.Capture(failure).Throw()
        End If
    End Sub
End Module
