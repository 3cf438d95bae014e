''' <summary>
''' Settings dialog that copies every My.Settings value into its controls whenever it becomes
''' visible, and writes them back only when Button7 is clicked. Closing it any other way leaves the
''' stored settings untouched, and the next showing reloads them, discarding those edits. The two
''' sample labels hold the chosen font and colour until then, and the font and colour handlers pick
''' which label to change by the clicked button. On save it also pushes the display values to the
''' running Form1 default instance. Flags are kept as the strings "1" and "0", and some list choices
''' are stored one higher than their index.
''' </summary>
Public Class settingwindow

    '開くたびに現在の設定を表示する
    Private Sub settingwindow_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then
            Exit Sub
        End If
        TextBox1.Text = My.Settings.hitokoto
        ' These settings are stored as strings and are converted implicitly to Decimal on
        ' assignment.
        NumericUpDown1.Value = My.Settings.migi
        NumericUpDown2.Value = My.Settings.shita
        NumericUpDown3.Value = My.Settings.tsuizui
        NumericUpDown4.Value = My.Settings.seishigo
        ' seishigodousa holds the raw 0-based index, unlike soundtype and doubleclick below, which
        ' are stored one higher.
        ComboBox1.SelectedIndex = My.Settings.seishigodousa
        ' Only the exact string "1" checks the box; anything else, including empty, reads as
        ' unchecked.
        CheckBox1.Checked = (My.Settings.saizenmen = "1")
        CheckBox2.Checked = (My.Settings.watchview = "1")
        TextBox2.Text = My.Settings.watchform
        CheckBox3.Checked = (My.Settings.clp = "1")
        CheckBox4.Checked = (My.Settings.runningtime = "1")
        CheckBox5.Checked = (My.Settings.clphistory = "1")
        Label9.Font = My.Settings.font
        Label9.ForeColor = My.Settings.forecolor
        CheckBox6.Checked = (My.Settings.alerm = "1")
        NumericUpDown5.Value = My.Settings.alermtime
        NumericUpDown6.Value = My.Settings.alermminute
        CheckBox7.Checked = (My.Settings.alermhaikei = "1")
        Label14.Font = My.Settings.alermfont
        Label14.ForeColor = My.Settings.alermforecolor
        CheckBox8.Checked = (My.Settings.alermsound = "1")
        ' The stored value is 1-based: soundtype "2" selects index 1.
        ComboBox2.SelectedIndex = My.Settings.soundtype - 1
        TextBox3.Text = My.Settings.soundfile
        ComboBox3.SelectedIndex = My.Settings.doubleclick - 1
    End Sub

    '一言メモの入力画面(閉じると TextBox1 に書き戻される)
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Seeds the editor with the unsaved text in this window, not with the stored memo.
        hitokotowindow.TextBox1.Text = TextBox1.Text
        hitokotowindow.ShowDialog()
    End Sub

    Private Sub フォント_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, Button4.Click
        ' Button2 edits the normal-display sample Label9 and Button4 the alarm sample Label14; the
        ' label keeps the choice until Button7 saves it.
        Dim sample As Label = If(sender Is Button2, Label9, Label14)
        FontDialog1.Font = sample.Font
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            sample.Font = FontDialog1.Font
        End If
    End Sub

    Private Sub 文字色_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, Button5.Click
        ' Same pairing as the font handler: Button3 changes Label9 and Button5 changes Label14.
        Dim sample As Label = If(sender Is Button3, Label9, Label14)
        ColorDialog1.Color = sample.ForeColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            sample.ForeColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            TextBox3.Text = OpenFileDialog1.FileName
        End If
    End Sub

    'OK: 設定を保存し、起動中の Form1 にも反映する
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        My.Settings.hitokoto = TextBox1.Text
        My.Settings.migi = NumericUpDown1.Value.ToString
        My.Settings.shita = NumericUpDown2.Value.ToString
        My.Settings.tsuizui = NumericUpDown3.Value.ToString
        My.Settings.seishigo = NumericUpDown4.Value.ToString
        My.Settings.seishigodousa = ComboBox1.SelectedIndex.ToString
        My.Settings.saizenmen = If(CheckBox1.Checked, "1", "0")
        My.Settings.watchview = If(CheckBox2.Checked, "1", "0")
        My.Settings.watchform = TextBox2.Text
        My.Settings.clp = If(CheckBox3.Checked, "1", "0")
        My.Settings.runningtime = If(CheckBox4.Checked, "1", "0")
        My.Settings.clphistory = If(CheckBox5.Checked, "1", "0")
        My.Settings.font = Label9.Font
        My.Settings.forecolor = Label9.ForeColor
        My.Settings.alerm = If(CheckBox6.Checked, "1", "0")
        My.Settings.alermtime = NumericUpDown5.Value
        My.Settings.alermminute = NumericUpDown6.Value
        My.Settings.alermhaikei = If(CheckBox7.Checked, "1", "0")
        My.Settings.alermfont = Label14.Font
        My.Settings.alermforecolor = Label14.ForeColor
        My.Settings.alermsound = If(CheckBox8.Checked, "1", "0")
        ' Index 1 becomes "2", matching the minus one applied when loading.
        My.Settings.soundtype = (ComboBox2.SelectedIndex + 1).ToString
        My.Settings.soundfile = TextBox3.Text
        My.Settings.doubleclick = (ComboBox3.SelectedIndex + 1).ToString
        My.Settings.Save()
        'Form1_Load でだけ読まれる設定
        Form1.Label2.Font = My.Settings.font
        ' Form1 here is this thread's default instance, so the change shows without restarting it.
        Form1.Label2.ForeColor = My.Settings.forecolor
        ' tsuizui is a string converted implicitly, so "40" gives a 40 ms interval.
        Form1.Timer1.Interval = My.Settings.tsuizui
        Form1.TopMost = (My.Settings.saizenmen = "1")
    End Sub
End Class
