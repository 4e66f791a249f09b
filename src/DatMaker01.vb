''' <summary>
''' Each toolbar handler runs one step of a load, save or reload cycle for moon, holiday or
''' prefecture data. Load handlers pick a date range from radio buttons or text boxes. They fill a
''' shared collection in MyDataSets through the type's LoadByPerlScripts or LoadByHtml call, then
''' bind it to the first grid's binding source. Save handlers serialize that same shared collection,
''' so they write whatever the latest load produced. Reload handlers deserialize into a new list on
''' each click and bind it to a second binding source, leaving the shared collection as it was.
''' </summary>
Public Class DatMaker01
    Private Sub tsbtnMoon01_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnMoon01_01.Click
        Dim df As DateTime
        Dim dt As DateTime

        If radMoon01.Checked = True Then
            ' The first two options use fixed ranges, January 2007 or all of 2007, and the string
            ' literals convert implicitly to DateTime.
            df = "2007-01-01"
            dt = "2007-01-31"
        End If
        If radMoon02.Checked = True Then
            df = "2007-01-01"
            dt = "2007-12-31"
        End If
        ' The custom range is checked in order: from-date format, to-date format, then order of
        ' the two dates. Any failure shows a message, focuses the box at fault and exits before
        ' anything loads. Compare must exceed zero to fail, so equal dates pass; 2007-05-03 to
        ' 2007-05-03 loads a single day.
        If radMoon03.Checked = True Then
            If DateTime.TryParse(txtMoonFrom.Text, df) = False Then
                MsgBox("日付形式エラー")
                txtMoonFrom.Focus()
                Exit Sub
            End If
            If DateTime.TryParse(txtMoonTo.Text, dt) = False Then
                MsgBox("日付形式エラー")
                txtMoonTo.Focus()
                Exit Sub
            End If
            If DateTime.Compare(df, dt) > 0 Then
                MsgBox("日付範囲エラー")
                txtMoonFrom.Focus()
                Exit Sub
            End If
        End If

        ' The loader fills the shared collection, which is then rebound so the first grid shows
        ' the new rows.
        Moon.LoadByPerlScripts(df, dt, MyDataSets.Moons)
        bsMoon01.DataSource = MyDataSets.Moons

        MsgBox("終了しました")
    End Sub

    Private Sub tsbtnMoon01_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnMoon01_02.Click
        Moon.Serialize(MyDataSets.Moons)
        MsgBox("保存しました")
    End Sub

    Private Sub tsbtnMoon02_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnMoon02_01.Click
        Dim ls As New List(Of Moon)
        Moon.Deserialize(ls)
        bsMoon02.DataSource = ls
    End Sub

    Private Sub tsbtnHoliday01_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnHoliday01_01.Click
        Dim df As DateTime
        Dim dt As DateTime

        If radHoliday01.Checked = True Then
            df = "2007-01-01"
            dt = "2007-01-31"
        End If
        If radHoliday02.Checked = True Then
            df = "2007-01-01"
            dt = "2007-12-31"
        End If
        ' This runs the same three-step validation as the moon handler, using the holiday text
        ' boxes.
        If radHoliday03.Checked = True Then
            If DateTime.TryParse(txtHolidayFrom.Text, df) = False Then
                MsgBox("日付形式エラー")
                txtHolidayFrom.Focus()
                Exit Sub
            End If
            If DateTime.TryParse(txtHolidayTo.Text, dt) = False Then
                MsgBox("日付形式エラー")
                txtHolidayTo.Focus()
                Exit Sub
            End If
            If DateTime.Compare(df, dt) > 0 Then
                MsgBox("日付範囲エラー")
                txtHolidayFrom.Focus()
                Exit Sub
            End If
        End If

        Holiday.LoadByPerlScripts(df, dt, MyDataSets.Holidays)
        bsHoliday01.DataSource = MyDataSets.Holidays

        MsgBox("終了しました")

    End Sub

    Private Sub tsbtnHoliday01_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnHoliday01_02.Click
        Holiday.Serialize(MyDataSets.Holidays)
        MsgBox("保存しました")

    End Sub

    Private Sub tsbtnHoliday02_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnHoliday02_01.Click
        Dim ls As New List(Of Holiday)
        Holiday.Deserialize(ls)
        bsHoliday02.DataSource = ls
    End Sub

    Private Sub tsbtnPrefecture01_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnPrefecture01_01.Click
        ' Unlike the moon and holiday loaders, this one takes no date range.
        Prefecture.LoadByHtml(MyDataSets.Prefectures)
        bsPref01.DataSource = MyDataSets.Prefectures
        MsgBox("終了しました")

    End Sub

    Private Sub tsbtnPrefecture01_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnPrefecture01_02.Click
        Prefecture.Serialize(MyDataSets.Prefectures)
        MsgBox("保存しました")
    End Sub

    Private Sub tsbtnPrefecture02_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnPrefecture02_01.Click
        Dim ls As New List(Of Prefecture)
        Prefecture.Deserialize(ls)
        bsPref02.DataSource = ls
    End Sub

End Class
