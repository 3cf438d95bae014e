<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.設定SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.表示を一時的に消すOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.くToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.クリップボード履歴LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.クリップボードをクリアCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.現在のクリップボード内容を一言メモに設定MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.バージョン情報AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.終了XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.最新情報を確認NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(333, 499)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "DTL"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 20
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipText = "マウスコンプレックスを起動すると、タスクトレイにアイコンが表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "このアイコンを右クリックするとメニュー" & _
    "が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "各種動作設定などはここからおこなってください。"
        Me.NotifyIcon1.BalloonTipTitle = "マウスコンプレックス"
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "マウスコンプレックス"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.設定SToolStripMenuItem, Me.表示を一時的に消すOToolStripMenuItem, Me.くToolStripMenuItem, Me.クリップボード履歴LToolStripMenuItem, Me.クリップボードをクリアCToolStripMenuItem, Me.現在のクリップボード内容を一言メモに設定MToolStripMenuItem, Me.ToolStripMenuItem1, Me.ヘルプHToolStripMenuItem, Me.最新情報を確認NToolStripMenuItem, Me.バージョン情報AToolStripMenuItem, Me.ToolStripMenuItem2, Me.終了XToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(349, 242)
        '
        '設定SToolStripMenuItem
        '
        Me.設定SToolStripMenuItem.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.設定SToolStripMenuItem.Name = "設定SToolStripMenuItem"
        Me.設定SToolStripMenuItem.Size = New System.Drawing.Size(348, 22)
        Me.設定SToolStripMenuItem.Text = "設定(&S)"
        '
        '表示を一時的に消すOToolStripMenuItem
        '
        Me.表示を一時的に消すOToolStripMenuItem.CheckOnClick = True
        Me.表示を一時的に消すOToolStripMenuItem.Name = "表示を一時的に消すOToolStripMenuItem"
        Me.表示を一時的に消すOToolStripMenuItem.Size = New System.Drawing.Size(348, 22)
        Me.表示を一時的に消すOToolStripMenuItem.Text = "表示を一時的に消す(&O)"
        '
        'くToolStripMenuItem
        '
        Me.くToolStripMenuItem.Name = "くToolStripMenuItem"
        Me.くToolStripMenuItem.Size = New System.Drawing.Size(345, 6)
        '
        'クリップボード履歴LToolStripMenuItem
        '
        Me.クリップボード履歴LToolStripMenuItem.Name = "クリップボード履歴LToolStripMenuItem"
        Me.クリップボード履歴LToolStripMenuItem.Size = New System.Drawing.Size(348, 22)
        Me.クリップボード履歴LToolStripMenuItem.Text = "クリップボード履歴(&L)"
        '
        'クリップボードをクリアCToolStripMenuItem
        '
        Me.クリップボードをクリアCToolStripMenuItem.Name = "クリップボードをクリアCToolStripMenuItem"
        Me.クリップボードをクリアCToolStripMenuItem.Size = New System.Drawing.Size(348, 22)
        Me.クリップボードをクリアCToolStripMenuItem.Text = "クリップボードをクリア(&C)"
        '
        '現在のクリップボード内容を一言メモに設定MToolStripMenuItem
        '
        Me.現在のクリップボード内容を一言メモに設定MToolStripMenuItem.Name = "現在のクリップボード内容を一言メモに設定MToolStripMenuItem"
        Me.現在のクリップボード内容を一言メモに設定MToolStripMenuItem.Size = New System.Drawing.Size(348, 22)
        Me.現在のクリップボード内容を一言メモに設定MToolStripMenuItem.Text = "現在のクリップボードの内容を一言メモに設定(&M)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(345, 6)
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(348, 22)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'バージョン情報AToolStripMenuItem
        '
        Me.バージョン情報AToolStripMenuItem.Name = "バージョン情報AToolStripMenuItem"
        Me.バージョン情報AToolStripMenuItem.Size = New System.Drawing.Size(348, 22)
        Me.バージョン情報AToolStripMenuItem.Text = "バージョン情報(&A)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(345, 6)
        '
        '終了XToolStripMenuItem
        '
        Me.終了XToolStripMenuItem.Name = "終了XToolStripMenuItem"
        Me.終了XToolStripMenuItem.Size = New System.Drawing.Size(348, 22)
        Me.終了XToolStripMenuItem.Text = "終了(&X)"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 50
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 1000
        '
        '最新情報を確認NToolStripMenuItem
        '
        Me.最新情報を確認NToolStripMenuItem.Name = "最新情報を確認NToolStripMenuItem"
        Me.最新情報を確認NToolStripMenuItem.Size = New System.Drawing.Size(348, 22)
        Me.最新情報を確認NToolStripMenuItem.Text = "最新情報を確認(&N)"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(357, 517)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.Text = "マウスコンプレックス"
        Me.TransparencyKey = System.Drawing.SystemColors.Control
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 設定SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents くToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents クリップボードをクリアCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 現在のクリップボード内容を一言メモに設定MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バージョン情報AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 終了XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents 表示を一時的に消すOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents クリップボード履歴LToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 最新情報を確認NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
