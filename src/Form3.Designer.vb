<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Jpn_chg_cdLabel As System.Windows.Forms.Label
        Dim Siege_char_iLabel As System.Windows.Forms.Label
        Dim Sum_flgLabel As System.Windows.Forms.Label
        Dim Patern_idLabel1 As System.Windows.Forms.Label
        Dim Patern_nameLabel As System.Windows.Forms.Label
        Dim Sepa_char_oLabel As System.Windows.Forms.Label
        Dim Siege_char_oLabel As System.Windows.Forms.Label
        Dim Sepa_char_iLabel As System.Windows.Forms.Label
        Dim Jpn_chg_flgLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Data_posisionTextBox = New System.Windows.Forms.TextBox()
        Me.Head_posisionTextBox = New System.Windows.Forms.TextBox()
        Me.Jpn_chg_cdTextBox = New System.Windows.Forms.TextBox()
        Me.Siege_char_iTextBox = New System.Windows.Forms.TextBox()
        Me.Sepa_char_iTextBox = New System.Windows.Forms.TextBox()
        Me.Jpn_chg_flgCheckBox = New System.Windows.Forms.CheckBox()
        Me.Sum_flgCheckBox = New System.Windows.Forms.CheckBox()
        Me.Patern_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Patern_idTextBox = New System.Windows.Forms.TextBox()
        Me.Patern_expTextBox = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.siege_char_o_fm3 = New System.Windows.Forms.ListBox()
        Me.sepa_char_o_fm3 = New System.Windows.Forms.ListBox()
        Me.Ocnv_tblDataGridView = New System.Windows.Forms.DataGridView()
        Me.OpositionnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OitemnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IpositionnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.PaternidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OitemnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Sepa_char_oTextBox = New System.Windows.Forms.TextBox()
        Me.Siege_char_oTextBox = New System.Windows.Forms.TextBox()
        Me.Icnv_tblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IcnvtblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActconvertDataSet = New ActConverter.actconvertDataSet()
        Me.Head_outCheckBox = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Ocnv_tblDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ocnv_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Cv_aft_jobCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ocnv_cva_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ocnv_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_tblTableAdapter()
        Me.Icnv_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.icnv_tblTableAdapter()
        Me.Ocnv_cva_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_cva_tblTableAdapter()
        Me.Patern_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Patern_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.patern_tblTableAdapter()
        Me.Ocnv_cva_tblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ocnv_cva_edt_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ocnv_cva_edt_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_cva_edt_tblTableAdapter()
        Me.Ocnv_cva_edt_tblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PaternidDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpositionnoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OitemtypeDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.OitemunderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CalwayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ocnv_cal_tbl2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ocnv_cal_tbl2TableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_cal_tbl2TableAdapter()
        Me.Ocnv_cal_tbl2DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Jpn_chg_cdLabel = New System.Windows.Forms.Label()
        Siege_char_iLabel = New System.Windows.Forms.Label()
        Sum_flgLabel = New System.Windows.Forms.Label()
        Patern_idLabel1 = New System.Windows.Forms.Label()
        Patern_nameLabel = New System.Windows.Forms.Label()
        Sepa_char_oLabel = New System.Windows.Forms.Label()
        Siege_char_oLabel = New System.Windows.Forms.Label()
        Sepa_char_iLabel = New System.Windows.Forms.Label()
        Jpn_chg_flgLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.Ocnv_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icnv_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcnvtblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_tblDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cva_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Patern_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cva_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cva_edt_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cva_edt_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cal_tbl2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cal_tbl2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Jpn_chg_cdLabel
        '
        Jpn_chg_cdLabel.AutoSize = True
        Jpn_chg_cdLabel.BackColor = System.Drawing.Color.Transparent
        Jpn_chg_cdLabel.Location = New System.Drawing.Point(329, 66)
        Jpn_chg_cdLabel.Name = "Jpn_chg_cdLabel"
        Jpn_chg_cdLabel.Size = New System.Drawing.Size(56, 12)
        Jpn_chg_cdLabel.TabIndex = 46
        Jpn_chg_cdLabel.Text = "変換コード"
        '
        'Siege_char_iLabel
        '
        Siege_char_iLabel.AutoSize = True
        Siege_char_iLabel.BackColor = System.Drawing.Color.Transparent
        Siege_char_iLabel.Location = New System.Drawing.Point(611, 66)
        Siege_char_iLabel.Name = "Siege_char_iLabel"
        Siege_char_iLabel.Size = New System.Drawing.Size(100, 12)
        Siege_char_iLabel.TabIndex = 45
        Siege_char_iLabel.Text = "入力項目囲み文字"
        '
        'Sum_flgLabel
        '
        Sum_flgLabel.AutoSize = True
        Sum_flgLabel.BackColor = System.Drawing.Color.Transparent
        Sum_flgLabel.Location = New System.Drawing.Point(82, 67)
        Sum_flgLabel.Name = "Sum_flgLabel"
        Sum_flgLabel.Size = New System.Drawing.Size(89, 12)
        Sum_flgLabel.TabIndex = 42
        Sum_flgLabel.Text = "サマリー処理有無"
        '
        'Patern_idLabel1
        '
        Patern_idLabel1.AutoSize = True
        Patern_idLabel1.BackColor = System.Drawing.Color.Transparent
        Patern_idLabel1.Location = New System.Drawing.Point(23, 26)
        Patern_idLabel1.Name = "Patern_idLabel1"
        Patern_idLabel1.Size = New System.Drawing.Size(54, 12)
        Patern_idLabel1.TabIndex = 40
        Patern_idLabel1.Text = "パターンＩＤ"
        '
        'Patern_nameLabel
        '
        Patern_nameLabel.AutoSize = True
        Patern_nameLabel.BackColor = System.Drawing.Color.Transparent
        Patern_nameLabel.Location = New System.Drawing.Point(185, 26)
        Patern_nameLabel.Name = "Patern_nameLabel"
        Patern_nameLabel.Size = New System.Drawing.Size(54, 12)
        Patern_nameLabel.TabIndex = 41
        Patern_nameLabel.Text = "パターン名"
        '
        'Sepa_char_oLabel
        '
        Sepa_char_oLabel.AutoSize = True
        Sepa_char_oLabel.BackColor = System.Drawing.Color.Transparent
        Sepa_char_oLabel.Location = New System.Drawing.Point(57, 143)
        Sepa_char_oLabel.Name = "Sepa_char_oLabel"
        Sepa_char_oLabel.Size = New System.Drawing.Size(85, 12)
        Sepa_char_oLabel.TabIndex = 48
        Sepa_char_oLabel.Text = "出力区切り文字"
        '
        'Siege_char_oLabel
        '
        Siege_char_oLabel.AutoSize = True
        Siege_char_oLabel.BackColor = System.Drawing.Color.Transparent
        Siege_char_oLabel.Location = New System.Drawing.Point(196, 143)
        Siege_char_oLabel.Name = "Siege_char_oLabel"
        Siege_char_oLabel.Size = New System.Drawing.Size(100, 12)
        Siege_char_oLabel.TabIndex = 49
        Siege_char_oLabel.Text = "出力項目囲み文字"
        '
        'Sepa_char_iLabel
        '
        Sepa_char_iLabel.AutoSize = True
        Sepa_char_iLabel.BackColor = System.Drawing.Color.Transparent
        Sepa_char_iLabel.Location = New System.Drawing.Point(486, 66)
        Sepa_char_iLabel.Name = "Sepa_char_iLabel"
        Sepa_char_iLabel.Size = New System.Drawing.Size(89, 12)
        Sepa_char_iLabel.TabIndex = 44
        Sepa_char_iLabel.Text = "入力項目間文字"
        '
        'Jpn_chg_flgLabel
        '
        Jpn_chg_flgLabel.AutoSize = True
        Jpn_chg_flgLabel.BackColor = System.Drawing.Color.Transparent
        Jpn_chg_flgLabel.Location = New System.Drawing.Point(196, 67)
        Jpn_chg_flgLabel.Name = "Jpn_chg_flgLabel"
        Jpn_chg_flgLabel.Size = New System.Drawing.Size(104, 12)
        Jpn_chg_flgLabel.TabIndex = 43
        Jpn_chg_flgLabel.Text = "漢字ＥＵＣ変換有無"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Location = New System.Drawing.Point(313, 141)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(89, 12)
        Label3.TabIndex = 49
        Label3.Text = "ヘッダー出力有無"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Location = New System.Drawing.Point(408, 141)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(81, 12)
        Label4.TabIndex = 49
        Label4.Text = "CV後処理有無"
        '
        'Data_posisionTextBox
        '
        Me.Data_posisionTextBox.Location = New System.Drawing.Point(603, 88)
        Me.Data_posisionTextBox.Name = "Data_posisionTextBox"
        Me.Data_posisionTextBox.ReadOnly = True
        Me.Data_posisionTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Data_posisionTextBox.TabIndex = 19
        Me.Data_posisionTextBox.TabStop = False
        Me.Data_posisionTextBox.Visible = False
        '
        'Head_posisionTextBox
        '
        Me.Head_posisionTextBox.Location = New System.Drawing.Point(481, 88)
        Me.Head_posisionTextBox.Name = "Head_posisionTextBox"
        Me.Head_posisionTextBox.ReadOnly = True
        Me.Head_posisionTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Head_posisionTextBox.TabIndex = 18
        Me.Head_posisionTextBox.TabStop = False
        Me.Head_posisionTextBox.Visible = False
        '
        'Jpn_chg_cdTextBox
        '
        Me.Jpn_chg_cdTextBox.Enabled = False
        Me.Jpn_chg_cdTextBox.Location = New System.Drawing.Point(391, 63)
        Me.Jpn_chg_cdTextBox.Name = "Jpn_chg_cdTextBox"
        Me.Jpn_chg_cdTextBox.ReadOnly = True
        Me.Jpn_chg_cdTextBox.Size = New System.Drawing.Size(89, 19)
        Me.Jpn_chg_cdTextBox.TabIndex = 14
        Me.Jpn_chg_cdTextBox.TabStop = False
        '
        'Siege_char_iTextBox
        '
        Me.Siege_char_iTextBox.Enabled = False
        Me.Siege_char_iTextBox.Location = New System.Drawing.Point(717, 64)
        Me.Siege_char_iTextBox.Name = "Siege_char_iTextBox"
        Me.Siege_char_iTextBox.ReadOnly = True
        Me.Siege_char_iTextBox.Size = New System.Drawing.Size(33, 19)
        Me.Siege_char_iTextBox.TabIndex = 16
        Me.Siege_char_iTextBox.TabStop = False
        Me.Siege_char_iTextBox.Text = "項目囲み文字"
        '
        'Sepa_char_iTextBox
        '
        Me.Sepa_char_iTextBox.Enabled = False
        Me.Sepa_char_iTextBox.Location = New System.Drawing.Point(581, 63)
        Me.Sepa_char_iTextBox.Name = "Sepa_char_iTextBox"
        Me.Sepa_char_iTextBox.ReadOnly = True
        Me.Sepa_char_iTextBox.Size = New System.Drawing.Size(24, 19)
        Me.Sepa_char_iTextBox.TabIndex = 15
        Me.Sepa_char_iTextBox.TabStop = False
        Me.Sepa_char_iTextBox.Text = "項目間文字"
        '
        'Jpn_chg_flgCheckBox
        '
        Me.Jpn_chg_flgCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Jpn_chg_flgCheckBox.Enabled = False
        Me.Jpn_chg_flgCheckBox.Location = New System.Drawing.Point(306, 61)
        Me.Jpn_chg_flgCheckBox.Name = "Jpn_chg_flgCheckBox"
        Me.Jpn_chg_flgCheckBox.Size = New System.Drawing.Size(17, 24)
        Me.Jpn_chg_flgCheckBox.TabIndex = 13
        Me.Jpn_chg_flgCheckBox.TabStop = False
        Me.Jpn_chg_flgCheckBox.UseVisualStyleBackColor = False
        '
        'Sum_flgCheckBox
        '
        Me.Sum_flgCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Sum_flgCheckBox.Enabled = False
        Me.Sum_flgCheckBox.Location = New System.Drawing.Point(177, 62)
        Me.Sum_flgCheckBox.Name = "Sum_flgCheckBox"
        Me.Sum_flgCheckBox.Size = New System.Drawing.Size(22, 24)
        Me.Sum_flgCheckBox.TabIndex = 12
        Me.Sum_flgCheckBox.TabStop = False
        Me.Sum_flgCheckBox.UseVisualStyleBackColor = False
        '
        'Patern_nameTextBox
        '
        Me.Patern_nameTextBox.Enabled = False
        Me.Patern_nameTextBox.Location = New System.Drawing.Point(245, 23)
        Me.Patern_nameTextBox.Name = "Patern_nameTextBox"
        Me.Patern_nameTextBox.ReadOnly = True
        Me.Patern_nameTextBox.Size = New System.Drawing.Size(291, 19)
        Me.Patern_nameTextBox.TabIndex = 11
        Me.Patern_nameTextBox.TabStop = False
        Me.Patern_nameTextBox.Text = "パターン名"
        '
        'Patern_idTextBox
        '
        Me.Patern_idTextBox.Enabled = False
        Me.Patern_idTextBox.Location = New System.Drawing.Point(81, 23)
        Me.Patern_idTextBox.MaxLength = 10
        Me.Patern_idTextBox.Name = "Patern_idTextBox"
        Me.Patern_idTextBox.ReadOnly = True
        Me.Patern_idTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Patern_idTextBox.TabIndex = 10
        Me.Patern_idTextBox.TabStop = False
        Me.Patern_idTextBox.Text = "パターンＩＤ"
        '
        'Patern_expTextBox
        '
        Me.Patern_expTextBox.Location = New System.Drawing.Point(375, 88)
        Me.Patern_expTextBox.Name = "Patern_expTextBox"
        Me.Patern_expTextBox.ReadOnly = True
        Me.Patern_expTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Patern_expTextBox.TabIndex = 17
        Me.Patern_expTextBox.TabStop = False
        Me.Patern_expTextBox.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(695, 143)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(499, 135)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 48)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "出力ファイルよりヘッダー情報を取得し、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定を行うことが出来ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ヘッダー情報を取得する場合、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """ファイルを開く""ボタンを押してください。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(23, 111)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 16)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "出力ファイル情報設定"
        '
        'siege_char_o_fm3
        '
        Me.siege_char_o_fm3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.siege_char_o_fm3.FormattingEnabled = True
        Me.siege_char_o_fm3.ItemHeight = 11
        Me.siege_char_o_fm3.Items.AddRange(New Object() {"なし", """（ダブルコーテーション）", "'（シングルコーテーション）"})
        Me.siege_char_o_fm3.Location = New System.Drawing.Point(198, 157)
        Me.siege_char_o_fm3.Name = "siege_char_o_fm3"
        Me.siege_char_o_fm3.Size = New System.Drawing.Size(113, 26)
        Me.siege_char_o_fm3.TabIndex = 2
        '
        'sepa_char_o_fm3
        '
        Me.sepa_char_o_fm3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sepa_char_o_fm3.FormattingEnabled = True
        Me.sepa_char_o_fm3.ItemHeight = 11
        Me.sepa_char_o_fm3.Items.AddRange(New Object() {",（カンマ区切り）", "Ｔａｂ（Ｔａｂ区切り）", "スペース（スペース区切り）"})
        Me.sepa_char_o_fm3.Location = New System.Drawing.Point(59, 158)
        Me.sepa_char_o_fm3.Name = "sepa_char_o_fm3"
        Me.sepa_char_o_fm3.Size = New System.Drawing.Size(113, 26)
        Me.sepa_char_o_fm3.TabIndex = 1
        '
        'Ocnv_tblDataGridView
        '
        Me.Ocnv_tblDataGridView.AllowUserToDeleteRows = False
        Me.Ocnv_tblDataGridView.AllowUserToResizeColumns = False
        Me.Ocnv_tblDataGridView.AllowUserToResizeRows = False
        Me.Ocnv_tblDataGridView.BackgroundColor = System.Drawing.Color.DeepSkyBlue
        Me.Ocnv_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ocnv_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OpositionnoDataGridViewTextBoxColumn, Me.OitemnameDataGridViewTextBoxColumn, Me.IpositionnoDataGridViewTextBoxColumn, Me.Column1, Me.PaternidDataGridViewTextBoxColumn, Me.OitemnoDataGridViewTextBoxColumn, Me.Column2})
        Me.Ocnv_tblDataGridView.Location = New System.Drawing.Point(177, 209)
        Me.Ocnv_tblDataGridView.MultiSelect = False
        Me.Ocnv_tblDataGridView.Name = "Ocnv_tblDataGridView"
        Me.Ocnv_tblDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Ocnv_tblDataGridView.RowTemplate.Height = 21
        Me.Ocnv_tblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Ocnv_tblDataGridView.Size = New System.Drawing.Size(485, 240)
        Me.Ocnv_tblDataGridView.TabIndex = 6
        '
        'OpositionnoDataGridViewTextBoxColumn
        '
        Me.OpositionnoDataGridViewTextBoxColumn.HeaderText = "NO"
        Me.OpositionnoDataGridViewTextBoxColumn.Name = "OpositionnoDataGridViewTextBoxColumn"
        Me.OpositionnoDataGridViewTextBoxColumn.ReadOnly = True
        Me.OpositionnoDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OpositionnoDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.OpositionnoDataGridViewTextBoxColumn.Width = 25
        '
        'OitemnameDataGridViewTextBoxColumn
        '
        Me.OitemnameDataGridViewTextBoxColumn.HeaderText = "項目名称"
        Me.OitemnameDataGridViewTextBoxColumn.Name = "OitemnameDataGridViewTextBoxColumn"
        Me.OitemnameDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'IpositionnoDataGridViewTextBoxColumn
        '
        Me.IpositionnoDataGridViewTextBoxColumn.HeaderText = "入力項目"
        Me.IpositionnoDataGridViewTextBoxColumn.Name = "IpositionnoDataGridViewTextBoxColumn"
        Me.IpositionnoDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.IpositionnoDataGridViewTextBoxColumn.Width = 150
        '
        'Column1
        '
        Me.Column1.HeaderText = "計算項目編集"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.Text = "計算処理登録"
        Me.Column1.UseColumnTextForButtonValue = True
        '
        'PaternidDataGridViewTextBoxColumn
        '
        Me.PaternidDataGridViewTextBoxColumn.HeaderText = "patern_id"
        Me.PaternidDataGridViewTextBoxColumn.Name = "PaternidDataGridViewTextBoxColumn"
        Me.PaternidDataGridViewTextBoxColumn.ReadOnly = True
        Me.PaternidDataGridViewTextBoxColumn.Visible = False
        '
        'OitemnoDataGridViewTextBoxColumn
        '
        Me.OitemnoDataGridViewTextBoxColumn.HeaderText = "o_item_no"
        Me.OitemnoDataGridViewTextBoxColumn.Name = "OitemnoDataGridViewTextBoxColumn"
        Me.OitemnoDataGridViewTextBoxColumn.ReadOnly = True
        Me.OitemnoDataGridViewTextBoxColumn.Visible = False
        '
        'Column2
        '
        Me.Column2.HeaderText = "編集済"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 50
        '
        'Button3
        '
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(695, 467)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 23)
        Me.Button3.TabIndex = 7
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.CausesValidation = False
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(39, 466)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Sepa_char_oTextBox
        '
        Me.Sepa_char_oTextBox.Location = New System.Drawing.Point(709, 206)
        Me.Sepa_char_oTextBox.Name = "Sepa_char_oTextBox"
        Me.Sepa_char_oTextBox.ReadOnly = True
        Me.Sepa_char_oTextBox.Size = New System.Drawing.Size(30, 19)
        Me.Sepa_char_oTextBox.TabIndex = 20
        Me.Sepa_char_oTextBox.TabStop = False
        Me.Sepa_char_oTextBox.Visible = False
        '
        'Siege_char_oTextBox
        '
        Me.Siege_char_oTextBox.Location = New System.Drawing.Point(709, 233)
        Me.Siege_char_oTextBox.Name = "Siege_char_oTextBox"
        Me.Siege_char_oTextBox.ReadOnly = True
        Me.Siege_char_oTextBox.Size = New System.Drawing.Size(30, 19)
        Me.Siege_char_oTextBox.TabIndex = 21
        Me.Siege_char_oTextBox.TabStop = False
        Me.Siege_char_oTextBox.Visible = False
        '
        'Icnv_tblDataGridView
        '
        Me.Icnv_tblDataGridView.AllowUserToAddRows = False
        Me.Icnv_tblDataGridView.AllowUserToDeleteRows = False
        Me.Icnv_tblDataGridView.AutoGenerateColumns = False
        Me.Icnv_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3})
        Me.Icnv_tblDataGridView.DataSource = Me.IcnvtblBindingSource
        Me.Icnv_tblDataGridView.Location = New System.Drawing.Point(683, 248)
        Me.Icnv_tblDataGridView.Name = "Icnv_tblDataGridView"
        Me.Icnv_tblDataGridView.RowTemplate.Height = 21
        Me.Icnv_tblDataGridView.Size = New System.Drawing.Size(107, 82)
        Me.Icnv_tblDataGridView.TabIndex = 49
        Me.Icnv_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "i_position_no"
        Me.DataGridViewTextBoxColumn2.HeaderText = "i_position_no"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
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
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "sort_order"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "sort_order"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "priority_order"
        Me.DataGridViewTextBoxColumn5.HeaderText = "priority_order"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "i_item_no"
        Me.DataGridViewTextBoxColumn3.HeaderText = "i_item_no"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'IcnvtblBindingSource
        '
        Me.IcnvtblBindingSource.DataMember = "icnv_tbl"
        Me.IcnvtblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'ActconvertDataSet
        '
        Me.ActconvertDataSet.DataSetName = "actconvertDataSet"
        Me.ActconvertDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Head_outCheckBox
        '
        Me.Head_outCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Head_outCheckBox.Location = New System.Drawing.Point(354, 157)
        Me.Head_outCheckBox.Name = "Head_outCheckBox"
        Me.Head_outCheckBox.Size = New System.Drawing.Size(20, 24)
        Me.Head_outCheckBox.TabIndex = 3
        Me.Head_outCheckBox.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(59, 406)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 9
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Ocnv_tblDataGridView1
        '
        Me.Ocnv_tblDataGridView1.AllowUserToAddRows = False
        Me.Ocnv_tblDataGridView1.AutoGenerateColumns = False
        Me.Ocnv_tblDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10})
        Me.Ocnv_tblDataGridView1.DataSource = Me.Ocnv_tblBindingSource
        Me.Ocnv_tblDataGridView1.Location = New System.Drawing.Point(695, 336)
        Me.Ocnv_tblDataGridView1.Name = "Ocnv_tblDataGridView1"
        Me.Ocnv_tblDataGridView1.ReadOnly = True
        Me.Ocnv_tblDataGridView1.RowTemplate.Height = 21
        Me.Ocnv_tblDataGridView1.Size = New System.Drawing.Size(100, 67)
        Me.Ocnv_tblDataGridView1.TabIndex = 49
        Me.Ocnv_tblDataGridView1.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "o_position_no"
        Me.DataGridViewTextBoxColumn7.HeaderText = "o_position_no"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "o_item_name"
        Me.DataGridViewTextBoxColumn9.HeaderText = "o_item_name"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn6.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "o_item_no"
        Me.DataGridViewTextBoxColumn8.HeaderText = "o_item_no"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "i_position_no"
        Me.DataGridViewTextBoxColumn10.HeaderText = "i_position_no"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'Ocnv_tblBindingSource
        '
        Me.Ocnv_tblBindingSource.AllowNew = True
        Me.Ocnv_tblBindingSource.DataMember = "ocnv_tbl"
        Me.Ocnv_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(344, 187)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 50
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Cv_aft_jobCheckBox
        '
        Me.Cv_aft_jobCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Cv_aft_jobCheckBox.Location = New System.Drawing.Point(438, 156)
        Me.Cv_aft_jobCheckBox.Name = "Cv_aft_jobCheckBox"
        Me.Cv_aft_jobCheckBox.Size = New System.Drawing.Size(24, 24)
        Me.Cv_aft_jobCheckBox.TabIndex = 4
        Me.Cv_aft_jobCheckBox.UseVisualStyleBackColor = False
        '
        'Ocnv_cva_tblBindingSource
        '
        Me.Ocnv_cva_tblBindingSource.DataMember = "ocnv_cva_tbl"
        Me.Ocnv_cva_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Ocnv_tblTableAdapter
        '
        Me.Ocnv_tblTableAdapter.ClearBeforeFill = True
        '
        'Icnv_tblTableAdapter
        '
        Me.Icnv_tblTableAdapter.ClearBeforeFill = True
        '
        'Ocnv_cva_tblTableAdapter
        '
        Me.Ocnv_cva_tblTableAdapter.ClearBeforeFill = True
        '
        'Patern_tblBindingSource
        '
        Me.Patern_tblBindingSource.DataMember = "patern_tbl"
        Me.Patern_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Patern_tblTableAdapter
        '
        Me.Patern_tblTableAdapter.ClearBeforeFill = True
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
        Me.Ocnv_cva_tblDataGridView.Location = New System.Drawing.Point(375, 459)
        Me.Ocnv_cva_tblDataGridView.Name = "Ocnv_cva_tblDataGridView"
        Me.Ocnv_cva_tblDataGridView.RowTemplate.Height = 21
        Me.Ocnv_cva_tblDataGridView.Size = New System.Drawing.Size(73, 53)
        Me.Ocnv_cva_tblDataGridView.TabIndex = 50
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
        Me.Ocnv_cva_edt_tblDataGridView.Location = New System.Drawing.Point(58, 248)
        Me.Ocnv_cva_edt_tblDataGridView.Name = "Ocnv_cva_edt_tblDataGridView"
        Me.Ocnv_cva_edt_tblDataGridView.RowTemplate.Height = 21
        Me.Ocnv_cva_edt_tblDataGridView.Size = New System.Drawing.Size(113, 58)
        Me.Ocnv_cva_edt_tblDataGridView.TabIndex = 50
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
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaternidDataGridViewTextBoxColumn1, Me.OpositionnoDataGridViewTextBoxColumn1, Me.OitemtypeDataGridViewCheckBoxColumn, Me.OitemunderDataGridViewTextBoxColumn, Me.CalwayDataGridViewTextBoxColumn})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 312)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(159, 91)
        Me.DataGridView1.TabIndex = 51
        Me.DataGridView1.Visible = False
        '
        'PaternidDataGridViewTextBoxColumn1
        '
        Me.PaternidDataGridViewTextBoxColumn1.HeaderText = "patern_id"
        Me.PaternidDataGridViewTextBoxColumn1.Name = "PaternidDataGridViewTextBoxColumn1"
        '
        'OpositionnoDataGridViewTextBoxColumn1
        '
        Me.OpositionnoDataGridViewTextBoxColumn1.HeaderText = "o_position_no"
        Me.OpositionnoDataGridViewTextBoxColumn1.Name = "OpositionnoDataGridViewTextBoxColumn1"
        '
        'OitemtypeDataGridViewCheckBoxColumn
        '
        Me.OitemtypeDataGridViewCheckBoxColumn.HeaderText = "o_item_type"
        Me.OitemtypeDataGridViewCheckBoxColumn.Name = "OitemtypeDataGridViewCheckBoxColumn"
        '
        'OitemunderDataGridViewTextBoxColumn
        '
        Me.OitemunderDataGridViewTextBoxColumn.HeaderText = "o_item_under"
        Me.OitemunderDataGridViewTextBoxColumn.Name = "OitemunderDataGridViewTextBoxColumn"
        '
        'CalwayDataGridViewTextBoxColumn
        '
        Me.CalwayDataGridViewTextBoxColumn.HeaderText = "cal_way"
        Me.CalwayDataGridViewTextBoxColumn.Name = "CalwayDataGridViewTextBoxColumn"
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
        Me.Ocnv_cal_tbl2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81})
        Me.Ocnv_cal_tbl2DataGridView.DataSource = Me.Ocnv_cal_tbl2BindingSource
        Me.Ocnv_cal_tbl2DataGridView.Location = New System.Drawing.Point(212, 455)
        Me.Ocnv_cal_tbl2DataGridView.Name = "Ocnv_cal_tbl2DataGridView"
        Me.Ocnv_cal_tbl2DataGridView.RowTemplate.Height = 21
        Me.Ocnv_cal_tbl2DataGridView.Size = New System.Drawing.Size(68, 66)
        Me.Ocnv_cal_tbl2DataGridView.TabIndex = 51
        Me.Ocnv_cal_tbl2DataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn68.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "o_position_no"
        Me.DataGridViewTextBoxColumn69.HeaderText = "o_position_no"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "cal_way"
        Me.DataGridViewTextBoxColumn70.HeaderText = "cal_way"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "no"
        Me.DataGridViewTextBoxColumn71.HeaderText = "no"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "cal_area1"
        Me.DataGridViewTextBoxColumn72.HeaderText = "cal_area1"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "cal_area2"
        Me.DataGridViewTextBoxColumn73.HeaderText = "cal_area2"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "cal_area3"
        Me.DataGridViewTextBoxColumn74.HeaderText = "cal_area3"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "cal_area4"
        Me.DataGridViewTextBoxColumn75.HeaderText = "cal_area4"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "cal_area5"
        Me.DataGridViewTextBoxColumn76.HeaderText = "cal_area5"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "cal_area6"
        Me.DataGridViewTextBoxColumn77.HeaderText = "cal_area6"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "cal_area7"
        Me.DataGridViewTextBoxColumn78.HeaderText = "cal_area7"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "cal_area8"
        Me.DataGridViewTextBoxColumn79.HeaderText = "cal_area8"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "cal_area9"
        Me.DataGridViewTextBoxColumn80.HeaderText = "cal_area9"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "cal_area10"
        Me.DataGridViewTextBoxColumn81.HeaderText = "cal_area10"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(820, 516)
        Me.Controls.Add(Me.Ocnv_cal_tbl2DataGridView)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Ocnv_cva_edt_tblDataGridView)
        Me.Controls.Add(Me.Ocnv_cva_tblDataGridView)
        Me.Controls.Add(Me.Cv_aft_jobCheckBox)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Ocnv_tblDataGridView1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Head_outCheckBox)
        Me.Controls.Add(Me.Icnv_tblDataGridView)
        Me.Controls.Add(Me.Siege_char_oTextBox)
        Me.Controls.Add(Me.Sepa_char_oTextBox)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Ocnv_tblDataGridView)
        Me.Controls.Add(Me.sepa_char_o_fm3)
        Me.Controls.Add(Me.siege_char_o_fm3)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Siege_char_oLabel)
        Me.Controls.Add(Sepa_char_oLabel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Data_posisionTextBox)
        Me.Controls.Add(Me.Head_posisionTextBox)
        Me.Controls.Add(Jpn_chg_cdLabel)
        Me.Controls.Add(Me.Jpn_chg_cdTextBox)
        Me.Controls.Add(Siege_char_iLabel)
        Me.Controls.Add(Me.Siege_char_iTextBox)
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
        Me.Controls.Add(Me.Patern_expTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "コンバートパターン作成ウイザード（出力パターン作成）"
        CType(Me.Ocnv_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icnv_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcnvtblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_tblDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cva_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Patern_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cva_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cva_edt_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cva_edt_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cal_tbl2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cal_tbl2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IpositionnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents OitemnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OitemnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpositionnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaternidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
