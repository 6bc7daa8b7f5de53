''' <summary>
''' Lets the user view and edit the 仕入先リスト table in a bound grid. Load fills the DataSet from its
''' TableAdapter, Save commits grid edits and writes changes back through that adapter, and closing
''' asks before unsaved changes are discarded.
''' </summary>
Public Class 仕入先Form
    'SaveボタンClick
    Private Sub 仕入先リストBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 仕入先リストBindingNavigatorSaveItem.Click
        ' Validate and EndEdit must run before Update, or a cell still being edited is not pushed
        ' into the DataSet and is not saved.
        Me.Validate()
        Me.仕入先リストBindingSource.EndEdit()
        Me.仕入先リストTableAdapter.Update(Me.誰でも帳簿ミニDataSet.仕入先リスト)
        MessageBox.Show("保存しました")

    End Sub

    'フォームOpen
    Private Sub 仕入先_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        行の追加を設定(Me.仕入先リストDataGridView, Me.仕入先リストBindingNavigator)
        Me.仕入先リストTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.仕入先リスト)
        Me.仕入先リストDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.YellowGreen
        Me.仕入先リストDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.YellowGreen

    End Sub

    'フォームClose
    Private Sub 仕入先Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        仕入先リストBindingSource.EndEdit()
        ' EndEdit above commits the current row first, so an edit still in progress counts toward
        ' HasChanges.
        If Me.誰でも帳簿ミニDataSet.HasChanges Then
            Beep()
            ' The default button is No, so pressing Enter keeps the form open by cancelling the
            ' close.
            Select Case MessageBox.Show("未保存のデータがあります。保存せずに終了しますか?", "終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                Case DialogResult.Yes
                    Me.誰でも帳簿ミニDataSet.Dispose()
                Case DialogResult.No
                    e.Cancel = True
            End Select
        End If

    End Sub

    Private Sub CheckEdit()
        Dim b As System.Data.DataRowView
        b = DirectCast(仕入先リストBindingSource.Current, System.Data.DataRowView)
        ' A new row that was never committed is Detached; if its 仕入先リスト column is still null, the
        ' pending add is dropped rather than committed.
        If b.Row.RowState = DataRowState.Detached AndAlso b("仕入先リスト") Is DBNull.Value Then
            仕入先リストBindingSource.CancelEdit()
        End If
        仕入先リストBindingSource.EndEdit()
    End Sub

End Class
