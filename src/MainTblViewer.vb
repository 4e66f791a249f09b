''' <summary>
''' Builds a day-by-day table for a chosen date range and spot and shows it in a grid, joining
''' calendar, holiday, lunar calendar, solar-term, weather, sunrise/sunset and moon data. On load it
''' deserializes the shared data sets, binds the grid through the binding source, and fills the spot
''' combo with the spots that have weather records. The button handler checks the inputs, clears the
''' shared table, calls proc_make_mainTbl to add one row per day, and then refreshes the binding.
''' The menu items each open a data-maker dialog modally.
''' </summary>
Public Class MainTblViewer

    Private Sub MainTblViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Deserialize must run first, because MainTbl, Weathers and Spots are all read right after
        ' it.
        MyDataSets.Deserialize()

        MainTblBindingSource.DataSource = MyDataSets.MainTbl
        ' The grid is bound after its source holds the table, so that its columns find their fields.
        MainTblDataGridView.DataSource = MainTblBindingSource

        ' The dictionary serves as a set: assigning to a key adds it only once, so a spot with
        ' many weather records gives one combo entry.
        Dim h_Spots As New Dictionary(Of String, Integer)
        For Each w_Weather As Weather In MyDataSets.Weathers
            h_Spots(w_Weather.SpotCode) = 0
        Next

        Dim w_Spot As Spot
        Dim w_SpotFinder As New SpotFinder
        For Each h As KeyValuePair(Of String, Integer) In h_Spots
            w_SpotFinder.Block_no = h.Key
            ' The finder holds the search key in a field, because the predicate passed to Find
            ' receives only the list item.
            w_Spot = MyDataSets.Spots.Find(AddressOf w_SpotFinder.FindByBlock_No)
            tscmb01.Items.Add(w_Spot.Name)
        Next
    End Sub

    Private Sub tsbtn01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtn01.Click
        Dim w_DateFrom As DateTime, w_DateTo As DateTime

        If Not DateTime.TryParse(tstxtFrom.Text, w_DateFrom) Then
            MsgBox("日付形式エラー")
            tstxtFrom.Focus()
            Exit Sub
        End If

        If Not DateTime.TryParse(tstxtTo.Text, w_DateTo) Then
            MsgBox("日付形式エラー")
            tstxtTo.Focus()
            Exit Sub
        End If

        ' Only a From later than To is rejected, so equal dates are allowed and give a single row.
        If DateTime.Compare(w_DateFrom, w_DateTo) > 0 Then
            MsgBox("日付範囲エラー")
            tstxtFrom.Focus()
            Exit Sub
        End If

        ' A spot name is required because proc_make_mainTbl looks the spot up by this text.
        If tscmb01.Text = "" Then
            MsgBox("必須入力エラー")
            tscmb01.Focus()
            Exit Sub
        End If

        ' Clearing first keeps rows from an earlier search out of the new result.
        MyDataSets.MainTbl.Clear()

        proc_make_mainTbl(w_DateFrom, w_DateTo)

        ' ResetBindings(False) makes the grid re-read the list; False because the table's columns
        ' have not changed.
        MainTblBindingSource.ResetBindings(False)
        MainTblDataGridView.Refresh()

    End Sub

    Private Sub proc_make_mainTbl(ByVal p_fromDate As DateTime, ByVal p_toDate As DateTime)
        Dim w_MySpotFinder As New SpotFinder

        Dim w_CultureInfo As New System.Globalization.CultureInfo("ja-JP")
        Dim w_Date As DateTime
        Dim w_Kyureki As Kyureki.KyurekiType
        Dim w_Row As GarteVioDataSet.mainTblRow
        Dim w_Sekki As Sekki.SekkiType

        w_MySpotFinder.Name = tscmb01.Text
        Dim w_Spot As Spot = MyDataSets.Spots.Find(AddressOf w_MySpotFinder.FindByName)

        w_Date = p_fromDate
        ' The range includes both ends, so From and To three days apart give four rows.
        Do While DateTime.Compare(w_Date, p_toDate) <= 0
            w_Row = MyDataSets.MainTbl.NewRow

            'MainTbl.keyDate
            w_Row.keyDate = w_Date.ToString("yyyy/MM/dd")

            'MainTbl.ymd
            w_Row.ymd = w_Date.ToString("yyyy/MM/dd (ddd)", w_CultureInfo)

            'MainTbl.holiday
            Dim w_Holiday As Holiday
            ' Holidays are looked up by yyyyMMdd as an integer, so year Y, month 3, day 5 becomes
            ' Y*10000+305.
            Dim w_HolidayFinder As New HolidayFinder(CInt(w_Date.ToString("yyyyMMdd")))
            w_Holiday = MyDataSets.Holidays.Find(AddressOf w_HolidayFinder.FindByDate)
            If Not w_Holiday Is Nothing Then
                w_Row.holiday = w_Holiday.Name
            End If

            w_Kyureki = Kyureki.getKyureki(w_Date)
            'MainTbl.rokuyou
            w_Row.rokuyou = w_Kyureki.Rokuyou
            'MainTbl.kyureki
            w_Row.kyureki = w_Kyureki.Kyureki

            w_Sekki = Sekki.getSekki(w_Date.Year, w_Date.Month, w_Date.Day)
            w_Row.sekkiName = w_Sekki.Name
            w_Row.sekkiFlag = w_Sekki.Flag

            'MainTbl.maxTemperature
            'MainTbl.minTemperature
            'MainTbl.avgTemperature
            'MainTbl.precipitation
            Dim w_Weather As Weather
            ' Weather is keyed by spot and MMdd only, so month 3, day 5 gives 305 and the same
            ' record serves that day in every year of the range.
            Dim w_WeatherFinder As New WeatherFinder(w_Spot.Block_No, CInt(w_Date.ToString("MMdd")))
            w_Weather = MyDataSets.Weathers.Find(AddressOf w_WeatherFinder.FindBySpotAndDate)
            ' When no record matches, the four weather columns are left unset on the row.
            If Not w_Weather Is Nothing Then
                w_Row.maxTemperature = w_Weather.MaxTemperature
                w_Row.minTemperature = w_Weather.MinTemperature
                w_Row.avgTemperature = w_Weather.AvgTemperature
                w_Row.precipitation = w_Weather.Precipitation
            End If

            'MainTbl.sunRise
            w_Row.sunRise = SunTime.getSuntime(w_Date.Year, w_Date.Month, w_Date.Day, SunTime.SunStatus.Sunrise, SunTime.Twilight.None, 0, 0).ToString("HH:mm")

            'MainTbl.sunSet
            w_Row.sunSet = SunTime.getSuntime(w_Date.Year, w_Date.Month, w_Date.Day, SunTime.SunStatus.Sunset, SunTime.Twilight.None, 0, 0).ToString("HH:mm")

            'MainTbl.moonAge
            'MainTbl.moonPhaseName
            Dim w_Moon As Moon
            Dim w_MoonFinder As New MoonFinder(CInt(w_Date.ToString("yyyyMMdd")))
            w_Moon = MyDataSets.Moons.Find(AddressOf w_MoonFinder.FindByDate)
            If Not w_Moon Is Nothing Then
                w_Row.moonAge = w_Moon.Age
                w_Row.moonPhaseName = w_Moon.PhaseName
            End If

            ' The row is added only after every field is set, so the grid never sees a half-filled
            ' row.
            MyDataSets.MainTbl.Rows.Add(w_Row)

            w_Date = w_Date.AddDays(1)
        Loop

    End Sub

    Private Sub DatMaker01ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatMaker01ToolStripMenuItem.Click
        Using w_Dlg As New DatMaker01
            ' Using disposes the dialog once ShowDialog returns.
            w_Dlg.ShowDialog()
        End Using
    End Sub

    Private Sub DatMaker02ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatMaker02ToolStripMenuItem.Click
        Using w_Dlg As New DatMaker02
            w_Dlg.ShowDialog()
        End Using
    End Sub

    Private Sub DatMaker03WeatherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatMaker03WeatherToolStripMenuItem.Click
        Using w_Dlg As New DatMaker03
            w_Dlg.ShowDialog()
        End Using
    End Sub
End Class
