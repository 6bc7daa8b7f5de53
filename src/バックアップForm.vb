' Backs up and restores six tables of an Access database through XML files, using a typed DataSet
' that the TableAdapters fill when the form loads. For a backup, each table writes a schema file
' and a data file into a dated subfolder of the folder in TextBox1. For a restore, every row of
' the six tables is first deleted through direct OLE DB commands. Each table then reads its two
' files back from the folder in TextBox3, and its TableAdapter inserts the loaded rows. The backup
' folder in TextBox1 is kept between sessions in a text file that is read on load and rewritten on
' close, and TextBox2 previews the full destination path whenever TextBox1 changes.
Imports System.Data.OleDb
Imports System.IO
Imports System.Text
Public Class バックアップForm

    '起動時
    Private Sub バックアップForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '備考データ
        Me.備考TableAdapter.Fill(Me.誰でも帳簿ミニDataSet.備考)
        '仕入先リスト
        Me.仕入先リストTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.仕入先リスト)
        '経費
        Me.経費TableAdapter.Fill(Me.誰でも帳簿ミニDataSet.経費)
        '売上データ
        Me.売上データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.売上データ)
        '仕入データ
        Me.仕入データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.仕入データ)
        '経費データ
        Me.経費データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.経費データ)
        ' Restores the backup folder that FormClosed saved last time; StreamReader throws if the
        ' file does not exist yet. Code page 932 is the Shift-JIS encoding the close handler
        ' writes with, so non-ASCII folder names survive the round trip.
        Dim objTextReader As StreamReader
        objTextReader = New StreamReader("C:\誰でも帳簿ミニ\bk.txt", Encoding.GetEncoding(932))
        '前回バックアップ先指定ディレクトリ
        TextBox1.Text = objTextReader.ReadToEnd()
        objTextReader.Close()

        'ラジオボタン指定
        データバックアップRadioButton.Checked = True

    End Sub

    '終了時
    Private Sub バックアップForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'PATHを取得ファイル出力
        Dim objTextWrite As StreamWriter
        ' Overwrites the file read in Load (append is False) with the current TextBox1 text. Every
        ' way of closing the form, including the Me.Close calls in Button1 and Button3, therefore
        ' stores the last chosen backup folder.
        objTextWrite = New StreamWriter("C:\誰でも帳簿ミニ\bk.txt", False, Encoding.GetEncoding("Shift-JIS"))
        ' Write rather than WriteLine adds no line break, so ReadToEnd in Load gets back exactly
        ' this text as the path.
        objTextWrite.Write(TextBox1.Text)
        objTextWrite.Close()
    End Sub

    ' 「参照」ボタンの Click ハンドラ
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' FolderBrowserDialog オブジェクトを生成 
        Dim fla As New FolderBrowserDialog()
        ' Picks the parent folder for a backup; Button1 appends the dated subfolder later. Setting
        ' TextBox1 raises TextChanged, which refreshes the preview in TextBox2, and cancelling
        ' leaves TextBox1 unchanged.
        fla.Description = "保存する場所を指定してください"
        ' 最初に選択するディレクトリを指定する
        fla.RootFolder = Environment.SpecialFolder.MyComputer
        ' デフォルトのフォルダを指定する
        fla.SelectedPath = "c:\"
        ' 「参照」ダイアログ表示可能な状態か.
        If fla.ShowDialog() = DialogResult.OK Then
            ' ダイアログで選択したフォルダ名を表示
            TextBox1.Text = fla.SelectedPath()
        End If
        ' オブジェクトを破棄する
        fla.Dispose()
    End Sub

    ' 「参照」ボタンの Click ハンドラ
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' FolderBrowserDialog オブジェクトを生成 
        Dim fla As New FolderBrowserDialog()
        ' The restore source is a folder, not a single file: it must be the folder holding the
        ' twelve .xsd and .xml files a backup wrote. That is the dated 誰でも帳簿ミニBK_ folder itself,
        ' not the parent shown in TextBox1.
        fla.Description = "復元するファイルを指定してください"
        ' 最初に選択するディレクトリを指定する
        fla.RootFolder = Environment.SpecialFolder.MyComputer
        ' デフォルトのフォルダを指定する
        fla.SelectedPath = "c:\"
        ' 「参照」ダイアログ表示可能な状態か.
        If fla.ShowDialog() = DialogResult.OK Then
            ' ダイアログで選択したフォルダ名を表示
            TextBox3.Text = fla.SelectedPath()
        End If
        ' オブジェクトを破棄する
        fla.Dispose()
    End Sub

    '実行✔
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' Runs either a backup or a restore depending on the radio buttons. Every case in the
        ' backup branch returns, so the restore block below is reached only when the backup option
        ' is not checked.
        Dim strfileName As String
        Dim dialog As DialogResult
        Dim dialog1 As DialogResult

        'バックアップ
        If データバックアップRadioButton.Checked = True Then
            Dim strToday As String
            ' yyyyMMdd gives an eight-digit day stamp, so all backups made on one day share one
            ' folder name. A second backup that day writes into the same folder, and WriteXml and
            ' WriteXmlSchema replace its files.
            strToday = DateTime.Now.ToString("yyyyMMdd")
            ' The leading backslash lets the name be appended directly to TextBox1. For example, a
            ' TextBox1 of D:\帳簿 gives D:\帳簿\誰でも帳簿ミニBK_ followed by the day stamp, the same string
            ' TextBox1_TextChanged shows in TextBox2.
            strfileName = "\誰でも帳簿ミニBK_" & strToday

            'フォルダ作成
            If Not System.IO.Directory.Exists(TextBox1.Text & strfileName) Then
                ' The folder is created before the confirmation below, so it remains even if the
                ' user then answers No.
                MessageBox.Show("保存先のディレクトリーを作成します")
                System.IO.Directory.CreateDirectory(TextBox1.Text & strfileName & "\")
            End If

            ' Button2 makes No the default, so pressing Enter does not start a backup.
            dialog1 = MessageBox.Show("バックアップを開始しますか?", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            Select Case dialog1
                ' Each table writes its schema first and then its rows, under the table's own
                ' name. The restore branch looks for exactly these twelve file names, so renaming
                ' one here breaks restore.
                Case Windows.Forms.DialogResult.Yes
                    '仕入
                    誰でも帳簿ミニDataSet.仕入データ.WriteXmlSchema(TextBox1.Text & strfileName & "\仕入データ.xsd")
                    誰でも帳簿ミニDataSet.仕入データ.WriteXml(TextBox1.Text & strfileName & "\仕入データ.xml")

                    '売上
                    誰でも帳簿ミニDataSet.売上データ.WriteXmlSchema(TextBox1.Text & strfileName & "\売上データ.xsd")
                    誰でも帳簿ミニDataSet.売上データ.WriteXml(TextBox1.Text & strfileName & "\売上データ.xml")

                    '経費データ
                    誰でも帳簿ミニDataSet.経費データ.WriteXmlSchema(TextBox1.Text & strfileName & "\経費データ.xsd")
                    誰でも帳簿ミニDataSet.経費データ.WriteXml(TextBox1.Text & strfileName & "\経費データ.xml")

                    '仕入先リスト
                    誰でも帳簿ミニDataSet.仕入先リスト.WriteXmlSchema(TextBox1.Text & strfileName & "\仕入先リスト.xsd")
                    誰でも帳簿ミニDataSet.仕入先リスト.WriteXml(TextBox1.Text & strfileName & "\仕入先リスト.xml")

                    '経費
                    誰でも帳簿ミニDataSet.経費.WriteXmlSchema(TextBox1.Text & strfileName & "\経費.xsd")
                    誰でも帳簿ミニDataSet.経費.WriteXml(TextBox1.Text & strfileName & "\経費.xml")

                    '備考
                    誰でも帳簿ミニDataSet.備考.WriteXmlSchema(TextBox1.Text & strfileName & "\備考.xsd")
                    誰でも帳簿ミニDataSet.備考.WriteXml(TextBox1.Text & strfileName & "\備考.xml")

                    MessageBox.Show("完了しました")
                    ' Closing raises FormClosed, which saves TextBox1 as the next default backup
                    ' folder.
                    Me.Close()
                    Return

                Case Windows.Forms.DialogResult.No
                    Me.Close() '終了
                    Return
                Case Else
                    Return
            End Select

        End If


        'バックアップ復元


        If バックアップデータ復元RadioButton.Checked = True Then

            ' Only emptiness is checked here. A folder that lacks one of the files is detected
            ' later, when File.ReadAllText in 読む throws for the missing file.
            If TextBox3.Text = "" Then
                MessageBox.Show("復元するフォルダを選択してください")
                Return
            End If

            ' No is the default because Yes deletes every row of all six tables before any backup
            ' file has been read.
            dialog = MessageBox.Show("仕入、売上、経費などすべてのデータが削除されます。削除しても良いですか?", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            Select Case dialog
                Case Windows.Forms.DialogResult.Yes
                    'データベース全削除


                    Using connection As New OleDbConnection
                    ' The deletes go straight to the .mdb through OLE DB rather than through the
                    ' TableAdapters, so rows already loaded into the DataSet are not touched here.
                    ' The Fill calls after this Select Case reload the tables from the database
                    ' afterwards.
                    connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\誰でも帳簿ミニ\誰でも帳簿ミニ.mdb"

                    '仕入
                    Dim command1 As New OleDbCommand
                    command1.Connection = connection
                    command1.CommandText = "DELETE FROM 仕入データ "
                    ' The connection is opened and closed around each DELETE and no transaction is
                    ' used. Each statement therefore commits on its own, and if a later one
                    ' throws, the tables already emptied stay empty.
                    connection.Open()
                    command1.ExecuteNonQuery()
                    connection.Close()

                    '売上
                    Dim command2 As New OleDbCommand
                    command2.Connection = connection
                    command2.CommandText = "DELETE FROM 売上データ "
                    connection.Open()
                    command2.ExecuteNonQuery()
                    connection.Close()

                    '経費利益
                    Dim command3 As New OleDbCommand
                    command3.Connection = connection
                    command3.CommandText = "DELETE FROM 経費データ "
                    connection.Open()
                    command3.ExecuteNonQuery()
                    connection.Close()

                    '仕入先
                    Dim command4 As New OleDbCommand
                    command4.Connection = connection
                    command4.CommandText = "DELETE FROM 仕入先リスト "
                    connection.Open()
                    command4.ExecuteNonQuery()
                    connection.Close()

                    '経費
                    Dim command5 As New OleDbCommand
                    command5.Connection = connection
                    command5.CommandText = "DELETE FROM 経費 "
                    connection.Open()
                    command5.ExecuteNonQuery()
                    connection.Close()

                    '備考
                    Dim command6 As New OleDbCommand
                    command6.Connection = connection
                    command6.CommandText = "DELETE FROM 備考 "
                    connection.Open()
                    command6.ExecuteNonQuery()
                    connection.Close()
                    End Using

                    ' GetChanges(Added) returns only rows added in the DataSet but not yet saved,
                    ' or Nothing when there are none. Those rows are inserted into the now empty
                    ' table, and AcceptChanges marks the table unchanged. The five blocks that
                    ' follow do the same for the other tables.
                    Dim changes As DataTable
                    changes = 誰でも帳簿ミニDataSet.仕入データ.GetChanges(DataRowState.Added)
                    If Not changes Is Nothing Then
                        仕入データTableAdapter.Update(changes)
                        誰でも帳簿ミニDataSet.仕入データ.AcceptChanges()
                        changes.Dispose()
                    End If

                    Dim changes2 As DataTable
                    changes2 = 誰でも帳簿ミニDataSet.売上データ.GetChanges(DataRowState.Added)
                    If Not changes2 Is Nothing Then
                        売上データTableAdapter.Update(changes2)
                        誰でも帳簿ミニDataSet.売上データ.AcceptChanges()
                        changes2.Dispose()
                    End If

                    Dim changes3 As DataTable
                    changes3 = 誰でも帳簿ミニDataSet.経費データ.GetChanges(DataRowState.Added)
                    If Not changes3 Is Nothing Then
                        経費データTableAdapter.Update(changes3)
                        誰でも帳簿ミニDataSet.経費データ.AcceptChanges()
                        changes3.Dispose()
                    End If

                    Dim changes4 As DataTable
                    changes4 = 誰でも帳簿ミニDataSet.仕入先リスト.GetChanges(DataRowState.Added)
                    If Not changes4 Is Nothing Then
                        仕入先リストTableAdapter.Update(changes4)
                        誰でも帳簿ミニDataSet.仕入先リスト.AcceptChanges()
                        changes4.Dispose()
                    End If

                    Dim changes5 As DataTable
                    changes5 = 誰でも帳簿ミニDataSet.経費.GetChanges(DataRowState.Added)
                    If Not changes5 Is Nothing Then
                        経費TableAdapter.Update(changes5)
                        誰でも帳簿ミニDataSet.経費.AcceptChanges()
                        changes5.Dispose()
                    End If

                    Dim changes6 As DataTable
                    changes6 = 誰でも帳簿ミニDataSet.備考.GetChanges(DataRowState.Added)
                    If Not changes6 Is Nothing Then
                        備考TableAdapter.Update(changes6)
                        誰でも帳簿ミニDataSet.備考.AcceptChanges()
                        changes6.Dispose()
                    End If

                ' Answering No cancels the restore, which would add the backup rows on top of
                ' the rows still in the database.
                Case Windows.Forms.DialogResult.No
                    Return
            End Select

            '備考データ
            Me.備考TableAdapter.Fill(Me.誰でも帳簿ミニDataSet.備考)
            '仕入先リスト
            Me.仕入先リストTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.仕入先リスト)
            '経費
            Me.経費TableAdapter.Fill(Me.誰でも帳簿ミニDataSet.経費)
            '売上データ
            Me.売上データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.売上データ)
            '仕入データ
            Me.仕入データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.仕入データ)
            '経費データ
            Me.経費データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.経費データ)

            ' The tables have now been reloaded from the database, which a Yes above has emptied
            ' except for any unsaved added rows just inserted. This second confirmation defaults
            ' to No, and answering No closes the form with the database left in that state.
            dialog1 = MessageBox.Show("復元を開始しますか?", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            Select Case dialog1
                ' For each table the schema is read before the data, so the columns and types
                ' exist when ReadXml loads the backup rows. Rows loaded by ReadXml are in the
                ' Added state, so GetChanges(Added) picks them up and the TableAdapter inserts
                ' them.
                Case Windows.Forms.DialogResult.Yes
                    '仕入
                    誰でも帳簿ミニDataSet.仕入データ.ReadXmlSchema(読む(TextBox3.Text & "\仕入データ.xsd"))
                    誰でも帳簿ミニDataSet.仕入データ.ReadXml(読む(TextBox3.Text & "\仕入データ.xml"))
                    ' Update accepts changes only on the copy returned by GetChanges.
                    ' AcceptChanges on the DataSet table is what keeps these rows from being
                    ' inserted again by a later Update.
                    Dim changes As DataTable
                    changes = 誰でも帳簿ミニDataSet.仕入データ.GetChanges(DataRowState.Added)
                    If Not changes Is Nothing Then
                        仕入データTableAdapter.Update(changes)
                        誰でも帳簿ミニDataSet.仕入データ.AcceptChanges()
                        changes.Dispose()
                    End If
                    '売上
                    誰でも帳簿ミニDataSet.売上データ.ReadXmlSchema(読む(TextBox3.Text & "\売上データ.xsd"))
                    誰でも帳簿ミニDataSet.売上データ.ReadXml(読む(TextBox3.Text & "\売上データ.xml"))
                    ' Tables are restored one at a time, and each is written to the database
                    ' before the next file is read. If a later file is missing, the exception
                    ' leaves the earlier tables restored and the rest as they were after the
                    ' delete.
                    Dim changes2 As DataTable
                    changes2 = 誰でも帳簿ミニDataSet.売上データ.GetChanges(DataRowState.Added)
                    If Not changes2 Is Nothing Then
                        売上データTableAdapter.Update(changes2)
                        誰でも帳簿ミニDataSet.売上データ.AcceptChanges()
                        changes2.Dispose()
                    End If
                    '経費データ
                    誰でも帳簿ミニDataSet.経費データ.ReadXmlSchema(読む(TextBox3.Text & "\経費データ.xsd"))
                    誰でも帳簿ミニDataSet.経費データ.ReadXml(読む(TextBox3.Text & "\経費データ.xml"))
                    Dim changes3 As DataTable
                    changes3 = 誰でも帳簿ミニDataSet.経費データ.GetChanges(DataRowState.Added)
                    If Not changes3 Is Nothing Then
                        経費データTableAdapter.Update(changes3)
                        誰でも帳簿ミニDataSet.経費データ.AcceptChanges()
                        changes3.Dispose()
                    End If
                    '仕入先
                    誰でも帳簿ミニDataSet.仕入先リスト.ReadXmlSchema(読む(TextBox3.Text & "\仕入先リスト.xsd"))
                    誰でも帳簿ミニDataSet.仕入先リスト.ReadXml(読む(TextBox3.Text & "\仕入先リスト.xml"))
                    Dim changes4 As DataTable
                    changes4 = 誰でも帳簿ミニDataSet.仕入先リスト.GetChanges(DataRowState.Added)
                    If Not changes4 Is Nothing Then
                        仕入先リストTableAdapter.Update(changes4)
                        誰でも帳簿ミニDataSet.仕入先リスト.AcceptChanges()
                        changes4.Dispose()
                    End If
                    '経費
                    誰でも帳簿ミニDataSet.経費.ReadXmlSchema(読む(TextBox3.Text & "\経費.xsd"))
                    誰でも帳簿ミニDataSet.経費.ReadXml(読む(TextBox3.Text & "\経費.xml"))
                    Dim changes5 As DataTable
                    changes5 = 誰でも帳簿ミニDataSet.経費.GetChanges(DataRowState.Added)
                    If Not changes5 Is Nothing Then
                        経費TableAdapter.Update(changes5)
                        誰でも帳簿ミニDataSet.経費.AcceptChanges()
                        changes5.Dispose()
                    End If

                    '備考
                    誰でも帳簿ミニDataSet.備考.ReadXmlSchema(読む(TextBox3.Text & "\備考.xsd"))
                    誰でも帳簿ミニDataSet.備考.ReadXml(読む(TextBox3.Text & "\備考.xml"))
                    Dim changes6 As DataTable
                    changes6 = 誰でも帳簿ミニDataSet.備考.GetChanges(DataRowState.Added)
                    If Not changes6 Is Nothing Then
                        備考TableAdapter.Update(changes6)
                        誰でも帳簿ミニDataSet.備考.AcceptChanges()
                        changes6.Dispose()
                    End If


                    MessageBox.Show("復元を完了しました")
                    ' Closing raises FormClosed, which rewrites the saved backup folder from
                    ' TextBox1. TextBox3 is not saved, so the restore folder must be picked again
                    ' each time.
                    Me.Close()
                Case Windows.Forms.DialogResult.No
                    Me.Close() '終了
                Case Else
                    Return
            End Select
        End If
    End Sub

    ' ReadXml and ReadXmlSchema given a file name take it for a URI, and Mono then reads "\" as "/";
    ' the file is read here by its name as it was written. A folder picked with 参照 under Mono ends
    ' in "\", so its file names are joined with "\\"; the files themselves were written with one.
    Private Function 読む(ByVal path As String) As StringReader
        ' Example: with TextBox3 set to C:\bk\, the path C:\bk\\備考.xml is tried first; if
        ' File.Exists reports it missing, C:\bk\備考.xml is read instead. File.ReadAllText decodes
        ' UTF-8 unless a byte-order mark says otherwise, which matches what WriteXml writes by
        ' default.
        Return New StringReader(File.ReadAllText(If(File.Exists(path), path, path.Replace("\\", "\"))))
    End Function

    ''' <summary>
    ''' Builds the same dated folder name as Button1 on every edit, so TextBox2 shows the exact
    ''' folder a backup would use. This includes the moment Load fills TextBox1 from the saved file.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim strfileName As String
        Dim strToday As String
        strToday = DateTime.Now.ToString("yyyyMMdd")
        strfileName = "\誰でも帳簿ミニBK_" & strToday
        TextBox2.Text = TextBox1.Text & strfileName
    End Sub

    ''' <summary>
    ''' Closing here also runs FormClosed, so the current TextBox1 folder is saved even when no
    ''' backup was made.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validate ends any edit still open in a bound control, and EndEdit then commits the
    ''' BindingSource's current row to the table. Only after both does Update send the table's
    ''' inserts, updates and deletes to the database; skipping either step can leave the last edit
    ''' unsaved.
    ''' </summary>
    Private Sub 経費データBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.経費データBindingSource.EndEdit()
        Me.経費データTableAdapter.Update(Me.誰でも帳簿ミニDataSet.経費データ)

    End Sub
End Class
