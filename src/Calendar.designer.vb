<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calendar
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calendar))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.lblMonth = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lbl67 = New System.Windows.Forms.Label
        Me.lbl66 = New System.Windows.Forms.Label
        Me.lbl65 = New System.Windows.Forms.Label
        Me.lbl64 = New System.Windows.Forms.Label
        Me.lbl63 = New System.Windows.Forms.Label
        Me.lbl62 = New System.Windows.Forms.Label
        Me.lbl61 = New System.Windows.Forms.Label
        Me.lbl57 = New System.Windows.Forms.Label
        Me.lbl56 = New System.Windows.Forms.Label
        Me.lbl55 = New System.Windows.Forms.Label
        Me.lbl54 = New System.Windows.Forms.Label
        Me.lbl53 = New System.Windows.Forms.Label
        Me.lbl52 = New System.Windows.Forms.Label
        Me.lbl51 = New System.Windows.Forms.Label
        Me.lbl47 = New System.Windows.Forms.Label
        Me.lbl46 = New System.Windows.Forms.Label
        Me.lbl45 = New System.Windows.Forms.Label
        Me.lbl44 = New System.Windows.Forms.Label
        Me.lbl43 = New System.Windows.Forms.Label
        Me.lbl42 = New System.Windows.Forms.Label
        Me.lbl41 = New System.Windows.Forms.Label
        Me.lbl37 = New System.Windows.Forms.Label
        Me.lbl36 = New System.Windows.Forms.Label
        Me.lbl35 = New System.Windows.Forms.Label
        Me.lbl34 = New System.Windows.Forms.Label
        Me.lbl33 = New System.Windows.Forms.Label
        Me.lbl32 = New System.Windows.Forms.Label
        Me.lbl31 = New System.Windows.Forms.Label
        Me.lbl27 = New System.Windows.Forms.Label
        Me.lbl26 = New System.Windows.Forms.Label
        Me.lbl25 = New System.Windows.Forms.Label
        Me.lbl24 = New System.Windows.Forms.Label
        Me.lbl23 = New System.Windows.Forms.Label
        Me.lbl22 = New System.Windows.Forms.Label
        Me.lbl21 = New System.Windows.Forms.Label
        Me.lbl17 = New System.Windows.Forms.Label
        Me.lbl16 = New System.Windows.Forms.Label
        Me.lbl15 = New System.Windows.Forms.Label
        Me.lbl14 = New System.Windows.Forms.Label
        Me.lbl13 = New System.Windows.Forms.Label
        Me.lbl12 = New System.Windows.Forms.Label
        Me.lbl11 = New System.Windows.Forms.Label
        Me.lblWeek7 = New System.Windows.Forms.Label
        Me.lblWeek6 = New System.Windows.Forms.Label
        Me.lblWeek5 = New System.Windows.Forms.Label
        Me.lblWeek4 = New System.Windows.Forms.Label
        Me.lblWeek3 = New System.Windows.Forms.Label
        Me.lblWeek2 = New System.Windows.Forms.Label
        Me.lblWeek1 = New System.Windows.Forms.Label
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
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblMonth)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(194, 190)
        Me.SplitContainer1.SplitterDistance = 25
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 0
        '
        'lblMonth
        '
        Me.lblMonth.BackColor = System.Drawing.SystemColors.Window
        Me.lblMonth.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMonth.Location = New System.Drawing.Point(0, 0)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(194, 25)
        Me.lblMonth.TabIndex = 0
        Me.lblMonth.Text = "2007年6月"
        Me.lblMonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.Window
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.Controls.Add(Me.lbl67, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl66, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl65, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl64, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl63, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl62, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl61, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl57, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl56, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl55, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl54, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl53, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl52, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl51, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl47, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl46, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl45, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl44, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl43, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl42, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl41, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl37, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl36, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl35, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl34, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl33, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl32, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl31, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl27, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl26, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl25, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl24, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl23, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl22, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl21, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl17, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl16, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl15, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl14, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl13, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl12, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl11, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWeek7, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWeek6, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWeek5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWeek4, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWeek3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWeek2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWeek1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(3)
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(194, 164)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lbl67
        '
        Me.lbl67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl67.Location = New System.Drawing.Point(162, 135)
        Me.lbl67.Name = "lbl67"
        Me.lbl67.Size = New System.Drawing.Size(26, 26)
        Me.lbl67.TabIndex = 48
        Me.lbl67.Text = "67"
        Me.lbl67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl66
        '
        Me.lbl66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl66.Location = New System.Drawing.Point(136, 135)
        Me.lbl66.Name = "lbl66"
        Me.lbl66.Size = New System.Drawing.Size(20, 26)
        Me.lbl66.TabIndex = 47
        Me.lbl66.Text = "66"
        Me.lbl66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl65
        '
        Me.lbl65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl65.Location = New System.Drawing.Point(110, 135)
        Me.lbl65.Name = "lbl65"
        Me.lbl65.Size = New System.Drawing.Size(20, 26)
        Me.lbl65.TabIndex = 46
        Me.lbl65.Text = "65"
        Me.lbl65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl64
        '
        Me.lbl64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl64.Location = New System.Drawing.Point(84, 135)
        Me.lbl64.Name = "lbl64"
        Me.lbl64.Size = New System.Drawing.Size(20, 26)
        Me.lbl64.TabIndex = 45
        Me.lbl64.Text = "64"
        Me.lbl64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl63
        '
        Me.lbl63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl63.Location = New System.Drawing.Point(58, 135)
        Me.lbl63.Name = "lbl63"
        Me.lbl63.Size = New System.Drawing.Size(20, 26)
        Me.lbl63.TabIndex = 44
        Me.lbl63.Text = "63"
        Me.lbl63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl62
        '
        Me.lbl62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl62.Location = New System.Drawing.Point(32, 135)
        Me.lbl62.Name = "lbl62"
        Me.lbl62.Size = New System.Drawing.Size(20, 26)
        Me.lbl62.TabIndex = 43
        Me.lbl62.Text = "62"
        Me.lbl62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl61
        '
        Me.lbl61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl61.Location = New System.Drawing.Point(6, 135)
        Me.lbl61.Name = "lbl61"
        Me.lbl61.Size = New System.Drawing.Size(20, 26)
        Me.lbl61.TabIndex = 42
        Me.lbl61.Text = "61"
        Me.lbl61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl57
        '
        Me.lbl57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl57.Location = New System.Drawing.Point(162, 113)
        Me.lbl57.Name = "lbl57"
        Me.lbl57.Size = New System.Drawing.Size(26, 22)
        Me.lbl57.TabIndex = 41
        Me.lbl57.Text = "57"
        Me.lbl57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl56
        '
        Me.lbl56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl56.Location = New System.Drawing.Point(136, 113)
        Me.lbl56.Name = "lbl56"
        Me.lbl56.Size = New System.Drawing.Size(20, 22)
        Me.lbl56.TabIndex = 40
        Me.lbl56.Text = "56"
        Me.lbl56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl55
        '
        Me.lbl55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl55.Location = New System.Drawing.Point(110, 113)
        Me.lbl55.Name = "lbl55"
        Me.lbl55.Size = New System.Drawing.Size(20, 22)
        Me.lbl55.TabIndex = 39
        Me.lbl55.Text = "55"
        Me.lbl55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl54
        '
        Me.lbl54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl54.Location = New System.Drawing.Point(84, 113)
        Me.lbl54.Name = "lbl54"
        Me.lbl54.Size = New System.Drawing.Size(20, 22)
        Me.lbl54.TabIndex = 38
        Me.lbl54.Text = "54"
        Me.lbl54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl53
        '
        Me.lbl53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl53.Location = New System.Drawing.Point(58, 113)
        Me.lbl53.Name = "lbl53"
        Me.lbl53.Size = New System.Drawing.Size(20, 22)
        Me.lbl53.TabIndex = 37
        Me.lbl53.Text = "53"
        Me.lbl53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl52
        '
        Me.lbl52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl52.Location = New System.Drawing.Point(32, 113)
        Me.lbl52.Name = "lbl52"
        Me.lbl52.Size = New System.Drawing.Size(20, 22)
        Me.lbl52.TabIndex = 36
        Me.lbl52.Text = "52"
        Me.lbl52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl51
        '
        Me.lbl51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl51.Location = New System.Drawing.Point(6, 113)
        Me.lbl51.Name = "lbl51"
        Me.lbl51.Size = New System.Drawing.Size(20, 22)
        Me.lbl51.TabIndex = 35
        Me.lbl51.Text = "51"
        Me.lbl51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47
        '
        Me.lbl47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl47.Location = New System.Drawing.Point(162, 91)
        Me.lbl47.Name = "lbl47"
        Me.lbl47.Size = New System.Drawing.Size(26, 22)
        Me.lbl47.TabIndex = 34
        Me.lbl47.Text = "47"
        Me.lbl47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46
        '
        Me.lbl46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl46.Location = New System.Drawing.Point(136, 91)
        Me.lbl46.Name = "lbl46"
        Me.lbl46.Size = New System.Drawing.Size(20, 22)
        Me.lbl46.TabIndex = 33
        Me.lbl46.Text = "46"
        Me.lbl46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45
        '
        Me.lbl45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl45.Location = New System.Drawing.Point(110, 91)
        Me.lbl45.Name = "lbl45"
        Me.lbl45.Size = New System.Drawing.Size(20, 22)
        Me.lbl45.TabIndex = 32
        Me.lbl45.Text = "45"
        Me.lbl45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44
        '
        Me.lbl44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl44.Location = New System.Drawing.Point(84, 91)
        Me.lbl44.Name = "lbl44"
        Me.lbl44.Size = New System.Drawing.Size(20, 22)
        Me.lbl44.TabIndex = 31
        Me.lbl44.Text = "44"
        Me.lbl44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl43
        '
        Me.lbl43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl43.Location = New System.Drawing.Point(58, 91)
        Me.lbl43.Name = "lbl43"
        Me.lbl43.Size = New System.Drawing.Size(20, 22)
        Me.lbl43.TabIndex = 30
        Me.lbl43.Text = "43"
        Me.lbl43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl42
        '
        Me.lbl42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl42.Location = New System.Drawing.Point(32, 91)
        Me.lbl42.Name = "lbl42"
        Me.lbl42.Size = New System.Drawing.Size(20, 22)
        Me.lbl42.TabIndex = 29
        Me.lbl42.Text = "42"
        Me.lbl42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl41
        '
        Me.lbl41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl41.Location = New System.Drawing.Point(6, 91)
        Me.lbl41.Name = "lbl41"
        Me.lbl41.Size = New System.Drawing.Size(20, 22)
        Me.lbl41.TabIndex = 28
        Me.lbl41.Text = "41"
        Me.lbl41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37
        '
        Me.lbl37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl37.Location = New System.Drawing.Point(162, 69)
        Me.lbl37.Name = "lbl37"
        Me.lbl37.Size = New System.Drawing.Size(26, 22)
        Me.lbl37.TabIndex = 27
        Me.lbl37.Text = "37"
        Me.lbl37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36
        '
        Me.lbl36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl36.Location = New System.Drawing.Point(136, 69)
        Me.lbl36.Name = "lbl36"
        Me.lbl36.Size = New System.Drawing.Size(20, 22)
        Me.lbl36.TabIndex = 26
        Me.lbl36.Text = "36"
        Me.lbl36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35
        '
        Me.lbl35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl35.Location = New System.Drawing.Point(110, 69)
        Me.lbl35.Name = "lbl35"
        Me.lbl35.Size = New System.Drawing.Size(20, 22)
        Me.lbl35.TabIndex = 25
        Me.lbl35.Text = "35"
        Me.lbl35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34
        '
        Me.lbl34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl34.Location = New System.Drawing.Point(84, 69)
        Me.lbl34.Name = "lbl34"
        Me.lbl34.Size = New System.Drawing.Size(20, 22)
        Me.lbl34.TabIndex = 24
        Me.lbl34.Text = "34"
        Me.lbl34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33
        '
        Me.lbl33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl33.Location = New System.Drawing.Point(58, 69)
        Me.lbl33.Name = "lbl33"
        Me.lbl33.Size = New System.Drawing.Size(20, 22)
        Me.lbl33.TabIndex = 23
        Me.lbl33.Text = "33"
        Me.lbl33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32
        '
        Me.lbl32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl32.Location = New System.Drawing.Point(32, 69)
        Me.lbl32.Name = "lbl32"
        Me.lbl32.Size = New System.Drawing.Size(20, 22)
        Me.lbl32.TabIndex = 22
        Me.lbl32.Text = "32"
        Me.lbl32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31
        '
        Me.lbl31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl31.Location = New System.Drawing.Point(6, 69)
        Me.lbl31.Name = "lbl31"
        Me.lbl31.Size = New System.Drawing.Size(20, 22)
        Me.lbl31.TabIndex = 21
        Me.lbl31.Text = "31"
        Me.lbl31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27
        '
        Me.lbl27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl27.Location = New System.Drawing.Point(162, 47)
        Me.lbl27.Name = "lbl27"
        Me.lbl27.Size = New System.Drawing.Size(26, 22)
        Me.lbl27.TabIndex = 20
        Me.lbl27.Text = "27"
        Me.lbl27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26
        '
        Me.lbl26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl26.Location = New System.Drawing.Point(136, 47)
        Me.lbl26.Name = "lbl26"
        Me.lbl26.Size = New System.Drawing.Size(20, 22)
        Me.lbl26.TabIndex = 19
        Me.lbl26.Text = "26"
        Me.lbl26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25
        '
        Me.lbl25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl25.Location = New System.Drawing.Point(110, 47)
        Me.lbl25.Name = "lbl25"
        Me.lbl25.Size = New System.Drawing.Size(20, 22)
        Me.lbl25.TabIndex = 18
        Me.lbl25.Text = "25"
        Me.lbl25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24
        '
        Me.lbl24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl24.Location = New System.Drawing.Point(84, 47)
        Me.lbl24.Name = "lbl24"
        Me.lbl24.Size = New System.Drawing.Size(20, 22)
        Me.lbl24.TabIndex = 17
        Me.lbl24.Text = "24"
        Me.lbl24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23
        '
        Me.lbl23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl23.Location = New System.Drawing.Point(58, 47)
        Me.lbl23.Name = "lbl23"
        Me.lbl23.Size = New System.Drawing.Size(20, 22)
        Me.lbl23.TabIndex = 16
        Me.lbl23.Text = "23"
        Me.lbl23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22
        '
        Me.lbl22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl22.Location = New System.Drawing.Point(32, 47)
        Me.lbl22.Name = "lbl22"
        Me.lbl22.Size = New System.Drawing.Size(20, 22)
        Me.lbl22.TabIndex = 15
        Me.lbl22.Text = "22"
        Me.lbl22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21
        '
        Me.lbl21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl21.Location = New System.Drawing.Point(6, 47)
        Me.lbl21.Name = "lbl21"
        Me.lbl21.Size = New System.Drawing.Size(20, 22)
        Me.lbl21.TabIndex = 14
        Me.lbl21.Text = "21"
        Me.lbl21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17
        '
        Me.lbl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl17.Location = New System.Drawing.Point(162, 25)
        Me.lbl17.Name = "lbl17"
        Me.lbl17.Size = New System.Drawing.Size(26, 22)
        Me.lbl17.TabIndex = 13
        Me.lbl17.Text = "17"
        Me.lbl17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16
        '
        Me.lbl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl16.Location = New System.Drawing.Point(136, 25)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(20, 22)
        Me.lbl16.TabIndex = 12
        Me.lbl16.Text = "16"
        Me.lbl16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15
        '
        Me.lbl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl15.Location = New System.Drawing.Point(110, 25)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(20, 22)
        Me.lbl15.TabIndex = 11
        Me.lbl15.Text = "15"
        Me.lbl15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14
        '
        Me.lbl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl14.Location = New System.Drawing.Point(84, 25)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(20, 22)
        Me.lbl14.TabIndex = 10
        Me.lbl14.Text = "14"
        Me.lbl14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13
        '
        Me.lbl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl13.Location = New System.Drawing.Point(58, 25)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(20, 22)
        Me.lbl13.TabIndex = 9
        Me.lbl13.Text = "13"
        Me.lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12
        '
        Me.lbl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl12.Location = New System.Drawing.Point(32, 25)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(20, 22)
        Me.lbl12.TabIndex = 8
        Me.lbl12.Text = "12"
        Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11
        '
        Me.lbl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl11.Location = New System.Drawing.Point(6, 25)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(20, 22)
        Me.lbl11.TabIndex = 7
        Me.lbl11.Text = "11"
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl11, "aaa")
        '
        'lblWeek7
        '
        Me.lblWeek7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWeek7.Location = New System.Drawing.Point(162, 3)
        Me.lblWeek7.Name = "lblWeek7"
        Me.lblWeek7.Size = New System.Drawing.Size(26, 22)
        Me.lblWeek7.TabIndex = 6
        Me.lblWeek7.Text = "土"
        Me.lblWeek7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWeek6
        '
        Me.lblWeek6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWeek6.Location = New System.Drawing.Point(136, 3)
        Me.lblWeek6.Name = "lblWeek6"
        Me.lblWeek6.Size = New System.Drawing.Size(20, 22)
        Me.lblWeek6.TabIndex = 5
        Me.lblWeek6.Text = "金"
        Me.lblWeek6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWeek5
        '
        Me.lblWeek5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWeek5.Location = New System.Drawing.Point(110, 3)
        Me.lblWeek5.Name = "lblWeek5"
        Me.lblWeek5.Size = New System.Drawing.Size(20, 22)
        Me.lblWeek5.TabIndex = 4
        Me.lblWeek5.Text = "木"
        Me.lblWeek5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWeek4
        '
        Me.lblWeek4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWeek4.Location = New System.Drawing.Point(84, 3)
        Me.lblWeek4.Name = "lblWeek4"
        Me.lblWeek4.Size = New System.Drawing.Size(20, 22)
        Me.lblWeek4.TabIndex = 3
        Me.lblWeek4.Text = "水"
        Me.lblWeek4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWeek3
        '
        Me.lblWeek3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWeek3.Location = New System.Drawing.Point(58, 3)
        Me.lblWeek3.Name = "lblWeek3"
        Me.lblWeek3.Size = New System.Drawing.Size(20, 22)
        Me.lblWeek3.TabIndex = 2
        Me.lblWeek3.Text = "火"
        Me.lblWeek3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWeek2
        '
        Me.lblWeek2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWeek2.Location = New System.Drawing.Point(32, 3)
        Me.lblWeek2.Name = "lblWeek2"
        Me.lblWeek2.Size = New System.Drawing.Size(20, 22)
        Me.lblWeek2.TabIndex = 1
        Me.lblWeek2.Text = "月"
        Me.lblWeek2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWeek1
        '
        Me.lblWeek1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWeek1.Location = New System.Drawing.Point(6, 3)
        Me.lblWeek1.Name = "lblWeek1"
        Me.lblWeek1.Size = New System.Drawing.Size(20, 22)
        Me.lblWeek1.TabIndex = 0
        Me.lblWeek1.Text = "日"
        Me.lblWeek1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbtnPrev, Me.tsbtnNext, Me.tsbtnFind, Me.ToolStripSeparator1, Me.tsbtnCalendar, Me.tsbtnDaylist, Me.ToolStripSeparator2, Me.tsbtnSettings})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(194, 25)
        Me.ToolStrip1.TabIndex = 1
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
        Me.tsbtnCalendar.Enabled = False
        Me.tsbtnCalendar.Image = My.Resources.Resources.calendar
        Me.tsbtnCalendar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnCalendar.Name = "tsbtnCalendar"
        Me.tsbtnCalendar.Size = New System.Drawing.Size(23, 22)
        '
        'tsbtnDaylist
        '
        Me.tsbtnDaylist.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnDaylist.Image = My.Resources.Resources.script
        Me.tsbtnDaylist.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnDaylist.Name = "tsbtnDaylist"
        Me.tsbtnDaylist.Size = New System.Drawing.Size(23, 22)
        Me.tsbtnDaylist.Text = "一覧形式"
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
        Me.設定ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.設定ToolStripMenuItem.Text = "設定"
        '
        'このソフトについてToolStripMenuItem
        '
        Me.このソフトについてToolStripMenuItem.Name = "このソフトについてToolStripMenuItem"
        Me.このソフトについてToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.このソフトについてToolStripMenuItem.Text = "このソフトについて"
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.終了ToolStripMenuItem.Text = "終了"
        '
        'Calendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(194, 215)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Calendar"
        Me.Text = "DorbeBex"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents lblMonth As System.Windows.Forms.Label
    Friend WithEvents lblWeek1 As System.Windows.Forms.Label
    Friend WithEvents lblWeek7 As System.Windows.Forms.Label
    Friend WithEvents lblWeek6 As System.Windows.Forms.Label
    Friend WithEvents lblWeek5 As System.Windows.Forms.Label
    Friend WithEvents lblWeek4 As System.Windows.Forms.Label
    Friend WithEvents lblWeek3 As System.Windows.Forms.Label
    Friend WithEvents lblWeek2 As System.Windows.Forms.Label
    Friend WithEvents lbl67 As System.Windows.Forms.Label
    Friend WithEvents lbl66 As System.Windows.Forms.Label
    Friend WithEvents lbl65 As System.Windows.Forms.Label
    Friend WithEvents lbl64 As System.Windows.Forms.Label
    Friend WithEvents lbl63 As System.Windows.Forms.Label
    Friend WithEvents lbl62 As System.Windows.Forms.Label
    Friend WithEvents lbl61 As System.Windows.Forms.Label
    Friend WithEvents lbl57 As System.Windows.Forms.Label
    Friend WithEvents lbl56 As System.Windows.Forms.Label
    Friend WithEvents lbl55 As System.Windows.Forms.Label
    Friend WithEvents lbl54 As System.Windows.Forms.Label
    Friend WithEvents lbl53 As System.Windows.Forms.Label
    Friend WithEvents lbl52 As System.Windows.Forms.Label
    Friend WithEvents lbl51 As System.Windows.Forms.Label
    Friend WithEvents lbl47 As System.Windows.Forms.Label
    Friend WithEvents lbl46 As System.Windows.Forms.Label
    Friend WithEvents lbl45 As System.Windows.Forms.Label
    Friend WithEvents lbl44 As System.Windows.Forms.Label
    Friend WithEvents lbl43 As System.Windows.Forms.Label
    Friend WithEvents lbl42 As System.Windows.Forms.Label
    Friend WithEvents lbl41 As System.Windows.Forms.Label
    Friend WithEvents lbl37 As System.Windows.Forms.Label
    Friend WithEvents lbl36 As System.Windows.Forms.Label
    Friend WithEvents lbl35 As System.Windows.Forms.Label
    Friend WithEvents lbl34 As System.Windows.Forms.Label
    Friend WithEvents lbl33 As System.Windows.Forms.Label
    Friend WithEvents lbl32 As System.Windows.Forms.Label
    Friend WithEvents lbl31 As System.Windows.Forms.Label
    Friend WithEvents lbl27 As System.Windows.Forms.Label
    Friend WithEvents lbl26 As System.Windows.Forms.Label
    Friend WithEvents lbl25 As System.Windows.Forms.Label
    Friend WithEvents lbl24 As System.Windows.Forms.Label
    Friend WithEvents lbl23 As System.Windows.Forms.Label
    Friend WithEvents lbl22 As System.Windows.Forms.Label
    Friend WithEvents lbl21 As System.Windows.Forms.Label
    Friend WithEvents lbl17 As System.Windows.Forms.Label
    Friend WithEvents lbl16 As System.Windows.Forms.Label
    Friend WithEvents lbl15 As System.Windows.Forms.Label
    Friend WithEvents lbl14 As System.Windows.Forms.Label
    Friend WithEvents lbl13 As System.Windows.Forms.Label
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents tsbtnPrev As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbtnCalendar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnDaylist As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnSettings As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents このソフトについてToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents 終了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
