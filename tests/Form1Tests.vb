Imports System.Text.RegularExpressions

''' <summary>
''' Checks Form1's startup and the behaviour of its three timers and its tray menu items, advancing
''' each timer by hand through Tick after StartForm1 has stopped them. Timer1 places the window at
''' the cursor. Timer2 builds the label text and fades or hides the window after the cursor rests.
''' Timer3 flips to the alarm look during the alarm minute. Each test runs on a fresh STA thread
''' with settings reset by Run.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Whatever hikitsugi was, startup leaves firstrun "1", hikitsugi true and hideng "0"; only the
    ''' interval and TopMost follow the inputs.
    ''' </summary>
    <Theory>
    <InlineData("false", "10", "1", True)>
    <InlineData("True", "30", "0", False)>
    Public Sub Start_AppliesTimerIntervalTopMostAndFirstRun(ByVal hikitsugi As String, ByVal tsuizui As String, ByVal saizenmen As String, ByVal topMost As Boolean)
        Run(Sub()
                Settings.hikitsugi = hikitsugi
                Settings.tsuizui = tsuizui
                Settings.saizenmen = saizenmen
                Dim f = StartForm1()
                ' A tsuizui of "30" must give an interval of 30.
                Assert.Equal(CInt(tsuizui), f.Timer1.Interval)
                Assert.Equal(topMost, f.TopMost)
                Assert.Equal("1", Settings.firstrun)
                Assert.True(CBool(Settings.hikitsugi))
                Assert.Equal("0", Settings.hideng)
            End Sub)
    End Sub

    <Fact>
    Public Sub Timer1_PutsWindowAtCursorPlusOffsets()
        Run(Sub()
                Dim f = StartForm1()
                Settings.migi = "5"
                Settings.shita = "-7"
                MoveCursor(200, 150)
                Tick(f.Timer1)
                ' Cursor (200,150) plus migi 5 and shita -7 gives (205,143).
                Assert.Equal(New Point(205, 143), f.Location)
            End Sub)
    End Sub

    ''' <summary>
    ''' A '|' in the expected text stands for CRLF. The clock line comes first when watchview is
    ''' "1", then the memo. The clipboard text follows only when clp is "1" and the clipboard has
    ''' text. A blank line appears only when both the memo and the clipboard text are present.
    ''' </summary>
    <Theory>
    <InlineData("1", "memo", "copied", "1", "clock|memo||copied")>
    <InlineData("1", "memo", "copied", "0", "memo||copied")>
    <InlineData("1", "", "copied", "1", "clock|copied")>
    <InlineData("1", "", "copied", "0", "copied")>
    <InlineData("1", "memo", "", "1", "clock|memo")>
    <InlineData("1", "memo", "", "0", "memo")>
    <InlineData("1", "", "", "1", "clock")>
    <InlineData("1", "", "", "0", "")>
    <InlineData("0", "memo", "copied", "1", "clock|memo")>
    <InlineData("0", "memo", "copied", "0", "memo")>
    <InlineData("0", "", "copied", "1", "clock")>
    <InlineData("0", "", "copied", "0", "")>
    Public Sub Timer2_ShowsClockMemoAndClipboardBySettings(ByVal clp As String, ByVal memo As String, ByVal clipboardText As String, ByVal watchview As String, ByVal expected As String)
        Run(Sub()
                Dim f = StartForm1()
                Settings.clp = clp
                Settings.hitokoto = memo
                Settings.watchview = watchview
                ' The quoted format yields the fixed text clock, so the expected text does not
                ' depend on the time.
                Settings.watchform = "'clock'"
                If clipboardText = "" Then Clipboard.Clear() Else Clipboard.SetText(clipboardText)
                Tick(f.Timer2)
                Assert.Equal(expected.Replace("|", vbCrLf), f.Label2.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Timer2_AddsUptimeWhenRunningTimeIsOn()
        Run(Sub()
                Dim f = StartForm1()
                Settings.clp = "0"
                Settings.hitokoto = "memo"
                Settings.watchview = "0"
                Settings.runningtime = "1"
                Tick(f.Timer2)
                ' The uptime follows a blank line as hh:mm:ss, with an optional day count in
                ' front.
                Assert.Matches(New Regex("^memo\r\n\r\n(\d+\.)?\d\d:\d\d:\d\d$"), f.Label2.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Timer2_FadesOnlyAfterCursorRestsSeishigoSeconds()
        Run(Sub()
                Dim f = StartForm1()
                Settings.seishigo = "2"
                ' seishigodousa "2" fades the window rather than hiding it.
                Settings.seishigodousa = "2"
                MoveCursor(300, 300)
                Tick(f.Timer2)
                Assert.Equal(1.0, f.Opacity)
                ' 1.3 s of rest is under the 2 s threshold, so the window stays opaque.
                Threading.Thread.Sleep(1300)
                Tick(f.Timer2)
                Assert.Equal(1.0, f.Opacity)
                ' About 2.2 s in total crosses the threshold, and opacity drops to 0.2.
                Threading.Thread.Sleep(900)
                Tick(f.Timer2)
                Assert.Equal(0.2, f.Opacity, 2)
                MoveCursor(310, 300)
                ' Any cursor movement restores full opacity.
                Tick(f.Timer2)
                Assert.Equal(1.0, f.Opacity)
            End Sub)
    End Sub

    <Fact>
    Public Sub Timer2_HidesAfterRestUnlessAlarmIsOn()
        Run(Sub()
                Dim f = StartForm1()
                Settings.seishigo = "0"
                Settings.seishigodousa = "1"
                MoveCursor(300, 300)
                ' The first tick keeps the window visible, and hideng "1" then blocks hiding until
                ' it is cleared.
                Tick(f.Timer2)
                Assert.True(f.Visible)
                Settings.hideng = "1"
                Tick(f.Timer2)
                Assert.True(f.Visible)
                Settings.hideng = "0"
                Tick(f.Timer2)
                Assert.False(f.Visible)
                MoveCursor(310, 300)
                Tick(f.Timer2)
                Assert.True(f.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub HideTemporarily_KeepsWindowHiddenWhileChecked()
        Run(Sub()
                Dim f = StartForm1()
                ' The menu item toggles. The first click keeps the window hidden even after the
                ' cursor moves, and the second click lets movement show it again.
                f.表示を一時的に消すOToolStripMenuItem.PerformClick()
                Tick(f.Timer2)
                Assert.False(f.Visible)
                MoveCursor(320, 300)
                Tick(f.Timer2)
                Assert.False(f.Visible)
                f.表示を一時的に消すOToolStripMenuItem.PerformClick()
                MoveCursor(330, 300)
                Tick(f.Timer2)
                Assert.True(f.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClearClipboard_EmptiesIt()
        Run(Sub()
                Dim f = StartForm1()
                Clipboard.SetText("消す文字")
                f.クリップボードをクリアCToolStripMenuItem.PerformClick()
                Assert.Equal("", Clipboard.GetText())
            End Sub)
    End Sub

    <Fact>
    Public Sub ClipboardToMemo_SetsHitokoto()
        Run(Sub()
                Dim f = StartForm1()
                Clipboard.SetText("メモにする文字")
                f.現在のクリップボード内容を一言メモに設定MToolStripMenuItem.PerformClick()
                Assert.Equal("メモにする文字", Settings.hitokoto)
            End Sub)
    End Sub

    <Fact>
    Public Sub Timer3_FlipsBetweenAlarmLookAndNormalLookDuringAlarmMinute()
        Run(Sub()
                ' Waits out the last seconds of a minute, so all ticks fall within the alarm
                ' minute.
                If DateTime.Now.Second >= 57 Then Threading.Thread.Sleep(4000)
                Dim f = StartForm1()
                Settings.alerm = "1"
                Settings.alermhaikei = "1"
                Settings.alermforecolor = Color.Blue
                Settings.forecolor = Color.Black
                Settings.alermtime = DateTime.Now.Hour
                Settings.alermminute = DateTime.Now.Minute
                Tick(f.Timer3)
                Assert.Equal(Color.Blue, f.Label2.ForeColor)
                Assert.Equal("1", Settings.hideng)
                ' Each tick within the alarm minute alternates between the alarm colour and the
                ' normal colour.
                Tick(f.Timer3)
                Assert.Equal(Color.Black, f.Label2.ForeColor)
                Tick(f.Timer3)
                Assert.Equal(Color.Blue, f.Label2.ForeColor)
                ' Moving the alarm to the next minute, with 59 wrapping to 0, ends the alarm: the
                ' normal colour returns and hideng goes back to "0".
                Settings.alermminute = (DateTime.Now.Minute + 1) Mod 60
                Tick(f.Timer3)
                Assert.Equal(Color.Black, f.Label2.ForeColor)
                Assert.Equal("0", Settings.hideng)
            End Sub)
    End Sub
End Class
