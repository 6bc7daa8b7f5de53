<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class バックアップForm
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
        Me.components = New System.ComponentModel.Container()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.経費データDataGridView = New System.Windows.Forms.DataGridView()
        Me.仕入データDataGridView = New System.Windows.Forms.DataGridView()
        Me.売上データDataGridView = New System.Windows.Forms.DataGridView()
        Me.データバックアップRadioButton = New System.Windows.Forms.RadioButton()
        Me.バックアップデータ復元RadioButton = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.経費DataGridView = New System.Windows.Forms.DataGridView()
        Me.仕入先リストDataGridView = New System.Windows.Forms.DataGridView()
        Me.備考DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.誰でも帳簿ミニDataSet = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSet()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.仕入先リストBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.経費BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.売上データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.仕入データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.経費データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.経費データTableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費データTableAdapter()
        Me.仕入データTableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入データTableAdapter()
        Me.売上データTableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.売上データTableAdapter()
        Me.経費TableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費TableAdapter()
        Me.仕入先リストTableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入先リストTableAdapter()
        Me.備考TableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.備考TableAdapter()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.経費データDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.仕入データDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.売上データDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.経費DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.仕入先リストDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.備考DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.備考BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.誰でも帳簿ミニDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.仕入先リストBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.経費BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.売上データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.仕入データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.経費データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.SeaShell
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.Location = New System.Drawing.Point(250, 313)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(59, 56)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "キャンセル"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Location = New System.Drawing.Point(48, 141)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(369, 63)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "保存するデータフォルダ"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(18, 26)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(281, 19)
        Me.TextBox2.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(48, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(369, 63)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "保存するディレクトリ"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.Location = New System.Drawing.Point(305, 25)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(54, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "参照"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(18, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(281, 19)
        Me.TextBox1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SandyBrown
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(174, 313)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 56)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "実行"
        Me.Button1.UseVisualStyleBackColor = False
        '
        '経費データDataGridView
        '
        Me.経費データDataGridView.AutoGenerateColumns = False
        Me.経費データDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.経費データDataGridView.DataSource = Me.経費データBindingSource
        Me.経費データDataGridView.Location = New System.Drawing.Point(12, 375)
        Me.経費データDataGridView.Name = "経費データDataGridView"
        Me.経費データDataGridView.RowTemplate.Height = 21
        Me.経費データDataGridView.Size = New System.Drawing.Size(58, 43)
        Me.経費データDataGridView.TabIndex = 15
        Me.経費データDataGridView.Visible = False
        '
        '仕入データDataGridView
        '
        Me.仕入データDataGridView.AutoGenerateColumns = False
        Me.仕入データDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.仕入データDataGridView.DataSource = Me.仕入データBindingSource
        Me.仕入データDataGridView.Location = New System.Drawing.Point(12, 327)
        Me.仕入データDataGridView.Name = "仕入データDataGridView"
        Me.仕入データDataGridView.RowTemplate.Height = 21
        Me.仕入データDataGridView.Size = New System.Drawing.Size(58, 42)
        Me.仕入データDataGridView.TabIndex = 15
        Me.仕入データDataGridView.Visible = False
        '
        '売上データDataGridView
        '
        Me.売上データDataGridView.AutoGenerateColumns = False
        Me.売上データDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.売上データDataGridView.DataSource = Me.売上データBindingSource
        Me.売上データDataGridView.Location = New System.Drawing.Point(12, 279)
        Me.売上データDataGridView.Name = "売上データDataGridView"
        Me.売上データDataGridView.RowTemplate.Height = 21
        Me.売上データDataGridView.Size = New System.Drawing.Size(58, 42)
        Me.売上データDataGridView.TabIndex = 15
        Me.売上データDataGridView.Visible = False
        '
        'データバックアップRadioButton
        '
        Me.データバックアップRadioButton.AutoSize = True
        Me.データバックアップRadioButton.Location = New System.Drawing.Point(48, 12)
        Me.データバックアップRadioButton.Name = "データバックアップRadioButton"
        Me.データバックアップRadioButton.Size = New System.Drawing.Size(101, 16)
        Me.データバックアップRadioButton.TabIndex = 16
        Me.データバックアップRadioButton.TabStop = True
        Me.データバックアップRadioButton.Text = "データバックアップ"
        Me.データバックアップRadioButton.UseVisualStyleBackColor = True
        '
        'バックアップデータ復元RadioButton
        '
        Me.バックアップデータ復元RadioButton.AutoSize = True
        Me.バックアップデータ復元RadioButton.Location = New System.Drawing.Point(48, 34)
        Me.バックアップデータ復元RadioButton.Name = "バックアップデータ復元RadioButton"
        Me.バックアップデータ復元RadioButton.Size = New System.Drawing.Size(125, 16)
        Me.バックアップデータ復元RadioButton.TabIndex = 17
        Me.バックアップデータ復元RadioButton.TabStop = True
        Me.バックアップデータ復元RadioButton.Text = "バックアップデータ復元"
        Me.バックアップデータ復元RadioButton.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Location = New System.Drawing.Point(48, 237)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(369, 63)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "復元するデータフォルダ"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button4.Location = New System.Drawing.Point(305, 24)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(54, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "参照"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(18, 26)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(281, 19)
        Me.TextBox3.TabIndex = 4
        '
        '経費DataGridView
        '
        Me.経費DataGridView.AutoGenerateColumns = False
        Me.経費DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.経費DataGridView.DataSource = Me.経費BindingSource
        Me.経費DataGridView.Location = New System.Drawing.Point(321, 327)
        Me.経費DataGridView.Name = "経費DataGridView"
        Me.経費DataGridView.RowTemplate.Height = 21
        Me.経費DataGridView.Size = New System.Drawing.Size(75, 39)
        Me.経費DataGridView.TabIndex = 18
        Me.経費DataGridView.Visible = False
        '
        '仕入先リストDataGridView
        '
        Me.仕入先リストDataGridView.AutoGenerateColumns = False
        Me.仕入先リストDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.仕入先リストDataGridView.DataSource = Me.仕入先リストBindingSource
        Me.仕入先リストDataGridView.Location = New System.Drawing.Point(402, 326)
        Me.仕入先リストDataGridView.Name = "仕入先リストDataGridView"
        Me.仕入先リストDataGridView.RowTemplate.Height = 21
        Me.仕入先リストDataGridView.Size = New System.Drawing.Size(72, 40)
        Me.仕入先リストDataGridView.TabIndex = 18
        Me.仕入先リストDataGridView.Visible = False
        '
        '備考DataGridView
        '
        Me.備考DataGridView.AutoGenerateColumns = False
        Me.備考DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.備考DataGridView.DataSource = Me.備考BindingSource
        Me.備考DataGridView.Location = New System.Drawing.Point(321, 372)
        Me.備考DataGridView.Name = "備考DataGridView"
        Me.備考DataGridView.RowTemplate.Height = 21
        Me.備考DataGridView.Size = New System.Drawing.Size(75, 34)
        Me.備考DataGridView.TabIndex = 18
        Me.備考DataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn20.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "備考"
        Me.DataGridViewTextBoxColumn21.HeaderText = "備考"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        '備考BindingSource
        '
        Me.備考BindingSource.DataMember = "備考"
        Me.備考BindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        '誰でも帳簿ミニDataSet
        '
        Me.誰でも帳簿ミニDataSet.DataSetName = "誰でも帳簿ミニDataSet"
        Me.誰でも帳簿ミニDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn18.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "仕入先"
        Me.DataGridViewTextBoxColumn19.HeaderText = "仕入先"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        '仕入先リストBindingSource
        '
        Me.仕入先リストBindingSource.DataMember = "仕入先リスト"
        Me.仕入先リストBindingSource.DataSource = Me.誰でも帳簿ミニDataSet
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
        '経費BindingSource
        '
        Me.経費BindingSource.DataMember = "経費"
        Me.経費BindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "売上データNo"
        Me.DataGridViewTextBoxColumn12.HeaderText = "売上データNo"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "売上日"
        Me.DataGridViewTextBoxColumn13.HeaderText = "売上日"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "売上金額"
        Me.DataGridViewTextBoxColumn14.HeaderText = "売上金額"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "売上日データ"
        Me.DataGridViewTextBoxColumn15.HeaderText = "売上日データ"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        '売上データBindingSource
        '
        Me.売上データBindingSource.DataMember = "売上データ"
        Me.売上データBindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "仕入データNo"
        Me.DataGridViewTextBoxColumn7.HeaderText = "仕入データNo"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "仕入日"
        Me.DataGridViewTextBoxColumn8.HeaderText = "仕入日"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "仕入先"
        Me.DataGridViewTextBoxColumn9.HeaderText = "仕入先"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "仕入金額"
        Me.DataGridViewTextBoxColumn10.HeaderText = "仕入金額"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "仕入日データ"
        Me.DataGridViewTextBoxColumn11.HeaderText = "仕入日データ"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        '仕入データBindingSource
        '
        Me.仕入データBindingSource.DataMember = "仕入データ"
        Me.仕入データBindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "経費データNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "経費データNo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "経費日"
        Me.DataGridViewTextBoxColumn2.HeaderText = "経費日"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "経費種類"
        Me.DataGridViewTextBoxColumn3.HeaderText = "経費種類"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "経費金額"
        Me.DataGridViewTextBoxColumn4.HeaderText = "経費金額"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "経費日データ"
        Me.DataGridViewTextBoxColumn5.HeaderText = "経費日データ"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "備考"
        Me.DataGridViewTextBoxColumn6.HeaderText = "備考"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        '経費データBindingSource
        '
        Me.経費データBindingSource.DataMember = "経費データ"
        Me.経費データBindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        '経費データTableAdapter
        '
        Me.経費データTableAdapter.ClearBeforeFill = True
        '
        '仕入データTableAdapter
        '
        Me.仕入データTableAdapter.ClearBeforeFill = True
        '
        '売上データTableAdapter
        '
        Me.売上データTableAdapter.ClearBeforeFill = True
        '
        '経費TableAdapter
        '
        Me.経費TableAdapter.ClearBeforeFill = True
        '
        '仕入先リストTableAdapter
        '
        Me.仕入先リストTableAdapter.ClearBeforeFill = True
        '
        '備考TableAdapter
        '
        Me.備考TableAdapter.ClearBeforeFill = True
        '
        'バックアップForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 438)
        Me.Controls.Add(Me.備考DataGridView)
        Me.Controls.Add(Me.仕入先リストDataGridView)
        Me.Controls.Add(Me.経費DataGridView)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.バックアップデータ復元RadioButton)
        Me.Controls.Add(Me.データバックアップRadioButton)
        Me.Controls.Add(Me.売上データDataGridView)
        Me.Controls.Add(Me.仕入データDataGridView)
        Me.Controls.Add(Me.経費データDataGridView)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "バックアップForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "バックアップForm"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.経費データDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.仕入データDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.売上データDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.経費DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.仕入先リストDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.備考DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.備考BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.誰でも帳簿ミニDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.仕入先リストBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.経費BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.売上データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.仕入データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.経費データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents 誰でも帳簿ミニDataSet As 誰でも帳簿ミニ.誰でも帳簿ミニDataSet
    Friend WithEvents 経費データBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 経費データTableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費データTableAdapter
    Friend WithEvents 経費データDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 仕入データBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 仕入データTableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入データTableAdapter
    Friend WithEvents 仕入データDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 売上データBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 売上データTableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.売上データTableAdapter
    Friend WithEvents 売上データDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents データバックアップRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents バックアップデータ復元RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents 経費BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 経費TableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費TableAdapter
    Friend WithEvents 経費DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 仕入先リストBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 仕入先リストTableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入先リストTableAdapter
    Friend WithEvents 仕入先リストDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 備考BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 備考TableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.備考TableAdapter
    Friend WithEvents 備考DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
