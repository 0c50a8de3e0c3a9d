<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.patern_Id_fm2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.patern_name_fm2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sepa_char_i_fm2 = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.siege_char_i_fm2 = New System.Windows.Forms.ListBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sum_flg_fm2 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.jpn_chg_flg_fm2 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.patern_exp_fm2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.jpn_chg_cd_fm2 = New System.Windows.Forms.ListBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.data_posision_fm2 = New System.Windows.Forms.TextBox()
        Me.head_posision_fm2 = New System.Windows.Forms.ListBox()
        Me.IcnvtblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActconvertDataSet = New ActConverter.actconvertDataSet()
        Me.PaterntblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Patern_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.patern_tblTableAdapter()
        Me.Icnv_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.icnv_tblTableAdapter()
        CType(Me.IcnvtblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaterntblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(39, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(346, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "パターンＩＤを入力後、入力ファイルの詳細を定義して下さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(41, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "パターンＩＤ"
        '
        'patern_Id_fm2
        '
        Me.patern_Id_fm2.Enabled = False
        Me.patern_Id_fm2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.patern_Id_fm2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.patern_Id_fm2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.patern_Id_fm2.Location = New System.Drawing.Point(135, 66)
        Me.patern_Id_fm2.Name = "patern_Id_fm2"
        Me.patern_Id_fm2.ReadOnly = True
        Me.patern_Id_fm2.Size = New System.Drawing.Size(99, 19)
        Me.patern_Id_fm2.TabIndex = 1
        Me.patern_Id_fm2.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(41, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "パターン名"
        '
        'patern_name_fm2
        '
        Me.patern_name_fm2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.patern_name_fm2.Location = New System.Drawing.Point(135, 100)
        Me.patern_name_fm2.MaxLength = 25
        Me.patern_name_fm2.Name = "patern_name_fm2"
        Me.patern_name_fm2.Size = New System.Drawing.Size(199, 19)
        Me.patern_name_fm2.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(41, 134)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "区切り文字"
        '
        'sepa_char_i_fm2
        '
        Me.sepa_char_i_fm2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sepa_char_i_fm2.FormattingEnabled = True
        Me.sepa_char_i_fm2.ItemHeight = 11
        Me.sepa_char_i_fm2.Items.AddRange(New Object() {",（カンマ区切り）", "Ｔａｂ（Ｔａｂ区切り）", "スペース（スペース区切り）"})
        Me.sepa_char_i_fm2.Location = New System.Drawing.Point(135, 134)
        Me.sepa_char_i_fm2.Name = "sepa_char_i_fm2"
        Me.sepa_char_i_fm2.Size = New System.Drawing.Size(113, 26)
        Me.sepa_char_i_fm2.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(41, 175)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 12)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "項目囲み文字"
        '
        'siege_char_i_fm2
        '
        Me.siege_char_i_fm2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.siege_char_i_fm2.FormattingEnabled = True
        Me.siege_char_i_fm2.ItemHeight = 11
        Me.siege_char_i_fm2.Items.AddRange(New Object() {"なし", """（ダブルコーテーション）", "'（シングルコーテーション）"})
        Me.siege_char_i_fm2.Location = New System.Drawing.Point(135, 175)
        Me.siege_char_i_fm2.Name = "siege_char_i_fm2"
        Me.siege_char_i_fm2.Size = New System.Drawing.Size(113, 26)
        Me.siege_char_i_fm2.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(46, 233)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 12)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "サマリー処理有無"
        '
        'sum_flg_fm2
        '
        Me.sum_flg_fm2.AutoSize = True
        Me.sum_flg_fm2.BackColor = System.Drawing.Color.Transparent
        Me.sum_flg_fm2.Location = New System.Drawing.Point(142, 233)
        Me.sum_flg_fm2.Name = "sum_flg_fm2"
        Me.sum_flg_fm2.Size = New System.Drawing.Size(15, 14)
        Me.sum_flg_fm2.TabIndex = 7
        Me.sum_flg_fm2.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(163, 233)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 12)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "漢字コード変換有無"
        '
        'jpn_chg_flg_fm2
        '
        Me.jpn_chg_flg_fm2.AutoSize = True
        Me.jpn_chg_flg_fm2.BackColor = System.Drawing.Color.Transparent
        Me.jpn_chg_flg_fm2.Location = New System.Drawing.Point(273, 233)
        Me.jpn_chg_flg_fm2.Name = "jpn_chg_flg_fm2"
        Me.jpn_chg_flg_fm2.Size = New System.Drawing.Size(15, 14)
        Me.jpn_chg_flg_fm2.TabIndex = 8
        Me.jpn_chg_flg_fm2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.CausesValidation = False
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(26, 468)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(692, 468)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 23)
        Me.Button2.TabIndex = 12
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(39, 361)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(330, 48)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "サンプル入力ファイルを読み込み、入力パターンデータを作成します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入力ファイ" & _
            "ルにヘッダー情報が有る場合は、行番号を指定して下さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "また、デー" & _
            "タの開始行を指定し、""入力ファイルを開くボタン""を押して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下さい。"
        '
        'patern_exp_fm2
        '
        Me.patern_exp_fm2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.patern_exp_fm2.Location = New System.Drawing.Point(468, 100)
        Me.patern_exp_fm2.Multiline = True
        Me.patern_exp_fm2.Name = "patern_exp_fm2"
        Me.patern_exp_fm2.Size = New System.Drawing.Size(305, 169)
        Me.patern_exp_fm2.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(378, 103)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 12)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "パターン説明"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(294, 233)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 12)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "変換コード"
        '
        'jpn_chg_cd_fm2
        '
        Me.jpn_chg_cd_fm2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.jpn_chg_cd_fm2.FormattingEnabled = True
        Me.jpn_chg_cd_fm2.ItemHeight = 11
        Me.jpn_chg_cd_fm2.Items.AddRange(New Object() {"日本語(シフトJIS)", "日本語(EUC)", "日本語(JIS)", "Unicode (UTF-7)", "Unicode (UTF-8)", "Unicode (UTF-16)"})
        Me.jpn_chg_cd_fm2.Location = New System.Drawing.Point(356, 233)
        Me.jpn_chg_cd_fm2.Name = "jpn_chg_cd_fm2"
        Me.jpn_chg_cd_fm2.Size = New System.Drawing.Size(106, 26)
        Me.jpn_chg_cd_fm2.TabIndex = 9
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(390, 361)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 12)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "ヘッダー位置"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(497, 361)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 12)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "データ開始行"
        '
        'data_posision_fm2
        '
        Me.data_posision_fm2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.data_posision_fm2.Location = New System.Drawing.Point(499, 376)
        Me.data_posision_fm2.Name = "data_posision_fm2"
        Me.data_posision_fm2.Size = New System.Drawing.Size(57, 19)
        Me.data_posision_fm2.TabIndex = 11
        '
        'head_posision_fm2
        '
        Me.head_posision_fm2.FormattingEnabled = True
        Me.head_posision_fm2.ItemHeight = 12
        Me.head_posision_fm2.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.head_posision_fm2.Location = New System.Drawing.Point(387, 376)
        Me.head_posision_fm2.Name = "head_posision_fm2"
        Me.head_posision_fm2.Size = New System.Drawing.Size(75, 28)
        Me.head_posision_fm2.TabIndex = 10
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
        'PaterntblBindingSource
        '
        Me.PaterntblBindingSource.DataMember = "patern_tbl"
        Me.PaterntblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Patern_tblTableAdapter
        '
        Me.Patern_tblTableAdapter.ClearBeforeFill = True
        '
        'Icnv_tblTableAdapter
        '
        Me.Icnv_tblTableAdapter.ClearBeforeFill = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(820, 516)
        Me.Controls.Add(Me.head_posision_fm2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.jpn_chg_flg_fm2)
        Me.Controls.Add(Me.sum_flg_fm2)
        Me.Controls.Add(Me.jpn_chg_cd_fm2)
        Me.Controls.Add(Me.siege_char_i_fm2)
        Me.Controls.Add(Me.sepa_char_i_fm2)
        Me.Controls.Add(Me.patern_exp_fm2)
        Me.Controls.Add(Me.patern_name_fm2)
        Me.Controls.Add(Me.data_posision_fm2)
        Me.Controls.Add(Me.patern_Id_fm2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "コンバートパターン作成ウイザード（入力パターン作成１）"
        CType(Me.IcnvtblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaterntblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents patern_Id_fm2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents patern_name_fm2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sepa_char_i_fm2 As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents siege_char_i_fm2 As System.Windows.Forms.ListBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sum_flg_fm2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents jpn_chg_flg_fm2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents patern_exp_fm2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents jpn_chg_cd_fm2 As System.Windows.Forms.ListBox
    Friend WithEvents ActconvertDataSet As ActConverter.actconvertDataSet
    Friend WithEvents PaterntblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Patern_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.patern_tblTableAdapter
    Friend WithEvents IcnvtblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Icnv_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.icnv_tblTableAdapter
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents data_posision_fm2 As System.Windows.Forms.TextBox
    Friend WithEvents head_posision_fm2 As System.Windows.Forms.ListBox

End Class
