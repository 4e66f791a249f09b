''' <summary>
''' Holds process-wide shared lists and builds a day-by-day table for one observation spot.
''' Deserialize fills Moons, Holidays, Spots, Prefectures and Weathers, and it must run before the
''' other two methods, which only read those lists. Make_DataExistSpot collects the names of spots
''' that have weather records. Make_MainTbl clears the shared MainTbl and refills it with one row
''' per day, merging holiday, old-calendar, sekki, weather, sunrise, sunset and moon data.
''' </summary>
Public Class MyDataSets
    Public Shared DisplayMonth As DateTime
    Public Shared MonthsRange As Integer
    Public Shared MonthsRanges() As Integer = {0, 1, 2, 3, 6}
    Public Shared DataExistSpots As New List(Of String)

    Public Shared Moons As New List(Of Moon)
    Public Shared Holidays As New List(Of Holiday)
    Public Shared Spots As New List(Of Spot)
    Public Shared Prefectures As New List(Of Prefecture)
    Public Shared Weathers As New List(Of Weather)
    Public Shared MainTbl As New GarteVioDataSet.mainTblDataTable
    Public Shared Block_Name As String

    Public Shared Sub Deserialize()
        Moon.Deserialize(MyDataSets.Moons)
        Holiday.Deserialize(MyDataSets.Holidays)
        Spot.SimpleDeserialize(MyDataSets.Spots)
        Prefecture.Deserialize(MyDataSets.Prefectures)
        Weather.Deserialize(MyDataSets.Weathers)
    End Sub

    ''' <summary>
    ''' Each call appends to DataExistSpots without clearing it first, so a second call adds the
    ''' names again.
    ''' </summary>
    Public Shared Sub Make_DataExistSpot()
        Dim Blocks As New Dictionary(Of String, Integer)
        Dim findSpot As Spot
        Dim spotSearch As New SpotFinder

        For Each weath As Weather In MyDataSets.Weathers
            ' The dictionary serves as a set, so each spot code is visited once however many
            ' weather records share it.
            Blocks(weath.SpotCode) = 0
        Next

        For Each kvp As KeyValuePair(Of String, Integer) In Blocks
            spotSearch.Block_no = kvp.Key
            findSpot = MyDataSets.Spots.Find(AddressOf spotSearch.FindByBlock_No)
            ' If no spot has the block number, Find returns Nothing and reading Name throws.
            DataExistSpots.Add(findSpot.Name)
        Next
    End Sub

    Public Shared Function Make_MainTbl(ByVal p_Block_Name As String, ByVal p_date As DateTime, Optional ByVal p_Months As Integer = 0) As Boolean

        ' For example, 2010-03-15 with p_Months 1 gives BeginDate 2010-02-01 and EndDate
        ' 2010-04-30; with p_Months 0 the range is just March 2010.
        Dim StartDate As DateTime = p_date.AddMonths(0 - p_Months)
        Dim BeginDate As New DateTime(StartDate.Year, StartDate.Month, 1)

        Dim EndDate As DateTime
        EndDate = p_date.AddMonths(p_Months)
        EndDate = New DateTime(EndDate.Year, EndDate.Month, DateTime.DaysInMonth(EndDate.Year, EndDate.Month))

        ' Returning here comes before MainTbl.Clear, so an out-of-range request leaves the
        ' previous rows in place.
        If BeginDate < New DateTime(1976, 1, 1) Or EndDate > New DateTime(2024, 12, 31) Then
            Return False
        End If
        ' Find Location of p_block_name

        Dim spotSearch As New SpotFinder
        Dim ci As New Globalization.CultureInfo("ja-JP")

        Dim workDate As DateTime

        MainTbl.Clear()

        spotSearch.Name = p_Block_Name
        Dim Findspots As List(Of Spot) = MyDataSets.Spots.FindAll(AddressOf spotSearch.FindByName)
        Dim findSpot As Spot
        ' When several spots share the name, the one with block number 47813 is taken, and
        ' findSpot is Nothing if none of them has it. Otherwise the first match by name is used,
        ' or Nothing if there is none, and later reads of findSpot then throw.
        If Findspots.Count > 1 Then
            spotSearch.Block_no = "47813"
            findSpot = Findspots.Find(AddressOf spotSearch.FindByBlock_No)
        Else
            findSpot = MyDataSets.Spots.Find(AddressOf spotSearch.FindByName)
        End If


        workDate = BeginDate
        Do While workDate <= EndDate
            Dim workrow As GarteVioDataSet.mainTblRow = CType(MainTbl.NewRow, GarteVioDataSet.mainTblRow)
            ' No culture is passed here, so "/" becomes the current culture's date separator. ymd
            ' uses ja-JP, which makes ddd the Japanese weekday abbreviation.
            workrow.keyDate = workDate.ToString("yyyy/MM/dd")
            workrow.ymd = workDate.ToString("yyyy/MM/dd (ddd)", ci)
            workrow.dayOfWeek = CShort(workDate.DayOfWeek)

            ' Holidays and moons are keyed by the integer yyyyMMdd, so 2010-03-15 becomes
            ' 20100315.
            Dim holidaySearch As New HolidayFinder(CInt(workDate.ToString("yyyyMMdd")))
            Dim findHoliday As Holiday
            findHoliday = MyDataSets.Holidays.Find(AddressOf holidaySearch.FindByDate)
            If findHoliday IsNot Nothing Then
                workrow.holiday = findHoliday.Name
                workrow.holidayFlag = True
            End If

            Dim workKyureki As Kyureki.KyurekiType = Kyureki.getKyureki(workDate)

            workrow.rokuyou = workKyureki.Rokuyou
            workrow.kyureki = workKyureki.Kyureki

            Dim workSekki As Sekki.SekkiType = Sekki.getSekki(workDate.Year, workDate.Month, workDate.Day)
            workrow.sekkiName = workSekki.Name
            workrow.sekkiFlag = workSekki.Flag

            ' Weather is matched by spot and month-day only, for example 315 for March 15, so
            ' every year gets the same record for that day.
            Dim weatherSearch As New SolviRia.WeatherFinder(findSpot.Block_No, CInt(workDate.ToString("MMdd")))
            Dim findWeather As SolviRia.Weather
            findWeather = MyDataSets.Weathers.Find(AddressOf weatherSearch.FindBySpotAndDate)
            If findWeather IsNot Nothing Then
                workrow.maxTemperature = findWeather.MaxTemperature
                workrow.minTemperature = findWeather.MinTemperature
                workrow.avgTemperature = findWeather.AvgTemperature
                workrow.precipitation = findWeather.Precipitation
            End If

            workrow.sunRise = SunTime.getSuntime(workDate.Year, workDate.Month, workDate.Day, SunTime.SunStatus.Sunrise, SunTime.Twilight.None, findSpot.Longitude, findSpot.Latitude).ToString("HH:mm")
            workrow.sunSet = SunTime.getSuntime(workDate.Year, workDate.Month, workDate.Day, SunTime.SunStatus.Sunset, SunTime.Twilight.None, findSpot.Longitude, findSpot.Latitude).ToString("HH:mm")

            Dim moonSearch As New SolviRia.MoonFinder(CInt(workDate.ToString("yyyyMMdd")))
            Dim findMoon As SolviRia.Moon
            findMoon = MyDataSets.Moons.Find(AddressOf moonSearch.FindByDate)
            If findMoon IsNot Nothing Then
                workrow.moonAge = findMoon.Age
                workrow.moonPhaseEnum = CShort(findMoon.PhaseEnum)
                workrow.moonPhaseName = findMoon.PhaseName
            End If
            MainTbl.Rows.Add(workrow)
            ' The loop includes EndDate, so the table gets exactly one row for each day from
            ' BeginDate to EndDate.
            workDate = workDate.AddDays(1)
        Loop

        Return True
    End Function
End Class
