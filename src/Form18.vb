''' <summary>
''' Edits the condition rows (DataGridView1) and edit rows (DataGridView2) of one CVA pattern, ten
''' rows each, and stores them as comma-joined text in row 0 of Form3's Ocnv_cva_tblDataGridView,
''' columns 30–39 and 40–49. On load it fills the combo lists from Form3's Ocnv_tblDataGridView. It
''' restores saved rows only when Form5's checkbox is on and the stored pattern ID in column 29
''' equals Form14's TextBox1. Each grid has a flag column (6 in DataGridView1, 5 in DataGridView2)
''' that Load or the CellValidating handlers set to "1"; validation and saving look only at flagged
''' rows. Button3 checks both grids and either reports the first problem and focuses its row, or
''' writes the rows back and closes; Button4 and Button1 delete the current row and append a blank
''' one; Button2 closes without saving.
''' </summary>
Public Class Form18

    ''' <summary>
    ''' Rebuilds both grids from scratch on every load, so nothing left from an earlier opening of
    ''' the form survives: rows are removed, combo lists refilled, ten numbered rows added, and only
    ''' then are saved values parsed into them.
    ''' </summary>
    Private Sub Form18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '各コントロールに前画面で設定した値をセットする
        Patern_idTextBox.Text = Form3.Patern_idTextBox.Text
        Patern_nameTextBox.Text = Form3.Patern_nameTextBox.Text
        Patern_expTextBox.Text = Form3.Patern_expTextBox.Text

        'ﾛｰｶﾙ変数定義
        Dim CvaCdStr As String = ""         '比較項目ｺｰﾄﾞ文字列
        Dim CvaCdVal As String = ""         '比較項目ｺｰﾄﾞ
        Dim CvaCd As String = ""            '比較項目ｺｰﾄﾞ４桁
        Dim CvaNmNmStr As String = ""       '比較項目名文字列
        Dim CvaNmStr As String = ""         '比較項目名
        Dim I1 As Integer
        Dim I2 As Integer
        Dim I3 As Integer

        ' Zero means Form3 has no CVA row yet; in that case nothing is restored below.
        Dim CvaCount As Integer = Form3.Ocnv_cva_tblDataGridView.RowCount   'CVA設定の行数
        Dim CvaAfterData As String = ""                         'CVA(後)条件データ
        Dim SplitCondition() As String = {" "}                  '空白
        Dim SplitComma() As Char = {","c}                       'カンマ
        Dim ArrayCvaCondition() As String                       'CVA(後)条件配列

        ' Removing index 0 RowCount times empties the grid, because each removal shifts the
        ' remaining rows up; VB reads the loop bound once, before the first removal.
        For I1 = 0 To DataGridView1.RowCount - 1
            DataGridView1.Rows.RemoveAt(0)
        Next
        For I1 = 0 To DataGridView2.RowCount - 1
            DataGridView2.Rows.RemoveAt(0)
        Next

        'ｶﾗﾑ項目のクリア
        I3 = Form3.Ocnv_tblDataGridView.RowCount
        ' The comparison-item lists and calc-item lists are all rebuilt from the same source rows,
        ' so both grids offer identical item choices.
        Column1.Items.Clear()
        Column3.Items.Clear()
        DataGridViewComboBoxColumn1.Items.Clear()
        DataGridViewComboBoxColumn3.Items.Clear()
        ' Only the second-item lists get a leading blank entry, which is how the user leaves item
        ' 2 unselected and falls back to manual input; Button3 relies on that blank.
        Column3.Items.Add("")
        DataGridViewComboBoxColumn3.Items.Add("")
        '比較項目１ｺﾝﾎﾞ及び比較項目２ｺﾝﾎﾞ用データ設定
        For I1 = 0 To (I3 - 2)
            CvaCdVal = Form3.Ocnv_tblDataGridView.Item(0, I1).Value
            ' PadLeft(4) right-aligns the code in four characters, e.g. code "12" becomes "  12"
            ' and the entry "  12:Name"; longer codes are left as they are.
            CvaCd = CvaCdVal.PadLeft(4)
            CvaNmNmStr = CvaCd + ":"
            CvaNmStr = CvaNmNmStr & Form3.Ocnv_tblDataGridView.Item(1, I1).Value
            Column1.Items.Add(CvaNmStr)
            Column3.Items.Add(CvaNmStr)
            DataGridViewComboBoxColumn1.Items.Add(CvaNmStr)
            DataGridViewComboBoxColumn3.Items.Add(CvaNmStr)
        Next
        ' Condition operators: six comparisons plus Like; Button3 puts extra rules on Like (manual
        ' input must contain '*', and item 2 may not be chosen).
        Column2.Items.Clear()
        Column2.Items.Add("＝")
        Column2.Items.Add("≠")
        Column2.Items.Add("＜")
        Column2.Items.Add("≦")
        Column2.Items.Add("＞")
        Column2.Items.Add("≧")
        Column2.Items.Add("Like")
        ' Edit operators; Button3 applies no operator-specific rule to these.
        DataGridViewComboBoxColumn2.Items.Clear()
        DataGridViewComboBoxColumn2.Items.Add("＋")
        DataGridViewComboBoxColumn2.Items.Add("－")
        DataGridViewComboBoxColumn2.Items.Add("×")
        DataGridViewComboBoxColumn2.Items.Add("÷")
        DataGridViewComboBoxColumn2.Items.Add("＝")
        DataGridViewComboBoxColumn2.Items.Add("Ｃ＋")

        '行数追加
        For I1 = 0 To 9
            DataGridView1.Rows.Add()
            DataGridView1.Item(0, I1).Value = I1 + 1
            DataGridView1.Item(6, I1).Value = ""
        Next
        For I1 = 0 To 9
            DataGridView2.Rows.Add()
            DataGridView2.Item(0, I1).Value = I1 + 1
            DataGridView2.Item(5, I1).Value = ""
        Next

        ' Saved rows are restored only when all of these hold: Form5's checkbox is on, Form3 has a
        ' CVA row, its pattern ID in column 29 is not DBNull, and it equals Form14's TextBox1 as
        ' an integer; otherwise the grids stay blank.
        If (Form5.CheckBox1.Checked = True) Then 'ＣＶＡページ処理設定をする場合="ON"

            'ＣＶＡページ処理のＣＶＡパターンに紐付く編集条件設定の設定を繰り返す
            If CvaCount > 0 Then
                If Not IsDBNull(Form3.Ocnv_cva_tblDataGridView.Item(29, 0).Value) Then    'ＣＶＡパターンＩＤ
                    If CInt(Form14.TextBox1.Text) = Form3.Ocnv_cva_tblDataGridView.Item(29, 0).Value Then
                        '編集条件設定の設定
                        For I1 = 30 To 39
                            If Not IsDBNull(Form3.Ocnv_cva_tblDataGridView.Item(I1, 0).Value) Then    '編集条件設定

                                If Form3.Ocnv_cva_tblDataGridView.Item(I1, 0).Value <> "" Then          'ブランク以外の場合
                                    '編集条件設定をセット

                                    CvaAfterData = CStr(Form3.Ocnv_cva_tblDataGridView.Item(I1, 0).Value) '比較データ
                                    ' Stored format is "item1,operator,item2,manual,AND".
                                    ' Splitting into at most 4 parts keeps the last two fields
                                    ' together in part 3. That part is then split at its last
                                    ' comma, so the first three fields must hold no comma for the
                                    ' round trip to line up, while manual input may. Example: "
                                    ' 12:Name,＝,,ABC,True" gives "  12:Name", "＝", "" and
                                    ' "ABC,True", so the manual input is "ABC" and AND is checked.
                                    ArrayCvaCondition = CvaAfterData.Split(SplitComma, 4)
                                    DataGridView1.Item(1, I1 - 30).Value = ArrayCvaCondition(0)
                                    DataGridView1.Item(2, I1 - 30).Value = ArrayCvaCondition(1)
                                    DataGridView1.Item(3, I1 - 30).Value = ArrayCvaCondition(2)
                                    DataGridView1.Item(4, I1 - 30).Value = ArrayCvaCondition(3).Substring(0, ArrayCvaCondition(3).LastIndexOf(","c))
                                    ' The AND flag was saved as the text of the cell value, so
                                    ' only the exact text "True" restores a checked box; anything
                                    ' else restores unchecked.
                                    If ArrayCvaCondition(3).Substring(ArrayCvaCondition(3).LastIndexOf(","c) + 1) = "True" Then
                                        DataGridView1.Item(5, I1 - 30).Value = True
                                    Else
                                        DataGridView1.Item(5, I1 - 30).Value = False
                                    End If
                                    ' Marks the restored row as in use so validation and saving
                                    ' pick it up without the user touching it.
                                    DataGridView1.Item(6, I1 - 30).Value = "1"
                                End If
                            End If
                        Next
                        ' Edit rows are stored as "calc1,operator,calc2,manual"; the 4-part limit
                        ' leaves any further commas inside the manual input.
                        For I1 = 40 To 49
                            If Not IsDBNull(Form3.Ocnv_cva_tblDataGridView.Item(I1, 0).Value) Then    '編集設定

                                If Form3.Ocnv_cva_tblDataGridView.Item(I1, 0).Value <> "" Then          'ブランク以外の場合
                                    '編集設定をセット

                                    CvaAfterData = CStr(Form3.Ocnv_cva_tblDataGridView.Item(I1, 0).Value) '比較データ
                                    ArrayCvaCondition = CvaAfterData.Split(SplitComma, 4)
                                    DataGridView2.Item(1, I1 - 40).Value = ArrayCvaCondition(0)
                                    DataGridView2.Item(2, I1 - 40).Value = ArrayCvaCondition(1)
                                    DataGridView2.Item(3, I1 - 40).Value = ArrayCvaCondition(2)
                                    DataGridView2.Item(4, I1 - 40).Value = ArrayCvaCondition(3)
                                    ' Same in-use flag as the condition grid, held in column 5 of
                                    ' this grid.
                                    DataGridView2.Item(5, I1 - 40).Value = "1"
                                End If
                            End If
                        Next
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Validates both grids in a fixed order and keeps only the first problem found, as a code in
    ''' MsgStr; each later stage runs only while MsgStr is still empty. I1 is left at the row where
    ''' a loop exited, and the Select Case below uses it to move the current cell to the offending
    ''' row. With no problem, it writes the grids back into Form3 and closes the form.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'ワーク変数
        Dim MsgStr As String = ""           'ﾒｯｾｰｼﾞ文字列
        Dim I1, I2, I3 As Integer
        Dim Count1 As Integer = 0             '編集条件設定の最終行数
        Dim Count2 As Integer = 0             '編集設定の最終行数
        ' Number of used condition rows with AND checked; the count check below subtracts these
        ' rows.
        Dim KUMI As Integer = 0               'ＡＮＤの組
        Dim KYDO As Integer = 0               '編集条件設定の空白を除く行数
        Dim KSCT As Integer = 0               '編集設定の空白を除く行数
        Dim CountA As Integer = 0             'ＣＶＡデータグリッドビューのカウント

        '入力チェック
        '編集条件設定の入力チェック
        '１．存在チェック
        '　比較項目１、２は必須入力の為のチェック
        For I1 = 0 To 9
            ' Only rows flagged "1" are checked; an unflagged row counts as empty whatever its
            ' cells hold.
            If DataGridView1.Item(6, I1).Value = "1" Then
                Count1 = Count1 + 1                       '編集条件の設定有行数（空行除く）
                If Not IsDBNull(DataGridView1.Item(5, I1).Value) Then
                    If DataGridView1.Item(5, (I1)).Value = True Then
                        KUMI = KUMI + 1                   'ＡＮＤチェック数
                    End If
                End If
                ' Rejects a used row whose previous row is unused, which keeps used rows
                ' contiguous from row 0; the last-row AND check, the count check and the save loop
                ' rely on this. Example: rows 0 and 2 used gives code 7 at row 2, and focus goes
                ' to row 1.
                If I1 <> 0 Then '１行目じゃなければ、上行が空行の場合
                    If DataGridView1.Item(6, I1 - 1).Value <> "1" Then
                        MsgStr = "7"
                        Exit For
                    End If
                End If
                ' Comparison item 1 is required; DBNull and blank are both rejected.
                If IsDBNull(DataGridView1.Item(1, I1).Value) Then
                    MsgStr = "1"
                    Exit For
                Else
                    If DataGridView1.Item(1, I1).Value = "" Then
                        MsgStr = "1"
                        Exit For
                    End If
                End If
                If IsDBNull(DataGridView1.Item(2, I1).Value) Then
                    MsgStr = "2"
                    Exit For
                Else
                    If DataGridView1.Item(2, I1).Value = "" Then
                        MsgStr = "2"
                        Exit For
                    End If
                End If
                ' Item 2 versus manual input: when item 2 is DBNull or blank, manual input is
                ' required, and with Like it must contain '*'. When item 2 is chosen, Like is
                ' refused and manual input must be blank. So each row compares item 1 with exactly
                ' one of item 2 or a manual value.
                If IsDBNull(DataGridView1.Item(3, I1).Value) Then     '比較項目２は未選択可
                    If IsDBNull(DataGridView1.Item(4, I1).Value) Then '比較項目２が未選択時の手入力は必須
                        MsgStr = "3"
                        Exit For
                    Else
                        If DataGridView1.Item(4, I1).Value = "" Then
                            MsgStr = "3"
                            Exit For
                        Else
                            If DataGridView1.Item(2, I1).Value = "Like" And DataGridView1.Item(4, I1).Value.Contains("*") = False Then
                                MsgStr = "4"
                                Exit For
                            End If
                        End If
                    End If
                Else
                    If DataGridView1.Item(3, I1).Value = "" Then
                        If IsDBNull(DataGridView1.Item(4, I1).Value) Then '比較項目２が未選択時の手入力は必須
                            MsgStr = "3"
                            Exit For
                        Else
                            If DataGridView1.Item(4, I1).Value = "" Then
                                MsgStr = "3"
                                Exit For
                            Else
                                '演算子がLikeの時で、手入力に＊が含まれていない時
                                If DataGridView1.Item(2, I1).Value = "Like" And DataGridView1.Item(4, I1).Value.Contains("*") = False Then
                                    MsgStr = "4"            'Like演算子で使用できるのは*だけです
                                    Exit For
                                End If
                            End If
                        End If
                    Else
                        If DataGridView1.Item(2, I1).Value = "Like" Then    '比較項目２がある時Likeの時
                            MsgStr = "5"    '演算子が Likeのとき、選択出来ません
                            Exit For
                        Else
                            If Not IsDBNull(DataGridView1.Item(4, I1).Value) Then
                                If DataGridView1.Item(4, I1).Value <> "" Then
                                    MsgStr = "3"
                                    Exit For
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Next
        '２．最終行がＡＮＤか
        If MsgStr = "" Then
            ' Count1 = 0 means no condition row is used. Because used rows are contiguous, Count1
            ' - 1 is the index of the last used row, and its AND box must be off.
            If Count1 = 0 Then
                MsgStr = "8"                '編集条件の設定が登録されていません
            Else
                If Not IsDBNull(DataGridView1.Item(5, Count1 - 1).Value) Then
                    If DataGridView1.Item(5, Count1 - 1).Value = True Then
                        MsgStr = "6"            '最終行のＡＮＤは選択出来ません
                    End If
                End If
            End If
        End If

        '編集設定の入力チェック
        If MsgStr = "" Then
            '１．存在チェック
            '　計算項目１は必須、
            Count2 = 0
            ' The edit grid follows the same contiguity, required-field and item-2-versus-manual
            ' rules, using flag column 5, but has no Like rule. A manual value next to a chosen
            ' calc item 2 also gives code 11.
            For I1 = 0 To 9
                If DataGridView2.Item(5, I1).Value = "1" Then
                    Count2 = Count2 + 1
                    If I1 <> 0 Then '１行目じゃなければ、上行が空行の場合
                        If DataGridView2.Item(5, I1 - 1).Value <> "1" Then
                            MsgStr = "12"
                            Exit For
                        End If
                    End If
                    If IsDBNull(DataGridView2.Item(1, I1).Value) Then
                        MsgStr = "9"        '計算項目１は必須
                        Exit For
                    Else
                        If DataGridView2.Item(1, I1).Value = "" Then
                            MsgStr = "9"        '計算項目１は必須
                            Exit For
                        End If
                    End If
                    If IsDBNull(DataGridView2.Item(2, I1).Value) Then
                        MsgStr = "10"        '演算子は必須
                        Exit For
                    Else
                        If DataGridView2.Item(2, I1).Value = "" Then
                            MsgStr = "10"        '演算子は必須
                            Exit For
                        End If
                    End If
                    If IsDBNull(DataGridView2.Item(3, I1).Value) Then     '計算項目２は未選択可
                        If IsDBNull(DataGridView2.Item(4, I1).Value) Then '計算項目２がない時の手入力項目は必須
                            MsgStr = "11"        '計算項目２未選択時、手入力は、必須入力です
                            Exit For
                        Else
                            If DataGridView2.Item(4, I1).Value = "" Then
                                MsgStr = "11"        '計算項目２未選択時、手入力は、必須入力です
                                Exit For
                            End If
                        End If
                    Else
                        If DataGridView2.Item(3, I1).Value = "" Then
                            If IsDBNull(DataGridView2.Item(4, I1).Value) Then '計算項目２がない時の手入力項目は必須
                                MsgStr = "11"        '計算項目２未選択時、手入力は、必須入力です
                                Exit For
                            Else
                                If DataGridView2.Item(4, I1).Value = "" Then
                                    MsgStr = "11"        '計算項目２未選択時、手入力は、必須入力です
                                    Exit For
                                End If
                            End If
                        Else
                            If Not IsDBNull(DataGridView2.Item(4, I1).Value) Then '計算項目２が有る時の手入力項目はブランク
                                If DataGridView2.Item(4, I1).Value <> "" Then
                                    MsgStr = "11"        '計算項目２未選択時、手入力は、必須入力です
                                    Exit For
                                End If
                            End If
                        End If
                    End If
                End If
            Next

        End If

        '編集条件設定データ数と編集設定データ数の整合性
        If MsgStr = "" Then
            ' Code 13 when no edit row is used.
            If Count2 = 0 Then
                MsgStr = "13"        '編集内容が登録されていません
            Else
                ' AND-checked condition rows are not counted, so the number of used edit rows must
                ' equal the used condition rows minus the AND rows. Example: four used condition
                ' rows with AND on row 1 gives KYDO = 3, so exactly three edit rows are needed.
                ' When KUMI is 0 the same comparison is made directly against Count1.
                KYDO = Count1
                If KUMI > 0 Then
                    For I1 = 0 To Count1 - 1
                        If Not IsDBNull(DataGridView1.Item(5, I1).Value) Then '編集設定条件行のＡＮＤチェックＯＮ行を除く
                            If DataGridView1.Item(5, I1).Value = True Then
                                KYDO = KYDO - 1
                            End If
                        End If
                    Next
                    If Count2 <> KYDO Then
                        MsgStr = "14"        '編集条件の数と編集設定の数に相違が有ります
                    End If
                Else
                    If Count2 <> Count1 Then
                        MsgStr = "14"        '編集条件の数と編集設定の数に相違が有ります
                    End If
                End If
            End If
        End If

        'MsgStrの設定によりメッセージの表示
        Select Case MsgStr
            ' For codes raised inside the row loops, I1 still holds the index of the failing row,
            ' because Exit For leaves it there.
            Case "1"
                MessageBox.Show("比較項目１は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(I1).Cells(0)
            Case "2"
                MessageBox.Show("演算子は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(I1).Cells(0)
            Case "3"
                MessageBox.Show("比較項目２未選択時、手入力は、必須入力です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(I1).Cells(0)
            Case "4"
                MessageBox.Show("Like演算子で使用できるのは*だけです")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(I1).Cells(0)
            Case "5"
                MessageBox.Show("演算子が Likeのとき、選択出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(I1).Cells(0)
            Case "6"
                MessageBox.Show("最終行のＡＮＤは選択出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(Count1 - 1).Cells(0)
            ' Codes 7 and 12 are raised on the row below the gap, so I1 - 1 selects the empty row
            ' itself.
            Case "7"
                MessageBox.Show("行間に空白行は許されません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(I1 - 1).Cells(0)
            Case "8"
                MessageBox.Show("編集条件が登録されていません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
            Case "9"
                MessageBox.Show("計算項目１は、必須選択です")
                DataGridView2.Focus()
                DataGridView2.CurrentCell = DataGridView2.Rows(I1).Cells(0)
            Case "10"
                MessageBox.Show("演算子は、必須選択です")
                DataGridView2.Focus()
                DataGridView2.CurrentCell = DataGridView2.Rows(I1).Cells(0)
            Case "11"
                MessageBox.Show("計算項目２未選択時、手入力は、必須入力です")
                DataGridView2.Focus()
                DataGridView2.CurrentCell = DataGridView2.Rows(I1).Cells(0)
            Case "12"
                MessageBox.Show("行間に空白行は許されません")
                DataGridView2.Focus()
                DataGridView2.CurrentCell = DataGridView2.Rows(I1 - 1).Cells(0)
            Case "13"
                MessageBox.Show("編集内容が登録されていません")
                DataGridView2.Focus()
                DataGridView2.CurrentCell = DataGridView2.Rows(0).Cells(0)
            Case "14"
                MessageBox.Show("編集条件の数と編集設定の数に相違が有ります")
                DataGridView2.Focus()
                DataGridView2.CurrentCell = DataGridView2.Rows(0).Cells(0)
            Case ""
                '=================================
                'ＣＶＡページ処理のデータをセット
                '=================================
                CountA = Form3.Ocnv_cva_tblDataGridView.RowCount

                ' With no CVA row yet, one is added through Form3's binding source and addressed
                ' as row 0. Columns 1, 12, 18 and 29 start at 0 and the rest start as blank text.
                ' Otherwise only columns 30–49 are cleared, so rows the user has since emptied or
                ' deleted do not remain, and the other columns keep their values.
                If CountA = 0 Then
                    'ＣＶＡページ処理の初期設定（新規追加）
                    Form3.Ocnv_cva_tblBindingSource.AddNew()
                    Form3.Ocnv_cva_tblDataGridView.Item(1, 0).Value = 0
                    Form3.Ocnv_cva_tblDataGridView.Item(12, 0).Value = 0
                    Form3.Ocnv_cva_tblDataGridView.Item(18, 0).Value = 0
                    Form3.Ocnv_cva_tblDataGridView.Item(29, 0).Value = 0
                    For I1 = 2 To 11
                        Form3.Ocnv_cva_tblDataGridView.Item(I1, 0).Value = ""
                    Next
                    For I1 = 13 To 17
                        Form3.Ocnv_cva_tblDataGridView.Item(I1, 0).Value = ""
                    Next
                    For I1 = 19 To 28
                        Form3.Ocnv_cva_tblDataGridView.Item(I1, 0).Value = ""
                    Next
                    For I1 = 30 To 49
                        Form3.Ocnv_cva_tblDataGridView.Item(I1, 0).Value = ""
                    Next
                Else
                    '第2項目 編集条件設定　、第2項目 編集設定の前の初期設定（新規追加）
                    For I1 = 30 To 49
                        Form3.Ocnv_cva_tblDataGridView.Item(I1, 0).Value = ""
                    Next
                End If
                ' The pattern ID comes from this form's text box, which Load copied from Form3.
                Form3.Ocnv_cva_tblDataGridView.Item(0, 0).Value = Patern_idTextBox.Text   'パターンＩＤ

                ' Column 29 changes only for the texts "1" to "4"; any other text leaves it as it
                ' was (0 for a freshly added row). Load compares this column with the same text
                ' box, so it decides whether these rows are restored next time.
                If Form14.TextBox1.Text = "1" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(29, 0).Value = 1
                End If
                If Form14.TextBox1.Text = "2" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(29, 0).Value = 2
                End If
                If Form14.TextBox1.Text = "3" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(29, 0).Value = 3
                End If
                If Form14.TextBox1.Text = "4" Then
                    Form3.Ocnv_cva_tblDataGridView.Item(29, 0).Value = 4
                End If

                ' Used rows are packed into consecutive columns from 30 in grid order. Since used
                ' rows are contiguous from row 0, grid row n lands in column 30 + n, which is
                ' where Load reads it back. The AND cell value is joined as text.
                I2 = 30
                For I1 = 0 To 9
                    If DataGridView1.Item(6, I1).Value = "1" Then
                        Form3.Ocnv_cva_tblDataGridView.Item(I2, 0).Value = DataGridView1.Item(1, I1).Value & _
                          "," & DataGridView1.Item(2, I1).Value & _
                          "," & DataGridView1.Item(3, I1).Value & _
                          "," & DataGridView1.Item(4, I1).Value & _
                          "," & DataGridView1.Item(5, I1).Value
                        I2 = I2 + 1
                    End If
                Next

                ' Edit rows are packed the same way from column 40, as four comma-joined fields.
                I2 = 40
                For I1 = 0 To 9
                    If DataGridView2.Item(5, I1).Value = "1" Then
                        Form3.Ocnv_cva_tblDataGridView.Item(I2, 0).Value = DataGridView2.Item(1, I1).Value & _
                          "," & DataGridView2.Item(2, I1).Value & _
                          "," & DataGridView2.Item(3, I1).Value & _
                          "," & DataGridView2.Item(4, I1).Value
                        I2 = I2 + 1
                    End If
                Next

                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Deletes the current condition row and appends a blank one, so the grid stays at ten rows and
    ''' the rows below move up. Used rows therefore stay contiguous. Column 0 is then renumbered 1
    ''' to 10. The appended row has no flag value, so it counts as unused until edited.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim I1 As Integer
        Dim inum As Integer
        inum = DataGridView1.Item(0, DataGridView1.CurrentCell.RowIndex).Value
        DataGridView1.Rows.RemoveAt(DataGridView1.CurrentCell.RowIndex)
        DataGridView1.Rows.Add()
        For I1 = 0 To 9
            DataGridView1.Item(0, I1).Value = I1 + 1
        Next
    End Sub

    ''' <summary>
    ''' Marks a row as in use (column 6 = "1") when the value being committed in columns 1–5 differs
    ''' from the stored one; checkbox column 5 is compared by its formatted text. The flag is only
    ''' set here, never cleared, so a changed row stays in use even if its cells are emptied again,
    ''' and Button3 then reports its missing fields. VB converts the string Case labels to match the
    ''' numeric ColumnIndex.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        '検証される値 
        Dim fv As String = e.FormattedValue.ToString()
        Select Case e.ColumnIndex
            Case "1"
                If DataGridView1.Item(1, e.RowIndex).Value <> fv Then
                    DataGridView1.Item(6, e.RowIndex).Value = "1"
                End If
            Case "2"
                If DataGridView1.Item(2, e.RowIndex).Value <> fv Then
                    DataGridView1.Item(6, e.RowIndex).Value = "1"
                End If
            Case "3"
                If DataGridView1.Item(3, e.RowIndex).Value <> fv Then
                    DataGridView1.Item(6, e.RowIndex).Value = "1"
                End If
            Case "4"
                If DataGridView1.Item(4, e.RowIndex).Value <> fv Then
                    DataGridView1.Item(6, e.RowIndex).Value = "1"
                End If
            Case "5"
                If DataGridView1.Item(5, e.RowIndex).FormattedValue.ToString <> fv Then
                    DataGridView1.Item(6, e.RowIndex).Value = "1"
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Closes without writing anything back, so Form3's grid keeps its previous values.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same delete-and-append as Button4, for the edit grid; the appended row has no flag in column
    ''' 5 and counts as unused.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim I1 As Integer
        Dim inum As Integer
        inum = DataGridView2.Item(0, DataGridView2.CurrentCell.RowIndex).Value
        DataGridView2.Rows.RemoveAt(DataGridView2.CurrentCell.RowIndex)
        DataGridView2.Rows.Add()
        For I1 = 0 To 9
            DataGridView2.Item(0, I1).Value = I1 + 1
        Next
    End Sub

    ''' <summary>
    ''' Same change detection as DataGridView1_CellValidating, for columns 1–4 of the edit grid,
    ''' setting flag column 5.
    ''' </summary>
    Private Sub DataGridView2_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView2.CellValidating
        '検証される値 
        Dim fv As String = e.FormattedValue.ToString()
        Select Case e.ColumnIndex
            Case "1"
                If DataGridView2.Item(1, e.RowIndex).Value <> fv Then
                    DataGridView2.Item(5, e.RowIndex).Value = "1"
                End If
            Case "2"
                If DataGridView2.Item(2, e.RowIndex).Value <> fv Then
                    DataGridView2.Item(5, e.RowIndex).Value = "1"
                End If
            Case "3"
                If DataGridView2.Item(3, e.RowIndex).Value <> fv Then
                    DataGridView2.Item(5, e.RowIndex).Value = "1"
                End If
            Case "4"
                If DataGridView2.Item(4, e.RowIndex).Value <> fv Then
                    DataGridView2.Item(5, e.RowIndex).Value = "1"
                End If
        End Select

    End Sub
End Class
