''' <summary>
''' Lets the user edit up to five condition rows for a pattern and stores them as comma-joined
''' strings in columns 13 to 17 of the first row of Form3's Ocnv_cva_tblDataGridView. On load, the
''' grid is rebuilt with five numbered rows and the comparison combo boxes are filled from Form3's
''' Ocnv_tblDataGridView. Stored conditions are split back into cells when Form5.CheckBox1 is
''' checked and column 12 matches Form14.TextBox1. Column 6 of each row holds an edit flag "1",
''' which CellValidating sets on change and Button3 uses to choose the rows to check and save.
''' Button3 either shows one message per error code or writes the rows back and closes; Button4
''' deletes the current row and renumbers; Button2 closes without writing.
''' </summary>
Public Class Form16
    Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The pattern fields are copied from Form3, and the ID is written back to column 0 of the
        ' record on save.
        Patern_idTextBox.Text = Form3.Patern_idTextBox.Text         'パターンＩＤテキスト
        Patern_nameTextBox.Text = Form3.Patern_nameTextBox.Text     'パターン名テキスト
        Patern_expTextBox.Text = Form3.Patern_expTextBox.Text       'パターン説明テキスト

        Dim voyome_str As String = ""       '比較項目Ｂ(DBMSデータ型)

        Dim setting_kalume_str As String = ""       '比較項目Ｂ(項目名)
        Dim setting_kalume_no As String = ""        '比較項目Ｂ(項目名ＮＯ)
        Dim setting_kalume_no_ As String = ""       '比較項目Ｂ(項目名ＮＯサブ)
        Dim setting_kalume_dbms_type As String = "" '比較項目Ｂ(項目名ＮＯサブ）
        Dim set_koumoku_m As String = ""            '比較項目Ｂ (比較項目Ｂコンボボックス設定用変数）

        Dim allrow_tugo_columns As String = "" '条件行連結

        Dim old_columns As String = ""    'トランス後の項目名連結

        Dim tugo_result() As String                 '条件行結合
        Dim set_i As Integer                        '結合リスト用ループ変数
        Dim seti As Integer                         '一般ループ変数
        Dim setj As Integer                         '一般ループ変数
        Dim setk As Integer                         '一般ループ変数

        Dim patern_setgrid_s As Integer             '登録されているパターンリストグリッドビュー行数
        Dim kome_s As Integer                       'ソース項目グリッドビュー行数
        Dim campaign_s As Integer                   'CAMPAIGNマスタグリッドビュー行数

        allrow_tugo_columns = ""

        'ＤＢの読み込み

        campaign_s = Form3.Ocnv_cva_tblDataGridView.RowCount

        Dim delim As Char()

        ' Starts as a single blank element and is replaced by the Split result for each stored
        ' condition.
        tugo_result = {" "}

        delim = {","}

        ' Removing index 0 once per counted row empties the grid, because each removal shifts the
        ' remaining rows up; setj stays 0 for the whole loop.
        patern_setgrid_s = DataGridView1.RowCount

        setj = 0

        For set_i = 0 To patern_setgrid_s - 1
            DataGridView1.Rows.RemoveAt(setj) '条件行エリア初期化
        Next


        kome_s = Form3.Ocnv_tblDataGridView.RowCount

        Column1.Items.Clear() '比較項目１コンボボックス行初期化
        Column3.Items.Clear() '比較項目２コンボボックス行初期化
        ' The blank first entry lets the second comparison item be left empty, which Button3
        ' requires when manual input is used.
        Column3.Items.Add("") '比較項目２コンボボックス空行初期化

        ' The last row of Form3.Ocnv_tblDataGridView is not read, so only RowCount - 1 items are
        ' listed; with a RowCount of 0 or 1 the loop does not run.
        For seti = 0 To kome_s - 2

            setting_kalume_no = Form3.Ocnv_tblDataGridView.Item(0, seti).Value       '比較項目Ｂ項目名ＮＯ
            ' The number is padded on the left to four characters and joined to the name with a
            ' colon, e.g. 7 and NAME give "   7:NAME"; both comparison columns get the same list.
            setting_kalume_no_ = setting_kalume_no.PadLeft(4)                                           '比較項目Ｂ項目名ＮＯサブ
            setting_kalume_dbms_type = setting_kalume_no_ & ":" '比較項目Ｂデータ型サブ
            set_koumoku_m = setting_kalume_dbms_type & Form3.Ocnv_tblDataGridView.Item(1, seti).Value '比較項目Ｂコンボボックス設定用変数

            Column1.Items.Add(set_koumoku_m)    'コンボボックスに追加
            Column3.Items.Add(set_koumoku_m)

        Next

        Column2.Items.Clear()            '演算子コンボボックス行初期化

        ' Button3 compares column 2 with the literal "Like", so the text of that entry must stay
        ' as written.
        Column2.Items.Add("＝")
        Column2.Items.Add("≠")
        Column2.Items.Add("＜")
        Column2.Items.Add("≦")
        Column2.Items.Add("＞")
        Column2.Items.Add("≧")
        Column2.Items.Add("Like")

        ' Exactly five rows are built, with serials 1 to 5 in column 0 and an empty edit flag, so
        ' an untouched row is skipped on save.
        For setj = 0 To 4

            DataGridView1.Rows.Add()             '行追加
            DataGridView1.Item(0, setj).Value = setj + 1 'シリアルＮＯ
            DataGridView1.Item(6, setj).Value = "" 'EDIT

        Next

        '登録パターンリストの内容を条件行に表示

        If Form5.CheckBox1.Checked = True Then
            If campaign_s > 0 Then
                If IsDBNull(Form3.Ocnv_cva_tblDataGridView.Item(12, 0).Value) = False Then '変換先条件クラスの中にデータがあるならば
                    ' Form14.TextBox1 must hold integer text here, or CType raises an exception.
                    If CType(Form14.TextBox1.Text, Integer) = Form3.Ocnv_cva_tblDataGridView.Item(12, 0).Value Then

                        ' Columns 13 to 17 of row 0 map to grid rows 0 to 4 (column minus 13); a
                        ' blank or DBNull column leaves its row empty.
                        For setj = 13 To 17
                            If IsDBNull(Form3.Ocnv_cva_tblDataGridView.Item(setj, 0).Value) = False Then  '条件行が空白でない時
                                If Form3.Ocnv_cva_tblDataGridView.Item(setj, 0).Value <> "" Then '条件行が空白でない時

                                    allrow_tugo_columns = Form3.Ocnv_cva_tblDataGridView.Item(setj, 0).Value
                                    ' Each stored value holds five comma-separated fields in the
                                    ' order Button3 writes them: item 1, operator, item 2, manual
                                    ' input and the AND flag. For example, "   1:A,＝,,10,True"
                                    ' fills cells 1 to 4 and ticks column 5.
                                    tugo_result = allrow_tugo_columns.Split(delim)

                                    DataGridView1.Item(1, setj - 13).Value = tugo_result(0)
                                    DataGridView1.Item(2, setj - 13).Value = tugo_result(1)
                                    DataGridView1.Item(3, setj - 13).Value = tugo_result(2)
                                    DataGridView1.Item(4, setj - 13).Value = tugo_result(3)
                                    ' The AND checkbox is restored by comparing with the text
                                    ' "True", which is what a Boolean becomes when Button3
                                    ' concatenates it.
                                    If tugo_result(4) = "True" Then
                                        DataGridView1.Item(5, setj - 13).Value = True
                                    Else
                                        DataGridView1.Item(5, setj - 13).Value = False
                                    End If
                                    ' Loaded rows are marked as edited, so they are validated and
                                    ' saved again even if the user leaves them untouched.
                                    DataGridView1.Item(6, setj - 13).Value = "1" 'edit


                                End If
                            End If
                        Next
                    End If
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Checks rows 0 to 4 in order and stops at the first error, leaving an error code in set_save
    ''' and seti at that row; an empty code means every flagged row passed and the rows are written
    ''' to Form3.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim set_save As String = ""
        Dim seti As Integer
        Dim sum_i As Integer = 0
        Dim fffck As Integer = 0
        Dim fk As Integer = 0
        Dim setj As Integer = 0

        seti = 0

        Do Until seti > 4

            ' Only rows whose edit flag is "1" are checked and counted in sum_i; unflagged rows
            ' are skipped.
            If DataGridView1.Item(6, seti).Value = "1" Then

                sum_i = sum_i + 1

                ' A flagged row after an unflagged one gives code 7, so the flagged rows must form
                ' an unbroken run from row 0; e.g. flags on rows 0 and 2 stop the check at row 2.
                If seti <> 0 Then '０行目ですか
                    If DataGridView1.Item(6, seti - 1).Value <> "1" Then '１つ前の行はチェックされていますか
                        set_save = "7" '１つ前の行はチェックされていません
                        Exit Do
                    End If
                End If

                ' Item 1 and the operator are required: DBNull or an empty string gives code 1 or
                ' code 2.
                If IsDBNull(DataGridView1.Item(1, seti).Value) = True Then '比較項目Ｂコンボボックスにデータが無い
                    set_save = "1"
                    Exit Do
                Else '比較項目Ｂコンボボックスにデータが有る
                    If DataGridView1.Item(1, seti).Value = "" Then
                        set_save = "1"
                        Exit Do
                    End If
                End If

                If IsDBNull(DataGridView1.Item(2, seti).Value) = True Then '演算子コンボボックスにデータが無い
                    set_save = "2"
                    Exit Do
                Else    '演算子コンボボックスにデータが有る
                    If DataGridView1.Item(2, seti).Value = "" Then
                        set_save = "2"
                        Exit Do
                    End If
                End If


                ' Item 2 and manual input are exclusive. With item 2 empty, manual input is
                ' required (3) and, for Like, it must contain "*" (4). With item 2 chosen, Like is
                ' refused (5) and any manual input gives code 3.
                If IsDBNull(DataGridView1.Item(3, seti).Value) = True Then '比較項目Ｂコンボボックスにデータが無い

                    If IsDBNull(DataGridView1.Item(4, seti).Value) = True Then '手入力にデータが無い
                        set_save = "3"
                        Exit Do
                    Else    '手入力にデータが有る

                        If DataGridView1.Item(4, seti).Value = "" Then
                            set_save = "3"
                            Exit Do
                        End If

                        If DataGridView1.Item(2, seti).Value = "Like" And DataGridView1.Item(4, seti).Value.Contains("*") = False Then   '演算子がLikeの時手入力テキストの中に＊が無ければアウト
                            set_save = "4"
                            Exit Do
                        End If

                    End If
                Else    '比較項目Ｂコンボボックスにデータが有る
                    ' An empty string is treated the same as DBNull, so the checks repeat those of
                    ' the branch above.
                    If DataGridView1.Item(3, seti).Value = "" Then '比較項目Ｂコンボボックスにデータが無い

                        If IsDBNull(DataGridView1.Item(4, seti).Value) = True Then '手入力にデータが無い
                            set_save = "3"
                            Exit Do
                        Else    '手入力にデータが有る

                            If DataGridView1.Item(4, seti).Value = "" Then
                                set_save = "3"
                                Exit Do
                            End If

                            If DataGridView1.Item(2, seti).Value = "Like" And DataGridView1.Item(4, seti).Value.Contains("*") = False Then   '演算子がLikeの時手入力テキストの中に＊が無ければアウト
                                set_save = "4"
                                Exit Do
                            End If

                        End If

                    Else    '比較項目Ｂコンボボックスにデータが有る

                        If DataGridView1.Item(2, seti).Value = "Like" Then    '比較項目Ｂコンボボックスにデータが有って、演算子Likeの時
                            set_save = "5"
                            Exit Do
                        Else    '比較項目Ｂコンボボックスにデータが有って、演算子サポート内の時,手入力にデータが有る

                            ' Here a non-empty manual value next to a chosen item 2 is reported
                            ' with the same code 3 message.
                            If IsDBNull(DataGridView1.Item(4, seti).Value) = False Then '手入力にデータが有る
                                If DataGridView1.Item(4, seti).Value <> "" Then
                                    set_save = "3"
                                    Exit Do
                                End If
                            End If

                        End If
                    End If
                End If

            End If

            ' seti advances only when a row passes, so after Exit Do it still points at the
            ' failing row used by the Select below.
            seti = seti + 1

        Loop

        ' These checks run only if no row failed: no flagged rows gives code 8, otherwise the AND
        ' of the last flagged row must be off (6).
        If set_save = "" Then
            If sum_i = 0 Then
                set_save = "8"
            Else
                ' Flagged rows start at row 0 without gaps, so sum_i - 1 is the last flagged row;
                ' e.g. with rows 0 to 2 flagged, sum_i is 3 and row 2 is checked.
                If IsDBNull(DataGridView1.Item(5, sum_i - 1).Value) = False Then '最終行のＡＮＤ
                    If DataGridView1.Item(5, sum_i - 1).Value = True Then '最終行のＡＮＤ
                        set_save = "6"
                    End If
                End If
            End If
        End If

        ' Each code shows one message and moves the current cell to column 0 of the offending row;
        ' code 6 uses the last flagged row, code 7 the unflagged row before the failing one, and
        ' code 8 uses row 0.
        Select Case set_save

            Case "1"
                MessageBox.Show("比較項目１は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(seti).Cells(0)

            Case "2"
                MessageBox.Show("演算子は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(seti).Cells(0)

            Case "3"
                MessageBox.Show("比較項目２未選択時、手入力は、必須入力です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(seti).Cells(0)

            Case "4"
                MessageBox.Show("Like演算子で使用できるのは*だけです")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(seti).Cells(0)

            Case "5"
                MessageBox.Show("演算子が Likeのとき、選択出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(seti).Cells(0)

            Case "6"
                MessageBox.Show("最終行のＡＮＤは選択出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(sum_i - 1).Cells(0)

            Case "7"
                MessageBox.Show("行間に空白行は許されません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(seti - 1).Cells(0)

            Case "8"
                MessageBox.Show("削除条件が登録されていません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)

            Case ""

                fffck = Form3.Ocnv_cva_tblDataGridView.RowCount

                ' No rows in Form3's grid means there is no record yet, so one is created and
                ' every column from 1 to 49 is initialised.
                If fffck = 0 Then   '新規再変換対象クラス

                    ' The row is added through the binding source; the count columns 1, 12, 18 and
                    ' 29 get 0 and all the other columns get an empty string.
                    Form3.Ocnv_cva_tblBindingSource.AddNew()        '行追加

                    Form3.Ocnv_cva_tblDataGridView.Item(1, 0).Value = 0       '順序
                    Form3.Ocnv_cva_tblDataGridView.Item(12, 0).Value = 0      '変換条件マスタ
                    Form3.Ocnv_cva_tblDataGridView.Item(18, 0).Value = 0      'ＣＶ後削除条件数
                    Form3.Ocnv_cva_tblDataGridView.Item(29, 0).Value = 0      '後処理数

                    For setj = 2 To 11 '前処理
                        Form3.Ocnv_cva_tblDataGridView.Item(setj, 0).Value = ""
                    Next

                    For setj = 13 To 17 'ＣＶ後削除条件
                        Form3.Ocnv_cva_tblDataGridView.Item(setj, 0).Value = ""
                    Next

                    For setj = 19 To 28 '後処理
                        Form3.Ocnv_cva_tblDataGridView.Item(setj, 0).Value = ""
                    Next

                    For setj = 30 To 49 '後処理
                        Form3.Ocnv_cva_tblDataGridView.Item(setj, 0).Value = ""
                    Next

                Else

                    ' For an existing record only the condition columns 13 to 17 are cleared, so
                    ' conditions from rows removed here do not remain while the other columns are
                    ' kept.
                    For setj = 13 To 17 'ＣＶ後削除条件
                        Form3.Ocnv_cva_tblDataGridView.Item(setj, 0).Value = ""
                    Next

                End If

                Form3.Ocnv_cva_tblDataGridView.Item(0, 0).Value = Patern_idTextBox.Text '変換パターンＩＤ

                ' Column 12 is overwritten only when Form14.TextBox1 is "1" to "4"; any other text
                ' keeps the value already there, which is 0 for a new row.
                If Form14.TextBox1.Text = "1" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(12, 0).Value = 1             '変換条件マスタ
                End If
                If Form14.TextBox1.Text = "2" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(12, 0).Value = 2             '変換条件マスタ
                End If
                If Form14.TextBox1.Text = "3" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(12, 0).Value = 3             '変換条件マスタ
                End If
                If Form14.TextBox1.Text = "4" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(12, 0).Value = 4             '変換条件マスタ
                End If

                ' fk packs the flagged rows into consecutive columns from 13. Since they are
                ' contiguous from row 0, row n goes to column 13 + n, the same mapping Load reads
                ' back.
                fk = 13

                For setj = 0 To 4

                    If DataGridView1.Item(6, setj).Value = "1" Then

                        ' The fields are joined with commas in the order Load splits them, and the
                        ' AND Boolean becomes "True" or "False".
                        Form3.Ocnv_cva_tblDataGridView.Item(fk, 0).Value = DataGridView1.Item(1, setj).Value & "," & DataGridView1.Item(2, setj).Value & "," & DataGridView1.Item(3, setj).Value & "," & DataGridView1.Item(4, setj).Value & "," & DataGridView1.Item(5, setj).Value '条件行
                        fk = fk + 1

                    End If

                Next

                ' The form closes only on success; a failed check keeps it open with the cell
                ' focused.
                Me.Close()

        End Select


    End Sub

    ''' <summary>
    ''' Deletes the current row and appends an empty, unflagged row at the end, so the row count
    ''' does not change.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim seti As Integer = DataGridView1.Item(0, DataGridView1.CurrentCell.RowIndex).Value        '操作列のシリアル行ＮＯを取得
        DataGridView1.Rows.RemoveAt(DataGridView1.CurrentCell.RowIndex) '操作列を削除
        DataGridView1.Rows.Add() '最終行追加
        DataGridView1.Item(6, DataGridView1.RowCount - 1).Value = "" 'EDIT
        seti = 0
        ' Serials for rows 0 to 4 are rewritten to follow display order; e.g. deleting row 2 moves
        ' old serials 4 and 5 up to 3 and 4, and the new row gets 5.
        Do Until seti > 4
            DataGridView1.Item(0, seti).Value = seti + 1 'シリアルＮＯ初期化
            seti = seti + 1
        Loop

    End Sub

    ''' <summary>
    ''' Compares the value being committed (FormattedValue) with the stored Value of the cell and
    ''' sets the edit flag of the row when they differ. The flag is never cleared here, so a changed
    ''' row stays flagged even if its old value is restored. Edits in columns 0 and 6 do not set it.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating

        Dim katt_ord As String = e.FormattedValue.ToString '再変換前の内容を保存
        Dim crr_col As Integer = e.ColumnIndex '操作列を保存
        Select Case crr_col
            Case "1" '比較項目Ｂ
                If DataGridView1.Item(1, e.RowIndex).Value <> katt_ord Then
                    DataGridView1.Item(6, e.RowIndex).Value = "1" 'EDIT
                End If
            Case "2" '演算子
                If DataGridView1.Item(2, e.RowIndex).Value <> katt_ord Then
                    DataGridView1.Item(6, e.RowIndex).Value = "1" 'EDIT
                End If
            Case "3" '比較項目Ｂ
                If DataGridView1.Item(3, e.RowIndex).Value <> katt_ord Then
                    DataGridView1.Item(6, e.RowIndex).Value = "1" 'EDIT
                End If
            Case "4" '手入力
                If DataGridView1.Item(4, e.RowIndex).Value <> katt_ord Then
                    DataGridView1.Item(6, e.RowIndex).Value = "1" 'EDIT
                End If
            Case "5" ' AND
                ' For the AND checkbox both sides are compared as formatted strings, because the
                ' stored Value is a Boolean.
                If DataGridView1.Item(5, e.RowIndex).FormattedValue.ToString <> katt_ord Then
                    DataGridView1.Item(6, e.RowIndex).Value = "1" 'EDIT
                End If
        End Select


    End Sub

    ''' <summary>
    ''' Closes without writing to Form3, so any edited rows are discarded.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
