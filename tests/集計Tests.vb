''' <summary>集計Form: totals of a period, the messages about sales, and printing.</summary>
Public Class 集計Tests

    ' Rows as the entry screens save them: March, with some rows outside it in February, April and May.
    Private Sub データを用意()
        ' Expected March totals from these rows are purchases 1000+2000=3000, expenses 500, and
        ' sales 10000. The April, May and February rows fall outside March.
        Dim data As New 誰でも帳簿ミニDataSet()
        data.仕入先リスト.Add仕入先リストRow("山田商店")
        data.仕入先リスト.Add仕入先リストRow("鈴木商店")
        data.経費.Add経費Row("交通費")
        data.経費.Add経費Row("消耗品費")
        data.仕入データ.Add仕入データRow("2026/03/05", "山田商店", 1000, 20260305)
        data.仕入データ.Add仕入データRow("2026/03/31", "鈴木商店", 2000, 20260331)
        data.仕入データ.Add仕入データRow("2026/04/01", "山田商店", 4000, 20260401)
        data.仕入データ.Add仕入データRow("2026/05/20", "鈴木商店", 9000, 20260520)
        data.経費データ.Add経費データRow("2026/03/10", "交通費", 500, 20260310, "現金")
        data.経費データ.Add経費データRow("2026/02/28", "消耗品費", 300, 20260228, "現金")
        data.売上データ.Add売上データRow("2026/03/15", 10000, 20260315)
        data.売上データ.Add売上データRow("2026/05/01", 7000, 20260501)
        ' Master lists are saved before the data rows that name them.
        Call New 誰でも帳簿ミニDataSetTableAdapters.仕入先リストTableAdapter().Update(data.仕入先リスト)
        Call New 誰でも帳簿ミニDataSetTableAdapters.経費TableAdapter().Update(data.経費)
        Call New 誰でも帳簿ミニDataSetTableAdapters.仕入データTableAdapter().Update(data.仕入データ)
        Call New 誰でも帳簿ミニDataSetTableAdapters.経費データTableAdapter().Update(data.経費データ)
        Call New 誰でも帳簿ミニDataSetTableAdapters.売上データTableAdapter().Update(data.売上データ)
    End Sub

    Private Function 集計画面() As 集計Form
        データを用意()
        押す(メイン画面(), "集計Button")
        Return 開いた画面(Of 集計Form)()
    End Function

    ' Month mode when month is True, then a date of the period picked on the calendar.
    Private Sub 期間を選ぶ(ByVal screen As 集計Form, ByVal month As Boolean, ByVal day As Date)
        ' The mode is picked before the date so that setting Value fills the period fields for
        ' that mode.
        If month Then screen.RadioButton2.PerformClick() Else screen.RadioButton1.PerformClick()
        screen.DateTimePicker1.Value = day
    End Sub

    Private Function 合計(ByVal grid As DataGridView) As String()
        ' Each row becomes "name=amount", so a whole grid compares as one array in display order.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value & "=" & r.Cells(1).Value)).ToArray()
    End Function

    <Fact>
    Public Sub 月と年の合計を出す()
        実行(
            Sub()
                Dim screen As 集計Form = 集計画面()
                期間を選ぶ(screen, True, New Date(2026, 3, 15))
                ' Month mode with 15 March fills the period as 2026/03/01 to 2026/03/31.
                Assert.Equal({"2026", "03", "01", "2026", "03", "31"}, {screen.集計年TextBox1.Text, screen.集計月TextBox1.Text, screen.集計日TextBox1.Text, screen.集計年TextBox2.Text, screen.集計月TextBox2.Text, screen.集計日TextBox2.Text})
                screen.集計Button.PerformClick()
                Assert.Empty(表示)
                Assert.Equal({"山田商店=1000", "鈴木商店=2000"}, 合計(screen.仕入先リストDataGridView))
                ' 消耗品費 still gets a row, with 0, because its only expense is on 28 February.
                Assert.Equal({"交通費=500", "消耗品費=0"}, 合計(screen.経費DataGridView))
                ' Amounts are formatted with ToString("c") so the expected text follows the
                ' current culture's currency format.
                Assert.Equal(10000.ToString("c"), screen.売上集計TextBox.Text)
                Assert.Equal(3000.ToString("c"), screen.仕入集計TextBox.Text)
                Assert.Equal(500.ToString("c"), screen.経費集計TextBox.Text)

                期間を選ぶ(screen, False, New Date(2026, 3, 16))
                screen.集計Button.PerformClick()
                ' Year mode sums every row of 2026. 山田商店 is 1000+4000=5000 and 鈴木商店 is
                ' 2000+9000=11000. The totals below are sales 10000+7000=17000, purchases 16000,
                ' and expenses 500+300=800.
                Assert.Equal({"山田商店=5000", "鈴木商店=11000"}, 合計(screen.仕入先リストDataGridView))
                Assert.Equal(17000.ToString("c"), screen.売上集計TextBox.Text)
                Assert.Equal(16000.ToString("c"), screen.仕入集計TextBox.Text)
                Assert.Equal(800.ToString("c"), screen.経費集計TextBox.Text)
                Assert.Empty(表示)
            End Sub)
    End Sub

    <Fact>
    Public Sub 名前の始まりが同じ仕入先と経費種類を分けて合計する()
        実行(
            Sub()
                データを用意()
                ' The same names drive Fill and Update through アダプター, with masters before data.
                Dim tables As String() = {"仕入先リスト", "経費", "仕入データ", "経費データ"}
                Dim data As New 誰でも帳簿ミニDataSet()
                For Each table As String In tables
                    アダプター(table).Fill(data.Tables(table))
                Next
                ' 山田 and 交通 are prefixes of existing names, and [本店] has brackets. Each must total
                ' on its own: 山田=100, not 1100. Purchases are 3000+100+30=3130 and expenses
                ' 500+50=550.
                data.仕入先リスト.Add仕入先リストRow("山田")
                data.仕入先リスト.Add仕入先リストRow("[本店]")
                data.経費.Add経費Row("交通")
                data.仕入データ.Add仕入データRow("2026/03/06", "山田", 100, 20260306)
                data.仕入データ.Add仕入データRow("2026/03/07", "[本店]", 30, 20260307)
                data.経費データ.Add経費データRow("2026/03/11", "交通", 50, 20260311, "現金")
                For Each table As String In tables
                    アダプター(table).Update(data.Tables(table))
                Next
                押す(メイン画面(), "集計Button")
                Dim screen As 集計Form = 開いた画面(Of 集計Form)()
                期間を選ぶ(screen, True, New Date(2026, 3, 15))
                screen.集計Button.PerformClick()
                Assert.Equal({"山田商店=1000", "鈴木商店=2000", "山田=100", "[本店]=30"}, 合計(screen.仕入先リストDataGridView))
                Assert.Equal({"交通費=500", "消耗品費=0", "交通=50"}, 合計(screen.経費DataGridView))
                Assert.Equal(3130.ToString("c"), screen.仕入集計TextBox.Text)
                Assert.Equal(550.ToString("c"), screen.経費集計TextBox.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub 売上がない月と売上を超える月を知らせる()
        実行(
            Sub()
                Dim screen As 集計Form = 集計画面()
                期間を選ぶ(screen, True, New Date(2026, 4, 10))
                screen.集計Button.PerformClick()
                ' April has a 4000 purchase but no sales, so the message appears. The purchase
                ' total is still filled in.
                Assert.Equal("売上金額が0なので計算できません", 表示.Last())
                Assert.Equal(4000.ToString("c"), screen.仕入集計TextBox.Text)

                期間を選ぶ(screen, True, New Date(2026, 5, 10))
                screen.集計Button.PerformClick()
                ' May has 9000 of purchases against 7000 of sales, which gives the overrun
                ' message.
                Assert.Equal("仕入と経費の合計が売上をオーバーしています", 表示.Last())
            End Sub)
    End Sub

    ' The text of each PDF that the printer stand-in writes to ~/PDF while body runs.
    Private Function 印刷された(ByVal count As Integer, ByVal body As Action) As String()
        Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' PDFs already in the folder are excluded, so only files written during body are returned.
        Dim before As String() = If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder, "*.pdf"), New String() {})
        body()
        Dim printed As String() = {}
        ' This polls up to 120 times, 500 ms apart, so it waits about 60 seconds for count new
        ' files.
        For wait As Integer = 1 To 120
            If IO.Directory.Exists(folder) Then printed = IO.Directory.GetFiles(folder, "*.pdf").Except(before).ToArray()
            If printed.Length >= count Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Threading.Thread.Sleep(1000)
        Return printed.Select(
            Function(pdf)
                ' Shell waits for pdftotext to finish. Every PDF is written to the same 印刷.txt in
                ' the test's working folder, which is read at once before the next overwrites it.
                Shell("pdftotext """ & pdf & """ 印刷.txt", AppWinStyle.Hide, True)
                Return IO.File.ReadAllText("印刷.txt")
            End Function).ToArray()
    End Function

    <Fact>
    Public Sub 期間の一覧を印刷する()
        実行(
            Sub()
                Dim screen As 集計Form = 集計画面()
                期間を選ぶ(screen, True, New Date(2026, 3, 15))
                ' A second printer beside the default one, picked in the print dialog.
                Shell("lpadmin -p PDF2 -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd", AppWinStyle.Hide, True)
                Dim jobs As Func(Of Integer) = Function()
                                                   ' The number of completed jobs on PDF2 is the line
                                                   ' count of lpstat's output. The before and after
                                                   ' difference of 3 shows all three lists went to
                                                   ' PDF2.
                                                   Shell("sh -c ""lpstat -W completed -o PDF2 > jobs.txt""", AppWinStyle.Hide, True)
                                                   Return IO.File.ReadAllLines("jobs.txt").Length
                                               End Function
                Dim before As Integer = jobs()
                開いたら = Sub(f As Form)
                             ' 開いたら runs for each open form before the helper presses the dialog's
                             ' OK, so PDF2 is selected first.
                             If f.GetType().Name = "DialogForm" Then 子孫(f).OfType(Of ComboBox)().Single().SelectedItem = "PDF2"
                         End Sub
                ' One document is expected for each of the purchase, expense and sales lists.
                Dim texts As String() = 印刷された(3, Sub() screen.プリンターButton.PerformClick())
                Assert.Equal(3, texts.Length)
                Assert.Equal(before + 3, jobs())
                Dim 仕入 As String = texts.Single(Function(t) t.Contains("仕入データ"))
                Dim 経費 As String = texts.Single(Function(t) t.Contains("経費データ"))
                Dim 売上 As String = texts.Single(Function(t) t.Contains("売上データ"))
                ' The rows' small digits come out of the PDF as unmapped glyphs, so the names tell the rows.
                Assert.Contains("集計期間 2026/03/01 ～2026/03/31", 仕入)
                ' Splitting on a name and subtracting one counts its occurrences; "a山田商店b" splits
                ' into 2 parts, giving 1.
                Assert.Equal(1, 仕入.Split({"山田商店"}, StringSplitOptions.None).Length - 1)
                Assert.Equal(1, 仕入.Split({"鈴木商店"}, StringSplitOptions.None).Length - 1)
                Assert.Contains("交通費", 経費)
                ' 消耗品費 is left out because its only row is in February, and the May sale of 7,000
                ' is outside March.
                Assert.DoesNotContain("消耗品費", 経費)
                Assert.Contains("10,000", 売上)
                Assert.DoesNotContain("7,000", 売上)
            End Sub)
    End Sub

    <Fact>
    Public Sub 期間を選ばずに集計すると知らせる()
        実行(
            Sub()
                Dim screen As 集計Form = 集計画面()
                screen.集計Button.PerformClick()
                ' With no date picked, only this message appears and the sales total stays empty.
                Assert.Equal({"集計する期間をカレンダーから選択してください"}, 表示)
                Assert.Equal("", screen.売上集計TextBox.Text)
            End Sub)
    End Sub

End Class
