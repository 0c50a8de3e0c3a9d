<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
    Inherits System.Windows.Forms.Form

    'Form は dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Dim Patern_nameLabel As System.Windows.Forms.Label
        Dim Patern_idLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Me.Patern_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActconvertDataSet = New ActConverter.actconvertDataSet
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Process1 = New System.Diagnostics.Process
        Me.Patern_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.patern_tblTableAdapter
        Me.Patern_nameTextBox = New System.Windows.Forms.TextBox
        Me.Patern_idTextBox = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Kick_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kick_tblTableAdapter = New ActConverter.actconvertDataSetTableAdapters.kick_tblTableAdapter
        Me.Kick_tblDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Patern_nameLabel = New System.Windows.Forms.Label
        Patern_idLabel1 = New System.Windows.Forms.Label
        CType(Me.Patern_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kick_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kick_tblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Patern_nameLabel
        '
        Patern_nameLabel.AutoSize = True
        Patern_nameLabel.BackColor = System.Drawing.Color.Transparent
        Patern_nameLabel.Location = New System.Drawing.Point(196, 85)
        Patern_nameLabel.Name = "Patern_nameLabel"
        Patern_nameLabel.Size = New System.Drawing.Size(54, 12)
        Patern_nameLabel.TabIndex = 45
        Patern_nameLabel.Text = "パターン名"
        '
        'Patern_idLabel1
        '
        Patern_idLabel1.AutoSize = True
        Patern_idLabel1.BackColor = System.Drawing.Color.Transparent
        Patern_idLabel1.Location = New System.Drawing.Point(34, 85)
        Patern_idLabel1.Name = "Patern_idLabel1"
        Patern_idLabel1.Size = New System.Drawing.Size(54, 12)
        Patern_idLabel1.TabIndex = 44
        Patern_idLabel1.Text = "パターンＩＤ"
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(33, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(485, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "登録パターンより即時実行ショートカットをディスクトップ上に作成します。"
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(36, 153)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.UseVisualStyleBackColor = True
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
        'Patern_tblTableAdapter
        '
        Me.Patern_tblTableAdapter.ClearBeforeFill = True
        '
        'Patern_nameTextBox
        '
        Me.Patern_nameTextBox.Enabled = False
        Me.Patern_nameTextBox.Location = New System.Drawing.Point(256, 82)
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
        Me.Patern_idTextBox.Location = New System.Drawing.Point(92, 82)
        Me.Patern_idTextBox.MaxLength = 10
        Me.Patern_idTextBox.Name = "Patern_idTextBox"
        Me.Patern_idTextBox.ReadOnly = True
        Me.Patern_idTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Patern_idTextBox.TabIndex = 42
        Me.Patern_idTextBox.TabStop = False
        Me.Patern_idTextBox.Text = "パターンＩＤ"
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(461, 153)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Kick_tblBindingSource
        '
        Me.Kick_tblBindingSource.DataMember = "kick_tbl"
        Me.Kick_tblBindingSource.DataSource = Me.ActconvertDataSet
        '
        'Kick_tblTableAdapter
        '
        Me.Kick_tblTableAdapter.ClearBeforeFill = True
        '
        'Kick_tblDataGridView
        '
        Me.Kick_tblDataGridView.AllowUserToAddRows = False
        Me.Kick_tblDataGridView.AllowUserToDeleteRows = False
        Me.Kick_tblDataGridView.AllowUserToResizeColumns = False
        Me.Kick_tblDataGridView.AllowUserToResizeRows = False
        Me.Kick_tblDataGridView.AutoGenerateColumns = False
        Me.Kick_tblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Kick_tblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.Kick_tblDataGridView.DataSource = Me.Kick_tblBindingSource
        Me.Kick_tblDataGridView.Location = New System.Drawing.Point(276, 116)
        Me.Kick_tblDataGridView.Name = "Kick_tblDataGridView"
        Me.Kick_tblDataGridView.RowTemplate.Height = 21
        Me.Kick_tblDataGridView.Size = New System.Drawing.Size(137, 60)
        Me.Kick_tblDataGridView.TabIndex = 45
        Me.Kick_tblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "patern_id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "patern_id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "inp_file_name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "inp_file_name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "out_file_name"
        Me.DataGridViewTextBoxColumn3.HeaderText = "out_file_name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(586, 226)
        Me.Controls.Add(Me.Kick_tblDataGridView)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Patern_nameLabel)
        Me.Controls.Add(Me.Patern_nameTextBox)
        Me.Controls.Add(Patern_idLabel1)
        Me.Controls.Add(Me.Patern_idTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form8"
        Me.Text = "即時実行ショートカット作成"
        CType(Me.Patern_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActconvertDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kick_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kick_tblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ActconvertDataSet As ActConverter.actconvertDataSet
    Friend WithEvents Patern_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Patern_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.patern_tblTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents Patern_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Patern_idTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Kick_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kick_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.kick_tblTableAdapter
    Friend WithEvents Kick_tblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
