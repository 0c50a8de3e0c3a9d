<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form1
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Patern_idLabel As System.Windows.Forms.Label
        Dim Patern_idLabel1 As System.Windows.Forms.Label
        Dim Patern_nameLabel As System.Windows.Forms.Label
        Dim Sum_flgLabel As System.Windows.Forms.Label
        Dim Jpn_chg_flgLabel As System.Windows.Forms.Label
        Dim Sepa_char_iLabel As System.Windows.Forms.Label
        Dim Siege_char_iLabel As System.Windows.Forms.Label
        Dim Jpn_chg_cdLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form1))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.IpositionnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IitemnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IitemtypeDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SumsortkeyDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SortorderDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.PriorityorderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.patern_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.i_item_no = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Icnv_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActconvertDataSet = New ActConverter.actconvertDataSet
        Me.Patern_nameTextBox = New System.Windows.Forms.TextBox
        Me.Patern_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sum_flgCheckBox = New System.Windows.Forms.CheckBox
        Me.Jpn_chg_flgCheckBox = New System.Windows.Forms.CheckBox
        Me.Sepa_char_iTextBox = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Siege_char_iTextBox = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Patern_idTextBox = New System.Windows.Forms.TextBox
        Me.Jpn_chg_cdTextBox = New System.Windows.Forms.TextBox
        Me.Patern_expTextBox = New System.Windows.Forms.TextBox
        Me.Head_posisionTextBox = New System.Windows.Forms.TextBox
        Me.Data_posisionTextBox = New System.Windows.Forms.TextBox
        Me.Icnv_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.icnv_tblTableAdapter
        Me.Patern_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.patern_tblTableAdapter
        Me.Ocnv_cal_tbl2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ocnv_cal_tbl2TableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_cal_tbl2TableAdapter
        Me.Ocnv_cal_tbl2DataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Patern_idLabel = New System.Windows.Forms.Label
        Patern_idLabel1 = New System.Windows.Forms.Label
        Patern_nameLabel = New System.Windows.Forms.Label
        Sum_flgLabel = New System.Windows.Forms.Label
        Jpn_chg_flgLabel = New System.Windows.Forms.Label
        Sepa_char_iLabel = New System.Windows.Forms.Label
        Siege_char_iLabel = New System.Windows.Forms.Label
        Jpn_chg_cdLabel = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icnv_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Patern_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cal_tbl2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cal_tbl2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Patern_idLabel
        '
        Patern_idLabel.AutoSize = True
        Patern_idLabel.Location = New System.Drawing.Point(12, 41)
        Patern_idLabel.Name = "Patern_idLabel"
        Patern_idLabel.Size = New System.Drawing.Size(0, 12)
        Patern_idLabel.TabIndex = 0
        '
        'Patern_idLabel1
        '
        Patern_idLabel1.AutoSize = True
        Patern_idLabel1.BackColor = System.Drawing.Color.Transparent
        Patern_idLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Patern_idLabel1.Location = New System.Drawing.Point(12, 21)
        Patern_idLabel1.Name = "Patern_idLabel1"
        Patern_idLabel1.Size = New System.Drawing.Size(54, 12)
        Patern_idLabel1.TabIndex = 23
        Patern_idLabel1.Text = "パターンＩＤ"
        AddHandler Patern_idLabel1.Click, AddressOf Me.Patern_idLabel1_Click
        '
        'Patern_nameLabel
        '
        Patern_nameLabel.AutoSize = True
        Patern_nameLabel.BackColor = System.Drawing.Color.Transparent
        Patern_nameLabel.Location = New System.Drawing.Point(174, 21)
        Patern_nameLabel.Name = "Patern_nameLabel"
        Patern_nameLabel.Size = New System.Drawing.Size(54, 12)
        Patern_nameLabel.TabIndex = 24
        Patern_nameLabel.Text = "パターン名"
        '
        'Sum_flgLabel
        '
        Sum_flgLabel.AutoSize = True
        Sum_flgLabel.BackColor = System.Drawing.Color.Transparent
        Sum_flgLabel.Location = New System.Drawing.Point(71, 62)
        Sum_flgLabel.Name = "Sum_flgLabel"
        Sum_flgLabel.Size = New System.Drawing.Size(89, 12)
        Sum_flgLabel.TabIndex = 25
        Sum_flgLabel.Text = "サマリー処理有無"
        '
        'Jpn_chg_flgLabel
        '
        Jpn_chg_flgLabel.AutoSize = True
        Jpn_chg_flgLabel.BackColor = System.Drawing.Color.Transparent
        Jpn_chg_flgLabel.Location = New System.Drawing.Point(185, 62)
        Jpn_chg_flgLabel.Name = "Jpn_chg_flgLabel"
        Jpn_chg_flgLabel.Size = New System.Drawing.Size(104, 12)
        Jpn_chg_flgLabel.TabIndex = 26
        Jpn_chg_flgLabel.Text = "漢字ＥＵＣ変換有無"
        '
        'Sepa_char_iLabel
        '
        Sepa_char_iLabel.AutoSize = True
        Sepa_char_iLabel.BackColor = System.Drawing.Color.Transparent
        Sepa_char_iLabel.Location = New System.Drawing.Point(475, 61)
        Sepa_char_iLabel.Name = "Sepa_char_iLabel"
        Sepa_char_iLabel.Size = New System.Drawing.Size(89, 12)
        Sepa_char_iLabel.TabIndex = 27
        Sepa_char_iLabel.Text = "入力項目間文字"
        '
        'Siege_char_iLabel
        '
        Siege_char_iLabel.AutoSize = True
        Siege_char_iLabel.BackColor = System.Drawing.Color.Transparent
        Siege_char_iLabel.Location = New System.Drawing.Point(600, 61)
        Siege_char_iLabel.Name = "Siege_char_iLabel"
        Siege_char_iLabel.Size = New System.Drawing.Size(100, 12)
        Siege_char_iLabel.TabIndex = 29
        Siege_char_iLabel.Text = "入力項目囲み文字"
        '
        'Jpn_chg_cdLabel
        '
        Jpn_chg_cdLabel.AutoSize = True
        Jpn_chg_cdLabel.BackColor = System.Drawing.Color.Transparent
        Jpn_chg_cdLabel.Location = New System.Drawing.Point(318, 61)
        Jpn_chg_cdLabel.Name = "Jpn_chg_cdLabel"
        Jpn_chg_cdLabel.Size = New System.Drawing.Size(56, 12)
        Jpn_chg_cdLabel.TabIndex = 29
        Jpn_chg_cdLabel.Text = "変換コード"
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IpositionnoDataGridViewTextBoxColumn, Me.IitemnameDataGridViewTextBoxColumn, Me.IitemtypeDataGridViewCheckBoxColumn, Me.SumsortkeyDataGridViewCheckBoxColumn, Me.SortorderDataGridViewCheckBoxColumn, Me.PriorityorderDataGridViewTextBoxColumn, Me.patern_id, Me.i_item_no})
        Me.DataGridView1.Location = New System.Drawing.Point(70, 111)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(659, 328)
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
        'IitemtypeDataGridViewCheckBoxColumn
        '
        Me.IitemtypeDataGridViewCheckBoxColumn.HeaderText = "数値データの場合チェック"
        Me.IitemtypeDataGridViewCheckBoxColumn.Name = "IitemtypeDataGridViewCheckBoxColumn"
        Me.IitemtypeDataGridViewCheckBoxColumn.Width = 135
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
        'Icnv_tblBindingSource
        '
        Me.Icnv_tblBindingSource.DataMember = "icnv_tbl"
        Me.Icnv_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'ActconvertDataSet
        '
        Me.ActconvertDataSet.DataSetName = "actconvertDataSet"
        Me.ActconvertDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Patern_nameTextBox
        '
        Me.Patern_nameTextBox.Enabled = False
        Me.Patern_nameTextBox.Location = New System.Drawing.Point(234, 18)
        Me.Patern_nameTextBox.Name = "Patern_nameTextBox"
        Me.Patern_nameTextBox.ReadOnly = True
        Me.Patern_nameTextBox.Size = New System.Drawing.Size(291, 19)
        Me.Patern_nameTextBox.TabIndex = 12
        Me.Patern_nameTextBox.TabStop = False
        Me.Patern_nameTextBox.Text = "パターン名"
        '
        'Patern_tblBindingSource
        '
        Me.Patern_tblBindingSource.DataMember = "patern_tbl"
        Me.Patern_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Sum_flgCheckBox
        '
        Me.Sum_flgCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Sum_flgCheckBox.Enabled = False
        Me.Sum_flgCheckBox.Location = New System.Drawing.Point(166, 57)
        Me.Sum_flgCheckBox.Name = "Sum_flgCheckBox"
        Me.Sum_flgCheckBox.Size = New System.Drawing.Size(22, 24)
        Me.Sum_flgCheckBox.TabIndex = 13
        Me.Sum_flgCheckBox.TabStop = False
        Me.Sum_flgCheckBox.UseVisualStyleBackColor = False
        '
        'Jpn_chg_flgCheckBox
        '
        Me.Jpn_chg_flgCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Jpn_chg_flgCheckBox.Enabled = False
        Me.Jpn_chg_flgCheckBox.Location = New System.Drawing.Point(295, 56)
        Me.Jpn_chg_flgCheckBox.Name = "Jpn_chg_flgCheckBox"
        Me.Jpn_chg_flgCheckBox.Size = New System.Drawing.Size(17, 24)
        Me.Jpn_chg_flgCheckBox.TabIndex = 14
        Me.Jpn_chg_flgCheckBox.TabStop = False
        Me.Jpn_chg_flgCheckBox.UseVisualStyleBackColor = False
        '
        'Sepa_char_iTextBox
        '
        Me.Sepa_char_iTextBox.Enabled = False
        Me.Sepa_char_iTextBox.Location = New System.Drawing.Point(570, 59)
        Me.Sepa_char_iTextBox.Name = "Sepa_char_iTextBox"
        Me.Sepa_char_iTextBox.ReadOnly = True
        Me.Sepa_char_iTextBox.Size = New System.Drawing.Size(24, 19)
        Me.Sepa_char_iTextBox.TabIndex = 16
        Me.Sepa_char_iTextBox.TabStop = False
        Me.Sepa_char_iTextBox.Text = "項目間文字"
        '
        'Button2
        '
        Me.Button2.CausesValidation = False
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(24, 470)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Siege_char_iTextBox
        '
        Me.Siege_char_iTextBox.Enabled = False
        Me.Siege_char_iTextBox.Location = New System.Drawing.Point(706, 58)
        Me.Siege_char_iTextBox.Name = "Siege_char_iTextBox"
        Me.Siege_char_iTextBox.ReadOnly = True
        Me.Siege_char_iTextBox.Size = New System.Drawing.Size(33, 19)
        Me.Siege_char_iTextBox.TabIndex = 17
        Me.Siege_char_iTextBox.TabStop = False
        Me.Siege_char_iTextBox.Text = "項目囲み文字"
        '
        'Button3
        '
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(690, 470)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Patern_idTextBox
        '
        Me.Patern_idTextBox.Enabled = False
        Me.Patern_idTextBox.Location = New System.Drawing.Point(70, 18)
        Me.Patern_idTextBox.MaxLength = 10
        Me.Patern_idTextBox.Name = "Patern_idTextBox"
        Me.Patern_idTextBox.ReadOnly = True
        Me.Patern_idTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Patern_idTextBox.TabIndex = 11
        Me.Patern_idTextBox.TabStop = False
        Me.Patern_idTextBox.Text = "パターンＩＤ"
        '
        'Jpn_chg_cdTextBox
        '
        Me.Jpn_chg_cdTextBox.Enabled = False
        Me.Jpn_chg_cdTextBox.Location = New System.Drawing.Point(380, 58)
        Me.Jpn_chg_cdTextBox.Name = "Jpn_chg_cdTextBox"
        Me.Jpn_chg_cdTextBox.ReadOnly = True
        Me.Jpn_chg_cdTextBox.Size = New System.Drawing.Size(89, 19)
        Me.Jpn_chg_cdTextBox.TabIndex = 15
        Me.Jpn_chg_cdTextBox.TabStop = False
        '
        'Patern_expTextBox
        '
        Me.Patern_expTextBox.Location = New System.Drawing.Point(364, 83)
        Me.Patern_expTextBox.Name = "Patern_expTextBox"
        Me.Patern_expTextBox.ReadOnly = True
        Me.Patern_expTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Patern_expTextBox.TabIndex = 18
        Me.Patern_expTextBox.TabStop = False
        Me.Patern_expTextBox.Visible = False
        '
        'Head_posisionTextBox
        '
        Me.Head_posisionTextBox.Location = New System.Drawing.Point(470, 83)
        Me.Head_posisionTextBox.Name = "Head_posisionTextBox"
        Me.Head_posisionTextBox.ReadOnly = True
        Me.Head_posisionTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Head_posisionTextBox.TabIndex = 19
        Me.Head_posisionTextBox.TabStop = False
        Me.Head_posisionTextBox.Visible = False
        '
        'Data_posisionTextBox
        '
        Me.Data_posisionTextBox.Location = New System.Drawing.Point(592, 83)
        Me.Data_posisionTextBox.Name = "Data_posisionTextBox"
        Me.Data_posisionTextBox.ReadOnly = True
        Me.Data_posisionTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Data_posisionTextBox.TabIndex = 20
        Me.Data_posisionTextBox.TabStop = False
        Me.Data_posisionTextBox.Visible = False
        '
        'Icnv_tblTableAdapter
        '
        Me.Icnv_tblTableAdapter.ClearBeforeFill = True
        '
        'Patern_tblTableAdapter
        '
        Me.Patern_tblTableAdapter.ClearBeforeFill = True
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
        'Ocnv_cal_tbl2DataGridView
        '
        Me.Ocnv_cal_tbl2DataGridView.AllowUserToAddRows = False
        Me.Ocnv_cal_tbl2DataGridView.AllowUserToDeleteRows = False
        Me.Ocnv_cal_tbl2DataGridView.AllowUserToResizeColumns = False
        Me.Ocnv_cal_tbl2DataGridView.AllowUserToResizeRows = False
        Me.Ocnv_cal_tbl2DataGridView.AutoGenerateColumns = False
        Me.Ocnv_cal_tbl2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ocnv_cal_tbl2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.Ocnv_cal_tbl2DataGridView.DataSource = Me.Ocnv_cal_tbl2BindingSource
        Me.Ocnv_cal_tbl2DataGridView.Location = New System.Drawing.Point(513, 451)
        Me.Ocnv_cal_tbl2DataGridView.Name = "Ocnv_cal_tbl2DataGridView"
        Me.Ocnv_cal_tbl2DataGridView.RowTemplate.Height = 21
        Me.Ocnv_cal_tbl2DataGridView.Size = New System.Drawing.Size(153, 42)
        Me.Ocnv_cal_tbl2DataGridView.TabIndex = 29
        Me.Ocnv_cal_tbl2DataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn4.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "o_position_no"
        Me.DataGridViewTextBoxColumn5.HeaderText = "o_position_no"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "cal_way"
        Me.DataGridViewTextBoxColumn6.HeaderText = "cal_way"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "no"
        Me.DataGridViewTextBoxColumn7.HeaderText = "no"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "cal_area1"
        Me.DataGridViewTextBoxColumn8.HeaderText = "cal_area1"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "cal_area2"
        Me.DataGridViewTextBoxColumn9.HeaderText = "cal_area2"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "cal_area3"
        Me.DataGridViewTextBoxColumn10.HeaderText = "cal_area3"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "cal_area4"
        Me.DataGridViewTextBoxColumn11.HeaderText = "cal_area4"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "cal_area5"
        Me.DataGridViewTextBoxColumn12.HeaderText = "cal_area5"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "cal_area6"
        Me.DataGridViewTextBoxColumn13.HeaderText = "cal_area6"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "cal_area7"
        Me.DataGridViewTextBoxColumn14.HeaderText = "cal_area7"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "cal_area8"
        Me.DataGridViewTextBoxColumn15.HeaderText = "cal_area8"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "cal_area9"
        Me.DataGridViewTextBoxColumn16.HeaderText = "cal_area9"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "cal_area10"
        Me.DataGridViewTextBoxColumn17.HeaderText = "cal_area10"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(820, 516)
        Me.Controls.Add(Me.Ocnv_cal_tbl2DataGridView)
        Me.Controls.Add(Me.Data_posisionTextBox)
        Me.Controls.Add(Me.Head_posisionTextBox)
        Me.Controls.Add(Jpn_chg_cdLabel)
        Me.Controls.Add(Me.Jpn_chg_cdTextBox)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Siege_char_iLabel)
        Me.Controls.Add(Me.Siege_char_iTextBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Sepa_char_iLabel)
        Me.Controls.Add(Me.Sepa_char_iTextBox)
        Me.Controls.Add(Jpn_chg_flgLabel)
        Me.Controls.Add(Me.Jpn_chg_flgCheckBox)
        Me.Controls.Add(Sum_flgLabel)
        Me.Controls.Add(Me.Sum_flgCheckBox)
        Me.Controls.Add(Patern_nameLabel)
        Me.Controls.Add(Me.Patern_nameTextBox)
        Me.Controls.Add(Patern_idLabel1)
        Me.Controls.Add(Me.Patern_idTextBox)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Patern_idLabel)
        Me.Controls.Add(Me.Patern_expTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "コンバートパターン作成ウイザード(入力パターン作成２)"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icnv_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Patern_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cal_tbl2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cal_tbl2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ActconvertDataSet As ActConverter.actconvertDataSet
    Friend WithEvents Icnv_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Icnv_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.icnv_tblTableAdapter
    Friend WithEvents Patern_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Patern_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.patern_tblTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Patern_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sum_flgCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Jpn_chg_flgCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Sepa_char_iTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Siege_char_iTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Patern_idTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Jpn_chg_cdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Patern_expTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Head_posisionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Data_posisionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IpositionnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IitemnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IitemtypeDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SumsortkeyDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SortorderDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PriorityorderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents patern_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents i_item_no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ocnv_cal_tbl2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ocnv_cal_tbl2TableAdapter As ActConverter.actconvertDataSetTableAdapters.ocnv_cal_tbl2TableAdapter
    Friend WithEvents Ocnv_cal_tbl2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
