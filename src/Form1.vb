' Keeps a small window beside the mouse cursor and fills its label with the time, the hitokoto
' text, clipboard text and uptime, all driven by three timers and My.Settings. Timer1 moves the
' form, Timer2 rebuilds Label2 and hides or fades the form once the cursor rests, and Timer3
' switches Label2's colour and font and plays a sound during the alarm minute. Timer3 and Timer2
' share the hideng setting: Timer3 sets it to "1" in the alarm minute so Timer2 leaves the form
' visible, and Load clears it at start. Menu and tray handlers open other dialogs or change the
' clipboard and hitokoto.
Imports System.Text
Imports System.Runtime.InteropServices

Public Class Form1


    'Firstrun節

    Private aliasName As String = "MediaFile"


    <DllImport("winmm.dll", CharSet:=CharSet.Auto)> _
    Private Shared Function mciSendString(command As [String], buffer As StringBuilder, bufferSize As Integer, hwndCallback As IntPtr) _
        As Integer
    End Function

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'アップグレード
        If My.Settings.hikitsugi = False Then
            ' Upgrade runs only while hikitsugi is False; saving it as True makes this a one-time
            ' step on later starts.
            My.Settings.Upgrade()
            My.Settings.hikitsugi = True
            My.Settings.Save()
        End If
        'ラベルのフォントや色を設定から引き継ぐ
        Label2.Font = My.Settings.font
        Label2.ForeColor = My.Settings.forecolor
        'Firstrun
        If My.Settings.firstrun <> "1" Then
            ' The balloon tip shows for 1000 ms on the first start only, because firstrun is saved
            ' as "1" right after.
            NotifyIcon1.ShowBalloonTip(1000)
            My.Settings.firstrun = "1"
            My.Settings.Save()
        End If
        'タイマー周期設定
        Timer1.Interval = My.Settings.tsuizui
        '最前面
        If My.Settings.saizenmen = "1" Then
            Me.TopMost = True
        End If
        ' saizenmen values other than "1" and "0" leave TopMost at its designer value.
        If My.Settings.saizenmen = "0" Then
            Me.TopMost = False
        End If
        'アラーム制御
        My.Settings.hideng = "0"
        ' Clearing and saving hideng lets the form hide after rest from the start, whatever value
        ' an earlier run left stored.
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Puts the form's top-left corner at the cursor plus migi and shita pixels; for example, the
    ''' cursor at (500,300) with migi 20 and shita 10 gives (520,310), repeated every tsuizui
    ''' milliseconds.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim x, y As Integer
        'カーソルの位置
        x = Cursor.Position.X
        y = Cursor.Position.Y
        'カーソルからの距離を足す
        Dim formx As Integer = x + My.Settings.migi
        Dim formy As Integer = y + My.Settings.shita
        'フォームの表示
        Me.SetDesktopLocation(formx, formy)
    End Sub


    Private Sub 設定SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 設定SToolStripMenuItem.Click
        settingwindow.ShowDialog()
    End Sub


    'タイマー2(クリップボード読み上げなど)'

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        ' Both statics survive across ticks and start as (0,0) and DateTime.MinValue, so a cursor
        ' already at (0,0) on the first tick counts as resting far longer than seishigo.
        Static lastposition As Point '座標保存
        Static lastmoved As DateTime             '経過時間用日付代入
        Dim position As Point = Cursor.Position         '座標

        '一定時間カーソルが止まっていたらフォーム非表示にする
        If lastposition <> position Then
            lastposition = position
            lastmoved = DateTime.Now    'カーソル動いたら再代入
            ' Movement shows the form again only while 表示を一時的に消すOToolStripMenuItem is unchecked.
            If 表示を一時的に消すOToolStripMenuItem.Checked = False Then
                Me.Show()
            End If
            If Opacity <> 100 Then
                Opacity = 100 '不透明に
            End If
        ElseIf (DateTime.Now - lastmoved).TotalSeconds >= My.Settings.seishigo AndAlso My.Settings.hideng = "0" Then '済んでいたらアラームが鳴っているのでフォーム隠さない
            ' Reached once the cursor has stayed still for seishigo seconds, e.g. seishigo 5 acts
            ' after 5 seconds. hideng is "1" during the colour alarm minute, so the form is not
            ' hidden or faded then.
            If My.Settings.seishigodousa = "1" And 表示を一時的に消すOToolStripMenuItem.Checked = False Then
                Me.Hide()
            End If
            ' With seishigodousa "2" the form stays on screen at 0.2 opacity until the cursor
            ' moves. Values other than "1" and "2" do nothing after the rest.
            If My.Settings.seishigodousa = "2" Then
                Opacity = 0.2
            End If

        End If
        '時刻取得
        Dim watchtext As String = DateTime.Now.ToString(My.Settings.watchform)
        'クリップ取得
        Dim clpg As String = Clipboard.GetText '空の時に空白を返す
        If clpg = "" Then
            clpg = "" '返る長さによって誤動作が発生するので空ならば空で返し誤作動を防ぐ(すでに嵌りました)
        End If
        'すべて表示
        If My.Settings.clp = "1" And My.Settings.hitokoto <> "" And My.Settings.watchview = "1" Then
            ' These blocks run in order, and a later match overwrites Label2. With clp "1", an
            ' empty clipboard, hitokoto "memo" and watchview "1", this block first gives time,
            ' memo and two blank lines. The empty-clipboard block below then replaces that with
            ' just time and memo.
            Label2.Text = watchtext + vbCrLf + My.Settings.hitokoto + vbCrLf + vbCrLf + clpg
        End If
        If My.Settings.clp = "1" And My.Settings.hitokoto <> "" And My.Settings.watchview = "0" Then
            Label2.Text = My.Settings.hitokoto + vbCrLf + vbCrLf + clpg
        End If
        If My.Settings.clp = "1" And My.Settings.hitokoto = "" And My.Settings.watchview = "1" Then
            Label2.Text = watchtext + vbCrLf + clpg
        End If
        If My.Settings.clp = "1" And My.Settings.hitokoto = "" And My.Settings.watchview = "0" Then
            Label2.Text = clpg
        End If
        If My.Settings.clp = "1" And clpg = "" And My.Settings.hitokoto <> "" And My.Settings.watchview = "1" Then
            Label2.Text = watchtext + vbCrLf + My.Settings.hitokoto
        End If
        If My.Settings.clp = "1" And clpg = "" And My.Settings.hitokoto <> "" And My.Settings.watchview = "0" Then
            Label2.Text = My.Settings.hitokoto
        End If
        If My.Settings.clp = "1" And clpg = "" And My.Settings.hitokoto = "" And My.Settings.watchview = "1" Then
            Label2.Text = watchtext
        End If
        If My.Settings.clp = "1" And clpg = "" And My.Settings.hitokoto = "" And My.Settings.watchview = "0" Then
            Label2.Text = ""
        End If
        'クリップ以外
        If My.Settings.clp = "0" And My.Settings.hitokoto <> "" And My.Settings.watchview = "1" Then
            ' With clp "0" the clipboard is left out, and each of the four hitokoto and watchview
            ' combinations sets Label2 once.
            Label2.Text = watchtext + vbCrLf + My.Settings.hitokoto
        End If
        If My.Settings.clp = "0" And My.Settings.hitokoto <> "" And My.Settings.watchview = "0" Then
            Label2.Text = My.Settings.hitokoto
        End If
        If My.Settings.clp = "0" And My.Settings.hitokoto = "" And My.Settings.watchview = "1" Then
            Label2.Text = watchtext
        End If
        If My.Settings.clp = "0" And My.Settings.hitokoto = "" And My.Settings.watchview = "0" Then
            Label2.Text = ""
        End If
        'Form1Runtime
        If My.Settings.runningtime = "1" Then
            ' This runs after the label text is set, so the uptime always comes last, after two
            ' line breaks.
            Dim ts As Long
            Dim timeSpan As System.TimeSpan
            Dim s_runtime As String
            ts = CLng(System.Diagnostics.Stopwatch.GetTimestamp() / System.Diagnostics.Stopwatch.Frequency * 1000)
            ' ts is milliseconds since boot, from the 64-bit counter, so it does not wrap after
            ' 24.9 days as TickCount does. For example, 3,723,600 ms becomes 3724 s and
            ' shows as "01:02:04".
            timeSpan = New System.TimeSpan(0, 0, CInt(ts / 1000))
            ' Past one day TimeSpan.ToString adds a day count; for example, 90000 s shows as
            ' "1.01:00:00".
            s_runtime = timeSpan.ToString()
            Label2.Text = Label2.Text + vbCrLf + vbCrLf + s_runtime
        End If

        '表示を一時的に消すをチェックしていたらフォームを隠す

        If 表示を一時的に消すOToolStripMenuItem.Checked = True Then
            ' A checked item hides the form on every tick, whatever the rest logic above decided.
            Me.Hide()
        End If
        '文字ログ
        If My.Settings.clphistory = "1" Then
            Static clpnumber As Integer = 0
            Static clpstr As String
            ' An entry is added only when the clipboard text differs from the last logged text.
            ' clpstr starts as Nothing, which VB compares equal to "", so an empty clipboard at
            ' start is not logged. While clphistory is not "1", changes are not tracked.
            If clpstr <> clpg Then
                clpnumber = clpnumber + 1
                ' Numbers are padded to four digits, so the third change shows "0003" and the
                ' ten-thousandth "10000"; Date.Now becomes a string in the current culture.
                Dim item As New ListViewItem(New String() {Format$(clpnumber, "0000"), Date.Now, clpg})
                clp.ListView1.Items.Add(item)
                clpstr = clpg
            End If
        End If
    End Sub

    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click
        ' The tray icon is hidden first so it leaves the notification area at once, because End
        ' stops the process without further form events.
        NotifyIcon1.Visible = False
        End
    End Sub

    Private Sub バージョン情報AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報AToolStripMenuItem.Click
        version.ShowDialog()
    End Sub


    'Alerm節
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Dim timenow As DateTime = DateTime.Now
        Dim hournow As Integer = timenow.Hour
        Dim minutenow As Integer = timenow.Minute
        ' played is 1 once the sound has started in the alarm minute and goes back to 0 on any
        ' tick whose minute differs from alermminute.
        Static played As Integer
        'Alerm背景
        If My.Settings.alerm = "1" And My.Settings.alermhaikei = "1" Then '背景フォント変更
            If hournow = My.Settings.alermtime And minutenow = My.Settings.alermminute Then
                My.Settings.hideng = "1"
                ' This flips between the alarm look and the normal look on each Timer3 tick (1000
                ' ms) during the alarm minute. The flip back depends on the current colour and font
                ' equalling the alarm colour and font settings.
                If Label2.ForeColor <> My.Settings.alermforecolor Or Not Label2.Font.Equals(My.Settings.alermfont) Then
                    Label2.ForeColor = My.Settings.alermforecolor
                    Label2.Font = My.Settings.alermfont
                Else
                    Label2.ForeColor = My.Settings.forecolor
                    Label2.Font = My.Settings.font
                End If
            End If
        End If
        
        If My.Settings.alerm = "1" And My.Settings.alermhaikei = "1" Then
            ' This reset checks only the minute. On every tick outside the alarm minute it
            ' restores the normal colour and font, clears hideng and saves settings.
            If minutenow <> My.Settings.alermminute Then
                Label2.ForeColor = My.Settings.forecolor
                Label2.Font = My.Settings.font
                My.Settings.hideng = "0"
                My.Settings.Save()


            End If
        End If

        'Alermサウンド
        If My.Settings.alerm = "1" And My.Settings.alermsound = "1" Then
            If minutenow <> My.Settings.alermminute Then
                ' Stopping here ends a BackgroundLoop sound when the minute moves on. With
                ' alermtime 7 and alermminute 30, the sound plays from 07:30 and stops at 07:31.
                My.Computer.Audio.Stop()
                played = 0
            End If
        End If

        If My.Settings.alerm = "1" And My.Settings.alermsound = "1" Then
            If hournow = My.Settings.alermtime And minutenow = My.Settings.alermminute Then

                ' soundtype "1" repeats the file until that stop, and "2" plays it once. Other
                ' values play nothing, yet still set played.
                If My.Settings.soundtype = "1" And played <> 1 Then
                    My.Computer.Audio.Play(My.Settings.soundfile, AudioPlayMode.BackgroundLoop)
                End If

                If My.Settings.soundtype = "2" And played <> 1 Then
                    My.Computer.Audio.Play(My.Settings.soundfile, AudioPlayMode.Background)
                End If

                ' played stays 1 for the rest of the alarm minute, so Play is not restarted every
                ' second.
                played = 1
            End If
        End If
    End Sub

    Private Sub 現在のクリップボード内容を一言メモに設定MToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 現在のクリップボード内容を一言メモに設定MToolStripMenuItem.Click
        ' Timer2 shows the new hitokoto on its next tick; the setting is not saved here.
        My.Settings.hitokoto = Clipboard.GetText
    End Sub

    Private Sub クリップボードをクリアCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles クリップボードをクリアCToolStripMenuItem.Click
        ' An empty DataObject clears the clipboard, so Clipboard.GetText then returns "" and
        ' Timer2 drops the clipboard part.
        Clipboard.SetDataObject(New DataObject())
    End Sub

    Private Sub ヘルプHToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヘルプHToolStripMenuItem.Click
        ' The path is resolved against the current working directory and opened with the default
        ' handler for .html files.
        System.Diagnostics.Process.Start(".\manual\index.html")
    End Sub

    Private Sub クリップボード履歴LToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles クリップボード履歴LToolStripMenuItem.Click
        clp.ShowDialog()
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        ' doubleclick "1" opens settingwindow and "2" opens clp; any other value ignores the
        ' double click.
        If My.Settings.doubleclick = "1" Then
            settingwindow.ShowDialog()
        ElseIf My.Settings.doubleclick = "2" Then
            clp.ShowDialog()
        End If
    End Sub

    Private Sub 最新情報を確認NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 最新情報を確認NToolStripMenuItem.Click
        newinfo.ShowDialog()
    End Sub
End Class
