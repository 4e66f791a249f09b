''' <summary>
''' A hidden host form owns the tray icon and its menu, and swaps between the Calendar and Daylist
''' views. On load it restores saved window placement and data settings, builds the shared
''' MyDataSets tables, writes today's summary into the tray text and shows Calendar. The Shared
''' field _CurrentFormName records which view is current, so a double-click on the tray icon brings
''' that view back. proc_ApplicationExit closes any open view, writes the shared placement and data
''' settings back to My.Settings, and ends the application.
''' </summary>
Public Class ControlForm

    ''' <summary>
    ''' Holds the Name of the view last shown. The double-click handler compares it with the
    ''' literals "Calendar" and "Daylist", so a view whose Name differs from these matches neither
    ''' case and nothing is shown.
    ''' </summary>
    Private Shared _CurrentFormName As String

    ''' <summary>
    ''' The placement fields are Shared, so values written through any instance's properties are the
    ''' same ones the Shared proc_ApplicationExit saves.
    ''' </summary>
    Private Shared _CalendarLocation As System.Drawing.Point
    Private Shared _DayListLocation As System.Drawing.Point
    Private Shared _DayListSize As System.Drawing.Size

    ''' <summary>
    ''' This is an instance property over a Shared field, so reading or writing it through any
    ''' ControlForm instance touches the one stored value.
    ''' </summary>
    Public Property CalendarLocation() As System.Drawing.Point
        Get
            Return _CalendarLocation
        End Get
        Set(ByVal value As System.Drawing.Point)
            _CalendarLocation = value
        End Set
    End Property

    Public Property DayListLocation() As System.Drawing.Point
        Get
            Return _DayListLocation
        End Get
        Set(ByVal value As System.Drawing.Point)
            _DayListLocation = value
        End Set
    End Property

    Public Property DayListSize() As System.Drawing.Size
        Get
            Return _DayListSize
        End Get
        Set(ByVal value As System.Drawing.Size)
            _DayListSize = value
        End Set
    End Property

    '----------------------------------------------------------------------------------------------
    'NAME：Form Change
    'DATE：08.01.08
    'PURP：フォームの切り替えほんの少しだけチラつき低くしてみました…
    '----------------------------------------------------------------------------------------------
    Public Shared Sub Change(ByVal p_CurrentForm As Form, _
                            ByVal p_NextForm As Form)
        ' The current view is closed before the next is shown. The name is recorded last, so the
        ' tray double-click reopens the new view.
        p_CurrentForm.Close()
        p_NextForm.Show()
        _CurrentFormName = p_NextForm.Name
    End Sub

    Private Sub ControlForm_Load(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles MyBase.Load
        ' Zero opacity keeps this host form invisible while it stays loaded, so only the tray icon
        ' and the views appear.
        Me.Opacity = 0.0

        ' Placement is restored before any view is shown, so the properties already hold the saved
        ' values when Calendar first opens.
        _CalendarLocation = My.Settings.CalendarLocation
        _DayListLocation = My.Settings.DayListLocation
        _DayListSize = My.Settings.DayListSize

        ' Stored data is loaded before the block name, month range and display month are applied
        ' and the main table is built from them.
        MyDataSets.Deserialize()
        MyDataSets.Make_DataExistSpot()

        MyDataSets.Block_Name = My.Settings.Block_Name
        MyDataSets.MonthsRange = My.Settings.MonthsRange
        MyDataSets.DisplayMonth = Today

        ' When the build fails, the message asks for a date between 1970 and 2030, but loading
        ' carries on. The tray text then shows only the title if today's row is missing.
        If Not MyDataSets.Make_MainTbl(MyDataSets.Block_Name, _
                                      MyDataSets.DisplayMonth, _
                                      0) Then
            MsgBox("1970年～2030年の日付を指定して下さい")
        End If

        Call proc_Update_NotifyIcon()

        ' The name is set before Show, so a tray double-click during startup already targets
        ' Calendar.
        _CurrentFormName = Calendar.Name
        Calendar.Show()

    End Sub

    Public Shared Sub proc_Update_NotifyIcon()
        Dim l_msg As String = "Y's Calendar"
        Dim l_mainTblRow As GarteVioDataSet.mainTblRow
        Dim l_RowsCollection() As DataRow

        ' The filter matches keyDate against today formatted as year/month/day. Details are added
        ' only when exactly one row matches; with zero or several matches the text stays just the
        ' title.
        l_RowsCollection = MyDataSets.MainTbl.Select("keyDate='" & Today.ToString("yyyy/MM/dd") & "'")
        If l_RowsCollection.Length = 1 Then
            l_mainTblRow = CType(l_RowsCollection(0), GarteVioDataSet.mainTblRow)
            l_msg &= vbCrLf & _
                     String.Format("{0} {1}" & vbCrLf, _
                                   l_mainTblRow.ymd, _
                                   l_mainTblRow.rokuyou)
            ' Holiday, solar term and moon phase lines are appended only when the row carries
            ' them, so the text length varies from day to day.
            If Not l_mainTblRow.IsholidayNull Then l_msg &= l_mainTblRow.holiday & vbCrLf
            If l_mainTblRow.sekkiFlag Then l_msg &= l_mainTblRow.sekkiName & vbCrLf
            If l_mainTblRow.moonPhaseEnum <> Moon.MoonPhaseEnum.None Then _
                l_msg &= l_mainTblRow.moonPhaseName & vbCrLf

            ' Temperatures come last in max/min/average order, so they are the first part cut off
            ' by the 63-character limit.
            l_msg &= String.Format("{0}℃/{1}℃/{2}℃（例年）", _
                                   l_mainTblRow.maxTemperature, _
                                   l_mainTblRow.minTemperature, _
                                   l_mainTblRow.avgTemperature)
        End If
        ' A Shared method has no Me, so this goes through the ControlForm default instance, the
        ' one loaded at startup. The tray takes at most 63 characters.
        ControlForm.NotifyIcon1.Text = Strings.Left(l_msg, 63)
        ' The hidden text box keeps the full message that the tray text may truncate.
        ControlForm.txtDummy.Text = l_msg

    End Sub

    Private Sub ControlForm_Shown(ByVal sender As Object, _
                                  ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Focus moves to Calendar once the host is shown, so the transparent host does not keep
        ' the focus.
        Calendar.Focus()

    End Sub

    '----------------------------------------------------------------------------------------------
    'NAME：NotifyIcon1_MouseDoubleClick
    'DATE：08.01.08
    'PURP：トレイメニューのアイコンをダブルクリックした時に最前面に移動する
    '----------------------------------------------------------------------------------------------
    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, _
                                             ByVal e As System.Windows.Forms.MouseEventArgs) _
                                             Handles NotifyIcon1.MouseDoubleClick

        ' Any other value, including an unset one, leaves every window as it is.
        Select Case _CurrentFormName
            Case "Calendar"
                Calendar.Show()
                Calendar.Focus()
                Calendar.Activate()
            Case "Daylist"
                Daylist.Show()
                Daylist.Focus()
                Daylist.Activate()
        End Select

    End Sub

    '----------------------------------------------------------------------------------------------
    'NAME：カレンダー形式で開くToolStripMenuItem_Click
    'DATE：08.01.08
    'PURP：トレイメニューのアイコンを右クリックした時にカレンダー形式で開く
    '----------------------------------------------------------------------------------------------
    Private Sub カレンダー形式で開くToolStripMenuItem_Click(ByVal sender As System.Object, _
                                                             ByVal e As System.EventArgs) _
                                                             Handles カレンダー形式で開くToolStripMenuItem.Click
        ' Daylist is closed before Calendar is shown, so only one view is open at a time.
        If Not Daylist Is Nothing Then Daylist.Close()
        _CurrentFormName = Calendar.Name
        Calendar.Show()

    End Sub

    '----------------------------------------------------------------------------------------------
    'NAME：一覧形式で開くToolStripMenuItem_Click
    'DATE：08.01.08
    'PURP：トレイメニューのアイコンを右クリックした時に一覧形式で開く
    '----------------------------------------------------------------------------------------------
    Private Sub 一覧形式で開くToolStripMenuItem_Click(ByVal sender As System.Object, _
                                                          ByVal e As System.EventArgs) _
                                                          Handles 一覧形式で開くToolStripMenuItem.Click

        ' Mirrors the calendar menu item: Calendar is closed before Daylist is shown and recorded
        ' as current.
        If Not Calendar Is Nothing Then Calendar.Close()
        _CurrentFormName = Daylist.Name
        Daylist.Show()

    End Sub

    '----------------------------------------------------------------------------------------------
    'NAME：終了ToolStripMenuItem_Click
    'DATE：08.01.08
    'PURP：終了
    '----------------------------------------------------------------------------------------------
    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles 終了ToolStripMenuItem.Click

        ' Exit goes through the shared routine, so settings are saved the same way from every
        ' caller.
        proc_ApplicationExit()

    End Sub


    Public Shared Sub proc_ApplicationExit()
        ' The open view is closed first, so that it records its place before the settings are
        ' saved and does not use this form after it is closed.
        If Not Calendar Is Nothing Then Calendar.Close()
        If Not Daylist Is Nothing Then Daylist.Close()
        ' These values are the last ones the views wrote through the placement properties, or the
        ' loaded ones if nothing changed.
        My.Settings.CalendarLocation = _CalendarLocation
        My.Settings.DayListLocation = _DayListLocation
        My.Settings.DayListSize = _DayListSize
        My.Settings.Block_Name = MyDataSets.Block_Name
        My.Settings.MonthsRange = MyDataSets.MonthsRange
        My.Settings.Save()

        ' The icon is hidden before the form closes, so it leaves the tray straight away.
        ControlForm.NotifyIcon1.Visible = False
        ControlForm.Close()
        Application.Exit()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles btnOK.Click
        ' Unlike the exit menu item, this closes only this form and does not save settings through
        ' proc_ApplicationExit.
        Me.Close()
    End Sub

End Class
