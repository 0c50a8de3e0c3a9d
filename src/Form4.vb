' Opens an editing view for one row chosen on Form3, reading that form's pattern fields and its
' grid's current row rather than receiving parameters, so Form3 must have a selected cell first.
' Loading fills two tables, sets CheckBox2 from the stored flag for the matching position, and
' adds tooltips. It then adds one condition row to DataGridView1 and calls gridmake with "2" when
' Form3's flag is set. Later content clicks in column 1 call gridmake with "1".
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Ocnv_cal_tbl2TableAdapter.Fill(Me.ActconvertDataSet.ocnv_cal_tbl2)

        Patern_idTextBox.Text = Form3.Patern_idTextBox.Text
        Patern_nameTextBox.Text = Form3.Patern_nameTextBox.Text
        ' Form3's grid must have a current cell, or reading RowIndex throws.
        Dim cells As Integer = Form3.Ocnv_tblDataGridView.CurrentCell.RowIndex
        O_position_noTextBox.Text = Form3.Ocnv_tblDataGridView.Item(0, cells).Value
        O_item_nameTextBox.Text = Form3.Ocnv_tblDataGridView.Item(1, cells).Value
        Ocnv_cva_edt_tblTableAdapter.FillBy(Me.ActconvertDataSet.ocnv_cva_edt_tbl, Patern_idTextBox.Text)
        Dim count_val As Integer = Ocnv_cva_edt_tblDataGridView.RowCount
        If count_val > 0 Then
            ' Find returns -1 when no row has this position number, and CInt throws if the text is
            ' not numeric.
            Dim index_val As Integer = Ocnv_cva_edt_tblBindingSource.Find("o_position_no", CInt(O_position_noTextBox.Text))
            If Not (index_val = -1) Then
                ' Only a stored True checks CheckBox2, while an empty table, no match or a DBNull
                ' value all leave it unchecked.
                If Not IsDBNull(Ocnv_cva_edt_tblDataGridView.Item(2, index_val).Value) Then
                    If Ocnv_cva_edt_tblDataGridView.Item(2, index_val).Value = True Then
                        CheckBox2.Checked = True
                    Else
                        CheckBox2.Checked = False
                    End If
                Else
                    CheckBox2.Checked = False
                End If
            Else
                CheckBox2.Checked = False
            End If
        Else
            CheckBox2.Checked = False
        End If

        Dim toolTip1 As New ToolTip()

        '5秒間表示する
        toolTip1.AutoPopDelay = 5000
        '最初にツールチップが表示されるまでの時間を1秒にする
        toolTip1.InitialDelay = 1000
        'ツールチップが表示されている時に、別のツールチップを表示するまでの時間 
        toolTip1.ReshowDelay = 500
        'フォームがアクティブでない時でもツールチップを表示する 
        toolTip1.ShowAlways = True
        '色を設定
        toolTip1.BackColor = System.Drawing.Color.LemonChiffon

        'ツールチップを設定する
        toolTip1.SetToolTip(Patern_idTextBox, "パターン説明：" & Form3.Patern_expTextBox.Text)
        toolTip1.SetToolTip(Patern_nameTextBox, "パターン説明：" & Form3.Patern_expTextBox.Text)

        '条件式を一行追加する
        DataGridView1.Rows.Add()
        ' Column 6 of Form3's selected row decides whether gridmake runs with "2".
        If Form3.Ocnv_tblDataGridView.Item(6, cells).Value = True Then
            CheckBox1.Checked = True
            gridmake("2")
        End If

        DataGridView1.Focus()
        'フォーカスのあるセルを設定
        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
        'アクティブコントロール
        Me.Activate()
    End Sub


    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' With no rows, CurrentCell would be Nothing, so this branch skips the column check.
        If DataGridView1.RowCount = 0 Then
        ElseIf DataGridView1.CurrentCell.ColumnIndex = 1 Then
            gridmake("1")
        Else

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValidated
    End Sub
End Class
