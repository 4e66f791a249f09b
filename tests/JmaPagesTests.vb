''' <summary>
''' DatMaker01's Prefecture tab, DatMaker02 and DatMaker03: the parsers of the weather agency's
''' pages, read from stubs/jma_server.py through http_proxy.
''' </summary>
Public Class JmaPagesTests

    <Fact>
    Public Sub Prefecture_ReadsTheAreasOfTheMap()
        Dim l_prefectures As New List(Of Prefecture)
        ' LoadByHtml reads the prefecture map page and appends one entry per area.
        Prefecture.LoadByHtml(l_prefectures)

        ' Prec_no holds the area number as an integer, in page order.
        Assert.Equal({44, 50, 62, 63, 74, 85}, l_prefectures.ConvertAll(Function(p) p.Prec_no).ToArray)
        Assert.Equal("兵庫県", l_prefectures(3).Name)
        ' URL is the page's relative link; Spot.LoadByHtml takes it after Spot.URLPrefix.
        Assert.Equal("prefecture.php?prec_no=63&block_no=&block_ch=&year=&month=&day=&view=", l_prefectures(3).URL)
    End Sub

    <Fact>
    Public Sub Spot_ReadsTheStationsOfAnArea()
        Dim l_spots As New List(Of Spot)
        ' The list is passed in and filled, so a second call adds to the same list.
        Spot.LoadByHtml(Spot.URLPrefix & "prefecture.php?prec_no=44&block_no=&block_ch=&year=&month=&day=&view=", l_spots)

        ' 大島 stands twice on the map: the first (74 m) is kept.
        Assert.Equal({"東京", "大島"}, l_spots.ConvertAll(Function(s) s.Name).ToArray)
        Dim l_tokyo = l_spots(0)
        ' For a surface station, Code and Block_No are the same number.
        Assert.Equal("47662", l_tokyo.Code)
        Assert.Equal("47662", l_tokyo.Block_No)
        Assert.Equal(44, l_tokyo.Prec_No)
        Assert.Equal("東京都", l_tokyo.PrefectureName)
        Assert.Equal("トウキョウ", l_tokyo.KanaName)
        ' Position comes out in decimal degrees and is checked with exact equality.
        Assert.Equal(139.75, l_tokyo.Longitude)
        Assert.Equal(35.692, l_tokyo.Latitude)
        Assert.Equal(Spot.ObservatoryEnumType.SFC, l_tokyo.ObservatoryEnum)
        Assert.Equal(74.0, l_spots(1).Altitude)

        ' 堺 is an AMeDAS station with no altitude.
        Spot.LoadByHtml(Spot.URLPrefix & "prefecture.php?prec_no=62&block_no=&block_ch=&year=&month=&day=&view=", l_spots)
        Dim l_sakai = l_spots.Find(Function(s) s.Name = "堺")
        ' A missing altitude reads as 0.0, and an AMeDAS station's kind text is amd.
        Assert.Equal(0.0, l_sakai.Altitude)
        Assert.Equal("amd", l_sakai.ObservatoryURLString)
    End Sub

    Private Shared Function OneYear(ByVal p_kind As String, ByVal p_prec_no As Integer, ByVal p_block_no As String) As List(Of Weather)
        Dim l_weathers As New List(Of Weather)
        ' The normals page differs only by kind, sfc or amd, and takes the area number and the
        ' block number.
        Weather.LoadByHtml_OneYear(String.Format("http://www.data.jma.go.jp/obd/stats/etrn/view/nml_{0}_d.php?prec_no={1}&prec_ch=&block_no={2}&block_ch=",
                                                 p_kind, p_prec_no, p_block_no), l_weathers)
        Return l_weathers
    End Function

    <Fact>
    Public Sub Weather_ReadsTheDailyNormalsOfAYear()
        Dim l_tokyo = OneYear("sfc", 44, "47662")
        ' One row per MMDD day including 2/29: index 59 comes after January's 31 days and
        ' February's 28.
        Assert.Equal(366, l_tokyo.Count)
        Assert.Equal(101, l_tokyo(0).Date)
        Assert.Equal(229, l_tokyo(59).Date)
        Assert.Equal(1231, l_tokyo(365).Date)
        ' Each row carries the code of the station asked for.
        Assert.True(l_tokyo.TrueForAll(Function(w) w.SpotCode = "47662"))
        ' 1/1 lies between the mid-month normals of December and January.
        Assert.Equal(10.9, l_tokyo(0).MaxTemperature)
        Assert.Equal(2.5, l_tokyo(0).MinTemperature)
        Assert.Equal(6.5, l_tokyo(0).AvgTemperature)
        Assert.Equal(1.9, l_tokyo(0).Precipitation)

        ' 堺's AMeDAS page reads /// for precipitation, recorded as 0.
        Dim l_sakai = OneYear("amd", 62, "62091")
        Assert.Equal(366, l_sakai.Count)
        ' Every row of 堺 has 0 precipitation and a minimum above 0.
        Assert.True(l_sakai.TrueForAll(Function(w) w.Precipitation = 0 And w.MinTemperature > 0))
    End Sub

    <Fact>
    Public Sub DatMaker02And03_SayWhenThePagesCannotBeRead()
        Dim l_proxy = Net.WebRequest.DefaultWebProxy
        ' A proxy at port 9 of the local host refuses the connection, so every page request fails;
        ' the old proxy is put back in Finally for the tests that follow.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:9")
        Try
            Using l_form As New DatMaker02
                l_form.Show()
                Assert.StartsWith("取得失敗：", MessageOf(Sub()
                                                          l_form.tsbtnSpot01_01.PerformClick()
                                                          ' PerformClick returns while the background worker
                                                          ' runs; pumping messages until it is done lets its
                                                          ' failure message box appear while MessageOf's timer
                                                          ' is still running.
                                                          Do While l_form.BackgroundWorker1.IsBusy : Application.DoEvents() : Loop
                                                      End Sub))
            End Using
            Using l_form As New DatMaker03
                l_form.Show()
                l_form.tsbtn_SelectAllSFC.PerformClick()
                Assert.StartsWith("取得失敗：", MessageOf(Sub()
                                                          l_form.HTTPダウンロード非推奨ToolStripMenuItem.PerformClick()
                                                          Do While l_form.BackgroundWorker1.IsBusy : Application.DoEvents() : Loop
                                                      End Sub))
                ' A failed download leaves the weather grid empty.
                Assert.Equal(0, l_form.dgvWeather01.Rows.Count)
            End Using
        Finally
            Net.WebRequest.DefaultWebProxy = l_proxy
        End Try
    End Sub

End Class
