''' <summary>
''' Edits the 備考 table in a grid: loading fills the data set through the table adapter, the save
''' button commits pending edits and writes them back, and closing checks the data set for unsaved
''' changes and asks before discarding them.
''' </summary>
Public Class 備考Form

    Private Sub 備考BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 備考BindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the value still being typed in the grid into its row; without
        ' them Update would miss the last edit.
        Me.Validate()
        Me.備考BindingSource.EndEdit()
        Me.備考TableAdapter.Update(Me.誰でも帳簿ミニDataSet.備考)
        MessageBox.Show("保存しました")
    End Sub

    Private Sub 備考Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Ending the edit first lets HasChanges count a cell edit that is still open.
        Me.備考BindingSource.EndEdit()
        'データに変更があるかどうか調べる
        Dim res As Boolean = Me.誰でも帳簿ミニDataSet.HasChanges()
        If res = True Then
            'データベースに変更がある場合
            Beep()
            ' Button2 (No) is the default, so pressing Enter keeps the form open.
            Dim result As DialogResult = MessageBox.Show("未保存のデータがあります。保存せずに終了しますか?", "終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            Select Case result
                Case Windows.Forms.DialogResult.Yes
                    Me.誰でも帳簿ミニDataSet.Dispose()
                    '抜ける（-> 画面を閉じる））
                Case Windows.Forms.DialogResult.No
                    '中断
                    e.Cancel = True '閉じるイベントのキャンセル
                Case Else
            End Select
        Else
            '変更がない場合
        End If
    End Sub

    Private Sub 備考Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        行の追加を設定(Me.備考DataGridView, Me.備考BindingNavigator)
        Me.備考TableAdapter.Fill(Me.誰でも帳簿ミニDataSet.備考)
        Me.備考DataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.YellowGreen 'ヘッダーの色
        Me.備考DataGridView.RowHeadersDefaultCellStyle.BackColor = Color.YellowGreen '見出しの色
    End Sub

    Private Sub CheckEdit()
        Dim rowView As DataRowView
        rowView = CType(Me.備考BindingSource.Current, DataRowView)
        ' A Detached row is one added through the binding source but not yet committed; when its
        ' 備考 is still null, CancelEdit drops it instead of committing a blank row.
        If rowView.Row.RowState = DataRowState.Detached AndAlso _
        rowView("備考") Is DBNull.Value Then
            Me.備考BindingSource.CancelEdit()
        End If
        Me.備考BindingSource.EndEdit()
    End Sub
End Class
