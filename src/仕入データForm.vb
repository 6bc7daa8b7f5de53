''' <summary>
''' Lets the user edit purchase rows of 仕入データ in a grid and save them through its TableAdapter. Load
''' sets up the shared add-row handling and fills 仕入先リスト as well as 仕入データ. Each cell passes through
''' 日付確認 while it is validated and through 日付記録 once its edit ends, so 仕入日 and 仕入日データ are written
''' together. Save refuses the table while any live row lacks 仕入日, 仕入先 or 仕入金額. Closing with unsaved
''' changes asks first.
''' </summary>
Public Class 仕入データForm
    'SaveボタンClick
    Private Sub 仕入データBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 仕入データBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's value and EndEdit pushes the current row into the
        ' table, so both 未入力あり and Update see the latest edit.
        Me.Validate()
        Me.仕入データBindingSource.EndEdit()
        ' 集計 adds up every row of its period, so nothing is written while a row is incomplete.
        If 未入力あり(Me.誰でも帳簿ミニDataSet.仕入データ, "仕入日", "仕入先", "仕入金額") Then
            Exit Sub
        End If
        Me.仕入データTableAdapter.Update(Me.誰でも帳簿ミニDataSet.仕入データ)
        MessageBox.Show("保存しました")
    End Sub

    'フォームOpen
    Private Sub 仕入データForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        行の追加を設定(Me.仕入データDataGridView, Me.仕入データBindingNavigator)
        Me.仕入先リストTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.仕入先リスト)
        Me.仕入データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.仕入データ)
        Me.仕入データDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.YellowGreen
        Me.仕入データDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.YellowGreen
    End Sub

    '仕入日のチェック
    Private Sub 仕入データDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles 仕入データDataGridView.CellValidating
        日付確認(Me.仕入データDataGridView, "仕入日", e)
    End Sub

    '仕入日と仕入日データの記録
    Private Sub 仕入データDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles 仕入データDataGridView.CellEndEdit
        日付記録(Me.仕入データDataGridView, "仕入日", e)
    End Sub

    'フォームClose
    Private Sub 仕入データForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.仕入データBindingSource.EndEdit()
        ' HasChanges looks at every table of the dataset, including 仕入先リスト, not only the grid's
        ' table.
        If Me.誰でも帳簿ミニDataSet.HasChanges Then
            Beep()
            ' Button2 is the default, so pressing Enter answers No and keeps the form open.
            Select Case MessageBox.Show("未保存のデータがあります。保存せずに終了しますか?", "終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                Case DialogResult.Yes
                    Me.誰でも帳簿ミニDataSet.Dispose()
                Case DialogResult.No
                    e.Cancel = True
            End Select
        End If
    End Sub

End Class
