<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main01
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.MySizableMonth1 = New SolviRia.MySizableMonth
        Me.MySizableDate49 = New SolviRia.MySizableDate
        Me.MySizableDate48 = New SolviRia.MySizableDate
        Me.MySizableDate47 = New SolviRia.MySizableDate
        Me.MySizableDate46 = New SolviRia.MySizableDate
        Me.MySizableDate45 = New SolviRia.MySizableDate
        Me.MySizableDate44 = New SolviRia.MySizableDate
        Me.MySizableDate43 = New SolviRia.MySizableDate
        Me.MySizableDate42 = New SolviRia.MySizableDate
        Me.MySizableDate41 = New SolviRia.MySizableDate
        Me.MySizableDate40 = New SolviRia.MySizableDate
        Me.MySizableDate39 = New SolviRia.MySizableDate
        Me.MySizableDate38 = New SolviRia.MySizableDate
        Me.MySizableDate37 = New SolviRia.MySizableDate
        Me.MySizableDate36 = New SolviRia.MySizableDate
        Me.MySizableDate35 = New SolviRia.MySizableDate
        Me.MySizableDate34 = New SolviRia.MySizableDate
        Me.MySizableDate33 = New SolviRia.MySizableDate
        Me.MySizableDate32 = New SolviRia.MySizableDate
        Me.MySizableDate31 = New SolviRia.MySizableDate
        Me.MySizableDate30 = New SolviRia.MySizableDate
        Me.MySizableDate29 = New SolviRia.MySizableDate
        Me.MySizableDate28 = New SolviRia.MySizableDate
        Me.MySizableDate27 = New SolviRia.MySizableDate
        Me.MySizableDate26 = New SolviRia.MySizableDate
        Me.MySizableDate25 = New SolviRia.MySizableDate
        Me.MySizableDate24 = New SolviRia.MySizableDate
        Me.MySizableDate23 = New SolviRia.MySizableDate
        Me.MySizableDate22 = New SolviRia.MySizableDate
        Me.MySizableDate21 = New SolviRia.MySizableDate
        Me.MySizableDate20 = New SolviRia.MySizableDate
        Me.MySizableDate19 = New SolviRia.MySizableDate
        Me.MySizableDate18 = New SolviRia.MySizableDate
        Me.MySizableDate17 = New SolviRia.MySizableDate
        Me.MySizableDate16 = New SolviRia.MySizableDate
        Me.MySizableDate15 = New SolviRia.MySizableDate
        Me.MySizableDate14 = New SolviRia.MySizableDate
        Me.MySizableDate13 = New SolviRia.MySizableDate
        Me.MySizableDate12 = New SolviRia.MySizableDate
        Me.MySizableDate11 = New SolviRia.MySizableDate
        Me.MySizableDate10 = New SolviRia.MySizableDate
        Me.MySizableDate9 = New SolviRia.MySizableDate
        Me.MySizableDate8 = New SolviRia.MySizableDate
        Me.MySizableDate7 = New SolviRia.MySizableDate
        Me.MySizableDate6 = New SolviRia.MySizableDate
        Me.MySizableDate5 = New SolviRia.MySizableDate
        Me.MySizableDate4 = New SolviRia.MySizableDate
        Me.MySizableDate3 = New SolviRia.MySizableDate
        Me.MySizableDate2 = New SolviRia.MySizableDate
        Me.MySizableDate1 = New SolviRia.MySizableDate
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.暦用語集ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.このソフトについてToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton5, Me.ToolStripDropDownButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(336, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(336, 305)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.MySizableMonth1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(330, 24)
        Me.Panel1.TabIndex = 2
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate49, 6, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate48, 5, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate47, 4, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate46, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate45, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate44, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate43, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate42, 6, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate41, 5, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate40, 4, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate39, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate38, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate37, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate36, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate35, 6, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate34, 5, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate33, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate32, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate31, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate30, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate29, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate28, 6, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate27, 5, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate26, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate25, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate24, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate23, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate22, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate21, 6, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate20, 5, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate19, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate18, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate17, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate16, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate15, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate14, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate13, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate12, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate11, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate10, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate9, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate8, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate7, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate6, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate5, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate4, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MySizableDate1, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 33)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(330, 269)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'MySizableMonth1
        '
        Me.MySizableMonth1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableMonth1.Location = New System.Drawing.Point(0, 0)
        Me.MySizableMonth1.Name = "MySizableMonth1"
        Me.MySizableMonth1.Size = New System.Drawing.Size(330, 24)
        Me.MySizableMonth1.TabIndex = 1
        '
        'MySizableDate49
        '
        Me.MySizableDate49.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate49.Enabled = False
        Me.MySizableDate49.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate49.Location = New System.Drawing.Point(285, 231)
        Me.MySizableDate49.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate49.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate49.Name = "MySizableDate49"
        Me.MySizableDate49.Size = New System.Drawing.Size(42, 35)
        Me.MySizableDate49.TabIndex = 50
        '
        'MySizableDate48
        '
        Me.MySizableDate48.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate48.Enabled = False
        Me.MySizableDate48.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate48.Location = New System.Drawing.Point(238, 231)
        Me.MySizableDate48.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate48.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate48.Name = "MySizableDate48"
        Me.MySizableDate48.Size = New System.Drawing.Size(41, 35)
        Me.MySizableDate48.TabIndex = 49
        '
        'MySizableDate47
        '
        Me.MySizableDate47.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate47.Enabled = False
        Me.MySizableDate47.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate47.Location = New System.Drawing.Point(191, 231)
        Me.MySizableDate47.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate47.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate47.Name = "MySizableDate47"
        Me.MySizableDate47.Size = New System.Drawing.Size(41, 35)
        Me.MySizableDate47.TabIndex = 48
        '
        'MySizableDate46
        '
        Me.MySizableDate46.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate46.Enabled = False
        Me.MySizableDate46.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate46.Location = New System.Drawing.Point(144, 231)
        Me.MySizableDate46.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate46.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate46.Name = "MySizableDate46"
        Me.MySizableDate46.Size = New System.Drawing.Size(41, 35)
        Me.MySizableDate46.TabIndex = 47
        '
        'MySizableDate45
        '
        Me.MySizableDate45.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate45.Enabled = False
        Me.MySizableDate45.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate45.Location = New System.Drawing.Point(97, 231)
        Me.MySizableDate45.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate45.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate45.Name = "MySizableDate45"
        Me.MySizableDate45.Size = New System.Drawing.Size(41, 35)
        Me.MySizableDate45.TabIndex = 46
        '
        'MySizableDate44
        '
        Me.MySizableDate44.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate44.Enabled = False
        Me.MySizableDate44.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate44.Location = New System.Drawing.Point(50, 231)
        Me.MySizableDate44.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate44.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate44.Name = "MySizableDate44"
        Me.MySizableDate44.Size = New System.Drawing.Size(41, 35)
        Me.MySizableDate44.TabIndex = 45
        '
        'MySizableDate43
        '
        Me.MySizableDate43.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate43.Enabled = False
        Me.MySizableDate43.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate43.Location = New System.Drawing.Point(3, 231)
        Me.MySizableDate43.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate43.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate43.Name = "MySizableDate43"
        Me.MySizableDate43.Size = New System.Drawing.Size(41, 35)
        Me.MySizableDate43.TabIndex = 44
        '
        'MySizableDate42
        '
        Me.MySizableDate42.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate42.Enabled = False
        Me.MySizableDate42.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate42.Location = New System.Drawing.Point(285, 193)
        Me.MySizableDate42.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate42.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate42.Name = "MySizableDate42"
        Me.MySizableDate42.Size = New System.Drawing.Size(42, 32)
        Me.MySizableDate42.TabIndex = 43
        '
        'MySizableDate41
        '
        Me.MySizableDate41.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate41.Enabled = False
        Me.MySizableDate41.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate41.Location = New System.Drawing.Point(238, 193)
        Me.MySizableDate41.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate41.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate41.Name = "MySizableDate41"
        Me.MySizableDate41.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate41.TabIndex = 42
        '
        'MySizableDate40
        '
        Me.MySizableDate40.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate40.Enabled = False
        Me.MySizableDate40.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate40.Location = New System.Drawing.Point(191, 193)
        Me.MySizableDate40.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate40.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate40.Name = "MySizableDate40"
        Me.MySizableDate40.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate40.TabIndex = 41
        '
        'MySizableDate39
        '
        Me.MySizableDate39.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate39.Enabled = False
        Me.MySizableDate39.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate39.Location = New System.Drawing.Point(144, 193)
        Me.MySizableDate39.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate39.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate39.Name = "MySizableDate39"
        Me.MySizableDate39.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate39.TabIndex = 40
        '
        'MySizableDate38
        '
        Me.MySizableDate38.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate38.Enabled = False
        Me.MySizableDate38.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate38.Location = New System.Drawing.Point(97, 193)
        Me.MySizableDate38.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate38.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate38.Name = "MySizableDate38"
        Me.MySizableDate38.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate38.TabIndex = 39
        '
        'MySizableDate37
        '
        Me.MySizableDate37.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate37.Enabled = False
        Me.MySizableDate37.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate37.Location = New System.Drawing.Point(50, 193)
        Me.MySizableDate37.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate37.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate37.Name = "MySizableDate37"
        Me.MySizableDate37.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate37.TabIndex = 38
        '
        'MySizableDate36
        '
        Me.MySizableDate36.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate36.Enabled = False
        Me.MySizableDate36.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate36.Location = New System.Drawing.Point(3, 193)
        Me.MySizableDate36.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate36.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate36.Name = "MySizableDate36"
        Me.MySizableDate36.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate36.TabIndex = 37
        '
        'MySizableDate35
        '
        Me.MySizableDate35.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate35.Enabled = False
        Me.MySizableDate35.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate35.Location = New System.Drawing.Point(285, 155)
        Me.MySizableDate35.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate35.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate35.Name = "MySizableDate35"
        Me.MySizableDate35.Size = New System.Drawing.Size(42, 32)
        Me.MySizableDate35.TabIndex = 36
        '
        'MySizableDate34
        '
        Me.MySizableDate34.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate34.Enabled = False
        Me.MySizableDate34.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate34.Location = New System.Drawing.Point(238, 155)
        Me.MySizableDate34.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate34.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate34.Name = "MySizableDate34"
        Me.MySizableDate34.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate34.TabIndex = 35
        '
        'MySizableDate33
        '
        Me.MySizableDate33.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate33.Enabled = False
        Me.MySizableDate33.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate33.Location = New System.Drawing.Point(191, 155)
        Me.MySizableDate33.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate33.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate33.Name = "MySizableDate33"
        Me.MySizableDate33.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate33.TabIndex = 34
        '
        'MySizableDate32
        '
        Me.MySizableDate32.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate32.Enabled = False
        Me.MySizableDate32.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate32.Location = New System.Drawing.Point(144, 155)
        Me.MySizableDate32.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate32.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate32.Name = "MySizableDate32"
        Me.MySizableDate32.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate32.TabIndex = 33
        '
        'MySizableDate31
        '
        Me.MySizableDate31.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate31.Enabled = False
        Me.MySizableDate31.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate31.Location = New System.Drawing.Point(97, 155)
        Me.MySizableDate31.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate31.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate31.Name = "MySizableDate31"
        Me.MySizableDate31.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate31.TabIndex = 32
        '
        'MySizableDate30
        '
        Me.MySizableDate30.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate30.Enabled = False
        Me.MySizableDate30.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate30.Location = New System.Drawing.Point(50, 155)
        Me.MySizableDate30.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate30.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate30.Name = "MySizableDate30"
        Me.MySizableDate30.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate30.TabIndex = 31
        '
        'MySizableDate29
        '
        Me.MySizableDate29.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate29.Enabled = False
        Me.MySizableDate29.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate29.Location = New System.Drawing.Point(3, 155)
        Me.MySizableDate29.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate29.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate29.Name = "MySizableDate29"
        Me.MySizableDate29.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate29.TabIndex = 30
        '
        'MySizableDate28
        '
        Me.MySizableDate28.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate28.Enabled = False
        Me.MySizableDate28.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate28.Location = New System.Drawing.Point(285, 117)
        Me.MySizableDate28.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate28.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate28.Name = "MySizableDate28"
        Me.MySizableDate28.Size = New System.Drawing.Size(42, 32)
        Me.MySizableDate28.TabIndex = 29
        '
        'MySizableDate27
        '
        Me.MySizableDate27.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate27.Enabled = False
        Me.MySizableDate27.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate27.Location = New System.Drawing.Point(238, 117)
        Me.MySizableDate27.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate27.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate27.Name = "MySizableDate27"
        Me.MySizableDate27.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate27.TabIndex = 28
        '
        'MySizableDate26
        '
        Me.MySizableDate26.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate26.Enabled = False
        Me.MySizableDate26.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate26.Location = New System.Drawing.Point(191, 117)
        Me.MySizableDate26.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate26.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate26.Name = "MySizableDate26"
        Me.MySizableDate26.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate26.TabIndex = 27
        '
        'MySizableDate25
        '
        Me.MySizableDate25.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate25.Enabled = False
        Me.MySizableDate25.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate25.Location = New System.Drawing.Point(144, 117)
        Me.MySizableDate25.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate25.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate25.Name = "MySizableDate25"
        Me.MySizableDate25.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate25.TabIndex = 26
        '
        'MySizableDate24
        '
        Me.MySizableDate24.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate24.Enabled = False
        Me.MySizableDate24.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate24.Location = New System.Drawing.Point(97, 117)
        Me.MySizableDate24.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate24.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate24.Name = "MySizableDate24"
        Me.MySizableDate24.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate24.TabIndex = 25
        '
        'MySizableDate23
        '
        Me.MySizableDate23.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate23.Enabled = False
        Me.MySizableDate23.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate23.Location = New System.Drawing.Point(50, 117)
        Me.MySizableDate23.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate23.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate23.Name = "MySizableDate23"
        Me.MySizableDate23.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate23.TabIndex = 24
        '
        'MySizableDate22
        '
        Me.MySizableDate22.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate22.Enabled = False
        Me.MySizableDate22.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate22.Location = New System.Drawing.Point(3, 117)
        Me.MySizableDate22.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate22.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate22.Name = "MySizableDate22"
        Me.MySizableDate22.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate22.TabIndex = 23
        '
        'MySizableDate21
        '
        Me.MySizableDate21.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate21.Enabled = False
        Me.MySizableDate21.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate21.Location = New System.Drawing.Point(285, 79)
        Me.MySizableDate21.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate21.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate21.Name = "MySizableDate21"
        Me.MySizableDate21.Size = New System.Drawing.Size(42, 32)
        Me.MySizableDate21.TabIndex = 22
        '
        'MySizableDate20
        '
        Me.MySizableDate20.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate20.Enabled = False
        Me.MySizableDate20.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate20.Location = New System.Drawing.Point(238, 79)
        Me.MySizableDate20.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate20.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate20.Name = "MySizableDate20"
        Me.MySizableDate20.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate20.TabIndex = 21
        '
        'MySizableDate19
        '
        Me.MySizableDate19.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate19.Enabled = False
        Me.MySizableDate19.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate19.Location = New System.Drawing.Point(191, 79)
        Me.MySizableDate19.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate19.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate19.Name = "MySizableDate19"
        Me.MySizableDate19.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate19.TabIndex = 20
        '
        'MySizableDate18
        '
        Me.MySizableDate18.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate18.Enabled = False
        Me.MySizableDate18.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate18.Location = New System.Drawing.Point(144, 79)
        Me.MySizableDate18.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate18.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate18.Name = "MySizableDate18"
        Me.MySizableDate18.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate18.TabIndex = 19
        '
        'MySizableDate17
        '
        Me.MySizableDate17.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate17.Enabled = False
        Me.MySizableDate17.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate17.Location = New System.Drawing.Point(97, 79)
        Me.MySizableDate17.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate17.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate17.Name = "MySizableDate17"
        Me.MySizableDate17.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate17.TabIndex = 18
        '
        'MySizableDate16
        '
        Me.MySizableDate16.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate16.Enabled = False
        Me.MySizableDate16.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate16.Location = New System.Drawing.Point(50, 79)
        Me.MySizableDate16.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate16.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate16.Name = "MySizableDate16"
        Me.MySizableDate16.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate16.TabIndex = 17
        '
        'MySizableDate15
        '
        Me.MySizableDate15.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate15.Enabled = False
        Me.MySizableDate15.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate15.Location = New System.Drawing.Point(3, 79)
        Me.MySizableDate15.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate15.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate15.Name = "MySizableDate15"
        Me.MySizableDate15.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate15.TabIndex = 16
        '
        'MySizableDate14
        '
        Me.MySizableDate14.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate14.Enabled = False
        Me.MySizableDate14.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate14.Location = New System.Drawing.Point(285, 41)
        Me.MySizableDate14.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate14.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate14.Name = "MySizableDate14"
        Me.MySizableDate14.Size = New System.Drawing.Size(42, 32)
        Me.MySizableDate14.TabIndex = 15
        '
        'MySizableDate13
        '
        Me.MySizableDate13.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate13.Enabled = False
        Me.MySizableDate13.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate13.Location = New System.Drawing.Point(238, 41)
        Me.MySizableDate13.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate13.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate13.Name = "MySizableDate13"
        Me.MySizableDate13.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate13.TabIndex = 14
        '
        'MySizableDate12
        '
        Me.MySizableDate12.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate12.Enabled = False
        Me.MySizableDate12.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate12.Location = New System.Drawing.Point(191, 41)
        Me.MySizableDate12.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate12.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate12.Name = "MySizableDate12"
        Me.MySizableDate12.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate12.TabIndex = 13
        '
        'MySizableDate11
        '
        Me.MySizableDate11.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate11.Enabled = False
        Me.MySizableDate11.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate11.Location = New System.Drawing.Point(144, 41)
        Me.MySizableDate11.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate11.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate11.Name = "MySizableDate11"
        Me.MySizableDate11.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate11.TabIndex = 12
        '
        'MySizableDate10
        '
        Me.MySizableDate10.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate10.Enabled = False
        Me.MySizableDate10.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate10.Location = New System.Drawing.Point(97, 41)
        Me.MySizableDate10.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate10.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate10.Name = "MySizableDate10"
        Me.MySizableDate10.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate10.TabIndex = 11
        '
        'MySizableDate9
        '
        Me.MySizableDate9.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate9.Enabled = False
        Me.MySizableDate9.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate9.Location = New System.Drawing.Point(50, 41)
        Me.MySizableDate9.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate9.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate9.Name = "MySizableDate9"
        Me.MySizableDate9.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate9.TabIndex = 10
        '
        'MySizableDate8
        '
        Me.MySizableDate8.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate8.Enabled = False
        Me.MySizableDate8.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate8.Location = New System.Drawing.Point(3, 41)
        Me.MySizableDate8.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate8.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate8.Name = "MySizableDate8"
        Me.MySizableDate8.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate8.TabIndex = 9
        '
        'MySizableDate7
        '
        Me.MySizableDate7.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate7.Enabled = False
        Me.MySizableDate7.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate7.Location = New System.Drawing.Point(285, 3)
        Me.MySizableDate7.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate7.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate7.Name = "MySizableDate7"
        Me.MySizableDate7.Size = New System.Drawing.Size(42, 32)
        Me.MySizableDate7.TabIndex = 8
        '
        'MySizableDate6
        '
        Me.MySizableDate6.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate6.Enabled = False
        Me.MySizableDate6.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate6.Location = New System.Drawing.Point(238, 3)
        Me.MySizableDate6.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate6.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate6.Name = "MySizableDate6"
        Me.MySizableDate6.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate6.TabIndex = 7
        '
        'MySizableDate5
        '
        Me.MySizableDate5.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate5.Enabled = False
        Me.MySizableDate5.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate5.Location = New System.Drawing.Point(191, 3)
        Me.MySizableDate5.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate5.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate5.Name = "MySizableDate5"
        Me.MySizableDate5.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate5.TabIndex = 6
        '
        'MySizableDate4
        '
        Me.MySizableDate4.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate4.Enabled = False
        Me.MySizableDate4.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate4.Location = New System.Drawing.Point(144, 3)
        Me.MySizableDate4.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate4.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate4.Name = "MySizableDate4"
        Me.MySizableDate4.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate4.TabIndex = 5
        '
        'MySizableDate3
        '
        Me.MySizableDate3.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate3.Enabled = False
        Me.MySizableDate3.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate3.Location = New System.Drawing.Point(97, 3)
        Me.MySizableDate3.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate3.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate3.Name = "MySizableDate3"
        Me.MySizableDate3.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate3.TabIndex = 4
        '
        'MySizableDate2
        '
        Me.MySizableDate2.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate2.Enabled = False
        Me.MySizableDate2.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate2.Location = New System.Drawing.Point(50, 3)
        Me.MySizableDate2.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate2.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate2.Name = "MySizableDate2"
        Me.MySizableDate2.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate2.TabIndex = 3
        '
        'MySizableDate1
        '
        Me.MySizableDate1.DayOfWeek = SolviRia.CommonHoliday.日曜日
        Me.MySizableDate1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MySizableDate1.Enabled = False
        Me.MySizableDate1.ForeColor = System.Drawing.Color.Red
        Me.MySizableDate1.Location = New System.Drawing.Point(3, 3)
        Me.MySizableDate1.MaximumSize = New System.Drawing.Size(64, 64)
        Me.MySizableDate1.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MySizableDate1.Name = "MySizableDate1"
        Me.MySizableDate1.Size = New System.Drawing.Size(41, 32)
        Me.MySizableDate1.TabIndex = 2
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.arrow_left
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "先月"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.arrow_right
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "次月"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.Resources.arrow_turn_right
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "指定月"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.script
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "一覧形式"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.設定ToolStripMenuItem, Me.ヘルプToolStripMenuItem, Me.暦用語集ToolStripMenuItem, Me.ToolStripSeparator3, Me.このソフトについてToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.cog
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripDropDownButton1.Text = "ツール"
        '
        '設定ToolStripMenuItem
        '
        Me.設定ToolStripMenuItem.Name = "設定ToolStripMenuItem"
        Me.設定ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.設定ToolStripMenuItem.Text = "設定"
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ"
        '
        '暦用語集ToolStripMenuItem
        '
        Me.暦用語集ToolStripMenuItem.Name = "暦用語集ToolStripMenuItem"
        Me.暦用語集ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.暦用語集ToolStripMenuItem.Text = "暦用語集"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(147, 6)
        '
        'このソフトについてToolStripMenuItem
        '
        Me.このソフトについてToolStripMenuItem.Name = "このソフトについてToolStripMenuItem"
        Me.このソフトについてToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.このソフトについてToolStripMenuItem.Text = "このソフトについて"
        '
        'Main01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 330)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Main01"
        Me.Text = "Form1"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents 設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 暦用語集ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents このソフトについてToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MySizableDate1 As SolviRia.MySizableDate
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MySizableDate49 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate48 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate47 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate46 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate45 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate44 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate43 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate42 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate41 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate40 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate39 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate38 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate37 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate36 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate35 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate34 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate33 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate32 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate31 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate30 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate29 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate28 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate27 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate26 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate25 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate24 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate23 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate22 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate21 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate20 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate19 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate18 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate17 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate16 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate15 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate14 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate13 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate12 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate11 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate10 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate9 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate8 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate7 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate6 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate5 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate4 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate3 As SolviRia.MySizableDate
    Friend WithEvents MySizableDate2 As SolviRia.MySizableDate
    Friend WithEvents MySizableMonth1 As SolviRia.MySizableMonth
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
