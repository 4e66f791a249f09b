<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainTblViewer
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MainTblDataGridView = New System.Windows.Forms.DataGridView
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.tscmb01 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.tstxtFrom = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.tstxtTo = New System.Windows.Forms.ToolStripTextBox
        Me.tsbtn01 = New System.Windows.Forms.ToolStripButton
        Me.YmdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HolidayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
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
        Me.MoonPhaseNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KyurekiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.YohouDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PercentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MainTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton
        Me.DatMaker01ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DatMaker02ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DatMaker03WeatherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.MainTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.MainTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'MainTblDataGridView
        Me.MainTblDataGridView.AllowUserToAddRows = False
        Me.MainTblDataGridView.AutoGenerateColumns = False
        Me.MainTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YmdDataGridViewTextBoxColumn, Me.HolidayDataGridViewTextBoxColumn, Me.RokuyouDataGridViewTextBoxColumn, Me.SekkiNameDataGridViewTextBoxColumn, Me.SekkiFlagDataGridViewCheckBoxColumn, Me.MaxTemperatureDataGridViewTextBoxColumn, Me.MinTemperatureDataGridViewTextBoxColumn, Me.AvgTemperatureDataGridViewTextBoxColumn, Me.PrecipitationDataGridViewTextBoxColumn, Me.SunRiseDataGridViewTextBoxColumn, Me.SunSetDataGridViewTextBoxColumn, Me.MoonAgeDataGridViewTextBoxColumn, Me.MoonPhaseNameDataGridViewTextBoxColumn, Me.KyurekiDataGridViewTextBoxColumn, Me.YohouDataGridViewTextBoxColumn, Me.PercentDataGridViewTextBoxColumn})
        Me.MainTblDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTblDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.MainTblDataGridView.Name = "MainTblDataGridView"
        Me.MainTblDataGridView.RowTemplate.Height = 21
        Me.MainTblDataGridView.Size = New System.Drawing.Size(792, 548)
        Me.MainTblDataGridView.TabIndex = 1
        'ToolStrip1
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.tscmb01, Me.ToolStripLabel3, Me.tstxtFrom, Me.ToolStripLabel1, Me.tstxtTo, Me.tsbtn01, Me.ToolStripSplitButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(792, 25)
        Me.ToolStrip1.TabIndex = 6
        Me.ToolStrip1.Text = "ToolStrip1"
        'ToolStripLabel2
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripLabel2.Text = "地点"
        'tscmb01
        Me.tscmb01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tscmb01.Name = "tscmb01"
        Me.tscmb01.Size = New System.Drawing.Size(121, 25)
        'ToolStripLabel3
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripLabel3.Text = "日付"
        'tstxtFrom
        Me.tstxtFrom.Name = "tstxtFrom"
        Me.tstxtFrom.Size = New System.Drawing.Size(70, 25)
        Me.tstxtFrom.Text = "2007-1-1"
        'ToolStripLabel1
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(17, 22)
        Me.ToolStripLabel1.Text = "～"
        'tstxtTo
        Me.tstxtTo.Name = "tstxtTo"
        Me.tstxtTo.Size = New System.Drawing.Size(70, 25)
        Me.tstxtTo.Text = "2007-12-31"
        'tsbtn01
        Me.tsbtn01.Image = My.Resources.arrow_undo
        Me.tsbtn01.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtn01.Name = "tsbtn01"
        Me.tsbtn01.Size = New System.Drawing.Size(49, 22)
        Me.tsbtn01.Text = "表示"
        'YmdDataGridViewTextBoxColumn
        Me.YmdDataGridViewTextBoxColumn.DataPropertyName = "ymd"
        Me.YmdDataGridViewTextBoxColumn.HeaderText = "ymd"
        Me.YmdDataGridViewTextBoxColumn.Name = "YmdDataGridViewTextBoxColumn"
        'HolidayDataGridViewTextBoxColumn
        Me.HolidayDataGridViewTextBoxColumn.DataPropertyName = "holiday"
        Me.HolidayDataGridViewTextBoxColumn.HeaderText = "holiday"
        Me.HolidayDataGridViewTextBoxColumn.Name = "HolidayDataGridViewTextBoxColumn"
        'RokuyouDataGridViewTextBoxColumn
        Me.RokuyouDataGridViewTextBoxColumn.DataPropertyName = "rokuyou"
        Me.RokuyouDataGridViewTextBoxColumn.HeaderText = "rokuyou"
        Me.RokuyouDataGridViewTextBoxColumn.Name = "RokuyouDataGridViewTextBoxColumn"
        'SekkiNameDataGridViewTextBoxColumn
        Me.SekkiNameDataGridViewTextBoxColumn.DataPropertyName = "sekkiName"
        Me.SekkiNameDataGridViewTextBoxColumn.HeaderText = "sekkiName"
        Me.SekkiNameDataGridViewTextBoxColumn.Name = "SekkiNameDataGridViewTextBoxColumn"
        'SekkiFlagDataGridViewCheckBoxColumn
        Me.SekkiFlagDataGridViewCheckBoxColumn.DataPropertyName = "sekkiFlag"
        Me.SekkiFlagDataGridViewCheckBoxColumn.HeaderText = "sekkiFlag"
        Me.SekkiFlagDataGridViewCheckBoxColumn.Name = "SekkiFlagDataGridViewCheckBoxColumn"
        'MaxTemperatureDataGridViewTextBoxColumn
        Me.MaxTemperatureDataGridViewTextBoxColumn.DataPropertyName = "maxTemperature"
        Me.MaxTemperatureDataGridViewTextBoxColumn.HeaderText = "maxTemperature"
        Me.MaxTemperatureDataGridViewTextBoxColumn.Name = "MaxTemperatureDataGridViewTextBoxColumn"
        'MinTemperatureDataGridViewTextBoxColumn
        Me.MinTemperatureDataGridViewTextBoxColumn.DataPropertyName = "minTemperature"
        Me.MinTemperatureDataGridViewTextBoxColumn.HeaderText = "minTemperature"
        Me.MinTemperatureDataGridViewTextBoxColumn.Name = "MinTemperatureDataGridViewTextBoxColumn"
        'AvgTemperatureDataGridViewTextBoxColumn
        Me.AvgTemperatureDataGridViewTextBoxColumn.DataPropertyName = "avgTemperature"
        Me.AvgTemperatureDataGridViewTextBoxColumn.HeaderText = "avgTemperature"
        Me.AvgTemperatureDataGridViewTextBoxColumn.Name = "AvgTemperatureDataGridViewTextBoxColumn"
        'PrecipitationDataGridViewTextBoxColumn
        Me.PrecipitationDataGridViewTextBoxColumn.DataPropertyName = "precipitation"
        Me.PrecipitationDataGridViewTextBoxColumn.HeaderText = "precipitation"
        Me.PrecipitationDataGridViewTextBoxColumn.Name = "PrecipitationDataGridViewTextBoxColumn"
        'SunRiseDataGridViewTextBoxColumn
        Me.SunRiseDataGridViewTextBoxColumn.DataPropertyName = "sunRise"
        Me.SunRiseDataGridViewTextBoxColumn.HeaderText = "sunRise"
        Me.SunRiseDataGridViewTextBoxColumn.Name = "SunRiseDataGridViewTextBoxColumn"
        'SunSetDataGridViewTextBoxColumn
        Me.SunSetDataGridViewTextBoxColumn.DataPropertyName = "sunSet"
        Me.SunSetDataGridViewTextBoxColumn.HeaderText = "sunSet"
        Me.SunSetDataGridViewTextBoxColumn.Name = "SunSetDataGridViewTextBoxColumn"
        'MoonAgeDataGridViewTextBoxColumn
        Me.MoonAgeDataGridViewTextBoxColumn.DataPropertyName = "moonAge"
        Me.MoonAgeDataGridViewTextBoxColumn.HeaderText = "moonAge"
        Me.MoonAgeDataGridViewTextBoxColumn.Name = "MoonAgeDataGridViewTextBoxColumn"
        'MoonPhaseNameDataGridViewTextBoxColumn
        Me.MoonPhaseNameDataGridViewTextBoxColumn.DataPropertyName = "moonPhaseName"
        Me.MoonPhaseNameDataGridViewTextBoxColumn.HeaderText = "moonPhaseName"
        Me.MoonPhaseNameDataGridViewTextBoxColumn.Name = "MoonPhaseNameDataGridViewTextBoxColumn"
        'KyurekiDataGridViewTextBoxColumn
        Me.KyurekiDataGridViewTextBoxColumn.DataPropertyName = "kyureki"
        Me.KyurekiDataGridViewTextBoxColumn.HeaderText = "kyureki"
        Me.KyurekiDataGridViewTextBoxColumn.Name = "KyurekiDataGridViewTextBoxColumn"
        'YohouDataGridViewTextBoxColumn
        Me.YohouDataGridViewTextBoxColumn.DataPropertyName = "yohou"
        Me.YohouDataGridViewTextBoxColumn.HeaderText = "yohou"
        Me.YohouDataGridViewTextBoxColumn.Name = "YohouDataGridViewTextBoxColumn"
        'PercentDataGridViewTextBoxColumn
        Me.PercentDataGridViewTextBoxColumn.DataPropertyName = "percent"
        Me.PercentDataGridViewTextBoxColumn.HeaderText = "percent"
        Me.PercentDataGridViewTextBoxColumn.Name = "PercentDataGridViewTextBoxColumn"
        'MainTblBindingSource
        Me.MainTblBindingSource.DataSource = GetType(GarteVioDataSet.mainTblDataTable)
        'ToolStripSplitButton1
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatMaker01ToolStripMenuItem, Me.DatMaker02ToolStripMenuItem, Me.DatMaker03WeatherToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = My.Resources.cog
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripSplitButton1.Text = "DatMaker"
        'DatMaker01ToolStripMenuItem
        Me.DatMaker01ToolStripMenuItem.Name = "DatMaker01ToolStripMenuItem"
        Me.DatMaker01ToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.DatMaker01ToolStripMenuItem.Text = "DatMaker01 - Moon, Holiday, Prefecture"
        'DatMaker02ToolStripMenuItem
        Me.DatMaker02ToolStripMenuItem.Name = "DatMaker02ToolStripMenuItem"
        Me.DatMaker02ToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.DatMaker02ToolStripMenuItem.Text = "DatMaker02 - Spot"
        'DatMaker03WeatherToolStripMenuItem
        Me.DatMaker03WeatherToolStripMenuItem.Name = "DatMaker03WeatherToolStripMenuItem"
        Me.DatMaker03WeatherToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.DatMaker03WeatherToolStripMenuItem.Text = "DatMaker03 - Weather"
        'MainTblViewer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 573)
        Me.Controls.Add(Me.MainTblDataGridView)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "MainTblViewer"
        Me.Text = "MainTblViewer"
        CType(Me.MainTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.MainTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainTblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tstxtFrom As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstxtTo As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbtn01 As System.Windows.Forms.ToolStripButton
    Friend WithEvents YmdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HolidayDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents MoonPhaseNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KyurekiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YohouDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PercentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tscmb01 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents DatMaker01ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatMaker02ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatMaker03WeatherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
