''' <summary>
''' The checks the three entry screens share. 集計 selects rows by the Integer 日データ column and adds
''' up every row of its period, so dates are stored in both forms and incomplete rows are refused.
''' </summary>
Module 入力チェック

    '日付のセルに日付でない値が入力されたら、メッセージを出して編集を続けさせる
    Public Sub 日付確認(ByVal grid As DataGridView, ByVal 日列 As String, ByVal e As DataGridViewCellValidatingEventArgs)
        If grid.Columns(e.ColumnIndex).DataPropertyName = 日列 AndAlso e.FormattedValue <> "" AndAlso Not IsDate(e.FormattedValue) Then
            MessageBox.Show(日列 & "には日付を入力してください")
            e.Cancel = True
        End If
    End Sub

    '日付を yyyy/MM/dd の文字列で日列に、yyyyMMdd の数値で日データ列に記録する
    Public Sub 日付記録(ByVal grid As DataGridView, ByVal 日列 As String, ByVal e As DataGridViewCellEventArgs)
        Dim 値 As Object = grid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        If grid.Columns(e.ColumnIndex).DataPropertyName = 日列 AndAlso IsDate(値) Then
            Dim 日付 As Date = CDate(値)
            Dim row As DataRow = CType(grid.Rows(e.RowIndex).DataBoundItem, DataRowView).Row
            row(日列) = 日付.ToString("yyyy/MM/dd")
            row(日列 & "データ") = CInt(日付.ToString("yyyyMMdd"))
        End If
    End Sub

    '保存前に、必須の列が空の行があればメッセージを出して True を返す
    Public Function 未入力あり(ByVal table As DataTable, ByVal ParamArray 必須列() As String) As Boolean
        For Each row As DataRow In table.Rows
            If row.RowState <> DataRowState.Deleted Then
                For Each 列 As String In 必須列
                    If row.IsNull(列) OrElse row(列).ToString() = "" Then
                        MessageBox.Show(列 & "が入力されていない行があります。保存できません")
                        Return True
                    End If
                Next
            End If
        Next
        Return False
    End Function

End Module
