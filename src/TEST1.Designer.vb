<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TEST1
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
        Me.components = New System.ComponentModel.Container
        Me.Tw01DataGridView = New System.Windows.Forms.DataGridView
        Me.sakubouiColumn = New System.Windows.Forms.DataGridViewImageColumn
        Me.YmdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KokuminDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RokuyouDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SekkimDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SekkifDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ZassetuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SekkuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KionmaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KionminDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HinodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HinoiriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GetureiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SakubouDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KyurekiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NentyuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tw01BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarteVioDataSet = New SolviRia.GarteVioDataSet
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        CType(Me.Tw01DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tw01BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarteVioDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tw01DataGridView
        '
        Me.Tw01DataGridView.AllowUserToAddRows = False
        Me.Tw01DataGridView.AllowUserToDeleteRows = False
        Me.Tw01DataGridView.AllowUserToOrderColumns = True
        Me.Tw01DataGridView.AllowUserToResizeRows = False
        Me.Tw01DataGridView.AutoGenerateColumns = False
        Me.Tw01DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Tw01DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.sakubouiColumn, Me.YmdDataGridViewTextBoxColumn, Me.KokuminDataGridViewTextBoxColumn, Me.RokuyouDataGridViewTextBoxColumn, Me.SekkimDataGridViewTextBoxColumn, Me.SekkifDataGridViewCheckBoxColumn, Me.ZassetuDataGridViewTextBoxColumn, Me.SekkuDataGridViewTextBoxColumn, Me.KionDataGridViewTextBoxColumn, Me.KionmaxDataGridViewTextBoxColumn, Me.KionminDataGridViewTextBoxColumn, Me.HinodeDataGridViewTextBoxColumn, Me.HinoiriDataGridViewTextBoxColumn, Me.GetureiDataGridViewTextBoxColumn, Me.SakubouDataGridViewTextBoxColumn, Me.KyurekiDataGridViewTextBoxColumn, Me.NentyuDataGridViewTextBoxColumn})
        Me.Tw01DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tw01DataGridView.Location = New System.Drawing.Point(0, 25)
        Me.Tw01DataGridView.MultiSelect = False
        Me.Tw01DataGridView.Name = "Tw01DataGridView"
        Me.Tw01DataGridView.ReadOnly = True
        Me.Tw01DataGridView.RowHeadersVisible = False
        Me.Tw01DataGridView.RowTemplate.Height = 21
        Me.Tw01DataGridView.Size = New System.Drawing.Size(592, 341)
        Me.Tw01DataGridView.TabIndex = 1
        '
        'sakubouiColumn
        '
        Me.sakubouiColumn.HeaderText = "sakuboui"
        Me.sakubouiColumn.Name = "sakubouiColumn"
        Me.sakubouiColumn.ReadOnly = True
        '
        'YmdDataGridViewTextBoxColumn
        '
        Me.YmdDataGridViewTextBoxColumn.DataPropertyName = "ymd"
        Me.YmdDataGridViewTextBoxColumn.HeaderText = "ymd"
        Me.YmdDataGridViewTextBoxColumn.Name = "YmdDataGridViewTextBoxColumn"
        Me.YmdDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KokuminDataGridViewTextBoxColumn
        '
        Me.KokuminDataGridViewTextBoxColumn.DataPropertyName = "kokumin"
        Me.KokuminDataGridViewTextBoxColumn.HeaderText = "kokumin"
        Me.KokuminDataGridViewTextBoxColumn.Name = "KokuminDataGridViewTextBoxColumn"
        Me.KokuminDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RokuyouDataGridViewTextBoxColumn
        '
        Me.RokuyouDataGridViewTextBoxColumn.DataPropertyName = "rokuyou"
        Me.RokuyouDataGridViewTextBoxColumn.HeaderText = "rokuyou"
        Me.RokuyouDataGridViewTextBoxColumn.Name = "RokuyouDataGridViewTextBoxColumn"
        Me.RokuyouDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SekkimDataGridViewTextBoxColumn
        '
        Me.SekkimDataGridViewTextBoxColumn.DataPropertyName = "sekkim"
        Me.SekkimDataGridViewTextBoxColumn.HeaderText = "sekkim"
        Me.SekkimDataGridViewTextBoxColumn.Name = "SekkimDataGridViewTextBoxColumn"
        Me.SekkimDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SekkifDataGridViewCheckBoxColumn
        '
        Me.SekkifDataGridViewCheckBoxColumn.DataPropertyName = "sekkif"
        Me.SekkifDataGridViewCheckBoxColumn.HeaderText = "sekkif"
        Me.SekkifDataGridViewCheckBoxColumn.Name = "SekkifDataGridViewCheckBoxColumn"
        Me.SekkifDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'ZassetuDataGridViewTextBoxColumn
        '
        Me.ZassetuDataGridViewTextBoxColumn.DataPropertyName = "zassetu"
        Me.ZassetuDataGridViewTextBoxColumn.HeaderText = "zassetu"
        Me.ZassetuDataGridViewTextBoxColumn.Name = "ZassetuDataGridViewTextBoxColumn"
        Me.ZassetuDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SekkuDataGridViewTextBoxColumn
        '
        Me.SekkuDataGridViewTextBoxColumn.DataPropertyName = "sekku"
        Me.SekkuDataGridViewTextBoxColumn.HeaderText = "sekku"
        Me.SekkuDataGridViewTextBoxColumn.Name = "SekkuDataGridViewTextBoxColumn"
        Me.SekkuDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KionDataGridViewTextBoxColumn
        '
        Me.KionDataGridViewTextBoxColumn.DataPropertyName = "kion"
        Me.KionDataGridViewTextBoxColumn.HeaderText = "kion"
        Me.KionDataGridViewTextBoxColumn.Name = "KionDataGridViewTextBoxColumn"
        Me.KionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KionmaxDataGridViewTextBoxColumn
        '
        Me.KionmaxDataGridViewTextBoxColumn.DataPropertyName = "kion_max"
        Me.KionmaxDataGridViewTextBoxColumn.HeaderText = "kion_max"
        Me.KionmaxDataGridViewTextBoxColumn.Name = "KionmaxDataGridViewTextBoxColumn"
        Me.KionmaxDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KionminDataGridViewTextBoxColumn
        '
        Me.KionminDataGridViewTextBoxColumn.DataPropertyName = "kion_min"
        Me.KionminDataGridViewTextBoxColumn.HeaderText = "kion_min"
        Me.KionminDataGridViewTextBoxColumn.Name = "KionminDataGridViewTextBoxColumn"
        Me.KionminDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HinodeDataGridViewTextBoxColumn
        '
        Me.HinodeDataGridViewTextBoxColumn.DataPropertyName = "hinode"
        Me.HinodeDataGridViewTextBoxColumn.HeaderText = "hinode"
        Me.HinodeDataGridViewTextBoxColumn.Name = "HinodeDataGridViewTextBoxColumn"
        Me.HinodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HinoiriDataGridViewTextBoxColumn
        '
        Me.HinoiriDataGridViewTextBoxColumn.DataPropertyName = "hinoiri"
        Me.HinoiriDataGridViewTextBoxColumn.HeaderText = "hinoiri"
        Me.HinoiriDataGridViewTextBoxColumn.Name = "HinoiriDataGridViewTextBoxColumn"
        Me.HinoiriDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GetureiDataGridViewTextBoxColumn
        '
        Me.GetureiDataGridViewTextBoxColumn.DataPropertyName = "geturei"
        Me.GetureiDataGridViewTextBoxColumn.HeaderText = "geturei"
        Me.GetureiDataGridViewTextBoxColumn.Name = "GetureiDataGridViewTextBoxColumn"
        Me.GetureiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SakubouDataGridViewTextBoxColumn
        '
        Me.SakubouDataGridViewTextBoxColumn.DataPropertyName = "sakubou"
        Me.SakubouDataGridViewTextBoxColumn.HeaderText = "sakubou"
        Me.SakubouDataGridViewTextBoxColumn.Name = "SakubouDataGridViewTextBoxColumn"
        Me.SakubouDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KyurekiDataGridViewTextBoxColumn
        '
        Me.KyurekiDataGridViewTextBoxColumn.DataPropertyName = "kyureki"
        Me.KyurekiDataGridViewTextBoxColumn.HeaderText = "kyureki"
        Me.KyurekiDataGridViewTextBoxColumn.Name = "KyurekiDataGridViewTextBoxColumn"
        Me.KyurekiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NentyuDataGridViewTextBoxColumn
        '
        Me.NentyuDataGridViewTextBoxColumn.DataPropertyName = "nentyu"
        Me.NentyuDataGridViewTextBoxColumn.HeaderText = "nentyu"
        Me.NentyuDataGridViewTextBoxColumn.Name = "NentyuDataGridViewTextBoxColumn"
        Me.NentyuDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GarteVioDataSet
        '
        Me.GarteVioDataSet.DataSetName = "GarteVioDataSet"
        Me.GarteVioDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripTextBox2, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(592, 25)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(70, 25)
        Me.ToolStripTextBox1.Text = "2007-6-1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(17, 22)
        Me.ToolStripLabel1.Text = "～"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(70, 25)
        Me.ToolStripTextBox2.Text = "2007-6-30"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.arrow_undo
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(110, 22)
        Me.ToolStripButton1.Text = "Perlスクリプト実行"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.disk
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(78, 22)
        Me.ToolStripButton2.Text = "シリアライズ"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.disk
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(88, 22)
        Me.ToolStripButton3.Text = "デシリアライズ"
        '
        'TEST1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.Tw01DataGridView)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "TEST1"
        Me.Text = "TEST1"
        CType(Me.Tw01DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tw01BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarteVioDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GarteVioDataSet As SolviRia.GarteVioDataSet
    Friend WithEvents Tw01BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tw01DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents YmdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KokuminDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RokuyouDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SekkimDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SekkifDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ZassetuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SekkuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KionmaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KionminDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HinodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HinoiriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetureiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SakubouDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KyurekiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NentyuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sakubouiColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton

End Class
