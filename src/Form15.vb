''' <summary>
''' Lets the user mark which conversion items are sort keys, with an order flag and a priority from
''' 1 to 10, and stores the result in row 0 of Form3.Ocnv_cva_tblDataGridView. Form15_Load copies
''' the item list from Form3.Ocnv_tblDataGridView. When Form5.CheckBox1 is checked and the stored
''' type matches Form14.TextBox1, it also restores earlier choices by parsing the comma strings in
''' columns 2 to 11 of that row. CellValidating checks each cell as it is left. Button3_Click
''' repeats the checks over the whole grid and then writes every sort-key row back in the
''' "nnnn:name,key,order,priority" layout that the load step reads, while Button2_Click closes
''' without writing anything.
''' </summary>
Public Class Form15

    '****************************************************************************
    'フォームロード処理
    '****************************************************************************
    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Icount As Integer
        Dim Irecords As Integer
        Dim Ctmp As String
        Dim Cget() As String
        Dim Sep As String = ","
        Dim sep_format() As Char
        Dim Cget_month As String

        'ﾃﾞｰﾀｸﾞﾘｯﾄﾋﾞｭｰの行数を取得する
        Dim Irows_out As Integer
        Dim Irows_cva As Integer
        Dim Iselrow As Integer
        Dim i_colmnas As Integer

        'フォーム３のパターンＩＤ、パターン名、パターン数式を当フォームに設定する
        Patern_idTextBox.Text = Form3.Patern_idTextBox.Text
        Patern_nameTextBox.Text = Form3.Patern_nameTextBox.Text
        Patern_expTextBox.Text = Form3.Patern_expTextBox.Text

        '画面に表示されているﾃﾞｰﾀの行数を取得する(Form3で使用している変換ＯＵＴのデータグリッドビューの行数を取得)
        Irows_out = Form3.Ocnv_tblDataGridView.RowCount
        '画面に表示されているﾃﾞｰﾀの行数を取得する(Form3で使用している変換ＣＶＡのデータグリッドビューの行数を取得)
        Irows_cva = Form3.Ocnv_cva_tblDataGridView.RowCount


        '変換ファイル設定後項目にパターン数式をセットする
        Ctmp = ""
        ' Split takes a Char array, and the comma is the only separator used.
        sep_format = Sep.ToCharArray

        '明細行を消去(最初は行がないため、エラーチェック)
        Iselrow = 0

        Cget = New String() {" "}

        ' Each pass removes the row at index 0, and the loop runs once per row counted before
        ' deletion, so the grid ends up empty whatever its starting size.
        Icount = DataGridView1.RowCount
        i_colmnas = 0
        For Irecords = 0 To Icount - 1
            DataGridView1.Rows.RemoveAt(i_colmnas)
        Next

        '変換元ファイル：アイテム最大数２７個分
        For Irecords = 0 To Irows_out - 2
            'データグリッド１に１行追加
            DataGridView1.Rows.Add()
            ' The loop stops at Irows_out - 2, so the last row of Form3's grid is not copied.
            ' Because the grid was emptied first, each new row's index equals Irecords, and it
            ' receives the item number (column 0) and item name (column 1).
            DataGridView1.Item(0, Irecords).Value = Form3.Ocnv_tblDataGridView.Item(0, Irecords).Value
            DataGridView1.Item(1, Irecords).Value = Form3.Ocnv_tblDataGridView.Item(1, Irecords).Value
        Next

        ' Saved choices are restored only when Form5.CheckBox1 is checked, Form3's cva grid has a
        ' row, and its column 1 is not null and equals the number in Form14.TextBox1, which must
        ' hold an integer for CInt.
        If Form5.CheckBox1.Checked = True Then
            'パターンＤＢに登録されているパターンＩＤがあり、パターンＤＢ項目[Idisptype]が1の時
            If Irows_cva > 0 Then
                'パターンＤＢに登録されているパターン数式内にオプションがある時
                If Not IsDBNull(Form3.Ocnv_cva_tblDataGridView.Item(1, 0).Value) Then
                    '－－オプション数分ループ－－
                    If CInt(Form14.TextBox1.Text) = Form3.Ocnv_cva_tblDataGridView.Item(1, 0).Value Then
                        ' Columns 2 to 11 of row 0 hold up to ten saved sort-key strings, one per
                        ' column, in the layout Button3_Click writes; DBNull or empty columns are
                        ' skipped.
                        For Irecords = 2 To 11
                            If Not IsDBNull(Form3.Ocnv_cva_tblDataGridView.Item(Irecords, 0).Value) Then

                                If Form3.Ocnv_cva_tblDataGridView.Item(Irecords, 0).Value <> "" Then

                                    Ctmp = Form3.Ocnv_cva_tblDataGridView.Item(Irecords, 0).Value

                                    Cget = Ctmp.Split(sep_format)

                                    ' The first field starts with the item number left-padded to
                                    ' four characters. For example, "   3:Price,True,False,2"
                                    ' gives "   3", which is trimmed to 3, so its settings go to
                                    ' grid row 2.
                                    Cget_month = Cget(0).Substring(0, 4)

                                    Iselrow = CInt(Trim(Cget_month)) - 1
                                    ' The last three fields are counted from the end, so an item
                                    ' name containing commas does not shift them: the key flag
                                    ' goes to column 2, the order flag to column 3 and the
                                    ' priority to column 4.
                                    DataGridView1.Item(2, Iselrow).Value = Cget(Cget.Length - 3)
                                    ' Column 3 gets the stored text only when it reads "True"; any
                                    ' other value becomes Boolean False.
                                    If Cget(Cget.Length - 2) = "True" Then
                                        DataGridView1.Item(3, Iselrow).Value = Cget(Cget.Length - 2)
                                    Else
                                        DataGridView1.Item(3, Iselrow).Value = False
                                    End If
                                    DataGridView1.Item(4, Iselrow).Value = Cget(Cget.Length - 1)

                                End If

                            End If
                        Next
                    End If
                    '－－オプション数分ループ終了－－
                End If
            End If
        End If

        'ソート順位コンボボックスの設定
        PriorityorderDataGridViewTextBoxColumn.Items.Clear()
        ' The priority drop-down offers a blank entry plus 1 to 10, which matches the ten-key
        ' limit that Button3_Click enforces.
        PriorityorderDataGridViewTextBoxColumn.Items.Add("")
        PriorityorderDataGridViewTextBoxColumn.Items.Add("1")
        PriorityorderDataGridViewTextBoxColumn.Items.Add("2")
        PriorityorderDataGridViewTextBoxColumn.Items.Add("3")
        PriorityorderDataGridViewTextBoxColumn.Items.Add("4")
        PriorityorderDataGridViewTextBoxColumn.Items.Add("5")
        PriorityorderDataGridViewTextBoxColumn.Items.Add("6")
        PriorityorderDataGridViewTextBoxColumn.Items.Add("7")
        PriorityorderDataGridViewTextBoxColumn.Items.Add("8")
        PriorityorderDataGridViewTextBoxColumn.Items.Add("9")
        PriorityorderDataGridViewTextBoxColumn.Items.Add("10")


    End Sub

    '****************************************************************************
    'CellValidatingﾊﾝﾄﾞﾗ
    '****************************************************************************
    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) _
        Handles DataGridView1.CellValidating

        Dim Nvalue As String
        Dim Irow_index As Integer
        Dim Icol_index As Integer

        ' FormattedValue is the text being committed, so the checks below test the new input
        ' rather than the cell's current Value.
        Nvalue = e.FormattedValue.ToString()

        Icol_index = e.ColumnIndex
        Irow_index = e.RowIndex

        'DataGridViewの座標を調べ、パターン数式を設定する項目を抽出する

        Select Case e.ColumnIndex

            Case 0

            Case 1
                'セルの入力チェック
                'キャンセルが押された場合には、チェックを行わない
                If Me.ActiveControl.CausesValidation = True Then
                    If IsDBNull(Nvalue) Then   'ﾃﾞｰﾀがnullの場合
                        MessageBox.Show("アイテム名は、必須入力です")
                        e.Cancel = True
                    ElseIf Nvalue = "" Then    'データグリッドビューの値が初期値の場合
                        MessageBox.Show("アイテム名は、必須入力です")
                        e.Cancel = True
                    End If
                End If

            Case 2

            Case 3

                'セルの入力チェック
                'キャンセルが押された場合には、チェックを行わない
                If Me.ActiveControl.CausesValidation = True Then
                    ' Setting the order flag in column 3 to True is refused while the same row's
                    ' sort-key flag in column 2 is False; clearing the flag passes.
                    If DataGridView1.Item(2, Irow_index).Value = False And CBool(Nvalue) Then
                        'ｿｰﾄキーﾁｪｯｸなし（昇順／降順)かつ昇順順をセット
                        MessageBox.Show("ソートキーを選択時のみ選択可能です")
                        e.Cancel = True
                    End If
                End If

            Case 4

                'セルの入力チェック
                'キャンセルが押された場合には、チェックを行わない
                If Me.ActiveControl.CausesValidation = True Then
                    ' A sort-key row must have a priority, and any other row must leave the
                    ' priority blank. Setting e.Cancel keeps the user in the cell until the value
                    ' is corrected.
                    If DataGridView1.Item(2, Irow_index).Value = True Then
                        'ｿｰﾄキーﾁｪｯｸあり（ソート順）
                        If IsDBNull(Nvalue) Then   'ﾃﾞｰﾀがnullの場合
                            MessageBox.Show("ソートキーの場合、必須選択です")
                            e.Cancel = True
                        ElseIf Nvalue = "" Then    'データグリッドビューの値が初期値の場合
                            MessageBox.Show("ソートキーの場合、必須選択です")
                            e.Cancel = True
                        End If

                    Else
                        '登録値があり、ソート順序の値がある場合
                        If IsDBNull(Nvalue) = False Then   'ﾃﾞｰﾀがnullでない場合
                            If Nvalue <> "" Then          'データグリッドビューの値がない以外の場合
                                MessageBox.Show("ソートキーを選択時のみ選択可能です")
                                e.Cancel = True
                            End If
                        End If

                    End If
                End If

            Case 5

        End Select

    End Sub


    '****************************************************************************
    'ＯＫボタンクリックﾊﾝﾄﾞﾗ
    '****************************************************************************
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim i_cnt As Integer
        Dim i_sort_keys_cnt As Integer
        Dim C_bed_flg As String
        Dim i As Integer
        Dim i_return_err_row As Integer
        Dim i_arr_cnt As Integer
        Dim Irecords As Integer
        Dim Ilines As Integer
        Dim Cget_month As String
        Dim temp_str As String
        Dim item_name_num As String
        Dim Ctmp As String
        Dim ojbExp As String


        'ソートキーチェック
        C_bed_flg = ""
        i_sort_keys_cnt = 0
        i_return_err_row = 0
        i_arr_cnt = 0

        '項目数分ループ
        Irecords = DataGridView1.RowCount
        For i = 0 To Irecords - 1

            ' Column 2's background is reset before each row is checked, so red marks left by an
            ' earlier too-many-keys failure are cleared.
            DataGridView1.Rows(i).Cells(2).Style.BackColor = Color.White

            ' This pass counts sort keys and stops at the first bad row, recording its index. Code
            ' 1 means a sort key has no priority, code 5 means the order flag is set without a
            ' sort key, and code 6 means a priority is set without a sort key.
            If DataGridView1.Item(2, i).Value = True Then
                '登録時にソートキーがある場合
                i_sort_keys_cnt = i_sort_keys_cnt + 1
                If IsDBNull(DataGridView1.Item(4, i).Value) = False Then
                    If DataGridView1.Item(4, i).Value = "" Then
                        C_bed_flg = "1"
                        i_return_err_row = i
                        Exit For
                    End If
                Else
                    C_bed_flg = "1"
                    i_return_err_row = i
                    Exit For
                End If
            Else
                If IsDBNull(DataGridView1.Item(3, i).Value) = False Then
                    If DataGridView1.Item(3, i).Value = True Then
                        '登録時にソートキーはないが昇順・降順がある場合
                        C_bed_flg = "5"
                        i_return_err_row = i
                        Exit For
                    End If
                End If
                If IsDBNull(DataGridView1.Item(4, i).Value) = False Then
                    If DataGridView1.Item(4, i).Value <> "" Then
                        '登録時にソートキーはないがソート順列がある場合
                        C_bed_flg = "6"
                        i_return_err_row = i
                        Exit For
                    End If
                End If
                '登録時にソートキーがない場合
            End If
        Next


        If C_bed_flg = "" Then
            ' More than ten keys gives code 2 and paints every key cell red. The first key's index
            ' is stored plus one so that 0 means "not set", and the one is subtracted again when
            ' focusing. Zero keys gives code 7.
            If i_sort_keys_cnt > 10 Then
                'ソートキー１１個以上登録
                C_bed_flg = "2"
                For i = 0 To Irecords - 1
                    If DataGridView1.Item(2, i).Value = True Then
                        DataGridView1.Rows(i).Cells(2).Style.BackColor = Color.Red

                        If i_return_err_row = 0 Then
                            i_return_err_row = i + 1
                        End If
                    End If
                Next
            ElseIf i_sort_keys_cnt = 0 Then
                'ソートキー０個の場合
                C_bed_flg = "7"

            End If
        End If

        If C_bed_flg = "" Then
            ' At this point every sort-key row has a priority and no other row has one, so exactly
            ' i_sort_keys_cnt entries fill the two arrays.
            If i_sort_keys_cnt <> 0 Then
                '順位のチェック
                Dim sort_key() As Integer
                Dim sort_seq() As Integer
                Dim sort_key_priorityorder As Integer

                ReDim sort_key(i_sort_keys_cnt - 1)
                ReDim sort_seq(i_sort_keys_cnt - 1)

                sort_key_priorityorder = 0
                For i = 0 To Irecords - 1
                    If IsDBNull(DataGridView1.Item(4, i).Value) = False Then
                        If DataGridView1.Item(4, i).Value <> "" Then
                            '項目フラグ
                            sort_key(sort_key_priorityorder) = DataGridView1.Item(4, i).Value
                            sort_seq(sort_key_priorityorder) = i
                            sort_key_priorityorder = sort_key_priorityorder + 1
                        End If

                    End If

                Next

                ' Array.Sort reorders sort_seq together with sort_key, so each priority stays
                ' paired with its row.
                Array.Sort(sort_key, sort_seq)

                For i = 0 To i_sort_keys_cnt - 1
                    ' After sorting, the priorities must read exactly 1, 2, ..., n. Priorities
                    ' 2,1,3 sort to 1,2,3 and pass. For 1,1,3 the second entry is 1 instead of 2,
                    ' which gives code 3 and points at that entry's row.
                    If sort_key(i) <> i + 1 Then
                        C_bed_flg = "3"
                        If i_return_err_row = 0 Then
                            i_return_err_row = sort_seq(i)
                        End If
                    End If
                Next

            End If
        End If

        ' Each error code shows its message and moves the current cell to the offending row and
        ' column. Code 7 has no row, so focus goes to Button2 instead.
        Select Case C_bed_flg
            Case "1"
                MessageBox.Show("ソートキーの場合、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(i_return_err_row).Cells(4)

            Case "2"
                MessageBox.Show("ソートキーを選択出来るのは１０個迄です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(i_return_err_row - 1).Cells(2)

            Case "3"
                MessageBox.Show("ソート順位に不整合があります")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(i_return_err_row).Cells(4)

            Case "5"
                MessageBox.Show("ソートキーを選択時のみ選択可能です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(i_return_err_row).Cells(3)

            Case "6"
                MessageBox.Show("ソートキーを選択時のみ選択可能です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(i_return_err_row).Cells(4)

            Case "7"
                MessageBox.Show("ソートキーが選択されていません")
                Button2.Focus()

            Case ""
                'パターンＤＢ行数が0件かチェック
                i_cnt = Form3.Ocnv_cva_tblDataGridView.RowCount
                ' If no pattern row exists, one is added through the binding source and columns 1
                ' to 49 are initialised: 1, 12, 18 and 29 get 0, and the rest get empty strings.
                ' An existing row has only columns 2 to 11 cleared, so stale sort keys from
                ' earlier saves are not left behind.
                If i_cnt = 0 Then

                    'ＢＩＮＤＩＮＧＳＯＵＲＣＥの新しい行フラグをセットする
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

                    For i = 2 To 11
                        Form3.Ocnv_cva_tblDataGridView.Item(i, 0).Value = ""
                    Next

                End If

                Form3.Ocnv_cva_tblDataGridView.Item(0, 0).Value = Patern_idTextBox.Text

                ' Column 1 is set only when Form14.TextBox1 holds 1, 2, 3 or 4; any other text
                ' leaves the existing value, which is 0 for a new row.
                If Form14.TextBox1.Text = "1" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(1, 0).Value = 1
                End If
                If Form14.TextBox1.Text = "2" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(1, 0).Value = 2
                End If
                If Form14.TextBox1.Text = "3" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(1, 0).Value = 3
                End If
                If Form14.TextBox1.Text = "4" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(1, 0).Value = 4
                End If

                ' Sort-key rows are written in grid order, not priority order, into consecutive
                ' columns starting at 2. The ten-key limit keeps them within columns 2 to 11.
                i_cnt = 2
                For Ilines = 0 To Irecords - 1

                    If DataGridView1.Item(2, Ilines).Value = True Then

                        temp_str = ""
                        Cget_month = ""
                        ojbExp = ""

                        temp_str = DataGridView1.Item(0, Ilines).Value

                        ' The item number is left-padded to four characters so the load step can
                        ' read it back with Substring(0, 4). For example, item 3 named Price with
                        ' key True, order False and priority 2 becomes "   3:Price,True,False,2".
                        Cget_month = temp_str.PadLeft(4)

                        ojbExp = Cget_month + ":"
                        item_name_num = ojbExp & DataGridView1.Item(1, Ilines).Value
                        Form3.Ocnv_cva_tblDataGridView.Item(i_cnt, 0).Value = item_name_num + "," & DataGridView1.Item(2, Ilines).Value & "," & DataGridView1.Item(3, Ilines).Value & "," & DataGridView1.Item(4, Ilines).Value
                        i_cnt = i_cnt + 1
                    End If

                Next Ilines
                ' The form closes only after a successful write; after any error it stays open for
                ' correction.
                Me.Close()

        End Select

    End Sub

    '****************************************************************************
    'キャンセルボタンクリックﾊﾝﾄﾞﾗ
    '****************************************************************************
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes without touching Form3's grid, so the previously stored settings stay as they
        ' were.
        Me.Close()
    End Sub

End Class
