<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatMaker01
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.tsbtnMoon02_01 = New System.Windows.Forms.ToolStripButton
        Me.dgvMoon02 = New System.Windows.Forms.DataGridView
        Me.bsMoon02 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.radMoon01 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.radMoon02 = New System.Windows.Forms.RadioButton
        Me.txtMoonTo = New System.Windows.Forms.TextBox
        Me.txtMoonFrom = New System.Windows.Forms.TextBox
        Me.radMoon03 = New System.Windows.Forms.RadioButton
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbtnMoon01_01 = New System.Windows.Forms.ToolStripButton
        Me.tsbtnMoon01_02 = New System.Windows.Forms.ToolStripButton
        Me.dgvMoon01 = New System.Windows.Forms.DataGridView
        Me.bsMoon01 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip
        Me.tsbtnHoliday02_01 = New System.Windows.Forms.ToolStripButton
        Me.dgvHoliday02 = New System.Windows.Forms.DataGridView
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsHoliday02 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip
        Me.tsbtnHoliday01_01 = New System.Windows.Forms.ToolStripButton
        Me.tsbtnHoliday01_02 = New System.Windows.Forms.ToolStripButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.radHoliday01 = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.radHoliday02 = New System.Windows.Forms.RadioButton
        Me.txtHolidayFrom = New System.Windows.Forms.TextBox
        Me.txtHolidayTo = New System.Windows.Forms.TextBox
        Me.radHoliday03 = New System.Windows.Forms.RadioButton
        Me.dgvHoliday01 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsHoliday01 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ToolStrip6 = New System.Windows.Forms.ToolStrip
        Me.tsbtnPrefecture02_01 = New System.Windows.Forms.ToolStripButton
        Me.dgvPref02 = New System.Windows.Forms.DataGridView
        Me.PrecnoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.URLDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsPref02 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ToolStrip5 = New System.Windows.Forms.ToolStrip
        Me.tsbtnPrefecture01_01 = New System.Windows.Forms.ToolStripButton
        Me.tsbtnPrefecture01_02 = New System.Windows.Forms.ToolStripButton
        Me.dgvPref01 = New System.Windows.Forms.DataGridView
        Me.PrecnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.URLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsPref01 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PhaseEnumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AgeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PhaseNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PhaseEnumDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AgeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PhaseNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.dgvMoon02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMoon02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.dgvMoon01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMoon01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        CType(Me.dgvHoliday02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsHoliday02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgvHoliday01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsHoliday01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.ToolStrip6.SuspendLayout()
        CType(Me.dgvPref02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPref02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.ToolStrip5.SuspendLayout()
        CType(Me.dgvPref01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPref01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(16, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(560, 392)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(552, 366)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Moon"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ToolStrip2)
        Me.GroupBox2.Controls.Add(Me.dgvMoon02)
        Me.GroupBox2.Location = New System.Drawing.Point(288, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(248, 336)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Deserialize"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbtnMoon02_01})
        Me.ToolStrip2.Location = New System.Drawing.Point(3, 15)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(242, 25)
        Me.ToolStrip2.TabIndex = 8
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'tsbtnMoon02_01
        '
        Me.tsbtnMoon02_01.Image = My.Resources.Resources.disk
        Me.tsbtnMoon02_01.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnMoon02_01.Name = "tsbtnMoon02_01"
        Me.tsbtnMoon02_01.Size = New System.Drawing.Size(88, 22)
        Me.tsbtnMoon02_01.Text = "デシリアライズ"
        '
        'dgvMoon02
        '
        Me.dgvMoon02.AutoGenerateColumns = False
        Me.dgvMoon02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMoon02.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PhaseEnumDataGridViewTextBoxColumn1, Me.DateDataGridViewTextBoxColumn2, Me.AgeDataGridViewTextBoxColumn, Me.PhaseNameDataGridViewTextBoxColumn})
        Me.dgvMoon02.DataSource = Me.bsMoon02
        Me.dgvMoon02.Location = New System.Drawing.Point(8, 48)
        Me.dgvMoon02.Name = "dgvMoon02"
        Me.dgvMoon02.RowTemplate.Height = 21
        Me.dgvMoon02.Size = New System.Drawing.Size(232, 280)
        Me.dgvMoon02.TabIndex = 7
        '
        'bsMoon02
        '
        Me.bsMoon02.DataSource = GetType(Moon)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.ToolStrip1)
        Me.GroupBox1.Controls.Add(Me.dgvMoon01)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(256, 336)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Serialize"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.radMoon01)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.radMoon02)
        Me.Panel1.Controls.Add(Me.txtMoonTo)
        Me.Panel1.Controls.Add(Me.txtMoonFrom)
        Me.Panel1.Controls.Add(Me.radMoon03)
        Me.Panel1.Location = New System.Drawing.Point(8, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 88)
        Me.Panel1.TabIndex = 10
        '
        'radMoon01
        '
        Me.radMoon01.AutoSize = True
        Me.radMoon01.Location = New System.Drawing.Point(8, 8)
        Me.radMoon01.Name = "radMoon01"
        Me.radMoon01.Size = New System.Drawing.Size(163, 16)
        Me.radMoon01.TabIndex = 4
        Me.radMoon01.TabStop = True
        Me.radMoon01.Text = "2007-01-01 ～ 2007-01-31"
        Me.radMoon01.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(136, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 11)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "～"
        '
        'radMoon02
        '
        Me.radMoon02.AutoSize = True
        Me.radMoon02.Location = New System.Drawing.Point(8, 32)
        Me.radMoon02.Name = "radMoon02"
        Me.radMoon02.Size = New System.Drawing.Size(163, 16)
        Me.radMoon02.TabIndex = 5
        Me.radMoon02.TabStop = True
        Me.radMoon02.Text = "2007-01-01 ～ 2007-12-31"
        Me.radMoon02.UseVisualStyleBackColor = True
        '
        'txtMoonTo
        '
        Me.txtMoonTo.Location = New System.Drawing.Point(152, 55)
        Me.txtMoonTo.Name = "txtMoonTo"
        Me.txtMoonTo.Size = New System.Drawing.Size(72, 19)
        Me.txtMoonTo.TabIndex = 1
        Me.txtMoonTo.Text = "2025-12-31"
        '
        'txtMoonFrom
        '
        Me.txtMoonFrom.Location = New System.Drawing.Point(64, 55)
        Me.txtMoonFrom.Name = "txtMoonFrom"
        Me.txtMoonFrom.Size = New System.Drawing.Size(72, 19)
        Me.txtMoonFrom.TabIndex = 0
        Me.txtMoonFrom.Text = "1975-01-01"
        '
        'radMoon03
        '
        Me.radMoon03.AutoSize = True
        Me.radMoon03.Location = New System.Drawing.Point(8, 56)
        Me.radMoon03.Name = "radMoon03"
        Me.radMoon03.Size = New System.Drawing.Size(47, 16)
        Me.radMoon03.TabIndex = 6
        Me.radMoon03.TabStop = True
        Me.radMoon03.Text = "指定"
        Me.radMoon03.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbtnMoon01_01, Me.tsbtnMoon01_02})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 15)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(250, 25)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbtnMoon01_01
        '
        Me.tsbtnMoon01_01.Image = My.Resources.Resources.arrow_right
        Me.tsbtnMoon01_01.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnMoon01_01.Name = "tsbtnMoon01_01"
        Me.tsbtnMoon01_01.Size = New System.Drawing.Size(87, 22)
        Me.tsbtnMoon01_01.Text = "Perlから生成"
        '
        'tsbtnMoon01_02
        '
        Me.tsbtnMoon01_02.Image = My.Resources.Resources.disk
        Me.tsbtnMoon01_02.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnMoon01_02.Name = "tsbtnMoon01_02"
        Me.tsbtnMoon01_02.Size = New System.Drawing.Size(78, 22)
        Me.tsbtnMoon01_02.Text = "シリアライズ"
        '
        'dgvMoon01
        '
        Me.dgvMoon01.AutoGenerateColumns = False
        Me.dgvMoon01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMoon01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PhaseEnumDataGridViewTextBoxColumn, Me.DateDataGridViewTextBoxColumn1, Me.AgeDataGridViewTextBoxColumn1, Me.PhaseNameDataGridViewTextBoxColumn1})
        Me.dgvMoon01.DataSource = Me.bsMoon01
        Me.dgvMoon01.Location = New System.Drawing.Point(8, 144)
        Me.dgvMoon01.Name = "dgvMoon01"
        Me.dgvMoon01.RowTemplate.Height = 21
        Me.dgvMoon01.Size = New System.Drawing.Size(240, 184)
        Me.dgvMoon01.TabIndex = 8
        '
        'bsMoon01
        '
        Me.bsMoon01.DataSource = GetType(Moon)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(552, 366)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Holiday"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ToolStrip4)
        Me.GroupBox4.Controls.Add(Me.dgvHoliday02)
        Me.GroupBox4.Location = New System.Drawing.Point(288, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(248, 336)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Deserialize"
        '
        'ToolStrip4
        '
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbtnHoliday02_01})
        Me.ToolStrip4.Location = New System.Drawing.Point(3, 15)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(242, 25)
        Me.ToolStrip4.TabIndex = 8
        Me.ToolStrip4.Text = "ToolStrip4"
        '
        'tsbtnHoliday02_01
        '
        Me.tsbtnHoliday02_01.Image = My.Resources.Resources.disk
        Me.tsbtnHoliday02_01.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnHoliday02_01.Name = "tsbtnHoliday02_01"
        Me.tsbtnHoliday02_01.Size = New System.Drawing.Size(88, 22)
        Me.tsbtnHoliday02_01.Text = "デシリアライズ"
        '
        'dgvHoliday02
        '
        Me.dgvHoliday02.AutoGenerateColumns = False
        Me.dgvHoliday02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHoliday02.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn})
        Me.dgvHoliday02.DataSource = Me.bsHoliday02
        Me.dgvHoliday02.Location = New System.Drawing.Point(8, 48)
        Me.dgvHoliday02.Name = "dgvHoliday02"
        Me.dgvHoliday02.RowTemplate.Height = 21
        Me.dgvHoliday02.Size = New System.Drawing.Size(232, 280)
        Me.dgvHoliday02.TabIndex = 7
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'bsHoliday02
        '
        Me.bsHoliday02.DataSource = GetType(Holiday)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ToolStrip3)
        Me.GroupBox3.Controls.Add(Me.Panel2)
        Me.GroupBox3.Controls.Add(Me.dgvHoliday01)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(256, 336)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Serialize"
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbtnHoliday01_01, Me.tsbtnHoliday01_02})
        Me.ToolStrip3.Location = New System.Drawing.Point(3, 15)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(250, 25)
        Me.ToolStrip3.TabIndex = 10
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'tsbtnHoliday01_01
        '
        Me.tsbtnHoliday01_01.Image = My.Resources.Resources.arrow_right
        Me.tsbtnHoliday01_01.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnHoliday01_01.Name = "tsbtnHoliday01_01"
        Me.tsbtnHoliday01_01.Size = New System.Drawing.Size(87, 22)
        Me.tsbtnHoliday01_01.Text = "Perlから生成"
        '
        'tsbtnHoliday01_02
        '
        Me.tsbtnHoliday01_02.Image = My.Resources.Resources.disk
        Me.tsbtnHoliday01_02.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnHoliday01_02.Name = "tsbtnHoliday01_02"
        Me.tsbtnHoliday01_02.Size = New System.Drawing.Size(78, 22)
        Me.tsbtnHoliday01_02.Text = "シリアライズ"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.radHoliday01)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.radHoliday02)
        Me.Panel2.Controls.Add(Me.txtHolidayFrom)
        Me.Panel2.Controls.Add(Me.txtHolidayTo)
        Me.Panel2.Controls.Add(Me.radHoliday03)
        Me.Panel2.Location = New System.Drawing.Point(8, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(240, 88)
        Me.Panel2.TabIndex = 9
        '
        'radHoliday01
        '
        Me.radHoliday01.AutoSize = True
        Me.radHoliday01.Location = New System.Drawing.Point(8, 8)
        Me.radHoliday01.Name = "radHoliday01"
        Me.radHoliday01.Size = New System.Drawing.Size(163, 16)
        Me.radHoliday01.TabIndex = 4
        Me.radHoliday01.TabStop = True
        Me.radHoliday01.Text = "2007-01-01 ～ 2007-01-31"
        Me.radHoliday01.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(136, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 11)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "～"
        '
        'radHoliday02
        '
        Me.radHoliday02.AutoSize = True
        Me.radHoliday02.Location = New System.Drawing.Point(8, 32)
        Me.radHoliday02.Name = "radHoliday02"
        Me.radHoliday02.Size = New System.Drawing.Size(163, 16)
        Me.radHoliday02.TabIndex = 5
        Me.radHoliday02.TabStop = True
        Me.radHoliday02.Text = "2007-01-01 ～ 2007-12-31"
        Me.radHoliday02.UseVisualStyleBackColor = True
        '
        'txtHolidayFrom
        '
        Me.txtHolidayFrom.Location = New System.Drawing.Point(64, 55)
        Me.txtHolidayFrom.Name = "txtHolidayFrom"
        Me.txtHolidayFrom.Size = New System.Drawing.Size(72, 19)
        Me.txtHolidayFrom.TabIndex = 0
        Me.txtHolidayFrom.Text = "1975-01-01"
        '
        'txtHolidayTo
        '
        Me.txtHolidayTo.Location = New System.Drawing.Point(152, 55)
        Me.txtHolidayTo.Name = "txtHolidayTo"
        Me.txtHolidayTo.Size = New System.Drawing.Size(72, 19)
        Me.txtHolidayTo.TabIndex = 1
        Me.txtHolidayTo.Text = "2025-12-31"
        '
        'radHoliday03
        '
        Me.radHoliday03.AutoSize = True
        Me.radHoliday03.Location = New System.Drawing.Point(8, 56)
        Me.radHoliday03.Name = "radHoliday03"
        Me.radHoliday03.Size = New System.Drawing.Size(47, 16)
        Me.radHoliday03.TabIndex = 6
        Me.radHoliday03.TabStop = True
        Me.radHoliday03.Text = "指定"
        Me.radHoliday03.UseVisualStyleBackColor = True
        '
        'dgvHoliday01
        '
        Me.dgvHoliday01.AutoGenerateColumns = False
        Me.dgvHoliday01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHoliday01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.dgvHoliday01.DataSource = Me.bsHoliday01
        Me.dgvHoliday01.Location = New System.Drawing.Point(8, 144)
        Me.dgvHoliday01.Name = "dgvHoliday01"
        Me.dgvHoliday01.RowTemplate.Height = 21
        Me.dgvHoliday01.Size = New System.Drawing.Size(240, 184)
        Me.dgvHoliday01.TabIndex = 8
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Date"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'bsHoliday01
        '
        Me.bsHoliday01.DataSource = GetType(Holiday)
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(552, 366)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Prefecture"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ToolStrip6)
        Me.GroupBox5.Controls.Add(Me.dgvPref02)
        Me.GroupBox5.Location = New System.Drawing.Point(288, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(248, 337)
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Deserialize"
        '
        'ToolStrip6
        '
        Me.ToolStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbtnPrefecture02_01})
        Me.ToolStrip6.Location = New System.Drawing.Point(3, 15)
        Me.ToolStrip6.Name = "ToolStrip6"
        Me.ToolStrip6.Size = New System.Drawing.Size(242, 25)
        Me.ToolStrip6.TabIndex = 8
        Me.ToolStrip6.Text = "ToolStrip6"
        '
        'tsbtnPrefecture02_01
        '
        Me.tsbtnPrefecture02_01.Image = My.Resources.Resources.disk
        Me.tsbtnPrefecture02_01.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnPrefecture02_01.Name = "tsbtnPrefecture02_01"
        Me.tsbtnPrefecture02_01.Size = New System.Drawing.Size(88, 22)
        Me.tsbtnPrefecture02_01.Text = "デシリアライズ"
        '
        'dgvPref02
        '
        Me.dgvPref02.AutoGenerateColumns = False
        Me.dgvPref02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPref02.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PrecnoDataGridViewTextBoxColumn1, Me.URLDataGridViewTextBoxColumn1, Me.NameDataGridViewTextBoxColumn2})
        Me.dgvPref02.DataSource = Me.bsPref02
        Me.dgvPref02.Location = New System.Drawing.Point(8, 48)
        Me.dgvPref02.Name = "dgvPref02"
        Me.dgvPref02.RowTemplate.Height = 21
        Me.dgvPref02.Size = New System.Drawing.Size(232, 280)
        Me.dgvPref02.TabIndex = 7
        '
        'PrecnoDataGridViewTextBoxColumn1
        '
        Me.PrecnoDataGridViewTextBoxColumn1.DataPropertyName = "Prec_no"
        Me.PrecnoDataGridViewTextBoxColumn1.HeaderText = "Prec_no"
        Me.PrecnoDataGridViewTextBoxColumn1.Name = "PrecnoDataGridViewTextBoxColumn1"
        '
        'URLDataGridViewTextBoxColumn1
        '
        Me.URLDataGridViewTextBoxColumn1.DataPropertyName = "URL"
        Me.URLDataGridViewTextBoxColumn1.HeaderText = "URL"
        Me.URLDataGridViewTextBoxColumn1.Name = "URLDataGridViewTextBoxColumn1"
        '
        'NameDataGridViewTextBoxColumn2
        '
        Me.NameDataGridViewTextBoxColumn2.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn2.Name = "NameDataGridViewTextBoxColumn2"
        '
        'bsPref02
        '
        Me.bsPref02.DataSource = GetType(Prefecture)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ToolStrip5)
        Me.GroupBox6.Controls.Add(Me.dgvPref01)
        Me.GroupBox6.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(256, 337)
        Me.GroupBox6.TabIndex = 10
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Serialize"
        '
        'ToolStrip5
        '
        Me.ToolStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbtnPrefecture01_01, Me.tsbtnPrefecture01_02})
        Me.ToolStrip5.Location = New System.Drawing.Point(3, 15)
        Me.ToolStrip5.Name = "ToolStrip5"
        Me.ToolStrip5.Size = New System.Drawing.Size(250, 25)
        Me.ToolStrip5.TabIndex = 9
        Me.ToolStrip5.Text = "ToolStrip5"
        '
        'tsbtnPrefecture01_01
        '
        Me.tsbtnPrefecture01_01.Image = My.Resources.Resources.arrow_right
        Me.tsbtnPrefecture01_01.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnPrefecture01_01.Name = "tsbtnPrefecture01_01"
        Me.tsbtnPrefecture01_01.Size = New System.Drawing.Size(96, 22)
        Me.tsbtnPrefecture01_01.Text = "HTMLより解析"
        '
        'tsbtnPrefecture01_02
        '
        Me.tsbtnPrefecture01_02.Image = My.Resources.Resources.disk
        Me.tsbtnPrefecture01_02.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnPrefecture01_02.Name = "tsbtnPrefecture01_02"
        Me.tsbtnPrefecture01_02.Size = New System.Drawing.Size(78, 22)
        Me.tsbtnPrefecture01_02.Text = "シリアライズ"
        '
        'dgvPref01
        '
        Me.dgvPref01.AutoGenerateColumns = False
        Me.dgvPref01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPref01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PrecnoDataGridViewTextBoxColumn, Me.URLDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn1})
        Me.dgvPref01.DataSource = Me.bsPref01
        Me.dgvPref01.Location = New System.Drawing.Point(8, 48)
        Me.dgvPref01.Name = "dgvPref01"
        Me.dgvPref01.RowTemplate.Height = 21
        Me.dgvPref01.Size = New System.Drawing.Size(240, 280)
        Me.dgvPref01.TabIndex = 8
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
        'NameDataGridViewTextBoxColumn1
        '
        Me.NameDataGridViewTextBoxColumn1.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn1.Name = "NameDataGridViewTextBoxColumn1"
        '
        'bsPref01
        '
        Me.bsPref01.DataSource = GetType(Prefecture)
        '
        'PhaseEnumDataGridViewTextBoxColumn
        '
        Me.PhaseEnumDataGridViewTextBoxColumn.DataPropertyName = "PhaseEnum"
        Me.PhaseEnumDataGridViewTextBoxColumn.HeaderText = "PhaseEnum"
        Me.PhaseEnumDataGridViewTextBoxColumn.Name = "PhaseEnumDataGridViewTextBoxColumn"
        '
        'DateDataGridViewTextBoxColumn1
        '
        Me.DateDataGridViewTextBoxColumn1.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn1.Name = "DateDataGridViewTextBoxColumn1"
        '
        'AgeDataGridViewTextBoxColumn1
        '
        Me.AgeDataGridViewTextBoxColumn1.DataPropertyName = "Age"
        Me.AgeDataGridViewTextBoxColumn1.HeaderText = "Age"
        Me.AgeDataGridViewTextBoxColumn1.Name = "AgeDataGridViewTextBoxColumn1"
        '
        'PhaseNameDataGridViewTextBoxColumn1
        '
        Me.PhaseNameDataGridViewTextBoxColumn1.DataPropertyName = "PhaseName"
        Me.PhaseNameDataGridViewTextBoxColumn1.HeaderText = "PhaseName"
        Me.PhaseNameDataGridViewTextBoxColumn1.Name = "PhaseNameDataGridViewTextBoxColumn1"
        Me.PhaseNameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PhaseEnumDataGridViewTextBoxColumn1
        '
        Me.PhaseEnumDataGridViewTextBoxColumn1.DataPropertyName = "PhaseEnum"
        Me.PhaseEnumDataGridViewTextBoxColumn1.HeaderText = "PhaseEnum"
        Me.PhaseEnumDataGridViewTextBoxColumn1.Name = "PhaseEnumDataGridViewTextBoxColumn1"
        '
        'DateDataGridViewTextBoxColumn2
        '
        Me.DateDataGridViewTextBoxColumn2.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn2.Name = "DateDataGridViewTextBoxColumn2"
        '
        'AgeDataGridViewTextBoxColumn
        '
        Me.AgeDataGridViewTextBoxColumn.DataPropertyName = "Age"
        Me.AgeDataGridViewTextBoxColumn.HeaderText = "Age"
        Me.AgeDataGridViewTextBoxColumn.Name = "AgeDataGridViewTextBoxColumn"
        '
        'PhaseNameDataGridViewTextBoxColumn
        '
        Me.PhaseNameDataGridViewTextBoxColumn.DataPropertyName = "PhaseName"
        Me.PhaseNameDataGridViewTextBoxColumn.HeaderText = "PhaseName"
        Me.PhaseNameDataGridViewTextBoxColumn.Name = "PhaseNameDataGridViewTextBoxColumn"
        Me.PhaseNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DatMaker01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 423)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "DatMaker01"
        Me.Text = "DatMaker01"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.dgvMoon02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMoon02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.dgvMoon01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMoon01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        CType(Me.dgvHoliday02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHoliday02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dgvHoliday01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHoliday01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ToolStrip6.ResumeLayout(False)
        Me.ToolStrip6.PerformLayout()
        CType(Me.dgvPref02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPref02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ToolStrip5.ResumeLayout(False)
        Me.ToolStrip5.PerformLayout()
        CType(Me.dgvPref01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPref01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMoonTo As System.Windows.Forms.TextBox
    Friend WithEvents txtMoonFrom As System.Windows.Forms.TextBox
    Friend WithEvents radMoon03 As System.Windows.Forms.RadioButton
    Friend WithEvents radMoon02 As System.Windows.Forms.RadioButton
    Friend WithEvents radMoon01 As System.Windows.Forms.RadioButton
    Friend WithEvents dgvMoon02 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents bsMoon01 As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents radHoliday01 As System.Windows.Forms.RadioButton
    Friend WithEvents txtHolidayFrom As System.Windows.Forms.TextBox
    Friend WithEvents radHoliday03 As System.Windows.Forms.RadioButton
    Friend WithEvents txtHolidayTo As System.Windows.Forms.TextBox
    Friend WithEvents radHoliday02 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvHoliday02 As System.Windows.Forms.DataGridView
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsHoliday01 As System.Windows.Forms.BindingSource
    Friend WithEvents PhaseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvMoon01 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsMoon02 As System.Windows.Forms.BindingSource
    Friend WithEvents dgvHoliday01 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsHoliday02 As System.Windows.Forms.BindingSource
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvPref02 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvPref01 As System.Windows.Forms.DataGridView
    Friend WithEvents PrecnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents URLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsPref01 As System.Windows.Forms.BindingSource
    Friend WithEvents bsPref02 As System.Windows.Forms.BindingSource
    Friend WithEvents PrecnoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents URLDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbtnMoon02_01 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbtnMoon01_01 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnMoon01_02 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip4 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbtnHoliday02_01 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnHoliday01_01 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnHoliday01_02 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip6 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStrip5 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbtnPrefecture02_01 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnPrefecture01_01 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnPrefecture01_02 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PhaseEnumDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AgeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhaseNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhaseEnumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AgeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhaseNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
