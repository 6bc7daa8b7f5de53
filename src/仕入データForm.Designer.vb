<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 仕入データForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(仕入データForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.誰でも帳簿ミニDataSet = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSet
        Me.仕入データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.仕入データTableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入データTableAdapter
        Me.仕入先リストBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.仕入先リストTableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入先リストTableAdapter
        Me.仕入データBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.仕入データBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.仕入データDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewComboBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.誰でも帳簿ミニDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.仕入データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.仕入先リストBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.仕入データBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.仕入データBindingNavigator.SuspendLayout()
        CType(Me.仕入データDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '誰でも帳簿ミニDataSet
        '
        Me.誰でも帳簿ミニDataSet.DataSetName = "誰でも帳簿ミニDataSet"
        Me.誰でも帳簿ミニDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '仕入データBindingSource
        '
        Me.仕入データBindingSource.DataMember = "仕入データ"
        Me.仕入データBindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        '仕入データTableAdapter
        '
        Me.仕入データTableAdapter.ClearBeforeFill = True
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
        '仕入データBindingNavigator
        '
        Me.仕入データBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.仕入データBindingNavigator.BindingSource = Me.仕入データBindingSource
        Me.仕入データBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.仕入データBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.仕入データBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.仕入データBindingNavigatorSaveItem})
        Me.仕入データBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.仕入データBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.仕入データBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.仕入データBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.仕入データBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.仕入データBindingNavigator.Name = "仕入データBindingNavigator"
        Me.仕入データBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.仕入データBindingNavigator.Size = New System.Drawing.Size(530, 25)
        Me.仕入データBindingNavigator.TabIndex = 0
        Me.仕入データBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(38, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "削除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        '仕入データBindingNavigatorSaveItem
        '
        Me.仕入データBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.仕入データBindingNavigatorSaveItem.Image = CType(resources.GetObject("仕入データBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.仕入データBindingNavigatorSaveItem.Name = "仕入データBindingNavigatorSaveItem"
        Me.仕入データBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.仕入データBindingNavigatorSaveItem.Text = "データの保存"
        '
        '仕入データDataGridView
        '
        Me.仕入データDataGridView.AutoGenerateColumns = False
        Me.仕入データDataGridView.BackgroundColor = System.Drawing.Color.Snow
        Me.仕入データDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewComboBoxColumn1, Me.DataGridViewTextBoxColumn3})
        Me.仕入データDataGridView.DataSource = Me.仕入データBindingSource
        Me.仕入データDataGridView.EnableHeadersVisualStyles = False
        Me.仕入データDataGridView.Location = New System.Drawing.Point(20, 45)
        Me.仕入データDataGridView.Name = "仕入データDataGridView"
        Me.仕入データDataGridView.RowTemplate.Height = 21
        Me.仕入データDataGridView.Size = New System.Drawing.Size(490, 349)
        Me.仕入データDataGridView.TabIndex = 2
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "仕入データNo"
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "仕入データNo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "仕入日"
        Me.DataGridViewTextBoxColumn2.HeaderText = "仕入日"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 100
        '
        'DataGridViewComboBoxColumn1
        '
        Me.DataGridViewComboBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewComboBoxColumn1.DataPropertyName = "仕入先"
        Me.DataGridViewComboBoxColumn1.DataSource = Me.仕入先リストBindingSource
        Me.DataGridViewComboBoxColumn1.DisplayMember = "仕入先"
        Me.DataGridViewComboBoxColumn1.ValueMember = "仕入先"
        Me.DataGridViewComboBoxColumn1.HeaderText = "仕入先"
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        Me.DataGridViewComboBoxColumn1.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "仕入金額"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "仕入金額"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 100
        '
        '仕入データForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Snow
        Me.ClientSize = New System.Drawing.Size(530, 427)
        Me.Controls.Add(Me.仕入データDataGridView)
        Me.Controls.Add(Me.仕入データBindingNavigator)
        Me.Name = "仕入データForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "仕入データForm"
        CType(Me.誰でも帳簿ミニDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.仕入データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.仕入先リストBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.仕入データBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.仕入データBindingNavigator.ResumeLayout(False)
        Me.仕入データBindingNavigator.PerformLayout()
        CType(Me.仕入データDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 誰でも帳簿ミニDataSet As 誰でも帳簿ミニ.誰でも帳簿ミニDataSet
    Friend WithEvents 仕入データBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 仕入データTableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入データTableAdapter
    Friend WithEvents 仕入先リストBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 仕入先リストTableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.仕入先リストTableAdapter
    Friend WithEvents 仕入データBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 仕入データBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents 仕入データDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
