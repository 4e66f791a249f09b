''' <summary>
''' Lets the user pick observation spots by prefecture, fetch per-spot weather rows on a background
''' worker, merge them into the shared weather set and count rows per spot. Prefecture and spot
''' clicks fill m_spots_source and m_spots_selected. The three menu items disable the editing
''' controls and start one worker in mode 1 (web), 2 (local cache) or 3 (write a URL list file). The
''' worker returns its rows through e.Result, and RunWorkerCompleted copies them into
''' m_weathers_buffer and turns the controls back on. These lists are plain List(Of T) objects with
''' no change events, so every change is followed by ResetBindings to redraw the grids.
''' </summary>
Public Class DatMaker03

    Dim m_weathers_buffer As New List(Of Weather)

    Dim m_spots_source As New List(Of Spot)
    Dim m_spots_selected As New List(Of Spot)
    Dim m_SpotCounts As New List(Of SpotCounter)

    ''' <summary>
    ''' The shared prefecture and spot collections are filled before they are bound, so the grids
    ''' show data on first display.
    ''' </summary>
    Private Sub DatMaker03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Prefecture.Deserialize(MyDataSets.Prefectures)
        Spot.Deserialize(MyDataSets.Spots)

        bsPref.DataSource = MyDataSets.Prefectures
        bsSpot01.DataSource = m_spots_source
        bsSpot02.DataSource = m_spots_selected
        bsWeather01.DataSource = m_weathers_buffer
        bsWeather02.DataSource = MyDataSets.Weathers
        bsSpotCounts.DataSource = m_SpotCounts
    End Sub

    Private Sub HTTPダウンロード非推奨ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HTTPダウンロード非推奨ToolStripMenuItem.Click
        tsSpot02.Enabled = False
        tsWeather01.Enabled = False
        tsWeather02.Enabled = False
        ' The worker reads the selection, so the side that changes it stays disabled too.
        SplitContainer1.Panel1.Enabled = False

        ' The integer argument picks the branch of the Select Case in DoWork: 1 fetches from the
        ' web, 2 reads the cache, 3 writes URLs.
        BackgroundWorker1.RunWorkerAsync(1)
    End Sub

    Private Sub キャッシュを処理推奨ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles キャッシュを処理推奨ToolStripMenuItem.Click
        tsSpot02.Enabled = False
        tsWeather01.Enabled = False
        tsWeather02.Enabled = False
        SplitContainer1.Panel1.Enabled = False

        BackgroundWorker1.RunWorkerAsync(2)
    End Sub

    Private Sub URLをファイルに出力ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles URLをファイルに出力ToolStripMenuItem.Click
        tsSpot02.Enabled = False
        tsWeather01.Enabled = False
        tsWeather02.Enabled = False
        SplitContainer1.Panel1.Enabled = False

        BackgroundWorker1.RunWorkerAsync(3)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim w_weathers As New List(Of Weather)
        Dim w_spot As Spot
        Dim w_buffer As New List(Of Weather)

        ' Each run replaces the buffer contents instead of adding to them. The rows are gathered
        ' in w_buffer, and RunWorkerCompleted puts them in the buffer that dgvWeather01 shows.
        e.Result = w_buffer
        ' With no spots selected, the worker returns the empty list, so completion clears the
        ' buffer and no URL file is touched.
        If m_spots_selected.Count = 0 Then Exit Sub

        If CInt(e.Argument) = 3 Then
            ' The writer below opens URL.lst in append mode, so the old file is deleted first.
            ' Without this, URLs from earlier runs would build up in it.
            IO.File.Delete(MyTools.CommonProc.GetProjectPath() + "\URL.lst")
        End If

        ' w_idx walks m_spots_selected from 0 up to Count-1, and the exit test further down ends
        ' the loop.
        Dim w_idx As Integer = 0
        Dim w_RS As String
        Dim w_url As String

        Do
            w_spot = m_spots_selected(w_idx)

            Select Case CInt(e.Argument)
                Case 1  'HTTPダウンロード非推奨

                    w_url = String.Format("http://www.data.jma.go.jp/obd/stats/etrn/view/nml_{0}_d.php?prec_no={1}&prec_ch={2}&block_no={3}&block_ch={4}" _
                                        , w_spot.ObservatoryURLString, w_spot.Prec_No, w_spot.Prec_ch, w_spot.Block_No, w_spot.Block_ch)
                    ' w_weathers is declared once outside the loop and is passed again for every
                    ' spot.
                    Weather.LoadByHtml_OneYear(w_url, w_weathers)

                Case 2  'キャッシュを処理

                    Dim w_ProjPath As String
                    ' The cache copy mirrors the web host and path under the project folder.
                    ' Backslashes become forward slashes so the whole string reads as a file URI.
                    w_ProjPath = "file:///" + MyTools.CommonProc.GetProjectPath() + "\気象庁キャッシュ\www.data.jma.go.jp\obd\stats\etrn\view"
                    w_ProjPath = Replace(w_ProjPath, "\", "/")

                    ' The cached file name has "_" where the web URL has "?". Prec_ch and Block_ch
                    ' are URL-decoded with the system default encoding, so the file name holds the
                    ' decoded characters.
                    w_url = String.Format(w_ProjPath + "/nml_{0}_d.php_prec_no={1}&prec_ch={2}&block_no={3}&block_ch={4}" _
                             , w_spot.ObservatoryURLString _
                             , w_spot.Prec_No _
                             , System.Web.HttpUtility.UrlDecode(w_spot.Prec_ch, System.Text.Encoding.Default) _
                             , w_spot.Block_No _
                             , System.Web.HttpUtility.UrlDecode(w_spot.Block_ch, System.Text.Encoding.Default) _
                             )
                    Weather.LoadByHtml_OneYear(w_url, w_weathers)

                Case 3  'URLをファイルに出力

                    w_url = String.Format("http://www.data.jma.go.jp/obd/stats/etrn/view/nml_{0}_d.php?prec_no={1}&prec_ch={2}&block_no={3}&block_ch={4}" _
                                        , w_spot.ObservatoryURLString, w_spot.Prec_No, w_spot.Prec_ch, w_spot.Block_No, w_spot.Block_ch)

                    Dim r_month As Integer
                    Dim w_sw As New IO.StreamWriter(MyTools.CommonProc.GetProjectPath() + "\URL.lst", True, System.Text.Encoding.Default)
                    Using w_sw
                        For r_month = 1 To 12
                            ' Each spot adds 12 lines, one per month from 1 to 12, so 5 selected
                            ' spots give 60 URLs.
                            w_RS = String.Format(w_url + "&year=&month={0}&day=&elm=normal&view=", r_month)
                            w_sw.WriteLine(w_RS)
                        Next
                    End Using

            End Select

            ' Mode 3 collects no weather rows, so its result stays an empty list.
            If CInt(e.Argument) <> 3 Then
                ' A spot that yields no rows gets a per-spot message box, and the loop still moves
                ' on to the next spot.
                If w_weathers.Count = 0 Then
                    MsgBox("取得失敗：" + w_spot.Name)
                End If

                w_buffer.AddRange(w_weathers)
            End If


            ' The selected spots are read by index, not by moving bsSpot02, so this worker thread
            ' never moves the grid; each selected spot is handled exactly once.
            If w_idx = m_spots_selected.Count - 1 Then : Exit Do : End If

            ' VB's / divides as floating point and the result is converted to Integer. With 3
            ' spots, index 1 reports 100*1/3 = 33.3, which becomes 33. The last index exits before
            ' this line, and completion sets the bar to 100.
            BackgroundWorker1.ReportProgress(100 * w_idx / bsSpot02.Count)

            w_idx += 1
        Loop

        ' The finished list is wrapped in a tagged template. The file is read whole, deleted, and
        ' written again in append mode to the now-empty path, so it holds only the wrapped text.
        If CInt(e.Argument) = 3 Then

            Dim w_url_all As String
            Using w_sr As New IO.StreamReader(MyTools.CommonProc.GetProjectPath() + "\URL.lst")
                w_url_all = w_sr.ReadToEnd()
            End Using
            IO.File.Delete(MyTools.CommonProc.GetProjectPath() + "\URL.lst")

            Using w_sw2 As New IO.StreamWriter(MyTools.CommonProc.GetProjectPath() + "\URL.lst", True, System.Text.Encoding.Default)
                w_url_all = "<TAB_URL>" + w_url_all
                ' In a VB string, "\n" is a literal backslash and n, not a line break. Replace
                ' turns each one into vbNewLine.
                w_url_all += Replace("</TAB_URL>\n<TMP_SAVE_DIR></TMP_SAVE_DIR>\n<ST_SERVER></ST_SERVER>\n<ST_WEBDIR></ST_WEBDIR>\n<ST_DIRDIP>0</ST_DIRDIP>\n<URL_LIST>\n</URL_LIST>" _
                                                    , "\n" _
                                                    , vbNewLine)
                w_sw2.Write(w_url_all)
            End Using

        End If

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' On an error the buffer is left as it was. The controls are turned back on in both cases.
        If e.Error IsNot Nothing Then
            MsgBox("取得失敗：" + e.Error.Message)
        Else
            ToolStripProgressBar1.Value = 100
            m_weathers_buffer.Clear()
            ' The buffer is cleared and then refilled, so each run replaces the earlier rows
            ' instead of adding to them.
            m_weathers_buffer.AddRange(CType(e.Result, List(Of Weather)))

            bsWeather01.ResetBindings(False)
            dgvWeather01.Refresh()
            MsgBox("終了しました")
        End If

        SplitContainer1.Panel1.Enabled = True
        tsSpot02.Enabled = True
        tsWeather01.Enabled = True
        tsWeather02.Enabled = True
    End Sub

    ''' <summary>
    ''' This runs on the UI thread, so it can safely update the progress bar and the grid.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ToolStripProgressBar1.ProgressBar.Value = e.ProgressPercentage

        bsWeather01.ResetBindings(False)
        dgvWeather01.Refresh()
    End Sub

    ''' <summary>
    ''' Counts weather rows per SpotCode. The first pass puts every key in at zero, so the second
    ''' pass can increment without a missing-key error. For codes A, B, A the result is A=2 and B=1.
    ''' </summary>
    Private Sub proc_groupBySpot()
        Dim w_dic As New Dictionary(Of String, Integer)

        For Each w_weather As Weather In MyDataSets.Weathers
            w_dic(w_weather.SpotCode) = 0
        Next

        For Each w_weather As Weather In MyDataSets.Weathers
            w_dic(w_weather.SpotCode) += 1
        Next

        ' m_SpotCounts is rebuilt from scratch each time, so it always matches the current
        ' MyDataSets.Weathers.
        m_SpotCounts.Clear()
        For Each w_KVP As KeyValuePair(Of String, Integer) In w_dic
            m_SpotCounts.Add(New SpotCounter(w_KVP.Key, w_KVP.Value))
        Next

        bsSpotCounts.ResetBindings(False)
        dgvSpotCounts.Refresh()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' This appends with no duplicate check. Clicking twice after one download adds the same
        ' rows twice and doubles their counts.
        MyDataSets.Weathers.AddRange(m_weathers_buffer)
        bsWeather02.ResetBindings(False)
        dgvWeather02.Refresh()

        proc_groupBySpot()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Weather.Serialize(MyDataSets.Weathers)
        MsgBox("保存しました")
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' bsWeather02 is pointed at MyDataSets.Weathers again and the counts are rebuilt, so both
        ' grids match what was loaded.
        Weather.Deserialize(MyDataSets.Weathers)
        bsWeather02.DataSource = MyDataSets.Weathers

        proc_groupBySpot()
    End Sub

    ''' <summary>
    ''' This only reacts to the button column on data rows. A RowIndex of -1 means the header row.
    ''' </summary>
    Private Sub dgvPrefecture_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPrefecture.CellContentClick
        Dim w_list As New List(Of Spot)
        Dim w_SpotFinder As New SpotFinder


        'コントロールの選択ができるように念のため。

        If e.RowIndex >= 0 And _
           dgvPrefecture.Columns(e.ColumnIndex).Name = Me.prefBtn.Name _
            Then

            m_spots_source.Clear()
            ' Current is late-bound here, and Prec_no chooses which spots from the full list
            ' appear in dgvSpot01.
            w_SpotFinder.Prec_no = bsPref.Current.Prec_no()
            w_list = MyDataSets.Spots.FindAll(AddressOf w_SpotFinder.FindByPrecNo)
            m_spots_source.AddRange(w_list)

            bsSpot01.ResetBindings(False)
            dgvSpot01.Refresh()

        End If

    End Sub


    Private Sub dgvSpot1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSpot01.CellContentClick
        If e.RowIndex >= 0 And _
           dgvSpot01.Columns(e.ColumnIndex).Name = Me.spot1Btn.Name _
            Then

            ' The same spot can be added more than once, because nothing checks whether it is
            ' already in the list.
            m_spots_selected.Add(bsSpot01.Current)

            bsSpot02.ResetBindings(False)
            dgvSpot02.Refresh()
        End If

    End Sub

    Private Sub dgvSpot2_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSpot02.CellContentClick
        Dim w_SpotFinder As New SpotFinder

        If e.RowIndex >= 0 And _
           dgvSpot02.Columns(e.ColumnIndex).Name = Me.spot2Btn.Name _
            Then

            w_SpotFinder.Block_no = bsSpot02.Current.Block_No
            ' This removes only the first selected spot whose Block_No matches the current row, so
            ' any duplicates stay in the list.
            m_spots_selected.Remove(m_spots_selected.Find(AddressOf w_SpotFinder.FindByBlock_No))

            bsSpot02.ResetBindings(False)
            dgvSpot02.Refresh()

        End If
    End Sub

    ''' <summary>
    ''' Adds every SFC spot from all prefectures to the existing selection without clearing it
    ''' first. Clicking twice selects each spot twice, and each one is then fetched twice.
    ''' </summary>
    Private Sub tsbtn_SelectAllSFC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtn_SelectAllSFC.Click
        Dim w_SpotFinder As New SpotFinder


        w_SpotFinder.ObservatoryEnum = Spot.ObservatoryEnumType.SFC
        Dim w_list As List(Of Spot) = MyDataSets.Spots.FindAll(AddressOf w_SpotFinder.FindByObservatoryEnum)

        m_spots_selected.AddRange(w_list)
        bsSpot02.ResetBindings(False)
        dgvSpot02.Refresh()
    End Sub
End Class
