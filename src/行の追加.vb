''' <summary>
''' 新規追加 of the screens that edit a table in a grid. Under Mono a grid's new-row line adds rows of
''' its own whenever it becomes current, and BindingSource.AddNew leaves the position on the first row
''' while its DataView reports the new row twice. So these grids show no new-row line, and the
''' navigator's add button puts a finished empty row into the table and moves to it.
''' Mono's Validate does nothing, so the grid ends its edit itself before a navigator button or the
''' form's closing handler reads the table; and after a removal Mono's BindingSource moves to the
''' last row while the grid marks the next one, so 削除 sets the position back to the grid's row.
''' </summary>
Module 行の追加

    Public Sub 行の追加を設定(ByVal grid As DataGridView, ByVal navigator As BindingNavigator)
        grid.AllowUserToAddRows = False
        navigator.AddNewItem = Nothing
        AddHandler navigator.Items("BindingNavigatorAddNewItem").Click,
            Sub()
                Dim source As BindingSource = navigator.BindingSource
                Dim table As DataTable = CType(source.List, DataView).Table
                table.Rows.Add(table.NewRow())
                source.MoveLast()
            End Sub
        AddHandler navigator.ItemClicked, Sub() grid.EndEdit()
        AddHandler grid.FindForm().Closing, Sub() grid.EndEdit()
        AddHandler navigator.DeleteItem.Click,
            Sub()
                If grid.CurrentRow IsNot Nothing Then navigator.BindingSource.Position = grid.CurrentRow.Index
            End Sub
    End Sub

End Module
