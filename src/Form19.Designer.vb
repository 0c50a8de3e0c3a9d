<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form19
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
        Dim Patern_idLabel As System.Windows.Forms.Label
        Dim O_position_noLabel As System.Windows.Forms.Label
        Dim O_item_typeLabel As System.Windows.Forms.Label
        Dim O_item_underLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form19))
        Me.O_item_underTextBox = New System.Windows.Forms.TextBox
        Me.Cal_wayTextBox = New System.Windows.Forms.TextBox
        Me.O_item_typeCheckBox = New System.Windows.Forms.CheckBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Patern_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Patern_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActconvertDataSet = New ActConverter.actconvertDataSet
        Me.Button8 = New System.Windows.Forms.Button
        Me.Ocnv_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ocnv_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Ocnv_cva_edt_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ocnv_cva_edt_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_cva_edt_tblTableAdapter
        Me.Patern_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.patern_tblTableAdapter
        Me.Ocnv_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_tblTableAdapter
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.比較項目１ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.演算子 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.比較項目２ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.手入力 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.計算演算子 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.計算項目２ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.手入力２ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Patern_idLabel = New System.Windows.Forms.Label
        O_position_noLabel = New System.Windows.Forms.Label
        O_item_typeLabel = New System.Windows.Forms.Label
        O_item_underLabel = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Patern_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Patern_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cva_edt_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Patern_idLabel
        '
        Patern_idLabel.AutoSize = True
        Patern_idLabel.BackColor = System.Drawing.Color.Transparent
        Patern_idLabel.Location = New System.Drawing.Point(14, 27)
        Patern_idLabel.Name = "Patern_idLabel"
        Patern_idLabel.Size = New System.Drawing.Size(54, 12)
        Patern_idLabel.TabIndex = 1
        Patern_idLabel.Text = "パターンＩＤ"
        '
        'O_position_noLabel
        '
        O_position_noLabel.AutoSize = True
        O_position_noLabel.BackColor = System.Drawing.Color.Transparent
        O_position_noLabel.Location = New System.Drawing.Point(320, 26)
        O_position_noLabel.Name = "O_position_noLabel"
        O_position_noLabel.Size = New System.Drawing.Size(69, 12)
        O_position_noLabel.TabIndex = 3
        O_position_noLabel.Text = "ポジションＮＯ"
        '
        'O_item_typeLabel
        '
        O_item_typeLabel.AutoSize = True
        O_item_typeLabel.BackColor = System.Drawing.Color.Transparent
        O_item_typeLabel.Location = New System.Drawing.Point(120, 85)
        O_item_typeLabel.Name = "O_item_typeLabel"
        O_item_typeLabel.Size = New System.Drawing.Size(53, 12)
        O_item_typeLabel.TabIndex = 5
        O_item_typeLabel.Text = "数値項目"
        '
        'O_item_underLabel
        '
        O_item_underLabel.AutoSize = True
        O_item_underLabel.BackColor = System.Drawing.Color.Transparent
        O_item_underLabel.Location = New System.Drawing.Point(226, 81)
        O_item_underLabel.Name = "O_item_underLabel"
        O_item_underLabel.Size = New System.Drawing.Size(65, 12)
        O_item_underLabel.TabIndex = 7
        O_item_underLabel.Text = "小数点桁数"
        '
        'O_item_underTextBox
        '
        Me.O_item_underTextBox.Enabled = False
        Me.O_item_underTextBox.Location = New System.Drawing.Point(303, 78)
        Me.O_item_underTextBox.Name = "O_item_underTextBox"
        Me.O_item_underTextBox.ReadOnly = True
        Me.O_item_underTextBox.Size = New System.Drawing.Size(100, 19)
        Me.O_item_underTextBox.TabIndex = 12
        Me.O_item_underTextBox.TabStop = False
        '
        'Cal_wayTextBox
        '
        Me.Cal_wayTextBox.Location = New System.Drawing.Point(632, 97)
        Me.Cal_wayTextBox.Multiline = True
        Me.Cal_wayTextBox.Name = "Cal_wayTextBox"
        Me.Cal_wayTextBox.Size = New System.Drawing.Size(68, 35)
        Me.Cal_wayTextBox.TabIndex = 14
        Me.Cal_wayTextBox.Visible = False
        '
        'O_item_typeCheckBox
        '
        Me.O_item_typeCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.O_item_typeCheckBox.Enabled = False
        Me.O_item_typeCheckBox.Location = New System.Drawing.Point(191, 80)
        Me.O_item_typeCheckBox.Name = "O_item_typeCheckBox"
        Me.O_item_typeCheckBox.Size = New System.Drawing.Size(17, 21)
        Me.O_item_typeCheckBox.TabIndex = 11
        Me.O_item_typeCheckBox.TabStop = False
        Me.O_item_typeCheckBox.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.O_item_typeCheckBox.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(5, 180)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 21
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(5, 378)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 22
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(690, 481)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 23)
        Me.Button2.TabIndex = 31
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.CausesValidation = False
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(9, 481)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 23)
        Me.Button1.TabIndex = 30
        Me.Button1.UseVisualStyleBackColor = True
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
        Me.DataGridView1.Enabled = False
        Me.DataGridView1.Location = New System.Drawing.Point(86, 142)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(688, 326)
        Me.DataGridView1.TabIndex = 20
        Me.DataGridView1.TabStop = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "処理選択"
        Me.Column1.Items.AddRange(New Object() {"分岐処理（ＣＡＳＥ）", "固定値代入"})
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.Width = 125
        '
        'Column2
        '
        Me.Column2.HeaderText = "式エリア作成"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.Text = "作成"
        Me.Column2.UseColumnTextForButtonValue = True
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(566, 20)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 4
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(658, 20)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 5
        Me.Button6.TabStop = False
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.Location = New System.Drawing.Point(749, 20)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 6
        Me.Button7.TabStop = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(93, 22)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox1.TabIndex = 1
        '
        'Patern_tblDataGridView
        '
        Me.Patern_tblDataGridView.AllowUserToAddRows = False
        Me.Patern_tblDataGridView.AllowUserToDeleteRows = False
        Me.Patern_tblDataGridView.AllowUserToResizeColumns = False
        Me.Patern_tblDataGridView.AllowUserToResizeRows = False
        Me.Patern_tblDataGridView.AutoGenerateColumns = False
        Me.Patern_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Patern_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewCheckBoxColumn4})
        Me.Patern_tblDataGridView.DataSource = Me.Patern_tblBindingSource
        Me.Patern_tblDataGridView.Location = New System.Drawing.Point(552, 103)
        Me.Patern_tblDataGridView.Name = "Patern_tblDataGridView"
        Me.Patern_tblDataGridView.RowTemplate.Height = 21
        Me.Patern_tblDataGridView.Size = New System.Drawing.Size(74, 33)
        Me.Patern_tblDataGridView.TabIndex = 13
        Me.Patern_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "patern_name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "patern_name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "jpn_chg_flg"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "jpn_chg_flg"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "jpn_chg_cd"
        Me.DataGridViewTextBoxColumn3.HeaderText = "jpn_chg_cd"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "sum_flg"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "sum_flg"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "sepa_char_i"
        Me.DataGridViewTextBoxColumn4.HeaderText = "sepa_char_i"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "sepa_char_o"
        Me.DataGridViewTextBoxColumn5.HeaderText = "sepa_char_o"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "siege_char_i"
        Me.DataGridViewTextBoxColumn6.HeaderText = "siege_char_i"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "siege_char_o"
        Me.DataGridViewTextBoxColumn7.HeaderText = "siege_char_o"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "patern_exp"
        Me.DataGridViewTextBoxColumn8.HeaderText = "patern_exp"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "head_posision"
        Me.DataGridViewTextBoxColumn9.HeaderText = "head_posision"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "data_posision"
        Me.DataGridViewTextBoxColumn10.HeaderText = "data_posision"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "head_out"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "head_out"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "cv_aft_job"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "cv_aft_job"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'Patern_tblBindingSource
        '
        Me.Patern_tblBindingSource.DataMember = "patern_tbl"
        Me.Patern_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'ActconvertDataSet
        '
        Me.ActconvertDataSet.DataSetName = "actconvertDataSet"
        Me.ActconvertDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(228, 20)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 2
        Me.Button8.Text = "パターン確定"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Ocnv_tblDataGridView
        '
        Me.Ocnv_tblDataGridView.AllowUserToAddRows = False
        Me.Ocnv_tblDataGridView.AllowUserToDeleteRows = False
        Me.Ocnv_tblDataGridView.AllowUserToResizeColumns = False
        Me.Ocnv_tblDataGridView.AllowUserToResizeRows = False
        Me.Ocnv_tblDataGridView.AutoGenerateColumns = False
        Me.Ocnv_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ocnv_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.Ocnv_tblDataGridView.DataSource = Me.Ocnv_tblBindingSource
        Me.Ocnv_tblDataGridView.Location = New System.Drawing.Point(441, 105)
        Me.Ocnv_tblDataGridView.Name = "Ocnv_tblDataGridView"
        Me.Ocnv_tblDataGridView.RowTemplate.Height = 21
        Me.Ocnv_tblDataGridView.Size = New System.Drawing.Size(95, 31)
        Me.Ocnv_tblDataGridView.TabIndex = 31
        Me.Ocnv_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn11.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "o_position_no"
        Me.DataGridViewTextBoxColumn12.HeaderText = "o_position_no"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "o_item_no"
        Me.DataGridViewTextBoxColumn13.HeaderText = "o_item_no"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "o_item_name"
        Me.DataGridViewTextBoxColumn14.HeaderText = "o_item_name"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "i_position_no"
        Me.DataGridViewTextBoxColumn15.HeaderText = "i_position_no"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'Ocnv_tblBindingSource
        '
        Me.Ocnv_tblBindingSource.DataMember = "ocnv_tbl"
        Me.Ocnv_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'ComboBox2
        '
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(392, 22)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(168, 20)
        Me.ComboBox2.TabIndex = 3
        Me.ComboBox2.TabStop = False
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
        'Patern_tblTableAdapter
        '
        Me.Patern_tblTableAdapter.ClearBeforeFill = True
        '
        'Ocnv_tblTableAdapter
        '
        Me.Ocnv_tblTableAdapter.ClearBeforeFill = True
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.Location = New System.Drawing.Point(461, 76)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 13
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Enabled = False
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.Location = New System.Drawing.Point(581, 74)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 14
        Me.Button10.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.比較項目１, Me.演算子, Me.比較項目２, Me.手入力, Me.計算演算子, Me.計算項目２, Me.手入力２})
        Me.DataGridView2.Location = New System.Drawing.Point(178, 474)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.Size = New System.Drawing.Size(438, 38)
        Me.DataGridView2.TabIndex = 52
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
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Form19
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(835, 516)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Ocnv_tblDataGridView)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Patern_tblDataGridView)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Cal_wayTextBox)
        Me.Controls.Add(O_item_underLabel)
        Me.Controls.Add(Me.O_item_underTextBox)
        Me.Controls.Add(O_item_typeLabel)
        Me.Controls.Add(Me.O_item_typeCheckBox)
        Me.Controls.Add(O_position_noLabel)
        Me.Controls.Add(Patern_idLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form19"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "アフター処理登録編集（SYSTEMユーザーのみ）"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Patern_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Patern_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cva_edt_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ActconvertDataSet As ActConverter.actconvertDataSet
    Friend WithEvents Ocnv_cva_edt_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ocnv_cva_edt_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.ocnv_cva_edt_tblTableAdapter
    Friend WithEvents O_item_underTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cal_wayTextBox As System.Windows.Forms.TextBox
    Friend WithEvents O_item_typeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Patern_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Patern_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.patern_tblTableAdapter
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Patern_tblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Ocnv_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ocnv_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.ocnv_tblTableAdapter
    Friend WithEvents Ocnv_tblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents 比較項目１ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 演算子 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 比較項目２ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 手入力 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 計算演算子 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 計算項目２ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 手入力２ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
