' Builds the editing columns of DataGridView1 for one processing step, chosen by the label in cell
' (0,0), and, when syori is "2", fills them from the saved records of the ocnv_cal_tbl2 table. The
' step is the one at the current row of Form3's grid; its 1-based position and the pattern id in
' Patern_idTextBox select the saved records through the table's DefaultView. Combo lists are built
' from the rows of Form1's grid, which give an item number, a name and two flag columns; each
' entry is the number padded to four characters, a colon and the name. A failed check sets ret1
' and jumps to show_result, which either shows a message and resets the grid or, on success,
' copies the saved field values into the new columns. Columns 0 and 1 must already exist, and
' every column this method adds starts at index 2.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A syori of "2" loads a saved step from the table; any other value only builds the columns
    ''' for whatever label already sits in cell (0,0).
    ''' </summary>
    Private Sub gridmake(ByVal syori As String)
        Dim test_ind_old As Integer
        ' Saved records number positions from 1, so this 0-based row index is used plus one in
        ' both filters; row index 2 selects o_position_no = 3.
        test_ind_old = Form3.Ocnv_tblDataGridView.CurrentCell.RowIndex
        Dim test_col As Integer
        test_col = DataGridView1.CurrentCell.ColumnIndex
        Dim indx As Integer
        Dim y As Integer = 0
        indx = 0
        Dim no_value As Integer = 0
        ' ret1 carries the outcome to show_result: empty means the columns were built, and "1" to
        ' "5" name the check that failed.
        Dim ret1 As String = ""
        Dim ret2 As String = ""
        Dim ret3 As String = ""
        Dim ret4 As String = ""
        Dim ret5 As String = ""
        Dim kugiri As String = ""
        Dim SplitString() As String = {" "}
        Dim delimitter() As Char = {","}
        Dim indx_max As Integer
        ' Each combo list walks all rows of Form1's grid, so this row count bounds every loop
        ' below; zero rows gives empty lists, which the no_value checks catch where they are
        ' counted.
        indx_max = Form1.DataGridView1.RowCount
        Dim fileinfo As String
        ' Only a saved step takes its label from the table; otherwise cell (0,0) was filled before
        ' the call.
        If syori = "2" Then
            fileinfo = ""
            Dim dview12 As System.Data.DataView
            ' The view is the table's shared DefaultView, so the filter set here stays on that
            ' view until it is changed again.
            dview12 = Form3.ActconvertDataSet.Tables("ocnv_cal_tbl2").DefaultView
            ' Doubling single quotes keeps the pattern id inside the filter's string literal, so
            ' an id of O'K becomes 'O''K'; the position part is numeric and unquoted.
            fileinfo = "patern_id = '" & Patern_idTextBox.Text.Replace("'", "''") & "' AND o_position_no = " & test_ind_old + 1
            dview12.RowFilter = fileinfo
            ' CurrentRows keeps added and modified rows and drops deleted ones, so edits not yet
            ' saved are read too.
            dview12.RowStateFilter = DataViewRowState.CurrentRows
            For Each oneTMN As DataRowView In dview12
                ' Field 2 holds the step type as a code "1" to "6", each mapped to the exact label
                ' the Select Case below compares against; any other code leaves cell (0,0)
                ' unchanged.
                Select Case oneTMN(2)
                    Case Is = "1"
                        DataGridView1.Item(0, 0).Value = "合計処理（ＳＵＭ）"
                    Case Is = "2"
                        DataGridView1.Item(0, 0).Value = "計算処理（ＣＡＬ）"
                    Case Is = "3"
                        DataGridView1.Item(0, 0).Value = "分岐処理（ＣＡＳＥ）"
                    Case Is = "4"
                        DataGridView1.Item(0, 0).Value = "固定値代入"
                    Case Is = "5"
                        DataGridView1.Item(0, 0).Value = "日付変換"
                    Case Is = "6"
                        DataGridView1.Item(0, 0).Value = "同一キー処理"
                End Select
                ' Only the first matching record is needed for the type, so the filter is cleared
                ' and the loop left at once. When no record matches, the body never runs and the
                ' filter stays set.
                dview12.RowFilter = ""
                Exit For
            Next
        End If
        ' Both DBNull and an empty string count as no step chosen and lead to ret1 = "5".
        If IsDBNull(DataGridView1.Item(0, 0).Value) = False Then
            If Not DataGridView1.Item(0, 0).Value = "" Then
                ' Once a type is fixed, column 1 is hidden and column 0 locked, so the type cannot
                ' be changed while its columns exist; the failure paths in show_result undo both.
                DataGridView1.Columns(1).Visible = False
                DataGridView1.Columns(0).ReadOnly = True
                ' These labels must match the ones written above character for character,
                ' including the full-width letters, or no columns are built.
                Select Case DataGridView1.Item(0, 0).Value
                    Case Is = "合計処理（ＳＵＭ）"
                        ' col1 is created first but added to the grid only after its list proves
                        ' non-empty, because the GoTo skips the Add.
                        Dim col1 As DataGridViewComboBoxColumn
                        col1 = New DataGridViewComboBoxColumn()
                        ' Only rows whose column 3 flag is True feed the key list; item "7" named
                        ' CODE appears as "   7:CODE". no_value counts the entries so an empty
                        ' list can be caught.
                        For indx = 0 To indx_max - 1
                            If Form1.DataGridView1.Item(3, indx).Value = True Then
                                Dim res1 As String
                                Dim res2 As String
                                Dim res3 As String
                                res1 = Form1.DataGridView1.Item(0, indx).Value
                                res2 = res1.PadLeft(4)
                                res3 = res2 & ":"
                                Dim res4 As String
                                res4 = res3 & Form1.DataGridView1.Item(1, indx).Value
                                col1.Items.Add(res4)
                                no_value = no_value + 1
                            Else
                            End If
                        Next
                        ' With no flagged row there is nothing to pick, so the column is dropped
                        ' and control jumps to the message for code "1".
                        If no_value = 0 Then
                            ret1 = "1"
                            GoTo show_result
                        End If
                        ' no_value is shared by every list, so it is reset before counting the
                        ' second one.
                        no_value = 0
                        col1.Name = "サマリーキー"
                        DataGridView1.Columns.Add(col1)
                        Dim col2 As DataGridViewComboBoxColumn
                        col2 = New DataGridViewComboBoxColumn()
                        For indx = 0 To indx_max - 1
                            ' Column 2 counts as set when it holds either 1 or True, so both
                            ' numeric and Boolean cell values pass.
                            If (Form1.DataGridView1.Item(2, indx).Value = CInt(1)) Or (Form1.DataGridView1.Item(2, indx).Value = True) Then
                                Dim res1 As String
                                Dim res2 As String
                                Dim res3 As String
                                res1 = Form1.DataGridView1.Item(0, indx).Value
                                res2 = res1.PadLeft(4)
                                res3 = res2 & ":"
                                Dim res4 As String
                                res4 = res3 & Form1.DataGridView1.Item(1, indx).Value
                                col2.Items.Add(res4)
                                no_value = no_value + 1
                            Else
                            End If
                        Next
                        ' The key column is already on the grid at this point, so the code "2"
                        ' path has to remove it again.
                        If no_value = 0 Then
                            ret1 = "2"
                            GoTo show_result
                        End If
                        col2.Name = "サマリー項目"
                        DataGridView1.Columns.Add(col2)

                    Case Is = "計算処理（ＣＡＬ）"
                        Dim col1 As DataGridViewComboBoxColumn
                        col1 = New DataGridViewComboBoxColumn()
                        For indx = 0 To indx_max - 1
                            ' The first operand may only be a row flagged in column 2; with none,
                            ' code "3" is raised before any column is added.
                            If (Form1.DataGridView1.Item(2, indx).Value = CInt(1)) Or (Form1.DataGridView1.Item(2, indx).Value = True) Then
                                Dim res1 As String
                                Dim res2 As String
                                Dim res3 As String
                                res1 = Form1.DataGridView1.Item(0, indx).Value
                                res2 = res1.PadLeft(4)
                                res3 = res2 & ":"
                                Dim res4 As String
                                res4 = res3 & Form1.DataGridView1.Item(1, indx).Value
                                col1.Items.Add(res4)
                                no_value = no_value + 1
                            Else
                            End If
                        Next
                        If no_value = 0 Then
                            ret1 = "3"
                            GoTo show_result
                        End If
                        col1.Name = "入力項目１"
                        DataGridView1.Columns.Add(col1)
                        Dim col2 As DataGridViewComboBoxColumn
                        col2 = New DataGridViewComboBoxColumn()
                        ' The arithmetic signs are full-width characters, and on restore the
                        ' stored text for this column is copied in unchanged, so it lines up with
                        ' these items only when saved in the same form.
                        col2.Items.Add("＋")
                        col2.Items.Add("－")
                        col2.Items.Add("×")
                        col2.Items.Add("÷")
                        col2.Name = "演算子"
                        col2.Width = 50
                        DataGridView1.Columns.Add(col2)

                        Dim col3 As DataGridViewComboBoxColumn
                        col3 = New DataGridViewComboBoxColumn()
                        ' A leading empty entry lets the second operand stay blank; this list is
                        ' not counted, so with no flagged rows it holds only that blank.
                        col3.Items.Add("")
                        For indx = 0 To indx_max - 1
                            If (Form1.DataGridView1.Item(2, indx).Value = CInt(1)) Or (Form1.DataGridView1.Item(2, indx).Value = True) Then
                                Dim res1 As String
                                Dim res2 As String
                                Dim res3 As String
                                res1 = Form1.DataGridView1.Item(0, indx).Value
                                res2 = res1.PadLeft(4)
                                res3 = res2 & ":"
                                Dim res4 As String
                                res4 = res3 & Form1.DataGridView1.Item(1, indx).Value
                                col3.Items.Add(res4)
                            Else
                            End If
                        Next
                        col3.Name = "入力項目２"
                        DataGridView1.Columns.Add(col3)
                        ' A free-text column beside the operand lists; sorting is turned off so a
                        ' header click does not reorder rows.
                        Dim col4 As DataGridViewTextBoxColumn
                        col4 = New DataGridViewTextBoxColumn()
                        col4.Name = "（手入力）"
                        col4.SortMode = DataGridViewColumnSortMode.NotSortable
                        DataGridView1.Columns.Add(col4)

                    Case Is = "分岐処理（ＣＡＳＥ）"
                        ' Only the branch type enables these buttons (row add/delete and the Excel
                        ' export/import, as Form19 does); the other types leave them as they are.
                        Button3.Enabled = True
                        Button4.Enabled = True
                        Button5.Enabled = True
                        Button6.Enabled = True
                        ' Comparison items draw on every row of Form1's grid with no flag check,
                        ' unlike the calculation items below.
                        Dim col1 As DataGridViewComboBoxColumn
                        col1 = New DataGridViewComboBoxColumn()
                        For indx = 0 To indx_max - 1
                            Dim res1 As String
                            Dim res2 As String
                            Dim res3 As String
                            res1 = Form1.DataGridView1.Item(0, indx).Value
                            res2 = res1.PadLeft(4)
                            res3 = res2 & ":"
                            Dim res4 As String
                            res4 = res3 & Form1.DataGridView1.Item(1, indx).Value
                            col1.Items.Add(res4)
                        Next
                        col1.Name = "比較項目１"
                        DataGridView1.Columns.Add(col1)
                        Dim col2 As DataGridViewComboBoxColumn
                        col2 = New DataGridViewComboBoxColumn()
                        ' The six relational signs plus Like; the chosen text is saved and later
                        ' restored as is.
                        col2.Items.Add("＝")
                        col2.Items.Add("≠")
                        col2.Items.Add("＜")
                        col2.Items.Add("≦")
                        col2.Items.Add("＞")
                        col2.Items.Add("≧")
                        col2.Items.Add("Like")
                        col2.Name = "演算子"
                        col2.Width = 50
                        DataGridView1.Columns.Add(col2)
                        Dim col3 As DataGridViewComboBoxColumn
                        col3 = New DataGridViewComboBoxColumn()
                        col3.Items.Add("")
                        For indx = 0 To indx_max - 1
                            Dim res1 As String
                            Dim res2 As String
                            Dim res3 As String
                            res1 = Form1.DataGridView1.Item(0, indx).Value
                            res2 = res1.PadLeft(4)
                            res3 = res2 & ":"
                            Dim res4 As String
                            res4 = res3 & Form1.DataGridView1.Item(1, indx).Value
                            col3.Items.Add(res4)
                        Next
                        col3.Name = "比較項目２"
                        DataGridView1.Columns.Add(col3)
                        Dim col4 As DataGridViewTextBoxColumn
                        col4 = New DataGridViewTextBoxColumn()
                        col4.Name = "（手入力）"
                        col4.SortMode = DataGridViewColumnSortMode.NotSortable
                        ' The wide divider after this column separates the comparison columns 2 to
                        ' 5 from the calculation columns 6 to 9.
                        col4.DividerWidth = 5
                        DataGridView1.Columns.Add(col4)

                        Dim col5 As DataGridViewComboBoxColumn
                        col5 = New DataGridViewComboBoxColumn()
                        col5.Items.Add("")
                        For indx = 0 To indx_max - 1
                            ' The first calculation item is limited to rows flagged in column 2,
                            ' but unlike the CAL case an empty result is not an error, since the
                            ' blank entry is always present.
                            If (Form1.DataGridView1.Item(2, indx).Value = CInt(1)) Or (Form1.DataGridView1.Item(2, indx).Value = True) Then
                                Dim res1 As String
                                Dim res2 As String
                                Dim res3 As String
                                res1 = Form1.DataGridView1.Item(0, indx).Value
                                res2 = res1.PadLeft(4)
                                res3 = res2 & ":"
                                Dim res4 As String
                                res4 = res3 & Form1.DataGridView1.Item(1, indx).Value
                                col5.Items.Add(res4)
                            Else
                            End If
                        Next
                        col5.Name = "計算項目１"
                        col5.DividerWidth = 1
                        DataGridView1.Columns.Add(col5)
                        Dim col6 As DataGridViewComboBoxColumn
                        col6 = New DataGridViewComboBoxColumn()
                        ' Besides the arithmetic signs this list offers a blank, ＝ and Ｃ＋; it is
                        ' the same for every row of the branch table.
                        col6.Items.Add("")
                        col6.Items.Add("＋")
                        col6.Items.Add("－")
                        col6.Items.Add("×")
                        col6.Items.Add("÷")
                        col6.Items.Add("＝")
                        col6.Items.Add("Ｃ＋")
                        col6.Name = "演算子"
                        col6.Width = 50
                        DataGridView1.Columns.Add(col6)
                        Dim col7 As DataGridViewComboBoxColumn
                        col7 = New DataGridViewComboBoxColumn()
                        col7.Items.Add("")
                        ' The second calculation or assignment item again takes every row of
                        ' Form1's grid, with a blank first entry.
                        For indx = 0 To indx_max - 1
                            Dim res1 As String
                            Dim res2 As String
                            Dim res3 As String
                            res1 = Form1.DataGridView1.Item(0, indx).Value
                            res2 = res1.PadLeft(4)
                            res3 = res2 & ":"
                            Dim res4 As String
                            res4 = res3 & Form1.DataGridView1.Item(1, indx).Value
                            col7.Items.Add(res4)
                        Next
                        col7.Name = "計算（代入）項目２"
                        col7.Width = 110
                        DataGridView1.Columns.Add(col7)
                        Dim col8 As DataGridViewTextBoxColumn
                        col8 = New DataGridViewTextBoxColumn()
                        col8.Name = "（手入力）"
                        col8.SortMode = DataGridViewColumnSortMode.NotSortable
                        DataGridView1.Columns.Add(col8)
                    Case Is = "固定値代入"
                        ' A fixed value needs only one free-text column, which the restore fills
                        ' at column 2.
                        Dim col8 As DataGridViewTextBoxColumn
                        col8 = New DataGridViewTextBoxColumn()
                        col8.Name = "固定値"
                        col8.SortMode = DataGridViewColumnSortMode.NotSortable
                        DataGridView1.Columns.Add(col8)
                    Case Is = "日付変換"
                        Dim col1 As DataGridViewComboBoxColumn
                        col1 = New DataGridViewComboBoxColumn()
                        ' The source item for a date conversion can be any row of Form1's grid.
                        For indx = 0 To indx_max - 1
                            Dim res1 As String
                            Dim res2 As String
                            Dim res3 As String
                            res1 = Form1.DataGridView1.Item(0, indx).Value
                            res2 = res1.PadLeft(4)
                            res3 = res2 & ":"
                            Dim res4 As String
                            res4 = res3 & Form1.DataGridView1.Item(1, indx).Value
                            col1.Items.Add(res4)
                        Next
                        col1.Name = "入力項目"
                        DataGridView1.Columns.Add(col1)

                        Dim col2 As DataGridViewComboBoxColumn
                        col2 = New DataGridViewComboBoxColumn()
                        ' These format strings are restored verbatim from field 5, so changing
                        ' their text would leave formats saved earlier matching no entry.
                        col2.Items.Add("西暦---yyyymmdd")
                        col2.Items.Add("西暦---yyyy/mm/dd")
                        col2.Items.Add("西暦---yyyy/m/d")
                        col2.Items.Add("西暦---yyyy.mm.dd")
                        col2.Items.Add("西暦---yyyy.m.d")
                        col2.Items.Add("西暦---yyyy年mm月dd日")
                        col2.Items.Add("西暦---yyyy年m月d日")
                        col2.Items.Add("西暦---yymmdd")
                        col2.Items.Add("西暦---yy/mm/dd")
                        col2.Items.Add("西暦---yy/m/d")
                        col2.Items.Add("西暦---yy.mm.dd")
                        col2.Items.Add("西暦---yy.m.d")
                        col2.Items.Add("西暦---yy年mm月dd日")
                        col2.Items.Add("西暦---yy年m月d日")
                        col2.Items.Add("西暦---yyyy.")
                        col2.Items.Add("西暦---yyyy")
                        col2.Items.Add("西暦---yy.")
                        col2.Items.Add("西暦---yy")
                        col2.Items.Add("和暦---元号yy年mm月dd日")
                        col2.Items.Add("和暦---元号yy年m月d日")
                        col2.Items.Add("和暦---Ｇyy年mm月dd日")
                        col2.Items.Add("和暦---Ｇyy年m月d日")
                        col2.Items.Add("和暦---Gyy年mm月dd日")
                        col2.Items.Add("和暦---Gyy年m月d日")
                        col2.Items.Add("和暦---G.yy年mm月dd日")
                        col2.Items.Add("和暦---G.yy年m月d日")
                        col2.Items.Add("和暦---G.yy/mm/dd")
                        col2.Items.Add("和暦---G.yy/m/d")
                        col2.Items.Add("和暦---Gyy/mm/dd")
                        col2.Items.Add("和暦---Gyy/m/d")
                        col2.Items.Add("和暦---G.yy.mm.dd")
                        col2.Items.Add("和暦---G.yy.m.d")
                        col2.Items.Add("和暦---Gyy.mm.dd")
                        col2.Items.Add("和暦---Gyy.m.d")
                        col2.Items.Add("和暦---yymmdd")
                        col2.Items.Add("和暦---G.yy")
                        col2.Items.Add("和暦---Gyy")
                        col2.Items.Add("mm")
                        col2.Items.Add("dd")
                        col2.Name = "出力フォーマット"
                        col2.Width = 140
                        DataGridView1.Columns.Add(col2)
                    Case Is = "同一キー処理"
                        Dim col1 As DataGridViewComboBoxColumn
                        col1 = New DataGridViewComboBoxColumn()
                        For indx = 0 To indx_max - 1
                            ' As with SUM, only rows flagged in column 3 become keys; an empty
                            ' list raises code "4".
                            If Form1.DataGridView1.Item(3, indx).Value = True Then
                                Dim res1 As String
                                Dim res2 As String
                                Dim res3 As String
                                res1 = Form1.DataGridView1.Item(0, indx).Value
                                res2 = res1.PadLeft(4)
                                res3 = res2 & ":"
                                Dim res4 As String
                                res4 = res3 & Form1.DataGridView1.Item(1, indx).Value
                                col1.Items.Add(res4)
                                no_value = no_value + 1
                            Else
                            End If
                        Next
                        If no_value = 0 Then
                            ret1 = "4"
                            GoTo show_result
                        End If
                        no_value = 0
                        col1.Name = "キー"
                        DataGridView1.Columns.Add(col1)
                        Dim col2 As DataGridViewComboBoxColumn
                        col2 = New DataGridViewComboBoxColumn()
                        ' The processing choices are fixed text and are restored verbatim from
                        ' field 5.
                        col2.Items.Add("S/M/E代入")
                        col2.Items.Add("COUNT")
                        col2.Name = "処理"
                        DataGridView1.Columns.Add(col2)

                        Dim col3 As DataGridViewTextBoxColumn
                        col3 = New DataGridViewTextBoxColumn()
                        col3.Name = "代入値"
                        col3.SortMode = DataGridViewColumnSortMode.NotSortable
                        col3.Width = 200
                        DataGridView1.Columns.Add(col3)
                End Select
                ' Each of the six types adds a column at index 2, so the current cell moves onto
                ' the first added field of row 0.
                DataGridView1.CurrentCell = DataGridView1.Item(2, 0)

            Else
                ret1 = "5"
            End If
        Else
            ret1 = "5"
        End If

