<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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

    Friend WithEvents ActconvertDataSet As ActConverter.actconvertDataSet
    Friend WithEvents O_position_noTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Patern_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Patern_idTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents O_item_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Ocnv_cal_tbl2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ocnv_cal_tbl2TableAdapter As ActConverter.actconvertDataSetTableAdapters.ocnv_cal_tbl2TableAdapter
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents 比較項目１ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 演算子 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 比較項目２ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 手入力 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 計算項目１ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 計算演算子 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 計算項目２ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 手入力２ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Ocnv_cva_edt_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ocnv_cva_edt_tblTableAdapter As ActConverter.actconvertDataSetTableAdapters.ocnv_cva_edt_tblTableAdapter
    Friend WithEvents Ocnv_cva_edt_tblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
