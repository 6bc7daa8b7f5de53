<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.経費リストButton = New System.Windows.Forms.Button
        Me.経費データButton = New System.Windows.Forms.Button
        Me.売上データButton = New System.Windows.Forms.Button
        Me.集計Button = New System.Windows.Forms.Button
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.仕入データButton = New System.Windows.Forms.Button
        Me.仕入先リストButton = New System.Windows.Forms.Button
        Me.ライセンスTextBox = New System.Windows.Forms.TextBox
        Me.備考リストButton = New System.Windows.Forms.Button
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ファイルToolStripDropDownButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.バックアップと復元ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.バージョン情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.マニュアルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.年次更新Button = New System.Windows.Forms.Button
        Me.ライセンスTextBox1 = New System.Windows.Forms.TextBox
        Me.ライセンスTextBox2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.試用期間Label = New System.Windows.Forms.Label
        Me.仕入データDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.仕入データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.誰でも帳簿ミニDataSet = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSet
        Me.売上データDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.売上データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.経費データDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.経費データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ライセンス期間Label = New System.Windows.Forms.Label
        Me.仕入先リストBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.仕入先リストTableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入先リストTableAdapter
        Me.仕入データTableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入データTableAdapter
        Me.売上データTableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.売上データTableAdapter
        Me.経費データTableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費データTableAdapter
        Me.経費BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.経費TableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費TableAdapter
        Me.経費DataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.備考BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.備考TableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.備考TableAdapter
        Me.備考DataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.仕入データDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.仕入データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.誰でも帳簿ミニDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.売上データDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.売上データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.経費データDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.経費データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.仕入先リストBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.経費BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.経費DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.備考BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.備考DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '経費リストButton
        '
        Me.経費リストButton.BackColor = System.Drawing.Color.YellowGreen
        Me.経費リストButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.経費リストButton.Location = New System.Drawing.Point(160, 40)
        Me.経費リストButton.Name = "経費リストButton"
        Me.経費リストButton.Size = New System.Drawing.Size(70, 70)
        Me.経費リストButton.TabIndex = 17
        Me.経費リストButton.Text = "経　費リスト"
        Me.経費リストButton.UseVisualStyleBackColor = False
        '
        '経費データButton
        '
        Me.経費データButton.BackColor = System.Drawing.Color.Thistle
        Me.経費データButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.経費データButton.Location = New System.Drawing.Point(246, 40)
        Me.経費データButton.Name = "経費データButton"
        Me.経費データButton.Size = New System.Drawing.Size(70, 70)
        Me.経費データButton.TabIndex = 16
        Me.経費データButton.Text = " 経　費データ"
        Me.経費データButton.UseVisualStyleBackColor = False
        '
        '売上データButton
        '
        Me.売上データButton.BackColor = System.Drawing.Color.Thistle
        Me.売上データButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.売上データButton.Location = New System.Drawing.Point(160, 40)
        Me.売上データButton.Name = "売上データButton"
        Me.売上データButton.Size = New System.Drawing.Size(70, 70)
        Me.売上データButton.TabIndex = 15
        Me.売上データButton.Text = "売  上データ"
        Me.売上データButton.UseVisualStyleBackColor = False
        '
        '集計Button
        '
        Me.集計Button.BackColor = System.Drawing.Color.Gold
        Me.集計Button.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.集計Button.Location = New System.Drawing.Point(75, 40)
        Me.集計Button.Name = "集計Button"
        Me.集計Button.Size = New System.Drawing.Size(70, 70)
        Me.集計Button.TabIndex = 14
        Me.集計Button.Text = "集計"
        Me.集計Button.UseVisualStyleBackColor = False
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MonthCalendar1.Location = New System.Drawing.Point(30, 195)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 13
        '
        '仕入データButton
        '
        Me.仕入データButton.BackColor = System.Drawing.Color.Thistle
        Me.仕入データButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.仕入データButton.Location = New System.Drawing.Point(75, 40)
        Me.仕入データButton.Name = "仕入データButton"
        Me.仕入データButton.Size = New System.Drawing.Size(70, 70)
        Me.仕入データButton.TabIndex = 12
        Me.仕入データButton.Text = "仕  入データ"
        Me.仕入データButton.UseVisualStyleBackColor = False
        '
        '仕入先リストButton
        '
        Me.仕入先リストButton.BackColor = System.Drawing.Color.YellowGreen
        Me.仕入先リストButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.仕入先リストButton.Location = New System.Drawing.Point(75, 40)
        Me.仕入先リストButton.Name = "仕入先リストButton"
        Me.仕入先リストButton.Size = New System.Drawing.Size(70, 70)
        Me.仕入先リストButton.TabIndex = 11
        Me.仕入先リストButton.Text = "仕入先リスト"
        Me.仕入先リストButton.UseVisualStyleBackColor = False
        '
        'ライセンスTextBox
        '
        Me.ライセンスTextBox.Location = New System.Drawing.Point(351, 460)
        Me.ライセンスTextBox.Name = "ライセンスTextBox"
        Me.ライセンスTextBox.Size = New System.Drawing.Size(193, 19)
        Me.ライセンスTextBox.TabIndex = 24
        Me.ライセンスTextBox.Visible = False
        '
        '備考リストButton
        '
        Me.備考リストButton.BackColor = System.Drawing.Color.YellowGreen
        Me.備考リストButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.備考リストButton.Location = New System.Drawing.Point(246, 40)
        Me.備考リストButton.Name = "備考リストButton"
        Me.備考リストButton.Size = New System.Drawing.Size(70, 70)
        Me.備考リストButton.TabIndex = 25
        Me.備考リストButton.Text = "備　考リスト"
        Me.備考リストButton.UseVisualStyleBackColor = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルToolStripDropDownButton, Me.ToolStripDropDownButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(716, 25)
        Me.ToolStrip1.TabIndex = 26
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ファイルToolStripDropDownButton
        '
        Me.ファイルToolStripDropDownButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ファイルToolStripDropDownButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バックアップと復元ToolStripMenuItem})
        Me.ファイルToolStripDropDownButton.Image = CType(resources.GetObject("ファイルToolStripDropDownButton.Image"), System.Drawing.Image)
        Me.ファイルToolStripDropDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ファイルToolStripDropDownButton.Name = "ファイルToolStripDropDownButton"
        Me.ファイルToolStripDropDownButton.Size = New System.Drawing.Size(81, 22)
        Me.ファイルToolStripDropDownButton.Text = "　ファイル"
        '
        'バックアップと復元ToolStripMenuItem
        '
        Me.バックアップと復元ToolStripMenuItem.Name = "バックアップと復元ToolStripMenuItem"
        Me.バックアップと復元ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.バックアップと復元ToolStripMenuItem.Text = "バックアップと復元"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バージョン情報ToolStripMenuItem, Me.マニュアルToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(69, 22)
        Me.ToolStripDropDownButton1.Text = "　ヘルプ"
        '
        'バージョン情報ToolStripMenuItem
        '
        Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
        Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.バージョン情報ToolStripMenuItem.Text = "バージョン情報"
        '
        'マニュアルToolStripMenuItem
        '
        Me.マニュアルToolStripMenuItem.Name = "マニュアルToolStripMenuItem"
        Me.マニュアルToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.マニュアルToolStripMenuItem.Text = "マニュアル"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(280, 195)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(389, 189)
        Me.TabControl1.TabIndex = 27
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage2.Controls.Add(Me.売上データButton)
        Me.TabPage2.Controls.Add(Me.仕入データButton)
        Me.TabPage2.Controls.Add(Me.経費データButton)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(381, 163)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "データ入力"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage3.Controls.Add(Me.集計Button)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(381, 163)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "集計"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage1.Controls.Add(Me.経費リストButton)
        Me.TabPage1.Controls.Add(Me.仕入先リストButton)
        Me.TabPage1.Controls.Add(Me.備考リストButton)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(381, 163)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "基礎項目設定"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage4.Controls.Add(Me.年次更新Button)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(381, 163)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "年次更新"
        '
        '年次更新Button
        '
        Me.年次更新Button.BackColor = System.Drawing.Color.IndianRed
        Me.年次更新Button.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.年次更新Button.Location = New System.Drawing.Point(75, 40)
        Me.年次更新Button.Name = "年次更新Button"
        Me.年次更新Button.Size = New System.Drawing.Size(70, 70)
        Me.年次更新Button.TabIndex = 26
        Me.年次更新Button.Text = "年  次更新"
        Me.年次更新Button.UseVisualStyleBackColor = False
        '
        'ライセンスTextBox1
        '
        Me.ライセンスTextBox1.Location = New System.Drawing.Point(69, 80)
        Me.ライセンスTextBox1.Name = "ライセンスTextBox1"
        Me.ライセンスTextBox1.Size = New System.Drawing.Size(100, 19)
        Me.ライセンスTextBox1.TabIndex = 28
        Me.ライセンスTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ライセンスTextBox2
        '
        Me.ライセンスTextBox2.Location = New System.Drawing.Point(205, 80)
        Me.ライセンスTextBox2.Name = "ライセンスTextBox2"
        Me.ライセンスTextBox2.Size = New System.Drawing.Size(100, 19)
        Me.ライセンスTextBox2.TabIndex = 29
        Me.ライセンスTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(176, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 16)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "～"
        '
        '試用期間Label
        '
        Me.試用期間Label.AutoSize = True
        Me.試用期間Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.試用期間Label.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.試用期間Label.Location = New System.Drawing.Point(12, 56)
        Me.試用期間Label.Name = "試用期間Label"
        Me.試用期間Label.Size = New System.Drawing.Size(72, 16)
        Me.試用期間Label.TabIndex = 31
        Me.試用期間Label.Text = "試用期間"
        '
        '仕入データDataGridView
        '
        Me.仕入データDataGridView.AutoGenerateColumns = False
        Me.仕入データDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5})
        Me.仕入データDataGridView.DataSource = Me.仕入データBindingSource
        Me.仕入データDataGridView.Location = New System.Drawing.Point(165, 396)
        Me.仕入データDataGridView.Name = "仕入データDataGridView"
        Me.仕入データDataGridView.RowTemplate.Height = 21
        Me.仕入データDataGridView.Size = New System.Drawing.Size(116, 36)
        Me.仕入データDataGridView.TabIndex = 33
        Me.仕入データDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "仕入日"
        Me.DataGridViewTextBoxColumn2.HeaderText = "仕入日"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "仕入先"
        Me.DataGridViewTextBoxColumn3.HeaderText = "仕入先"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "仕入金額"
        Me.DataGridViewTextBoxColumn4.HeaderText = "仕入金額"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "仕入データNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "仕入データNo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "仕入日データ"
        Me.DataGridViewTextBoxColumn5.HeaderText = "仕入日データ"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        '仕入データBindingSource
        '
        Me.仕入データBindingSource.DataMember = "仕入データ"
        Me.仕入データBindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        '誰でも帳簿ミニDataSet
        '
        Me.誰でも帳簿ミニDataSet.DataSetName = "誰でも帳簿ミニDataSet"
        Me.誰でも帳簿ミニDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '売上データDataGridView
        '
        Me.売上データDataGridView.AutoGenerateColumns = False
        Me.売上データDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.売上データDataGridView.DataSource = Me.売上データBindingSource
        Me.売上データDataGridView.Location = New System.Drawing.Point(166, 438)
        Me.売上データDataGridView.Name = "売上データDataGridView"
        Me.売上データDataGridView.RowTemplate.Height = 21
        Me.売上データDataGridView.Size = New System.Drawing.Size(116, 36)
        Me.売上データDataGridView.TabIndex = 33
        Me.売上データDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "売上データNo"
        Me.DataGridViewTextBoxColumn6.HeaderText = "売上データNo"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "売上日"
        Me.DataGridViewTextBoxColumn7.HeaderText = "売上日"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "売上金額"
        Me.DataGridViewTextBoxColumn8.HeaderText = "売上金額"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "売上日データ"
        Me.DataGridViewTextBoxColumn9.HeaderText = "売上日データ"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        '売上データBindingSource
        '
        Me.売上データBindingSource.DataMember = "売上データ"
        Me.売上データBindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        '経費データDataGridView
        '
        Me.経費データDataGridView.AutoGenerateColumns = False
        Me.経費データDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn14})
        Me.経費データDataGridView.DataSource = Me.経費データBindingSource
        Me.経費データDataGridView.Location = New System.Drawing.Point(165, 480)
        Me.経費データDataGridView.Name = "経費データDataGridView"
        Me.経費データDataGridView.RowTemplate.Height = 21
        Me.経費データDataGridView.Size = New System.Drawing.Size(116, 33)
        Me.経費データDataGridView.TabIndex = 33
        Me.経費データDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "経費日"
        Me.DataGridViewTextBoxColumn11.HeaderText = "経費日"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "経費種類"
        Me.DataGridViewTextBoxColumn12.HeaderText = "経費種類"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "備考"
        Me.DataGridViewTextBoxColumn15.HeaderText = "備考"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "経費金額"
        Me.DataGridViewTextBoxColumn13.HeaderText = "経費金額"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "経費データNo"
        Me.DataGridViewTextBoxColumn10.HeaderText = "経費データNo"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "経費日データ"
        Me.DataGridViewTextBoxColumn14.HeaderText = "経費日データ"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        '経費データBindingSource
        '
        Me.経費データBindingSource.DataMember = "経費データ"
        Me.経費データBindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        'ライセンス期間Label
        '
        Me.ライセンス期間Label.AutoSize = True
        Me.ライセンス期間Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ライセンス期間Label.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ライセンス期間Label.Location = New System.Drawing.Point(12, 56)
        Me.ライセンス期間Label.Name = "ライセンス期間Label"
        Me.ライセンス期間Label.Size = New System.Drawing.Size(100, 16)
        Me.ライセンス期間Label.TabIndex = 34
        Me.ライセンス期間Label.Text = "ライセンス期間"
        '
        '仕入先リストBindingSource
        '
        Me.仕入先リストBindingSource.DataMember = "仕入先リスト"
        Me.仕入先リストBindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        '仕入先リストTableAdapter
        '
        Me.仕入先リストTableAdapter.ClearBeforeFill = True
        '
        '仕入データTableAdapter
        '
        Me.仕入データTableAdapter.ClearBeforeFill = True
        '
        '売上データTableAdapter
        '
        Me.売上データTableAdapter.ClearBeforeFill = True
        '
        '経費データTableAdapter
        '
        Me.経費データTableAdapter.ClearBeforeFill = True
        '
        '経費BindingSource
        '
        Me.経費BindingSource.DataMember = "経費"
        Me.経費BindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        '経費TableAdapter
        '
        Me.経費TableAdapter.ClearBeforeFill = True
        '
        '経費DataGridView
        '
        Me.経費DataGridView.AutoGenerateColumns = False
        Me.経費DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.経費DataGridView.DataSource = Me.経費BindingSource
        Me.経費DataGridView.Location = New System.Drawing.Point(45, 396)
        Me.経費DataGridView.Name = "経費DataGridView"
        Me.経費DataGridView.RowTemplate.Height = 21
        Me.経費DataGridView.Size = New System.Drawing.Size(114, 36)
        Me.経費DataGridView.TabIndex = 34
        Me.経費DataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn16.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "経費種類"
        Me.DataGridViewTextBoxColumn17.HeaderText = "経費種類"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        '備考BindingSource
        '
        Me.備考BindingSource.DataMember = "備考"
        Me.備考BindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        '備考TableAdapter
        '
        Me.備考TableAdapter.ClearBeforeFill = True
        '
        '備考DataGridView
        '
        Me.備考DataGridView.AutoGenerateColumns = False
        Me.備考DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.備考DataGridView.DataSource = Me.備考BindingSource
        Me.備考DataGridView.Location = New System.Drawing.Point(45, 438)
        Me.備考DataGridView.Name = "備考DataGridView"
        Me.備考DataGridView.RowTemplate.Height = 21
        Me.備考DataGridView.Size = New System.Drawing.Size(114, 36)
        Me.備考DataGridView.TabIndex = 34
        Me.備考DataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn18.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "備考"
        Me.DataGridViewTextBoxColumn19.HeaderText = "備考"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(716, 572)
        Me.Controls.Add(Me.備考DataGridView)
        Me.Controls.Add(Me.経費DataGridView)
        Me.Controls.Add(Me.ライセンス期間Label)
        Me.Controls.Add(Me.経費データDataGridView)
        Me.Controls.Add(Me.売上データDataGridView)
        Me.Controls.Add(Me.試用期間Label)
        Me.Controls.Add(Me.仕入データDataGridView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ライセンスTextBox2)
        Me.Controls.Add(Me.ライセンスTextBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.ライセンスTextBox)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "誰でも帳簿ミニ"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        CType(Me.仕入データDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.仕入データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.誰でも帳簿ミニDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.売上データDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.売上データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.経費データDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.経費データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.仕入先リストBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.経費BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.経費DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.備考BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.備考DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 経費リストButton As System.Windows.Forms.Button
    Friend WithEvents 経費データButton As System.Windows.Forms.Button
    Friend WithEvents 売上データButton As System.Windows.Forms.Button
    Friend WithEvents 集計Button As System.Windows.Forms.Button
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents 仕入データButton As System.Windows.Forms.Button
    Friend WithEvents 仕入先リストButton As System.Windows.Forms.Button
    Friend WithEvents ライセンスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 備考リストButton As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents バージョン情報ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents マニュアルToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ライセンスTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ライセンスTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 試用期間Label As System.Windows.Forms.Label
    Friend WithEvents 年次更新Button As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents 誰でも帳簿ミニDataSet As 誰でも帳簿ミニ.誰でも帳簿ミニDataSet
    Friend WithEvents 仕入先リストBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 仕入先リストTableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入先リストTableAdapter
    Friend WithEvents 仕入データBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 仕入データTableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入データTableAdapter
    Friend WithEvents 仕入データDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 売上データBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 売上データTableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.売上データTableAdapter
    Friend WithEvents 売上データDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 経費データBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 経費データTableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費データTableAdapter
    Friend WithEvents 経費データDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ライセンス期間Label As System.Windows.Forms.Label
    Friend WithEvents ファイルToolStripDropDownButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents バックアップと復元ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 経費BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 経費TableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費TableAdapter
    Friend WithEvents 経費DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 備考BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 備考TableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.備考TableAdapter
    Friend WithEvents 備考DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
