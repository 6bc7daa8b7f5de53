''' <summary>The three list screens of the 基礎項目設定 tab.</summary>
Public Class リストTests

    ''' <summary>
    ''' Each case gives the main-window button, the form it opens, its table and the one column
    ''' edited. Controls are found by names built from the table.
    ''' </summary>
    <Theory>
    <InlineData("仕入先リストButton", "仕入先Form", "仕入先リスト", "仕入先")>
    <InlineData("経費リストButton", "経費種類Form", "経費", "経費種類")>
    <InlineData("備考リストButton", "備考Form", "備考", "備考")>
    Public Sub 追加変更削除を保存して開き直す(ByVal button As String, ByVal screenName As String, ByVal table As String, ByVal column As String)
        実行(
            Sub()
                Dim main As Form1 = メイン画面()
                押す(main, button)
                Dim screen As Form = Application.OpenForms(screenName)
                Dim grid As DataGridView = screen.Controls(table & "DataGridView")
                Dim navigator As BindingNavigator = screen.Controls(table & "BindingNavigator")
                ' Adding three rows through the navigator gives 一, 二, 三; the first is then changed
                ' to 壱.
                For Each name As String In {"一", "二", "三"}
                    入力(grid, 追加(navigator), column, name)
                Next
                入力(grid, 0, column, "壱")
                ' Row 1 holds 二, so the delete leaves 壱 and 三 to be saved.
                grid.CurrentCell = grid.Rows(1).Cells(1)
                navigator.DeleteItem.PerformClick()
                navigator.Items(table & "BindingNavigatorSaveItem").PerformClick()
                Assert.Equal("保存しました", 表示.Last())
                screen.Close()
                Assert.True(screen.IsDisposed)

                押す(main, button)
                ' Reopening the screen reads back only what was saved: the edit and the deletion
                ' both took effect.
                Assert.Equal({"壱", "三"}, 列(Application.OpenForms(screenName).Controls(table & "DataGridView"), column))
                main.Dispose()

                ' The next start reads the same database.
                main = メイン画面()
                押す(main, button)
                Assert.Equal({"壱", "三"}, 列(Application.OpenForms(screenName).Controls(table & "DataGridView"), column))
            End Sub)
    End Sub

    <Fact>
    Public Sub 未保存で閉じると確認する()
        実行(
            Sub()
                Dim main As Form1 = メイン画面()
                押す(main, "仕入先リストButton")
                Dim screen As 仕入先Form = 開いた画面(Of 仕入先Form)()
                Dim grid As DataGridView = screen.仕入先リストDataGridView
                入力(grid, 追加(screen.仕入先リストBindingNavigator), "仕入先", "山田商店")
                答える("No")
                screen.Close()
                Assert.Equal("未保存のデータがあります。保存せずに終了しますか?", 表示.Last())
                ' No cancels the close, so the unsaved 山田商店 row is still in the grid.
                Assert.False(screen.IsDisposed)
                Assert.Equal({"山田商店"}, 列(grid, "仕入先"))

                答える("Yes")
                screen.Close()
                Assert.True(screen.IsDisposed)
                押す(main, "仕入先リストButton")
                ' Yes dropped the row unsaved, so the reopened list is empty.
                Assert.Empty(列(開いた画面(Of 仕入先Form)().仕入先リストDataGridView, "仕入先"))
            End Sub)
    End Sub

    <Fact>
    Public Sub 削除は表で選んだ行を消す()
        実行(
            Sub()
                Dim data As New 誰でも帳簿ミニDataSet()
                For Each name As String In {"一", "二", "三", "四", "五", "六"}
                    data.備考.Add備考Row(name)
                Next
                Call New 誰でも帳簿ミニDataSetTableAdapters.備考TableAdapter().Update(data.備考)
                押す(メイン画面(), "備考リストButton")
                Dim screen As 備考Form = 開いた画面(Of 備考Form)()
                Dim grid As DataGridView = screen.備考DataGridView
                ' Row 3 is 四. After it is removed, the grid's current row must be 五, the position
                ' the delete handler sets back.
                grid.CurrentCell = grid.Rows(3).Cells(1)
                クリック(screen.BindingNavigatorDeleteItem)
                Assert.Equal("五", 列(grid, "備考")(grid.CurrentRow.Index))
                クリック(screen.BindingNavigatorDeleteItem)
                クリック(screen.備考BindingNavigatorSaveItem)
                Dim saved As New 誰でも帳簿ミニDataSet()
                Call New 誰でも帳簿ミニDataSetTableAdapters.備考TableAdapter().Fill(saved.備考)
                ' The second delete removes 五, so only 一, 二, 三 and 六 reach the database.
                Assert.Equal({"一", "二", "三", "六"}, saved.備考.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("備考"))))
            End Sub)
    End Sub

End Class
