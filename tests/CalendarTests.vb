''' <summary>
''' The calendar as the program joins it: ControlForm's default instance starts it, Calendar and
''' Daylist are the My.Forms default instances, and the data is the embedded sets. tests/run fixes
''' the date at 2020-03-15.
''' </summary>
Public Class CalendarTests
    Implements IDisposable

    ''' <summary>
    ''' My.Forms hands out one default instance per form type; assigning Nothing in Dispose discards
    ''' it, so the next access in another test builds a new form.
    ''' </summary>
    Private ReadOnly m_forms As Global.SolviRia.My.MyProject.MyForms = Global.SolviRia.My.MyProject.Forms
    Private ReadOnly m_settings As Global.SolviRia.My.MySettings = Global.SolviRia.My.Settings

    ''' <summary>
    ''' Color equality also compares whether a colour is a named one, so these ARGB-built values
    ''' match only colours the views build from ARGB; the grid tests compare with Color.Red and
    ''' Color.Blue instead.
    ''' </summary>
    Private Shared ReadOnly c_Red As Color = Color.FromArgb(&HFF, &H0, &H0)
    Private Shared ReadOnly c_Blue As Color = Color.FromArgb(&H0, &H0, &HFF)
    Private Shared ReadOnly c_Black As Color = Color.FromArgb(&H0, &H0, &H0)
    Private Shared ReadOnly c_Grey As Color = Color.FromArgb(&HAA, &HAA, &HAA)
    Private Shared ReadOnly c_PaleRed As Color = Color.FromArgb(&HFF, &HAA, &HAA)
    Private Shared ReadOnly c_PaleBlue As Color = Color.FromArgb(&H82, &H82, &HFF)

    ''' <summary>Starts the calendar with the default settings.</summary>
    Public Sub New()
        ' The settings are written before ControlForm is shown, because the start takes the spot,
        ' the range and the view places from them.
        m_settings.Block_Name = "東京"
        m_settings.MonthsRange = 1
        m_settings.DayListLocation = New Point(0, 0)
        m_settings.DayListSize = New Size(800, 600)
        MyDataSets.DataExistSpots.Clear()
        m_forms.ControlForm.Show()
    End Sub

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test and disposes it afterwards, so every
    ''' test starts from a freshly shown ControlForm.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        m_forms.Calendar = Nothing
        m_forms.Daylist = Nothing
        m_forms.ControlForm = Nothing
    End Sub

    <Fact>
    Public Sub Start_BuildsTodaysMonthAndTheTrayText()
        Assert.Equal(10, MyDataSets.DataExistSpots.Count)
        ' The start fills only the shown month, March 2020 with 31 rows, even though the range
        ' setting is 1.
        Assert.Equal(31, MyDataSets.MainTbl.Rows.Count)
        ' The tray text is the title, today's date with its weekday and six-day name, then the
        ' normal maximum, minimum and mean; numbers drop a trailing .0, as the 10℃ in a later tip
        ' shows.
        Assert.Equal("Y's Calendar" & vbCrLf & "2020/03/15 (日) 仏滅" & vbCrLf & "14.1℃/4.9℃/9.3℃（例年）",
                     m_forms.ControlForm.NotifyIcon1.Text)
        Assert.True(m_forms.Calendar.Visible)
    End Sub

    <Fact>
    Public Sub Calendar_ShowsTheMonthWithItsColoursAndTips()
        Dim l_cal = m_forms.Calendar
        Assert.Equal("2020年3月", l_cal.lblMonth.Text)
        ' 3/1 is a Sunday, so the grid starts on it; 4/1 is not in the table built at the start.
        Assert.Equal("1", l_cal.lbl11.Text)
        ' Labels are named lbl plus row and column: lbl11 is Sunday 3/1 in red, lbl17 Saturday 3/7
        ' in blue, lbl36 the Friday holiday 3/20 in red and lbl54 Wednesday 4/1 in grey.
        Assert.Equal(c_Red, l_cal.lbl11.ForeColor)
        Assert.Equal(c_Black, l_cal.lbl12.ForeColor)
        Assert.Equal(c_Blue, l_cal.lbl17.ForeColor)
        Assert.Equal(c_Red, l_cal.lbl36.ForeColor)
        Assert.Equal(c_Grey, l_cal.lbl54.ForeColor)
        ' Bold marks today, 3/15, at row 3 column 1.
        Assert.True(l_cal.lbl31.Font.Bold)
        Assert.False(l_cal.lbl32.Font.Bold)
        Assert.Equal("2020/03/20 (金) 先負" & vbCrLf & "春分の日" & vbCrLf & "春分" & vbCrLf & "14.9℃/5.6℃/10℃（例年）",
                     l_cal.ToolTip1.GetToolTip(l_cal.lbl36))
        Assert.Equal("2020/03/10 (火) 大安" & vbCrLf & "満月" & vbCrLf & "13.6℃/4.4℃/8.8℃（例年）",
                     l_cal.ToolTip1.GetToolTip(l_cal.lbl23))
        Assert.Equal("", l_cal.ToolTip1.GetToolTip(l_cal.lbl54))
    End Sub

    <Fact>
    Public Sub Calendar_PalesTheDaysOfOtherMonths()
        MyDataSets.DisplayMonth = New Date(2019, 4, 1)
        Dim l_cal = m_forms.Calendar
        ' Next from April 2019 shows May 2019 and rebuilds the table around it, so the April and
        ' June days in the grid have data.
        l_cal.tsbtnNext.PerformClick()

        ' May 2019: 4/28 Sun, 4/29-30 holidays, 5/1-4 holidays (5/4 on a Saturday), 6/1 a Saturday.
        Assert.Equal("2019年5月", l_cal.lblMonth.Text)
        ' Days of other months keep their Sunday or holiday colour in a paler shade, and the
        ' holiday 5/4 takes red over its Saturday blue.
        Assert.Equal({c_PaleRed, c_PaleRed, c_PaleRed, c_Red, c_Red, c_Red, c_Red},
                     {l_cal.lbl11, l_cal.lbl12, l_cal.lbl13, l_cal.lbl14, l_cal.lbl15, l_cal.lbl16, l_cal.lbl17}.Select(Function(l) l.ForeColor))
        Assert.Equal(c_Black, l_cal.lbl23.ForeColor)
        Assert.Equal(c_Blue, l_cal.lbl27.ForeColor)
        ' lbl57 is Saturday 6/1 in pale blue; lbl62 is Monday 6/3, a plain weekday of another
        ' month, in grey.
        Assert.Equal(c_PaleBlue, l_cal.lbl57.ForeColor)
        Assert.Equal(c_Grey, l_cal.lbl62.ForeColor)
    End Sub

    <Fact>
    Public Sub PrevNext_MoveTheMonthInBothViewsWithin1976To2024()
        Dim l_cal = m_forms.Calendar
        l_cal.tsbtnNext.PerformClick()
        Assert.Equal("2020年4月", l_cal.lblMonth.Text)
        ' Each move rebuilds the table with the range of 1: March 31 + April 30 + May 31 = 92
        ' rows.
        Assert.Equal(92, MyDataSets.MainTbl.Rows.Count)
        l_cal.tsbtnPrev.PerformClick()
        l_cal.tsbtnPrev.PerformClick()
        Assert.Equal("2020年2月", l_cal.lblMonth.Text)

        MyDataSets.DisplayMonth = New Date(1976, 2, 1)
        ' Prev from February 1976 would need December 1975, so the message shows and DisplayMonth
        ' is left as it was.
        Assert.Equal("一覧形式の表示範囲が1976年～2024年になるように日付を指定して下さい", MessageOf(AddressOf l_cal.tsbtnPrev.PerformClick))
        Assert.Equal(New Date(1976, 2, 1), MyDataSets.DisplayMonth)

        l_cal.tsbtnDaylist.PerformClick()
        Dim l_list = m_forms.Daylist
        l_list.tsbtnNext.PerformClick()
        ' The list view continues from the month the calendar held and moves it on by one.
        Assert.Equal("1976年03月（前後1ヶ月）", l_list.tslblDate.Text)
        MyDataSets.DisplayMonth = New Date(2024, 11, 1)
        ' Next from November 2024 would need January 2025; the list's message lacks the calendar's
        ' 一覧形式の prefix, and its label keeps the old month.
        Assert.Equal("表示範囲が1976年～2024年になるように日付を指定して下さい", MessageOf(AddressOf l_list.tsbtnNext.PerformClick))
        Assert.Equal("1976年03月（前後1ヶ月）", l_list.tslblDate.Text)
    End Sub

    <Fact>
    Public Sub Find_JumpsToTheChosenMonthFromBothViews()
        Dim l_cal = m_forms.Calendar
        ' WithDialog answers the modal FindForm from a timer, since PerformClick returns only
        ' after the dialog closes.
        WithDialog(Of FindForm)(AddressOf l_cal.tsbtnFind.PerformClick,
                                Sub(f)
                                    Assert.Equal(2020, f.cmbYear.SelectedItem)
                                    f.cmbYear.SelectedItem = 2019
                                    f.cmbMonth.SelectedItem = 5
                                    f.btnOk.PerformClick()
                                End Sub)
        Assert.Equal("2019年5月", l_cal.lblMonth.Text)

        l_cal.tsbtnDaylist.PerformClick()
        Dim l_list = m_forms.Daylist
        WithDialog(Of FindForm)(AddressOf l_list.tsbtnFind.PerformClick,
                                Sub(f)
                                    f.cmbYear.SelectedItem = 2021
                                    f.cmbMonth.SelectedItem = 1
                                    f.btnOk.PerformClick()
                                End Sub)
        Assert.Equal("2021年01月（前後1ヶ月）", l_list.tslblDate.Text)
        ' January 2021 with a range of 1 starts the table at 2020/12/01.
        Assert.Equal("2020/12/01", MyDataSets.MainTbl(0).keyDate)
    End Sub

    <Fact>
    Public Sub Change_SwitchesBetweenTheViews()
        Dim l_cal = m_forms.Calendar
        l_cal.tsbtnDaylist.PerformClick()
        ' Switching disposes the view that was left, so the other default instance is built anew.
        Assert.True(l_cal.IsDisposed)
        Dim l_list = m_forms.Daylist
        Assert.True(l_list.Visible)
        l_list.tsbtnCalendar.PerformClick()
        Assert.True(l_list.IsDisposed)
        Assert.True(m_forms.Calendar.Visible)
    End Sub

    <Fact>
    Public Sub Daylist_ShowsTheDaysAroundTheMonthWithToday()
        m_forms.Calendar.tsbtnDaylist.PerformClick()
        Dim l_list = m_forms.Daylist
        Assert.Equal("2020年03月（前後1ヶ月）", l_list.tslblDate.Text)
        Assert.Equal("[東京]", l_list.tslblSpot.Text)

        Dim l_grid = l_list.DataGridView1
        Assert.Equal(90, l_grid.Rows.Count)
        Dim l_today = l_grid.SelectedRows(0)
        ' Today's row is selected and scrolled to the top: February 2020 fills rows 0 to 28, so
        ' 3/1 is row 29 and 3/15 row 43.
        Assert.Equal(43, l_today.Index)
        Assert.Equal(43, l_grid.FirstDisplayedScrollingRowIndex)
        Assert.Equal("2020/03/15 (日)", l_today.Cells(l_list.YmdDataGridViewTextBoxColumn.Index).Value)
        Assert.Equal(" 2月21日", l_today.Cells(l_list.KyurekiDataGridViewTextBoxColumn.Index).Value)
        Assert.Equal("05:51", l_today.Cells(l_list.SunRiseDataGridViewTextBoxColumn.Index).Value)
        ' Row 38 is 3/10, the full moon that the calendar's tip also shows.
        Assert.Equal("満月", l_grid.Rows(38).Cells(l_list.MoonPhaseNameDataGridViewTextBoxColumn.Index).Value)
    End Sub

    ''' <summary>
    ''' Reading FormattedValue raises CellFormatting for that cell, and the handler keeps the colour
    ''' set for the one row and column asked, so the colour the grid would paint is read without
    ''' drawing.
    ''' </summary>
    Private Shared Function ForeColorOf(ByVal p_grid As DataGridView, ByVal p_row As Integer, ByVal p_column As DataGridViewColumn) As Color
        Dim l_color As Color
        Dim l_handler As DataGridViewCellFormattingEventHandler =
            Sub(sender, e)
                If e.RowIndex = p_row AndAlso e.ColumnIndex = p_column.Index Then l_color = e.CellStyle.ForeColor
            End Sub
        AddHandler p_grid.CellFormatting, l_handler
        Dim l_value = p_grid.Rows(p_row).Cells(p_column.Index).FormattedValue
        ' The handler is removed so that later reads of the grid don't write into this call's
        ' variable.
        RemoveHandler p_grid.CellFormatting, l_handler
        Return l_color
    End Function

    <Fact>
    Public Sub Daylist_ColoursItsCells()
        ' April to June 2019: 5/4 is a holiday on a Saturday, 5/6 the first day of 立夏.
        MyDataSets.DisplayMonth = New Date(2019, 5, 1)
        m_forms.Calendar.tsbtnDaylist.PerformClick()
        Dim l_list = m_forms.Daylist
        Dim l_grid = l_list.DataGridView1
        Dim l_ymd = l_list.YmdDataGridViewTextBoxColumn

        ' April 2019 fills rows 0 to 29, so row 33 is the Saturday holiday 5/4 in red, row 40
        ' Saturday 5/11 in blue, row 41 Sunday 5/12 in red and row 36 Tuesday 5/7.
        Assert.Equal(Color.Red, ForeColorOf(l_grid, 33, l_ymd))
        Assert.Equal(Color.Blue, ForeColorOf(l_grid, 40, l_ymd))
        Assert.Equal(Color.Red, ForeColorOf(l_grid, 41, l_ymd))
        Assert.NotEqual(Color.Red, ForeColorOf(l_grid, 36, l_ymd))
        ' A solar term's name is plain on its first day, 5/6, and silver on the days after it.
        Assert.NotEqual(Color.Silver, ForeColorOf(l_grid, 35, l_list.SekkiNameDataGridViewTextBoxColumn))
        Assert.Equal(Color.Silver, ForeColorOf(l_grid, 36, l_list.SekkiNameDataGridViewTextBoxColumn))
        ' Temperature columns are coloured by kind: the maximum red and the minimum blue.
        Assert.Equal(Color.Red, ForeColorOf(l_grid, 36, l_list.MaxTemperatureDataGridViewTextBoxColumn))
        Assert.Equal(Color.Blue, ForeColorOf(l_grid, 36, l_list.MinTemperatureDataGridViewTextBoxColumn))
    End Sub

    <Fact>
    Public Sub Settings_RebuildTheTableAndTheTrayOrKeepTheOldOnes()
        Dim l_cal = m_forms.Calendar
        WithDialog(Of OptionForm)(AddressOf l_cal.設定ToolStripMenuItem.PerformClick,
                                  Sub(f)
                                      Assert.Equal("東京", f.cmbSpot.SelectedItem)
                                      Assert.Equal(1, f.cmbMonthsRange.SelectedItem)
                                      f.cmbSpot.SelectedItem = "神戸"
                                      f.cmbMonthsRange.SelectedItem = 2
                                      ' ValidateChildren raises the dialog's validation as leaving
                                      ' the boxes would, ahead of OK.
                                      f.ValidateChildren()
                                      f.btnOK.PerformClick()
                                  End Sub)
        Assert.Equal("神戸", MyDataSets.Block_Name)
        Assert.Equal(2, MyDataSets.MonthsRange)
        ' 神戸 with a range of 2 around March 2020: 31 + 29 + 31 + 30 + 31 = 152 rows.
        Assert.Equal(152, MyDataSets.MainTbl.Rows.Count)
        Assert.EndsWith("13.6℃/6℃/9.7℃（例年）", m_forms.ControlForm.NotifyIcon1.Text)

        MyDataSets.DisplayMonth = New Date(1976, 3, 1)
        ' March 1976 with a range of 3 would need December 1975, so OK shows the message and the
        ' spot and range stay 神戸 and 2.
        Assert.Equal("一覧形式の表示範囲が1976年～2024年になるように日付を指定して下さい",
                     MessageOf(Sub() WithDialog(Of OptionForm)(AddressOf l_cal.設定ToolStripMenuItem.PerformClick,
                                                               Sub(f)
                                                                   f.cmbSpot.SelectedItem = "東京"
                                                                   f.cmbMonthsRange.SelectedItem = 3
                                                                   f.ValidateChildren()
                                                                   f.btnOK.PerformClick()
                                                               End Sub)))
        Assert.Equal("神戸", MyDataSets.Block_Name)
        Assert.Equal(2, MyDataSets.MonthsRange)
    End Sub

    <Fact>
    Public Sub About_ShowsTheTitleAndVersion()
        Dim l_title As String = Nothing
        WithDialog(Of AboutForm)(AddressOf m_forms.Calendar.このソフトについてToolStripMenuItem.PerformClick,
                                 Sub(f)
                                     l_title = f.lblTitle.Text & " " & f.lblVersion.Text
                                     f.btnOK.PerformClick()
                                 End Sub)
        ' The title comes from the assembly info, and the version is the word Version followed by
        ' the four-part number.
        Assert.Equal("SolviRia Version 1.0.0.0", l_title)
    End Sub

    <Fact>
    Public Sub Exit_SavesThePlacesAndSettingsThatTheNextStartRestores()
        ' (Minimizing closes a view, which needs a window manager; here the view is closed.)
        Dim l_cal = m_forms.Calendar
        l_cal.Location = New Point(300, 200)
        ' The calendar is closed at 300,200, and that is the place the exit must have stored.
        l_cal.Close()
        m_forms.ControlForm.一覧形式で開くToolStripMenuItem.PerformClick()
        Dim l_list = m_forms.Daylist
        l_list.Location = New Point(120, 80)
        l_list.Size = New Size(640, 480)
        MyDataSets.Block_Name = "大阪"
        MyDataSets.MonthsRange = 3
        ' Exiting from the list view disposes it and writes the places, spot and range to the
        ' settings store.
        l_list.終了ToolStripMenuItem.PerformClick()
        ' The quit message of Application.Exit is taken here, so that later dialogs still open.
        Application.DoEvents()

        Assert.True(l_list.IsDisposed)
        ' Reload reads the stored values back, so the asserts see what was saved and not values
        ' held in memory.
        m_settings.Reload()
        Assert.Equal(New Point(300, 200), m_settings.CalendarLocation)
        Assert.Equal(New Point(120, 80), m_settings.DayListLocation)
        Assert.Equal(New Size(640, 480), m_settings.DayListSize)
        Assert.Equal("大阪", m_settings.Block_Name)
        Assert.Equal(3, m_settings.MonthsRange)

        ' A new start restores the calendar's place and the spot from the settings.
        m_forms.ControlForm.Show()
        Assert.Equal(New Point(300, 200), m_forms.Calendar.Location)
        Assert.Equal("大阪", MyDataSets.Block_Name)
    End Sub

    <Fact>
    Public Sub Tray_OpensEitherViewAndADoubleClickReopensTheLastOne()
        Dim l_control = m_forms.ControlForm
        l_control.一覧形式で開くToolStripMenuItem.PerformClick()
        Assert.True(m_forms.Daylist.Visible)
        m_forms.Daylist.Close()

        ' The double-click handler is private, so it is found by reflection and called with no
        ' sender or event data.
        Dim l_doubleClick = GetType(ControlForm).GetMethod("NotifyIcon1_MouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        l_doubleClick.Invoke(l_control, {Nothing, Nothing})
        Assert.True(m_forms.Daylist.Visible)

        l_control.カレンダー形式で開くToolStripMenuItem.PerformClick()
        Assert.True(m_forms.Calendar.Visible)
        m_forms.Calendar.tsbtnDaylist.PerformClick()
        m_forms.Daylist.Close()
        ' After a switch from the calendar to the list, the double-click reopens the list, the
        ' view shown last.
        l_doubleClick.Invoke(l_control, {Nothing, Nothing})
        Assert.True(m_forms.Daylist.Visible)
    End Sub

End Class
