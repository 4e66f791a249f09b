''' <summary>
''' A window that lists the days of a displayed month range in a grid bound to MyDataSets.MainTbl,
''' with month stepping, a find dialog and an options dialog. The state it shares lives in
''' MyDataSets (DisplayMonth, MonthsRange, Block_Name) and in ControlForm (the saved window location
''' and size). Each change first rebuilds the table with Make_MainTbl for the requested values and
''' stores those values only if that call succeeds. It then refreshes the status labels and selects
''' the target row again. Cell formatting and custom painting colour the rows and draw a moon image,
''' and closing the window saves its bounds for the next Load.
''' </summary>
Public Class Daylist

    ''' <summary>
    ''' Text for the status label, built from the shared month and range. For example, March 2010
    ''' with MonthsRange 2 gives "2010年03月（前後2ヶ月）", while a range of 0 gives only "2010年03月".
    ''' </summary>
    Public ReadOnly Property DateRangeStr() As String
        Get
            Dim result As String = MyDataSets.DisplayMonth.ToString("yyyy年MM月")
            If MyDataSets.MonthsRange <> 0 Then
                result &= String.Format("（前後{0}ヶ月）", MyDataSets.MonthsRange)
            End If
            Return result
        End Get
    End Property

    Private Sub Daylist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These values are the ones FormClosing stored, so the window reopens where it was last
        ' closed.
        Me.Location = ControlForm.DayListLocation 'フォームの前回位置
        Me.Size = ControlForm.DayListSize 'フォームのサイズを復元

        MyDataSets.Make_MainTbl(MyDataSets.Block_Name, MyDataSets.DisplayMonth, MyDataSets.MonthsRange) 'ｶﾚﾝﾀﾞｰデータをメモリに読み込む
        ' The table is loaded before binding and rows are selected after it, because the selection
        ' needs the rows to exist. The source holds the table before the grid is bound to it, so
        ' that the grid's columns find their fields.
        MainTblDataTableBindingSource.DataSource = MyDataSets.MainTbl
        DataGridView1.DataSource = MainTblDataTableBindingSource
        proc_DGV_RowSelect()
        tslblDate.Text = DateRangeStr
        tslblSpot.Text = String.Format("[{0}]", MyDataSets.Block_Name)
    End Sub

    Private Sub tsbtnCalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnCalendar.Click
        ControlForm.Change(Me, Calendar) 'ｶﾚﾝﾀﾞｰ表示に切り替える
    End Sub

    ''' <summary>
    ''' Finds the row whose key date text equals the target string and scrolls to it and selects it.
    ''' If no row matches, rowIndex keeps its default of 0, so the first row is used.
    ''' </summary>
    Private Sub proc_DGV_RowSelect()
        'データグリッドビューについて、当月の日付を表す行を選択状態にする

        Dim myMonth As String
        ' For example, if today is 2010/03/15, a displayed month of March 2010 targets
        ' "2010/03/15" and May 2010 targets "2010/05/01". The "/" in these formats is the
        ' culture's date separator, so the key column text must use the same separator to match.
        If MyDataSets.DisplayMonth.Year = Today.Year And MyDataSets.DisplayMonth.Month = Today.Month Then '当月表示
            myMonth = Today.ToString("yyyy/MM/dd") '今日の日付を表すセルを選択
        Else
            myMonth = MyDataSets.DisplayMonth.ToString("yyyy/MM/01") '該当月の1日を表すセルを選択
        End If

        Dim rowIndex As Integer 'データグリッドビューのセルを特定する座標
        Dim row As DataGridViewRow
        For Each row In DataGridView1.Rows

            ' The comparison is between strings, so the cell must hold exactly this text, not a
            ' date value formatted differently.
            If CStr(row.Cells(keyDateColumn.Name).Value) = myMonth Then
                rowIndex = row.Index
                Exit For
            End If
        Next row

        DataGridView1.FirstDisplayedScrollingRowIndex = rowIndex
        ' Binding leaves the first row selected. Clearing it keeps that row from still looking
        ' selected next to the target row.
        DataGridView1.Rows(0).Selected = False
        DataGridView1.Rows(rowIndex).Selected = True

    End Sub

    ''' <summary>
    ''' Steps back one month. The new month is tried in Make_MainTbl first, and DisplayMonth and the
    ''' label change only when that returns True. A refused month shows the message and leaves the
    ''' shown month as it was.
    ''' </summary>
    Private Sub tsbtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnPrev.Click
        Dim newMonth As Date = MyDataSets.DisplayMonth.AddMonths(-1)
        If MyDataSets.Make_MainTbl(MyDataSets.Block_Name, newMonth, MyDataSets.MonthsRange) = False Then
            MsgBox("表示範囲が1976年～2024年になるように日付を指定して下さい")
            Exit Sub
        End If
        MyDataSets.DisplayMonth = newMonth
        tslblDate.Text = DateRangeStr

        proc_DGV_RowSelect()
    End Sub

    ''' <summary>
    ''' Same flow as the previous-month button, one month forward.
    ''' </summary>
    Private Sub tsbtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnNext.Click
        Dim newMonth As Date = MyDataSets.DisplayMonth.AddMonths(1)

        If MyDataSets.Make_MainTbl(MyDataSets.Block_Name, newMonth, MyDataSets.MonthsRange) = False Then
            MsgBox("表示範囲が1976年～2024年になるように日付を指定して下さい")
            Exit Sub
        End If
        MyDataSets.DisplayMonth = newMonth
        tslblDate.Text = DateRangeStr

        proc_DGV_RowSelect()
    End Sub

    Private Sub tsbtnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnFind.Click
        Dim newMonth As Date
        ' The Using block disposes the dialog. Its FindDate is seeded with the current month and
        ' read back only when the user confirms with OK.
        Using frmFind As New FindForm
            frmFind.FindDate = MyDataSets.DisplayMonth
            frmFind.ShowDialog()
            If frmFind.DialogResult = Windows.Forms.DialogResult.OK Then
                newMonth = frmFind.FindDate
                If MyDataSets.Make_MainTbl(MyDataSets.Block_Name, newMonth, MyDataSets.MonthsRange) = False Then
                    MsgBox("表示範囲が1976年～2024年になるように日付を指定して下さい")
                    Exit Sub
                End If
                MyDataSets.DisplayMonth = newMonth
                tslblDate.Text = DateRangeStr

                proc_DGV_RowSelect()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The range and block name from the dialog are tested together in one Make_MainTbl call.
    ''' Neither is stored in MyDataSets unless both are accepted.
    ''' </summary>
    Private Sub 設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 設定ToolStripMenuItem.Click
        Using frmOption As New OptionForm

            frmOption.MonthsRange = MyDataSets.MonthsRange
            frmOption.HereBlock_Name = MyDataSets.Block_Name
            frmOption.ShowDialog()
            If frmOption.DialogResult = Windows.Forms.DialogResult.OK Then
                If MyDataSets.Make_MainTbl(frmOption.HereBlock_Name, MyDataSets.DisplayMonth, frmOption.MonthsRange) = False Then
                    MsgBox("表示範囲が1976年～2024年になるように日付を指定して下さい")
                    Exit Sub
                End If
                MyDataSets.MonthsRange = frmOption.MonthsRange
                MyDataSets.Block_Name = frmOption.HereBlock_Name
                tslblDate.Text = DateRangeStr
                tslblSpot.Text = String.Format("[{0}]", MyDataSets.Block_Name)

                proc_DGV_RowSelect()

                ' Called only after the new range and block are stored, so the tray view is
                ' refreshed after the shared values have changed.
                ControlForm.proc_Update_NotifyIcon() 'タスクトレイ・カレンダーを更新
            End If
        End Using
    End Sub

    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click
        ControlForm.proc_ApplicationExit() 'アプリケーション終了
    End Sub

    Private Sub このソフトについてToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles このソフトについてToolStripMenuItem.Click
        Using AboutFrm As New AboutForm
            AboutFrm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' An index of -1 marks a header cell, which has no data row to read the flags from.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If e.RowIndex = -1 Or e.ColumnIndex = -1 Then
            Exit Sub
        End If

        Dim rowDayOfWeek As System.DayOfWeek
        Dim columnName As String = DataGridView1.Columns(e.ColumnIndex).Name
        Select Case columnName
            Case YmdDataGridViewTextBoxColumn.Name
                ' The weekday column holds a number that is cast to DayOfWeek, so 0 is Sunday and
                ' 6 is Saturday.
                rowDayOfWeek = CType(CInt(DataGridView1.Rows(e.RowIndex).Cells(DayOfWeekDataGridViewTextBoxColumn.Name).Value), System.DayOfWeek)
                If rowDayOfWeek = System.DayOfWeek.Sunday Then
                    e.CellStyle.ForeColor = Color.Red
                ElseIf rowDayOfWeek = System.DayOfWeek.Saturday Then
                    e.CellStyle.ForeColor = Color.Blue
                End If
                ' This check runs after the weekday colouring, so a holiday that falls on a
                ' Saturday ends up red, not blue.
                If CBool(DataGridView1.Rows(e.RowIndex).Cells(HolidayFlagDataGridViewCheckBoxColumn.Name).Value) Then
                    e.CellStyle.ForeColor = Color.Red
                End If
            Case SekkiNameDataGridViewTextBoxColumn.Name
                ' The sekki name is shown in silver when the sekki flag is false for that row.
                If Not CBool(DataGridView1.Rows(e.RowIndex).Cells(SekkiFlagDataGridViewCheckBoxColumn.Name).Value) Then
                    e.CellStyle.ForeColor = Color.Silver
                End If
            Case MaxTemperatureDataGridViewTextBoxColumn.Name
                e.CellStyle.ForeColor = Color.Red
            Case MinTemperatureDataGridViewTextBoxColumn.Name
                e.CellStyle.ForeColor = Color.Blue

        End Select
    End Sub

    ''' <summary>
    ''' Paints the moon column by hand: background, the bottom and right grid lines, a 16x16 image
    ''' and the phase name. Setting e.Handled stops the default painting, which would otherwise draw
    ''' over this.
    ''' </summary>
    Private Sub DataGridView1_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        If e.RowIndex = -1 Or e.ColumnIndex = -1 Then
            Exit Sub
        End If

        Dim columnName As String = DataGridView1.Columns(e.ColumnIndex).Name

        Select Case columnName
            Case MoonImageColumn.Name
                Dim textFont As Font = New Font("Arial", 9)
                Dim textBrush As New SolidBrush(Color.Black)
                ' The text starts 18 px right of the cell edge, leaving room for the 16 px image
                ' drawn at +1.
                Dim stringPoint As New PointF(e.CellBounds.X + 18, e.CellBounds.Y)
                Dim p As New Pen(DataGridView1.GridColor)
                Using backBrush As New SolidBrush(e.CellStyle.BackColor)
                    e.Graphics.FillRectangle(backBrush, e.CellBounds)
                End Using
                e.Graphics.DrawLine(p, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(p, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)

                Dim moonAge As Double = CDbl(DataGridView1.Rows(e.RowIndex).Cells(MoonAgeDataGridViewTextBoxColumn.Name).Value)
                Dim moonImage As System.Drawing.Image
                Select Case True
                    ' The age is split into 3.75-day bands centred on multiples of 3.75. For
                    ' example, an age of 15.0 falls in 13.125–16.875 and uses Moon01. Ages in
                    ' 0–1.875 and 28.125–30 share Moon05, and any other value falls to the cog
                    ' image at its own size.
                    Case 0 <= moonAge And moonAge < 1.875
                        moonImage = New Bitmap(My.Resources.Moon05, 16, 16)
                    Case 1.875 <= moonAge And moonAge < 5.625
                        moonImage = New Bitmap(My.Resources.Moon06, 16, 16)
                    Case 5.625 <= moonAge And moonAge < 9.375
                        moonImage = New Bitmap(My.Resources.Moon07, 16, 16)
                    Case 9.375 <= moonAge And moonAge < 13.125
                        moonImage = New Bitmap(My.Resources.Moon08, 16, 16)
                    Case 13.125 <= moonAge And moonAge < 16.875
                        moonImage = New Bitmap(My.Resources.Moon01, 16, 16)
                    Case 16.875 <= moonAge And moonAge < 20.625
                        moonImage = New Bitmap(My.Resources.Moon02, 16, 16)
                    Case 20.625 <= moonAge And moonAge < 24.375
                        moonImage = New Bitmap(My.Resources.Moon03, 16, 16)
                    Case 24.375 <= moonAge And moonAge < 28.125
                        moonImage = New Bitmap(My.Resources.Moon04, 16, 16)
                    Case 28.125 <= moonAge And moonAge < 30
                        moonImage = New Bitmap(My.Resources.Moon05, 16, 16)
                    Case Else
                        moonImage = New Bitmap(My.Resources.cog)
                End Select
                Dim moonPhaseName As String = CStr(DataGridView1.Rows(e.RowIndex).Cells(MoonPhaseNameDataGridViewTextBoxColumn.Name).Value)
                e.Graphics.DrawString(moonPhaseName, textFont, textBrush, stringPoint.X, stringPoint.Y + 3)
                e.Graphics.DrawImage(moonImage, e.CellBounds.X + 1, e.CellBounds.Y + 1)
                ' A font, brush, pen and bitmap are created on every paint of every moon cell, so
                ' each is disposed here.
                textFont.Dispose() : textBrush.Dispose() : p.Dispose() : moonImage.Dispose()
                e.Handled = True
        End Select

    End Sub

    Private Sub Daylist_Resize(sender As Object, e As System.EventArgs) Handles MyBase.Resize
        '最小化されたら閉じる
        If Me.WindowState = FormWindowState.Minimized Then
            ' Minimizing closes this window, which in turn saves the position and size it had
            ' before in FormClosing.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' While minimized, Location and Size do not describe the normal window, so RestoreBounds
    ''' supplies the normal-state bounds instead.
    ''' </summary>
    Private Sub Daylist_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'フォームの位置とサイズを保存 (最小化中は元の位置とサイズ)
        If Me.WindowState = FormWindowState.Minimized Then
            ControlForm.DayListLocation = Me.RestoreBounds.Location
            ControlForm.DayListSize = Me.RestoreBounds.Size
        Else
            ControlForm.DayListLocation = Me.Location
            ControlForm.DayListSize = Me.Size
        End If
    End Sub
End Class
