<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatMaker03
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.dgvPrefecture = New System.Windows.Forms.DataGridView
        Me.prefBtn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrecnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.URLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsPref = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.dgvSpot01 = New System.Windows.Forms.DataGridView
        Me.spot1Btn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.NameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AltitudeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.URLDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrefectureNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrecchDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KanaNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LatitudeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BlockchDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObservatoryStringDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LongitudeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObservatoryEnumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObservatoryURLStringDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsSpot01 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgvSpot02 = New System.Windows.Forms.DataGridView
        Me.spot2Btn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.NameDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AltitudeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.URLDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrefectureNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrecchDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KanaNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LatitudeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BlockchDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObservatoryStringDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LongitudeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObservatoryEnumDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObservatoryURLStringDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsSpot02 = New System.Windows.Forms.BindingSource(Me.components)
        Me.tsSpot02 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton
        Me.HTTPダウンロード非推奨ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.キャッシュを処理推奨ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.URLをファイルに出力ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.tsbtn_SelectAllSFC = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.dgvWeather01 = New System.Windows.Forms.DataGridView
        Me.SpotCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MaxTemperatureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MinTemperatureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AvgTemperatureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrecipitationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsWeather01 = New System.Windows.Forms.BindingSource(Me.components)
        Me.tsWeather01 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.dgvSpotCounts = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsSpotCounts = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgvWeather02 = New System.Windows.Forms.DataGridView
        Me.SpotCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MaxTemperatureDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MinTemperatureDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AvgTemperatureDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrecipitationDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsWeather02 = New System.Windows.Forms.BindingSource(Me.components)
        Me.tsWeather02 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.dgvPrefecture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPref, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.dgvSpot01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSpot01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSpot02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSpot02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsSpot02.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.dgvWeather01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsWeather01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsWeather01.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.dgvSpotCounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSpotCounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvWeather02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsWeather02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsWeather02.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ToolStrip1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer1.Size = New System.Drawing.Size(792, 551)
        Me.SplitContainer1.SplitterDistance = 422
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.dgvPrefecture)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer2.Size = New System.Drawing.Size(422, 526)
        Me.SplitContainer2.SplitterDistance = 83
        Me.SplitContainer2.TabIndex = 4
        '
        'dgvPrefecture
        '
        Me.dgvPrefecture.AutoGenerateColumns = False
        Me.dgvPrefecture.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPrefecture.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.prefBtn, Me.NameDataGridViewTextBoxColumn, Me.PrecnoDataGridViewTextBoxColumn, Me.URLDataGridViewTextBoxColumn})
        Me.dgvPrefecture.DataSource = Me.bsPref
        Me.dgvPrefecture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPrefecture.Location = New System.Drawing.Point(0, 0)
        Me.dgvPrefecture.Name = "dgvPrefecture"
        Me.dgvPrefecture.RowTemplate.Height = 21
        Me.dgvPrefecture.Size = New System.Drawing.Size(422, 83)
        Me.dgvPrefecture.TabIndex = 2
        '
        'prefBtn
        '
        Me.prefBtn.HeaderText = ""
        Me.prefBtn.Name = "prefBtn"
        Me.prefBtn.Width = 24
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'PrecnoDataGridViewTextBoxColumn
        '
        Me.PrecnoDataGridViewTextBoxColumn.DataPropertyName = "Prec_no"
        Me.PrecnoDataGridViewTextBoxColumn.HeaderText = "Prec_no"
        Me.PrecnoDataGridViewTextBoxColumn.Name = "PrecnoDataGridViewTextBoxColumn"
        '
        'URLDataGridViewTextBoxColumn
        '
        Me.URLDataGridViewTextBoxColumn.DataPropertyName = "URL"
        Me.URLDataGridViewTextBoxColumn.HeaderText = "URL"
        Me.URLDataGridViewTextBoxColumn.Name = "URLDataGridViewTextBoxColumn"
        '
        'bsPref
        '
        Me.bsPref.DataSource = GetType(SolviRia.Prefecture)
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.dgvSpot01)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.dgvSpot02)
        Me.SplitContainer3.Panel2.Controls.Add(Me.tsSpot02)
        Me.SplitContainer3.Size = New System.Drawing.Size(422, 439)
        Me.SplitContainer3.SplitterDistance = 210
        Me.SplitContainer3.TabIndex = 0
        '
        'dgvSpot01
        '
        Me.dgvSpot01.AutoGenerateColumns = False
        Me.dgvSpot01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSpot01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.spot1Btn, Me.NameDataGridViewTextBoxColumn1, Me.AltitudeDataGridViewTextBoxColumn, Me.CodeDataGridViewTextBoxColumn, Me.URLDataGridViewTextBoxColumn1, Me.PrefectureNameDataGridViewTextBoxColumn, Me.PrecchDataGridViewTextBoxColumn, Me.KanaNameDataGridViewTextBoxColumn, Me.LatitudeDataGridViewTextBoxColumn, Me.BlockchDataGridViewTextBoxColumn, Me.ObservatoryStringDataGridViewTextBoxColumn, Me.LongitudeDataGridViewTextBoxColumn, Me.ObservatoryEnumDataGridViewTextBoxColumn, Me.ObservatoryURLStringDataGridViewTextBoxColumn})
        Me.dgvSpot01.DataSource = Me.bsSpot01
        Me.dgvSpot01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSpot01.Location = New System.Drawing.Point(0, 0)
        Me.dgvSpot01.Name = "dgvSpot01"
        Me.dgvSpot01.RowTemplate.Height = 21
        Me.dgvSpot01.Size = New System.Drawing.Size(422, 210)
        Me.dgvSpot01.TabIndex = 1
        '
        'spot1Btn
        '
        Me.spot1Btn.HeaderText = ""
        Me.spot1Btn.Name = "spot1Btn"
        Me.spot1Btn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.spot1Btn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.spot1Btn.Width = 24
        '
        'NameDataGridViewTextBoxColumn1
        '
        Me.NameDataGridViewTextBoxColumn1.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn1.Name = "NameDataGridViewTextBoxColumn1"
        '
        'AltitudeDataGridViewTextBoxColumn
        '
        Me.AltitudeDataGridViewTextBoxColumn.DataPropertyName = "Altitude"
        Me.AltitudeDataGridViewTextBoxColumn.HeaderText = "Altitude"
        Me.AltitudeDataGridViewTextBoxColumn.Name = "AltitudeDataGridViewTextBoxColumn"
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "Code"
        Me.CodeDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        '
        'URLDataGridViewTextBoxColumn1
        '
        Me.URLDataGridViewTextBoxColumn1.DataPropertyName = "URL"
        Me.URLDataGridViewTextBoxColumn1.HeaderText = "URL"
        Me.URLDataGridViewTextBoxColumn1.Name = "URLDataGridViewTextBoxColumn1"
        '
        'PrefectureNameDataGridViewTextBoxColumn
        '
        Me.PrefectureNameDataGridViewTextBoxColumn.DataPropertyName = "PrefectureName"
        Me.PrefectureNameDataGridViewTextBoxColumn.HeaderText = "PrefectureName"
        Me.PrefectureNameDataGridViewTextBoxColumn.Name = "PrefectureNameDataGridViewTextBoxColumn"
        '
        'PrecchDataGridViewTextBoxColumn
        '
        Me.PrecchDataGridViewTextBoxColumn.DataPropertyName = "Prec_ch"
        Me.PrecchDataGridViewTextBoxColumn.HeaderText = "Prec_ch"
        Me.PrecchDataGridViewTextBoxColumn.Name = "PrecchDataGridViewTextBoxColumn"
        Me.PrecchDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KanaNameDataGridViewTextBoxColumn
        '
        Me.KanaNameDataGridViewTextBoxColumn.DataPropertyName = "KanaName"
        Me.KanaNameDataGridViewTextBoxColumn.HeaderText = "KanaName"
        Me.KanaNameDataGridViewTextBoxColumn.Name = "KanaNameDataGridViewTextBoxColumn"
        '
        'LatitudeDataGridViewTextBoxColumn
        '
        Me.LatitudeDataGridViewTextBoxColumn.DataPropertyName = "Latitude"
        Me.LatitudeDataGridViewTextBoxColumn.HeaderText = "Latitude"
        Me.LatitudeDataGridViewTextBoxColumn.Name = "LatitudeDataGridViewTextBoxColumn"
        '
        'BlockchDataGridViewTextBoxColumn
        '
        Me.BlockchDataGridViewTextBoxColumn.DataPropertyName = "Block_ch"
        Me.BlockchDataGridViewTextBoxColumn.HeaderText = "Block_ch"
        Me.BlockchDataGridViewTextBoxColumn.Name = "BlockchDataGridViewTextBoxColumn"
        Me.BlockchDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ObservatoryStringDataGridViewTextBoxColumn
        '
        Me.ObservatoryStringDataGridViewTextBoxColumn.DataPropertyName = "ObservatoryString"
        Me.ObservatoryStringDataGridViewTextBoxColumn.HeaderText = "ObservatoryString"
        Me.ObservatoryStringDataGridViewTextBoxColumn.Name = "ObservatoryStringDataGridViewTextBoxColumn"
        '
        'LongitudeDataGridViewTextBoxColumn
        '
        Me.LongitudeDataGridViewTextBoxColumn.DataPropertyName = "Longitude"
        Me.LongitudeDataGridViewTextBoxColumn.HeaderText = "Longitude"
        Me.LongitudeDataGridViewTextBoxColumn.Name = "LongitudeDataGridViewTextBoxColumn"
        '
        'ObservatoryEnumDataGridViewTextBoxColumn
        '
        Me.ObservatoryEnumDataGridViewTextBoxColumn.DataPropertyName = "ObservatoryEnum"
        Me.ObservatoryEnumDataGridViewTextBoxColumn.HeaderText = "ObservatoryEnum"
        Me.ObservatoryEnumDataGridViewTextBoxColumn.Name = "ObservatoryEnumDataGridViewTextBoxColumn"
        Me.ObservatoryEnumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ObservatoryURLStringDataGridViewTextBoxColumn
        '
        Me.ObservatoryURLStringDataGridViewTextBoxColumn.DataPropertyName = "ObservatoryURLString"
        Me.ObservatoryURLStringDataGridViewTextBoxColumn.HeaderText = "ObservatoryURLString"
        Me.ObservatoryURLStringDataGridViewTextBoxColumn.Name = "ObservatoryURLStringDataGridViewTextBoxColumn"
        Me.ObservatoryURLStringDataGridViewTextBoxColumn.ReadOnly = True
        '
        'bsSpot01
        '
        Me.bsSpot01.DataSource = GetType(SolviRia.Spot)
        '
        'dgvSpot02
        '
        Me.dgvSpot02.AutoGenerateColumns = False
        Me.dgvSpot02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSpot02.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.spot2Btn, Me.NameDataGridViewTextBoxColumn2, Me.AltitudeDataGridViewTextBoxColumn1, Me.CodeDataGridViewTextBoxColumn1, Me.URLDataGridViewTextBoxColumn2, Me.PrefectureNameDataGridViewTextBoxColumn1, Me.PrecchDataGridViewTextBoxColumn1, Me.KanaNameDataGridViewTextBoxColumn1, Me.LatitudeDataGridViewTextBoxColumn1, Me.BlockchDataGridViewTextBoxColumn1, Me.ObservatoryStringDataGridViewTextBoxColumn1, Me.LongitudeDataGridViewTextBoxColumn1, Me.ObservatoryEnumDataGridViewTextBoxColumn1, Me.ObservatoryURLStringDataGridViewTextBoxColumn1})
        Me.dgvSpot02.DataSource = Me.bsSpot02
        Me.dgvSpot02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSpot02.Location = New System.Drawing.Point(0, 25)
        Me.dgvSpot02.Name = "dgvSpot02"
        Me.dgvSpot02.RowTemplate.Height = 21
        Me.dgvSpot02.Size = New System.Drawing.Size(422, 200)
        Me.dgvSpot02.TabIndex = 4
        '
        'spot2Btn
        '
        Me.spot2Btn.HeaderText = ""
        Me.spot2Btn.Name = "spot2Btn"
        Me.spot2Btn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.spot2Btn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.spot2Btn.Width = 24
        '
        'NameDataGridViewTextBoxColumn2
        '
        Me.NameDataGridViewTextBoxColumn2.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn2.Name = "NameDataGridViewTextBoxColumn2"
        '
        'AltitudeDataGridViewTextBoxColumn1
        '
        Me.AltitudeDataGridViewTextBoxColumn1.DataPropertyName = "Altitude"
        Me.AltitudeDataGridViewTextBoxColumn1.HeaderText = "Altitude"
        Me.AltitudeDataGridViewTextBoxColumn1.Name = "AltitudeDataGridViewTextBoxColumn1"
        '
        'CodeDataGridViewTextBoxColumn1
        '
        Me.CodeDataGridViewTextBoxColumn1.DataPropertyName = "Code"
        Me.CodeDataGridViewTextBoxColumn1.HeaderText = "Code"
        Me.CodeDataGridViewTextBoxColumn1.Name = "CodeDataGridViewTextBoxColumn1"
        '
        'URLDataGridViewTextBoxColumn2
        '
        Me.URLDataGridViewTextBoxColumn2.DataPropertyName = "URL"
        Me.URLDataGridViewTextBoxColumn2.HeaderText = "URL"
        Me.URLDataGridViewTextBoxColumn2.Name = "URLDataGridViewTextBoxColumn2"
        '
        'PrefectureNameDataGridViewTextBoxColumn1
        '
        Me.PrefectureNameDataGridViewTextBoxColumn1.DataPropertyName = "PrefectureName"
        Me.PrefectureNameDataGridViewTextBoxColumn1.HeaderText = "PrefectureName"
        Me.PrefectureNameDataGridViewTextBoxColumn1.Name = "PrefectureNameDataGridViewTextBoxColumn1"
        '
        'PrecchDataGridViewTextBoxColumn1
        '
        Me.PrecchDataGridViewTextBoxColumn1.DataPropertyName = "Prec_ch"
        Me.PrecchDataGridViewTextBoxColumn1.HeaderText = "Prec_ch"
        Me.PrecchDataGridViewTextBoxColumn1.Name = "PrecchDataGridViewTextBoxColumn1"
        Me.PrecchDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'KanaNameDataGridViewTextBoxColumn1
        '
        Me.KanaNameDataGridViewTextBoxColumn1.DataPropertyName = "KanaName"
        Me.KanaNameDataGridViewTextBoxColumn1.HeaderText = "KanaName"
        Me.KanaNameDataGridViewTextBoxColumn1.Name = "KanaNameDataGridViewTextBoxColumn1"
        '
        'LatitudeDataGridViewTextBoxColumn1
        '
        Me.LatitudeDataGridViewTextBoxColumn1.DataPropertyName = "Latitude"
        Me.LatitudeDataGridViewTextBoxColumn1.HeaderText = "Latitude"
        Me.LatitudeDataGridViewTextBoxColumn1.Name = "LatitudeDataGridViewTextBoxColumn1"
        '
        'BlockchDataGridViewTextBoxColumn1
        '
        Me.BlockchDataGridViewTextBoxColumn1.DataPropertyName = "Block_ch"
        Me.BlockchDataGridViewTextBoxColumn1.HeaderText = "Block_ch"
        Me.BlockchDataGridViewTextBoxColumn1.Name = "BlockchDataGridViewTextBoxColumn1"
        Me.BlockchDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ObservatoryStringDataGridViewTextBoxColumn1
        '
        Me.ObservatoryStringDataGridViewTextBoxColumn1.DataPropertyName = "ObservatoryString"
        Me.ObservatoryStringDataGridViewTextBoxColumn1.HeaderText = "ObservatoryString"
        Me.ObservatoryStringDataGridViewTextBoxColumn1.Name = "ObservatoryStringDataGridViewTextBoxColumn1"
        '
        'LongitudeDataGridViewTextBoxColumn1
        '
        Me.LongitudeDataGridViewTextBoxColumn1.DataPropertyName = "Longitude"
        Me.LongitudeDataGridViewTextBoxColumn1.HeaderText = "Longitude"
        Me.LongitudeDataGridViewTextBoxColumn1.Name = "LongitudeDataGridViewTextBoxColumn1"
        '
        'ObservatoryEnumDataGridViewTextBoxColumn1
        '
        Me.ObservatoryEnumDataGridViewTextBoxColumn1.DataPropertyName = "ObservatoryEnum"
        Me.ObservatoryEnumDataGridViewTextBoxColumn1.HeaderText = "ObservatoryEnum"
        Me.ObservatoryEnumDataGridViewTextBoxColumn1.Name = "ObservatoryEnumDataGridViewTextBoxColumn1"
        Me.ObservatoryEnumDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ObservatoryURLStringDataGridViewTextBoxColumn1
        '
        Me.ObservatoryURLStringDataGridViewTextBoxColumn1.DataPropertyName = "ObservatoryURLString"
        Me.ObservatoryURLStringDataGridViewTextBoxColumn1.HeaderText = "ObservatoryURLString"
        Me.ObservatoryURLStringDataGridViewTextBoxColumn1.Name = "ObservatoryURLStringDataGridViewTextBoxColumn1"
        Me.ObservatoryURLStringDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'bsSpot02
        '
        Me.bsSpot02.DataSource = GetType(SolviRia.Spot)
        '
        'tsSpot02
        '
        Me.tsSpot02.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton1})
        Me.tsSpot02.Location = New System.Drawing.Point(0, 0)
        Me.tsSpot02.Name = "tsSpot02"
        Me.tsSpot02.Size = New System.Drawing.Size(422, 25)
        Me.tsSpot02.TabIndex = 5
        Me.tsSpot02.Text = "ToolStrip4"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HTTPダウンロード非推奨ToolStripMenuItem, Me.キャッシュを処理推奨ToolStripMenuItem, Me.URLをファイルに出力ToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = My.Resources.Resources.arrow_right
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripSplitButton1.Text = "選択したSpotの処理"
        '
        'HTTPダウンロード非推奨ToolStripMenuItem
        '
        Me.HTTPダウンロード非推奨ToolStripMenuItem.Name = "HTTPダウンロード非推奨ToolStripMenuItem"
        Me.HTTPダウンロード非推奨ToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.HTTPダウンロード非推奨ToolStripMenuItem.Text = "HTTPダウンロード（非推奨）"
        '
        'キャッシュを処理推奨ToolStripMenuItem
        '
        Me.キャッシュを処理推奨ToolStripMenuItem.Name = "キャッシュを処理推奨ToolStripMenuItem"
        Me.キャッシュを処理推奨ToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.キャッシュを処理推奨ToolStripMenuItem.Text = "キャッシュを処理（推奨）"
        '
        'URLをファイルに出力ToolStripMenuItem
        '
        Me.URLをファイルに出力ToolStripMenuItem.Name = "URLをファイルに出力ToolStripMenuItem"
        Me.URLをファイルに出力ToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.URLをファイルに出力ToolStripMenuItem.Text = "URLをファイルに出力"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.tsbtn_SelectAllSFC})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(422, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(109, 22)
        Me.ToolStripLabel1.Text = "取込対象Spotを選択"
        '
        'tsbtn_SelectAllSFC
        '
        Me.tsbtn_SelectAllSFC.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbtn_SelectAllSFC.Image = My.Resources.Resources.arrow_right
        Me.tsbtn_SelectAllSFC.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtn_SelectAllSFC.Name = "tsbtn_SelectAllSFC"
        Me.tsbtn_SelectAllSFC.Size = New System.Drawing.Size(86, 22)
        Me.tsbtn_SelectAllSFC.Text = "sfcを全選択"
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.dgvWeather01)
        Me.SplitContainer4.Panel1.Controls.Add(Me.tsWeather01)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer5)
        Me.SplitContainer4.Panel2.Controls.Add(Me.tsWeather02)
        Me.SplitContainer4.Size = New System.Drawing.Size(366, 551)
        Me.SplitContainer4.SplitterDistance = 204
        Me.SplitContainer4.TabIndex = 0
        '
        'dgvWeather01
        '
        Me.dgvWeather01.AutoGenerateColumns = False
        Me.dgvWeather01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWeather01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SpotCodeDataGridViewTextBoxColumn, Me.DateDataGridViewTextBoxColumn, Me.MaxTemperatureDataGridViewTextBoxColumn, Me.MinTemperatureDataGridViewTextBoxColumn, Me.AvgTemperatureDataGridViewTextBoxColumn, Me.PrecipitationDataGridViewTextBoxColumn})
        Me.dgvWeather01.DataSource = Me.bsWeather01
        Me.dgvWeather01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvWeather01.Location = New System.Drawing.Point(0, 25)
        Me.dgvWeather01.Name = "dgvWeather01"
        Me.dgvWeather01.RowTemplate.Height = 21
        Me.dgvWeather01.Size = New System.Drawing.Size(366, 179)
        Me.dgvWeather01.TabIndex = 1
        '
        'SpotCodeDataGridViewTextBoxColumn
        '
        Me.SpotCodeDataGridViewTextBoxColumn.DataPropertyName = "SpotCode"
        Me.SpotCodeDataGridViewTextBoxColumn.HeaderText = "SpotCode"
        Me.SpotCodeDataGridViewTextBoxColumn.Name = "SpotCodeDataGridViewTextBoxColumn"
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        '
        'MaxTemperatureDataGridViewTextBoxColumn
        '
        Me.MaxTemperatureDataGridViewTextBoxColumn.DataPropertyName = "MaxTemperature"
        Me.MaxTemperatureDataGridViewTextBoxColumn.HeaderText = "MaxTemperature"
        Me.MaxTemperatureDataGridViewTextBoxColumn.Name = "MaxTemperatureDataGridViewTextBoxColumn"
        '
        'MinTemperatureDataGridViewTextBoxColumn
        '
        Me.MinTemperatureDataGridViewTextBoxColumn.DataPropertyName = "MinTemperature"
        Me.MinTemperatureDataGridViewTextBoxColumn.HeaderText = "MinTemperature"
        Me.MinTemperatureDataGridViewTextBoxColumn.Name = "MinTemperatureDataGridViewTextBoxColumn"
        '
        'AvgTemperatureDataGridViewTextBoxColumn
        '
        Me.AvgTemperatureDataGridViewTextBoxColumn.DataPropertyName = "AvgTemperature"
        Me.AvgTemperatureDataGridViewTextBoxColumn.HeaderText = "AvgTemperature"
        Me.AvgTemperatureDataGridViewTextBoxColumn.Name = "AvgTemperatureDataGridViewTextBoxColumn"
        '
        'PrecipitationDataGridViewTextBoxColumn
        '
        Me.PrecipitationDataGridViewTextBoxColumn.DataPropertyName = "Precipitation"
        Me.PrecipitationDataGridViewTextBoxColumn.HeaderText = "Precipitation"
        Me.PrecipitationDataGridViewTextBoxColumn.Name = "PrecipitationDataGridViewTextBoxColumn"
        '
        'bsWeather01
        '
        Me.bsWeather01.DataSource = GetType(SolviRia.Weather)
        '
        'tsWeather01
        '
        Me.tsWeather01.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2})
        Me.tsWeather01.Location = New System.Drawing.Point(0, 0)
        Me.tsWeather01.Name = "tsWeather01"
        Me.tsWeather01.Size = New System.Drawing.Size(366, 25)
        Me.tsWeather01.TabIndex = 2
        Me.tsWeather01.Text = "ToolStrip2"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.arrow_down
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripButton2.Text = "Weatherバッファを正式Weatherに追加"
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.dgvSpotCounts)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.dgvWeather02)
        Me.SplitContainer5.Size = New System.Drawing.Size(366, 318)
        Me.SplitContainer5.SplitterDistance = 166
        Me.SplitContainer5.TabIndex = 5
        '
        'dgvSpotCounts
        '
        Me.dgvSpotCounts.AutoGenerateColumns = False
        Me.dgvSpotCounts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSpotCounts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.dgvSpotCounts.DataSource = Me.bsSpotCounts
        Me.dgvSpotCounts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSpotCounts.Location = New System.Drawing.Point(0, 0)
        Me.dgvSpotCounts.Name = "dgvSpotCounts"
        Me.dgvSpotCounts.RowTemplate.Height = 21
        Me.dgvSpotCounts.Size = New System.Drawing.Size(166, 318)
        Me.dgvSpotCounts.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn4
        '
        Me.NameDataGridViewTextBoxColumn4.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn4.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn4.Name = "NameDataGridViewTextBoxColumn4"
        Me.NameDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Count"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Count"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Block_No"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Block_No"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'bsSpotCounts
        '
        Me.bsSpotCounts.DataSource = GetType(SolviRia.SpotCounter)
        '
        'dgvWeather02
        '
        Me.dgvWeather02.AutoGenerateColumns = False
        Me.dgvWeather02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWeather02.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SpotCodeDataGridViewTextBoxColumn1, Me.DateDataGridViewTextBoxColumn1, Me.MaxTemperatureDataGridViewTextBoxColumn1, Me.MinTemperatureDataGridViewTextBoxColumn1, Me.AvgTemperatureDataGridViewTextBoxColumn1, Me.PrecipitationDataGridViewTextBoxColumn1})
        Me.dgvWeather02.DataSource = Me.bsWeather02
        Me.dgvWeather02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvWeather02.Location = New System.Drawing.Point(0, 0)
        Me.dgvWeather02.Name = "dgvWeather02"
        Me.dgvWeather02.RowTemplate.Height = 21
        Me.dgvWeather02.Size = New System.Drawing.Size(196, 318)
        Me.dgvWeather02.TabIndex = 3
        '
        'SpotCodeDataGridViewTextBoxColumn1
        '
        Me.SpotCodeDataGridViewTextBoxColumn1.DataPropertyName = "SpotCode"
        Me.SpotCodeDataGridViewTextBoxColumn1.HeaderText = "SpotCode"
        Me.SpotCodeDataGridViewTextBoxColumn1.Name = "SpotCodeDataGridViewTextBoxColumn1"
        '
        'DateDataGridViewTextBoxColumn1
        '
        Me.DateDataGridViewTextBoxColumn1.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn1.Name = "DateDataGridViewTextBoxColumn1"
        '
        'MaxTemperatureDataGridViewTextBoxColumn1
        '
        Me.MaxTemperatureDataGridViewTextBoxColumn1.DataPropertyName = "MaxTemperature"
        Me.MaxTemperatureDataGridViewTextBoxColumn1.HeaderText = "MaxTemperature"
        Me.MaxTemperatureDataGridViewTextBoxColumn1.Name = "MaxTemperatureDataGridViewTextBoxColumn1"
        '
        'MinTemperatureDataGridViewTextBoxColumn1
        '
        Me.MinTemperatureDataGridViewTextBoxColumn1.DataPropertyName = "MinTemperature"
        Me.MinTemperatureDataGridViewTextBoxColumn1.HeaderText = "MinTemperature"
        Me.MinTemperatureDataGridViewTextBoxColumn1.Name = "MinTemperatureDataGridViewTextBoxColumn1"
        '
        'AvgTemperatureDataGridViewTextBoxColumn1
        '
        Me.AvgTemperatureDataGridViewTextBoxColumn1.DataPropertyName = "AvgTemperature"
        Me.AvgTemperatureDataGridViewTextBoxColumn1.HeaderText = "AvgTemperature"
        Me.AvgTemperatureDataGridViewTextBoxColumn1.Name = "AvgTemperatureDataGridViewTextBoxColumn1"
        '
        'PrecipitationDataGridViewTextBoxColumn1
        '
        Me.PrecipitationDataGridViewTextBoxColumn1.DataPropertyName = "Precipitation"
        Me.PrecipitationDataGridViewTextBoxColumn1.HeaderText = "Precipitation"
        Me.PrecipitationDataGridViewTextBoxColumn1.Name = "PrecipitationDataGridViewTextBoxColumn1"
        '
        'bsWeather02
        '
        Me.bsWeather02.DataSource = GetType(SolviRia.Weather)
        '
        'tsWeather02
        '
        Me.tsWeather02.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4})
        Me.tsWeather02.Location = New System.Drawing.Point(0, 0)
        Me.tsWeather02.Name = "tsWeather02"
        Me.tsWeather02.Size = New System.Drawing.Size(366, 25)
        Me.tsWeather02.TabIndex = 4
        Me.tsWeather02.Text = "ToolStrip3"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.disk
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(78, 22)
        Me.ToolStripButton3.Text = "シリアライズ"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = My.Resources.Resources.disk
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(88, 22)
        Me.ToolStripButton4.Text = "デシリアライズ"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 551)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(792, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'DatMaker03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 573)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "DatMaker03"
        Me.Text = "DatMaker03"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.dgvPrefecture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPref, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.dgvSpot01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSpot01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSpot02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSpot02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsSpot02.ResumeLayout(False)
        Me.tsSpot02.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.PerformLayout()
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.dgvWeather01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsWeather01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsWeather01.ResumeLayout(False)
        Me.tsWeather01.PerformLayout()
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        CType(Me.dgvSpotCounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSpotCounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvWeather02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsWeather02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsWeather02.ResumeLayout(False)
        Me.tsWeather02.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents dgvPrefecture As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents dgvSpot01 As System.Windows.Forms.DataGridView
    Friend WithEvents bsPref As System.Windows.Forms.BindingSource
    Friend WithEvents BlocknoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecnoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsSpot01 As System.Windows.Forms.BindingSource
    Friend WithEvents dgvSpot02 As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents dgvWeather01 As System.Windows.Forms.DataGridView
    Friend WithEvents bsWeather01 As System.Windows.Forms.BindingSource
    Friend WithEvents dgvWeather02 As System.Windows.Forms.DataGridView
    Friend WithEvents bsSpot02 As System.Windows.Forms.BindingSource
    Friend WithEvents bsWeather02 As System.Windows.Forms.BindingSource
    Friend WithEvents BlocknoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecnoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsSpot02 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsWeather01 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsWeather02 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents dgvSpotCounts As System.Windows.Forms.DataGridView
    Friend WithEvents bsSpotCounts As System.Windows.Forms.BindingSource
    Friend WithEvents NameDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents spot1Btn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents NameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AltitudeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents URLDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrefectureNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KanaNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LatitudeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BlockchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservatoryStringDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LongitudeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservatoryEnumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservatoryURLStringDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents spot2Btn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents NameDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AltitudeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents URLDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrefectureNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecchDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KanaNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LatitudeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BlockchDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservatoryStringDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LongitudeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservatoryEnumDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservatoryURLStringDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prefBtn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents URLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpotCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaxTemperatureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MinTemperatureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AvgTemperatureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecipitationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpotCodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaxTemperatureDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MinTemperatureDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AvgTemperatureDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecipitationDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsbtn_SelectAllSFC As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents HTTPダウンロード非推奨ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents キャッシュを処理推奨ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents URLをファイルに出力ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
