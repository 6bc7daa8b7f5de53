<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 経費データForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(経費データForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.誰でも帳簿ミニDataSet = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSet
        Me.経費データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.経費データTableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費データTableAdapter
        Me.備考BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.備考TableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.備考TableAdapter
        Me.経費BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.経費TableAdapter = New 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費TableAdapter
        Me.経費データBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.経費データBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.経費データDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewComboBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewComboBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn
        CType(Me.誰でも帳簿ミニDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.経費データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.備考BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.経費BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.経費データBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.経費データBindingNavigator.SuspendLayout()
        CType(Me.経費データDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '誰でも帳簿ミニDataSet
        '
        Me.誰でも帳簿ミニDataSet.DataSetName = "誰でも帳簿ミニDataSet"
        Me.誰でも帳簿ミニDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        '備考BindingSource
        '
        Me.備考BindingSource.DataMember = "備考"
        Me.備考BindingSource.DataSource = Me.誰でも帳簿ミニDataSet
        '
        '備考TableAdapter
        '
        Me.備考TableAdapter.ClearBeforeFill = True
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
        '経費データBindingNavigator
        '
        Me.経費データBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.経費データBindingNavigator.BindingSource = Me.経費データBindingSource
        Me.経費データBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.経費データBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.経費データBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.経費データBindingNavigatorSaveItem})
        Me.経費データBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.経費データBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.経費データBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.経費データBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.経費データBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.経費データBindingNavigator.Name = "経費データBindingNavigator"
        Me.経費データBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.経費データBindingNavigator.Size = New System.Drawing.Size(650, 25)
        Me.経費データBindingNavigator.TabIndex = 0
        Me.経費データBindingNavigator.Text = "BindingNavigator1"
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
        '経費データBindingNavigatorSaveItem
        '
        Me.経費データBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.経費データBindingNavigatorSaveItem.Image = CType(resources.GetObject("経費データBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.経費データBindingNavigatorSaveItem.Name = "経費データBindingNavigatorSaveItem"
        Me.経費データBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.経費データBindingNavigatorSaveItem.Text = "データの保存"
        '
        '経費データDataGridView
        '
        Me.経費データDataGridView.AutoGenerateColumns = False
        Me.経費データDataGridView.BackgroundColor = System.Drawing.Color.Snow
        Me.経費データDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewComboBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewComboBoxColumn2})
        Me.経費データDataGridView.DataSource = Me.経費データBindingSource
        Me.経費データDataGridView.EnableHeadersVisualStyles = False
        Me.経費データDataGridView.Location = New System.Drawing.Point(20, 45)
        Me.経費データDataGridView.Name = "経費データDataGridView"
        Me.経費データDataGridView.RowTemplate.Height = 21
        Me.経費データDataGridView.Size = New System.Drawing.Size(610, 349)
        Me.経費データDataGridView.TabIndex = 2
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "経費データNo"
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "経費データNo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "経費日"
        Me.DataGridViewTextBoxColumn2.HeaderText = "経費日"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 100
        '
        'DataGridViewComboBoxColumn1
        '
        Me.DataGridViewComboBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewComboBoxColumn1.DataPropertyName = "経費種類"
        Me.DataGridViewComboBoxColumn1.DataSource = Me.経費BindingSource
        Me.DataGridViewComboBoxColumn1.DisplayMember = "経費種類"
        Me.DataGridViewComboBoxColumn1.ValueMember = "経費種類"
        Me.DataGridViewComboBoxColumn1.HeaderText = "経費種類"
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        Me.DataGridViewComboBoxColumn1.Width = 120
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "経費金額"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "経費金額"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 100
        '
        'DataGridViewComboBoxColumn2
        '
        Me.DataGridViewComboBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewComboBoxColumn2.DataPropertyName = "備考"
        Me.DataGridViewComboBoxColumn2.DataSource = Me.備考BindingSource
        Me.DataGridViewComboBoxColumn2.DisplayMember = "備考"
        Me.DataGridViewComboBoxColumn2.ValueMember = "備考"
        Me.DataGridViewComboBoxColumn2.HeaderText = "備考"
        Me.DataGridViewComboBoxColumn2.Name = "DataGridViewComboBoxColumn2"
        Me.DataGridViewComboBoxColumn2.Width = 150
        '
        '経費データForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Snow
        Me.ClientSize = New System.Drawing.Size(650, 427)
        Me.Controls.Add(Me.経費データDataGridView)
        Me.Controls.Add(Me.経費データBindingNavigator)
        Me.Name = "経費データForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "経費データForm"
        CType(Me.誰でも帳簿ミニDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.経費データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.備考BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.経費BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.経費データBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.経費データBindingNavigator.ResumeLayout(False)
        Me.経費データBindingNavigator.PerformLayout()
        CType(Me.経費データDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 誰でも帳簿ミニDataSet As 誰でも帳簿ミニ.誰でも帳簿ミニDataSet
    Friend WithEvents 経費データBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 経費データTableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費データTableAdapter
    Friend WithEvents 備考BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 備考TableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.備考TableAdapter
    Friend WithEvents 経費BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 経費TableAdapter As 誰でも帳簿ミニ.誰でも帳簿ミニDataSetTableAdapters.経費TableAdapter
    Friend WithEvents 経費データBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents 経費データBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents 経費データDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn2 As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
