''' <summary>
''' About box: the program's name and the version that its assembly gives.
''' </summary>
Public Class VersionInfo

    Private Sub VersionInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        VersionLabel.Text = "バージョン " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
