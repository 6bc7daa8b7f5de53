''' <summary>The three entry screens of the データ入力 tab.</summary>
Public Class 入力Tests

    ' The lists the entry screens choose from, as 基礎項目設定 saves them.
    Private Sub リストを用意()
        Dim data As New 誰でも帳簿ミニDataSet()
        data.仕入先リスト.Add仕入先リストRow("山田商店")
        data.経費.Add経費Row("交通費")
        ' 備考 is filled too, because 経費データForm loads that table along with 経費.
        data.備考.Add備考Row("現金")
        Call New 誰でも帳簿ミニDataSetTableAdapters.仕入先リストTableAdapter().Update(data.仕入先リスト)
        Call New 誰でも帳簿ミニDataSetTableAdapters.経費TableAdapter().Update(data.経費)
        Call New 誰でも帳簿ミニDataSetTableAdapters.備考TableAdapter().Update(data.備考)
    End Sub

    ' Opens the screen from the main window, enters each row through the grid and saves.
    Private Sub 入力して保存(ByVal button As String, ByVal table As String, ByVal rows()() As String)
        Dim main As Form1 = メイン画面()
        押す(main, button)
        ' Form and control names follow the table name, for example 仕入データForm and
        ' 仕入データDataGridView.
        Dim screen As Form = Application.OpenForms(table & "Form")
        Dim grid As DataGridView = screen.Controls(table & "DataGridView")
        Dim navigator As BindingNavigator = screen.Controls(table & "BindingNavigator")
        For Each row As String() In rows
            Dim index As Integer = 追加(navigator)
            ' Each row array alternates column name and value, so the pairs are read two items at
            ' a time.
            For k As Integer = 0 To row.Length - 1 Step 2
                ' 入力 reports whether the value was accepted, and every value given here is valid.
                Assert.True(入力(grid, index, row(k), row(k + 1)))
            Next
        Next
        navigator.Items(table & "BindingNavigatorSaveItem").PerformClick()
    End Sub

    ''' <summary>
    ''' 売上データ passes Nothing for the name column and its value, since its rows hold only a date and
    ''' an amount.
    ''' </summary>
    <Theory>
    <InlineData("仕入データButton", "仕入データ", "仕入日", "仕入先", "山田商店", "仕入金額")>
    <InlineData("売上データButton", "売上データ", "売上日", Nothing, Nothing, "売上金額")>
    <InlineData("経費データButton", "経費データ", "経費日", "経費種類", "交通費", "経費金額")>
    Public Sub 二行を入力して保存する(ByVal button As String, ByVal table As String, ByVal day As String, ByVal name As String, ByVal value As String, ByVal amount As String)
        実行(
            Sub()
                リストを用意()
                Dim first As New List(Of String) From {day, "2026/3/5", amount, "1200"}
                ' The two dates are written in different forms, and both must end up as yyyy/MM/dd
                ' text.
                Dim second As New List(Of String) From {day, "2026-04-30", amount, "800"}
                If name IsNot Nothing Then
                    first.AddRange({name, value})
                    second.AddRange({name, value})
                End If
                入力して保存(button, table, {first.ToArray(), second.ToArray()})
                Assert.Equal("保存しました", 表示.Last())

                Dim saved As New 誰でも帳簿ミニDataSet()
                アダプター(table).Fill(saved.Tables(table))
                Dim rows = saved.Tables(table).Rows.Cast(Of DataRow)().ToArray()
                ' 2026/3/5 is stored as 2026/03/05 and 2026-04-30 as 2026/04/30.
                Assert.Equal({"2026/03/05", "2026/04/30"}, rows.Select(Function(r) CStr(r(day))))
                ' The integer column holds the same days as 20260305 and 20260430.
                Assert.Equal({20260305, 20260430}, rows.Select(Function(r) CInt(r(day & "データ"))))
                Assert.Equal({1200, 800}, rows.Select(Function(r) CInt(r(amount))))
                If name IsNot Nothing Then Assert.Equal({value, value}, rows.Select(Function(r) CStr(r(name))))
            End Sub)
    End Sub

    <Fact>
    Public Sub 日付でない入力は受け付けない()
        実行(
            Sub()
                Dim main As Form1 = メイン画面()
                押す(main, "売上データButton")
                Dim screen As 売上データForm = 開いた画面(Of 売上データForm)()
                Dim grid As DataGridView = screen.売上データDataGridView
                ' The false result is the refusal: 日付確認 shows its message and cancels validation,
                ' so the cell stays in edit mode.
                Assert.False(入力(grid, 追加(screen.売上データBindingNavigator), "売上日", "3月5日頃"))
                Assert.Equal("売上日には日付を入力してください", 表示.Last())
                Assert.True(grid.IsCurrentCellInEditMode)
            End Sub)
    End Sub

    <Fact>
    Public Sub 仕入先のない行は保存しない()
        実行(
            Sub()
                リストを用意()
                入力して保存("仕入データButton", "仕入データ", {New String() {"仕入日", "2026/3/5", "仕入金額", "1200"}})
                ' The row lacks 仕入先, so 未入力あり stops the save before Update runs.
                Assert.Equal("仕入先が入力されていない行があります。保存できません", 表示.Last())
                Dim saved As New 誰でも帳簿ミニDataSet()
                Call New 誰でも帳簿ミニDataSetTableAdapters.仕入データTableAdapter().Fill(saved.仕入データ)
                ' Not even the complete columns of the refused row reached the database.
                Assert.Equal(0, saved.仕入データ.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub 編集中の値を保存し閉じる前に確認する()
        実行(
            Sub()
                リストを用意()
                押す(メイン画面(), "経費データButton")
                Dim screen As 経費データForm = 開いた画面(Of 経費データForm)()
                Dim grid As DataGridView = screen.経費データDataGridView
                Dim row As Integer = 追加(screen.経費データBindingNavigator)
                入力(grid, row, "経費日", "2026/3/5")
                入力(grid, row, "経費金額", "1200")
                入力途中(grid, row, "経費種類", "交通費")
                クリック(screen.経費データBindingNavigatorSaveItem)
                ' 交通費 was still in the cell editor and reached the table before the save check, so
                ' the row counted as complete.
                Assert.Equal("保存しました", 表示.Last())

                入力途中(grid, row, "経費金額", "1300")
                答える("No")
                screen.Close()
                ' The 1300 still in the editor must count as a change, so closing asks instead of
                ' quietly losing it.
                Assert.Equal("未保存のデータがあります。保存せずに終了しますか?", 表示.Last())
                Assert.False(screen.IsDisposed)
                Dim saved As New 誰でも帳簿ミニDataSet()
                Call New 誰でも帳簿ミニDataSetTableAdapters.経費データTableAdapter().Fill(saved.経費データ)
                ' The database keeps the saved row with 交通費; the unsaved edit never reached it.
                Assert.Equal({"交通費"}, saved.経費データ.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("経費種類"))))
            End Sub)
    End Sub

End Class