' Every path ends here, whether it fell through after building the columns or jumped here on a
' failed check.
show_result:
        ' Each list failure shows its message, makes column 1 visible and column 0 editable again
        ' so the type can be chosen anew, clears the added columns and moves focus to Button1.
        Select Case ret1
            Case Is = "1"
                MessageBox.Show("ソートキーが有りません。入力パターン２に戻りソートキーを指定して下さい。")
                DataGridView1.Columns(1).Visible = True
                DataGridView1.Columns(0).ReadOnly = False
                ' indx_max is reused here for the grid's own column count, since the columns to
                ' clear are those past index 1 added above.
                indx_max = DataGridView1.ColumnCount
                For indx = 2 To indx_max - 1
                    DataGridView1.Columns.RemoveAt(indx)
                Next
                Button1.Focus()
            Case Is = "2"
                ' Codes "2" and "3" show the same message about numeric items, one raised by SUM
                ' and one by CAL.
                MessageBox.Show("数値項目が有りません。入力パターン２に戻り数値項目を指定して下さい。")
                DataGridView1.Columns(1).Visible = True
                DataGridView1.Columns(0).ReadOnly = False
                indx_max = DataGridView1.ColumnCount
                For indx = 2 To indx_max - 1
                    DataGridView1.Columns.RemoveAt(indx)
                Next
                Button1.Focus()
            Case Is = "3"
                MessageBox.Show("数値項目が有りません。入力パターン２に戻り数値項目を指定して下さい。")
                DataGridView1.Columns(1).Visible = True
                DataGridView1.Columns(0).ReadOnly = False
                indx_max = DataGridView1.ColumnCount
                For indx = 2 To indx_max - 1
                    DataGridView1.Columns.RemoveAt(indx)
                Next
                Button1.Focus()
            Case Is = "4"
                ' Code "4" comes from the key list of the same-key type and shows its own key
                ' message.
                MessageBox.Show("キーが有りません。入力パターン２に戻りソートキーを指定して下さい。")
                DataGridView1.Columns(1).Visible = True
                DataGridView1.Columns(0).ReadOnly = False
                indx_max = DataGridView1.ColumnCount
                For indx = 2 To indx_max - 1
                    DataGridView1.Columns.RemoveAt(indx)
                Next
                Button1.Focus()
            Case Is = "5"
                ' No type was chosen and no column was added, so only focus returns to cell (0,0)
                ' for a selection.
                MessageBox.Show("処理選択がされていません。")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows.Item(0).Cells(0)
            Case Is = ""
                ' Saved values are loaded only for syori "2"; other calls leave the new columns
                ' empty for input.
                If syori = "2" Then
                    fileinfo = ""
                    Dim dview12 As System.Data.DataView
                    dview12 = Form3.ActconvertDataSet.Tables("ocnv_cal_tbl2").DefaultView
                    fileinfo = "patern_id = '" & Patern_idTextBox.Text.Replace("'", "''") & "' AND o_position_no = " & test_ind_old + 1
                    ' The filter is set again because the first pass cleared it; the same pattern
                    ' id and position pick the same records.
                    dview12.RowFilter = fileinfo
                    dview12.RowStateFilter = DataViewRowState.CurrentRows
                    ' indx counts filled grid rows; only the branch type moves it, since only it
                    ' can span several records.
                    indx = 0
                    For Each oneTMN2 As DataRowView In dview12
                        ' Record fields from 4 on map to grid columns from 2 on, field k to column
                        ' k − 2; item fields are rebuilt into list text, all others are copied as
                        ' stored.
                        Select Case DataGridView1.Item(0, 0).Value
                            Case Is = "合計処理（ＳＵＭ）"
                                ' An item field holds Form1's item number; it is rebuilt by
                                ' reading the name from row number − 1, so stored 12 reads Form1
                                ' row 11 and gives "  12:" plus that name, the same text the combo
                                ' lists hold. For every type but the branch, each record writes
                                ' row 0, so the last matching record is what shows.
                                If Not IsDBNull(oneTMN2(4)) Then
                                    If Not oneTMN2(4) = String.Empty Then
                                        ret3 = oneTMN2(4)
                                        ret4 = ret3.PadLeft(4)
                                        ret5 = ret4 & ":"
                                        ret2 = ret5 & Form1.DataGridView1.Item(1, oneTMN2(4) - 1).Value
                                        DataGridView1.Item(2, 0).Value = ret2
                                    Else
                                        DataGridView1.Item(2, 0).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(2, 0).Value = ""
                                End If
                                If Not IsDBNull(oneTMN2(5)) Then
                                    If Not oneTMN2(5) = String.Empty Then
                                        ret3 = oneTMN2(5)
                                        ret4 = ret3.PadLeft(4)
                                        ret5 = ret4 & ":"
                                        ret2 = ret5 & Form1.DataGridView1.Item(1, oneTMN2(5) - 1).Value
                                        DataGridView1.Item(3, 0).Value = ret2
                                    Else
                                        DataGridView1.Item(3, 0).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(3, 0).Value = ""
                                End If
                            Case Is = "計算処理（ＣＡＬ）"
                                If Not IsDBNull(oneTMN2(4)) Then
                                    If Not oneTMN2(4) = String.Empty Then
                                        ret3 = oneTMN2(4)
                                        ret4 = ret3.PadLeft(4)
                                        ret5 = ret4 & ":"
                                        ret2 = ret5 & Form1.DataGridView1.Item(1, oneTMN2(4) - 1).Value
                                        DataGridView1.Item(2, 0).Value = ret2
                                    Else
                                        DataGridView1.Item(2, 0).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(2, 0).Value = ""
                                End If
                                If Not IsDBNull(oneTMN2(5)) Then
                                    If Not oneTMN2(5) = String.Empty Then
                                        ' The operator is stored as its symbol text and copied
                                        ' straight into the operator column.
                                        DataGridView1.Item(3, 0).Value = oneTMN2(5)
                                    Else
                                        DataGridView1.Item(3, 0).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(3, 0).Value = ""
                                End If
                                If Not IsDBNull(oneTMN2(6)) Then
                                    If Not oneTMN2(6) = String.Empty Then
                                        ret3 = oneTMN2(6)
                                        ret4 = ret3.PadLeft(4)
                                        ret5 = ret4 & ":"
                                        ret2 = ret5 & Form1.DataGridView1.Item(1, oneTMN2(6) - 1).Value
                                        DataGridView1.Item(4, 0).Value = ret2
                                    Else
                                        DataGridView1.Item(4, 0).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(4, 0).Value = ""
                                End If
                                If Not IsDBNull(oneTMN2(7)) Then
                                    If Not oneTMN2(7) = String.Empty Then
                                        ' Field 7 is the hand-typed value, copied into the
                                        ' free-text column without any lookup.
                                        DataGridView1.Item(5, 0).Value = oneTMN2(7)
                                    Else
                                        DataGridView1.Item(5, 0).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(5, 0).Value = ""
                                End If
                            Case Is = "分岐処理（ＣＡＳＥ）"
                                ' Branch records fill columns 2 to 9 of grid row indx; item fields
                                ' 4, 6, 8 and 10 are rebuilt into list text, while fields 5, 7, 9
                                ' and 11 are copied as stored.
                                If Not IsDBNull(oneTMN2(4)) Then
                                    If Not oneTMN2(4) = String.Empty Then
                                        ret3 = oneTMN2(4)
                                        ret4 = ret3.PadLeft(4)
                                        ret5 = ret4 & ":"
                                        ret2 = ret5 & Form1.DataGridView1.Item(1, oneTMN2(4) - 1).Value
                                        DataGridView1.Item(2, indx).Value = ret2
                                    Else
                                        DataGridView1.Item(2, indx).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(2, indx).Value = ""
                                End If
                                If Not IsDBNull(oneTMN2(5)) Then
                                    If Not oneTMN2(5) = String.Empty Then
                                        DataGridView1.Item(3, indx).Value = oneTMN2(5)
                                    Else
                                        DataGridView1.Item(3, indx).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(3, indx).Value = ""
                                End If
                                If Not IsDBNull(oneTMN2(6)) Then
                                    If Not oneTMN2(6) = String.Empty Then
                                        ret3 = oneTMN2(6)
                                        ret4 = ret3.PadLeft(4)
                                        ret5 = ret4 & ":"
                                        ret2 = ret5 & Form1.DataGridView1.Item(1, oneTMN2(6) - 1).Value
                                        DataGridView1.Item(4, indx).Value = ret2
                                    Else
                                        DataGridView1.Item(4, indx).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(4, indx).Value = ""
                                End If
                                If Not IsDBNull(oneTMN2(7)) Then
                                    If Not oneTMN2(7) = String.Empty Then
                                        DataGridView1.Item(5, indx).Value = oneTMN2(7)
                                    Else
                                        DataGridView1.Item(5, indx).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(5, indx).Value = ""
                                End If
                                If Not IsDBNull(oneTMN2(8)) Then
                                    If Not oneTMN2(8) = String.Empty Then
                                        ret3 = oneTMN2(8)
                                        ret4 = ret3.PadLeft(4)
                                        ret5 = ret4 & ":"
                                        ret2 = ret5 & Form1.DataGridView1.Item(1, oneTMN2(8) - 1).Value
                                        DataGridView1.Item(6, indx).Value = ret2
                                    Else
                                        DataGridView1.Item(6, indx).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(6, indx).Value = ""
                                End If
                                If Not IsDBNull(oneTMN2(9)) Then
                                    If Not oneTMN2(9) = String.Empty Then
                                        DataGridView1.Item(7, indx).Value = oneTMN2(9)
                                    Else
                                        DataGridView1.Item(7, indx).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(7, indx).Value = ""
                                End If
                                If Not IsDBNull(oneTMN2(10)) Then
                                    If Not oneTMN2(10) = String.Empty Then
                                        ret3 = oneTMN2(10)
                                        ret4 = ret3.PadLeft(4)
                                        ret5 = ret4 & ":"
                                        ret2 = ret5 & Form1.DataGridView1.Item(1, oneTMN2(10) - 1).Value
                                        DataGridView1.Item(8, indx).Value = ret2
                                    Else
                                        DataGridView1.Item(8, indx).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(8, indx).Value = ""
                                End If
                                If Not IsDBNull(oneTMN2(11)) Then
                                    If Not oneTMN2(11) = String.Empty Then
                                        DataGridView1.Item(9, indx).Value = oneTMN2(11)
                                    Else
                                        DataGridView1.Item(9, indx).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(9, indx).Value = ""
                                End If
                                ' Rows added below start empty, so each gets the type label copied
                                ' from row 0, and column 0 stays locked.
                                DataGridView1.Item(0, indx).Value = DataGridView1.Item(0, 0).Value
                                DataGridView1.Columns(0).ReadOnly = True
                                ' A row is appended only while records remain, so the last record
                                ' adds none; with three records, rows are added after indx 0 and
                                ' 1, and indx ends at 2.
                                If indx < dview12.Count - 1 Then
                                    DataGridView1.Rows.Add()
                                    indx = indx + 1
                                End If
                            Case Is = "固定値代入"
                                ' A fixed value is plain text in field 4 and needs no item lookup.
                                If Not IsDBNull(oneTMN2(4)) Then
                                    If Not oneTMN2(4) = String.Empty Then
                                        DataGridView1.Item(2, 0).Value = oneTMN2(4)
                                    Else
                                        DataGridView1.Item(2, 0).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(2, 0).Value = ""
                                End If
                            Case Is = "日付変換"
                                If Not IsDBNull(oneTMN2(4)) Then
                                    If Not oneTMN2(4) = String.Empty Then
                                        ret3 = oneTMN2(4)
                                        ret4 = ret3.PadLeft(4)
                                        ret5 = ret4 & ":"
                                        ret2 = ret5 & Form1.DataGridView1.Item(1, oneTMN2(4) - 1).Value
                                        DataGridView1.Item(2, 0).Value = ret2
                                    Else
                                        DataGridView1.Item(2, 0).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(2, 0).Value = ""
                                End If
                                If Not IsDBNull(oneTMN2(5)) Then
                                    If Not oneTMN2(5) = String.Empty Then
                                        ' Field 5 holds the chosen output format text, copied back
                                        ' as is.
                                        DataGridView1.Item(3, 0).Value = oneTMN2(5)
                                    Else
                                        DataGridView1.Item(3, 0).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(3, 0).Value = ""
                                End If
                            Case Is = "同一キー処理"
                                If Not IsDBNull(oneTMN2(4)) Then
                                    If Not oneTMN2(4) = String.Empty Then
                                        ret3 = oneTMN2(4)
                                        ret4 = ret3.PadLeft(4)
                                        ret5 = ret4 & ":"
                                        ret2 = ret5 & Form1.DataGridView1.Item(1, oneTMN2(4) - 1).Value
                                        DataGridView1.Item(2, 0).Value = ret2
                                    Else
                                        DataGridView1.Item(2, 0).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(2, 0).Value = ""
                                End If
                                ' Field 5 holds the chosen processing text, copied back as is.
                                If Not IsDBNull(oneTMN2(5)) Then
                                    If Not oneTMN2(5) = String.Empty Then
                                        DataGridView1.Item(3, 0).Value = oneTMN2(5)
                                    Else
                                        DataGridView1.Item(3, 0).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(3, 0).Value = ""
                                End If
                                If Not IsDBNull(oneTMN2(6)) Then
                                    If Not oneTMN2(6) = String.Empty Then
                                        ' The assigned value is stored with colons and shown with
                                        ' commas, so A:B appears as A,B.
                                        DataGridView1.Item(4, 0).Value = oneTMN2(6).Replace(":", ",")
                                    Else
                                        DataGridView1.Item(4, 0).Value = ""
                                    End If
                                Else
                                    DataGridView1.Item(4, 0).Value = ""
                                End If
                        End Select
                    Next
                End If
        End Select

    End Sub
End Class
