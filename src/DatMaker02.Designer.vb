<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatMaker02
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.dgvSpot01 = New System.Windows.Forms.DataGridView
        Me.AltitudeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.URLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrefectureNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrecchDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KanaNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LatitudeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BlockchDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObservatoryStringDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LongitudeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObservatoryEnumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObservatoryURLStringDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsSpot01 = New System.Windows.Forms.BindingSource(Me.components)
        Me.tsSpot01 = New System.Windows.Forms.ToolStrip
        Me.tsbtnSpot01_01 = New System.Windows.Forms.ToolStripButton
        Me.tsbtnSpot01_02 = New System.Windows.Forms.ToolStripButton
        Me.tsbtnSpot01_03 = New System.Windows.Forms.ToolStripButton
        Me.tsbtnSpot01_04 = New System.Windows.Forms.ToolStripButton
        Me.dgvSpot02 = New System.Windows.Forms.DataGridView
        Me.AltitudeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.URLDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrefectureNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrecchDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KanaNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LatitudeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BlockchDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObservatoryStringDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LongitudeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObservatoryEnumDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObservatoryURLStringDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsSpot02 = New System.Windows.Forms.BindingSource(Me.components)
        Me.tsSpot02 = New System.Windows.Forms.ToolStrip
        Me.tsbtnSpot02_01 = New System.Windows.Forms.ToolStripButton
        Me.tsbtnSpot02_02 = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dgvSpot01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSpot01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsSpot01.SuspendLayout()
        CType(Me.dgvSpot02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSpot02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsSpot02.SuspendLayout()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgvSpot01)
        Me.SplitContainer1.Panel1.Controls.Add(Me.tsSpot01)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgvSpot02)
        Me.SplitContainer1.Panel2.Controls.Add(Me.tsSpot02)
        Me.SplitContainer1.Size = New System.Drawing.Size(792, 551)
        Me.SplitContainer1.SplitterDistance = 464
        Me.SplitContainer1.TabIndex = 0
        '
        'dgvSpot01
        '
        Me.dgvSpot01.AllowUserToAddRows = False
        Me.dgvSpot01.AutoGenerateColumns = False
        Me.dgvSpot01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSpot01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AltitudeDataGridViewTextBoxColumn, Me.CodeDataGridViewTextBoxColumn, Me.URLDataGridViewTextBoxColumn, Me.PrefectureNameDataGridViewTextBoxColumn, Me.PrecchDataGridViewTextBoxColumn, Me.KanaNameDataGridViewTextBoxColumn, Me.LatitudeDataGridViewTextBoxColumn, Me.BlockchDataGridViewTextBoxColumn, Me.ObservatoryStringDataGridViewTextBoxColumn, Me.LongitudeDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.ObservatoryEnumDataGridViewTextBoxColumn, Me.ObservatoryURLStringDataGridViewTextBoxColumn})
        Me.dgvSpot01.DataSource = Me.bsSpot01
        Me.dgvSpot01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSpot01.Location = New System.Drawing.Point(0, 25)
        Me.dgvSpot01.Name = "dgvSpot01"
        Me.dgvSpot01.RowTemplate.Height = 21
        Me.dgvSpot01.Size = New System.Drawing.Size(464, 526)
        Me.dgvSpot01.TabIndex = 4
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
        'URLDataGridViewTextBoxColumn
        '
        Me.URLDataGridViewTextBoxColumn.DataPropertyName = "URL"
        Me.URLDataGridViewTextBoxColumn.HeaderText = "URL"
        Me.URLDataGridViewTextBoxColumn.Name = "URLDataGridViewTextBoxColumn"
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
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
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
        'tsSpot01
        '
        Me.tsSpot01.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbtnSpot01_01, Me.tsbtnSpot01_02, Me.tsbtnSpot01_03, Me.tsbtnSpot01_04})
        Me.tsSpot01.Location = New System.Drawing.Point(0, 0)
        Me.tsSpot01.Name = "tsSpot01"
        Me.tsSpot01.Size = New System.Drawing.Size(464, 25)
        Me.tsSpot01.TabIndex = 0
        Me.tsSpot01.Text = "ToolStrip1"
        '
        'tsbtnSpot01_01
        '
        Me.tsbtnSpot01_01.Image = My.Resources.Resources.arrow_right
        Me.tsbtnSpot01_01.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnSpot01_01.Name = "tsbtnSpot01_01"
        Me.tsbtnSpot01_01.Size = New System.Drawing.Size(79, 22)
        Me.tsbtnSpot01_01.Text = "HTML解析"
        '
        'tsbtnSpot01_02
        '
        Me.tsbtnSpot01_02.Image = My.Resources.Resources.disk
        Me.tsbtnSpot01_02.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnSpot01_02.Name = "tsbtnSpot01_02"
        Me.tsbtnSpot01_02.Size = New System.Drawing.Size(78, 22)
        Me.tsbtnSpot01_02.Text = "シリアライズ"
        '
        'tsbtnSpot01_03
        '
        Me.tsbtnSpot01_03.Image = My.Resources.Resources.disk
        Me.tsbtnSpot01_03.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnSpot01_03.Name = "tsbtnSpot01_03"
        Me.tsbtnSpot01_03.Size = New System.Drawing.Size(160, 22)
        Me.tsbtnSpot01_03.Text = "Simple（配布用）シリアライズ"
        '
        'tsbtnSpot01_04
        '
        Me.tsbtnSpot01_04.Image = My.Resources.Resources.arrow_down
        Me.tsbtnSpot01_04.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnSpot01_04.Name = "tsbtnSpot01_04"
        Me.tsbtnSpot01_04.Size = New System.Drawing.Size(113, 22)
        Me.tsbtnSpot01_04.Text = "ここにデシリアライズ"
        '
        'dgvSpot02
        '
        Me.dgvSpot02.AutoGenerateColumns = False
        Me.dgvSpot02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSpot02.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AltitudeDataGridViewTextBoxColumn1, Me.CodeDataGridViewTextBoxColumn1, Me.URLDataGridViewTextBoxColumn1, Me.PrefectureNameDataGridViewTextBoxColumn1, Me.PrecchDataGridViewTextBoxColumn1, Me.KanaNameDataGridViewTextBoxColumn1, Me.LatitudeDataGridViewTextBoxColumn1, Me.BlockchDataGridViewTextBoxColumn1, Me.ObservatoryStringDataGridViewTextBoxColumn1, Me.LongitudeDataGridViewTextBoxColumn1, Me.NameDataGridViewTextBoxColumn1, Me.ObservatoryEnumDataGridViewTextBoxColumn1, Me.ObservatoryURLStringDataGridViewTextBoxColumn1})
        Me.dgvSpot02.DataSource = Me.bsSpot02
        Me.dgvSpot02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSpot02.Location = New System.Drawing.Point(0, 25)
        Me.dgvSpot02.Name = "dgvSpot02"
        Me.dgvSpot02.RowTemplate.Height = 21
        Me.dgvSpot02.Size = New System.Drawing.Size(324, 526)
        Me.dgvSpot02.TabIndex = 5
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
        'URLDataGridViewTextBoxColumn1
        '
        Me.URLDataGridViewTextBoxColumn1.DataPropertyName = "URL"
        Me.URLDataGridViewTextBoxColumn1.HeaderText = "URL"
        Me.URLDataGridViewTextBoxColumn1.Name = "URLDataGridViewTextBoxColumn1"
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
        'NameDataGridViewTextBoxColumn1
        '
        Me.NameDataGridViewTextBoxColumn1.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn1.Name = "NameDataGridViewTextBoxColumn1"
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
        Me.tsSpot02.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbtnSpot02_01, Me.tsbtnSpot02_02})
        Me.tsSpot02.Location = New System.Drawing.Point(0, 0)
        Me.tsSpot02.Name = "tsSpot02"
        Me.tsSpot02.Size = New System.Drawing.Size(324, 25)
        Me.tsSpot02.TabIndex = 0
        Me.tsSpot02.Text = "ToolStrip2"
        '
        'tsbtnSpot02_01
        '
        Me.tsbtnSpot02_01.Image = My.Resources.Resources.disk
        Me.tsbtnSpot02_01.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnSpot02_01.Name = "tsbtnSpot02_01"
        Me.tsbtnSpot02_01.Size = New System.Drawing.Size(88, 22)
        Me.tsbtnSpot02_01.Text = "デシリアライズ"
        '
        'tsbtnSpot02_02
        '
        Me.tsbtnSpot02_02.Image = My.Resources.Resources.disk
        Me.tsbtnSpot02_02.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnSpot02_02.Name = "tsbtnSpot02_02"
        Me.tsbtnSpot02_02.Size = New System.Drawing.Size(170, 22)
        Me.tsbtnSpot02_02.Text = "Simple（配布用）デシリアライズ"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1})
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
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(59, 17)
        Me.ToolStripStatusLabel1.Text = "sfc count: "
        '
        'DatMaker02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 573)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "DatMaker02"
        Me.Text = "DatMaker02"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dgvSpot01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSpot01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsSpot01.ResumeLayout(False)
        Me.tsSpot01.PerformLayout()
        CType(Me.dgvSpot02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSpot02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsSpot02.ResumeLayout(False)
        Me.tsSpot02.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents tsSpot01 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbtnSpot01_01 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnSpot01_02 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSpot02 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbtnSpot02_01 As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvSpot01 As System.Windows.Forms.DataGridView
    Friend WithEvents AltitudeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BlocknoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents URLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrefectureNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KanaNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LatitudeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BlockchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservatoryStringDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LongitudeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservatoryEnumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservatoryURLStringDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsSpot01 As System.Windows.Forms.BindingSource
    Friend WithEvents dgvSpot02 As System.Windows.Forms.DataGridView
    Friend WithEvents bsSpot02 As System.Windows.Forms.BindingSource
    Friend WithEvents AltitudeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BlocknoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents URLDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrefectureNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecchDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KanaNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecnoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LatitudeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BlockchDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservatoryStringDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LongitudeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservatoryEnumDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservatoryURLStringDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents tsbtnSpot01_03 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnSpot02_02 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnSpot01_04 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
End Class
