''' <summary>
''' About box showing the application's assembly version after a fixed prefix.
''' </summary>
Public Class version

    Private Sub version_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = "バージョン " & My.Application.Info.Version.ToString
    End Sub
End Class
