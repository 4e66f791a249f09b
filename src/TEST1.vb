''' <summary>
''' A form with a grid named Tw01DataGridView whose column layout is restored from user settings on
''' load and saved back on close, and whose toolbar takes a from date and a to date for generating
''' data. Load deserializes the app and user settings before the column width, order and visibility
''' are applied. FormClosing copies the current layout into the user settings before serializing
''' them. Grid formatting and painting events pass through dispatchers that skip header cells and
''' route by column name to per-column handlers. Both toolbar buttons check the two dates the same
''' way before calling their routine.
''' </summary>
Public Class TEST1

    ''' <summary>
    ''' tw01を作成する
    ''' </summary>
    ''' <param name="p_fromDate"></param>
    ''' <param name="p_toDate"></param>
    ''' <remarks></remarks>
    Private Sub proc_make_tw01(ByVal p_fromDate As Date, ByVal p_toDate As Date)
        Exit Sub


    End Sub

    ''' <summary>
    ''' 雑節の設定のカラムフォーマット
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DGV_CellFormatting_sekkiColumn(ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        ' The new-row placeholder has no data, so it keeps the default style.
        If Tw01DataGridView.Rows(e.RowIndex).IsNewRow Then Exit Sub

        ' This handler formats a text column but reads the check box column of the same row: when
        ' that value is true the default colour stays, otherwise the text is drawn in silver.
        If Tw01DataGridView.Rows(e.RowIndex).Cells(Me.SekkifDataGridViewCheckBoxColumn.Name).Value Then Exit Sub

        e.CellStyle.ForeColor = Color.Silver
        Exit Sub
    End Sub

    ''' <summary>
    ''' 作業意アイコンのカラムのセルペインティング
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DGV_CellPainting_sakubouiColumn(ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs)

        Dim rect As Rectangle, pen As Pen, img As Image
        Dim val As Double

        ' The image area is inset from the cell, so a 100x20 cell at the origin gives an image
        ' rectangle of 1,1,96,16.
        rect = New Rectangle( _
            e.CellBounds.X + 1, _
            e.CellBounds.Y + 1, _
            e.CellBounds.Width - 4, _
            e.CellBounds.Height - 4)


        'セルの背景
        Dim backBrush As New SolidBrush(e.CellStyle.BackColor)
        ' Because e.Handled is set to true at the end, the grid paints nothing for this cell
        ' itself, so the background and grid lines must be drawn here.
        e.Graphics.FillRectangle( _
            backBrush, _
            e.CellBounds)
        backBrush.Dispose()

        ' Only the bottom and right edges are drawn, one pixel inside the cell bounds.
        pen = New Pen(Tw01DataGridView.GridColor)

        ' Draw the bottom
        e.Graphics.DrawLine(pen, _
            e.CellBounds.Left, e.CellBounds.Bottom - 1, _
            e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
        ' Draw the right
        e.Graphics.DrawLine(pen, _
            e.CellBounds.Right - 1, e.CellBounds.Top, _
            e.CellBounds.Right - 1, e.CellBounds.Bottom)
        pen.Dispose()


        '画像セット
        If Tw01DataGridView.Rows(e.RowIndex).IsNewRow Then
            img = My.Resources.calendar
        Else
            ' The icon is chosen from the parsed value of the Geturei column in the same row; for
            ' example 7.5 falls in the 5 to under 10 band and gives arrow_right.
            If (Double.TryParse(Tw01DataGridView.Rows(e.RowIndex).Cells(GetureiDataGridViewTextBoxColumn.Name).Value.ToString, val)) Then
                Select Case True
                    Case 0 <= val And val < 5
                        img = My.Resources.arrow_left
                    Case 5 <= val And val < 10
                        img = My.Resources.arrow_right
                    Case 10 <= val
                        img = My.Resources.arrow_turn_right
                    ' Only negative numbers reach this case and get the cog icon; text that does
                    ' not parse as a number gets the calendar icon.
                    Case Else
                        img = My.Resources.cog
                End Select
            Else
                img = My.Resources.calendar
            End If
        End If

        e.Graphics.DrawImage(img, rect)
        ' Marks the painting as done so the grid does not draw its default content over the icon.
        e.Handled = True

    End Sub

    ''' <summary>
    ''' 表示しているカラムのプロパティを保存する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DGV_SaveColumnProp()
        ' Each column stores three entries keyed by its name, such as "Name.Width", which
        ' DGV_LoadColumnProp reads back with the same keys.
        For Each col As DataGridViewColumn In Tw01DataGridView.Columns
            MySettings.UserSettings.Item(String.Format("{0}.Width", col.Name)) = col.Width
            MySettings.UserSettings.Item(String.Format("{0}.DisplayIndex", col.Name)) = col.DisplayIndex
            MySettings.UserSettings.Item(String.Format("{0}.Visible", col.Name)) = col.Visible
        Next
    End Sub

    ''' <summary>
    ''' 表示しているカラムのプロパティを復元する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DGV_LoadColumnProp()
        Dim val As Object

        For Each col As DataGridViewColumn In Tw01DataGridView.Columns
            ' A missing key leaves the designer value in place; stored values are converted
            ' implicitly to the property type.
            val = MySettings.UserSettings.Item(String.Format("{0}.Width", col.Name))
            If Not val Is Nothing Then col.Width = val

            val = MySettings.UserSettings.Item(String.Format("{0}.DisplayIndex", col.Name))
            If Not val Is Nothing Then col.DisplayIndex = val

            val = MySettings.UserSettings.Item(String.Format("{0}.Visible", col.Name))
            If Not val Is Nothing Then col.Visible = val
        Next

        ' After the layout is restored, the Geturei column is right-aligned with two decimals, so
        ' 3.14159 is shown as 3.14.
        Dim style As New DataGridViewCellStyle
        style.Alignment = DataGridViewContentAlignment.MiddleRight
        style.Format = "N2"

        GetureiDataGridViewTextBoxColumn.DefaultCellStyle = style
    End Sub

    Private Sub TEST1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Settings must be deserialized before DGV_LoadColumnProp reads them.
        MySettings.Deserialize_AppSettings()
        MySettings.Deserialize_UserSettings()
        Me.DGV_LoadColumnProp()
    End Sub

    Private Sub TEST1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The layout is copied into the user settings first, so the serialized settings include
        ' it.
        Me.DGV_SaveColumnProp()
        MySettings.Serialize_UserSettings()
    End Sub

    Private Sub DGV_CellFormatting_Dispatcher(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles Tw01DataGridView.CellFormatting
        ' An index of -1 means a column header or row header cell, which the per-column handlers
        ' do not handle.
        If e.RowIndex = -1 Or e.ColumnIndex = -1 Then Exit Sub

        Select Case Tw01DataGridView.Columns(e.ColumnIndex).Name
            Case Me.SekkimDataGridViewTextBoxColumn.Name
                DGV_CellFormatting_sekkiColumn(e)
        End Select

    End Sub

    Private Sub DGV_CellPainting_Dispatcher(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles Tw01DataGridView.CellPainting
        If e.RowIndex = -1 Or e.ColumnIndex = -1 Then Exit Sub

        Select Case Tw01DataGridView.Columns(e.ColumnIndex).Name
            Case Me.sakubouiColumn.Name
                DGV_CellPainting_sakubouiColumn(e)
        End Select

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Date.TryParse uses the current culture, and on failure the box with the bad text gets
        ' focus.
        Dim dtFrm As Date, dtTo As Date

        '指定日付が有効か検査
        If Date.TryParse(ToolStripTextBox1.Text, dtFrm) = False Then
            MsgBox("日付形式エラー")
            ToolStripTextBox1.Focus()
            Exit Sub
        End If

        If Date.TryParse(ToolStripTextBox2.Text, dtTo) = False Then
            MsgBox("日付形式エラー")
            ToolStripTextBox2.Focus()
            Exit Sub
        End If

        'パラメータチェック
        If dtFrm > dtTo Then
            ' Only a from date later than the to date is rejected, so equal dates pass as a
            ' one-day range.
            MsgBox("日付範囲エラー")
            ToolStripTextBox1.Focus()
            Exit Sub
        End If


        proc_make_tw01(dtFrm, dtTo)

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim dtFrm As Date, dtTo As Date

        '指定日付が有効か検査
        If Date.TryParse(ToolStripTextBox1.Text, dtFrm) = False Then
            MsgBox("日付形式エラー")
            ToolStripTextBox1.Focus()
            Exit Sub
        End If

        If Date.TryParse(ToolStripTextBox2.Text, dtTo) = False Then
            MsgBox("日付形式エラー")
            ToolStripTextBox2.Focus()
            Exit Sub
        End If

        'パラメータチェック
        If dtFrm > dtTo Then
            MsgBox("日付範囲エラー")
            ToolStripTextBox1.Focus()
            Exit Sub
        End If

        ' proc_make_Moon is given no dates; it reads and checks both text boxes again itself.
        proc_make_Moon()

    End Sub

    Private Sub proc_make_Moon()

        Dim dtFrm As Date, dtTo As Date

        '指定日付が有効か検査
        If Date.TryParse(ToolStripTextBox1.Text, dtFrm) = False Then
            MsgBox("日付形式エラー")
            ToolStripTextBox1.Focus()
            Exit Sub
        End If

        If Date.TryParse(ToolStripTextBox2.Text, dtTo) = False Then
            MsgBox("日付形式エラー")
            ToolStripTextBox2.Focus()
            Exit Sub
        End If

        'パラメータチェック
        If dtFrm > dtTo Then
            MsgBox("日付範囲エラー")
            ToolStripTextBox1.Focus()
            Exit Sub
        End If


        ' An empty list is passed with the date range to Moon.LoadByPerlScripts, and the same list
        ' is then passed to Moon.Serialize.
        Dim aList As New List(Of Moon)
        Moon.LoadByPerlScripts(dtFrm, dtTo, aList)
        Moon.Serialize(aList)
        ' The completion message is shown after both calls return without an exception.
        MsgBox("終了しました")

    End Sub


End Class
