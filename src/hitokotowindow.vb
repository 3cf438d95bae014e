''' <summary>
''' When this form closes, its TextBox1 text is copied into settingwindow's TextBox1.
''' </summary>
Public Class hitokotowindow

    Private Sub hitokotowindow_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        settingwindow.TextBox1.Text = TextBox1.Text

    End Sub
End Class
