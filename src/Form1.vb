''' <summary>
''' Serves as the main window of a bookkeeping app: on load it fills six tables of a shared typed
''' DataSet through their TableAdapters, then reads a trial start and end date from the registry,
''' writing both on first run and closing the window once today's date compares greater as text than
''' the stored end. Buttons and menu items open other forms as owned forms. The year-end button
''' refills the same tables, exports each as XML plus schema into a dated folder, and after a second
''' confirmation empties the purchase, sales and expense tables in the database file. Closing asks
''' whether to open the backup form first.
''' </summary>
Public Class Form1


    Private Sub 仕入先リストButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 仕入先リストButton.Click
        ' Owned forms stay above this window and are minimized and closed along with it.
        Me.AddOwnedForm(仕入先Form)

        仕入先Form.Show()

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Button2 is No, so pressing Enter declines the backup.
        Dim result = MessageBox.Show("バックアップしますか?", "確認", _
MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
MessageBoxDefaultButton.Button2)
        Select Case result
            ' ShowDialog blocks, so the close goes on only after the backup form is dismissed.
            Case DialogResult.Yes
                バックアップForm.ShowDialog()
            Case DialogResult.No
                Me.Dispose()
        End Select
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tables are filled before the trial check, so data is loaded even when the trial has
        ' ended.
        Me.備考TableAdapter.Fill(Me.誰でも帳簿ミニDataSet.備考)
        Me.経費TableAdapter.Fill(Me.誰でも帳簿ミニDataSet.経費)
        Me.経費データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.経費データ)
        Me.売上データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.売上データ)
        Me.仕入データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.仕入データ)
        Me.仕入先リストTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.仕入先リスト)
        Dim date1 As DateTime
        Dim date2 As DateTime
        'レジストリから読み込み
        Dim AppName As String = "License"
        Dim SectionName As String = "Mein"
        ' GetSetting returns its last argument when the key is missing, which is how a first run
        ' is detected below.
        Dim KeyName1 As String = "Sub1"
        Dim KeyName2 As String = "Sub2"
        ライセンスTextBox1.Text = (GetSetting(AppName, SectionName, KeyName1, ""))
        ライセンスTextBox2.Text = (GetSetting(AppName, SectionName, KeyName2, ""))


        date1 = DateTime.Now
        Dim nHiduke As String
        Dim nNen As String
        Dim nGetu As String
        Dim nTuki As String
        Dim nBi As String
        Dim nHi As String
        Dim nLday As String

        ' First run: today becomes the start and one month later the end. AddMonths clamps to the
        ' last valid day, so a start on the 31st before a 30-day month ends on the 30th.
        If ライセンスTextBox1.Text = "" Then
            MessageBox.Show("試用期間の登録をします")
            nHiduke = date1.ToString("yyyy/MM/dd")
            nNen = date1.ToString("yyyy")
            nTuki = date1.ToString("MM")
            nBi = date1.ToString("dd")
            ライセンスTextBox1.Text = nHiduke
            date2 = DateTime.Now
            '１ヶ月後を表示
            date2 = date1.AddMonths(+1).ToString("yyyy/MM/dd")
            ライセンスTextBox2.Text = date2
            'これに使用する変数
            AppName = "License"
            SectionName = "Mein"
            KeyName1 = "Sub1"
            KeyName2 = "Sub2"
            Dim ValueData1 As String = nHiduke
            Dim ValueData2 As String = date2
            'レジストリへ書き込み
            SaveSetting(AppName, SectionName, KeyName1, ValueData1)
            ' Persisting both values makes later launches skip this block and keep the same
            ' period.
            SaveSetting(AppName, SectionName, KeyName2, ValueData2)

            MessageBox.Show("試用期間は登録日から一ヶ月間です")
        End If

        ' A stored end date means a trial; the licensed label shows only when the start key is set
        ' but the end key is empty, since first run writes both.
        If ライセンスTextBox2.Text <> "" Then
            試用期間Label.Visible = True
            ライセンス期間Label.Visible = False

            nHiduke = date1.ToString("yyyy/MM/dd")
            ' Text comparison works as date order because yyyy/MM/dd is zero-padded from largest
            ' to smallest unit, provided the stored end uses the same pattern; a run on the end
            ' date itself still passes.
            If nHiduke > ライセンスTextBox2.Text Then
                MessageBox.Show("試用期間が過ぎました。継続して使用する場合はライセンスを購入してください。")
                ' Closing during Load ends the main window, and the FormClosing handler still runs
                ' and asks about a backup.
                Me.Close()
            End If
        Else
            試用期間Label.Visible = False
            ライセンス期間Label.Visible = True
        End If

    End Sub

    Private Sub 仕入データButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 仕入データButton.Click
        Me.AddOwnedForm(仕入データForm)
        仕入データForm.Show()
    End Sub


    Private Sub 集計Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 集計Button.Click
        Me.AddOwnedForm(集計Form)

        集計Form.Show()

    End Sub

    Private Sub 経費データButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 経費データButton.Click

        Me.AddOwnedForm(経費データForm)
        経費データForm.Show()
    End Sub

    Private Sub 売上データButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 売上データButton.Click
        Me.AddOwnedForm(売上データForm)
        売上データForm.Show()
    End Sub

    Private Sub 経費リストButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 経費リストButton.Click
        Me.AddOwnedForm(経費種類Form)
        経費種類Form.Show()
    End Sub

    Private Sub 備考リストButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 備考リストButton.Click
        Me.AddOwnedForm(備考Form)
        備考Form.Show()
    End Sub

    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        Me.AddOwnedForm(バージョンForm)
        バージョンForm.Show()
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub マニュアルToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles マニュアルToolStripMenuItem.Click
        ' Process.Start opens the document with whatever program the shell associates with .doc
        ' files.
        System.Diagnostics.Process.Start("c:\誰でも帳簿ミニ\誰でも帳簿ミニマニュアル.doc")
    End Sub

    Private Sub 年次更新Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 年次更新Button.Click

        Dim backupfold As String
        ' Reloading here makes the export read the database as it stands at this moment.
        Me.備考TableAdapter.Fill(Me.誰でも帳簿ミニDataSet.備考)
        Me.経費TableAdapter.Fill(Me.誰でも帳簿ミニDataSet.経費)
        Me.経費データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.経費データ)
        Me.売上データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.売上データ)
        Me.仕入データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.仕入データ)
        Me.仕入先リストTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.仕入先リスト)
        Dim date1 = DateTime.Now
        ' The folder name carries the date as yyyyMMdd, so a second run on the same day reuses the
        ' folder and overwrites its files.
        backupfold = "年次更新_" & date1.ToString("yyyyMMdd")
        ' ディレクトリの存在を確認する
        If Not System.IO.Directory.Exists("C:\誰でも帳簿ミニ\" & backupfold) Then

            ' ディレクトリが存在しなければ作成する
            MessageBox.Show(backupfold & "という名称で保存先のディレクトリーを作成します")

            ' CreateDirectory also creates any missing parent folders.
            System.IO.Directory.CreateDirectory("C:\誰でも帳簿ミニ\" & backupfold & "\")
        End If

        ' Deletion is asked only inside the Yes branch, so declining the export also skips the
        ' year-end deletion.
        Dim result = MessageBox.Show("XML形式でデータをエクスポートしますか?", "確認", _
MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
MessageBoxDefaultButton.Button2)
        Select Case result
            Case DialogResult.Yes
                ' Each of the six tables writes a schema file and a data file, twelve files in
                ' all.
                Me.誰でも帳簿ミニDataSet.仕入データ.WriteXmlSchema("c:\誰でも帳簿ミニ\" & backupfold & "\仕入データ.xsd")
                Me.誰でも帳簿ミニDataSet.仕入データ.WriteXml("c:\誰でも帳簿ミニ\" & backupfold & "\仕入データ.xml")
                Me.誰でも帳簿ミニDataSet.売上データ.WriteXmlSchema("c:\誰でも帳簿ミニ\" & backupfold & "\売上データ.xsd")
                Me.誰でも帳簿ミニDataSet.売上データ.WriteXml("c:\誰でも帳簿ミニ\" & backupfold & "\売上データ.xml")
                Me.誰でも帳簿ミニDataSet.経費データ.WriteXmlSchema("c:\誰でも帳簿ミニ\" & backupfold & "\経費データ.xsd")
                Me.誰でも帳簿ミニDataSet.経費データ.WriteXml("c:\誰でも帳簿ミニ\" & backupfold & "\経費データ.xml")
                Me.誰でも帳簿ミニDataSet.経費.WriteXmlSchema("c:\誰でも帳簿ミニ\" & backupfold & "\経費.xsd")
                Me.誰でも帳簿ミニDataSet.経費.WriteXml("c:\誰でも帳簿ミニ\" & backupfold & "\経費.xml")
                Me.誰でも帳簿ミニDataSet.仕入先リスト.WriteXmlSchema("c:\誰でも帳簿ミニ\" & backupfold & "\仕入先リスト.xsd")
                Me.誰でも帳簿ミニDataSet.仕入先リスト.WriteXml("c:\誰でも帳簿ミニ\" & backupfold & "\仕入先リスト.xml")
                Me.誰でも帳簿ミニDataSet.備考.WriteXmlSchema("c:\誰でも帳簿ミニ\" & backupfold & "\備考.xsd")
                Me.誰でも帳簿ミニDataSet.備考.WriteXml("c:\誰でも帳簿ミニ\" & backupfold & "\備考.xml")
                MessageBox.Show("エクスポート完了しました")

                Dim result2 = MessageBox.Show("年次更新をすると仕入、売上、経費のすべてのデータが削除されます。削除しても良いですか?", "確認", _
MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
MessageBoxDefaultButton.Button2)
                Select Case result2
                    Case DialogResult.Yes

                        ' Only the three data tables are emptied; the lists of expenses, suppliers
                        ' and notes are kept. The DataSet on this form is not touched, so its
                        ' tables keep the deleted rows until refilled.
                        Using Connection As New System.Data.OleDb.OleDbConnection
                        ' The Jet 4.0 provider opens the .mdb file at a fixed path.
                        Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\誰でも帳簿ミニ\誰でも帳簿ミニ.mdb"
                        'SQL文をセット
                        Dim DeleteCmd As New System.Data.OleDb.OleDbCommand()
                        DeleteCmd.Connection = Connection
                        DeleteCmd.CommandText = "DELETE FROM 仕入データ "

                        Connection.Open()
                        ' DELETE without WHERE removes every row; the connection is opened and
                        ' closed around each command, and Using disposes it if a command throws.
                        DeleteCmd.ExecuteNonQuery()
                        Connection.Close()

                        DeleteCmd = New System.Data.OleDb.OleDbCommand()
                        DeleteCmd.Connection = Connection
                        DeleteCmd.CommandText = "DELETE FROM 売上データ "
                        Connection.Open()
                        DeleteCmd.ExecuteNonQuery()
                        Connection.Close()

                        DeleteCmd = New System.Data.OleDb.OleDbCommand()
                        DeleteCmd.Connection = Connection
                        DeleteCmd.CommandText = "DELETE FROM 経費データ "
                        Connection.Open()
                        DeleteCmd.ExecuteNonQuery()
                        Connection.Close()
                        End Using
                        MessageBox.Show("年次更新を完了しました")
                    Case DialogResult.No

                End Select

            Case DialogResult.No

        End Select

    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub 仕入先リストBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the pending control edit, EndEdit pushes the current row into the
        ' DataTable, and Update writes its inserted, changed and deleted rows to the database.
        Me.Validate()
        Me.仕入先リストBindingSource.EndEdit()
        Me.仕入先リストTableAdapter.Update(Me.誰でも帳簿ミニDataSet.仕入先リスト)

    End Sub

    Private Sub バックアップと復元ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バックアップと復元ToolStripMenuItem.Click

        ' Here the backup form opens modeless, unlike the modal call made while closing.
        Me.AddOwnedForm(バックアップForm)
        バックアップForm.Show()

    End Sub
End Class
