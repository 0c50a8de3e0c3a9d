<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.PaternidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PaternnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JpnchgflgDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.JpnchgcdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SumflgDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SepachariDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SepacharoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SiegechariDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SiegecharoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PaternexpDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HeadposisionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataposisionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HeadoutDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewButtonColumn
        Me.cv_aft_jobDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Patern_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActconvertDataSet = New ActConverter.actconvertDataSet
        Me.Patern_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.patern_tblTableAdapter
        Me.Icnv_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Icnv_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.icnv_tblTableAdapter
        Me.Icnv_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Ocnv_cal_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.Ocnv_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ocnv_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_tblTableAdapter
        Me.Ocnv_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Ocnv_cva_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ocnv_cva_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_cva_tblTableAdapter
        Me.Ocnv_cva_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ocnv_cva_edt_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ocnv_cva_edt_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_cva_edt_tblTableAdapter
        Me.Ocnv_cva_edt_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pshd_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pshd_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.pshd_tblTableAdapter
        Me.Pshd_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Jdl_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jdl_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.jdl_tblTableAdapter
        Me.Jdl_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ocnv_cal_tbl2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ocnv_cal_tbl2TableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_cal_tbl2TableAdapter
        Me.Ocnv_cal_tbl2DataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Patern_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icnv_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icnv_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cal_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cva_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cva_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cva_edt_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cva_edt_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pshd_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pshd_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jdl_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jdl_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cal_tbl2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cal_tbl2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.DeepSkyBlue
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaternidDataGridViewTextBoxColumn, Me.PaternnameDataGridViewTextBoxColumn, Me.JpnchgflgDataGridViewCheckBoxColumn, Me.JpnchgcdDataGridViewTextBoxColumn, Me.SumflgDataGridViewCheckBoxColumn, Me.SepachariDataGridViewTextBoxColumn, Me.SepacharoDataGridViewTextBoxColumn, Me.SiegechariDataGridViewTextBoxColumn, Me.SiegecharoDataGridViewTextBoxColumn, Me.PaternexpDataGridViewTextBoxColumn, Me.HeadposisionDataGridViewTextBoxColumn, Me.DataposisionDataGridViewTextBoxColumn, Me.HeadoutDataGridViewCheckBoxColumn, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.cv_aft_jobDataGridViewCheckBoxColumn})
        Me.DataGridView1.DataSource = Me.Patern_tblBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(33, 84)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 40
        Me.DataGridView1.Size = New System.Drawing.Size(753, 296)
        Me.DataGridView1.TabIndex = 1
        '
        'PaternidDataGridViewTextBoxColumn
        '
        Me.PaternidDataGridViewTextBoxColumn.DataPropertyName = "patern_id"
        Me.PaternidDataGridViewTextBoxColumn.HeaderText = "パターンＩＤ"
        Me.PaternidDataGridViewTextBoxColumn.Name = "PaternidDataGridViewTextBoxColumn"
        Me.PaternidDataGridViewTextBoxColumn.ReadOnly = True
        Me.PaternidDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PaternidDataGridViewTextBoxColumn.Width = 78
        '
        'PaternnameDataGridViewTextBoxColumn
        '
        Me.PaternnameDataGridViewTextBoxColumn.DataPropertyName = "patern_name"
        Me.PaternnameDataGridViewTextBoxColumn.HeaderText = "パターン名称"
        Me.PaternnameDataGridViewTextBoxColumn.Name = "PaternnameDataGridViewTextBoxColumn"
        Me.PaternnameDataGridViewTextBoxColumn.ReadOnly = True
        Me.PaternnameDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PaternnameDataGridViewTextBoxColumn.Width = 180
        '
        'JpnchgflgDataGridViewCheckBoxColumn
        '
        Me.JpnchgflgDataGridViewCheckBoxColumn.DataPropertyName = "jpn_chg_flg"
        Me.JpnchgflgDataGridViewCheckBoxColumn.HeaderText = "jpn_chg_flg"
        Me.JpnchgflgDataGridViewCheckBoxColumn.Name = "JpnchgflgDataGridViewCheckBoxColumn"
        Me.JpnchgflgDataGridViewCheckBoxColumn.Visible = False
        '
        'JpnchgcdDataGridViewTextBoxColumn
        '
        Me.JpnchgcdDataGridViewTextBoxColumn.DataPropertyName = "jpn_chg_cd"
        Me.JpnchgcdDataGridViewTextBoxColumn.HeaderText = "jpn_chg_cd"
        Me.JpnchgcdDataGridViewTextBoxColumn.Name = "JpnchgcdDataGridViewTextBoxColumn"
        Me.JpnchgcdDataGridViewTextBoxColumn.Visible = False
        '
        'SumflgDataGridViewCheckBoxColumn
        '
        Me.SumflgDataGridViewCheckBoxColumn.DataPropertyName = "sum_flg"
        Me.SumflgDataGridViewCheckBoxColumn.HeaderText = "sum_flg"
        Me.SumflgDataGridViewCheckBoxColumn.Name = "SumflgDataGridViewCheckBoxColumn"
        Me.SumflgDataGridViewCheckBoxColumn.Visible = False
        '
        'SepachariDataGridViewTextBoxColumn
        '
        Me.SepachariDataGridViewTextBoxColumn.DataPropertyName = "sepa_char_i"
        Me.SepachariDataGridViewTextBoxColumn.HeaderText = "sepa_char_i"
        Me.SepachariDataGridViewTextBoxColumn.Name = "SepachariDataGridViewTextBoxColumn"
        Me.SepachariDataGridViewTextBoxColumn.Visible = False
        '
        'SepacharoDataGridViewTextBoxColumn
        '
        Me.SepacharoDataGridViewTextBoxColumn.DataPropertyName = "sepa_char_o"
        Me.SepacharoDataGridViewTextBoxColumn.HeaderText = "sepa_char_o"
        Me.SepacharoDataGridViewTextBoxColumn.Name = "SepacharoDataGridViewTextBoxColumn"
        Me.SepacharoDataGridViewTextBoxColumn.Visible = False
        '
        'SiegechariDataGridViewTextBoxColumn
        '
        Me.SiegechariDataGridViewTextBoxColumn.DataPropertyName = "siege_char_i"
        Me.SiegechariDataGridViewTextBoxColumn.HeaderText = "siege_char_i"
        Me.SiegechariDataGridViewTextBoxColumn.Name = "SiegechariDataGridViewTextBoxColumn"
        Me.SiegechariDataGridViewTextBoxColumn.Visible = False
        '
        'SiegecharoDataGridViewTextBoxColumn
        '
        Me.SiegecharoDataGridViewTextBoxColumn.DataPropertyName = "siege_char_o"
        Me.SiegecharoDataGridViewTextBoxColumn.HeaderText = "siege_char_o"
        Me.SiegecharoDataGridViewTextBoxColumn.Name = "SiegecharoDataGridViewTextBoxColumn"
        Me.SiegecharoDataGridViewTextBoxColumn.Visible = False
        '
        'PaternexpDataGridViewTextBoxColumn
        '
        Me.PaternexpDataGridViewTextBoxColumn.DataPropertyName = "patern_exp"
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PaternexpDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.PaternexpDataGridViewTextBoxColumn.HeaderText = "パターン説明"
        Me.PaternexpDataGridViewTextBoxColumn.Name = "PaternexpDataGridViewTextBoxColumn"
        Me.PaternexpDataGridViewTextBoxColumn.ReadOnly = True
        Me.PaternexpDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PaternexpDataGridViewTextBoxColumn.Width = 290
        '
        'HeadposisionDataGridViewTextBoxColumn
        '
        Me.HeadposisionDataGridViewTextBoxColumn.DataPropertyName = "head_posision"
        Me.HeadposisionDataGridViewTextBoxColumn.HeaderText = "head_posision"
        Me.HeadposisionDataGridViewTextBoxColumn.Name = "HeadposisionDataGridViewTextBoxColumn"
        Me.HeadposisionDataGridViewTextBoxColumn.Visible = False
        '
        'DataposisionDataGridViewTextBoxColumn
        '
        Me.DataposisionDataGridViewTextBoxColumn.DataPropertyName = "data_posision"
        Me.DataposisionDataGridViewTextBoxColumn.HeaderText = "data_posision"
        Me.DataposisionDataGridViewTextBoxColumn.Name = "DataposisionDataGridViewTextBoxColumn"
        Me.DataposisionDataGridViewTextBoxColumn.Visible = False
        '
        'HeadoutDataGridViewCheckBoxColumn
        '
        Me.HeadoutDataGridViewCheckBoxColumn.DataPropertyName = "head_out"
        Me.HeadoutDataGridViewCheckBoxColumn.HeaderText = "head_out"
        Me.HeadoutDataGridViewCheckBoxColumn.Name = "HeadoutDataGridViewCheckBoxColumn"
        Me.HeadoutDataGridViewCheckBoxColumn.Visible = False
        '
        'Column1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column1.HeaderText = "Copy登録"
        Me.Column1.Name = "Column1"
        Me.Column1.Text = "Start"
        Me.Column1.UseColumnTextForButtonValue = True
        Me.Column1.Width = 65
        '
        'Column2
        '
        Me.Column2.HeaderText = "訂正"
        Me.Column2.Name = "Column2"
        Me.Column2.Text = "Start"
        Me.Column2.UseColumnTextForButtonValue = True
        Me.Column2.Width = 40
        '
        'Column3
        '
        Me.Column3.HeaderText = "削除"
        Me.Column3.Name = "Column3"
        Me.Column3.Text = "Start"
        Me.Column3.UseColumnTextForButtonValue = True
        Me.Column3.Width = 40
        '
        'Column4
        '
        Me.Column4.HeaderText = "変換"
        Me.Column4.Name = "Column4"
        Me.Column4.Text = "Start"
        Me.Column4.UseColumnTextForButtonValue = True
        Me.Column4.Width = 40
        '
        'cv_aft_jobDataGridViewCheckBoxColumn
        '
        Me.cv_aft_jobDataGridViewCheckBoxColumn.DataPropertyName = "cv_aft_job"
        Me.cv_aft_jobDataGridViewCheckBoxColumn.HeaderText = "cv_aft_job"
        Me.cv_aft_jobDataGridViewCheckBoxColumn.Name = "cv_aft_jobDataGridViewCheckBoxColumn"
        Me.cv_aft_jobDataGridViewCheckBoxColumn.Visible = False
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
        'Patern_tblTableAdapter
        '
        Me.Patern_tblTableAdapter.ClearBeforeFill = True
        '
        'Icnv_tblBindingSource
        '
        Me.Icnv_tblBindingSource.DataMember = "icnv_tbl"
        Me.Icnv_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Icnv_tblTableAdapter
        '
        Me.Icnv_tblTableAdapter.ClearBeforeFill = True
        '
        'Icnv_tblDataGridView
        '
        Me.Icnv_tblDataGridView.AllowUserToAddRows = False
        Me.Icnv_tblDataGridView.AllowUserToDeleteRows = False
        Me.Icnv_tblDataGridView.AutoGenerateColumns = False
        Me.Icnv_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Icnv_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn5, Me.DataGridViewCheckBoxColumn3})
        Me.Icnv_tblDataGridView.DataSource = Me.Icnv_tblBindingSource
        Me.Icnv_tblDataGridView.Location = New System.Drawing.Point(219, 406)
        Me.Icnv_tblDataGridView.Name = "Icnv_tblDataGridView"
        Me.Icnv_tblDataGridView.RowTemplate.Height = 21
        Me.Icnv_tblDataGridView.Size = New System.Drawing.Size(89, 73)
        Me.Icnv_tblDataGridView.TabIndex = 1
        Me.Icnv_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "i_position_no"
        Me.DataGridViewTextBoxColumn2.HeaderText = "i_position_no"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "i_item_no"
        Me.DataGridViewTextBoxColumn3.HeaderText = "i_item_no"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "i_item_name"
        Me.DataGridViewTextBoxColumn4.HeaderText = "i_item_name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "i_item_type"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "i_item_type"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "sum_sort_key"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "sum_sort_key"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "priority_order"
        Me.DataGridViewTextBoxColumn5.HeaderText = "priority_order"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "sort_order"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "sort_order"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'Ocnv_cal_tblDataGridView
        '
        Me.Ocnv_cal_tblDataGridView.AllowUserToAddRows = False
        Me.Ocnv_cal_tblDataGridView.AllowUserToDeleteRows = False
        Me.Ocnv_cal_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ocnv_cal_tblDataGridView.Location = New System.Drawing.Point(422, 406)
        Me.Ocnv_cal_tblDataGridView.Name = "Ocnv_cal_tblDataGridView"
        Me.Ocnv_cal_tblDataGridView.RowTemplate.Height = 21
        Me.Ocnv_cal_tblDataGridView.Size = New System.Drawing.Size(84, 73)
        Me.Ocnv_cal_tblDataGridView.TabIndex = 2
        Me.Ocnv_cal_tblDataGridView.Visible = False
        '
        'Ocnv_tblBindingSource
        '
        Me.Ocnv_tblBindingSource.DataMember = "ocnv_tbl"
        Me.Ocnv_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Ocnv_tblTableAdapter
        '
        Me.Ocnv_tblTableAdapter.ClearBeforeFill = True
        '
        'Ocnv_tblDataGridView
        '
        Me.Ocnv_tblDataGridView.AllowUserToAddRows = False
        Me.Ocnv_tblDataGridView.AllowUserToDeleteRows = False
        Me.Ocnv_tblDataGridView.AutoGenerateColumns = False
        Me.Ocnv_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ocnv_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.Ocnv_tblDataGridView.DataSource = Me.Ocnv_tblBindingSource
        Me.Ocnv_tblDataGridView.Location = New System.Drawing.Point(333, 415)
        Me.Ocnv_tblDataGridView.Name = "Ocnv_tblDataGridView"
        Me.Ocnv_tblDataGridView.RowTemplate.Height = 21
        Me.Ocnv_tblDataGridView.Size = New System.Drawing.Size(83, 64)
        Me.Ocnv_tblDataGridView.TabIndex = 3
        Me.Ocnv_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn9.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "o_position_no"
        Me.DataGridViewTextBoxColumn10.HeaderText = "o_position_no"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "o_item_no"
        Me.DataGridViewTextBoxColumn11.HeaderText = "o_item_no"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "o_item_name"
        Me.DataGridViewTextBoxColumn12.HeaderText = "o_item_name"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "i_position_no"
        Me.DataGridViewTextBoxColumn13.HeaderText = "i_position_no"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(56, 430)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(53, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(669, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "登録されているコンバートパターン一覧です。パターン横のボタンより、各処理にアクセスが可能です。"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(430, 64)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 6
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Ocnv_cva_tblBindingSource
        '
        Me.Ocnv_cva_tblBindingSource.DataMember = "ocnv_cva_tbl"
        Me.Ocnv_cva_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Ocnv_cva_tblTableAdapter
        '
        Me.Ocnv_cva_tblTableAdapter.ClearBeforeFill = True
        '
        'Ocnv_cva_tblDataGridView
        '
        Me.Ocnv_cva_tblDataGridView.AllowUserToAddRows = False
        Me.Ocnv_cva_tblDataGridView.AllowUserToDeleteRows = False
        Me.Ocnv_cva_tblDataGridView.AllowUserToResizeColumns = False
        Me.Ocnv_cva_tblDataGridView.AllowUserToResizeRows = False
        Me.Ocnv_cva_tblDataGridView.AutoGenerateColumns = False
        Me.Ocnv_cva_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ocnv_cva_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63})
        Me.Ocnv_cva_tblDataGridView.DataSource = Me.Ocnv_cva_tblBindingSource
        Me.Ocnv_cva_tblDataGridView.Location = New System.Drawing.Point(512, 406)
        Me.Ocnv_cva_tblDataGridView.Name = "Ocnv_cva_tblDataGridView"
        Me.Ocnv_cva_tblDataGridView.RowTemplate.Height = 21
        Me.Ocnv_cva_tblDataGridView.Size = New System.Drawing.Size(84, 73)
        Me.Ocnv_cva_tblDataGridView.TabIndex = 7
        Me.Ocnv_cva_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn14.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "job_order1"
        Me.DataGridViewTextBoxColumn15.HeaderText = "job_order1"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "sort_cond1"
        Me.DataGridViewTextBoxColumn16.HeaderText = "sort_cond1"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "sort_cond2"
        Me.DataGridViewTextBoxColumn17.HeaderText = "sort_cond2"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "sort_cond3"
        Me.DataGridViewTextBoxColumn18.HeaderText = "sort_cond3"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "sort_cond4"
        Me.DataGridViewTextBoxColumn19.HeaderText = "sort_cond4"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "sort_cond5"
        Me.DataGridViewTextBoxColumn20.HeaderText = "sort_cond5"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "sort_cond6"
        Me.DataGridViewTextBoxColumn21.HeaderText = "sort_cond6"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "sort_cond7"
        Me.DataGridViewTextBoxColumn22.HeaderText = "sort_cond7"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "sort_cond8"
        Me.DataGridViewTextBoxColumn23.HeaderText = "sort_cond8"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "sort_cond9"
        Me.DataGridViewTextBoxColumn24.HeaderText = "sort_cond9"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "sort_cond10"
        Me.DataGridViewTextBoxColumn25.HeaderText = "sort_cond10"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "job_order2"
        Me.DataGridViewTextBoxColumn26.HeaderText = "job_order2"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "del_cond1"
        Me.DataGridViewTextBoxColumn27.HeaderText = "del_cond1"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "del_cond2"
        Me.DataGridViewTextBoxColumn28.HeaderText = "del_cond2"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "del_cond3"
        Me.DataGridViewTextBoxColumn29.HeaderText = "del_cond3"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "del_cond4"
        Me.DataGridViewTextBoxColumn30.HeaderText = "del_cond4"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "del_cond5"
        Me.DataGridViewTextBoxColumn31.HeaderText = "del_cond5"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "job_order3"
        Me.DataGridViewTextBoxColumn32.HeaderText = "job_order3"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "copy_cond1"
        Me.DataGridViewTextBoxColumn33.HeaderText = "copy_cond1"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "copy_cond2"
        Me.DataGridViewTextBoxColumn34.HeaderText = "copy_cond2"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "copy_cond3"
        Me.DataGridViewTextBoxColumn35.HeaderText = "copy_cond3"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "copy_cond4"
        Me.DataGridViewTextBoxColumn36.HeaderText = "copy_cond4"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "copy_cond5"
        Me.DataGridViewTextBoxColumn37.HeaderText = "copy_cond5"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "copycont1"
        Me.DataGridViewTextBoxColumn38.HeaderText = "copycont1"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "copycont2"
        Me.DataGridViewTextBoxColumn39.HeaderText = "copycont2"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "copycont3"
        Me.DataGridViewTextBoxColumn40.HeaderText = "copycont3"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "copycont4"
        Me.DataGridViewTextBoxColumn41.HeaderText = "copycont4"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "copycont5"
        Me.DataGridViewTextBoxColumn42.HeaderText = "copycont5"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "job_order4"
        Me.DataGridViewTextBoxColumn43.HeaderText = "job_order4"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "edt_cond1"
        Me.DataGridViewTextBoxColumn44.HeaderText = "edt_cond1"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "edt_cond2"
        Me.DataGridViewTextBoxColumn45.HeaderText = "edt_cond2"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "edt_cond3"
        Me.DataGridViewTextBoxColumn46.HeaderText = "edt_cond3"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "edt_cond4"
        Me.DataGridViewTextBoxColumn47.HeaderText = "edt_cond4"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "edt_cond5"
        Me.DataGridViewTextBoxColumn48.HeaderText = "edt_cond5"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "edt_cond6"
        Me.DataGridViewTextBoxColumn49.HeaderText = "edt_cond6"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "edt_cond7"
        Me.DataGridViewTextBoxColumn50.HeaderText = "edt_cond7"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "edt_cond8"
        Me.DataGridViewTextBoxColumn51.HeaderText = "edt_cond8"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "edt_cond9"
        Me.DataGridViewTextBoxColumn52.HeaderText = "edt_cond9"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "edt_cond10"
        Me.DataGridViewTextBoxColumn53.HeaderText = "edt_cond10"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "edt_cont1"
        Me.DataGridViewTextBoxColumn54.HeaderText = "edt_cont1"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "edt_cont2"
        Me.DataGridViewTextBoxColumn55.HeaderText = "edt_cont2"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "edt_cont3"
        Me.DataGridViewTextBoxColumn56.HeaderText = "edt_cont3"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "edt_cont4"
        Me.DataGridViewTextBoxColumn57.HeaderText = "edt_cont4"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "edt_cont5"
        Me.DataGridViewTextBoxColumn58.HeaderText = "edt_cont5"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "edt_cont6"
        Me.DataGridViewTextBoxColumn59.HeaderText = "edt_cont6"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "edt_cont7"
        Me.DataGridViewTextBoxColumn60.HeaderText = "edt_cont7"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "edt_cont8"
        Me.DataGridViewTextBoxColumn61.HeaderText = "edt_cont8"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "edt_cont9"
        Me.DataGridViewTextBoxColumn62.HeaderText = "edt_cont9"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "edt_cont10"
        Me.DataGridViewTextBoxColumn63.HeaderText = "edt_cont10"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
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
        Me.Ocnv_cva_edt_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67})
        Me.Ocnv_cva_edt_tblDataGridView.DataSource = Me.Ocnv_cva_edt_tblBindingSource
        Me.Ocnv_cva_edt_tblDataGridView.Location = New System.Drawing.Point(602, 406)
        Me.Ocnv_cva_edt_tblDataGridView.Name = "Ocnv_cva_edt_tblDataGridView"
        Me.Ocnv_cva_edt_tblDataGridView.RowTemplate.Height = 21
        Me.Ocnv_cva_edt_tblDataGridView.Size = New System.Drawing.Size(65, 49)
        Me.Ocnv_cva_edt_tblDataGridView.TabIndex = 8
        Me.Ocnv_cva_edt_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn64.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "o_position_no"
        Me.DataGridViewTextBoxColumn65.HeaderText = "o_position_no"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "o_item_type"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "o_item_type"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "o_item_under"
        Me.DataGridViewTextBoxColumn66.HeaderText = "o_item_under"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "cal_way"
        Me.DataGridViewTextBoxColumn67.HeaderText = "cal_way"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'Pshd_tblBindingSource
        '
        Me.Pshd_tblBindingSource.DataMember = "pshd_tbl"
        Me.Pshd_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Pshd_tblTableAdapter
        '
        Me.Pshd_tblTableAdapter.ClearBeforeFill = True
        '
        'Pshd_tblDataGridView
        '
        Me.Pshd_tblDataGridView.AllowUserToAddRows = False
        Me.Pshd_tblDataGridView.AllowUserToDeleteRows = False
        Me.Pshd_tblDataGridView.AllowUserToResizeColumns = False
        Me.Pshd_tblDataGridView.AllowUserToResizeRows = False
        Me.Pshd_tblDataGridView.AutoGenerateColumns = False
        Me.Pshd_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Pshd_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70})
        Me.Pshd_tblDataGridView.DataSource = Me.Pshd_tblBindingSource
        Me.Pshd_tblDataGridView.Location = New System.Drawing.Point(673, 406)
        Me.Pshd_tblDataGridView.Name = "Pshd_tblDataGridView"
        Me.Pshd_tblDataGridView.RowTemplate.Height = 21
        Me.Pshd_tblDataGridView.Size = New System.Drawing.Size(60, 49)
        Me.Pshd_tblDataGridView.TabIndex = 9
        Me.Pshd_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn68.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "out_r"
        Me.DataGridViewTextBoxColumn69.HeaderText = "out_r"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "record_text"
        Me.DataGridViewTextBoxColumn70.HeaderText = "record_text"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'Jdl_tblBindingSource
        '
        Me.Jdl_tblBindingSource.DataMember = "jdl_tbl"
        Me.Jdl_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Jdl_tblTableAdapter
        '
        Me.Jdl_tblTableAdapter.ClearBeforeFill = True
        '
        'Jdl_tblDataGridView
        '
        Me.Jdl_tblDataGridView.AllowUserToAddRows = False
        Me.Jdl_tblDataGridView.AllowUserToDeleteRows = False
        Me.Jdl_tblDataGridView.AllowUserToResizeColumns = False
        Me.Jdl_tblDataGridView.AllowUserToResizeRows = False
        Me.Jdl_tblDataGridView.AutoGenerateColumns = False
        Me.Jdl_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Jdl_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81})
        Me.Jdl_tblDataGridView.DataSource = Me.Jdl_tblBindingSource
        Me.Jdl_tblDataGridView.Location = New System.Drawing.Point(602, 461)
        Me.Jdl_tblDataGridView.Name = "Jdl_tblDataGridView"
        Me.Jdl_tblDataGridView.RowTemplate.Height = 21
        Me.Jdl_tblDataGridView.Size = New System.Drawing.Size(85, 38)
        Me.Jdl_tblDataGridView.TabIndex = 10
        Me.Jdl_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn71.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "j_1"
        Me.DataGridViewTextBoxColumn72.HeaderText = "j_1"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "j_2"
        Me.DataGridViewTextBoxColumn73.HeaderText = "j_2"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "J_3"
        Me.DataGridViewTextBoxColumn74.HeaderText = "J_3"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "j_4"
        Me.DataGridViewTextBoxColumn75.HeaderText = "j_4"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "j_5"
        Me.DataGridViewTextBoxColumn76.HeaderText = "j_5"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "j_6"
        Me.DataGridViewTextBoxColumn77.HeaderText = "j_6"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "j_7"
        Me.DataGridViewTextBoxColumn78.HeaderText = "j_7"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "j_8"
        Me.DataGridViewTextBoxColumn79.HeaderText = "j_8"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "j_9"
        Me.DataGridViewTextBoxColumn80.HeaderText = "j_9"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "j_10"
        Me.DataGridViewTextBoxColumn81.HeaderText = "j_10"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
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
        Me.Ocnv_cal_tbl2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95})
        Me.Ocnv_cal_tbl2DataGridView.DataSource = Me.Ocnv_cal_tbl2BindingSource
        Me.Ocnv_cal_tbl2DataGridView.Location = New System.Drawing.Point(143, 459)
        Me.Ocnv_cal_tbl2DataGridView.Name = "Ocnv_cal_tbl2DataGridView"
        Me.Ocnv_cal_tbl2DataGridView.RowTemplate.Height = 21
        Me.Ocnv_cal_tbl2DataGridView.Size = New System.Drawing.Size(70, 59)
        Me.Ocnv_cal_tbl2DataGridView.TabIndex = 11
        Me.Ocnv_cal_tbl2DataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn82.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "o_position_no"
        Me.DataGridViewTextBoxColumn83.HeaderText = "o_position_no"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "cal_way"
        Me.DataGridViewTextBoxColumn84.HeaderText = "cal_way"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "no"
        Me.DataGridViewTextBoxColumn85.HeaderText = "no"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "cal_area1"
        Me.DataGridViewTextBoxColumn86.HeaderText = "cal_area1"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "cal_area2"
        Me.DataGridViewTextBoxColumn87.HeaderText = "cal_area2"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "cal_area3"
        Me.DataGridViewTextBoxColumn88.HeaderText = "cal_area3"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "cal_area4"
        Me.DataGridViewTextBoxColumn89.HeaderText = "cal_area4"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "cal_area5"
        Me.DataGridViewTextBoxColumn90.HeaderText = "cal_area5"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "cal_area6"
        Me.DataGridViewTextBoxColumn91.HeaderText = "cal_area6"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "cal_area7"
        Me.DataGridViewTextBoxColumn92.HeaderText = "cal_area7"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "cal_area8"
        Me.DataGridViewTextBoxColumn93.HeaderText = "cal_area8"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "cal_area9"
        Me.DataGridViewTextBoxColumn94.HeaderText = "cal_area9"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "cal_area10"
        Me.DataGridViewTextBoxColumn95.HeaderText = "cal_area10"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(820, 516)
        Me.Controls.Add(Me.Ocnv_cal_tbl2DataGridView)
        Me.Controls.Add(Me.Jdl_tblDataGridView)
        Me.Controls.Add(Me.Pshd_tblDataGridView)
        Me.Controls.Add(Me.Ocnv_cva_edt_tblDataGridView)
        Me.Controls.Add(Me.Ocnv_cva_tblDataGridView)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Ocnv_tblDataGridView)
        Me.Controls.Add(Me.Ocnv_cal_tblDataGridView)
        Me.Controls.Add(Me.Icnv_tblDataGridView)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.MaximizeBox = False
        Me.Name = "Form7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "パターンＩＤ一覧"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Patern_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icnv_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icnv_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cal_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cva_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cva_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cva_edt_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cva_edt_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pshd_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pshd_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jdl_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jdl_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cal_tbl2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cal_tbl2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataposisionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HeadoutDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents HeadposisionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jdl_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Jdl_tblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Jdl_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.jdl_tblTableAdapter
    Friend WithEvents JpnchgcdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JpnchgflgDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Ocnv_cal_tbl2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ocnv_cal_tbl2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Ocnv_cal_tbl2TableAdapter As ActConverter.actconvertDataSetTableAdapters.ocnv_cal_tbl2TableAdapter
    Friend WithEvents Ocnv_cva_edt_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ocnv_cva_edt_tblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Ocnv_cva_edt_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.ocnv_cva_edt_tblTableAdapter
    Friend WithEvents PaternexpDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaternidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaternnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pshd_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Pshd_tblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Pshd_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.pshd_tblTableAdapter
    Friend WithEvents SepachariDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SepacharoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SiegechariDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SiegecharoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumflgDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
