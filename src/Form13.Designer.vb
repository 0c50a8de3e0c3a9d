<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form13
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form13))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ActconvertDataSet = New ActConverter.actconvertDataSet()
        Me.Ocnv_cal_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ocnv_cal_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_cal_tblTableAdapter()
        Me.Ocnv_cal_tblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Ocnv_cal_tblBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Ocnv_cal_tblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cal_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cal_tblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ocnv_cal_tblBindingNavigator.SuspendLayout()
        CType(Me.Ocnv_cal_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ActconvertDataSet
        '
        Me.ActconvertDataSet.DataSetName = "actconvertDataSet"
        Me.ActconvertDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ocnv_cal_tblBindingSource
        '
        Me.Ocnv_cal_tblBindingSource.DataMember = "ocnv_cal_tbl"
        Me.Ocnv_cal_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Ocnv_cal_tblTableAdapter
        '
        Me.Ocnv_cal_tblTableAdapter.ClearBeforeFill = True
        '
        'Ocnv_cal_tblBindingNavigator
        '
        Me.Ocnv_cal_tblBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Ocnv_cal_tblBindingNavigator.BindingSource = Me.Ocnv_cal_tblBindingSource
        Me.Ocnv_cal_tblBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Ocnv_cal_tblBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Ocnv_cal_tblBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Ocnv_cal_tblBindingNavigatorSaveItem})
        Me.Ocnv_cal_tblBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Ocnv_cal_tblBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Ocnv_cal_tblBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Ocnv_cal_tblBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Ocnv_cal_tblBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Ocnv_cal_tblBindingNavigator.Name = "Ocnv_cal_tblBindingNavigator"
        Me.Ocnv_cal_tblBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Ocnv_cal_tblBindingNavigator.Size = New System.Drawing.Size(793, 25)
        Me.Ocnv_cal_tblBindingNavigator.TabIndex = 0
        Me.Ocnv_cal_tblBindingNavigator.Text = "BindingNavigator1"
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
        'Ocnv_cal_tblBindingNavigatorSaveItem
        '
        Me.Ocnv_cal_tblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ocnv_cal_tblBindingNavigatorSaveItem.Image = CType(resources.GetObject("Ocnv_cal_tblBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Ocnv_cal_tblBindingNavigatorSaveItem.Name = "Ocnv_cal_tblBindingNavigatorSaveItem"
        Me.Ocnv_cal_tblBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Ocnv_cal_tblBindingNavigatorSaveItem.Text = "データの保存"
        '
        'Ocnv_cal_tblDataGridView
        '
        Me.Ocnv_cal_tblDataGridView.AllowUserToAddRows = False
        Me.Ocnv_cal_tblDataGridView.AutoGenerateColumns = False
        Me.Ocnv_cal_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ocnv_cal_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.Ocnv_cal_tblDataGridView.DataSource = Me.Ocnv_cal_tblBindingSource
        Me.Ocnv_cal_tblDataGridView.Location = New System.Drawing.Point(12, 51)
        Me.Ocnv_cal_tblDataGridView.Name = "Ocnv_cal_tblDataGridView"
        Me.Ocnv_cal_tblDataGridView.RowTemplate.Height = 100
        Me.Ocnv_cal_tblDataGridView.Size = New System.Drawing.Size(781, 440)
        Me.Ocnv_cal_tblDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 932767
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "o_position_no"
        Me.DataGridViewTextBoxColumn2.HeaderText = "o_position_no"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "cal_way"
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn3.HeaderText = "cal_way"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 1000
        '
        'Form13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(793, 513)
        Me.Controls.Add(Me.Ocnv_cal_tblDataGridView)
        Me.Controls.Add(Me.Ocnv_cal_tblBindingNavigator)
        Me.Name = "Form13"
        Me.Text = "Form13"
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cal_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cal_tblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ocnv_cal_tblBindingNavigator.ResumeLayout(False)
        Me.Ocnv_cal_tblBindingNavigator.PerformLayout()
        CType(Me.Ocnv_cal_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ActconvertDataSet As ActConverter.actconvertDataSet
    Friend WithEvents Ocnv_cal_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ocnv_cal_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.ocnv_cal_tblTableAdapter
    Friend WithEvents Ocnv_cal_tblBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Ocnv_cal_tblBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Ocnv_cal_tblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
