''' <summary>
''' Lets the user edit expense rows of 経費データ in a grid and save them through its TableAdapter. Load
''' fills 経費 and 備考 before 経費データ. The grid's date column passes through 日付確認 and 日付記録, so 経費日 and
''' 経費日データ are written together. Save is refused while a live row lacks 経費日, 経費種類 or 経費金額. Closing
''' with unsaved changes asks before letting the form go.
''' </summary>
Public Class 経費データForm
    'SaveボタンClick
    Private Sub 経費データBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 経費データBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit makes a half-typed row count. Without it, 未入力あり and Update would read the table
        ' before the row's last values are in.
        Me.経費データBindingSource.EndEdit()
        ' 集計 adds up every row of its period, so nothing is written while a row is incomplete.
        If 未入力あり(Me.誰でも帳簿ミニDataSet.経費データ, "経費日", "経費種類", "経費金額") Then
            Exit Sub
        End If
        Me.経費データTableAdapter.Update(Me.誰でも帳簿ミニDataSet.経費データ)
        MessageBox.Show("保存しました")
    End Sub

    'フォームOpen
    Private Sub 経費データForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        行の追加を設定(Me.経費データDataGridView, Me.経費データBindingNavigator)
        Me.経費TableAdapter.Fill(Me.誰でも帳簿ミニDataSet.経費)
        Me.備考TableAdapter.Fill(Me.誰でも帳簿ミニDataSet.備考)
        Me.経費データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.経費データ)
        Me.経費データDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.YellowGreen
        Me.経費データDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.YellowGreen
    End Sub

    '経費日のチェック
    Private Sub 経費データDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles 経費データDataGridView.CellValidating
        日付確認(Me.経費データDataGridView, "経費日", e)
    End Sub

    '経費日と経費日データの記録
    Private Sub 経費データDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles 経費データDataGridView.CellEndEdit
        日付記録(Me.経費データDataGridView, "経費日", e)
    End Sub

    'フォームClose
    Private Sub 経費データForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.経費データBindingSource.EndEdit()
        If Me.誰でも帳簿ミニDataSet.HasChanges Then
            Beep()
            ' Button2 is the default, so pressing Enter answers No and keeps the form open.
            Select Case MessageBox.Show("未保存のデータがあります。保存せずに終了しますか?", "終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                Case DialogResult.Yes
                    Me.誰でも帳簿ミニDataSet.Dispose()
                Case DialogResult.No
                    ' Cancelling the close keeps the form and its unsaved rows, which can still be
                    ' saved afterwards.
                    e.Cancel = True
            End Select
        End If
    End Sub

End Class
