' Summarizes purchases, expenses and sales over a chosen period, and prints the three lists. On
' load the dataset tables are filled into the grids. Picking a date fills six period text boxes as
' a year range or a month range; those boxes later form yyyyMMdd strings used in BindingSource
' filters. The summary button narrows the bound grids with those filters, writes per-supplier and
' per-expense-type sums back into the two list grids, then totals them and draws a proportional
' bar on PictureBox1. Printing runs three PrintDocuments one after another; they share the rnum
' row cursor and the CurrentPage counter, and each page handler re-applies the period filter to
' its own grid before reading rows.
Imports System.Drawing.Printing

Public Class 集計Form

    ''' <summary>
    ''' Not reset between the three documents, so numbering runs on across them: if the purchase
    ''' list takes two pages, the expense list starts at PAGE 3.
    ''' </summary>
    Dim CurrentPage As Integer '現在のページ番号
    ''' <summary>
    ''' Row cursor shared by all three PrintPage handlers; it carries over between pages of one
    ''' document so each page resumes where the last stopped, and it must be set back to 0 before
    ''' each document prints.
    ''' </summary>
    Dim rnum As Integer      'データグリッドの現在の行番号

    Private Sub 集計Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These grids only show results and feed the totals, so they have no new-row line. (Mono's
        ' DataGridView adds an empty row to the data whenever rows arrive while that line is current.)
        For Each grid As DataGridView In New DataGridView() {仕入データDataGridView, 経費データDataGridView, 売上データDataGridView, 仕入先リストDataGridView, 経費DataGridView}
            grid.AllowUserToAddRows = False
        Next
        ' These tables back the BindingSources that 集計Button_Click and the PrintPage handlers
        ' filter; 仕入先リスト and 経費 supply the names that the totals are grouped by.
        Me.仕入データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.仕入データ)
        Me.仕入先リストTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.仕入先リスト)
        Me.売上データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.売上データ)
        Me.仕入先リストTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.仕入先リスト)
        Me.経費データTableAdapter.Fill(Me.誰でも帳簿ミニDataSet.経費データ)
        Me.経費TableAdapter.Fill(Me.誰でも帳簿ミニDataSet.経費)

        '仕入先リストDataGridViewのヘッダーの背景色をゴールドへ
        仕入先リストDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Gold
        仕入先リストDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.Gold
        '経費DataGridViewのヘッダーの背景色をゴールドへ
        経費DataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Gold
        経費DataGridView.RowHeadersDefaultCellStyle.BackColor = Color.Gold
        '年集計がデフォルトになるようにする
        RadioButton1.Checked = True

    End Sub

    ''' <summary>
    ''' Rebuilds the period from the picked date in whichever mode is checked at that moment. Month
    ''' and day are two-digit text, so year, month and day join into an eight-character key that
    ''' orders correctly as a string. Switching the radio buttons alone does not rebuild the period;
    ''' a date must be picked again.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        '集計期間のテキストボックスをクリア
        集計年TextBox1.Clear()
        集計月TextBox1.Clear()
        集計日TextBox1.Clear()
        集計年TextBox2.Clear()
        集計月TextBox2.Clear()
        集計日TextBox2.Clear()

        ' Month mode runs from day 01 to the month's last day. The month is padded by prefixing
        ' "0" and keeping the last two characters: 3 gives "03", and 11 gives "011", cut to "11".
        ' February's end comes from DateTime.DaysInMonth, so it is 29 in a leap year and 28
        ' otherwise. Year mode spans 01/01 to 12/31. If neither button is checked, all six boxes
        ' stay empty.
        If RadioButton2.Checked = True Then
            '月集計
            '集計期間のテキストボックスに値セット
            集計年TextBox1.Text = DateTimePicker1.Value.Year
            集計月TextBox1.Text = ("0" & DateTimePicker1.Value.Month).Substring(("0" & DateTimePicker1.Value.Month).Length - 2)
            集計日TextBox1.Text = "01"
            集計年TextBox2.Text = DateTimePicker1.Value.Year
            集計月TextBox2.Text = ("0" & DateTimePicker1.Value.Month).Substring(("0" & DateTimePicker1.Value.Month).Length - 2)
            'その月に日が何日まであるか調べてセット
            If DateTimePicker1.Value.Month = 1 Or DateTimePicker1.Value.Month = 3 Or DateTimePicker1.Value.Month = 5 Or DateTimePicker1.Value.Month = 7 _
                Or DateTimePicker1.Value.Month = 8 Or DateTimePicker1.Value.Month = 10 Or DateTimePicker1.Value.Month = 12 Then
                集計日TextBox2.Text = 31
            ElseIf DateTimePicker1.Value.Month = 2 Then
                集計日TextBox2.Text = DateTime.DaysInMonth(DateTimePicker1.Value.Year, 2)
            Else
                集計日TextBox2.Text = 30
            End If

        ElseIf RadioButton1.Checked = True Then
            '年集計
            '集計期間のテキストボックスに値セット
            集計年TextBox1.Text = DateTimePicker1.Value.Year
            集計月TextBox1.Text = "01"
            集計日TextBox1.Text = "01"
            集計年TextBox2.Text = DateTimePicker1.Value.Year
            集計月TextBox2.Text = 12
            集計日TextBox2.Text = 31

        End If

    End Sub

    ''' <summary>
    ''' Filters and sums per supplier, then per expense type, then sales. The purchase and expense
    ''' totals read back the per-row sums written into Cells(1), so both list loops must finish
    ''' before those totals are built.
    ''' </summary>
    Private Sub 集計Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 集計Button.Click
        ' Only the first year box is tested; DateTimePicker1_ValueChanged fills it together with
        ' the other five.
        If 集計年TextBox1.Text = "" Then
            MessageBox.Show("集計する期間をカレンダーから選択してください")
            Exit Sub
        End If
        Dim i As Integer
        Dim j As Integer
        Dim 経費率 As Decimal
        Dim 経費文字列 As String
        Dim 仕入率 As Decimal
        Dim 仕入文字列 As String
        Dim 利益文字列 As String

        仕入データBindingSource.RemoveFilter()
        経費データBindingSource.RemoveFilter()
        売上データBindingSource.RemoveFilter()
        ' With March picked in month mode, FROM is the year & "03" & "01" and TO is the year &
        ' "03" & "31". The filters quote these values and compare them with >= and <=, which
        ' orders correctly only for text in this fixed-width form.
        Dim 集計期間_FROM As String
        集計期間_FROM = 集計年TextBox1.Text & 集計月TextBox1.Text & 集計日TextBox1.Text
        Dim 集計期間_TO As String
        集計期間_TO = 集計年TextBox2.Text & 集計月TextBox2.Text & 集計日TextBox2.Text
        ' One accumulator is reused for each supplier, each expense type and then sales. It is
        ' Integer, so each cell value is converted to Integer as it is added.
        Dim 指定期間データ As Integer = 0

        '仕入データBindingSourceのフィルタ
        For j = 0 To 仕入先リストDataGridView.RowCount - 1
            仕入データBindingSource.RemoveFilter()
            ' Column 0 of the supplier list holds the name matched against 仕入先. A single quote in
            ' a name is doubled so the filter's string literal stays intact. The filtered sum goes
            ' into Cells(1) of the same list row. After the loop, 仕入データBindingSource is left
            ' filtered to the last supplier.
            Dim 仕入先 As String = 仕入先リストDataGridView.Rows(j).Cells(0).Value
            仕入データBindingSource.Filter = "仕入先 = '" & Replace(仕入先, "'", "''") & "' And 仕入日データ >= '" & 集計期間_FROM & "' And 仕入日データ <= '" & 集計期間_TO & "'"
            指定期間データ = 0
            ' The hidden grid shows only the rows that pass the filter. Cells(3) is 仕入金額 only
            ' while the grid's column order stays as designed.
            For i = 0 To 仕入データDataGridView.RowCount - 1
                指定期間データ = 指定期間データ + 仕入データDataGridView.Rows(i).Cells(3).Value
            Next
            仕入先リストDataGridView.Rows(j).Cells(1).Value = 指定期間データ
        Next

        '経費データBindingSourceのフィルタ
        For j = 0 To 経費DataGridView.RowCount - 1
            経費データBindingSource.RemoveFilter()
            ' Same scheme as the supplier loop: column 0 of 経費DataGridView is the expense type
            ' matched against 経費種類, the filtered 経費データ grid is summed over Cells(3), and the
            ' result goes into Cells(1) of that row.
            Dim 経費 As String = 経費DataGridView.Rows(j).Cells(0).Value
            経費データBindingSource.Filter = "経費種類 = '" & Replace(経費, "'", "''") & "' And 経費日データ >= '" & 集計期間_FROM & "' And 経費日データ <= '" & 集計期間_TO & "'"
            指定期間データ = 0
            For i = 0 To 経費データDataGridView.RowCount - 1
                指定期間データ = 指定期間データ + 経費データDataGridView.Rows(i).Cells(3).Value
            Next
            経費DataGridView.Rows(j).Cells(1).Value = 指定期間データ
        Next

        '売上データBindingSourceのフィルタ
        売上データBindingSource.Filter = "売上日データ >= '" & 集計期間_FROM & "' And 売上日データ <= '" & 集計期間_TO & "'"
        指定期間データ = 0
        ' Sales are not grouped, so one filter covers the whole period, and Cells(2) is the amount
        ' column of 売上データDataGridView. The "c" format uses the current culture's currency style.
        For i = 0 To 売上データDataGridView.RowCount - 1
            指定期間データ = 指定期間データ + 売上データDataGridView.Rows(i).Cells(2).Value
        Next
        ' Kept apart from the accumulator as the divisor for the graph ratios below.
        Dim 売上総額 As Integer
        売上総額 = 指定期間データ
        売上集計TextBox.Text = 指定期間データ.ToString("c")

        '仕入データを集計
        Dim 仕入集計 As Integer = 0
        ' Adds up the per-supplier sums just written into Cells(1); a supplier with no rows in the
        ' period contributes 0.
        For i = 0 To 仕入先リストDataGridView.Rows.Count - 1
            仕入集計 = 仕入集計 + 仕入先リストDataGridView.Rows(i).Cells(1).Value
        Next
        仕入集計TextBox.Text = 仕入集計.ToString("c")

        '経費データを集計
        Dim 経費集計 As Integer = 0
        ' Adds up the per-expense-type sums in the same way.
        For i = 0 To 経費DataGridView.Rows.Count - 1
            経費集計 = 経費集計 + 経費DataGridView.Rows(i).Cells(1).Value
        Next
        経費集計TextBox.Text = 経費集計.ToString("c")

        ' Ratios are percentages of sales multiplied by 4, so the 400-wide frame stands for 100%:
        ' sales of 1000 and purchases of 250 give 25%, a 100-pixel bar. Label percentages are
        ' rounded separately with CInt, and profit takes the remainder: purchases 333 and expenses
        ' 333 out of 1000 give 33%, 33% and 34%. A zero sales total would divide by zero, so that
        ' case only shows a message.
        If 売上総額 <> 0 Then
            '経費グラフ用に計算
            仕入率 = (仕入集計 / 売上総額 * 100) * 4
            仕入文字列 = "仕入" & "(" & CInt(仕入集計 / 売上総額 * 100) & "%" & ")"
            経費率 = (経費集計 / 売上総額 * 100) * 4
            経費文字列 = "経費" & "(" & CInt(経費集計 / 売上総額 * 100) & "%" & ")"
            利益文字列 = "利益" & "　" & 100 - CInt(仕入集計 / 売上総額 * 100) - CInt(経費集計 / 売上総額 * 100) & "%(" & (売上総額 - 仕入集計 - 経費集計).ToString("c") & ")"

            ' Checked after the labels are built but before anything is drawn. If costs exceed
            ' sales, the profit width 399 - 仕入率 - 経費率 would be negative, so the method returns
            ' here.
            If 仕入集計 + 経費集計 > 売上総額 Then
                MessageBox.Show("仕入と経費の合計が売上をオーバーしています")
                Exit Sub
            End If

            ' Draws straight onto PictureBox1's surface; nothing is stored in PictureBox1.Image.
            ' The Graphics, brushes, pen and font are all disposed at the end of this branch.
            Dim grfx As Graphics = PictureBox1.CreateGraphics
            Dim HatchBrush2 As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.DiagonalCross, Color.Yellow, Color.LightGray)
            Dim HatchBrush3 As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.ZigZag, Color.White, Color.Lime)
            Dim myPen As New Pen(Color.Black)
            Dim mySolidBrush As New SolidBrush(Color.Red)
            Dim myFont As New Font("MS ゴシック", 8)

            'PictureBox1の図形描画
            '外枠描画
            grfx.DrawRectangle(myPen, 10, 10, 400, 31)
            '仕入描画
            grfx.FillRectangle(HatchBrush2, 11, 11, 仕入率, 30)
            ' The bars sit end to end inside the frame from x 11: purchases, then expenses from 11
            ' + 仕入率, then profit filling what is left. Below the frame, a legend swatch for
            ' purchases sits at x 21 with its label at 31; the expense swatch and label follow at
            ' 91 and 101.
            grfx.FillRectangle(HatchBrush2, 21, 46, 10, 20)
            ' A zero total still draws the swatch, but with no label.
            If 仕入集計 <> 0 Then
                grfx.DrawString(仕入文字列, myFont, Brushes.Black, 31, 51)
            End If
            '経費描画
            grfx.FillRectangle(HatchBrush3, 11 + 仕入率, 11, 経費率, 30)
            grfx.FillRectangle(HatchBrush3, 91, 46, 10, 20)
            ' Same rule for expenses: no label when their total is zero.
            If 経費集計 <> 0 Then
                grfx.DrawString(経費文字列, myFont, Brushes.Black, 101, 51)
            End If
            '利益描画
            grfx.FillRectangle(mySolidBrush, 11 + 仕入率 + 経費率, 11, 399 - 仕入率 - 経費率, 30)
            ' The profit text goes to the right of the frame, level with the bar, instead of into
            ' the legend row.
            grfx.DrawString(利益文字列, myFont, Brushes.Black, 430, 18)
            grfx.Dispose()
            HatchBrush2.Dispose()
            HatchBrush3.Dispose()
            myPen.Dispose()
            mySolidBrush.Dispose()
            myFont.Dispose()
        Else
            MessageBox.Show("売上金額が0なので計算できません")
        End If

    End Sub


    ''' <summary>
    ''' Wired through Handles only to the designer's PrintDocument1. The documents printed by
    ''' プリンターButton_Click are new instances that get only PrintPage handlers, so rnum is reset by
    ''' hand there.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        rnum = 0  '行番号を0にする
    End Sub


    ''' <summary>
    ''' Prints purchases, expenses and sales for the period as three separate jobs, one after
    ''' another.
    ''' </summary>
    Private Sub プリンターButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles プリンターButton.Click

        Dim myDialog1 As PrintDialog
        Dim myDialog2 As PrintDialog
        Dim myDialog3 As PrintDialog
        Dim myPDocument1 = New PrintDocument
        Dim myPDocument2 = New PrintDocument
        Dim myPDocument3 = New PrintDocument
        rnum = 0
        'プリントドキュメントの印刷ページ取得イベントハンドラ追加
        AddHandler myPDocument1.PrintPage, AddressOf PrintDocument1_PrintPage
        AddHandler myPDocument2.PrintPage, AddressOf PrintDocument2_PrintPage
        AddHandler myPDocument3.PrintPage, AddressOf PrintDocument3_PrintPage
        'プリントダイアログオブジェクト作成
        myDialog1 = New PrintDialog
        myDialog2 = New PrintDialog
        myDialog3 = New PrintDialog
        'プリントダイアログにプリントドキュメントを関連付ける
        myDialog1.Document = myPDocument1
        myDialog2.Document = myPDocument2
        myDialog3.Document = myPDocument3
        ' Only the first dialog is shown; its result decides whether all three lists print, and the
        ' printer chosen in it prints all three.
        If myDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Copying the first document's settings carries the chosen printer to the other two,
            ' whose own dialogs are never shown. CurrentPage is reset once, before all three.
            myPDocument2.PrinterSettings = myPDocument1.PrinterSettings
            myPDocument3.PrinterSettings = myPDocument1.PrinterSettings
            'ページ番号を初期化
            CurrentPage = 0
            '印刷開始
            myPDocument1.Print()
            ' Each document must start from the first grid row; without this, the next document
            ' would begin at the row count where the previous one ended.
            rnum = 0
            myPDocument2.Print()
            rnum = 0
            myPDocument3.Print()
        End If

    End Sub

    ''' <summary>
    ''' Runs once per page of the purchase list. Each call re-applies the period filter (without the
    ''' supplier condition that 集計Button_Click used), redraws the headings and prints up to maxLines
    ''' grid rows starting at rnum.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim myBrush As Brush
        Dim myPen As Pen
        Dim lineCount As Integer
        Dim lineSpace As Integer
        Dim maxLines As Integer
        Dim f1 As Font
        Dim f2 As Font
        Dim f3 As Font

        Dim g As Graphics
        Dim space As Pen
        仕入データBindingSource.RemoveFilter()
        ' The filter is re-applied on every page; it is the same each time, so the grid's rows and
        ' their order do not shift between pages.
        Dim 集計期間_FROM As String
        集計期間_FROM = 集計年TextBox1.Text & 集計月TextBox1.Text & 集計日TextBox1.Text
        Dim 集計期間_TO As String
        集計期間_TO = 集計年TextBox2.Text & 集計月TextBox2.Text & 集計日TextBox2.Text

        仕入データBindingSource.Filter = "仕入日データ >= '" & 集計期間_FROM & "' And 仕入日データ <= '" & 集計期間_TO & "'"
        'フォントオブジェクトの作成
        f1 = New Font("MS ゴシック", 15)
        f2 = New Font("MS ゴシック", 10)
        f3 = New Font("MS ゴシック", 8)
        'ブラシオブジェクトの作成
        myBrush = Brushes.Black
        'グラフィックスオブジェクトの取得（印刷ドキュメントのページから取得）
        g = e.Graphics
        'ペンオブジェクトの作成
        myPen = New Pen(Color.Black, 0.3)
        space = New Pen(Color.Black, 0.1)
        '現在の座標系
        g.PageUnit = GraphicsUnit.Millimeter

        'titleに列の項目を配列に代入
        '仕入データBindingSource
        Dim title(20) As String
        title(0) = "仕入データNo"
        title(1) = "仕入日"
        title(2) = "仕入先"
        title(3) = "仕入金額"
        title(4) = "仕入データ"
        ' Shows the period as year/month/day from the six text boxes, so it matches the filter
        ' built above.
        title(6) = "集計期間　" & 集計年TextBox1.Text & "/" & 集計月TextBox1.Text & "/" & 集計日TextBox1.Text & "～" & 集計年TextBox2.Text & "/" & 集計月TextBox2.Text & "/" & 集計日TextBox2.Text
        '注:ラベルの座標はミリメートル、書体はポイントで。

        'GraphicsオブジェクトのDrawStringメソッドを使って項目文字列を出力
        '仕入データBindingSource
        g.DrawString(title(0), f2, myBrush, 30, 50)
        g.DrawString(title(1), f2, myBrush, 60, 50)
        g.DrawString(title(2), f2, myBrush, 90, 50)
        g.DrawString(title(3), f2, myBrush, 140, 50)
        g.DrawString(title(4), f2, myBrush, 95, 20)
        g.DrawString(title(6), f2, myBrush, 120, 35)

        'DrawLineメソッドを使って、項目行の下に線を引く
        g.DrawLine(myPen, 30, 55, 160, 55)

        ' Each row's y position is fontTopPosition + lineCount × lineSpace. lineSpace is half of
        ' f3.Height, stored as an Integer, so rows advance in whole millimetres.
        Dim fontTopPosition As Integer = 60 'データグリッドの1行目を印刷する垂直位置
        'データグリッドの行間スペース（フォントを作成してから計算する）
        lineSpace = f3.Height * 0.5
        maxLines = 20      '1ページに印刷する最大行数
        lineCount = 0                     'このページで印刷した行数
        'コントロール行の値を出力
        With 仕入データDataGridView
            Dim 仕入データNo As Integer
            Dim 仕入日 As String
            Dim 仕入先 As String
            Dim 仕入金額 As Integer
            Dim 仕入金額文字列 As String
            Dim S As New Decimal

            'rnumがRowCountになるまで行数分処理する
            Do Until rnum = .RowCount
                '目的印刷行が印刷可能な行数(maxLines)を超えたら，
                'PrintPageイベントを発生させる
                If lineCount >= maxLines Then
                    'さらに印刷するページがまだあるという意味
                    e.HasMorePages = True
                    ' Leaving with rnum on the first unprinted row lets the next PrintPage call
                    ' continue from it. The row-count test runs first, so a list of exactly 20
                    ' rows ends on one page with no blank page after it; 45 rows print as 20, 20
                    ' and 5.
                    Exit Do
                End If

                '各セルの値をCells.Item(-行-,-列-).Valueプロパティで取り出す
                Dim myCell As Integer
                'データグリッドコントロールのDataGridViewオブジェクトの値を取得（仕入データNo) 
                myCell = 0  '仕入データNo系の列番号：0
                仕入データNo = .Rows.Item(rnum).Cells.Item(myCell).Value
                myCell = 1  '仕入日系の列番号：1
                仕入日 = .Rows.Item(rnum).Cells.Item(myCell).Value
                myCell = 2  '仕入先系の列番号：2
                仕入先 = .Rows.Item(rnum).Cells.Item(myCell).Value
                ' The amount's x position moves left by its length plus 0.425 per digit, so the
                ' right ends line up near x 153: "1,234" gives 153 - 5 - 4 × 0.425 = 146.3 mm, and
                ' "999" gives 148.725 mm.
                myCell = 3  '仕入金額の列番号：3
                仕入金額 = .Rows.Item(rnum).Cells.Item(myCell).Value
                仕入金額文字列 = 仕入金額.ToString("#,##0")
                '金額を右寄せにする印刷位置を計算
                S = 153 - Len(仕入金額文字列) - Len(Replace(仕入金額文字列, ",", "")) * 0.425

                '各コントロールの値を出力
                '仕入データNoを印刷
                g.DrawString(仕入データNo, f3, myBrush, 32, lineCount * lineSpace + fontTopPosition)
                '仕入日を印刷
                g.DrawString(仕入日, f3, myBrush, 62, lineCount * lineSpace + fontTopPosition)
                '仕入先を印刷
                g.DrawString(仕入先, f3, myBrush, 92, lineCount * lineSpace + fontTopPosition)
                '仕入金額を印刷
                g.DrawString(仕入金額文字列, f3, myBrush, S, lineCount * lineSpace + fontTopPosition)
                rnum = rnum + 1   '次の行を処理する
                lineCount += 1
            Loop
        End With

        'ページ番号
        CurrentPage = CurrentPage + 1
        ' The page number is printed in a 10-point font at the top right; CurrentPage keeps
        ' counting across all three documents.
        f1.Dispose()
        f1 = New Font("MS ゴシック", 10)
        e.Graphics.DrawString("PAGE " & CurrentPage, f1, Brushes.Black, 180, 15)
        f1.Dispose()
        f2.Dispose()
        f3.Dispose()
        myPen.Dispose()
        space.Dispose()

    End Sub


    ''' <summary>
    ''' Expense list pages, with the same paging and layout as PrintDocument1_PrintPage plus a 備考
    ''' column read from grid column 5 and printed at x 117.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage

        Dim myBrush As Brush
        Dim myPen As Pen
        Dim lineCount As Integer
        Dim lineSpace As Integer
        Dim maxLines As Integer
        Dim f1 As Font
        Dim f2 As Font
        Dim f3 As Font

        Dim g As Graphics
        Dim space As Pen
        経費データBindingSource.RemoveFilter()
        Dim 集計期間_FROM As String
        集計期間_FROM = 集計年TextBox1.Text & 集計月TextBox1.Text & 集計日TextBox1.Text
        Dim 集計期間_TO As String
        集計期間_TO = 集計年TextBox2.Text & 集計月TextBox2.Text & 集計日TextBox2.Text

        経費データBindingSource.Filter = "経費日データ >= '" & 集計期間_FROM & "' And 経費日データ <= '" & 集計期間_TO & "'"
        'フォントオブジェクトの作成
        f1 = New Font("MS ゴシック", 15)
        f2 = New Font("MS ゴシック", 10)
        f3 = New Font("MS ゴシック", 8)
        'ブラシオブジェクトの作成
        myBrush = Brushes.Black
        'グラフィックスオブジェクトの取得（印刷ドキュメントのページから取得）
        g = e.Graphics
        'ペンオブジェクトの作成
        myPen = New Pen(Color.Black, 0.3)
        space = New Pen(Color.Black, 0.1)
        '現在の座標系
        g.PageUnit = GraphicsUnit.Millimeter

        'titleに列の項目を配列に代入
        '経費データBindingSource
        Dim title(20) As String
        title(0) = "経費データNo"
        title(1) = "経費日"
        title(2) = "経費種類"
        title(7) = "備考"
        title(3) = "経費金額"
        title(4) = "経費データ"
        title(6) = "集計期間　" & 集計年TextBox1.Text & "/" & 集計月TextBox1.Text & "/" & 集計日TextBox1.Text & "～" & 集計年TextBox2.Text & "/" & 集計月TextBox2.Text & "/" & 集計日TextBox2.Text
        'GraphicsオブジェクトのDrawStringメソッドを使って項目文字列を出力
        '経費データBindingSource
        g.DrawString(title(0), f2, myBrush, 30, 50)
        g.DrawString(title(1), f2, myBrush, 60, 50)
        g.DrawString(title(2), f2, myBrush, 90, 50)
        g.DrawString(title(7), f2, myBrush, 115, 50)
        g.DrawString(title(3), f2, myBrush, 140, 50)
        g.DrawString(title(4), f2, myBrush, 95, 20)
        g.DrawString(title(6), f2, myBrush, 120, 35)

        'DrawLineメソッドを使って、項目行の下に線を引く
        g.DrawLine(myPen, 30, 55, 160, 55)

        Dim fontTopPosition As Integer = 60 'データグリッドの1行目を印刷する垂直位置
        'データグリッドの行間スペース（フォントを作成してから計算する）
        lineSpace = f3.Height * 0.5
        maxLines = 20      '1ページに印刷する最大行数
        lineCount = 0                     'このページで印刷した行数
        '経費データBindingSource
        'コントロール行の値を出力
        With 経費データDataGridView
            Dim 経費データNo As Integer
            Dim 経費日 As String
            Dim 経費種類 As String
            Dim 経費金額 As Integer
            Dim 経費金額文字列 As String
            Dim S As New Decimal
            Dim 備考 As String

            'rnumがRowCountになるまで行数分処理する
            Do Until rnum = .RowCount
                '目的印刷行が印刷可能な行数(maxLines)を超えたら，
                'PrintPageイベントを発生させる
                If lineCount >= maxLines Then
                    'さらに印刷するページがまだあるという意味
                    e.HasMorePages = True
                    Exit Do
                End If

                '各セルの値をCells.Item(-行-,-列-).Valueプロパティで取り出す
                Dim myCell As Integer
                'データグリッドコントロールのDataGridViewオブジェクトの値を取得（経費データNo) 
                myCell = 0  '経費データNo系の列番号：0
                経費データNo = .Rows.Item(rnum).Cells.Item(myCell).Value
                myCell = 1  '経費日系の列番号：1
                経費日 = .Rows.Item(rnum).Cells.Item(myCell).Value
                myCell = 2  '経費種類系の列番号：2
                経費種類 = .Rows.Item(rnum).Cells.Item(myCell).Value
                myCell = 3  '経費金額の列番号：3
                経費金額 = .Rows.Item(rnum).Cells.Item(myCell).Value
                ' These indexes rely on the grid's column order as designed; 備考 is read as a
                ' String.
                myCell = 5  '備考の列番号：5
                備考 = .Rows.Item(rnum).Cells.Item(myCell).Value
                経費金額文字列 = 経費金額.ToString("#,##0")
                '金額を右寄せにする印刷位置を計算
                S = 153 - Len(経費金額文字列) - Len(Replace(経費金額文字列, ",", "")) * 0.425

                '各コントロールの値を出力
                g.DrawString(経費データNo, f3, myBrush, 32, lineCount * lineSpace + fontTopPosition)
                g.DrawString(経費日, f3, myBrush, 62, lineCount * lineSpace + fontTopPosition)
                g.DrawString(経費種類, f3, myBrush, 92, lineCount * lineSpace + fontTopPosition)
                g.DrawString(備考, f3, myBrush, 117, lineCount * lineSpace + fontTopPosition)
                g.DrawString(経費金額文字列, f3, myBrush, S, lineCount * lineSpace + fontTopPosition)
                rnum = rnum + 1   '次の行を処理する
                lineCount += 1
            Loop
        End With

        'ページ番号
        CurrentPage = CurrentPage + 1
        f1.Dispose()
        f1 = New Font("MS ゴシック", 10)
        e.Graphics.DrawString("PAGE " & CurrentPage, f1, Brushes.Black, 180, 15)
        f1.Dispose()
        f2.Dispose()
        f3.Dispose()
        myPen.Dispose()
        space.Dispose()

    End Sub


    ''' <summary>
    ''' Sales list pages, with the same paging as the other two; there is no name column, and the
    ''' amount comes from column 2 rather than 3.
    ''' </summary>
    Private Sub PrintDocument3_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage

        Dim myBrush As Brush
        Dim myPen As Pen
        Dim lineCount As Integer
        Dim lineSpace As Integer
        Dim maxLines As Integer
        Dim f1 As Font
        Dim f2 As Font
        Dim f3 As Font

        Dim g As Graphics
        Dim space As Pen
        売上データBindingSource.RemoveFilter()
        Dim 集計期間_FROM As String
        集計期間_FROM = 集計年TextBox1.Text & 集計月TextBox1.Text & 集計日TextBox1.Text
        Dim 集計期間_TO As String
        集計期間_TO = 集計年TextBox2.Text & 集計月TextBox2.Text & 集計日TextBox2.Text

        売上データBindingSource.Filter = "売上日データ >= '" & 集計期間_FROM & "' And 売上日データ <= '" & 集計期間_TO & "'"
        'フォントオブジェクトの作成
        f1 = New Font("MS ゴシック", 15)
        f2 = New Font("MS ゴシック", 10)
        f3 = New Font("MS ゴシック", 8)
        'ブラシオブジェクトの作成
        myBrush = Brushes.Black
        'グラフィックスオブジェクトの取得（印刷ドキュメントのページから取得）
        g = e.Graphics
        'ペンオブジェクトの作成
        myPen = New Pen(Color.Black, 0.3)
        space = New Pen(Color.Black, 0.1)
        '現在の座標系
        g.PageUnit = GraphicsUnit.Millimeter

        'titleに列の項目を配列に代入
        '売上データBindingSource
        Dim title(20) As String
        title(0) = "売上データNo"
        title(1) = "売上日"
        title(3) = "売上金額"
        title(4) = "売上データ"
        title(6) = "集計期間　" & 集計年TextBox1.Text & "/" & 集計月TextBox1.Text & "/" & 集計日TextBox1.Text & "～" & 集計年TextBox2.Text & "/" & 集計月TextBox2.Text & "/" & 集計日TextBox2.Text
        'GraphicsオブジェクトのDrawStringメソッドを使って項目文字列を出力
        '売上データBindingSource
        g.DrawString(title(0), f2, myBrush, 30, 50)
        g.DrawString(title(1), f2, myBrush, 60, 50)
        g.DrawString(title(3), f2, myBrush, 140, 50)
        g.DrawString(title(4), f2, myBrush, 95, 20)
        g.DrawString(title(6), f2, myBrush, 120, 35)

        'DrawLineメソッドを使って、項目行の下に線を引く
        g.DrawLine(myPen, 30, 55, 160, 55)

        Dim fontTopPosition As Integer = 60 'データグリッドの1行目を印刷する垂直位置
        'データグリッドの行間スペース（フォントを作成してから計算する）
        lineSpace = f3.Height * 0.5
        maxLines = 20      '1ページに印刷する最大行数
        lineCount = 0                     'このページで印刷した行数
        '売上データBindingSource
        'コントロール行の値を出力
        With 売上データDataGridView
            Dim 売上データNo As Integer
            Dim 売上日 As String
            Dim 売上金額 As Integer
            Dim 売上金額文字列 As String
            Dim S As New Decimal

            'rnumがRowCountになるまで行数分処理する
            Do Until rnum = .RowCount
                '目的印刷行が印刷可能な行数(maxLines)を超えたら，
                'PrintPageイベントを発生させる
                If lineCount >= maxLines Then
                    'さらに印刷するページがまだあるという意味
                    e.HasMorePages = True
                    Exit Do
                End If

                '各セルの値をCells.Item(-行-,-列-).Valueプロパティで取り出す
                Dim myCell As Integer
                'データグリッドコントロールのDataGridViewオブジェクトの値を取得（売上データNo) 
                myCell = 0  '売上データNo系の列番号：0
                売上データNo = .Rows.Item(rnum).Cells.Item(myCell).Value
                myCell = 1  '売上日系の列番号：1
                売上日 = .Rows.Item(rnum).Cells.Item(myCell).Value
                myCell = 2  '売上金額の列番号：2
                売上金額 = .Rows.Item(rnum).Cells.Item(myCell).Value
                売上金額文字列 = 売上金額.ToString("#,##0")
                '金額を右寄せにする印刷位置を計算
                S = 153 - Len(売上金額文字列) - Len(Replace(売上金額文字列, ",", "")) * 0.425

                '各コントロールの値を出力
                g.DrawString(売上データNo, f3, myBrush, 32, lineCount * lineSpace + fontTopPosition)
                g.DrawString(売上日, f3, myBrush, 62, lineCount * lineSpace + fontTopPosition)
                g.DrawString(売上金額文字列, f3, myBrush, S, lineCount * lineSpace + fontTopPosition)
                rnum = rnum + 1   '次の行を処理する
                lineCount += 1
            Loop
        End With

        'ページ番号
        CurrentPage = CurrentPage + 1
        f1.Dispose()
        f1 = New Font("MS ゴシック", 10)
        e.Graphics.DrawString("PAGE " & CurrentPage, f1, Brushes.Black, 180, 15)
        f1.Dispose()
        f2.Dispose()
        f3.Dispose()
        myPen.Dispose()
        space.Dispose()

    End Sub

    ''' <summary>
    ''' Only clears the image when the mode changes; the period boxes are not refilled until another
    ''' date is picked.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        PictureBox1.Image = Nothing
    End Sub
    ''' <summary>
    ''' Same as RadioButton1_Click for month mode.
    ''' </summary>
    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        PictureBox1.Image = Nothing
    End Sub

End Class
