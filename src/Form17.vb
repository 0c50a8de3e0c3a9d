''' <summary>
''' Edits one row of Form3's Ocnv_cva_tbl grid through two fixed five-row grids. DataGridView1 holds
''' comparison conditions: item 1, operator, item 2 or a typed value, and an AND flag. DataGridView2
''' holds calculation settings: item 1, operator, and item 2 or a typed value. Load fills the combo
''' lists from Form3's Ocnv_tbl grid and can split saved comma-joined strings back into grid rows,
''' while the CellValidating handlers mark each row whose cells change. Button3 validates only
''' marked rows, reports the first problem with a message and a focused row, and on success writes
''' the marked rows back to Form3 and closes.
''' </summary>
Public Class Form17

    ''' <summary>
    ''' Copies the pattern id, name and explanation from Form3, rebuilds both grids from scratch,
    ''' then reloads saved settings only when they belong to the index number held in
    ''' Form14.TextBox1.
    ''' </summary>
    Private Sub Form17_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Patern_idTextBox.Text = Form3.Patern_idTextBox.Text
        Patern_nameTextBox.Text = Form3.Patern_nameTextBox.Text
        Patern_expTextBox.Text = Form3.Patern_expTextBox.Text
        Dim s_item As String
        Dim sp_c1 As Char()
        Dim cbc_text As String = ""
        Dim cbc_no As String = ""
        Dim cbc_no4 As String = ""
        Dim cbc_no4_c As String = ""
        Dim cbc_no4_cmb As String = ""
        Dim i As Integer
        Dim i2 As Integer
        Dim gridCnt As Integer
        Dim i_rn As Integer = Form3.Ocnv_cva_tblDataGridView.RowCount
        s_item = ""
        Dim GridRowcount As Integer
        Dim lines As String()
        Dim buff As String()
        ' lines starts as a one-element array, so it is never Nothing before the first Split.
        buff = New String(0) {}
        buff(0) = " "
        lines = buff
        sp_c1 = New Char() {","c}
        GridRowcount = DataGridView1.RowCount
        ' i2 stays 0, so each pass removes whatever is now the first row; repeating this RowCount
        ' times empties the grid without the index shifting past remaining rows.
        i2 = 0
        For i = 0 To GridRowcount - 1
            DataGridView1.Rows.RemoveAt(i2)
        Next
        GridRowcount = DataGridView2.RowCount
        i2 = 0
        For i = 0 To GridRowcount - 1
            DataGridView2.Rows.RemoveAt(i2)
        Next
        gridCnt = Form3.Ocnv_tblDataGridView.RowCount
        Column1.Items.Clear()
        Column3.Items.Clear()
        DataGridViewComboBoxColumn1.Items.Clear()
        DataGridViewComboBoxColumn3.Items.Clear()
        ' The empty first entry lets the user leave item 2 unselected; Button3 treats "" as no
        ' item 2 and then requires a typed value instead.
        Column3.Items.Add("")
        ' The loop ends at gridCnt - 2, so the last row of Form3's Ocnv_tbl grid never appears in
        ' the lists.
        For i = 0 To gridCnt - 2
            cbc_no = Form3.Ocnv_tblDataGridView.Item(0, i).Value ' 項目名称ーCOL
            ' PadLeft(4) right-aligns the number so the entries line up; for example, number "7"
            ' with name "Price" becomes "   7:Price". Numbers of four or more characters are left
            ' unchanged.
            cbc_no4 = cbc_no.PadLeft(4)
            cbc_no4_c = cbc_no4 + ":"
            cbc_no4_cmb = cbc_no4_c & Form3.Ocnv_tblDataGridView.Item(1, i).Value
            Column1.Items.Add(cbc_no4_cmb)
            Column3.Items.Add(cbc_no4_cmb)


            DataGridViewComboBoxColumn1.Items.Add(cbc_no4_cmb)
            DataGridViewComboBoxColumn3.Items.Add(cbc_no4_cmb)
        Next
        Column2.Items.Clear()
        ' The "Like" entry is matched by its text in Button3, which adds rules for it; the other
        ' operators are only stored.
        Column2.Items.Add("＝")
        Column2.Items.Add("≠")
        Column2.Items.Add("＜")
        Column2.Items.Add("≦")
        Column2.Items.Add("＞")
        Column2.Items.Add("≧")
        Column2.Items.Add("Like")
        DataGridViewComboBoxColumn2.Items.Clear()
        ' None of these arithmetic operators is special-cased anywhere in this form; they are
        ' saved as text.
        DataGridViewComboBoxColumn2.Items.Add("＋")
        DataGridViewComboBoxColumn2.Items.Add("－")
        DataGridViewComboBoxColumn2.Items.Add("×")
        DataGridViewComboBoxColumn2.Items.Add("÷")
        DataGridViewComboBoxColumn2.Items.Add("＝")
        DataGridViewComboBoxColumn2.Items.Add("Ｃ＋")
        ' Each grid always starts with exactly five numbered rows, matching the five storage
        ' columns 19–23 and 24–28. The edit flag starts as "" rather than "1", so untouched rows
        ' are skipped on OK.
        For i = 0 To 4
            DataGridView1.Rows.Add()
            DataGridView1.Item(0, i).Value = i + 1
            DataGridView1.Item(6, i).Value = ""
        Next
        For i = 0 To 4
            DataGridView2.Rows.Add()
            DataGridView2.Item(0, i).Value = i + 1
            DataGridView2.Item(5, i).Value = ""
        Next

        ' Saved settings reload only when Form5.CheckBox1 is checked, Form3's table has a row, and
        ' that row's column 18 equals the number in Form14.TextBox1; otherwise the grids stay
        ' blank. Only row 0 of Form3's grid is read, and Form14.TextBox1 must hold an integer for
        ' CInt.
        If Form5.CheckBox1.Checked Then ' 書込み時

            If i_rn > 0 Then ' 書込み時
                If IsDBNull(Form3.Ocnv_cva_tblDataGridView.Item(18, 0).Value) = False Then
                    If CInt(Form14.TextBox1.Text) = Form3.Ocnv_cva_tblDataGridView.Item(18, 0).Value Then ' INDEX_NO
                        ' Columns 19–23 map one-to-one onto grid rows 0–4 (i - 19). Each holds
                        ' "item1,operator,item2,typed,AND" as Button3 writes it; for example, "
                        ' 7:Price,＞,,100,True" gives item 1, an operator, an empty item 2, a typed
                        ' 100 and a ticked AND box. Five parts are read from each string.
                        For i = 19 To 23
                            If IsDBNull(Form3.Ocnv_cva_tblDataGridView.Item(i, 0).Value) = False Then
                                If Form3.Ocnv_cva_tblDataGridView.Item(i, 0).Value = "" Then
                                Else
                                    s_item = Form3.Ocnv_cva_tblDataGridView.Item(i, 0).Value
                                    lines = s_item.Split(sp_c1)
                                    DataGridView1.Item(1, i - 19).Value = lines(0) '項目１
                                    DataGridView1.Item(2, i - 19).Value = lines(1) ' 演算子
                                    DataGridView1.Item(3, i - 19).Value = lines(2) '項目２
                                    DataGridView1.Item(4, i - 19).Value = lines(3) '手入力
                                    ' Only the exact text "True" ticks the box. Button3 joins the
                                    ' checkbox value with &, which gives "True", "False" or an
                                    ' empty part for a never-touched box, and the last two both
                                    ' load as unticked.
                                    If lines(4) = "True" Then
                                        DataGridView1.Item(5, i - 19).Value = True
                                    Else
                                        DataGridView1.Item(5, i - 19).Value = False
                                    End If
                                    ' Loaded rows are marked as edited, so they are validated and
                                    ' saved again even if the user leaves them unchanged.
                                    DataGridView1.Item(6, i - 19).Value = "1" 'EDIT
                                End If
                            End If
                        Next
                        ' Columns 24–28 feed DataGridView2 rows 0–4 with four fields each; this
                        ' grid keeps its edit flag in column 5.
                        For i = 24 To 28
                            If IsDBNull(Form3.Ocnv_cva_tblDataGridView.Item(i, 0).Value) = False Then
                                If Form3.Ocnv_cva_tblDataGridView.Item(i, 0).Value = "" Then
                                Else
                                    s_item = Form3.Ocnv_cva_tblDataGridView.Item(i, 0).Value
                                    lines = s_item.Split(sp_c1)
                                    DataGridView2.Item(1, i - 24).Value = lines(0) '項目１
                                    DataGridView2.Item(2, i - 24).Value = lines(1) ' 演算子
                                    DataGridView2.Item(3, i - 24).Value = lines(2) '項目２
                                    DataGridView2.Item(4, i - 24).Value = lines(3) '手入力
                                    DataGridView2.Item(5, i - 24).Value = "1" 'EDIT
                                End If
                            End If
                        Next

                    End If
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Validates the condition grid first and the calculation grid only if no error was found.
    ''' e_err keeps the first error code, and i keeps the row where Exit For stopped, which the
    ''' Select below uses to focus that row.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'OK
        Dim linecnt As Integer
        Dim e_err As String = ""
        Dim i_err As Integer
        ' i_edit counts the marked condition rows and i_and counts those with AND ticked.
        Dim i_edit As Integer = 0 ' 書込み件数
        Dim i_and As Integer
        Dim i_and2 As Integer
        Dim i_and3 As Integer
        Dim i As Integer
        Dim i_rn As Integer
        Dim j_rn As Integer

        ' 比較項目1
        For i = 0 To 4
            If DataGridView1.Item(6, i).Value = "1" Then
                i_edit = i_edit + 1
                If IsDBNull(DataGridView1.Item(5, i).Value) = False Then
                    If DataGridView1.Item(5, i).Value = True Then
                        i_and = i_and + 1
                    End If
                End If
                ' 行間に空白行があればエラー
                If i = 0 Then
                Else
                    If DataGridView1.Item(6, i - 1).Value = "1" Then
                    Else
                        e_err = "7"
                        Exit For
                    End If
                End If
                ' 比較項目１
                If IsDBNull(DataGridView1.Item(1, i).Value) = True Then
                    e_err = "1"
                    Exit For
                Else
                    If DataGridView1.Item(1, i).Value = "" Then
                        e_err = "1"
                        Exit For
                    End If
                End If
                ' 演算子
                If IsDBNull(DataGridView1.Item(2, i).Value) = True Then
                    e_err = "2"
                    Exit For
                Else
                    If DataGridView1.Item(2, i).Value = "" Then
                        e_err = "2"
                        Exit For
                    End If
                End If
                ' 比較項目２
                If IsDBNull(DataGridView1.Item(3, i).Value) = True Then
                    If IsDBNull(DataGridView1.Item(4, i).Value) = True Then
                        e_err = "3"
                        Exit For
                    Else
                        If DataGridView1.Item(4, i).Value = "" Then
                            e_err = "3"
                            Exit For
                        End If
                    End If
                    ' Any typed value containing at least one * passes, for example "AB*".
                    If DataGridView1.Item(2, i).Value = "Like" And DataGridView1.Item(4, i).Value.Contains("*") = False Then
                        e_err = "4"
                        Exit For
                    End If
                Else
                    If DataGridView1.Item(3, i).Value = "" Then
                        ' 手入力のチェック
                        If IsDBNull(DataGridView1.Item(4, i).Value) = True Then
                            e_err = "3"
                            Exit For
                        Else
                            If DataGridView1.Item(4, i).Value = "" Then
                                e_err = "3"
                                Exit For
                            End If
                        End If
                        If DataGridView1.Item(2, i).Value = "Like" And DataGridView1.Item(4, i).Value.Contains("*") = False Then
                            e_err = "4"
                            Exit For
                        End If
                    Else
                        ' 演算子のチェック
                        If DataGridView1.Item(2, i).Value = "Like" Then
                            e_err = "5"
                            Exit For
                        Else
                            If IsDBNull(DataGridView1.Item(4, i).Value) = False Then
                                If DataGridView1.Item(4, i).Value <> "" Then
                                    e_err = "3"
                                    Exit For
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Next
        ' Code 6 means the last marked condition, at row i_edit - 1 because marked rows are
        ' contiguous from 0, has AND ticked.
        If e_err = "" Then
            If i_edit = 0 Then
                e_err = "8"
            Else
                If IsDBNull(DataGridView1.Item(5, i_edit - 1).Value) = False Then
                    If DataGridView1.Item(5, i_edit - 1).Value = True Then
                        e_err = "6"
                    End If
                End If
            End If
        End If
        i_and2 = 0
        ' 計算項目名
        If e_err = "" Then
            ' The same rules apply to the calculation grid, with the edit flag in column 5, no AND
            ' column and no Like rule; they produce codes 9–12.
            For i = 0 To 4
                If DataGridView2.Item(5, i).Value = "1" Then
                    i_and2 = i_and2 + 1
                    '' 行間に空白行があればエラー
                    If i = 0 Then
                    Else
                        If DataGridView2.Item(5, i - 1).Value = "1" Then
                        Else
                            e_err = "12"
                            Exit For
                        End If
                    End If
                    ' 計算項目１
                    If IsDBNull(DataGridView2.Item(1, i).Value) = True Then
                        e_err = "9"
                        Exit For
                    Else
                        If DataGridView2.Item(1, i).Value = "" Then
                            e_err = "9"
                            Exit For
                        End If
                    End If
                    ' 演算子
                    If IsDBNull(DataGridView2.Item(2, i).Value) = True Then
                        e_err = "10"
                        Exit For
                    Else
                        If DataGridView2.Item(2, i).Value = "" Then
                            e_err = "10"
                            Exit For
                        End If
                    End If
                    ' 計算項目２
                    If IsDBNull(DataGridView2.Item(3, i).Value) = True Then
                        If IsDBNull(DataGridView2.Item(4, i).Value) = True Then
                            e_err = "11"
                            Exit For
                        Else
                            If DataGridView2.Item(4, i).Value = "" Then
                                e_err = "11"
                                Exit For
                            End If
                        End If
                    Else
                        If DataGridView2.Item(3, i).Value = "" Then
                            ' 手入力のチェック
                            If IsDBNull(DataGridView2.Item(4, i).Value) = True Then
                                e_err = "11"
                                Exit For
                            Else
                                If DataGridView2.Item(4, i).Value = "" Then
                                    e_err = "11"
                                    Exit For
                                End If
                            End If
                        Else
                            ' 演算子のチェック
                            If IsDBNull(DataGridView2.Item(4, i).Value) = False Then
                                If DataGridView2.Item(4, i).Value <> "" Then
                                    e_err = "11"
                                    Exit For
                                End If
                            End If
                        End If
                    End If
                End If
            Next
            If e_err = "" Then
                If i_and2 = 0 Then
                    e_err = "13"
                Else
                    ' The number of calculation rows must equal the number of marked conditions
                    ' minus those with AND ticked. For example, 4 conditions with AND on rows 0
                    ' and 1 require 4 - 2 = 2 calculation rows; any other count gives code 14. The
                    ' loop recount gives the same value as i_edit - i_and.
                    i_and3 = i_edit
                    If i_and > 0 Then
                        For i = 0 To i_edit - 1
                            If IsDBNull(DataGridView1.Item(5, i).Value) = False Then
                                If DataGridView1.Item(5, i).Value = True Then
                                    i_and3 = i_and3 - 1
                                End If

                            End If

                        Next
                        If i_and2 = i_and3 Then
                        Else
                            e_err = "14"
                        End If

                    Else
                        If i_and2 = i_edit Then
                        Else
                            e_err = "14"
                        End If
                    End If
                End If
            End If
        End If

        ' Each code shows its message and focuses a row of the grid it came from. Codes 1–5 and
        ' 9–11 use i as left by Exit For, codes 7 and 12 point at the unmarked row above it, code
        ' 6 uses the last marked row, and codes 8, 13 and 14 go to row 0. Case "" saves.
        Select Case e_err
            Case "1"
                MessageBox.Show("比較項目１は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
            Case "2"
                MessageBox.Show("演算子は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
            Case "3"
                MessageBox.Show("比較項目２未選択時、手入力は、必須入力です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
            Case "4"
                MessageBox.Show("Like演算子で使用できるのは*だけです")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
            Case "5"
                MessageBox.Show("演算子が Likeのとき、選択出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
            Case "6"
                MessageBox.Show("最終行のＡＮＤは選択出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(i_edit - 1).Cells(0)
            Case "7"
                MessageBox.Show("行間に空白行は許されません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(i - 1).Cells(0)
            Case "8"
                MessageBox.Show("編集条件が登録されていません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)

            Case "9"
                MessageBox.Show("計算項目１は、必須選択です")
                DataGridView2.Focus()
                DataGridView2.CurrentCell = DataGridView2.Rows(i).Cells(0)
            Case "10"
                MessageBox.Show("演算子は、必須選択です")
                DataGridView2.Focus()
                DataGridView2.CurrentCell = DataGridView2.Rows(i).Cells(0)
            Case "11"
                MessageBox.Show("計算項目２未選択時、手入力は、必須入力です")
                DataGridView2.Focus()
                DataGridView2.CurrentCell = DataGridView2.Rows(i).Cells(0)
            Case "12"
                MessageBox.Show("行間に空白行は許されません")
                DataGridView2.Focus()
                DataGridView2.CurrentCell = DataGridView2.Rows(i - 1).Cells(0)
            Case "13"
                MessageBox.Show("編集内容が登録されていません")
                DataGridView2.Focus()
                DataGridView2.CurrentCell = DataGridView2.Rows(0).Cells(0)
            Case "14"
                MessageBox.Show("編集条件の数と編集設定の数に相違が有ります")
                DataGridView2.Focus()
                DataGridView2.CurrentCell = DataGridView2.Rows(0).Cells(0)

            Case "" ' OK
                ' With no row in Form3's table, a row is added through its binding source; columns
                ' 1, 12, 18 and 29 get 0, and every other column up to 49 gets "". An existing row
                ' only has columns 19–28 cleared, so saving fewer rows than before leaves no old
                ' strings in the later columns.
                i_rn = Form3.Ocnv_cva_tblDataGridView.RowCount
                If i_rn = 0 Then

                    Form3.Ocnv_cva_tblBindingSource.AddNew()
                    Form3.Ocnv_cva_tblDataGridView.Item(1, 0).Value = 0
                    Form3.Ocnv_cva_tblDataGridView.Item(12, 0).Value = 0
                    Form3.Ocnv_cva_tblDataGridView.Item(18, 0).Value = 0
                    Form3.Ocnv_cva_tblDataGridView.Item(29, 0).Value = 0
                    For i = 2 To 11
                        Form3.Ocnv_cva_tblDataGridView.Item(i, 0).Value = ""
                    Next
                    For i = 13 To 17
                        Form3.Ocnv_cva_tblDataGridView.Item(i, 0).Value = ""
                    Next
                    For i = 19 To 28
                        Form3.Ocnv_cva_tblDataGridView.Item(i, 0).Value = ""
                    Next
                    For i = 30 To 49
                        Form3.Ocnv_cva_tblDataGridView.Item(i, 0).Value = ""
                    Next
                Else
                    For i = 19 To 28
                        Form3.Ocnv_cva_tblDataGridView.Item(i, 0).Value = ""
                    Next
                End If
                Form3.Ocnv_cva_tblDataGridView.Item(0, 0).Value = Patern_idTextBox.Text

                ' Column 18 takes the Form14.TextBox1 number only for 1 to 4. Any other text
                ' leaves the column as it was, which is 0 for a new row, and Load then finds no
                ' match for that text.
                If Form14.TextBox1.Text = "1" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(18, 0).Value = 1
                End If
                If Form14.TextBox1.Text = "2" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(18, 0).Value = 2
                End If
                If Form14.TextBox1.Text = "3" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(18, 0).Value = 3
                End If
                If Form14.TextBox1.Text = "4" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(18, 0).Value = 4
                End If

                ' Marked rows are packed into consecutive columns, from 19 for conditions and from
                ' 24 for calculations, as comma-joined strings in the format Load splits. Because
                ' marked rows are contiguous from 0, grid row n lands in column 19 + n or 24 + n.
                i_rn = 19
                For j_rn = 0 To 4
                    If DataGridView1.Item(6, j_rn).Value = "1" Then 'EDIT
                        Form3.Ocnv_cva_tblDataGridView.Item(i_rn, 0).Value = DataGridView1.Item(1, j_rn).Value & "," & DataGridView1.Item(2, j_rn).Value & "," & DataGridView1.Item(3, j_rn).Value & "," & DataGridView1.Item(4, j_rn).Value & "," & DataGridView1.Item(5, j_rn).Value
                        i_rn = i_rn + 1
                    End If
                Next
                i_rn = 24
                For j_rn = 0 To 4
                    If DataGridView2.Item(5, j_rn).Value = "1" Then ' EDIT
                        Form3.Ocnv_cva_tblDataGridView.Item(i_rn, 0).Value = DataGridView2.Item(1, j_rn).Value & "," & DataGridView2.Item(2, j_rn).Value & "," & DataGridView2.Item(3, j_rn).Value & "," & DataGridView2.Item(4, j_rn).Value
                        i_rn = i_rn + 1
                    End If
                Next
                ' The form closes only after a successful save; every error path keeps it open.
                Me.Close()
        End Select


    End Sub

    ''' <summary>
    ''' Deletes the current row of DataGridView1 and appends a blank one, so the grid still has five
    ''' rows, then renumbers column 0 as 1–5. Rows below the deleted one move up, and the appended
    ''' row has no edit flag, so it is skipped on OK.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim intRow As Integer

        intRow = DataGridView1.Item(0, DataGridView1.CurrentCell.RowIndex).Value
        DataGridView1.Rows.RemoveAt(DataGridView1.CurrentCell.RowIndex)
        DataGridView1.Rows.Add()
        For intRow = 0 To 4
            DataGridView1.Item(0, intRow).Value = intRow + 1
        Next

    End Sub

    ''' <summary>
    ''' Runs before an edit is committed and compares the entered text with the cell's stored value,
    ''' setting the edit flag in column 6 to "1" when they differ. Leaving an empty cell empty does
    ''' not mark the row, since an unset value equals "" in this comparison. Nothing here clears the
    ''' flag, so a changed row stays marked even if emptied and must be completed or deleted with
    ''' Button4.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        Dim cbc_no As String
        Dim li_col2 As Integer
        cbc_no = e.FormattedValue.ToString()
        li_col2 = e.ColumnIndex
        Select Case li_col2
            Case "1" ' 比較項目名１

                If DataGridView1.Item(1, e.RowIndex).Value <> cbc_no Then
                    DataGridView1.Item(6, e.RowIndex).Value = "1"
                End If
            Case "2" ' 演算子

                If DataGridView1.Item(2, e.RowIndex).Value <> cbc_no Then
                    DataGridView1.Item(6, e.RowIndex).Value = "1"
                End If
            Case "3" ' 比較項目名２

                If DataGridView1.Item(3, e.RowIndex).Value <> cbc_no Then
                    DataGridView1.Item(6, e.RowIndex).Value = "1"
                End If
            Case "4" ' 手入力

                If DataGridView1.Item(4, e.RowIndex).Value <> cbc_no Then
                    DataGridView1.Item(6, e.RowIndex).Value = "1"
                End If
            Case "5" '  AND

                ' The AND checkbox holds a Boolean, so it is compared through its formatted text,
                ' for example "True" against "False".
                If DataGridView1.Item(5, e.RowIndex).FormattedValue.ToString <> cbc_no Then

                    DataGridView1.Item(6, e.RowIndex).Value = "1"
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Closes without writing anything back to Form3, so all edits in both grids are discarded.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Does for DataGridView2 what Button4 does for DataGridView1: removes the current row, appends
    ''' a blank unmarked one, and renumbers the five rows 1–5.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim intRow As Integer

        intRow = DataGridView2.Item(0, DataGridView2.CurrentCell.RowIndex).Value
        DataGridView2.Rows.RemoveAt(DataGridView2.CurrentCell.RowIndex)
        DataGridView2.Rows.Add()
        For intRow = 0 To 4
            DataGridView2.Item(0, intRow).Value = intRow + 1
        Next
    End Sub

    ''' <summary>
    ''' Marks a DataGridView2 row as edited by setting column 5 to "1" when an entered value differs
    ''' from the stored one. There is no AND column here, so only columns 1–4 are watched.
    ''' </summary>
    Private Sub DataGridView2_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView2.CellValidating
        Dim cbc_no As String
        Dim li_col2 As Integer
        cbc_no = e.FormattedValue.ToString()
        li_col2 = e.ColumnIndex
        Select Case li_col2
            Case "1" ' 計算項目名１

                If DataGridView2.Item(1, e.RowIndex).Value <> cbc_no Then
                    DataGridView2.Item(5, e.RowIndex).Value = "1"
                End If
            Case "2" ' 演算子

                If DataGridView2.Item(2, e.RowIndex).Value <> cbc_no Then
                    DataGridView2.Item(5, e.RowIndex).Value = "1"
                End If
            Case "3" ' 計算項目名２

                If DataGridView2.Item(3, e.RowIndex).Value <> cbc_no Then
                    DataGridView2.Item(5, e.RowIndex).Value = "1"
                End If
            Case "4" ' 手入力

                If DataGridView2.Item(4, e.RowIndex).Value <> cbc_no Then
                    DataGridView2.Item(5, e.RowIndex).Value = "1"
                End If
        End Select
    End Sub
End Class
