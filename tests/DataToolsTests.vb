''' <summary>
''' The embedded data sets and the tools that read them: MainTblViewer, DatMaker03, TEST1 and Main01.
''' </summary>
Public Class DataToolsTests

    <Fact>
    Public Sub Deserialize_ReadsTheFiveEmbeddedSets()
        Assert.NotNull(Global.SolviRia.My.Resources.WeatherDat)
        MyDataSets.Deserialize()

        ' 1976-01-01 to 2024-12-31 is 49 years of 365 days plus 13 leap days (1976 to 2024, every
        ' fourth year): 17898 daily moons, the last at index 17897.
        Assert.Equal(17898, MyDataSets.Moons.Count)
        Assert.Equal(19760101, MyDataSets.Moons(0).Date)
        Assert.Equal(20241231, MyDataSets.Moons(17897).Date)
        Assert.Equal(19760101, MyDataSets.Holidays(0).Date)
        Assert.Equal("勤労感謝の日", MyDataSets.Holidays(MyDataSets.Holidays.Count - 1).Name)
        Assert.Equal(6, MyDataSets.Prefectures.Count)
        Assert.Equal(10, MyDataSets.Spots.Count)
        ' Embedded spots carry an empty URL.
        Assert.Equal("", MyDataSets.Spots(0).URL)
        ' Each of the 10 spots has one normal per MMDD day, 2/29 included, so 366 rows each.
        Assert.Equal(10 * 366, MyDataSets.Weathers.Count)
    End Sub

    <Fact>
    Public Sub Make_DataExistSpot_ListsTheSpotsThatHaveWeatherRows()
        MyDataSets.Deserialize()
        ' Keeping only the weather of 47813 and 47662 leaves two spots with data, listed in the
        ' spots' order, and only the 佐賀 whose code kept its rows.
        MyDataSets.Weathers = MyDataSets.Weathers.FindAll(Function(w) w.SpotCode = "47813" Or w.SpotCode = "47662")
        MyDataSets.DataExistSpots.Clear()
        MyDataSets.Make_DataExistSpot()
        Assert.Equal({"東京", "佐賀"}, MyDataSets.DataExistSpots.ToArray)
    End Sub

    <Fact>
    Public Sub MainTblViewer_ShowsTheDaysOfASpotAndRange()
        Using l_form As New MainTblViewer
            l_form.Show()
            ' The spot box lists every spot name in data order, duplicates included.
            Assert.Equal({"東京", "大島", "静岡", "富士山", "大阪", "神戸", "高知", "佐賀", "堺", "佐賀"},
                         l_form.tscmb01.Items.Cast(Of String).ToArray)

            l_form.tstxtFrom.Text = "2020/03/10"
            l_form.tstxtTo.Text = "2020/03/20"
            ' With dates given but no spot chosen, the button reports the required-input error.
            Assert.Equal("必須入力エラー", MessageOf(AddressOf l_form.tsbtn01.PerformClick))
            l_form.tscmb01.SelectedItem = "東京"
            l_form.tsbtn01.PerformClick()

            Dim l_grid = l_form.MainTblDataGridView
            ' 3/10 to 3/20 inclusive gives 11 rows.
            Assert.Equal(11, l_grid.Rows.Count)
            Dim l_first = l_grid.Rows(0)
            Assert.Equal("2020/03/10 (火)", l_first.Cells(l_form.YmdDataGridViewTextBoxColumn.Name).Value)
            Assert.Equal("満月", l_first.Cells(l_form.MoonPhaseNameDataGridViewTextBoxColumn.Name).Value)
            Assert.Equal(" 2月16日", l_first.Cells(l_form.KyurekiDataGridViewTextBoxColumn.Name).Value)
            Assert.InRange(CDbl(l_first.Cells(l_form.MaxTemperatureDataGridViewTextBoxColumn.Name).Value), 12, 14)
            ' Sunrise is text formatted as hh:mm.
            Assert.Matches("^0[56]:\d\d$", CStr(l_first.Cells(l_form.SunRiseDataGridViewTextBoxColumn.Name).Value))
            Dim l_last = l_grid.Rows(10)
            Assert.Equal("春分の日", l_last.Cells(l_form.HolidayDataGridViewTextBoxColumn.Name).Value)
            Assert.Equal("春分", l_last.Cells(l_form.SekkiNameDataGridViewTextBoxColumn.Name).Value)
            Assert.True(CBool(l_last.Cells(l_form.SekkiFlagDataGridViewCheckBoxColumn.Name).Value))

            l_form.tstxtTo.Text = "2020/02/31"
            ' 2/31 does not exist, so the date is refused as a format error.
            Assert.Equal("日付形式エラー", MessageOf(AddressOf l_form.tsbtn01.PerformClick))
            l_form.tstxtTo.Text = "2020/03/01"
            ' An end before the start is a range error, and the grid keeps its earlier 11 rows.
            Assert.Equal("日付範囲エラー", MessageOf(AddressOf l_form.tsbtn01.PerformClick))
            Assert.Equal(11, l_grid.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DatMaker03_ListsTheStationsOfTheAreaWhoseButtonIsClicked()
        Using l_form As New DatMaker03
            l_form.Show()
            ' Setting CurrentCell alone raises no content click, so the grid's protected
            ' OnCellContentClick is called by reflection for the button in row 2.
            l_form.dgvPrefecture.CurrentCell = l_form.dgvPrefecture.Rows(2).Cells(l_form.prefBtn.Index)
            GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                .Invoke(l_form.dgvPrefecture, {New DataGridViewCellEventArgs(l_form.prefBtn.Index, 2)})

            Assert.Equal({"大阪", "堺"}, l_form.dgvSpot01.Rows.Cast(Of DataGridViewRow) _
                         .Select(Function(r) r.Cells(l_form.NameDataGridViewTextBoxColumn1.Name).Value).ToArray)
        End Using
    End Sub

    <Fact>
    Public Sub TEST1_KeepsItsColumnsInYsCalenderCfgAndChecksItsDates()
        ' TEST1 keeps its column layout in YsCalender.cfg in the current directory; deleting the
        ' file first keeps an old layout from being loaded.
        IO.File.Delete("YsCalender.cfg")
        Using l_form As New TEST1
            l_form.Show()
            l_form.YmdDataGridViewTextBoxColumn.Width = 150
            l_form.KionDataGridViewTextBoxColumn.Visible = False

            l_form.ToolStripTextBox1.Text = "2007-6-31"
            Assert.Equal("日付形式エラー", MessageOf(AddressOf l_form.ToolStripButton1.PerformClick))
            l_form.ToolStripTextBox1.Text = "2007-7-1"
            Assert.Equal("日付範囲エラー", MessageOf(AddressOf l_form.ToolStripButton2.PerformClick))
            ' シリアライズ computes the moons of the range and saves them.
            l_form.ToolStripTextBox1.Text = "2007-6-28"
            IO.File.Delete("MoonDat")
            ' MoonDat is written to the current directory; it is deleted before the click to prove
            ' this run wrote it and after to leave nothing behind.
            Assert.Equal("終了しました", MessageOf(AddressOf l_form.ToolStripButton2.PerformClick))
            Assert.True(IO.File.Exists("MoonDat"))
            IO.File.Delete("MoonDat")
            l_form.Close()
        End Using
        ' The order is kept too (Mono's grid moves a column one place short when its DisplayIndex
        ' is set, so it is not compared after the restore).
        Assert.Equal(1, MySettings.UserSettings("YmdDataGridViewTextBoxColumn.DisplayIndex"))
        ' Clearing the in-memory settings makes the second form take its columns from the file
        ' alone.
        MySettings.UserSettings.Clear()

        Using l_form As New TEST1
            l_form.Show()
            Assert.Equal(150, l_form.YmdDataGridViewTextBoxColumn.Width)
            Assert.False(l_form.KionDataGridViewTextBoxColumn.Visible)
            ' Loading the file fills UserSettings again, keyed by column name and property.
            Assert.Equal(150, MySettings.UserSettings("YmdDataGridViewTextBoxColumn.Width"))
        End Using
    End Sub

    <Fact>
    Public Sub Main01_OpensAndPaintsItsMonth()
        Using l_form As New Main01
            l_form.Show()
            Dim l_dates = l_form.TableLayoutPanel2.Controls.OfType(Of MySizableDate).ToList
            ' 49 day controls form the 7 by 7 grid.
            Assert.Equal(49, l_dates.Count)
            ' Each control reports day 0, the only CommonHoliday value.
            Assert.True(l_dates.TrueForAll(Function(d) d.DayOfWeek = CommonHoliday.日曜日))
            Using l_bitmap As New Bitmap(l_form.Width, l_form.Height)
                ' Drawing to a bitmap runs the paint code; nothing about the image is asserted.
                l_form.DrawToBitmap(l_bitmap, New Rectangle(0, 0, l_form.Width, l_form.Height))
            End Using
        End Using
    End Sub

End Class
