' Shows one month as a 6×7 grid of day labels. Each label is colored by weekday, holiday flag and
' month, and gets a tooltip built from the matching MainTbl row. Load gathers the header and day
' labels into lists in grid order. proc_output_calendar then stores a date in each day label's Tag
' and calls proc_set_day, which reads that Tag. The previous, next, find and settings handlers
' first call Make_MainTbl with the candidate values, and only on True do they commit DisplayMonth
' or the settings and redraw; on False they show a message and change nothing. The window location
' is read from ControlForm on load and written back on close.
Imports System.Globalization
Imports SolviRia.MyDataSets

Public Class Calendar

#Region "メンバー定義部"
    ''' <summary>
    ''' The seven header labels lblWeek1 to lblWeek7, added in that order on load.
    ''' </summary>
    Private m_week_ctls As New List(Of Control)
    ''' <summary>
    ''' The 42 day labels in row-major order, so row r and column c (both from 1) sit at index
    ''' (r-1)*7+(c-1). For example, "lbl23" is index 9. This order must match the day-by-day walk in
    ''' proc_output_calendar.
    ''' </summary>
    Private m_day_ctls As New List(Of Control)
#End Region

#Region "イベント処理部"
    Private Sub Calendar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '前回起動位置復元
        Location = ControlForm.CalendarLocation

        For i As Integer = 1 To 7
            m_week_ctls.Add(TableLayoutPanel1.Controls.Item("lblWeek" & i))
        Next

        For i As Integer = 1 To 6
            For j As Integer = 1 To 7
                m_day_ctls.Add(TableLayoutPanel1.Controls.Item("lbl" & i & j))
            Next
        Next

        ' Sunday and Saturday headers use the same red and blue that proc_set_day gives those days
        ' in the displayed month.
        lblWeek1.ForeColor = Color.FromArgb(&HFF, &H0, &H0)
        lblWeek7.ForeColor = Color.FromArgb(&H0, &H0, &HFF)

        proc_output_calendar()
    End Sub

    Private Sub proc_output_calendar()
        lblMonth.Text = DisplayMonth.Year & "年" & DisplayMonth.Month & "月"

        ' Steps back from the 1st to the Sunday that opens the first row. If the 1st is a
        ' Wednesday, three steps land on the Sunday before, so the first row begins with three
        ' days of the previous month. A 1st that falls on Sunday skips the loop. Six rows always
        ' suffice, because at most 6 leading days plus 31 is 37, which is under 42.
        Dim curDate As DateTime = New DateTime(DisplayMonth.Year, DisplayMonth.Month, 1)
        If curDate.DayOfWeek <> DayOfWeek.Sunday Then
            Do Until curDate.DayOfWeek = DayOfWeek.Sunday
                curDate = curDate.AddDays(-1)
            Loop
        End If

        Dim i As Integer = 0
        For j As Integer = 1 To 6
            For k As Integer = 1 To 7
                ' The Tag must be set before proc_set_day, because that method and the bold pass
                ' below both read the date from it.
                CType(m_day_ctls(i), Label).Tag = curDate
                proc_set_day(CType(m_day_ctls(i), Label))
                curDate = curDate.AddDays(1)
                i += 1
            Next
        Next

        ' Both fonts are derived from lblWeek1, so day cells follow the header font family and
        ' size. They are Static, so each redraw reuses the two fonts made at the first one.
        Static normal_font As New Font(lblWeek1.Font, FontStyle.Regular)
        Static bold_font As New Font(lblWeek1.Font, FontStyle.Bold)
        For Each lbl As Label In m_day_ctls
            Dim current As DateTime = CType(lbl.Tag, DateTime)
            ' Comparing formatted date strings ignores any time part. Today is read again on each
            ' redraw, so the bold cell moves if the date changes between redraws.
            If current.ToString("yyyy/MM/dd") = Today.ToString("yyyy/MM/dd") Then
                lbl.Font = bold_font
            Else
                lbl.Font = normal_font
            End If
        Next

        Me.Refresh()
    End Sub

    Private Sub proc_set_day(ByVal p_label As Label)
        Dim font_color As Color

        Dim curDate As DateTime = CType(p_label.Tag, DateTime)

        p_label.Text = curDate.Day

        Dim mtRow As GarteVioDataSet.mainTblRow
        ' Finds the row for this date by its keyDate string. A date with no row is drawn gray with
        ' an empty tooltip, and no holiday or weekday coloring is applied.
        Dim mRows() As DataRow = MainTbl.Select("keyDate='" & curDate.ToString("yyyy/MM/dd") & "'")
        If mRows.Length = 0 Then
            p_label.ForeColor = Color.FromArgb(&HAA, &HAA, &HAA)
            ToolTip1.SetToolTip(p_label, "")
            Exit Sub
        End If

        ' When several rows share a keyDate, only the first is used.
        mtRow = CType(mRows(0), GarteVioDataSet.mainTblRow)

        ' Cells from the adjacent months use paler versions of the same three colors.
        If (curDate.Month = DisplayMonth.Month) Then
            Select Case True
                ' Select Case True takes the first case that is true. A holiday that falls on a
                ' Saturday is therefore red, not blue.
                Case (curDate.DayOfWeek = DayOfWeek.Sunday) Or mtRow.holidayFlag
                    font_color = Color.FromArgb(&HFF, &H0, &H0)

                Case (curDate.DayOfWeek = DayOfWeek.Saturday) And (mtRow.holidayFlag = False)
                    font_color = Color.FromArgb(&H0, &H0, &HFF)

                Case Else
                    font_color = Color.FromArgb(&H0, &H0, &H0)

            End Select

        Else
            Select Case True
                Case (curDate.DayOfWeek = DayOfWeek.Sunday) Or mtRow.holidayFlag
                    font_color = Color.FromArgb(&HFF, &HAA, &HAA)

                Case (curDate.DayOfWeek = DayOfWeek.Saturday) And (mtRow.holidayFlag = False)
                    font_color = Color.FromArgb(&H82, &H82, &HFF)

                Case Else
                    font_color = Color.FromArgb(&HAA, &HAA, &HAA)

            End Select

        End If

        p_label.ForeColor = font_color


        ' The tooltip starts with the date and rokuyou line. Holiday, sekki and moon-phase lines
        ' are added only when present, and the last line shows the max, min and average
        ' temperatures.
        Dim tip_str As String = ""
        tip_str = tip_str & String.Format("{0} {1}" & vbCrLf, mtRow.ymd, mtRow.rokuyou)

        '祝日名
        If mtRow.IsholidayNull = False Then
            tip_str = tip_str & mtRow.holiday & vbCrLf
        End If

        '節日
        If mtRow.sekkiFlag Then
            tip_str = tip_str & mtRow.sekkiName & vbCrLf
        End If

        '月齢
        If mtRow.moonPhaseEnum <> Moon.MoonPhaseEnum.None Then
            tip_str = tip_str & mtRow.moonPhaseName & vbCrLf
        End If

        '統計値
        tip_str = tip_str & String.Format("{0}℃/{1}℃/{2}℃（例年）", mtRow.maxTemperature, mtRow.minTemperature, mtRow.avgTemperature)

        ToolTip1.SetToolTip(p_label, tip_str)


    End Sub

    ''' <summary>
    ''' Make_MainTbl is called with the candidate month before DisplayMonth is assigned. On failure
    ''' the shown month and the grid stay as they were.
    ''' </summary>
    Private Sub tsbtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnPrev.Click
        '表示月を前月に更新
        Dim tmp_date As DateTime = DisplayMonth.AddMonths(-1)

        '更新結果が表示範囲内のとき
        If MyDataSets.Make_MainTbl(Block_Name, tmp_date, MonthsRange) = False Then
            MsgBox("一覧形式の表示範囲が1976年～2024年になるように日付を指定して下さい", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        DisplayMonth = tmp_date
        proc_output_calendar()
    End Sub

    ''' <summary>
    ''' Same flow as the previous-month button, one month forward.
    ''' </summary>
    Private Sub tsbtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnNext.Click
        '表示月を次月に更新
        Dim tmp_date As DateTime = DisplayMonth.AddMonths(1)

        '更新結果が表示範囲内のとき
        If MyDataSets.Make_MainTbl(Block_Name, tmp_date, MonthsRange) = False Then
            MsgBox("一覧形式の表示範囲が1976年～2024年になるように日付を指定して下さい", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        DisplayMonth = tmp_date
        proc_output_calendar()
    End Sub

    Private Sub tsbtnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnFind.Click
        '日付入力フォーム起動
        Using find_form As New FindForm
            ' The dialog opens at the month currently shown, and its FindDate is read back only
            ' when it closes with OK.
            find_form.FindDate = DisplayMonth
            find_form.ShowDialog()
            If find_form.DialogResult = System.Windows.Forms.DialogResult.OK Then
                '入力値を取得
                Dim tmp_date As DateTime = find_form.FindDate

                '指定された月あたりの一覧作成
                If MyDataSets.Make_MainTbl(Block_Name, tmp_date, MonthsRange) = False Then
                    MsgBox("一覧形式の表示範囲が1976年～2024年になるように日付を指定して下さい", MsgBoxStyle.OkOnly)
                    Exit Sub
                End If

                '入力値更新ののち、カレンダー形式に再描画
                DisplayMonth = tmp_date
                proc_output_calendar()
            End If
        End Using
    End Sub

    Private Sub tsbtnDaylist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnDaylist.Click
        ' ControlForm.Change is used to switch to the Daylist form.
        ControlForm.Change(Me, My.Forms.Daylist)
    End Sub

    Private Sub 設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 設定ToolStripMenuItem.Click
        Using option_form As New OptionForm
            option_form.MonthsRange = MonthsRange
            option_form.HereBlock_Name = Block_Name
            option_form.ShowDialog()

            '一覧テーブル更新（失敗なら返り値False）
            If option_form.DialogResult = System.Windows.Forms.DialogResult.OK Then
                ' The table is rebuilt from the dialog's values before they are copied into
                ' MonthsRange and Block_Name. A cancel or a failed rebuild leaves the old settings
                ' in place.
                If MyDataSets.Make_MainTbl(option_form.HereBlock_Name, DisplayMonth, option_form.MonthsRange) = False Then
                    MsgBox("一覧形式の表示範囲が1976年～2024年になるように日付を指定して下さい", MsgBoxStyle.OkOnly)
                    Exit Sub
                End If

                MonthsRange = option_form.MonthsRange
                Block_Name = option_form.HereBlock_Name
                proc_output_calendar()
                ' After a successful change the notify icon is also refreshed.
                ControlForm.proc_Update_NotifyIcon()
            End If
        End Using
    End Sub

    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click
        ControlForm.proc_ApplicationExit()
    End Sub

    Private Sub このソフトについてToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles このソフトについてToolStripMenuItem.Click
        Using about_form As New AboutForm
            about_form.ShowDialog()
        End Using
    End Sub

    Private Sub Calendar_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            ' Minimizing closes the form instead, so FormClosing still records the location it
            ' had before.
            Me.Close()
        End If
    End Sub

    Private Sub Calendar_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        '終了時、現在位置を記録 (最小化中は元の位置)
        If Me.WindowState = FormWindowState.Minimized Then
            ' While the form is minimized, RestoreBounds holds its normal-state position, so that
            ' position is saved instead of the minimized one.
            My.Forms.ControlForm.CalendarLocation = Me.RestoreBounds.Location
        Else
            My.Forms.ControlForm.CalendarLocation = Me.Location
        End If
    End Sub
#End Region

End Class
