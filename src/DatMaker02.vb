''' <summary>
''' Form for building spot data. One toolbar button starts a background worker: it loads the
''' prefecture list, parses each prefecture's page into spots, and passes each batch to
''' ProgressChanged, which appends it to the shared MyDataSets.Spots list shown in the first grid.
''' Other buttons save that shared list in two formats, or load saved data back. Loaded data goes
''' either into a fresh list shown in the second grid, or into the shared list, followed by an SFC
''' spot count. The worker changes the shared spot list only through ProgressChanged, which runs on
''' the UI thread.
''' </summary>
Public Class DatMaker02
    Private Sub DatMaker02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.bsSpot01.DataSource = MyDataSets.Spots

    End Sub

    Private Sub tsbtnSpot01_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnSpot01_01.Click
        ''' HTML解析
        Me.tsSpot01.Enabled = False
        Me.BackgroundWorker1.RunWorkerAsync()

    End Sub

    Private Sub tsbtnSpot01_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnSpot01_02.Click
        ''' シリアライズ
        Spot.Serialize(MyDataSets.Spots) '新規追加分
        MsgBox("保存しました")

    End Sub

    Private Sub tsbtnSpot02_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnSpot02_01.Click
        ''' デシリアライズ
        Dim _Spots As List(Of Spot) = New List(Of Spot)
        Spot.Deserialize(_Spots)
        Me.bsSpot02.DataSource = _Spots

    End Sub

    ''' <summary>
    ''' Runs on the worker thread; each prefecture's spots are handed to ProgressChanged, which
    ''' appends them to the list bound to grid 1 and redraws it.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Prefecturesについて全部ループ
        '   Prefectureについて、Spotを読む
        '   Spotsに追加

        Dim _Spots As List(Of Spot) = New List(Of Spot)

        Prefecture.Deserialize(MyDataSets.Prefectures)

        Dim i As Integer = 0

        ' Percent is computed before i is incremented. With 47 prefectures the last report is
        ' CInt(100*46/47) = 98, so RunWorkerCompleted sets the bar to 100.
        For Each _Prefecture As Prefecture In MyDataSets.Prefectures
            _Spots.Clear()
            ' _Spots is reused for every prefecture; ReportProgress gets a ToArray copy, so
            ' clearing the list for the next prefecture leaves the reported batch intact.
            Spot.LoadByHtml(Spot.URLPrefix & _Prefecture.URL, _Spots)

            ' Waits 100 ms after each page before reporting and moving on to the next.
            System.Threading.Thread.Sleep(100)

            ' 途中経過表示
            Me.BackgroundWorker1.ReportProgress(CInt(100 * i / MyDataSets.Prefectures.Count), _Spots.ToArray)

            ' 番号
            i = i + 1
        Next


    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' e.Error holds any exception thrown in DoWork, which also stops the remaining
        ' prefectures.
        If e.Error Is Nothing Then
            Me.ToolStripProgressBar1.Value = 100

            MsgBox("終了しました")
        Else
            MsgBox("取得失敗：" + e.Error.Message)
        End If
        Me.tsSpot01.Enabled = True


    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        Me.ToolStripProgressBar1.ProgressBar.Value = e.ProgressPercentage
        ' A plain List raises no change notifications, so ResetBindings is needed for the bound
        ' grid to show the appended rows.
        MyDataSets.Spots.AddRange(CType(e.UserState, Spot()))
        Me.bsSpot01.ResetBindings(False)
        Me.dgvSpot01.Refresh()

    End Sub

    Private Sub tsbtnSpot01_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnSpot01_03.Click
        ''' シリアライズ
        ''' Simple版
        Spot.SimpleSerialize(MyDataSets.Spots)
        ' The grid is detached after saving; tsbtnSpot01_04 binds it to MyDataSets.Spots again.
        Me.bsSpot01.DataSource = Nothing
        MsgBox("保存しました")

    End Sub

    Private Sub tsbtnSpot02_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnSpot02_02.Click
        ' Simple版
        Dim _Spots As List(Of Spot) = New List(Of Spot)
        Spot.SimpleDeserialize(_Spots)
        Me.bsSpot02.DataSource = _Spots
    End Sub

    Private Sub tsbtnSpot01_04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnSpot01_04.Click
        '' デシリアライズ
        Spot.Deserialize(MyDataSets.Spots)
        Me.bsSpot01.DataSource = MyDataSets.Spots
        Me.bsSpot01.ResetBindings(False)
        Me.dgvSpot01.Refresh()

        '' SFC数をカウント
        Dim _SpotFinder As SpotFinder = New SpotFinder
        _SpotFinder.ObservatoryEnum = Spot.ObservatoryEnumType.SFC
        ' FindAll uses the finder's method as its predicate, which compares against the
        ' ObservatoryEnum set on that instance, so that value must be set first.
        Dim _SfcCount As Integer = MyDataSets.Spots.FindAll(AddressOf _SpotFinder.FindByObservatoryEnum).Count
        Me.ToolStripStatusLabel1.Text = "sfc count: " & _SfcCount

    End Sub
End Class
