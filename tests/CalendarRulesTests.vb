''' <summary>
''' The rules under MainTbl that need no data file: solar terms, the old calendar, sun times and
''' the span that Make_MainTbl accepts.
''' </summary>
Public Class CalendarRulesTests

    ''' <summary>
    ''' getSekki marks only the day a solar term begins: 2020-03-20 carries Flag and the name 春分,
    ''' while the day before has no Flag, so a caller that wants the term's first day tests Flag
    ''' rather than comparing names.
    ''' </summary>
    <Fact>
    Public Sub Sekki_FlagsTheDayATermStarts()
        Dim l_start = Sekki.getSekki(2020, 3, 20)
        Assert.True(l_start.Flag)
        Assert.Equal("春分", l_start.Name)
        Assert.False(Sekki.getSekki(2020, 3, 19).Flag)
        Dim l_winter = Sekki.getSekki(2020, 12, 21)
        Assert.True(l_winter.Flag)
        Assert.Equal("冬至", l_winter.Name)
    End Sub

    ''' <summary>
    ''' The expected six-day names agree with the usual rule of (old month + old day) mod 6: 4/1
    ''' gives 5, 仏滅, and the leap 4/1 counts as month 4 again; 5/1 gives 6 mod 6 = 0, 大安.
    ''' </summary>
    <Fact>
    Public Sub Kyureki_MarksTheLeapMonthAndShiftsTheMonthsAfterIt()
        ' 2020 has a leap 4th month from 5/23; 6/21 is the 1st of the 5th month.
        Dim l_before = Kyureki.getKyureki(New Date(2020, 4, 23))
        ' Month and day are each padded to two characters with a leading space, and a leap month
        ' puts 閏 in front of the same text.
        Assert.Equal(" 4月 1日", l_before.Kyureki)
        Assert.Equal("仏滅", l_before.Rokuyou)
        Dim l_leap = Kyureki.getKyureki(New Date(2020, 5, 23))
        Assert.Equal("閏 4月 1日", l_leap.Kyureki)
        Assert.Equal("仏滅", l_leap.Rokuyou)
        Dim l_after = Kyureki.getKyureki(New Date(2020, 6, 21))
        Assert.Equal(" 5月 1日", l_after.Kyureki)
        Assert.Equal("大安", l_after.Rokuyou)
    End Sub

    <Fact>
    Public Sub SunTime_RisesBeforeItSetsOnTheAskedDay()
        ' Arguments run year, month, day, event, twilight, then longitude 139.69 east before
        ' latitude 35.69 north.
        Dim l_june = SunTime.getSuntime(2020, 6, 21, SunTime.SunStatus.Sunrise, SunTime.Twilight.None, 139.69, 35.69)
        Dim l_set = SunTime.getSuntime(2020, 6, 21, SunTime.SunStatus.Sunset, SunTime.Twilight.None, 139.69, 35.69)
        Dim l_december = SunTime.getSuntime(2020, 12, 21, SunTime.SunStatus.Sunrise, SunTime.Twilight.None, 139.69, 35.69)
        ' The result keeps the asked date, so a time near midnight must not roll into a
        ' neighbouring day.
        Assert.Equal(New Date(2020, 6, 21), l_june.Date)
        Assert.Equal(New Date(2020, 6, 21), l_set.Date)
        Assert.True(l_june < l_set)
        Assert.True(l_june.TimeOfDay < l_december.TimeOfDay)
        Assert.InRange(l_june.Hour, 4, 4)
        Assert.InRange(l_set.Hour, 18, 19)

        ' Within half a minute of an almanac's 06:12:46 and 17:36:15: the day before 2000-03-01
        ' has its own sun, and a sunset is not the next day's.
        Dim l_leapDay = SunTime.getSuntime(2000, 2, 29, SunTime.SunStatus.Sunrise, SunTime.Twilight.None, 139.69, 35.69)
        Assert.InRange(l_leapDay.TimeOfDay, New TimeSpan(6, 12, 30), New TimeSpan(6, 13, 0))
        Dim l_march = SunTime.getSuntime(2000, 3, 1, SunTime.SunStatus.Sunset, SunTime.Twilight.None, 139.69, 35.69)
        Assert.InRange(l_march.TimeOfDay, New TimeSpan(17, 36, 0), New TimeSpan(17, 36, 30))
    End Sub

    <Fact>
    Public Sub Make_MainTbl_RefusesASpanOutside1976To2024AndKeepsItsRows()
        MyDataSets.Spots = New List(Of Spot) From {
            New Spot("47662", "東京", "", 139.76, 35.69, 25, "", "s", "prec_no=44&block_no=47662&")}
        ' A span of 1 month around March 2020 covers February (29 days), March (31) and April
        ' (30): 90 rows, starting at 2020/02/01.
        Assert.True(MyDataSets.Make_MainTbl("東京", New Date(2020, 3, 15), 1))
        Assert.Equal(90, MyDataSets.MainTbl.Rows.Count)
        ' January 1976 with a span of 1 would begin in December 1975, and December 2024 would end
        ' in January 2025, so both calls are refused and the earlier table stays as it was.
        Assert.False(MyDataSets.Make_MainTbl("東京", New Date(1976, 1, 15), 1))
        Assert.False(MyDataSets.Make_MainTbl("東京", New Date(2024, 12, 1), 1))
        Assert.Equal(90, MyDataSets.MainTbl.Rows.Count)
        Assert.Equal("2020/02/01", MyDataSets.MainTbl(0).keyDate)
    End Sub

    <Fact>
    Public Sub Make_MainTbl_SpansTheMonthsAroundAndTakesTheSpotsColumns()
        MyDataSets.Deserialize()
        Assert.True(MyDataSets.Make_MainTbl("大阪", New Date(2020, 12, 31), 2))
        ' Two months on each side of December 2020 give 31 + 30 + 31 + 31 + 28 = 151 rows, the
        ' last at index 150 on 2021/02/28.
        Assert.Equal(151, MyDataSets.MainTbl.Rows.Count)
        Assert.Equal("2020/10/01", MyDataSets.MainTbl(0).keyDate)
        Assert.Equal("2021/02/28", MyDataSets.MainTbl(150).keyDate)
        Dim l_osaka = MyDataSets.MainTbl.FindBykeyDate("2020/12/31")
        Assert.Equal("2020/12/31 (木)", l_osaka.ymd)
        Assert.Equal(11.0, l_osaka.maxTemperature)
        Assert.Equal("07:04", l_osaka.sunRise)

        ' Two spots are named 佐賀: the one of 佐賀県 (47813) is taken.
        MyDataSets.Make_MainTbl("佐賀", New Date(2020, 12, 31), 0)
        Dim l_saga = MyDataSets.MainTbl.FindBykeyDate("2020/12/31")
        ' Weather rows key a day as the integer MMDD, so 12/31 is 1231.
        Dim l_weather = MyDataSets.Weathers.Find(Function(w) w.SpotCode = "47813" And w.Date = 1231)
        Assert.Equal(l_weather.MaxTemperature, l_saga.maxTemperature)
        Assert.Equal("07:22", l_saga.sunRise)
    End Sub

    <Fact>
    Public Sub DateRangeStr_AddsTheRangeWhenThereIsOne()
        MyDataSets.DisplayMonth = New Date(2020, 3, 15)
        Using l_list As New Daylist
            ' With a range of 0 only the month shows; any other value appends its count as
            ' （前後Nヶ月）.
            MyDataSets.MonthsRange = 0
            Assert.Equal("2020年03月", l_list.DateRangeStr)
            MyDataSets.MonthsRange = 6
            Assert.Equal("2020年03月（前後6ヶ月）", l_list.DateRangeStr)
        End Using
    End Sub

End Class
