''' <summary>
''' Shows the running application's title, and the text バージョン followed by its assembly version, both
''' read from My.Application.Info when the form loads; clicking OK closes it.
''' </summary>
Public Class バージョンForm

    'フォームOpen
    Private Sub バージョンForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'アセンブリのタイトルとバージョンを表示
        Me.タイトルLabel.Text = My.Application.Info.Title
        Me.バージョンLabel.Text = "バージョン " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
