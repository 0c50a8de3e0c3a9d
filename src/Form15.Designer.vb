<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form15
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
        Dim Patern_nameLabel As System.Windows.Forms.Label
        Dim Patern_idLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form15))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IpositionnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IitemnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumsortkeyDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SortorderDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PriorityorderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.patern_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.i_item_no = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Patern_expTextBox = New System.Windows.Forms.TextBox()
        Me.Patern_idTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Patern_nameTextBox = New System.Windows.Forms.TextBox()
        Patern_nameLabel = New System.Windows.Forms.Label()
        Patern_idLabel1 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Patern_nameLabel
        '
        Patern_nameLabel.AutoSize = True
        Patern_nameLabel.BackColor = System.Drawing.Color.Transparent
        Patern_nameLabel.Location = New System.Drawing.Point(171, 18)
        Patern_nameLabel.Name = "Patern_nameLabel"
        Patern_nameLabel.Size = New System.Drawing.Size(54, 12)
        Patern_nameLabel.TabIndex = 65
        Patern_nameLabel.Text = "パターン名"
        '
        'Patern_idLabel1
        '
        Patern_idLabel1.AutoSize = True
        Patern_idLabel1.BackColor = System.Drawing.Color.Transparent
        Patern_idLabel1.Location = New System.Drawing.Point(9, 18)
        Patern_idLabel1.Name = "Patern_idLabel1"
        Patern_idLabel1.Size = New System.Drawing.Size(54, 12)
        Patern_idLabel1.TabIndex = 64
        Patern_idLabel1.Text = "パターンＩＤ"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.DeepSkyBlue
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IpositionnoDataGridViewTextBoxColumn, Me.IitemnameDataGridViewTextBoxColumn, Me.SumsortkeyDataGridViewCheckBoxColumn, Me.SortorderDataGridViewCheckBoxColumn, Me.PriorityorderDataGridViewTextBoxColumn, Me.patern_id, Me.i_item_no})
        Me.DataGridView1.Location = New System.Drawing.Point(134, 159)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(524, 238)
        Me.DataGridView1.TabIndex = 1
        '
        'IpositionnoDataGridViewTextBoxColumn
        '
        Me.IpositionnoDataGridViewTextBoxColumn.HeaderText = "NO"
        Me.IpositionnoDataGridViewTextBoxColumn.Name = "IpositionnoDataGridViewTextBoxColumn"
        Me.IpositionnoDataGridViewTextBoxColumn.ReadOnly = True
        Me.IpositionnoDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IpositionnoDataGridViewTextBoxColumn.Width = 25
        '
        'IitemnameDataGridViewTextBoxColumn
        '
        Me.IitemnameDataGridViewTextBoxColumn.HeaderText = "項目名称"
        Me.IitemnameDataGridViewTextBoxColumn.Name = "IitemnameDataGridViewTextBoxColumn"
        Me.IitemnameDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SumsortkeyDataGridViewCheckBoxColumn
        '
        Me.SumsortkeyDataGridViewCheckBoxColumn.HeaderText = "ソートキーの場合チェック"
        Me.SumsortkeyDataGridViewCheckBoxColumn.Name = "SumsortkeyDataGridViewCheckBoxColumn"
        Me.SumsortkeyDataGridViewCheckBoxColumn.Width = 135
        '
        'SortorderDataGridViewCheckBoxColumn
        '
        Me.SortorderDataGridViewCheckBoxColumn.HeaderText = "      昇順／降順            （昇順の場合チェック）"
        Me.SortorderDataGridViewCheckBoxColumn.Name = "SortorderDataGridViewCheckBoxColumn"
        Me.SortorderDataGridViewCheckBoxColumn.Width = 135
        '
        'PriorityorderDataGridViewTextBoxColumn
        '
        Me.PriorityorderDataGridViewTextBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.PriorityorderDataGridViewTextBoxColumn.HeaderText = "ソート順"
        Me.PriorityorderDataGridViewTextBoxColumn.MaxDropDownItems = 11
        Me.PriorityorderDataGridViewTextBoxColumn.Name = "PriorityorderDataGridViewTextBoxColumn"
        Me.PriorityorderDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PriorityorderDataGridViewTextBoxColumn.Width = 69
        '
        'patern_id
        '
        Me.patern_id.HeaderText = "patern_id"
        Me.patern_id.Name = "patern_id"
        Me.patern_id.ReadOnly = True
        Me.patern_id.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.patern_id.Visible = False
        '
        'i_item_no
        '
        Me.i_item_no.HeaderText = "i_item_no"
        Me.i_item_no.Name = "i_item_no"
        Me.i_item_no.ReadOnly = True
        Me.i_item_no.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.i_item_no.Visible = False
        '
        'Patern_expTextBox
        '
        Me.Patern_expTextBox.Enabled = False
        Me.Patern_expTextBox.Location = New System.Drawing.Point(67, 54)
        Me.Patern_expTextBox.Multiline = True
        Me.Patern_expTextBox.Name = "Patern_expTextBox"
        Me.Patern_expTextBox.ReadOnly = True
        Me.Patern_expTextBox.Size = New System.Drawing.Size(712, 65)
        Me.Patern_expTextBox.TabIndex = 66
        Me.Patern_expTextBox.TabStop = False
        '
        'Patern_idTextBox
        '
        Me.Patern_idTextBox.Enabled = False
        Me.Patern_idTextBox.Location = New System.Drawing.Point(67, 15)
        Me.Patern_idTextBox.MaxLength = 10
        Me.Patern_idTextBox.Name = "Patern_idTextBox"
        Me.Patern_idTextBox.ReadOnly = True
        Me.Patern_idTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Patern_idTextBox.TabIndex = 62
        Me.Patern_idTextBox.TabStop = False
        Me.Patern_idTextBox.Text = "パターンＩＤ"
        '
        'Button3
        '
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(699, 475)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.CausesValidation = False
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(43, 474)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Patern_nameTextBox
        '
        Me.Patern_nameTextBox.Enabled = False
        Me.Patern_nameTextBox.Location = New System.Drawing.Point(231, 15)
        Me.Patern_nameTextBox.Name = "Patern_nameTextBox"
        Me.Patern_nameTextBox.ReadOnly = True
        Me.Patern_nameTextBox.Size = New System.Drawing.Size(291, 19)
        Me.Patern_nameTextBox.TabIndex = 63
        Me.Patern_nameTextBox.TabStop = False
        Me.Patern_nameTextBox.Text = "パターン名"
        '
        'Form15
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(820, 516)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Patern_expTextBox)
        Me.Controls.Add(Patern_nameLabel)
        Me.Controls.Add(Me.Patern_nameTextBox)
        Me.Controls.Add(Patern_idLabel1)
        Me.Controls.Add(Me.Patern_idTextBox)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form15"
        Me.Text = "ＣＶ後ＳＯＲＴ処理登録"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Patern_expTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Patern_idTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Patern_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IpositionnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IitemnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumsortkeyDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SortorderDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PriorityorderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents patern_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents i_item_no As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
