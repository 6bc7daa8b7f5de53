''' <summary>
''' Lets the user edit sales rows of 売上データ in a grid and save them through its TableAdapter. Each
''' cell goes through 日付確認 while it is validated and 日付記録 when its edit ends. So a typed 売上日 such as
''' 2026-04-30 is stored as 2026/04/30, with 20260430 in 売上日データ. Save writes nothing while a live
''' row lacks 売上日 or 売上金額. Closing with unsaved changes asks first and keeps the form open on No.
''' </summary>
Public Class 売上データForm
    'SaveボタンClick
    Private Sub 売上データBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 売上データBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.売上データBindingSource.EndEdit()
        ' 集計 adds up every row of its period, so nothing is written while a row is incomplete.
        If 未入力あり(Me.誰でも帳簿ミニDataSet.売上データ, "売上日", "売上金額") Then
            Exit Sub
        End If
        Me.売上データTableAdapter.Update(Me.誰でも帳簿ミニDataSet.売上データ)
        MessageBox.Show("保存しました")
    End Sub

    'フォームOpen
    Private Sub 売上データForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        行の追加を設定(Me.売上データDataGridView, Me.売上データBindingNavigator)
        Me.売上データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.売上データ)
        Me.売上データDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.YellowGreen
        Me.売上データDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.YellowGreen
    End Sub

    '売上日のチェック
    Private Sub 売上データDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles 売上データDataGridView.CellValidating
        日付確認(Me.売上データDataGridView, "売上日", e)
    End Sub

    '売上日と売上日データの記録
    Private Sub 売上データDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles 売上データDataGridView.CellEndEdit
        日付記録(Me.売上データDataGridView, "売上日", e)
    End Sub

    'フォームClose
    Private Sub 売上データForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.売上データBindingSource.EndEdit()
        If Me.誰でも帳簿ミニDataSet.HasChanges Then
            Beep()
            ' Button2 is the default, so pressing Enter answers No and keeps the form open.
            Select Case MessageBox.Show("未保存のデータがあります。保存せずに終了しますか?", "終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                Case DialogResult.Yes
                    ' Yes disposes the dataset and lets the close go on, so the edits are dropped
                    ' without being saved.
                    Me.誰でも帳簿ミニDataSet.Dispose()
                Case DialogResult.No
                    e.Cancel = True
            End Select
        End If
    End Sub

End Class
