Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Drives the settings, memo editor, about and latest-info windows through Form1's menu and tray
''' icon. It checks what is saved to My.Settings, what is pushed back to Form1 and what each window
''' shows. The latest-info tests either serve text from a local HttpListener on a free loopback port
''' or point at a port where nothing listens.
''' </summary>
Public Class DialogTests

    <Fact>
    Public Sub SettingsOk_StoresValuesAndAppliesThemToForm1()
        Run(Sub()
                Dim f = StartForm1()
                ' Set before opening, so the window must show the stored value when it becomes
                ' visible.
                Settings.hitokoto = "前のメモ"
                Dim shown As String = Nothing
                WhileShown(Of Elrerel.settingwindow)(Sub() f.設定SToolStripMenuItem.PerformClick(),
                    Sub(w)
                        shown = w.TextBox1.Text
                        w.TextBox1.Text = "新しいメモ"
                        ' Saved as the string "-5", so a negative offset survives the round trip.
                        w.NumericUpDown1.Value = -5
                        w.NumericUpDown3.Value = 40
                        ' seishigodousa is saved as the raw index: 1 gives "1".
                        w.ComboBox1.SelectedIndex = 1
                        w.CheckBox1.Checked = False
                        w.Label9.ForeColor = Color.Green
                        w.Label9.Font = New Font(FontFamily.GenericSansSerif, 15)
                        ' doubleclick is saved one higher: index 1 gives "2".
                        w.ComboBox3.SelectedIndex = 1
                        w.Button7.PerformClick()
                    End Sub)
                Assert.Equal("前のメモ", shown)
                Assert.Equal("新しいメモ", Settings.hitokoto)
                Assert.Equal("-5", Settings.migi)
                Assert.Equal("1", Settings.seishigodousa)
                Assert.Equal("0", Settings.saizenmen)
                Assert.Equal("2", Settings.doubleclick)
                Assert.Equal(Color.Green, Settings.forecolor)
                ' These checks cover the values Button7 pushes straight to the running Form1.
                Assert.Equal(Color.Green, f.Label2.ForeColor)
                Assert.Equal(15.0F, f.Label2.Font.Size)
                Assert.Equal(40, f.Timer1.Interval)
                Assert.False(f.TopMost)
            End Sub)
    End Sub

    <Fact>
    Public Sub SettingsCancel_KeepsEverySetting()
        Run(Sub()
                Dim f = StartForm1()
                ' doubleclick "1" makes the tray double-click open the settings window.
                Settings.doubleclick = "1"
                Dim reopened As String = Nothing
                WhileShown(Of Elrerel.settingwindow)(Sub() DoubleClickTray(f),
                    Sub(w)
                        w.TextBox1.Text = "捨てるメモ"
                        w.NumericUpDown2.Value = 99
                        ' Button8 closes the window without writing anything back.
                        w.Button8.PerformClick()
                    End Sub)
                WhileShown(Of Elrerel.settingwindow)(Sub() DoubleClickTray(f),
                    Sub(w)
                        reopened = w.TextBox1.Text
                        w.Button8.PerformClick()
                    End Sub)
                ' The values from Reset survive, and the reopened window reloads them, discarding
                ' the abandoned edits.
                Assert.Equal("ひとこと未入力", Settings.hitokoto)
                Assert.Equal("10", Settings.shita)
                Assert.Equal("ひとこと未入力", reopened)
            End Sub)
    End Sub

    <Fact>
    Public Sub MemoEditor_BringsItsTextBackToTheSettingsWindow()
        Run(Sub()
                Dim f = StartForm1()
                Dim inEditor As String = Nothing, afterEditor As String = Nothing
                WhileShown(Of Elrerel.settingwindow)(Sub() f.設定SToolStripMenuItem.PerformClick(),
                    Sub(w)
                        w.TextBox1.Text = "一行目"
                        ' Nested modal: the memo editor opens over the settings window, and its
                        ' text comes back when it closes.
                        WhileShown(Of Elrerel.hitokotowindow)(Sub() w.Button1.PerformClick(),
                            Sub(h)
                                inEditor = h.TextBox1.Text
                                h.TextBox1.Text = "一行目と続き"
                                h.Close()
                            End Sub)
                        afterEditor = w.TextBox1.Text
                        w.Button8.PerformClick()
                    End Sub)
                Assert.Equal("一行目", inEditor)
                Assert.Equal("一行目と続き", afterEditor)
            End Sub)
    End Sub

    <Fact>
    Public Sub About_ShowsNameAndAssemblyVersion()
        Run(Sub()
                Dim f = StartForm1()
                Dim name As String = Nothing, version As String = Nothing
                WhileShown(Of Elrerel.version)(Sub() f.バージョン情報AToolStripMenuItem.PerformClick(),
                    Sub(v)
                        name = v.Label1.Text
                        version = v.Label2.Text
                        v.Button1.PerformClick()
                    End Sub)
                Assert.Equal("マウスコンプレックス", name)
                ' Contains is used because Label2 puts a prefix before the version.
                Assert.Contains(GetType(Elrerel.Form1).Assembly.GetName().Version.ToString(), version)
            End Sub)
    End Sub

    <Fact>
    Public Sub LatestInfo_ShowsTextFromTheServer()
        Dim url = FreeLoopbackUrl()
        Using server As New HttpListener
            server.Prefixes.Add(url)
            server.Start()
            ' Answers exactly one request, on a listener thread, with two lines separated by LF
            ' only.
            server.BeginGetContext(Sub(ar)
                                       Dim ctx = server.EndGetContext(ar)
                                       Dim body = Text.Encoding.UTF8.GetBytes("お知らせ" & vbLf & "二行目")
                                       ctx.Response.OutputStream.Write(body, 0, body.Length)
                                       ctx.Response.Close()
                                   End Sub, Nothing)
            ' The LF-only body must still split into two lines.
            Assert.Equal(New String() {"お知らせ", "二行目"}, ShowLatestInfo(url & "newinfo.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub LatestInfo_ShowsMessageWhenNothingAnswers()
        ' Nothing listens on the probed port, so the download fails.
        Dim lines = ShowLatestInfo(FreeLoopbackUrl() & "newinfo.txt")
        Assert.Equal("最新情報を取得できませんでした。", lines(0))
        ' The exception message follows on a later line.
        Assert.True(lines.Length > 1)
    End Sub

    Private Function ShowLatestInfo(ByVal url As String) As String()
        Dim lines As String() = Nothing
        Run(Sub()
                Dim f = StartForm1()
                ' Set before opening, because the window reads the URL each time it becomes
                ' visible.
                Settings.newinfourl = url
                WhileShown(Of Elrerel.newinfo)(Sub() f.最新情報を確認NToolStripMenuItem.PerformClick(),
                    Sub(n)
                        lines = n.TextBox1.Lines
                        ' Closing the window lets ShowDialog return.
                        n.Button1.PerformClick()
                    End Sub)
            End Sub)
        Return lines
    End Function

    Private Function FreeLoopbackUrl() As String
        ' Port 0 lets the OS choose a free port, and the probe is stopped at once so the listener
        ' or the failing request can use that port.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Return "http://127.0.0.1:" & port & "/"
    End Function
End Class
