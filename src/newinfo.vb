''' <summary>
''' Window that, each time it becomes visible, downloads the text at the configured newinfourl as
''' UTF-8 and shows it line by line, or shows a failure notice followed by the exception message.
''' </summary>
Public Class newinfo

    '開くたびに最新情報を取得し直す
    Private Sub newinfo_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then
            Exit Sub
        End If
        Try
            Using wc As New System.Net.WebClient
                wc.Encoding = System.Text.Encoding.UTF8
                TextBox1.Lines = wc.DownloadString(My.Settings.newinfourl).Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
            End Using
        Catch ex As Exception
            TextBox1.Text = "最新情報を取得できませんでした。" & vbCrLf & ex.Message
        End Try
    End Sub
End Class
