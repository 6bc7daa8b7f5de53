Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test as a user meets the program: in a fresh working folder prepared as the start command
''' prepares data/, on its own UI thread, answering the message boxes that open.
''' </summary>
Module 画面操作

    ''' <summary>The texts of the message boxes answered so far in this test.</summary>
    Public 表示 As New List(Of String)
    Private ReadOnly 答え As New Queue(Of String)

    ''' <summary>Called with each open window while a modal loop runs, for windows the test answers itself.</summary>
    Public 開いたら As Action(Of Form)

    Public Sub 実行(ByVal body As Action)
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "誰でも帳簿ミニ-" & IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        IO.File.WriteAllText("C:\誰でも帳簿ミニ\bk.txt", "")
        表示.Clear()
        答え.Clear()
        開いたら = Nothing
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
            Sub()
                Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler timer.Tick, AddressOf 応答
                timer.Start()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    timer.Stop()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ui.Join()
        If failure IsNot Nothing Then
            Throw New Exception(failure.Message & vbLf & failure.StackTrace, failure)
        End If
    End Sub

    ''' <summary>The buttons ("Yes", "No", "OK") that answer the next message boxes, in order; a box
    ''' with none queued is answered OK.</summary>
    Public Sub 答える(ByVal ParamArray buttons() As String)
        For Each b As String In buttons
            答え.Enqueue(b)
        Next
    End Sub

    Private Sub 応答(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
                表示.Add(f.GetType().GetField("msgbox_text", flags).GetValue(f))
                Dim answer As String = If(答え.Count > 0, 答え.Dequeue(), "OK")
                Dim buttons() As Button = f.GetType().GetField("buttons", flags).GetValue(f)
                buttons.First(Function(b) b IsNot Nothing AndAlso b.Text = answer).PerformClick()
                Return
            End If
            If 開いたら IsNot Nothing Then 開いたら(f)
            ' The print dialog (CommonDialog+DialogForm) is answered with its OK button.
            If f.GetType().Name = "DialogForm" AndAlso f.Visible Then
                表示.Add(f.Text)
                子孫(f).OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                Return
            End If
        Next
    End Sub

    Public Function 子孫(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(子孫(c)))
    End Function

    ''' <summary>Starts the main window as the program does; the trial check in its Load runs first.</summary>
    Public Function メイン画面() As Form1
        Dim main As New Form1()
        main.Show()
        Application.DoEvents()
        ' A first start on this machine registers the trial; its messages are not the test's.
        表示.Clear()
        Return main
    End Function

    ''' <summary>Clicks a button of the main window as a user does, on its tab picked first.</summary>
    Public Sub 押す(ByVal main As Form1, ByVal button As String)
        Dim target As Button = main.Controls.Find(button, True)(0)
        Dim page As TabPage = target.Parent
        main.TabControl1.SelectedTab = page
        Application.DoEvents()
        target.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Presses the navigator's 新規追加 and returns the new row's index.</summary>
    Public Function 追加(ByVal navigator As BindingNavigator) As Integer
        navigator.Items("BindingNavigatorAddNewItem").PerformClick()
        Return navigator.BindingSource.Position
    End Function

    ''' <summary>Types a value into a grid cell as a user does: picks the cell, edits it, ends the
    ''' edit. Returns False when the grid refuses the value and keeps the cell in edit.</summary>
    Public Function 入力(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As String, ByVal value As String) As Boolean
        入力途中(grid, row, column, value)
        Return grid.EndEdit()
    End Function

    ''' <summary>Types or picks a value in a grid cell and leaves the cell in edit, as before Return.</summary>
    Public Sub 入力途中(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As String, ByVal value As String)
        Dim col As DataGridViewColumn = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = column)
        grid.CurrentCell = grid.Rows(row).Cells(col.Index)
        grid.BeginEdit(True)
        Dim combo As ComboBox = TryCast(grid.EditingControl, ComboBox)
        If combo IsNot Nothing Then
            combo.SelectedIndex = combo.FindStringExact(value)
        Else
            grid.EditingControl.Text = value
        End If
    End Sub

    ''' <summary>Clicks a navigator button with the mouse: its tool strip sees the pointer move onto
    ''' the button, press and release there.</summary>
    Public Sub クリック(ByVal item As ToolStripItem)
        Dim x As Integer = item.Bounds.X + item.Width \ 2
        Dim y As Integer = item.Bounds.Y + item.Height \ 2
        For Each name As String In {"OnMouseMove", "OnMouseDown", "OnMouseUp"}
            Dim button As MouseButtons = If(name = "OnMouseMove", MouseButtons.None, MouseButtons.Left)
            GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item.Owner, {New MouseEventArgs(button, 1, x, y, 0)})
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>The values a grid column shows, new-row line left out.</summary>
    Public Function 列(ByVal grid As DataGridView, ByVal column As String) As String()
        Dim col As DataGridViewColumn = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = column)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(col.Index).Value)).ToArray()
    End Function

    ''' <summary>The program's TableAdapter of the named table.</summary>
    Public Function アダプター(ByVal table As String) As Object
        Return Activator.CreateInstance(GetType(Form1).Assembly.GetType("誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters." & table & "TableAdapter"))
    End Function

    ''' <summary>The window of the given type that the program opened.</summary>
    Public Function 開いた画面(Of T As Form)() As T
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

End Module
