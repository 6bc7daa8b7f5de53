<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 集計Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(集計Form))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.経費集計TextBox = New System.Windows.Forms.TextBox()
        Me.仕入集計TextBox = New System.Windows.Forms.TextBox()
        Me.売上集計TextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.集計Button = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.集計日TextBox2 = New System.Windows.Forms.TextBox()
        Me.集計月TextBox2 = New System.Windows.Forms.TextBox()
        Me.集計年TextBox2 = New System.Windows.Forms.TextBox()
        Me.集計日TextBox1 = New System.Windows.Forms.TextBox()
        Me.集計月TextBox1 = New System.Windows.Forms.TextBox()
        Me.集計年TextBox1 = New System.Windows.Forms.TextBox()
        Me.プリンターButton = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument()
        Me.経費DataGridView = New System.Windows.Forms.DataGridView()
        Me.経費BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.誰でも帳簿ミニDataSet = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSet()
        Me.売上データDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.売上データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.経費データDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.経費データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.仕入先リストDataGridView = New System.Windows.Forms.DataGridView()
        Me.仕入先リストBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.仕入データDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.仕入データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.経費TableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費TableAdapter()
        Me.経費データTableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費データTableAdapter()
        Me.売上データTableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.売上データTableAdapter()
        Me.仕入先リストTableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入先リストTableAdapter()
        Me.仕入データTableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入データTableAdapter()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.合計経費額 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.合計仕入額 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.経費DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.経費BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.誰でも帳簿ミニDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.売上データDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.売上データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.経費データDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.経費データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.仕入先リストDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.仕入先リストBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.仕入データDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.仕入データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '経費集計TextBox
        '
        Me.経費集計TextBox.Location = New System.Drawing.Point(450, 185)
        Me.経費集計TextBox.Name = "経費集計TextBox"
        Me.経費集計TextBox.Size = New System.Drawing.Size(90, 19)
        Me.経費集計TextBox.TabIndex = 78
        Me.経費集計TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '仕入集計TextBox
        '
        Me.仕入集計TextBox.Location = New System.Drawing.Point(173, 185)
        Me.仕入集計TextBox.Name = "仕入集計TextBox"
        Me.仕入集計TextBox.Size = New System.Drawing.Size(90, 19)
        Me.仕入集計TextBox.TabIndex = 76
        Me.仕入集計TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '売上集計TextBox
        '
        Me.売上集計TextBox.Location = New System.Drawing.Point(628, 209)
        Me.売上集計TextBox.Name = "売上集計TextBox"
        Me.売上集計TextBox.Size = New System.Drawing.Size(90, 19)
        Me.売上集計TextBox.TabIndex = 75
        Me.売上集計TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.PowderBlue
        Me.Label10.Location = New System.Drawing.Point(628, 186)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 20)
        Me.Label10.TabIndex = 74
        Me.Label10.Text = "売上集計"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(125, 144)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton2.TabIndex = 73
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "月集計"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(125, 122)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton1.TabIndex = 71
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "年集計"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.PowderBlue
        Me.Label9.Location = New System.Drawing.Point(354, 185)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 20)
        Me.Label9.TabIndex = 70
        Me.Label9.Text = "経費集計"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.PowderBlue
        Me.Label8.Location = New System.Drawing.Point(77, 185)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 20)
        Me.Label8.TabIndex = 69
        Me.Label8.Text = "仕入集計"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '集計Button
        '
        Me.集計Button.BackColor = System.Drawing.Color.Gold
        Me.集計Button.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.集計Button.Location = New System.Drawing.Point(190, 118)
        Me.集計Button.Name = "集計Button"
        Me.集計Button.Size = New System.Drawing.Size(54, 42)
        Me.集計Button.TabIndex = 67
        Me.集計Button.Text = "集計"
        Me.集計Button.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(255, 118)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(173, 19)
        Me.DateTimePicker1.TabIndex = 65
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(312, 86)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 64
        Me.Label7.Text = "～"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(503, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 63
        Me.Label6.Text = "日"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(289, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 12)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "日"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(446, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "月"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(232, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "月"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(389, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "年"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(175, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 12)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "年"
        '
        '集計日TextBox2
        '
        Me.集計日TextBox2.Location = New System.Drawing.Point(469, 83)
        Me.集計日TextBox2.Name = "集計日TextBox2"
        Me.集計日TextBox2.Size = New System.Drawing.Size(28, 19)
        Me.集計日TextBox2.TabIndex = 57
        Me.集計日TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '集計月TextBox2
        '
        Me.集計月TextBox2.Location = New System.Drawing.Point(412, 83)
        Me.集計月TextBox2.Name = "集計月TextBox2"
        Me.集計月TextBox2.Size = New System.Drawing.Size(28, 19)
        Me.集計月TextBox2.TabIndex = 56
        Me.集計月TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '集計年TextBox2
        '
        Me.集計年TextBox2.Location = New System.Drawing.Point(335, 82)
        Me.集計年TextBox2.Name = "集計年TextBox2"
        Me.集計年TextBox2.Size = New System.Drawing.Size(48, 19)
        Me.集計年TextBox2.TabIndex = 55
        Me.集計年TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '集計日TextBox1
        '
        Me.集計日TextBox1.Location = New System.Drawing.Point(255, 82)
        Me.集計日TextBox1.Name = "集計日TextBox1"
        Me.集計日TextBox1.Size = New System.Drawing.Size(28, 19)
        Me.集計日TextBox1.TabIndex = 54
        Me.集計日TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '集計月TextBox1
        '
        Me.集計月TextBox1.Location = New System.Drawing.Point(198, 82)
        Me.集計月TextBox1.Name = "集計月TextBox1"
        Me.集計月TextBox1.Size = New System.Drawing.Size(28, 19)
        Me.集計月TextBox1.TabIndex = 53
        Me.集計月TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '集計年TextBox1
        '
        Me.集計年TextBox1.Location = New System.Drawing.Point(121, 82)
        Me.集計年TextBox1.Name = "集計年TextBox1"
        Me.集計年TextBox1.Size = New System.Drawing.Size(48, 19)
        Me.集計年TextBox1.TabIndex = 52
        Me.集計年TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'プリンターButton
        '
        Me.プリンターButton.Image = CType(resources.GetObject("プリンターButton.Image"), System.Drawing.Image)
        Me.プリンターButton.Location = New System.Drawing.Point(455, 0)
        Me.プリンターButton.Name = "プリンターButton"
        Me.プリンターButton.Size = New System.Drawing.Size(42, 26)
        Me.プリンターButton.TabIndex = 79
        Me.プリンターButton.UseVisualStyleBackColor = True
        '
        '経費DataGridView
        '
        Me.経費DataGridView.AutoGenerateColumns = False
        Me.経費DataGridView.BackgroundColor = System.Drawing.Color.Snow
        Me.経費DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.経費DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.合計経費額})
        Me.経費DataGridView.DataSource = Me.経費BindingSource
        Me.経費DataGridView.EnableHeadersVisualStyles = False
        Me.経費DataGridView.Location = New System.Drawing.Point(350, 209)
        Me.経費DataGridView.Name = "経費DataGridView"
        Me.経費DataGridView.RowTemplate.Height = 21
        Me.経費DataGridView.Size = New System.Drawing.Size(268, 225)
        Me.経費DataGridView.TabIndex = 79
        '
        '経費BindingSource
        '
        Me.経費BindingSource.DataMember = "経費"
        Me.経費BindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        '誰でも帳簿ミニDataSet
        '
        Me.誰でも帳簿ミニDataSet.DataSetName = "誰でも帳簿ミニDataSet"
        Me.誰でも帳簿ミニDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '売上データDataGridView
        '
        Me.売上データDataGridView.AutoGenerateColumns = False
        Me.売上データDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.売上データDataGridView.DataSource = Me.売上データBindingSource
        Me.売上データDataGridView.Location = New System.Drawing.Point(500, 354)
        Me.売上データDataGridView.Name = "売上データDataGridView"
        Me.売上データDataGridView.RowTemplate.Height = 21
        Me.売上データDataGridView.Size = New System.Drawing.Size(218, 81)
        Me.売上データDataGridView.TabIndex = 79
        Me.売上データDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "売上データNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "売上データNo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "売上日"
        Me.DataGridViewTextBoxColumn9.HeaderText = "売上日"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "売上金額"
        Me.DataGridViewTextBoxColumn10.HeaderText = "売上金額"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "売上日データ"
        Me.DataGridViewTextBoxColumn11.HeaderText = "売上日データ"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        '売上データBindingSource
        '
        Me.売上データBindingSource.DataMember = "売上データ"
        Me.売上データBindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        '経費データDataGridView
        '
        Me.経費データDataGridView.AutoGenerateColumns = False
        Me.経費データDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.経費データDataGridView.DataSource = Me.経費データBindingSource
        Me.経費データDataGridView.Location = New System.Drawing.Point(291, 354)
        Me.経費データDataGridView.Name = "経費データDataGridView"
        Me.経費データDataGridView.RowTemplate.Height = 21
        Me.経費データDataGridView.Size = New System.Drawing.Size(182, 81)
        Me.経費データDataGridView.TabIndex = 79
        Me.経費データDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "経費データNo"
        Me.DataGridViewTextBoxColumn12.HeaderText = "経費データNo"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "経費日"
        Me.DataGridViewTextBoxColumn13.HeaderText = "経費日"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "経費種類"
        Me.DataGridViewTextBoxColumn14.HeaderText = "経費種類"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "経費金額"
        Me.DataGridViewTextBoxColumn15.HeaderText = "経費金額"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "経費日データ"
        Me.DataGridViewTextBoxColumn16.HeaderText = "経費日データ"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "備考"
        Me.DataGridViewTextBoxColumn17.HeaderText = "備考"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        '経費データBindingSource
        '
        Me.経費データBindingSource.DataMember = "経費データ"
        Me.経費データBindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        '仕入先リストDataGridView
        '
        Me.仕入先リストDataGridView.AutoGenerateColumns = False
        Me.仕入先リストDataGridView.BackgroundColor = System.Drawing.Color.Snow
        Me.仕入先リストDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.仕入先リストDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.合計仕入額})
        Me.仕入先リストDataGridView.DataSource = Me.仕入先リストBindingSource
        Me.仕入先リストDataGridView.EnableHeadersVisualStyles = False
        Me.仕入先リストDataGridView.Location = New System.Drawing.Point(77, 208)
        Me.仕入先リストDataGridView.Name = "仕入先リストDataGridView"
        Me.仕入先リストDataGridView.RowTemplate.Height = 21
        Me.仕入先リストDataGridView.Size = New System.Drawing.Size(268, 225)
        Me.仕入先リストDataGridView.TabIndex = 79
        '
        '仕入先リストBindingSource
        '
        Me.仕入先リストBindingSource.DataMember = "仕入先リスト"
        Me.仕入先リストBindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        '仕入データDataGridView
        '
        Me.仕入データDataGridView.AutoGenerateColumns = False
        Me.仕入データDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.仕入データDataGridView.DataSource = Me.仕入データBindingSource
        Me.仕入データDataGridView.Location = New System.Drawing.Point(68, 354)
        Me.仕入データDataGridView.Name = "仕入データDataGridView"
        Me.仕入データDataGridView.RowTemplate.Height = 21
        Me.仕入データDataGridView.Size = New System.Drawing.Size(195, 94)
        Me.仕入データDataGridView.TabIndex = 79
        Me.仕入データDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "仕入データNo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "仕入データNo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "仕入日"
        Me.DataGridViewTextBoxColumn4.HeaderText = "仕入日"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "仕入先"
        Me.DataGridViewTextBoxColumn5.HeaderText = "仕入先"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "仕入金額"
        Me.DataGridViewTextBoxColumn6.HeaderText = "仕入金額"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "仕入日データ"
        Me.DataGridViewTextBoxColumn7.HeaderText = "仕入日データ"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        '仕入データBindingSource
        '
        Me.仕入データBindingSource.DataMember = "仕入データ"
        Me.仕入データBindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(125, 472)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(621, 99)
        Me.PictureBox1.TabIndex = 80
        Me.PictureBox1.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(114, 457)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 12)
        Me.Label11.TabIndex = 81
        Me.Label11.Text = "経費率グラフ"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(492, 457)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 82
        Me.Label12.Text = "売上100%"
        '
        '経費TableAdapter
        '
        Me.経費TableAdapter.ClearBeforeFill = True
        '
        '経費データTableAdapter
        '
        Me.経費データTableAdapter.ClearBeforeFill = True
        '
        '売上データTableAdapter
        '
        Me.売上データTableAdapter.ClearBeforeFill = True
        '
        '仕入先リストTableAdapter
        '
        Me.仕入先リストTableAdapter.ClearBeforeFill = True
        '
        '仕入データTableAdapter
        '
        Me.仕入データTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "経費種類"
        Me.DataGridViewTextBoxColumn8.HeaderText = "経費種類"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        '合計経費額
        '
        Me.合計経費額.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.合計経費額.DefaultCellStyle = DataGridViewCellStyle1
        Me.合計経費額.HeaderText = "合計経費額"
        Me.合計経費額.Name = "合計経費額"
        Me.合計経費額.Width = 75
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "仕入先"
        Me.DataGridViewTextBoxColumn2.HeaderText = "仕入先"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        '合計仕入額
        '
        Me.合計仕入額.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.合計仕入額.DefaultCellStyle = DataGridViewCellStyle2
        Me.合計仕入額.HeaderText = "合計仕入額"
        Me.合計仕入額.Name = "合計仕入額"
        Me.合計仕入額.Width = 75
        '
        '集計Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Snow
        Me.ClientSize = New System.Drawing.Size(778, 583)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.仕入データDataGridView)
        Me.Controls.Add(Me.経費データDataGridView)
        Me.Controls.Add(Me.売上データDataGridView)
        Me.Controls.Add(Me.経費DataGridView)
        Me.Controls.Add(Me.仕入先リストDataGridView)
        Me.Controls.Add(Me.プリンターButton)
        Me.Controls.Add(Me.経費集計TextBox)
        Me.Controls.Add(Me.仕入集計TextBox)
        Me.Controls.Add(Me.売上集計TextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.集計Button)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.集計日TextBox2)
        Me.Controls.Add(Me.集計月TextBox2)
        Me.Controls.Add(Me.集計年TextBox2)
        Me.Controls.Add(Me.集計日TextBox1)
        Me.Controls.Add(Me.集計月TextBox1)
        Me.Controls.Add(Me.集計年TextBox1)
        Me.Name = "集計Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "集計Form"
        CType(Me.経費DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.経費BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.誰でも帳簿ミニDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.売上データDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.売上データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.経費データDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.経費データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.仕入先リストDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.仕入先リストBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.仕入データDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.仕入データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 誰でも帳簿ミニDataSet As 誰でも帳簿ミニ.誰でも帳簿ミニDataSet
    Friend WithEvents 経費集計TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 仕入集計TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 売上集計TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents 集計Button As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 集計日TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 集計月TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 集計年TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 集計日TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents 集計月TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents 集計年TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents 経費BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 経費TableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費TableAdapter
    Friend WithEvents 経費データBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 経費データTableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費データTableAdapter
    Friend WithEvents 売上データBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 売上データTableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.売上データTableAdapter
    Friend WithEvents プリンターButton As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument3 As System.Drawing.Printing.PrintDocument
    Friend WithEvents 経費DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 売上データDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 経費データDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 仕入先リストBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 仕入先リストTableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入先リストTableAdapter
    Friend WithEvents 仕入先リストDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 仕入データBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 仕入データTableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入データTableAdapter
    Friend WithEvents 仕入データDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 合計経費額 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 合計仕入額 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
