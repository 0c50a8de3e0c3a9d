Partial Class Form4
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim O_position_noLabel As System.Windows.Forms.Label
        Dim Patern_nameLabel As System.Windows.Forms.Label
        Dim Patern_idLabel1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.ActconvertDataSet = New ActConverter.actconvertDataSet()
        Me.O_position_noTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Patern_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Patern_idTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.O_item_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Ocnv_cal_tbl2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ocnv_cal_tbl2TableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_cal_tbl2TableAdapter()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.比較項目１ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.演算子 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.比較項目２ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手入力 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.計算項目１ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.計算演算子 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.計算項目２ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手入力２ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Ocnv_cva_edt_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ocnv_cva_edt_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_cva_edt_tblTableAdapter()
        Me.Ocnv_cva_edt_tblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        O_position_noLabel = New System.Windows.Forms.Label()
        Patern_nameLabel = New System.Windows.Forms.Label()
        Patern_idLabel1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cal_tbl2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cva_edt_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cva_edt_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'O_position_noLabel
        '
        O_position_noLabel.AutoSize = True
        O_position_noLabel.BackColor = System.Drawing.Color.Transparent
        O_position_noLabel.Location = New System.Drawing.Point(137, 59)
        O_position_noLabel.Name = "O_position_noLabel"
        O_position_noLabel.Size = New System.Drawing.Size(24, 12)
        O_position_noLabel.TabIndex = 2
        O_position_noLabel.Text = "ＮＯ"
        '
        'Patern_nameLabel
        '
        Patern_nameLabel.AutoSize = True
        Patern_nameLabel.BackColor = System.Drawing.Color.Transparent
        Patern_nameLabel.Location = New System.Drawing.Point(180, 15)
        Patern_nameLabel.Name = "Patern_nameLabel"
        Patern_nameLabel.Size = New System.Drawing.Size(54, 12)
        Patern_nameLabel.TabIndex = 45
        Patern_nameLabel.Text = "パターン名"
        '
        'Patern_idLabel1
        '
        Patern_idLabel1.AutoSize = True
        Patern_idLabel1.BackColor = System.Drawing.Color.Transparent
        Patern_idLabel1.Location = New System.Drawing.Point(18, 15)
        Patern_idLabel1.Name = "Patern_idLabel1"
        Patern_idLabel1.Size = New System.Drawing.Size(54, 12)
        Patern_idLabel1.TabIndex = 44
        Patern_idLabel1.Text = "パターンＩＤ"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Location = New System.Drawing.Point(210, 59)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(53, 12)
        Label2.TabIndex = 2
        Label2.Text = "項目名称"
        '
        'ActconvertDataSet
        '
        Me.ActconvertDataSet.DataSetName = "actconvertDataSet"
        Me.ActconvertDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'O_position_noTextBox
        '
        Me.O_position_noTextBox.Enabled = False
        Me.O_position_noTextBox.Location = New System.Drawing.Point(167, 56)
        Me.O_position_noTextBox.Name = "O_position_noTextBox"
        Me.O_position_noTextBox.ReadOnly = True
        Me.O_position_noTextBox.Size = New System.Drawing.Size(28, 19)
        Me.O_position_noTextBox.TabIndex = 44
        Me.O_position_noTextBox.TabStop = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.DeepSkyBlue
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView1.Location = New System.Drawing.Point(108, 102)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(688, 326)
        Me.DataGridView1.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.HeaderText = "処理選択"
        Me.Column1.Items.AddRange(New Object() {"合計処理（ＳＵＭ）", "計算処理（ＣＡＬ）", "分岐処理（ＣＡＳＥ）", "固定値代入", "日付変換", "同一キー処理"})
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.Width = 125
        '
        'Column2
        '
        Me.Column2.HeaderText = "式エリア作成"
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.Text = "作成"
        Me.Column2.UseColumnTextForButtonValue = True
        '
        'Patern_nameTextBox
        '
        Me.Patern_nameTextBox.Enabled = False
        Me.Patern_nameTextBox.Location = New System.Drawing.Point(240, 12)
        Me.Patern_nameTextBox.Name = "Patern_nameTextBox"
        Me.Patern_nameTextBox.ReadOnly = True
        Me.Patern_nameTextBox.Size = New System.Drawing.Size(291, 19)
        Me.Patern_nameTextBox.TabIndex = 43
        Me.Patern_nameTextBox.TabStop = False
        Me.Patern_nameTextBox.Text = "パターン名"
        '
        'Patern_idTextBox
        '
        Me.Patern_idTextBox.Enabled = False
        Me.Patern_idTextBox.Location = New System.Drawing.Point(76, 12)
        Me.Patern_idTextBox.MaxLength = 10
        Me.Patern_idTextBox.Name = "Patern_idTextBox"
        Me.Patern_idTextBox.ReadOnly = True
        Me.Patern_idTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Patern_idTextBox.TabIndex = 42
        Me.Patern_idTextBox.TabStop = False
        Me.Patern_idTextBox.Text = "パターンＩＤ"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(32, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 12)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "編集中出力項目"
        '
        'O_item_nameTextBox
        '
        Me.O_item_nameTextBox.Enabled = False
        Me.O_item_nameTextBox.Location = New System.Drawing.Point(269, 56)
        Me.O_item_nameTextBox.Name = "O_item_nameTextBox"
        Me.O_item_nameTextBox.ReadOnly = True
        Me.O_item_nameTextBox.Size = New System.Drawing.Size(180, 19)
        Me.O_item_nameTextBox.TabIndex = 45
        Me.O_item_nameTextBox.TabStop = False
        '
        'Button1
        '
        Me.Button1.CausesValidation = False
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(20, 470)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(701, 470)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(465, 58)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 48
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(20, 358)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 11
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(20, 160)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 10
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Ocnv_cal_tbl2BindingSource
        '
        Me.Ocnv_cal_tbl2BindingSource.DataMember = "ocnv_cal_tbl2"
        Me.Ocnv_cal_tbl2BindingSource.DataSource = Me.ActconvertDataSet
        '
        'Ocnv_cal_tbl2TableAdapter
        '
        Me.Ocnv_cal_tbl2TableAdapter.ClearBeforeFill = True
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(513, 54)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 49
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(621, 54)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 50
        Me.Button6.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.比較項目１, Me.演算子, Me.比較項目２, Me.手入力, Me.計算項目１, Me.計算演算子, Me.計算項目２, Me.手入力２})
        Me.DataGridView2.Location = New System.Drawing.Point(222, 434)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.Size = New System.Drawing.Size(438, 59)
        Me.DataGridView2.TabIndex = 51
        Me.DataGridView2.Visible = False
        '
        '比較項目１
        '
        Me.比較項目１.HeaderText = "比較項目１"
        Me.比較項目１.Name = "比較項目１"
        '
        '演算子
        '
        Me.演算子.HeaderText = "演算子"
        Me.演算子.Name = "演算子"
        '
        '比較項目２
        '
        Me.比較項目２.HeaderText = "比較項目２"
        Me.比較項目２.Name = "比較項目２"
        '
        '手入力
        '
        Me.手入力.HeaderText = "手入力"
        Me.手入力.Name = "手入力"
        '
        '計算項目１
        '
        Me.計算項目１.HeaderText = "計算項目１"
        Me.計算項目１.Name = "計算項目１"
        '
        '計算演算子
        '
        Me.計算演算子.HeaderText = "計算演算子"
        Me.計算演算子.Name = "計算演算子"
        '
        '計算項目２
        '
        Me.計算項目２.HeaderText = "計算項目２"
        Me.計算項目２.Name = "計算項目２"
        '
        '手入力２
        '
        Me.手入力２.HeaderText = "手入力２"
        Me.手入力２.Name = "手入力２"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(492, 57)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 52
        Me.CheckBox2.TabStop = False
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        '
        'Ocnv_cva_edt_tblBindingSource
        '
        Me.Ocnv_cva_edt_tblBindingSource.DataMember = "ocnv_cva_edt_tbl"
        Me.Ocnv_cva_edt_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Ocnv_cva_edt_tblTableAdapter
        '
        Me.Ocnv_cva_edt_tblTableAdapter.ClearBeforeFill = True
        '
        'Ocnv_cva_edt_tblDataGridView
        '
        Me.Ocnv_cva_edt_tblDataGridView.AllowUserToAddRows = False
        Me.Ocnv_cva_edt_tblDataGridView.AllowUserToDeleteRows = False
        Me.Ocnv_cva_edt_tblDataGridView.AllowUserToResizeColumns = False
        Me.Ocnv_cva_edt_tblDataGridView.AllowUserToResizeRows = False
        Me.Ocnv_cva_edt_tblDataGridView.AutoGenerateColumns = False
        Me.Ocnv_cva_edt_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ocnv_cva_edt_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.Ocnv_cva_edt_tblDataGridView.DataSource = Me.Ocnv_cva_edt_tblBindingSource
        Me.Ocnv_cva_edt_tblDataGridView.Location = New System.Drawing.Point(553, 7)
        Me.Ocnv_cva_edt_tblDataGridView.Name = "Ocnv_cva_edt_tblDataGridView"
        Me.Ocnv_cva_edt_tblDataGridView.RowTemplate.Height = 21
        Me.Ocnv_cva_edt_tblDataGridView.Size = New System.Drawing.Size(107, 41)
        Me.Ocnv_cva_edt_tblDataGridView.TabIndex = 52
        Me.Ocnv_cva_edt_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "o_position_no"
        Me.DataGridViewTextBoxColumn2.HeaderText = "o_position_no"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "o_item_type"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "o_item_type"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "o_item_under"
        Me.DataGridViewTextBoxColumn3.HeaderText = "o_item_under"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "cal_way"
        Me.DataGridViewTextBoxColumn4.HeaderText = "cal_way"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'CheckBox3
        '
        Me.CheckBox3.AccessibleDescription = ""
        Me.CheckBox3.AccessibleName = ""
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Enabled = False
        Me.CheckBox3.Location = New System.Drawing.Point(707, 58)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 53
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(728, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 12)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = "上書時チェック"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(820, 516)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.Ocnv_cva_edt_tblDataGridView)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.O_item_nameTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Patern_nameLabel)
        Me.Controls.Add(Me.Patern_nameTextBox)
        Me.Controls.Add(Patern_idLabel1)
        Me.Controls.Add(Me.Patern_idTextBox)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(O_position_noLabel)
        Me.Controls.Add(Me.O_position_noTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.Text = "コンバートパターン作成ウイザード（出力パターン作成）ー計算項目編集"
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cal_tbl2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cva_edt_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cva_edt_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
