''' <summary>The ヘルプ menu of the main window: バージョン情報 and マニュアル.</summary>
Public Class ヘルプTests

    <Fact>
    Public Sub バージョン情報を表示する()
        実行(
            Sub()
                Dim main As Form1 = メイン画面()
                main.バージョン情報ToolStripMenuItem.PerformClick()
                Dim dialog As バージョンForm = 開いた画面(Of バージョンForm)()
                Assert.Equal("誰でも帳簿ミニ", dialog.タイトルLabel.Text)
                Assert.Equal("バージョン " & GetType(Form1).Assembly.GetName().Version.ToString(), dialog.バージョンLabel.Text)
                dialog.OKButton.PerformClick()
                Assert.True(dialog.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub マニュアルをxdg_openに渡す()
        実行(
            Sub()
                ' The start command puts the manual where the code opens it; a mailcap entry of the
                ' test's own stands in for the word processor and copies the file it is given.
                Dim manual As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src", "誰でも帳簿ミニマニュアル.doc")
                IO.File.Copy(manual, "c:\誰でも帳簿ミニ\誰でも帳簿ミニマニュアル.doc")
                Dim copied As String = IO.Path.Combine(Environment.CurrentDirectory, "開いた.doc")
                IO.File.WriteAllText("mailcap", "application/msword; cp %s '" & copied & "'" & vbLf & "text/rtf; cp %s '" & copied & "'" & vbLf)
                Environment.SetEnvironmentVariable("MAILCAPS", IO.Path.GetFullPath("mailcap"))
                Try
                    Dim main As Form1 = メイン画面()
                    main.マニュアルToolStripMenuItem.PerformClick()
                    For wait As Integer = 1 To 40
                        If IO.File.Exists(copied) Then Exit For
                        Threading.Thread.Sleep(250)
                    Next
                    Threading.Thread.Sleep(250)
                    Assert.Equal(IO.File.ReadAllText(manual), IO.File.ReadAllText(copied))
                Finally
                    Environment.SetEnvironmentVariable("MAILCAPS", Nothing)
                End Try
            End Sub)
    End Sub

End Class
