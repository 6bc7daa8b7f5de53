''' <summary>The start: the trial check in Form1_Load, and the TableAdapters over the database.</summary>
Public Class 起動Tests

    Private Const AppName As String = "License"

    ' The tests change the stored trial dates; the user's own are put back afterwards.
    Private Sub 試用期間を戻して(ByVal body As Action)
        ' Both dates are read before the body runs so the Finally block can put them back; the
        ' empty default marks that no trial was stored yet.
        Dim sub1 As String = GetSetting(AppName, "Mein", "Sub1", "")
        Dim sub2 As String = GetSetting(AppName, "Mein", "Sub2", "")
        Try
            body()
        Finally
            ' When no start date was stored before, the whole section is deleted, but only if the
            ' body left one behind. Otherwise both dates are written back exactly as read.
            If sub1 = "" Then
                If GetSetting(AppName, "Mein", "Sub1", "") <> "" Then DeleteSetting(AppName)
            Else
                SaveSetting(AppName, "Mein", "Sub1", sub1)
                SaveSetting(AppName, "Mein", "Sub2", sub2)
            End If
        End Try
    End Sub

    <Fact>
    Public Sub 初回起動で試用期間を登録する()
        試用期間を戻して(
            Sub()
                ' Clears any stored trial so that Form1's Load sees a first start on this machine.
                If GetSetting(AppName, "Mein", "Sub1", "") <> "" Then DeleteSetting(AppName)
                実行(
                    Sub()
                        Dim main As New Form1()
                        main.Show()
                        Dim today As String = DateTime.Now.ToString("yyyy/MM/dd")
                        ' The expected end is one calendar month after today in the same
                        ' yyyy/MM/dd form. AddMonths clamps to the month's last day, so 2026/01/31
                        ' gives 2026/02/28.
                        Dim later As String = DateTime.Now.AddMonths(1).ToString("yyyy/MM/dd")
                        ' Nothing is queued, so the helper answers both messages OK and records
                        ' their texts in order.
                        Assert.Equal({"試用期間の登録をします", "試用期間は登録日から一ヶ月間です"}, 表示)
                        Assert.Equal(today, main.ライセンスTextBox1.Text)
                        Assert.Equal(later, main.ライセンスTextBox2.Text)
                        Assert.True(main.試用期間Label.Visible)
                        Assert.Equal(today, GetSetting(AppName, "Mein", "Sub1"))
                        Assert.Equal(later, GetSetting(AppName, "Mein", "Sub2"))
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub 試用期間が過ぎていれば閉じる()
        試用期間を戻して(
            Sub()
                ' The start is two months back and the end yesterday, so the trial has already run
                ' out when Form1 loads.
                SaveSetting(AppName, "Mein", "Sub1", DateTime.Now.AddMonths(-2).ToString("yyyy/MM/dd"))
                SaveSetting(AppName, "Mein", "Sub2", DateTime.Now.AddDays(-1).ToString("yyyy/MM/dd"))
                実行(
                    Sub()
                        答える("OK", "No")
                        ' The queued "OK" answers the expiry notice and "No" the backup question.
                        ' After both, the form is expected to have disposed itself.
                        Dim main As New Form1()
                        main.Show()
                        Assert.Equal({"試用期間が過ぎました。継続して使用する場合はライセンスを購入してください。", "バックアップしますか?"}, 表示)
                        Assert.True(main.IsDisposed)
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub TableAdapterで追加と変更を保存する()
        実行(
            Sub()
                Dim data As New 誰でも帳簿ミニDataSet()
                Dim adapter As New 誰でも帳簿ミニDataSetTableAdapters.仕入データTableAdapter()
                adapter.Fill(data.仕入データ)
                ' The last value repeats the date as a yyyyMMdd number.
                Dim row = data.仕入データ.Add仕入データRow("2026/04/01", "山田商店", 1200, 20260401)
                adapter.Update(data.仕入データ)

                ' A fresh DataSet and a new adapter read back from the database, so the check is
                ' against stored rows and not the in-memory one.
                Dim again As New 誰でも帳簿ミニDataSet()
                Call New 誰でも帳簿ミニDataSetTableAdapters.仕入データTableAdapter().Fill(again.仕入データ)
                Assert.Equal(1, again.仕入データ.Count)
                Assert.Equal("山田商店", again.仕入データ(0).仕入先)

                ' Changing the same row and updating again must rewrite it. The check below
                ' requires the same key with the new amount.
                row.仕入金額 = 1500
                adapter.Update(data.仕入データ)
                Call New 誰でも帳簿ミニDataSetTableAdapters.仕入データTableAdapter().Fill(again.仕入データ)
                Assert.Equal(1500, again.仕入データ(0).仕入金額)
                Assert.Equal(row.仕入データNo, again.仕入データ(0).仕入データNo)
            End Sub)
    End Sub

End Class
