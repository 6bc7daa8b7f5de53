' Extends the typed dataset's 仕入データ table with a ColumnChanging handler that singles out its
' 仕入データNo column.
Partial Public Class 誰でも帳簿ミニDataSet
    Partial Class 仕入データDataTable
        Private Sub 仕入データDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            ' Compared by column name, so only changes to 仕入データNo enter this branch.
            If (e.Column.ColumnName = Me.仕入データNoColumn.ColumnName) Then
            End If
        End Sub

    End Class

End Class
