<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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
        Dim Jpn_chg_cdLabel As System.Windows.Forms.Label
        Dim Siege_char_iLabel As System.Windows.Forms.Label
        Dim Sepa_char_iLabel As System.Windows.Forms.Label
        Dim Jpn_chg_flgLabel As System.Windows.Forms.Label
        Dim Sum_flgLabel As System.Windows.Forms.Label
        Dim Patern_nameLabel As System.Windows.Forms.Label
        Dim Patern_idLabel1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.Data_posisionTextBox = New System.Windows.Forms.TextBox
        Me.Head_posisionTextBox = New System.Windows.Forms.TextBox
        Me.Jpn_chg_cdTextBox = New System.Windows.Forms.TextBox
        Me.Siege_char_iTextBox = New System.Windows.Forms.TextBox
        Me.Sepa_char_iTextBox = New System.Windows.Forms.TextBox
        Me.Jpn_chg_flgCheckBox = New System.Windows.Forms.CheckBox
        Me.Sum_flgCheckBox = New System.Windows.Forms.CheckBox
        Me.Patern_nameTextBox = New System.Windows.Forms.TextBox
        Me.Patern_idTextBox = New System.Windows.Forms.TextBox
        Me.Siege_char_oTextBox = New System.Windows.Forms.TextBox
        Me.Sepa_char_oTextBox = New System.Windows.Forms.TextBox
        Me.Patern_expTextBox = New System.Windows.Forms.TextBox
        Me.Head_outCheckBox = New System.Windows.Forms.CheckBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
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
        Me.Patern_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActconvertDataSet = New ActConverter.actconvertDataSet
        Me.Icnv_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Icnv_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ocnv_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ocnv_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ocnv_cal_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Kick_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Kick_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Process1 = New System.Diagnostics.Process
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.Ocnv_cva_tblDataGridView = New System.Windows.Forms.DataGridView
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
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ocnv_cva_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ocnv_cva_edt_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ocnv_cva_edt_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.Pshd_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pshd_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Patern_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.patern_tblTableAdapter
        Me.Icnv_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.icnv_tblTableAdapter
        Me.Ocnv_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_tblTableAdapter
        Me.Kick_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.kick_tblTableAdapter
        Me.Ocnv_cva_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_cva_tblTableAdapter
        Me.Ocnv_cva_edt_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.ocnv_cva_edt_tblTableAdapter
        Me.Pshd_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.pshd_tblTableAdapter
        Me.Jdl_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jdl_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.jdl_tblTableAdapter
        Me.Jdl_tblDataGridView = New System.Windows.Forms.DataGridView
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
        Me.Ocnv_cal_tbl2DataGridView = New System.Windows.Forms.DataGridView
        Jpn_chg_cdLabel = New System.Windows.Forms.Label
        Siege_char_iLabel = New System.Windows.Forms.Label
        Sepa_char_iLabel = New System.Windows.Forms.Label
        Jpn_chg_flgLabel = New System.Windows.Forms.Label
        Sum_flgLabel = New System.Windows.Forms.Label
        Patern_nameLabel = New System.Windows.Forms.Label
        Patern_idLabel1 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        CType(Me.Patern_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Patern_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icnv_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icnv_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cal_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kick_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kick_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cva_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cva_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cva_edt_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cva_edt_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pshd_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pshd_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jdl_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jdl_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ocnv_cal_tbl2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Jpn_chg_cdLabel
        '
        Jpn_chg_cdLabel.AutoSize = True
        Jpn_chg_cdLabel.BackColor = System.Drawing.Color.Transparent
        Jpn_chg_cdLabel.Location = New System.Drawing.Point(668, 292)
        Jpn_chg_cdLabel.Name = "Jpn_chg_cdLabel"
        Jpn_chg_cdLabel.Size = New System.Drawing.Size(56, 12)
        Jpn_chg_cdLabel.TabIndex = 63
        Jpn_chg_cdLabel.Text = "変換コード"
        '
        'Siege_char_iLabel
        '
        Siege_char_iLabel.AutoSize = True
        Siege_char_iLabel.BackColor = System.Drawing.Color.Transparent
        Siege_char_iLabel.Location = New System.Drawing.Point(158, 179)
        Siege_char_iLabel.Name = "Siege_char_iLabel"
        Siege_char_iLabel.Size = New System.Drawing.Size(100, 12)
        Siege_char_iLabel.TabIndex = 62
        Siege_char_iLabel.Text = "入力項目囲み文字"
        '
        'Sepa_char_iLabel
        '
        Sepa_char_iLabel.AutoSize = True
        Sepa_char_iLabel.BackColor = System.Drawing.Color.Transparent
        Sepa_char_iLabel.Location = New System.Drawing.Point(33, 179)
        Sepa_char_iLabel.Name = "Sepa_char_iLabel"
        Sepa_char_iLabel.Size = New System.Drawing.Size(89, 12)
        Sepa_char_iLabel.TabIndex = 61
        Sepa_char_iLabel.Text = "入力項目間文字"
        '
        'Jpn_chg_flgLabel
        '
        Jpn_chg_flgLabel.AutoSize = True
        Jpn_chg_flgLabel.BackColor = System.Drawing.Color.Transparent
        Jpn_chg_flgLabel.Location = New System.Drawing.Point(535, 292)
        Jpn_chg_flgLabel.Name = "Jpn_chg_flgLabel"
        Jpn_chg_flgLabel.Size = New System.Drawing.Size(104, 12)
        Jpn_chg_flgLabel.TabIndex = 60
        Jpn_chg_flgLabel.Text = "漢字ＥＵＣ変換有無"
        '
        'Sum_flgLabel
        '
        Sum_flgLabel.AutoSize = True
        Sum_flgLabel.BackColor = System.Drawing.Color.Transparent
        Sum_flgLabel.Location = New System.Drawing.Point(303, 293)
        Sum_flgLabel.Name = "Sum_flgLabel"
        Sum_flgLabel.Size = New System.Drawing.Size(89, 12)
        Sum_flgLabel.TabIndex = 59
        Sum_flgLabel.Text = "サマリー処理有無"
        '
        'Patern_nameLabel
        '
        Patern_nameLabel.AutoSize = True
        Patern_nameLabel.BackColor = System.Drawing.Color.Transparent
        Patern_nameLabel.Location = New System.Drawing.Point(177, 20)
        Patern_nameLabel.Name = "Patern_nameLabel"
        Patern_nameLabel.Size = New System.Drawing.Size(54, 12)
        Patern_nameLabel.TabIndex = 58
        Patern_nameLabel.Text = "パターン名"
        '
        'Patern_idLabel1
        '
        Patern_idLabel1.AutoSize = True
        Patern_idLabel1.BackColor = System.Drawing.Color.Transparent
        Patern_idLabel1.Location = New System.Drawing.Point(15, 20)
        Patern_idLabel1.Name = "Patern_idLabel1"
        Patern_idLabel1.Size = New System.Drawing.Size(54, 12)
        Patern_idLabel1.TabIndex = 57
        Patern_idLabel1.Text = "パターンＩＤ"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Location = New System.Drawing.Point(414, 292)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(89, 12)
        Label3.TabIndex = 67
        Label3.Text = "ヘッダー出力有無"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(32, 155)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(104, 13)
        Label1.TabIndex = 59
        Label1.Text = "入力ファイル情報"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(31, 265)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(104, 13)
        Label2.TabIndex = 59
        Label2.Text = "出力ファイル情報"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Location = New System.Drawing.Point(37, 293)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(89, 12)
        Label4.TabIndex = 61
        Label4.Text = "出力項目間文字"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Location = New System.Drawing.Point(158, 293)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(100, 12)
        Label5.TabIndex = 62
        Label5.Text = "出力項目囲み文字"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Location = New System.Drawing.Point(303, 179)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(77, 12)
        Label6.TabIndex = 59
        Label6.Text = "ヘッダー行位置"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Location = New System.Drawing.Point(410, 180)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(69, 12)
        Label7.TabIndex = 59
        Label7.Text = "データ行位置"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Location = New System.Drawing.Point(35, 216)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(87, 12)
        Label8.TabIndex = 61
        Label8.Text = "入力ファイル指定"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Location = New System.Drawing.Point(35, 335)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(87, 12)
        Label10.TabIndex = 61
        Label10.Text = "出力ファイル指定"
        '
        'Data_posisionTextBox
        '
        Me.Data_posisionTextBox.Enabled = False
        Me.Data_posisionTextBox.Location = New System.Drawing.Point(485, 177)
        Me.Data_posisionTextBox.Name = "Data_posisionTextBox"
        Me.Data_posisionTextBox.ReadOnly = True
        Me.Data_posisionTextBox.Size = New System.Drawing.Size(18, 19)
        Me.Data_posisionTextBox.TabIndex = 56
        Me.Data_posisionTextBox.TabStop = False
        '
        'Head_posisionTextBox
        '
        Me.Head_posisionTextBox.Enabled = False
        Me.Head_posisionTextBox.Location = New System.Drawing.Point(386, 177)
        Me.Head_posisionTextBox.Name = "Head_posisionTextBox"
        Me.Head_posisionTextBox.ReadOnly = True
        Me.Head_posisionTextBox.Size = New System.Drawing.Size(18, 19)
        Me.Head_posisionTextBox.TabIndex = 55
        Me.Head_posisionTextBox.TabStop = False
        '
        'Jpn_chg_cdTextBox
        '
        Me.Jpn_chg_cdTextBox.Enabled = False
        Me.Jpn_chg_cdTextBox.Location = New System.Drawing.Point(730, 289)
        Me.Jpn_chg_cdTextBox.Name = "Jpn_chg_cdTextBox"
        Me.Jpn_chg_cdTextBox.ReadOnly = True
        Me.Jpn_chg_cdTextBox.Size = New System.Drawing.Size(55, 19)
        Me.Jpn_chg_cdTextBox.TabIndex = 51
        Me.Jpn_chg_cdTextBox.TabStop = False
        '
        'Siege_char_iTextBox
        '
        Me.Siege_char_iTextBox.Enabled = False
        Me.Siege_char_iTextBox.Location = New System.Drawing.Point(264, 177)
        Me.Siege_char_iTextBox.Name = "Siege_char_iTextBox"
        Me.Siege_char_iTextBox.ReadOnly = True
        Me.Siege_char_iTextBox.Size = New System.Drawing.Size(33, 19)
        Me.Siege_char_iTextBox.TabIndex = 53
        Me.Siege_char_iTextBox.TabStop = False
        Me.Siege_char_iTextBox.Text = "項目囲み文字"
        '
        'Sepa_char_iTextBox
        '
        Me.Sepa_char_iTextBox.Enabled = False
        Me.Sepa_char_iTextBox.Location = New System.Drawing.Point(128, 176)
        Me.Sepa_char_iTextBox.Name = "Sepa_char_iTextBox"
        Me.Sepa_char_iTextBox.ReadOnly = True
        Me.Sepa_char_iTextBox.Size = New System.Drawing.Size(24, 19)
        Me.Sepa_char_iTextBox.TabIndex = 52
        Me.Sepa_char_iTextBox.TabStop = False
        Me.Sepa_char_iTextBox.Text = "項目間文字"
        '
        'Jpn_chg_flgCheckBox
        '
        Me.Jpn_chg_flgCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Jpn_chg_flgCheckBox.Enabled = False
        Me.Jpn_chg_flgCheckBox.Location = New System.Drawing.Point(645, 286)
        Me.Jpn_chg_flgCheckBox.Name = "Jpn_chg_flgCheckBox"
        Me.Jpn_chg_flgCheckBox.Size = New System.Drawing.Size(17, 24)
        Me.Jpn_chg_flgCheckBox.TabIndex = 50
        Me.Jpn_chg_flgCheckBox.TabStop = False
        Me.Jpn_chg_flgCheckBox.UseVisualStyleBackColor = False
        '
        'Sum_flgCheckBox
        '
        Me.Sum_flgCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Sum_flgCheckBox.Enabled = False
        Me.Sum_flgCheckBox.Location = New System.Drawing.Point(398, 288)
        Me.Sum_flgCheckBox.Name = "Sum_flgCheckBox"
        Me.Sum_flgCheckBox.Size = New System.Drawing.Size(22, 24)
        Me.Sum_flgCheckBox.TabIndex = 49
        Me.Sum_flgCheckBox.TabStop = False
        Me.Sum_flgCheckBox.UseVisualStyleBackColor = False
        '
        'Patern_nameTextBox
        '
        Me.Patern_nameTextBox.Enabled = False
        Me.Patern_nameTextBox.Location = New System.Drawing.Point(237, 17)
        Me.Patern_nameTextBox.Name = "Patern_nameTextBox"
        Me.Patern_nameTextBox.ReadOnly = True
        Me.Patern_nameTextBox.Size = New System.Drawing.Size(291, 19)
        Me.Patern_nameTextBox.TabIndex = 48
        Me.Patern_nameTextBox.TabStop = False
        Me.Patern_nameTextBox.Text = "パターン名"
        '
        'Patern_idTextBox
        '
        Me.Patern_idTextBox.Enabled = False
        Me.Patern_idTextBox.Location = New System.Drawing.Point(73, 17)
        Me.Patern_idTextBox.MaxLength = 10
        Me.Patern_idTextBox.Name = "Patern_idTextBox"
        Me.Patern_idTextBox.ReadOnly = True
        Me.Patern_idTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Patern_idTextBox.TabIndex = 47
        Me.Patern_idTextBox.TabStop = False
        Me.Patern_idTextBox.Text = "パターンＩＤ"
        '
        'Siege_char_oTextBox
        '
        Me.Siege_char_oTextBox.Enabled = False
        Me.Siege_char_oTextBox.Location = New System.Drawing.Point(264, 290)
        Me.Siege_char_oTextBox.Name = "Siege_char_oTextBox"
        Me.Siege_char_oTextBox.ReadOnly = True
        Me.Siege_char_oTextBox.Size = New System.Drawing.Size(33, 19)
        Me.Siege_char_oTextBox.TabIndex = 65
        Me.Siege_char_oTextBox.TabStop = False
        '
        'Sepa_char_oTextBox
        '
        Me.Sepa_char_oTextBox.Enabled = False
        Me.Sepa_char_oTextBox.Location = New System.Drawing.Point(128, 290)
        Me.Sepa_char_oTextBox.Name = "Sepa_char_oTextBox"
        Me.Sepa_char_oTextBox.ReadOnly = True
        Me.Sepa_char_oTextBox.Size = New System.Drawing.Size(24, 19)
        Me.Sepa_char_oTextBox.TabIndex = 64
        Me.Sepa_char_oTextBox.TabStop = False
        '
        'Patern_expTextBox
        '
        Me.Patern_expTextBox.Enabled = False
        Me.Patern_expTextBox.Location = New System.Drawing.Point(73, 42)
        Me.Patern_expTextBox.Multiline = True
        Me.Patern_expTextBox.Name = "Patern_expTextBox"
        Me.Patern_expTextBox.ReadOnly = True
        Me.Patern_expTextBox.Size = New System.Drawing.Size(712, 95)
        Me.Patern_expTextBox.TabIndex = 54
        Me.Patern_expTextBox.TabStop = False
        '
        'Head_outCheckBox
        '
        Me.Head_outCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Head_outCheckBox.Enabled = False
        Me.Head_outCheckBox.Location = New System.Drawing.Point(509, 286)
        Me.Head_outCheckBox.Name = "Head_outCheckBox"
        Me.Head_outCheckBox.Size = New System.Drawing.Size(20, 24)
        Me.Head_outCheckBox.TabIndex = 66
        Me.Head_outCheckBox.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(144, 211)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(262, 216)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 12)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = "入力ファイル名"
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(144, 330)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(87, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(262, 335)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 12)
        Me.Label11.TabIndex = 69
        Me.Label11.Text = "出力ファイル名"
        '
        'Patern_tblDataGridView
        '
        Me.Patern_tblDataGridView.AllowUserToAddRows = False
        Me.Patern_tblDataGridView.AutoGenerateColumns = False
        Me.Patern_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewCheckBoxColumn3})
        Me.Patern_tblDataGridView.DataSource = Me.Patern_tblBindingSource
        Me.Patern_tblDataGridView.Location = New System.Drawing.Point(522, 179)
        Me.Patern_tblDataGridView.Name = "Patern_tblDataGridView"
        Me.Patern_tblDataGridView.RowTemplate.Height = 21
        Me.Patern_tblDataGridView.Size = New System.Drawing.Size(75, 32)
        Me.Patern_tblDataGridView.TabIndex = 70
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
        'Icnv_tblDataGridView
        '
        Me.Icnv_tblDataGridView.AllowUserToAddRows = False
        Me.Icnv_tblDataGridView.AutoGenerateColumns = False
        Me.Icnv_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewTextBoxColumn15, Me.DataGridViewCheckBoxColumn6})
        Me.Icnv_tblDataGridView.DataSource = Me.Icnv_tblBindingSource
        Me.Icnv_tblDataGridView.Location = New System.Drawing.Point(615, 176)
        Me.Icnv_tblDataGridView.Name = "Icnv_tblDataGridView"
        Me.Icnv_tblDataGridView.RowTemplate.Height = 21
        Me.Icnv_tblDataGridView.Size = New System.Drawing.Size(77, 42)
        Me.Icnv_tblDataGridView.TabIndex = 70
        Me.Icnv_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn11.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "i_position_no"
        Me.DataGridViewTextBoxColumn12.HeaderText = "i_position_no"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "i_item_no"
        Me.DataGridViewTextBoxColumn13.HeaderText = "i_item_no"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "i_item_name"
        Me.DataGridViewTextBoxColumn14.HeaderText = "i_item_name"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "i_item_type"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "i_item_type"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "sum_sort_key"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "sum_sort_key"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "priority_order"
        Me.DataGridViewTextBoxColumn15.HeaderText = "priority_order"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "sort_order"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "sort_order"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        '
        'Icnv_tblBindingSource
        '
        Me.Icnv_tblBindingSource.DataMember = "icnv_tbl"
        Me.Icnv_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Ocnv_tblDataGridView
        '
        Me.Ocnv_tblDataGridView.AllowUserToAddRows = False
        Me.Ocnv_tblDataGridView.AutoGenerateColumns = False
        Me.Ocnv_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.Ocnv_tblDataGridView.DataSource = Me.Ocnv_tblBindingSource
        Me.Ocnv_tblDataGridView.Location = New System.Drawing.Point(522, 224)
        Me.Ocnv_tblDataGridView.Name = "Ocnv_tblDataGridView"
        Me.Ocnv_tblDataGridView.RowTemplate.Height = 21
        Me.Ocnv_tblDataGridView.Size = New System.Drawing.Size(75, 38)
        Me.Ocnv_tblDataGridView.TabIndex = 70
        Me.Ocnv_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn16.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "o_position_no"
        Me.DataGridViewTextBoxColumn17.HeaderText = "o_position_no"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "o_item_no"
        Me.DataGridViewTextBoxColumn18.HeaderText = "o_item_no"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "o_item_name"
        Me.DataGridViewTextBoxColumn19.HeaderText = "o_item_name"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "i_position_no"
        Me.DataGridViewTextBoxColumn20.HeaderText = "i_position_no"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'Ocnv_tblBindingSource
        '
        Me.Ocnv_tblBindingSource.DataMember = "ocnv_tbl"
        Me.Ocnv_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Ocnv_cal_tblDataGridView
        '
        Me.Ocnv_cal_tblDataGridView.AllowUserToAddRows = False
        Me.Ocnv_cal_tblDataGridView.Location = New System.Drawing.Point(615, 224)
        Me.Ocnv_cal_tblDataGridView.Name = "Ocnv_cal_tblDataGridView"
        Me.Ocnv_cal_tblDataGridView.RowTemplate.Height = 21
        Me.Ocnv_cal_tblDataGridView.Size = New System.Drawing.Size(77, 38)
        Me.Ocnv_cal_tblDataGridView.TabIndex = 70
        Me.Ocnv_cal_tblDataGridView.Visible = False
        '
        'Button3
        '
        Me.Button3.CausesValidation = False
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(31, 468)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.CausesValidation = False
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(670, 468)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(95, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(386, 418)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(65, 45)
        Me.DataGridView1.TabIndex = 72
        Me.DataGridView1.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(654, 20)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(82, 16)
        Me.CheckBox1.TabIndex = 73
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Kick_tblDataGridView
        '
        Me.Kick_tblDataGridView.AllowUserToAddRows = False
        Me.Kick_tblDataGridView.AllowUserToDeleteRows = False
        Me.Kick_tblDataGridView.AllowUserToResizeColumns = False
        Me.Kick_tblDataGridView.AllowUserToResizeRows = False
        Me.Kick_tblDataGridView.AutoGenerateColumns = False
        Me.Kick_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Kick_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26})
        Me.Kick_tblDataGridView.DataSource = Me.Kick_tblBindingSource
        Me.Kick_tblDataGridView.Location = New System.Drawing.Point(698, 179)
        Me.Kick_tblDataGridView.Name = "Kick_tblDataGridView"
        Me.Kick_tblDataGridView.RowTemplate.Height = 21
        Me.Kick_tblDataGridView.Size = New System.Drawing.Size(75, 38)
        Me.Kick_tblDataGridView.TabIndex = 73
        Me.Kick_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn24.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "inp_file_name"
        Me.DataGridViewTextBoxColumn25.HeaderText = "inp_file_name"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "out_file_name"
        Me.DataGridViewTextBoxColumn26.HeaderText = "out_file_name"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'Kick_tblBindingSource
        '
        Me.Kick_tblBindingSource.DataMember = "kick_tbl"
        Me.Kick_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Process1
        '
        Me.Process1.StartInfo.Domain = ""
        Me.Process1.StartInfo.LoadUserProfile = False
        Me.Process1.StartInfo.Password = Nothing
        Me.Process1.StartInfo.StandardErrorEncoding = Nothing
        Me.Process1.StartInfo.StandardOutputEncoding = Nothing
        Me.Process1.StartInfo.UserName = ""
        Me.Process1.SynchronizingObject = Me
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(408, 234)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 74
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 511)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(820, 22)
        Me.StatusStrip1.TabIndex = 75
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        Me.ToolStripProgressBar1.Visible = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(485, 418)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.Size = New System.Drawing.Size(65, 42)
        Me.DataGridView2.TabIndex = 76
        Me.DataGridView2.Visible = False
        '
        'Ocnv_cva_tblDataGridView
        '
        Me.Ocnv_cva_tblDataGridView.AllowUserToAddRows = False
        Me.Ocnv_cva_tblDataGridView.AllowUserToDeleteRows = False
        Me.Ocnv_cva_tblDataGridView.AllowUserToResizeColumns = False
        Me.Ocnv_cva_tblDataGridView.AllowUserToResizeRows = False
        Me.Ocnv_cva_tblDataGridView.AutoGenerateColumns = False
        Me.Ocnv_cva_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ocnv_cva_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76})
        Me.Ocnv_cva_tblDataGridView.DataSource = Me.Ocnv_cva_tblBindingSource
        Me.Ocnv_cva_tblDataGridView.Location = New System.Drawing.Point(698, 229)
        Me.Ocnv_cva_tblDataGridView.Name = "Ocnv_cva_tblDataGridView"
        Me.Ocnv_cva_tblDataGridView.RowTemplate.Height = 21
        Me.Ocnv_cva_tblDataGridView.Size = New System.Drawing.Size(55, 33)
        Me.Ocnv_cva_tblDataGridView.TabIndex = 76
        Me.Ocnv_cva_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn27.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "job_order1"
        Me.DataGridViewTextBoxColumn28.HeaderText = "job_order1"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "sort_cond1"
        Me.DataGridViewTextBoxColumn29.HeaderText = "sort_cond1"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "sort_cond2"
        Me.DataGridViewTextBoxColumn30.HeaderText = "sort_cond2"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "sort_cond3"
        Me.DataGridViewTextBoxColumn31.HeaderText = "sort_cond3"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "sort_cond4"
        Me.DataGridViewTextBoxColumn32.HeaderText = "sort_cond4"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "sort_cond5"
        Me.DataGridViewTextBoxColumn33.HeaderText = "sort_cond5"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "sort_cond6"
        Me.DataGridViewTextBoxColumn34.HeaderText = "sort_cond6"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "sort_cond7"
        Me.DataGridViewTextBoxColumn35.HeaderText = "sort_cond7"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "sort_cond8"
        Me.DataGridViewTextBoxColumn36.HeaderText = "sort_cond8"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "sort_cond9"
        Me.DataGridViewTextBoxColumn37.HeaderText = "sort_cond9"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "sort_cond10"
        Me.DataGridViewTextBoxColumn38.HeaderText = "sort_cond10"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "job_order2"
        Me.DataGridViewTextBoxColumn39.HeaderText = "job_order2"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "del_cond1"
        Me.DataGridViewTextBoxColumn40.HeaderText = "del_cond1"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "del_cond2"
        Me.DataGridViewTextBoxColumn41.HeaderText = "del_cond2"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "del_cond3"
        Me.DataGridViewTextBoxColumn42.HeaderText = "del_cond3"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "del_cond4"
        Me.DataGridViewTextBoxColumn43.HeaderText = "del_cond4"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "del_cond5"
        Me.DataGridViewTextBoxColumn44.HeaderText = "del_cond5"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "job_order3"
        Me.DataGridViewTextBoxColumn45.HeaderText = "job_order3"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "copy_cond1"
        Me.DataGridViewTextBoxColumn46.HeaderText = "copy_cond1"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "copy_cond2"
        Me.DataGridViewTextBoxColumn47.HeaderText = "copy_cond2"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "copy_cond3"
        Me.DataGridViewTextBoxColumn48.HeaderText = "copy_cond3"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "copy_cond4"
        Me.DataGridViewTextBoxColumn49.HeaderText = "copy_cond4"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "copy_cond5"
        Me.DataGridViewTextBoxColumn50.HeaderText = "copy_cond5"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "copycont1"
        Me.DataGridViewTextBoxColumn51.HeaderText = "copycont1"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "copycont2"
        Me.DataGridViewTextBoxColumn52.HeaderText = "copycont2"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "copycont3"
        Me.DataGridViewTextBoxColumn53.HeaderText = "copycont3"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "copycont4"
        Me.DataGridViewTextBoxColumn54.HeaderText = "copycont4"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "copycont5"
        Me.DataGridViewTextBoxColumn55.HeaderText = "copycont5"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "job_order4"
        Me.DataGridViewTextBoxColumn56.HeaderText = "job_order4"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "edt_cond1"
        Me.DataGridViewTextBoxColumn57.HeaderText = "edt_cond1"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "edt_cond2"
        Me.DataGridViewTextBoxColumn58.HeaderText = "edt_cond2"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "edt_cond3"
        Me.DataGridViewTextBoxColumn59.HeaderText = "edt_cond3"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "edt_cond4"
        Me.DataGridViewTextBoxColumn60.HeaderText = "edt_cond4"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "edt_cond5"
        Me.DataGridViewTextBoxColumn61.HeaderText = "edt_cond5"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "edt_cond6"
        Me.DataGridViewTextBoxColumn62.HeaderText = "edt_cond6"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "edt_cond7"
        Me.DataGridViewTextBoxColumn63.HeaderText = "edt_cond7"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "edt_cond8"
        Me.DataGridViewTextBoxColumn64.HeaderText = "edt_cond8"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "edt_cond9"
        Me.DataGridViewTextBoxColumn65.HeaderText = "edt_cond9"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "edt_cond10"
        Me.DataGridViewTextBoxColumn66.HeaderText = "edt_cond10"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "edt_cont1"
        Me.DataGridViewTextBoxColumn67.HeaderText = "edt_cont1"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "edt_cont2"
        Me.DataGridViewTextBoxColumn68.HeaderText = "edt_cont2"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "edt_cont3"
        Me.DataGridViewTextBoxColumn69.HeaderText = "edt_cont3"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "edt_cont4"
        Me.DataGridViewTextBoxColumn70.HeaderText = "edt_cont4"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "edt_cont5"
        Me.DataGridViewTextBoxColumn71.HeaderText = "edt_cont5"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "edt_cont6"
        Me.DataGridViewTextBoxColumn72.HeaderText = "edt_cont6"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "edt_cont7"
        Me.DataGridViewTextBoxColumn73.HeaderText = "edt_cont7"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "edt_cont8"
        Me.DataGridViewTextBoxColumn74.HeaderText = "edt_cont8"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "edt_cont9"
        Me.DataGridViewTextBoxColumn75.HeaderText = "edt_cont9"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "edt_cont10"
        Me.DataGridViewTextBoxColumn76.HeaderText = "edt_cont10"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'Ocnv_cva_tblBindingSource
        '
        Me.Ocnv_cva_tblBindingSource.DataMember = "ocnv_cva_tbl"
        Me.Ocnv_cva_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Ocnv_cva_edt_tblDataGridView
        '
        Me.Ocnv_cva_edt_tblDataGridView.AllowUserToAddRows = False
        Me.Ocnv_cva_edt_tblDataGridView.AllowUserToDeleteRows = False
        Me.Ocnv_cva_edt_tblDataGridView.AllowUserToResizeColumns = False
        Me.Ocnv_cva_edt_tblDataGridView.AllowUserToResizeRows = False
        Me.Ocnv_cva_edt_tblDataGridView.AutoGenerateColumns = False
        Me.Ocnv_cva_edt_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ocnv_cva_edt_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80})
        Me.Ocnv_cva_edt_tblDataGridView.DataSource = Me.Ocnv_cva_edt_tblBindingSource
        Me.Ocnv_cva_edt_tblDataGridView.Location = New System.Drawing.Point(518, 330)
        Me.Ocnv_cva_edt_tblDataGridView.Name = "Ocnv_cva_edt_tblDataGridView"
        Me.Ocnv_cva_edt_tblDataGridView.RowTemplate.Height = 21
        Me.Ocnv_cva_edt_tblDataGridView.Size = New System.Drawing.Size(121, 37)
        Me.Ocnv_cva_edt_tblDataGridView.TabIndex = 76
        Me.Ocnv_cva_edt_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn77.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "o_position_no"
        Me.DataGridViewTextBoxColumn78.HeaderText = "o_position_no"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "o_item_type"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "o_item_type"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "o_item_under"
        Me.DataGridViewTextBoxColumn79.HeaderText = "o_item_under"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "cal_way"
        Me.DataGridViewTextBoxColumn80.HeaderText = "cal_way"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'Ocnv_cva_edt_tblBindingSource
        '
        Me.Ocnv_cva_edt_tblBindingSource.DataMember = "ocnv_cva_edt_tbl"
        Me.Ocnv_cva_edt_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(574, 418)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowTemplate.Height = 21
        Me.DataGridView3.Size = New System.Drawing.Size(65, 42)
        Me.DataGridView3.TabIndex = 76
        Me.DataGridView3.Visible = False
        '
        'Pshd_tblDataGridView
        '
        Me.Pshd_tblDataGridView.AllowUserToAddRows = False
        Me.Pshd_tblDataGridView.AllowUserToDeleteRows = False
        Me.Pshd_tblDataGridView.AllowUserToResizeColumns = False
        Me.Pshd_tblDataGridView.AllowUserToResizeRows = False
        Me.Pshd_tblDataGridView.AutoGenerateColumns = False
        Me.Pshd_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Pshd_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83})
        Me.Pshd_tblDataGridView.DataSource = Me.Pshd_tblBindingSource
        Me.Pshd_tblDataGridView.Location = New System.Drawing.Point(655, 335)
        Me.Pshd_tblDataGridView.Name = "Pshd_tblDataGridView"
        Me.Pshd_tblDataGridView.RowTemplate.Height = 21
        Me.Pshd_tblDataGridView.Size = New System.Drawing.Size(98, 33)
        Me.Pshd_tblDataGridView.TabIndex = 76
        Me.Pshd_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn81.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "out_r"
        Me.DataGridViewTextBoxColumn82.HeaderText = "out_r"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "record_text"
        Me.DataGridViewTextBoxColumn83.HeaderText = "record_text"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'Pshd_tblBindingSource
        '
        Me.Pshd_tblBindingSource.DataMember = "pshd_tbl"
        Me.Pshd_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Patern_tblTableAdapter
        '
        Me.Patern_tblTableAdapter.ClearBeforeFill = True
        '
        'Icnv_tblTableAdapter
        '
        Me.Icnv_tblTableAdapter.ClearBeforeFill = True
        '
        'Ocnv_tblTableAdapter
        '
        Me.Ocnv_tblTableAdapter.ClearBeforeFill = True
        '
        'Kick_tblTableAdapter
        '
        Me.Kick_tblTableAdapter.ClearBeforeFill = True
        '
        'Ocnv_cva_tblTableAdapter
        '
        Me.Ocnv_cva_tblTableAdapter.ClearBeforeFill = True
        '
        'Ocnv_cva_edt_tblTableAdapter
        '
        Me.Ocnv_cva_edt_tblTableAdapter.ClearBeforeFill = True
        '
        'Pshd_tblTableAdapter
        '
        Me.Pshd_tblTableAdapter.ClearBeforeFill = True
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
        Me.Jdl_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94})
        Me.Jdl_tblDataGridView.DataSource = Me.Jdl_tblBindingSource
        Me.Jdl_tblDataGridView.Location = New System.Drawing.Point(398, 330)
        Me.Jdl_tblDataGridView.Name = "Jdl_tblDataGridView"
        Me.Jdl_tblDataGridView.RowTemplate.Height = 21
        Me.Jdl_tblDataGridView.Size = New System.Drawing.Size(102, 29)
        Me.Jdl_tblDataGridView.TabIndex = 76
        Me.Jdl_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn84.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "j_1"
        Me.DataGridViewTextBoxColumn85.HeaderText = "j_1"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "j_2"
        Me.DataGridViewTextBoxColumn86.HeaderText = "j_2"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "J_3"
        Me.DataGridViewTextBoxColumn87.HeaderText = "J_3"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "j_4"
        Me.DataGridViewTextBoxColumn88.HeaderText = "j_4"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "j_5"
        Me.DataGridViewTextBoxColumn89.HeaderText = "j_5"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "j_6"
        Me.DataGridViewTextBoxColumn90.HeaderText = "j_6"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "j_7"
        Me.DataGridViewTextBoxColumn91.HeaderText = "j_7"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "j_8"
        Me.DataGridViewTextBoxColumn92.HeaderText = "j_8"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "j_9"
        Me.DataGridViewTextBoxColumn93.HeaderText = "j_9"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "j_10"
        Me.DataGridViewTextBoxColumn94.HeaderText = "j_10"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        '
        'Ocnv_cal_tbl2DataGridView
        '
        Me.Ocnv_cal_tbl2DataGridView.AllowUserToAddRows = False
        Me.Ocnv_cal_tbl2DataGridView.AllowUserToDeleteRows = False
        Me.Ocnv_cal_tbl2DataGridView.AllowUserToResizeColumns = False
        Me.Ocnv_cal_tbl2DataGridView.AllowUserToResizeRows = False
        Me.Ocnv_cal_tbl2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ocnv_cal_tbl2DataGridView.Location = New System.Drawing.Point(399, 366)
        Me.Ocnv_cal_tbl2DataGridView.Name = "Ocnv_cal_tbl2DataGridView"
        Me.Ocnv_cal_tbl2DataGridView.RowTemplate.Height = 21
        Me.Ocnv_cal_tbl2DataGridView.Size = New System.Drawing.Size(104, 46)
        Me.Ocnv_cal_tbl2DataGridView.TabIndex = 76
        Me.Ocnv_cal_tbl2DataGridView.Visible = False
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(820, 533)
        Me.Controls.Add(Me.Ocnv_cal_tbl2DataGridView)
        Me.Controls.Add(Me.Jdl_tblDataGridView)
        Me.Controls.Add(Me.Pshd_tblDataGridView)
        Me.Controls.Add(Me.Ocnv_cva_edt_tblDataGridView)
        Me.Controls.Add(Me.Ocnv_cva_tblDataGridView)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Kick_tblDataGridView)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Ocnv_cal_tblDataGridView)
        Me.Controls.Add(Me.Ocnv_tblDataGridView)
        Me.Controls.Add(Me.Icnv_tblDataGridView)
        Me.Controls.Add(Me.Patern_tblDataGridView)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Head_outCheckBox)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.Siege_char_oTextBox)
        Me.Controls.Add(Me.Sepa_char_oTextBox)
        Me.Controls.Add(Me.Data_posisionTextBox)
        Me.Controls.Add(Me.Head_posisionTextBox)
        Me.Controls.Add(Jpn_chg_cdLabel)
        Me.Controls.Add(Me.Jpn_chg_cdTextBox)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Siege_char_iLabel)
        Me.Controls.Add(Me.Siege_char_iTextBox)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Sepa_char_iLabel)
        Me.Controls.Add(Me.Sepa_char_iTextBox)
        Me.Controls.Add(Jpn_chg_flgLabel)
        Me.Controls.Add(Me.Jpn_chg_flgCheckBox)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Sum_flgLabel)
        Me.Controls.Add(Me.Sum_flgCheckBox)
        Me.Controls.Add(Patern_nameLabel)
        Me.Controls.Add(Me.Patern_nameTextBox)
        Me.Controls.Add(Patern_idLabel1)
        Me.Controls.Add(Me.Patern_idTextBox)
        Me.Controls.Add(Me.Patern_expTextBox)
        Me.Controls.Add(Me.StatusStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "コンバート処理実行"
        CType(Me.Patern_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Patern_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icnv_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icnv_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cal_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kick_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kick_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cva_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cva_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cva_edt_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cva_edt_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pshd_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pshd_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jdl_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jdl_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ocnv_cal_tbl2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Data_posisionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Head_outCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Head_posisionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Icnv_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Icnv_tblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Icnv_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.icnv_tblTableAdapter
    Friend WithEvents Jdl_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Jdl_tblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Jdl_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.jdl_tblTableAdapter
    Friend WithEvents Jpn_chg_cdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Jpn_chg_flgCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Kick_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kick_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.kick_tblTableAdapter
    Friend WithEvents Ocnv_cal_tbl2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Ocnv_cal_tblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Ocnv_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ocnv_tblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Ocnv_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.ocnv_tblTableAdapter
    Friend WithEvents Patern_expTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Patern_idTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Patern_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Patern_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Patern_tblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Patern_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.patern_tblTableAdapter
    Friend WithEvents Pshd_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Pshd_tblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Pshd_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.pshd_tblTableAdapter
    Friend WithEvents Sepa_char_iTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sepa_char_oTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Siege_char_iTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Siege_char_oTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sum_flgCheckBox As System.Windows.Forms.CheckBox
End Class
