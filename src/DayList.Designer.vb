<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Daylist
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドして、コンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DefaultCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim HolidayDataGridViewTextBoxColumn_DefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DefaultCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DefaultCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DefaultCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DefaultCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DefaultCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DefaultCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DefaultCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Daylist))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbtnPrev = New System.Windows.Forms.ToolStripButton
        Me.tsbtnNext = New System.Windows.Forms.ToolStripButton
        Me.tsbtnFind = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbtnCalendar = New System.Windows.Forms.ToolStripButton
        Me.tsbtnDaylist = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbtnSettings = New System.Windows.Forms.ToolStripDropDownButton
        Me.設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.このソフトについてToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tslblSpot = New System.Windows.Forms.ToolStripLabel
        Me.tslblDate = New System.Windows.Forms.ToolStripLabel
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MainTblDataTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YmdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DayOfWeekDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HolidayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HolidayFlagDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.RokuyouDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SekkiNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SekkiFlagDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.MaxTemperatureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MinTemperatureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AvgTemperatureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrecipitationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SunRiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SunSetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MoonAgeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MoonImageColumn = New System.Windows.Forms.DataGridViewImageColumn
        Me.MoonPhaseEnumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MoonPhaseNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KyurekiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.YohouDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PercentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.keyDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.MainTblDataTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YmdDataGridViewTextBoxColumn, Me.DayOfWeekDataGridViewTextBoxColumn, Me.HolidayDataGridViewTextBoxColumn, Me.HolidayFlagDataGridViewCheckBoxColumn, Me.RokuyouDataGridViewTextBoxColumn, Me.SekkiNameDataGridViewTextBoxColumn, Me.SekkiFlagDataGridViewCheckBoxColumn, Me.MaxTemperatureDataGridViewTextBoxColumn, Me.MinTemperatureDataGridViewTextBoxColumn, Me.AvgTemperatureDataGridViewTextBoxColumn, Me.PrecipitationDataGridViewTextBoxColumn, Me.SunRiseDataGridViewTextBoxColumn, Me.SunSetDataGridViewTextBoxColumn, Me.MoonAgeDataGridViewTextBoxColumn, Me.MoonImageColumn, Me.MoonPhaseEnumColumn, Me.MoonPhaseNameDataGridViewTextBoxColumn, Me.KyurekiDataGridViewTextBoxColumn, Me.YohouDataGridViewTextBoxColumn, Me.PercentDataGridViewTextBoxColumn, Me.keyDateColumn})
        DefaultCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DefaultCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DefaultCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DefaultCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DefaultCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DefaultCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DefaultCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DefaultCellStyle8
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 25)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        HolidayDataGridViewTextBoxColumn_DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        HolidayDataGridViewTextBoxColumn_DefaultCellStyle.BackColor = System.Drawing.SystemColors.Control
        HolidayDataGridViewTextBoxColumn_DefaultCellStyle.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        HolidayDataGridViewTextBoxColumn_DefaultCellStyle.ForeColor = System.Drawing.SystemColors.WindowText
        HolidayDataGridViewTextBoxColumn_DefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        HolidayDataGridViewTextBoxColumn_DefaultCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        HolidayDataGridViewTextBoxColumn_DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = HolidayDataGridViewTextBoxColumn_DefaultCellStyle
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(792, 548)
        Me.DataGridView1.TabIndex = 1
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbtnPrev, Me.tsbtnNext, Me.tsbtnFind, Me.ToolStripSeparator1, Me.tsbtnCalendar, Me.tsbtnDaylist, Me.ToolStripSeparator2, Me.tsbtnSettings, Me.tslblSpot, Me.tslblDate})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(792, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbtnPrev
        '
        Me.tsbtnPrev.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnPrev.Image = My.Resources.Resources.arrow_left
        Me.tsbtnPrev.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnPrev.Name = "tsbtnPrev"
        Me.tsbtnPrev.Size = New System.Drawing.Size(23, 22)
        Me.tsbtnPrev.Text = "前月"
        '
        'tsbtnNext
        '
        Me.tsbtnNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnNext.Image = My.Resources.Resources.arrow_right
        Me.tsbtnNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnNext.Name = "tsbtnNext"
        Me.tsbtnNext.Size = New System.Drawing.Size(23, 22)
        Me.tsbtnNext.Text = "次月"
        '
        'tsbtnFind
        '
        Me.tsbtnFind.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnFind.Image = My.Resources.Resources.find
        Me.tsbtnFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnFind.Name = "tsbtnFind"
        Me.tsbtnFind.Size = New System.Drawing.Size(23, 22)
        Me.tsbtnFind.Text = "ジャンプ"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbtnCalendar
        '
        Me.tsbtnCalendar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnCalendar.Image = My.Resources.Resources.calendar
        Me.tsbtnCalendar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnCalendar.Name = "tsbtnCalendar"
        Me.tsbtnCalendar.Size = New System.Drawing.Size(23, 22)
        Me.tsbtnCalendar.Text = "カレンダー形式"
        '
        'tsbtnDaylist
        '
        Me.tsbtnDaylist.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnDaylist.Enabled = False
        Me.tsbtnDaylist.Image = My.Resources.Resources.script
        Me.tsbtnDaylist.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnDaylist.Name = "tsbtnDaylist"
        Me.tsbtnDaylist.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbtnSettings
        '
        Me.tsbtnSettings.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnSettings.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.設定ToolStripMenuItem, Me.このソフトについてToolStripMenuItem, Me.終了ToolStripMenuItem})
        Me.tsbtnSettings.Image = My.Resources.Resources.cog
        Me.tsbtnSettings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnSettings.Name = "tsbtnSettings"
        Me.tsbtnSettings.Size = New System.Drawing.Size(29, 22)
        Me.tsbtnSettings.Text = "設定"
        '
        '設定ToolStripMenuItem
        '
        Me.設定ToolStripMenuItem.Name = "設定ToolStripMenuItem"
        Me.設定ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.設定ToolStripMenuItem.Text = "設定"
        '
        'このソフトについてToolStripMenuItem
        '
        Me.このソフトについてToolStripMenuItem.Name = "このソフトについてToolStripMenuItem"
        Me.このソフトについてToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.このソフトについてToolStripMenuItem.Text = "このソフトについて"
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.終了ToolStripMenuItem.Text = "終了"
        '
        'tslblSpot
        '
        Me.tslblSpot.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tslblSpot.Name = "tslblSpot"
        Me.tslblSpot.Size = New System.Drawing.Size(37, 22)
        Me.tslblSpot.Text = "[東京]"
        '
        'tslblDate
        '
        Me.tslblDate.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tslblDate.Name = "tslblDate"
        Me.tslblDate.Size = New System.Drawing.Size(131, 22)
        Me.tslblDate.Text = "yyyy/MM/dd（前後nヶ月)"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'MainTblDataTableBindingSource
        '
        Me.MainTblDataTableBindingSource.DataSource = GetType(GarteVioDataSet.mainTblDataTable)
        '
        'YmdDataGridViewTextBoxColumn
        '
        Me.YmdDataGridViewTextBoxColumn.DataPropertyName = "ymd"
        DefaultCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YmdDataGridViewTextBoxColumn.DefaultCellStyle = DefaultCellStyle2
        Me.YmdDataGridViewTextBoxColumn.Frozen = True
        Me.YmdDataGridViewTextBoxColumn.HeaderText = "年月日"
        Me.YmdDataGridViewTextBoxColumn.Name = "YmdDataGridViewTextBoxColumn"
        Me.YmdDataGridViewTextBoxColumn.ReadOnly = True
        Me.YmdDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DayOfWeekDataGridViewTextBoxColumn
        '
        Me.DayOfWeekDataGridViewTextBoxColumn.DataPropertyName = "dayOfWeek"
        Me.DayOfWeekDataGridViewTextBoxColumn.HeaderText = "dayOfWeek"
        Me.DayOfWeekDataGridViewTextBoxColumn.Name = "DayOfWeekDataGridViewTextBoxColumn"
        Me.DayOfWeekDataGridViewTextBoxColumn.ReadOnly = True
        Me.DayOfWeekDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DayOfWeekDataGridViewTextBoxColumn.Visible = False
        '
        'HolidayDataGridViewTextBoxColumn
        '
        Me.HolidayDataGridViewTextBoxColumn.DataPropertyName = "holiday"
        DefaultCellStyle3.ForeColor = System.Drawing.Color.Red
        Me.HolidayDataGridViewTextBoxColumn.DefaultCellStyle = DefaultCellStyle3
        Me.HolidayDataGridViewTextBoxColumn.HeaderText = "国民の祝日"
        Me.HolidayDataGridViewTextBoxColumn.Name = "HolidayDataGridViewTextBoxColumn"
        Me.HolidayDataGridViewTextBoxColumn.ReadOnly = True
        Me.HolidayDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'HolidayFlagDataGridViewCheckBoxColumn
        '
        Me.HolidayFlagDataGridViewCheckBoxColumn.DataPropertyName = "holidayFlag"
        Me.HolidayFlagDataGridViewCheckBoxColumn.HeaderText = "holidayFlag"
        Me.HolidayFlagDataGridViewCheckBoxColumn.Name = "HolidayFlagDataGridViewCheckBoxColumn"
        Me.HolidayFlagDataGridViewCheckBoxColumn.ReadOnly = True
        Me.HolidayFlagDataGridViewCheckBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.HolidayFlagDataGridViewCheckBoxColumn.Visible = False
        '
        'RokuyouDataGridViewTextBoxColumn
        '
        Me.RokuyouDataGridViewTextBoxColumn.DataPropertyName = "rokuyou"
        Me.RokuyouDataGridViewTextBoxColumn.HeaderText = "六曜"
        Me.RokuyouDataGridViewTextBoxColumn.Name = "RokuyouDataGridViewTextBoxColumn"
        Me.RokuyouDataGridViewTextBoxColumn.ReadOnly = True
        Me.RokuyouDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RokuyouDataGridViewTextBoxColumn.Width = 40
        '
        'SekkiNameDataGridViewTextBoxColumn
        '
        Me.SekkiNameDataGridViewTextBoxColumn.DataPropertyName = "sekkiName"
        Me.SekkiNameDataGridViewTextBoxColumn.HeaderText = "節気"
        Me.SekkiNameDataGridViewTextBoxColumn.Name = "SekkiNameDataGridViewTextBoxColumn"
        Me.SekkiNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.SekkiNameDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SekkiNameDataGridViewTextBoxColumn.Width = 40
        '
        'SekkiFlagDataGridViewCheckBoxColumn
        '
        Me.SekkiFlagDataGridViewCheckBoxColumn.DataPropertyName = "sekkiFlag"
        Me.SekkiFlagDataGridViewCheckBoxColumn.HeaderText = "sekkiFlag"
        Me.SekkiFlagDataGridViewCheckBoxColumn.Name = "SekkiFlagDataGridViewCheckBoxColumn"
        Me.SekkiFlagDataGridViewCheckBoxColumn.ReadOnly = True
        Me.SekkiFlagDataGridViewCheckBoxColumn.Visible = False
        '
        'MaxTemperatureDataGridViewTextBoxColumn
        '
        Me.MaxTemperatureDataGridViewTextBoxColumn.DataPropertyName = "maxTemperature"
        DefaultCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DefaultCellStyle4.Format = "#.0'℃'"
        DefaultCellStyle4.NullValue = Nothing
        Me.MaxTemperatureDataGridViewTextBoxColumn.DefaultCellStyle = DefaultCellStyle4
        Me.MaxTemperatureDataGridViewTextBoxColumn.HeaderText = "最高気温"
        Me.MaxTemperatureDataGridViewTextBoxColumn.Name = "MaxTemperatureDataGridViewTextBoxColumn"
        Me.MaxTemperatureDataGridViewTextBoxColumn.ReadOnly = True
        Me.MaxTemperatureDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MaxTemperatureDataGridViewTextBoxColumn.Width = 60
        '
        'MinTemperatureDataGridViewTextBoxColumn
        '
        Me.MinTemperatureDataGridViewTextBoxColumn.DataPropertyName = "minTemperature"
        DefaultCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DefaultCellStyle5.Format = "#.0'℃'"
        DefaultCellStyle5.NullValue = Nothing
        Me.MinTemperatureDataGridViewTextBoxColumn.DefaultCellStyle = DefaultCellStyle5
        Me.MinTemperatureDataGridViewTextBoxColumn.HeaderText = "最低気温"
        Me.MinTemperatureDataGridViewTextBoxColumn.Name = "MinTemperatureDataGridViewTextBoxColumn"
        Me.MinTemperatureDataGridViewTextBoxColumn.ReadOnly = True
        Me.MinTemperatureDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MinTemperatureDataGridViewTextBoxColumn.Width = 60
        '
        'AvgTemperatureDataGridViewTextBoxColumn
        '
        Me.AvgTemperatureDataGridViewTextBoxColumn.DataPropertyName = "avgTemperature"
        DefaultCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DefaultCellStyle7.Format = "#.0'℃'"
        DefaultCellStyle7.NullValue = Nothing
        Me.AvgTemperatureDataGridViewTextBoxColumn.DefaultCellStyle = DefaultCellStyle7
        Me.AvgTemperatureDataGridViewTextBoxColumn.HeaderText = "平均気温"
        Me.AvgTemperatureDataGridViewTextBoxColumn.Name = "AvgTemperatureDataGridViewTextBoxColumn"
        Me.AvgTemperatureDataGridViewTextBoxColumn.ReadOnly = True
        Me.AvgTemperatureDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AvgTemperatureDataGridViewTextBoxColumn.Width = 60
        '
        'PrecipitationDataGridViewTextBoxColumn
        '
        Me.PrecipitationDataGridViewTextBoxColumn.DataPropertyName = "precipitation"
        DefaultCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DefaultCellStyle6.Format = "#.0'mm'"
        DefaultCellStyle6.NullValue = Nothing
        Me.PrecipitationDataGridViewTextBoxColumn.DefaultCellStyle = DefaultCellStyle6
        Me.PrecipitationDataGridViewTextBoxColumn.HeaderText = "降水量"
        Me.PrecipitationDataGridViewTextBoxColumn.Name = "PrecipitationDataGridViewTextBoxColumn"
        Me.PrecipitationDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrecipitationDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PrecipitationDataGridViewTextBoxColumn.Width = 50
        '
        'SunRiseDataGridViewTextBoxColumn
        '
        Me.SunRiseDataGridViewTextBoxColumn.DataPropertyName = "sunRise"
        Me.SunRiseDataGridViewTextBoxColumn.HeaderText = "日の出"
        Me.SunRiseDataGridViewTextBoxColumn.Name = "SunRiseDataGridViewTextBoxColumn"
        Me.SunRiseDataGridViewTextBoxColumn.ReadOnly = True
        Me.SunRiseDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SunRiseDataGridViewTextBoxColumn.Width = 50
        '
        'SunSetDataGridViewTextBoxColumn
        '
        Me.SunSetDataGridViewTextBoxColumn.DataPropertyName = "sunSet"
        Me.SunSetDataGridViewTextBoxColumn.HeaderText = "日の入"
        Me.SunSetDataGridViewTextBoxColumn.Name = "SunSetDataGridViewTextBoxColumn"
        Me.SunSetDataGridViewTextBoxColumn.ReadOnly = True
        Me.SunSetDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SunSetDataGridViewTextBoxColumn.Width = 50
        '
        'MoonAgeDataGridViewTextBoxColumn
        '
        Me.MoonAgeDataGridViewTextBoxColumn.DataPropertyName = "moonAge"
        Me.MoonAgeDataGridViewTextBoxColumn.HeaderText = "MoonAge"
        Me.MoonAgeDataGridViewTextBoxColumn.Name = "MoonAgeDataGridViewTextBoxColumn"
        Me.MoonAgeDataGridViewTextBoxColumn.ReadOnly = True
        Me.MoonAgeDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MoonAgeDataGridViewTextBoxColumn.Visible = False
        Me.MoonAgeDataGridViewTextBoxColumn.Width = 80
        '
        'MoonImageColumn
        '
        DefaultCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DefaultCellStyle1.NullValue = Nothing
        Me.MoonImageColumn.DefaultCellStyle = DefaultCellStyle1
        Me.MoonImageColumn.HeaderText = "月の満欠"
        Me.MoonImageColumn.Name = "MoonImageColumn"
        Me.MoonImageColumn.ReadOnly = True
        Me.MoonImageColumn.Width = 60
        '
        'MoonPhaseEnumColumn
        '
        Me.MoonPhaseEnumColumn.DataPropertyName = "moonPhaseEnum"
        Me.MoonPhaseEnumColumn.HeaderText = "MoonPhaseEnum"
        Me.MoonPhaseEnumColumn.Name = "MoonPhaseEnumColumn"
        Me.MoonPhaseEnumColumn.ReadOnly = True
        Me.MoonPhaseEnumColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MoonPhaseEnumColumn.Visible = False
        '
        'MoonPhaseNameDataGridViewTextBoxColumn
        '
        Me.MoonPhaseNameDataGridViewTextBoxColumn.DataPropertyName = "moonPhaseName"
        Me.MoonPhaseNameDataGridViewTextBoxColumn.HeaderText = "MoonPhaseName"
        Me.MoonPhaseNameDataGridViewTextBoxColumn.Name = "MoonPhaseNameDataGridViewTextBoxColumn"
        Me.MoonPhaseNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.MoonPhaseNameDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MoonPhaseNameDataGridViewTextBoxColumn.Visible = False
        Me.MoonPhaseNameDataGridViewTextBoxColumn.Width = 40
        '
        'KyurekiDataGridViewTextBoxColumn
        '
        Me.KyurekiDataGridViewTextBoxColumn.DataPropertyName = "kyureki"
        Me.KyurekiDataGridViewTextBoxColumn.HeaderText = "旧暦"
        Me.KyurekiDataGridViewTextBoxColumn.Name = "KyurekiDataGridViewTextBoxColumn"
        Me.KyurekiDataGridViewTextBoxColumn.ReadOnly = True
        Me.KyurekiDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.KyurekiDataGridViewTextBoxColumn.Width = 80
        '
        'YohouDataGridViewTextBoxColumn
        '
        Me.YohouDataGridViewTextBoxColumn.DataPropertyName = "yohou"
        Me.YohouDataGridViewTextBoxColumn.HeaderText = "yohou"
        Me.YohouDataGridViewTextBoxColumn.Name = "YohouDataGridViewTextBoxColumn"
        Me.YohouDataGridViewTextBoxColumn.ReadOnly = True
        Me.YohouDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.YohouDataGridViewTextBoxColumn.Visible = False
        '
        'PercentDataGridViewTextBoxColumn
        '
        Me.PercentDataGridViewTextBoxColumn.DataPropertyName = "percent"
        Me.PercentDataGridViewTextBoxColumn.HeaderText = "percent"
        Me.PercentDataGridViewTextBoxColumn.Name = "PercentDataGridViewTextBoxColumn"
        Me.PercentDataGridViewTextBoxColumn.ReadOnly = True
        Me.PercentDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PercentDataGridViewTextBoxColumn.Visible = False
        '
        'keyDateColumn
        '
        Me.keyDateColumn.DataPropertyName = "keyDate"
        Me.keyDateColumn.HeaderText = "keyDate"
        Me.keyDateColumn.Name = "keyDateColumn"
        Me.keyDateColumn.ReadOnly = True
        Me.keyDateColumn.Visible = False
        '
        'Daylist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 573)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Daylist"
        Me.Text = "Belrezo Calendar"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.MainTblDataTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents MainTblDataTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbtnPrev As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbtnCalendar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnDaylist As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbtnSettings As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents 設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents このソフトについてToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tslblDate As System.Windows.Forms.ToolStripLabel
    Friend WithEvents 終了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tslblSpot As System.Windows.Forms.ToolStripLabel
    Friend WithEvents YmdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DayOfWeekDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HolidayDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HolidayFlagDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RokuyouDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SekkiNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SekkiFlagDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MaxTemperatureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MinTemperatureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AvgTemperatureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecipitationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SunRiseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SunSetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MoonAgeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MoonImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MoonPhaseEnumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MoonPhaseNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KyurekiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YohouDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PercentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents keyDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
