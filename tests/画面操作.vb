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

    Public Sub 実行(ByVal body As Action)
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "誰でも帳簿ミニ-" & IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        IO.File.WriteAllText("C:\誰でも帳簿ミニ\bk.txt", "")
        表示.Clear()
        答え.Clear()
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
        Next
    End Sub

    ''' <summary>Starts the main window as the program does; the trial check in its Load runs first.</summary>
    Public Function メイン画面() As Form1
        Dim main As New Form1()
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>The window of the given type that the program opened.</summary>
    Public Function 開いた画面(Of T As Form)() As T
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

End Module
