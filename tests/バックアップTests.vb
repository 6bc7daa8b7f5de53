''' <summary>Backup and restore, 年次更新, and the question when the main window closes.</summary>
Public Class バックアップTests

    ''' <summary>
    ''' These six tables are what backup, restore and 全データ cover. 年次更新 keeps only 経費, 仕入先リスト and 備考
    ''' of them.
    ''' </summary>
    Private Shared ReadOnly 表 As String() = {"経費", "経費データ", "仕入データ", "仕入先リスト", "売上データ", "備考"}

    ' What the database holds, a line a row.
    Private Shared Function 全データ() As String
        ' A new dataset on each call means rows read by an earlier snapshot do not pile up in this
        ' one.
        Dim data As New 誰でも帳簿ミニDataSet()
        Dim lines As New List(Of String)
        For Each table As String In 表
            アダプター(table).Fill(data.Tables(table))
            ' Each row becomes its table name, a colon and its values joined by commas, so two
            ' snapshots compare as plain strings.
            lines.AddRange(data.Tables(table).Rows.Cast(Of DataRow)().Select(Function(r) table & ":" & String.Join(",", r.ItemArray)))
        Next
        Return String.Join(vbLf, lines)
    End Function

    Private Shared Sub データを入れる(ByVal name As String)
        Dim data As New 誰でも帳簿ミニDataSet()
        For Each table As String In 表
            アダプター(table).Fill(data.Tables(table))
        Next
        ' The name suffix makes the rows of each call distinct, so the A, B and C data can be told
        ' apart in the snapshots.
        data.経費.Add経費Row("交通費" & name)
        ' The date goes in both forms, as the text 2026/03/10 and the integer 20260310, the way
        ' the entry screens store it.
        data.経費データ.Add経費データRow("2026/03/10", "交通費" & name, 500, 20260310, "現金")
        data.仕入データ.Add仕入データRow("2026/03/05", "山田商店" & name, 1000, 20260305)
        data.仕入先リスト.Add仕入先リストRow("山田商店" & name)
        data.売上データ.Add売上データRow("2026/03/15", 10000, 20260315)
        data.備考.Add備考Row("現金" & name)
        For Each table As String In 表
            アダプター(table).Update(data.Tables(table))
        Next
    End Sub

    <Fact>
    Public Sub バックアップから復元する()
        実行(
            Sub()
                データを入れる("A")
                データを入れる("B")
                Dim backedUp As String = 全データ()
                Dim folder As String = IO.Path.Combine(Environment.CurrentDirectory, "bk")
                IO.Directory.CreateDirectory(folder)

                Dim main As Form1 = メイン画面()
                main.バックアップと復元ToolStripMenuItem.PerformClick()
                Dim screen As バックアップForm = 開いた画面(Of バックアップForm)()
                screen.TextBox1.Text = folder
                Dim saved As String = screen.TextBox2.Text
                ' The default backup folder is the chosen folder, then 誰でも帳簿ミニBK_ followed by
                ' today's date as yyyyMMdd.
                Assert.Equal(folder & "\誰でも帳簿ミニBK_" & DateTime.Now.ToString("yyyyMMdd"), saved)
                答える("OK", "Yes", "OK")
                ' The three queued answers meet the three messages in order: OK to creating the
                ' folder, Yes to starting, and OK to completion.
                screen.Button1.PerformClick()
                Assert.Equal({"保存先のディレクトリーを作成します", "バックアップを開始しますか?", "完了しました"}, 表示)
                Assert.True(screen.IsDisposed)
                Assert.True(IO.File.Exists(saved & "\仕入データ.xml"))

                ' The data changes after the backup.
                データを入れる("C")
                Dim data As New 誰でも帳簿ミニDataSet()
                Call New 誰でも帳簿ミニDataSetTableAdapters.備考TableAdapter().Fill(data.備考)
                ' Besides the C rows, deleting a 備考 row means the restore must bring back a
                ' removed row, not only drop new ones.
                data.備考(0).Delete()
                Call New 誰でも帳簿ミニDataSetTableAdapters.備考TableAdapter().Update(data.備考)
                Dim changed As String = 全データ()
                Assert.NotEqual(backedUp, changed)

                表示.Clear()
                main.バックアップと復元ToolStripMenuItem.PerformClick()
                screen = 開いた画面(Of バックアップForm)()
                ' The backup screen shows the folder used last time when it is opened again.
                Assert.Equal(folder, screen.TextBox1.Text)
                screen.バックアップデータ復元RadioButton.Checked = True
                ' As 参照 picks the folder under Mono, with a "\" at its end.
                screen.TextBox3.Text = saved & "\"
                ' No to the deletion cancels the restore and leaves the data as it is.
                答える("No")
                screen.Button1.PerformClick()
                ' Only the deletion question appears, so the No ended the restore before anything
                ' was touched.
                Assert.Equal({"仕入、売上、経費などすべてのデータが削除されます。削除しても良いですか?"}, 表示)
                Assert.Equal(changed, 全データ())

                表示.Clear()
                答える("Yes", "Yes", "OK")
                screen.Button1.PerformClick()
                Assert.Equal({"仕入、売上、経費などすべてのデータが削除されます。削除しても良いですか?", "復元を開始しますか?", "復元を完了しました"}, 表示)
                ' After two Yes answers the database again equals the snapshot taken before the C
                ' data, deleted 備考 row included.
                Assert.Equal(backedUp, 全データ())
            End Sub)
    End Sub

    <Fact>
    Public Sub 復元するフォルダがなければ知らせる()
        実行(
            Sub()
                Dim main As Form1 = メイン画面()
                main.バックアップと復元ToolStripMenuItem.PerformClick()
                Dim screen As バックアップForm = 開いた画面(Of バックアップForm)()
                screen.バックアップデータ復元RadioButton.Checked = True
                screen.Button1.PerformClick()
                ' With no folder chosen, the screen only warns and stays open.
                Assert.Equal({"復元するフォルダを選択してください"}, 表示)
                Assert.False(screen.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub 年次更新はデータだけを空にする()
        実行(
            Sub()
                データを入れる("A")
                Dim before As String = 全データ()
                Dim main As Form1 = メイン画面()
                答える("OK", "Yes", "OK", "Yes", "OK")
                押す(main, "年次更新Button")
                Dim folder As String = "年次更新_" & DateTime.Now.ToString("yyyyMMdd")
                ' The five messages pair with the five queued answers. The export folder is 年次更新_
                ' followed by today's date as yyyyMMdd.
                Assert.Equal({folder & "という名称で保存先のディレクトリーを作成します", "XML形式でデータをエクスポートしますか?", "エクスポート完了しました", "年次更新をすると仕入、売上、経費のすべてのデータが削除されます。削除しても良いですか?", "年次更新を完了しました"}, 表示)
                For Each table As String In 表
                    Dim written As New 誰でも帳簿ミニDataSet()
                    written.Tables(table).ReadXml("c:\誰でも帳簿ミニ\" & folder & "\" & table & ".xml")
                    ' Each exported file holds the single row that データを入れる put into its table,
                    ' read back through a new dataset per table.
                    Assert.Equal(1, written.Tables(table).Rows.Count)
                Next
                Dim after As String = 全データ()
                ' Only the lines of the three list tables remain, in their former order, so every
                ' data table is empty afterwards.
                Assert.Equal(before.Split(CChar(vbLf)).Where(Function(l) l.StartsWith("経費:") OrElse l.StartsWith("仕入先リスト:") OrElse l.StartsWith("備考:")), after.Split(CChar(vbLf)))
            End Sub)
    End Sub

    <Fact>
    Public Sub 終了時にバックアップするか聞く()
        実行(
            Sub()
                Dim main As Form1 = メイン画面()
                答える("No")
                main.Close()
                ' Answering No closes the main window without opening the backup screen.
                Assert.Equal({"バックアップしますか?"}, 表示)
                Assert.True(main.IsDisposed)
                Assert.Empty(Application.OpenForms.OfType(Of バックアップForm)())

                表示.Clear()
                main = メイン画面()
                答える("Yes")
                Dim shown As Boolean = False
                開いたら = Sub(f As Form)
                             ' The handler acts only once the backup screen is visible and modal.
                             ' Clicking its Button3 lets main.Close return and finish.
                             If TypeOf f Is バックアップForm AndAlso f.Visible AndAlso CType(f, Form).Modal Then
                                 shown = True
                                 CType(f, バックアップForm).Button3.PerformClick()
                             End If
                         End Sub
                main.Close()
                Assert.True(shown)
                Assert.True(main.IsDisposed)
            End Sub)
    End Sub

End Class
