''' <summary>
''' Checks that Timer2 logs each distinct clipboard text once, as a numbered row in the clp window's
''' ListView1, and stops logging when clphistory is off. It also checks that both the menu item and
''' the tray double-click open that window with the logged rows.
''' </summary>
Public Class ClipboardHistoryTests

    <Fact>
    Public Sub Timer2_LogsEachNewClipboardTextOnce()
        Run(Sub()
                Dim f = StartForm1()
                Dim rows = Forms.clp.ListView1.Items
                Clipboard.SetText("一つ目")
                Tick(f.Timer2)
                ' A second tick with unchanged clipboard text must not add a row.
                Tick(f.Timer2)
                Clipboard.SetText("二つ目")
                Tick(f.Timer2)
                Assert.Equal(2, rows.Count)
                ' Column 0 is a four-digit running number starting at 0001, and column 2 holds the
                ' copied text.
                Assert.Equal("0001", rows(0).SubItems(0).Text)
                Assert.Equal("一つ目", rows(0).SubItems(2).Text)
                Assert.Equal("0002", rows(1).SubItems(0).Text)
                Assert.Equal("二つ目", rows(1).SubItems(2).Text)
                ' With clphistory off, a new clipboard text is ignored, so the count stays at 2.
                Settings.clphistory = "0"
                Clipboard.SetText("三つ目")
                Tick(f.Timer2)
                Assert.Equal(2, rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub MenuAndTrayDoubleClick_ShowTheLoggedRows()
        Run(Sub()
                Dim f = StartForm1()
                Clipboard.SetText("履歴")
                Tick(f.Timer2)
                Dim fromMenu, fromTray As Integer
                WhileShown(Of Elrerel.clp)(Sub() f.クリップボード履歴LToolStripMenuItem.PerformClick(),
                                           Sub(w)
                                               fromMenu = w.ListView1.Items.Count
                                               w.Close()
                                           End Sub)
                ' doubleclick "2" routes the tray double-click to the history window.
                Settings.doubleclick = "2"
                WhileShown(Of Elrerel.clp)(Sub() DoubleClickTray(f),
                                           Sub(w)
                                               fromTray = w.ListView1.Items.Count
                                               w.Close()
                                           End Sub)
                Assert.Equal(1, fromMenu)
                Assert.Equal(1, fromTray)
            End Sub)
    End Sub
End Class
