''' <summary>
''' Shows the 経費 table in a grid filled on load, writes edits back through the table adapter on
''' save, and on closing asks before discarding unsaved changes. Each handler ends the binding
''' source's edit first, so an edit still open in the grid is saved or counted by HasChanges.
''' </summary>
Public Class 経費種類Form

    Private Sub 経費BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 経費BindingNavigatorSaveItem.Click
        Me.Validate()
        Me.経費BindingSource.EndEdit()
        Me.経費TableAdapter.Update(Me.誰でも帳簿ミニDataSet.経費)
        MessageBox.Show("保存しました")
    End Sub

    Private Sub CheckEdit()
        Dim dr As DataRowView = CType(Me.経費BindingSource.Current, DataRowView)
        ' A detached row is a new one not yet in the table; if 経費 is still empty, CancelEdit drops
        ' it so EndEdit commits no blank row.
        If dr.Row.RowState = DataRowState.Detached Then
            If dr("経費") Is DBNull.Value Then
                Me.経費BindingSource.CancelEdit()
            End If
        End If
        Me.経費BindingSource.EndEdit()
    End Sub

    Private Sub 経費種類Form_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.経費BindingSource.EndEdit()
        If Me.誰でも帳簿ミニDataSet.HasChanges() Then
            Beep()
            ' No is the default button, so Enter keeps the form open, and No cancels the close
            ' with the data unsaved.
            Select Case MessageBox.Show("未保存のデータがあります。保存せずに終了しますか?", "終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                Case Windows.Forms.DialogResult.Yes
                    誰でも帳簿ミニDataSet.Dispose()
                Case Windows.Forms.DialogResult.No
                    e.Cancel = True
            End Select
        End If
    End Sub

    Private Sub 経費種類Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        行の追加を設定(Me.経費DataGridView, Me.経費BindingNavigator)
        '経費データを表示する。
        Me.経費TableAdapter.Fill(Me.誰でも帳簿ミニDataSet.経費)

        'DataGridViewのヘッダーの背景色を設定する
        Me.経費DataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.YellowGreen
        Me.経費DataGridView.RowHeadersDefaultCellStyle.BackColor = Color.YellowGreen
    End Sub
End Class
