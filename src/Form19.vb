' Edits a stored calculation rule for one pattern and output position, either a chain of
' CASE-style comparison rows or a single fixed value, and saves it as one comma-separated string
' in ocnv_cva_edt_tbl. Button8 picks the pattern, filters the tables and fills the position list.
' Button5, Button6 or Button7 then registers, edits or deletes the rule for one position, and
' gridmake builds the grid columns for the chosen process and, when editing, unpacks the saved
' string back into rows. Button2 validates the rows, rebuilds the string and replaces the stored
' record by a delete followed by an insert. Button9 exports the comparison rows to a copy of an
' Excel template, and Button10 imports rows from such a workbook through DataGridView2, logging
' its errors to a text file on the desktop. Option Strict Off is what lets the untyped cell values
' be compared directly with strings throughout.
Option Strict Off
Imports System.IO
Imports System.Data.OleDb
Public Class Form19

    ''' <summary>
    ''' Loads all three tables unfiltered so the pattern grid has rows, then offers the first column
    ''' of each of its rows in ComboBox1 as the pattern IDs to choose from. Button8 later refills
    ''' two of these tables filtered by the chosen ID.
    ''' </summary>
    Private Sub Form19_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim x As String = ""

        Ocnv_tblTableAdapter.Fill(ActconvertDataSet.ocnv_tbl)
        Patern_tblTableAdapter.Fill(ActconvertDataSet.patern_tbl)
        Ocnv_cva_edt_tblTableAdapter.Fill(ActconvertDataSet.ocnv_cva_edt_tbl)

        'コンボボックス生成
        'パターンＩＤコンボ
        For i = 0 To Me.Patern_tblDataGridView.RowCount - 1 Step 1
            ' Column 0 of each row is taken as the pattern ID. Button8 passes ComboBox1.Text
            ' straight to FillBy, so the text listed here is exactly the filter key.
            x = Patern_tblDataGridView.Item(0, i).Value
            Me.ComboBox1.Items.Add(x)
        Next i
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Only clicks in column 1 build the expression columns. gridmake itself exits when cell (0, 0)
    ''' is empty, so pressing the button before choosing a process does nothing.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' With no rows there is no cell (0, 0) for gridmake to read.
        If DataGridView1.RowCount = 0 Then Exit Sub

        If Me.DataGridView1.CurrentCell.ColumnIndex = 1 Then
            gridmake("1")
        End If

    End Sub
    ''' <summary>
    ''' Builds the columns for the process chosen in cell (0, 0). With syori "2" it first restores
    ''' that choice and the row values from the saved text in Cal_wayTextBox. Columns are only ever
    ''' appended, so every index used elsewhere (2 to 9) assumes this runs once. Hiding the 作成
    ''' button column once a process is chosen is what stops a second click from appending another
    ''' set.
    ''' </summary>
    Private Sub gridmake(ByVal syori As String)
        ' For syori "2", term is replaced by the saved string split on commas. Element 0 holds the
        ' position number written by Button2, element 1 the process code, and the rest are cell
        ' values and row-separator tokens.
        Dim term() As String = {" "}
        Dim c() As Char = {","c}
        Dim i As Integer = 0
        Dim k As Integer = 0
        Dim e As Integer
        Dim chk As String = ""
        Dim cell As String = ""
        Dim num As String = ""
        Dim keta As String = ""
        Dim keta1 As String = ""

        Dim x As String
        Dim cal_way As String = ""
        Dim loopcnt As Integer

        '項目数取得
        Dim loopmax As Integer

        ' Every item combo built below gets one entry per row of the ocnv_tbl grid, which Button8
        ' has filtered to the chosen pattern.
        loopmax = Ocnv_tblDataGridView.RowCount

        ' Restore path, reached only from Button6. The process code in element 1 selects the
        ' process name, and the rest of this method then treats that name exactly as if the user
        ' had chosen it. Code "3" is the CASE process and "4" the fixed value, matching what
        ' Button2 writes.
        If syori = "2" Then
            ' An empty saved string exits before anything is built. The user can then choose a
            ' process and press the column-1 button, as for a new record.
            If IsDBNull(Cal_wayTextBox.Text) Then
                Exit Sub
            End If
            If Cal_wayTextBox.Text = "" Then
                Exit Sub
            End If

            cal_way = Cal_wayTextBox.Text
            term = cal_way.Split(c)
            ' Example: "7,4,ABC" splits into {"7","4","ABC"}, so x is "4" and cell (0, 0) becomes
            ' 固定値代入.
            x = term(1)
            If x = "3" Then
                DataGridView1.Item(0, 0).Value = "分岐処理（ＣＡＳＥ）"
            ElseIf x = "4" Then
                DataGridView1.Item(0, 0).Value = "固定値代入"
            End If
        End If

        ' Columns are built only once a process has been chosen. Only then is the column-1 button
        ' hidden and column 0 locked, so the process can no longer change under the built columns.
        If IsDBNull(DataGridView1.Item(0, 0).Value) Then
            Exit Sub
        Else
            If DataGridView1.Item(0, 0).Value = "" Then
                Exit Sub
            Else
                '式エリア作成ボタン列を非表示
                DataGridView1.Columns(1).Visible = False

                '処理選択列リードオンリー
                DataGridView1.Columns(0).ReadOnly = True
                '処理ボックス選択事項によるリードオンリー他設定
                Select Case DataGridView1.Item(0, 0).Value
                    '分岐処理コンボをクリックされたとき
                    Case "分岐処理（ＣＡＳＥ）"
                        ' Buttons 3, 4, 9 and 10 (row delete, row insert, export, import) are
                        ' enabled in this branch only. Their handlers read columns 2 to 9, which
                        ' only the CASE layout creates.
                        Me.Button3.Enabled = True
                        Me.Button3.TabStop = True
                        Me.Button4.Enabled = True
                        Me.Button4.TabStop = True
                        Me.Button9.Enabled = True
                        Me.Button9.TabStop = True
                        Me.Button10.Enabled = True
                        Me.Button10.TabStop = True


                        'ACT上のポジションその他
                        Dim comaje As New DataGridViewComboBoxColumn()
                        ' Each item reads like "  12:name": the ocnv_tbl column 1 value
                        ' right-aligned to width 4, a colon, then column 3. Button10 checks
                        ' imported cells against these exact strings, so the padding spaces count.
                        For i = 0 To loopmax - 1 Step 1
                            cell = Ocnv_tblDataGridView.Item(1, i).Value
                            num = cell.PadLeft(4)
                            keta = num + ":"
                            keta1 = keta & Ocnv_tblDataGridView.Item(3, i).Value

                            comaje.Items.Add(keta1)
                        Next i
                        '↓が最終
                        comaje.Name = "比較項目１"

                        ' Unlike the two item lists below, this one gets no blank entry, since
                        ' Button2 rejects a row whose column 2 is empty (code 6).
                        Me.DataGridView1.Columns.Add(comaje)


                        '演算子
                        Dim enzanje As New DataGridViewComboBoxColumn()
                        ' The seven comparison operators. Button2 treats "Like" specially: it
                        ' requires * in the manual value and forbids it when item 2 is picked from
                        ' the list.
                        enzanje.Items.Add("＝")
                        enzanje.Items.Add("≠")
                        enzanje.Items.Add("＜")
                        enzanje.Items.Add("≦")
                        enzanje.Items.Add("＞")
                        enzanje.Items.Add("≧")
                        enzanje.Items.Add("Like")
                        '↓が最終
                        enzanje.Name = "演算子"
                        enzanje.Width = 50

                        Me.DataGridView1.Columns.Add(enzanje)


                        'ACT上のポジションその他
                        Dim comaje2 As New DataGridViewComboBoxColumn()
                        ' The leading blank lets column 4 be cleared when the comparison value is
                        ' typed into the manual column 5 instead. Button2 requires exactly one of
                        ' the two.
                        comaje2.Items.Add("")
                        For i = 0 To loopmax - 1 Step 1
                            cell = Ocnv_tblDataGridView.Item(1, i).Value
                            num = cell.PadLeft(4)
                            keta = num + ":"
                            keta1 = keta & Ocnv_tblDataGridView.Item(3, i).Value

                            comaje2.Items.Add(keta1)
                        Next i
                        '↓が最終
                        comaje2.Name = "比較項目２"

                        Me.DataGridView1.Columns.Add(comaje2)

                        Dim enpyo As New DataGridViewTextBoxColumn()
                        ' Column 5 holds the manual comparison value. Button2 refuses commas here,
                        ' because the saved string uses commas as its field separator.
                        enpyo.Name = "（手入力）"
                        enpyo.SortMode = DataGridViewColumnSortMode.NotSortable
                        enpyo.DividerWidth = 5
                        Me.DataGridView1.Columns.Add(enpyo)


                        '次計算方法
                        Dim enjev As New DataGridViewComboBoxColumn()
                        ' Column 6 is the calculation operator. Its blank entry can be picked, but
                        ' Button2 treats a blank as missing (code 10).
                        enjev.Items.Add("")
                        enjev.Items.Add("＝")
                        enjev.Items.Add("Ｃ＋")
                        '↓が最終
                        enjev.Name = "演算子"
                        enjev.Width = 50

                        Me.DataGridView1.Columns.Add(enjev)

                        'ACT上のポジションその他
                        Dim comaje3 As New DataGridViewComboBoxColumn()
                        ' Column 7 is the calculation item. Its blank entry lets the manual column
                        ' 8 be used instead, under the same one-of-two rule as columns 4 and 5.
                        comaje3.Items.Add("")
                        For i = 0 To loopmax - 1 Step 1
                            cell = Ocnv_tblDataGridView.Item(1, i).Value
                            num = cell.PadLeft(4)
                            keta = num + ":"
                            keta1 = keta & Ocnv_tblDataGridView.Item(3, i).Value

                            comaje3.Items.Add(keta1)
                        Next i
                        '↓が最終
                        comaje3.Name = "計算（代入）項目２"
                        comaje3.Width = 110
                        Me.DataGridView1.Columns.Add(comaje3)

                        ' Column 8 holds the manual calculation value, which Button2 also bars
                        ' from containing commas (code 32).
                        Dim jsikihyo As New DataGridViewTextBoxColumn()
                        jsikihyo.Name = "（手入力）"
                        jsikihyo.SortMode = DataGridViewColumnSortMode.NotSortable
                        Me.DataGridView1.Columns.Add(jsikihyo)


                        '続きデータ有無
                        Dim kizoku As New DataGridViewCheckBoxColumn()
                        ' Column 9 is hidden and holds whether another row follows. Button4 and
                        ' Button3 adjust it as rows are added or removed. Button2 rewrites it for
                        ' every row before saving, so it ends True on all rows but the last.
                        kizoku.Name = "続き有無"
                        kizoku.Visible = False
                        Me.DataGridView1.Columns.Add(kizoku)

                    Case "固定値代入"
                        ' In the fixed-value layout a single text column at index 2 holds the
                        ' value to assign.
                        Dim comaje4 As New DataGridViewTextBoxColumn()

                        comaje4.Name = "固定値"
                        comaje4.SortMode = DataGridViewColumnSortMode.NotSortable
                        Me.DataGridView1.Columns.Add(comaje4)

                End Select

                ' Puts the cursor in the first built column of row 0. Both layouts have a column
                ' at index 2, so this works for either process.
                DataGridView1.CurrentCell = DataGridView1(2, 0)

            End If
        End If
        'ここをアフター変換変更
        Select Case chk
            Case ""
                ' Only the Button6 edit path unpacks saved values. A fresh build from the column-1
                ' click leaves the row empty.
                If syori = "2" Then
                    Select Case DataGridView1.Item(0, 0).Value
                        Case "分岐処理（ＣＡＳＥ）"
                            loopcnt = 0
                            e = 2


                            ' Walks the elements from index 2, filling row loopcnt from column 2
                            ' to the right and starting a new row at each separator token.
                            ' Example: "5,3,A,＝,,x,＝,B,,True,@@@\\\$$$,C,…" fills row 0 columns 2
                            ' to 9 with A, ＝, (empty), x, ＝, B, (empty), True, then adds row 1 and
                            ' puts C in its column 2.
                            For i = 2 To term.Length - 1 Step 1
                                '@@@\\\$$$で改行
                                If term(i) <> "@@@\\\$$$" Then
                                    DataGridView1.Item(e, loopcnt).Value = term(i)
                                    e = e + 1
                                    Continue For
                                Else
                                    loopcnt = loopcnt + 1
                                    e = 2
                                    ' The appended row is then addressed as row loopcnt. That
                                    ' index is right as long as the grid held exactly loopcnt rows
                                    ' before the Add. The process name is copied so every row
                                    ' carries it in column 0.
                                    DataGridView1.Rows.Add()
                                    DataGridView1.Item(0, loopcnt).Value = DataGridView1.Item(0, 0).Value
                                    DataGridView1.Columns(0).ReadOnly = True
                                End If
                            Next i
                        Case "固定値代入"
                            ' A split limit of 3 keeps everything after the second comma as one
                            ' piece. A fixed value such as "1,000", saved as "5,4,1,000",
                            ' therefore comes back whole rather than as "1".
                            DataGridView1.Item(2, 0).Value = cal_way.Split(c, 3)(2)
                    End Select
                End If
            Case Else
                '必要処理なし
        End Select
    End Sub

    ''' <summary>
    ''' Inserts an empty row directly below the current one, copies its process name and updates the
    ''' hidden continuation flag. Example with 3 rows and the cursor on row 2, the last: the new row
    ''' goes to index 3 and row 2 is flagged True because it is no longer last. With the cursor on
    ''' row 0, the new row 1 is flagged True because rows still follow it.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim y As Integer
        Dim x As Integer
        Dim l As Integer

        y = DataGridView1.CurrentCell.ColumnIndex
        x = DataGridView1.CurrentCell.RowIndex
        l = DataGridView1.RowCount


        Select Case DataGridView1.Item(0, 0).Value
            Case "分岐処理（ＣＡＳＥ）"
                DataGridView1.Rows.Insert(x + 1)
                DataGridView1.Item(0, x + 1).Value = DataGridView1.Item(0, x).Value
                DataGridView1.Columns(0).ReadOnly = True

                '最上段行に表示
                DataGridView1.FirstDisplayedScrollingColumnIndex = 0
                If l >= 1 Then
                    If x = l - 1 Then
                        DataGridView1.Item(9, l - 1).Value = True
                    Else
                        DataGridView1.Item(9, x + 1).Value = True
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Deletes the current row after confirmation, but never the only remaining row; the message
    ''' points to the return button for cancelling an edit instead. When the removed row was the
    ''' last, the row that is now last has its continuation flag cleared. Example: 4 rows with the
    ''' cursor on row 3; after the removal, row 2 gets False.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim result As DialogResult
        Dim l As Integer
        Dim n As Integer


        l = DataGridView1.RowCount
        ' n is read before the removal, so comparing it with l - 1 tests the deleted row's
        ' original position.
        n = DataGridView1.CurrentCell.RowIndex

        If l <> 1 Then
            result = MessageBox.Show("カレントレコードを削除します。よろしいですか？", _
                        "削除確認", _
                        System.Windows.Forms.MessageBoxButtons.YesNo, _
                        System.Windows.Forms.MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                Try
                    DataGridView1.Rows.RemoveAt(DataGridView1.CurrentCell.RowIndex)
                    If n = l - 1 Then
                        DataGridView1.Item(9, n - 1).Value = False
                    End If
                Catch ex As Exception
                    MessageBox.Show("空のレコードは削除出来ません。")
                End Try
            End If

        Else
            MessageBox.Show("空のレコードもしくは１行レコード削除出来ません。編集をＣＡＮＣＥＬしたい場合は、戻るボタンを押して下さい。")
        End If

    End Sub

    ''' <summary>
    ''' Closes without saving. Only Button2 and Button7 write to the table, so grid changes are
    ''' dropped.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validates the grid, turns it into the saved string and replaces the stored record for the
    ''' chosen position. Validation stops at the first problem. sw holds a code that selects the
    ''' message, and k holds the 1-based row where the problem was found, which the message branch
    ''' uses to place the cursor on that cell.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim sw As String = ""
        Dim i, l, j As Integer
        Dim k As Integer = 0
        Dim m As Integer = 0
        Dim n As Integer


        n = DataGridView1.RowCount
        m = DataGridView1.ColumnCount


        '処理選択分岐処理（ＣＡＳＥ）の場合、最下行以外、次条件有
        If DataGridView1.Item(0, 0).Value = "分岐処理（ＣＡＳＥ）" Then
            ' Column 9 is rewritten from row order here, whatever Button4 and Button3 left in it.
            ' With 3 rows, rows 0 and 1 get True and row 2 gets False.
            For i = 0 To n - 1 Step 1
                If i <> n - 1 Then
                    DataGridView1.Item(9, i).Value = True
                Else
                    DataGridView1.Item(9, i).Value = False
                End If
            Next i
        End If

        For i = 0 To n - 1 Step 1
            ' m < 3 means gridmake never added columns. Such a save is allowed only when
            ' O_item_typeCheckBox is checked; otherwise code 12 asks for one or the other.
            If m >= 3 Then
                Select Case DataGridView1.Item(0, 0).Value
                    ' Checks run left to right across the row: item 1, operator, item 2 or manual
                    ' value, calculation operator, then calculation item or manual value. Each
                    ' check treats DBNull and an empty string the same, which is why every test
                    ' appears twice.
                    Case "分岐処理（ＣＡＳＥ）"
                        '必須入力チェック
                        If IsDBNull(DataGridView1.Item(2, i).Value) Then
                            '                           入力項目１は、必須選択です
                            If k = 0 Then
                                ' k is stored 1-based so that 0 can mean "not set yet". The
                                ' message branch subtracts 1 again to get the row index.
                                k = i + 1
                            End If
                            sw = "6"
                            Exit For
                        Else
                            If DataGridView1.Item(2, i).Value = "" Then
                                '                           入力項目１は、必須選択です
                                If k = 0 Then
                                    k = i + 1
                                End If
                                sw = "6"
                                Exit For

                            Else
                                If IsDBNull(DataGridView1.Item(3, i).Value) Then
                                    '                           演算子は、必須選択です
                                    If k = 0 Then
                                        k = i + 1
                                    End If
                                    sw = "7"
                                    Exit For

                                Else
                                    If DataGridView1.Item(3, i).Value = "" Then
                                        '                           演算子は、必須選択です
                                        If k = 0 Then
                                            k = i + 1
                                        End If
                                        sw = "7"
                                        Exit For

                                        '                           入力項目２が選択されているかチェック
                                    Else
                                        ' With no item 2 chosen, the manual value in column 5
                                        ' becomes mandatory (code 8) and must pass the Like and
                                        ' comma rules.
                                        If IsDBNull(DataGridView1.Item(4, i).Value) Then

                                            If IsDBNull(DataGridView1.Item(5, i).Value) Then
                                                '                           比較項目２にて選択されている項目が全て空白による手入力チェック
                                                If k = 0 Then
                                                    k = i + 1
                                                End If
                                                sw = "8"
                                                Exit For
                                            Else
                                                If DataGridView1.Item(5, i).Value = "" Then
                                                    '                           比較項目２にて選択されている項目が全て空白による手入力チェック
                                                    If k = 0 Then
                                                        k = i + 1
                                                    End If
                                                    sw = "8"
                                                    Exit For
                                                Else
                                                    '演算子の出し方
                                                    If (DataGridView1.Item(3, i).Value = "Like") And DataGridView1.Item(5, i).Value.Contains("*") = False Then
                                                        '                           Like演算子で使用できるのは*だけです
                                                        If k = 0 Then
                                                            k = i + 1
                                                        End If
                                                        sw = "24"
                                                        Exit For

                                                    End If

                                                    '手入力使用選択者カンマチェック
                                                    If DataGridView1.Item(5, i).Value.Contains(",") = True Then
                                                        '                           手入力でカンマは使用できません
                                                        If k = 0 Then
                                                            k = i + 1
                                                        End If
                                                        sw = "31"
                                                        Exit For
                                                    End If
                                                End If
                                            End If
                                        Else
                                            ' Column 4 holding the blank list entry is treated the
                                            ' same as no selection, so the manual value is
                                            ' required again.
                                            If DataGridView1.Item(4, i).Value = "" Then

                                                If IsDBNull(DataGridView1.Item(5, i).Value) Then
                                                    '                           比較項目２にて選択されている項目が全て空白による手入力チェック
                                                    If k = 0 Then
                                                        k = i + 1
                                                    End If
                                                    sw = "8"
                                                    Exit For
                                                Else
                                                    If DataGridView1.Item(5, i).Value = "" Then
                                                        '                           比較項目２にて選択されている項目が全て空白による手入力チェック
                                                        If k = 0 Then
                                                            k = i + 1
                                                        End If
                                                        sw = "8"
                                                        Exit For
                                                    Else
                                                        If (DataGridView1.Item(3, i).Value = "Like") And DataGridView1.Item(5, i).Value.Contains("*") = False Then
                                                            '                           Like演算子で使用できるのは*だけです
                                                            If k = 0 Then
                                                                k = i + 1
                                                            End If
                                                            sw = "24"
                                                            Exit For
                                                        End If

                                                        '手入力使用選択者カンマチェック
                                                        If DataGridView1.Item(5, i).Value.Contains(",") = True Then
                                                            '                           手入力でカンマは使用できません
                                                            If k = 0 Then
                                                                k = i + 1
                                                            End If
                                                            sw = "31"
                                                            Exit For
                                                        End If
                                                    End If
                                                End If
                                            Else
                                                ' When item 2 is chosen from the list, Like cannot
                                                ' be used with it (code 23) and the manual column
                                                ' must be empty (code 14). This keeps exactly one of
                                                ' columns 4 and 5 carrying the comparison value.
                                                If DataGridView1.Item(3, i).Value = "Like" Then
                                                    '                           演算子が Likeのとき、２とか選択出来ない
                                                    If k = 0 Then
                                                        k = i + 1
                                                    End If
                                                    sw = "23"
                                                    Exit For
                                                Else
                                                    If IsDBNull(DataGridView1.Item(5, i).Value) = False Then
                                                        If DataGridView1.Item(5, i).Value <> "" Then
                                                            '            演算子は、＝なの。計算演算子は、と。比較項目２も、手入力でも選択されているなら、Msgbox入力項目２と手入力は両方選択出来ません。
                                                            sw = "14"
                                                            If k = 0 Then
                                                                k = i + 1
                                                            End If
                                                            Exit For
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If

                                        '計算演算子の必須入力チェック
                                        If IsDBNull(DataGridView1.Item(6, i).Value) Then
                                            '                   計算演算子は、必須選択です
                                            If k = 0 Then
                                                k = i + 1
                                            End If
                                            sw = "10"
                                            Exit For
                                        Else
                                            If DataGridView1.Item(6, i).Value = "" Then
                                                '                   計算演算子は、必須選択です
                                                If k = 0 Then
                                                    k = i + 1
                                                End If
                                                sw = "10"
                                                Exit For
                                            Else
                                                If IsDBNull(DataGridView1.Item(7, i).Value) Then
                                                    If IsDBNull(DataGridView1.Item(8, i).Value) Then
                                                        '                                           計算項目２にて選択されている項目が全て空白による手入力チェック
                                                        If k = 0 Then
                                                            k = i + 1
                                                        End If
                                                        sw = "11"
                                                        Exit For
                                                    Else
                                                        If DataGridView1.Item(8, i).Value = "" Then
                                                            '                                           計算項目２にて選択されている項目が全て空白による手入力チェック
                                                            If k = 0 Then
                                                                k = i + 1
                                                            End If
                                                            sw = "11"
                                                            Exit For
                                                        Else
                                                            '演算子の出し方
                                                            '手入力使用選択者カンマチェック
                                                            If (DataGridView1.Item(8, i).Value.Contains(",") = True) Then
                                                                '                                           手入力でカンマは使用できません
                                                                If k = 0 Then
                                                                    k = i + 1
                                                                End If
                                                                sw = "32"
                                                                Exit For
                                                            End If

                                                        End If
                                                    End If
                                                Else
                                                    If DataGridView1.Item(7, i).Value = "" Then
                                                        If IsDBNull(DataGridView1.Item(8, i).Value) Then
                                                            '                                           計算項目２にて選択されている項目が全て空白による手入力チェック
                                                            If k = 0 Then
                                                                k = i + 1
                                                            End If
                                                            sw = "11"
                                                            Exit For
                                                        Else
                                                            If DataGridView1.Item(8, i).Value = "" Then
                                                                '                                           計算項目２にて選択されている項目が全て空白による手入力チェック
                                                                If k = 0 Then
                                                                    k = i + 1
                                                                End If
                                                                sw = "11"
                                                                Exit For
                                                            Else
                                                                '手入力使用選択者カンマチェック
                                                                If (DataGridView1.Item(8, i).Value.Contains(",") = True) Then
                                                                    '                                           手入力でカンマは使用できません
                                                                    If k = 0 Then
                                                                        k = i + 1
                                                                    End If
                                                                    sw = "32"
                                                                    Exit For
                                                                End If

                                                            End If
                                                        End If
                                                    Else
                                                        ' When a calculation item is chosen, a manual
                                                        ' calculation value as well is refused (code 15).
                                                        If IsDBNull(DataGridView1.Item(8, i).Value) = False Then
                                                            If DataGridView1.Item(8, i).Value <> "" Then
                                                                '            演算子<>空白なら、計算項目２は手入力か選んだか。両方はだめ
                                                                If k = 0 Then
                                                                    k = i + 1
                                                                End If
                                                                sw = "15"
                                                                Exit For
                                                            End If
                                                        End If
                                                    End If
                                                End If


                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If


                    ' In the fixed-value layout only column 2 of row 0 ends up saved, and it must
                    ' not be empty (code 19). Commas are allowed here because gridmake restores
                    ' this value with a split limit.
                    Case "固定値代入"

                        '必須入力チェック
                        If IsDBNull(DataGridView1.Item(2, i).Value) Then
                            '                   代入値は、必須入力です
                            sw = "19"
                            Exit For
                        Else
                            If DataGridView1.Item(2, i).Value = "" Then
                                '                   代入値は、必須入力です
                                sw = "19"
                                Exit For
                            End If
                        End If

                End Select
            Else
                If O_item_typeCheckBox.Checked = False Then
                    '                           数値項目チェックか式エリア作成ボタンを押して下さい。
                    sw = "12"
                    Exit For
                End If
            End If
        Next i

        '必須入力、禁則入力項目チェック
        Select Case sw
            ' Each code shows its message and moves the cursor. Row-specific codes use Rows(k -
            ' 1), so a failure on the second row (k = 2) lands on row index 1.
            Case "3"
                MessageBox.Show("入力項目１は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(2)
            Case "4"
                MessageBox.Show("演算子は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(3)
            Case "5"
                MessageBox.Show("入力項目２未選択時、手入力は、必須入力です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(4)
            Case "6"
                MessageBox.Show("比較項目１は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(k - 1).Cells(2)
            Case "7"
                MessageBox.Show("演算子は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(k - 1).Cells(3)
            Case "8"
                MessageBox.Show("比較項目２未選択時、手入力は、必須入力です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(k - 1).Cells(4)
            Case "10"
                MessageBox.Show("演算子は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(k - 1).Cells(6)
            Case "11"
                MessageBox.Show("計算項目２未選択時、手入力は、必須入力です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(k - 1).Cells(7)
            Case "12"
                MessageBox.Show("数値項目チェックか式エリア作成ボタンを押して下さい。")
                DataGridView1.Focus()
                ' Code 12 points at column 1, the button that builds the columns.
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(1)
            Case "13"
                MessageBox.Show("入力項目２選択時、手入力は入力出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(5)
            Case "14"
                MessageBox.Show("比較項目２選択時、手入力は入力出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(k - 1).Cells(5)
            Case "15"
                MessageBox.Show("計算項目２選択時、手入力は入力出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(k - 1).Cells(8)
            Case "19"
                MessageBox.Show("代入値は必須入力です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(2)
            Case "20"
                MessageBox.Show("入力項目は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(2)
            Case "21"
                MessageBox.Show("入力フォーマットは、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(3)
            Case "22"
                MessageBox.Show("出力フォーマットは、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(4)
            Case "23"
                MessageBox.Show("演算子が Likeのとき、選択出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(k - 1).Cells(3)
            Case "24"
                MessageBox.Show("Like演算子で使用できるのは*だけです")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(k - 1).Cells(5)
            Case "26"
                MessageBox.Show("処理は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(3)
            Case "27"
                MessageBox.Show("代入値は、必須入力です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(4)
            Case "30"
                MessageBox.Show("条件数と続き有無の整合性が取れません。次条件が有る時、続き有無は必須です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(9)
            Case "31"
                MessageBox.Show("手入力でカンマは使用できません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(k - 1).Cells(5)
            Case "32"
                MessageBox.Show("手入力でカンマは使用できません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(k - 1).Cells(8)
            ' With no error, the saved string is built. aso is the position number, the 1-based
            ' index of the entry chosen in ComboBox2.
            Case ""
                Dim aso As Integer

                aso = ComboBox2.SelectedIndex + 1

                'カンマベース文字列にする（計算->カンマ入り文字列）
                Select Case DataGridView1.Item(0, 0).Value
                    '分岐処理（ＣＡＳＥ）
                    Case "分岐処理（ＣＡＳＥ）"

                        For i = 0 To n - 1 Step 1

                            '続き有無無しはFalseに
                            If IsDBNull(DataGridView1.Item(9, i).Value) Then
                                DataGridView1.Item(9, i).Value = False

                            Else
                                If DataGridView1.Item(9, i).Value <> True Then
                                    DataGridView1.Item(9, i).Value = False
                                End If
                            End If

                            '分岐ＣＡＳＥ用巨大文字列生成
                            If i <> 0 Then
                                ' Rows after the first are joined by the token ",@@@\\\$$$,",
                                ' which gridmake recognises as a row break. The first row starts
                                ' with "position,3,".
                                Cal_wayTextBox.Text = Cal_wayTextBox.Text & ",@@@\\\$$$,"
                            Else
                                Cal_wayTextBox.Text = aso & ",3" & ","
                            End If
                            ' Appends the row's columns 2 to 9, eight fields, joined by commas.
                            ' Example for position 5 with two rows:
                            ' "5,3,A,＝,,x,＝,B,,True,@@@\\\$$$,C,＝,D,,＝,,y,False". Empty cells
                            ' produce empty fields, so each field keeps its offset for gridmake.
                            Cal_wayTextBox.Text = Cal_wayTextBox.Text + DataGridView1.Item(2, i).Value & "," & DataGridView1.Item(3, i).Value & "," & DataGridView1.Item(4, i).Value & "," & DataGridView1.Item(5, i).Value & "," & DataGridView1.Item(6, i).Value & "," & DataGridView1.Item(7, i).Value & "," & DataGridView1.Item(8, i).Value & "," & DataGridView1.Item(9, i).Value
                        Next i


                        '固定値代入
                    Case "固定値代入"
                        ' The fixed-value layout saves "position,4,value", for example "5,4,ABC".
                        Cal_wayTextBox.Text = aso & "," & "4" & "," & DataGridView1.Item(2, 0).Value
                End Select

                '順序１の場合データ削除->OK
                Dim num1 As Integer
                ' num1 equals aso. If a record for this pattern and position exists, it is deleted
                ' and the deletion saved before the new one is inserted, so saving an existing
                ' position replaces its record.
                num1 = ComboBox2.SelectedIndex + 1
                ' The lookup by o_position_no decides whether a stored record must be removed
                ' first. The row itself is then located by pattern ID and position through the
                ' typed table's key finder.
                i = Ocnv_cva_edt_tblBindingSource.Find("o_position_no", num1)

                If i <> -1 Then
                    Dim drv As ActConverter.actconvertDataSet.ocnv_cva_edt_tblRow
                    drv = ActconvertDataSet.ocnv_cva_edt_tbl.FindBypatern_ido_position_no(ComboBox1.Text, num1)
                    drv.Delete()
                    Ocnv_cva_edt_tblTableAdapter.Update(ActconvertDataSet.ocnv_cva_edt_tbl)
                End If

                ' A numeric under value is stored as entered. Anything else, including empty text,
                ' is saved as 0.
                If IsNumeric(O_item_underTextBox.Text) = False Then
                    O_item_underTextBox.Text = 0
                End If


                'データInsert
                '↓も、順序いれないと効いてしまう
                Ocnv_cva_edt_tblTableAdapter.Insert(ComboBox1.Text, num1, O_item_typeCheckBox.Checked, O_item_underTextBox.Text, Cal_wayTextBox.Text)

                Me.Close()
        End Select

    End Sub

    ''' <summary>
    ''' Starts a new record for the selected position. It refuses when no position is chosen or when
    ''' one is already stored. Otherwise it unlocks the editing controls, disables Button5, Button6
    ''' and Button7 so one record is handled at a time, and adds the first grid row for choosing a
    ''' process.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim i As Integer

        ComboBox2.BackColor = Color.White
        If Me.ComboBox2.SelectedIndex = -1 Then
            ComboBox2.BackColor = Color.Red
            MessageBox.Show("ポジションＮＯは必須選択です")
            ComboBox2.Focus()
        Else
            Dim num1 As Integer
            num1 = ComboBox2.SelectedIndex + 1

            ' A non-negative index means this pattern already has a record at the position, which
            ' must be edited through Button6.
            i = Ocnv_cva_edt_tblBindingSource.Find("o_position_no", num1)
            If i >= 0 Then
                ComboBox2.BackColor = Color.Red
                MessageBox.Show("既に登録されている出力項目です。訂正ボタンから訂正して下さい。")
                ComboBox2.Focus()
            Else
                O_item_typeCheckBox.Enabled = True
                O_item_typeCheckBox.TabStop = True
                O_item_underTextBox.Enabled = True
                O_item_underTextBox.TabStop = True
                O_item_underTextBox.ReadOnly = False
                Button2.Enabled = True
                Button2.TabStop = True
                Button5.Enabled = False
                Button5.TabStop = False
                Button6.Enabled = False
                Button6.TabStop = False
                Button7.Enabled = False
                Button7.TabStop = False
                DataGridView1.Enabled = True
                DataGridView1.TabStop = True
                DataGridView1.ReadOnly = False
                DataGridView1.Rows.Add()
                O_item_typeCheckBox.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fixes the pattern for the rest of the form's life: ComboBox1 and Button8 are disabled and
    ''' the two tables are refilled with that pattern's rows only. The position list is rebuilt from
    ''' the filtered ocnv_tbl grid in the same label format gridmake uses for its item columns.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim a As String = ""
        Dim b As String = ""
        Dim c As String = ""
        Dim d As String = ""
        Dim i As Integer
        Dim j As Integer
        Dim Aso As String

        ComboBox1.BackColor = Color.White
        If Me.ComboBox1.SelectedIndex = -1 Then
            ComboBox1.BackColor = Color.Red
            MessageBox.Show("パターンＩＤは必須選択です")
            ComboBox1.Focus()
        Else

            ComboBox2.Enabled = True
            ComboBox2.TabStop = True

            Button5.Enabled = True
            Button5.TabStop = True
            Button6.Enabled = True
            Button6.TabStop = True
            Button7.Enabled = True
            Button7.TabStop = True

            ComboBox1.Enabled = False
            ComboBox1.TabStop = False
            Button8.Enabled = False
            Button8.TabStop = False

            Aso = ComboBox1.Text
            ' Aso and ComboBox1.Text hold the same value, so both FillBy calls filter by the
            ' chosen pattern ID.
            Ocnv_tblTableAdapter.FillBy(ActconvertDataSet.ocnv_tbl, Aso)
            Ocnv_cva_edt_tblTableAdapter.FillBy(ActconvertDataSet.ocnv_cva_edt_tbl, ComboBox1.Text)

            Dim loopmax As Integer = Ocnv_tblDataGridView.RowCount

            '順序用コンボ
            ComboBox2.Items.Clear()
            ' The list order is what turns a selection into a position number. Button2, Button5,
            ' Button6 and Button7 all use SelectedIndex + 1, so picking the third entry gives
            ' position 3.
            For j = 0 To loopmax - 1 Step 1
                a = Ocnv_tblDataGridView.Item(1, j).Value
                b = a.PadLeft(4)
                c = b + ":"
                d = c & Ocnv_tblDataGridView.Item(3, j).Value
                ComboBox2.Items.Add(d)
            Next j


        End If
    End Sub

    ''' <summary>
    ''' Opens the stored record for editing. It loads the type flag, the under value and the saved
    ''' string into their controls, adds one grid row, and calls gridmake("2") to rebuild the
    ''' columns and unpack the string into rows.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim i As Integer
        Dim dt As DataTable
        ComboBox2.BackColor = Color.White
        If Me.ComboBox2.SelectedIndex = -1 Then
            ComboBox2.BackColor = Color.Red
            MessageBox.Show("ポジションＮＯは必須選択です")
            ComboBox2.Focus()
        Else
            Dim num1 As Integer
            num1 = ComboBox2.SelectedIndex + 1

            i = Ocnv_cva_edt_tblBindingSource.Find("o_position_no", num1)
            If i = -1 Then
                ComboBox2.BackColor = Color.Red
                MessageBox.Show("登録されていない出力項目です。登録ボタンから登録して下さい。")
                ComboBox2.Focus()
            Else
                O_item_typeCheckBox.Enabled = True
                O_item_typeCheckBox.TabStop = True
                O_item_underTextBox.Enabled = True
                O_item_underTextBox.TabStop = True
                O_item_underTextBox.ReadOnly = False
                Button2.Enabled = True
                Button2.TabStop = True
                Button5.Enabled = False
                Button5.TabStop = False
                Button6.Enabled = False
                Button6.TabStop = False
                Button7.Enabled = False
                Button7.TabStop = False
                DataGridView1.Enabled = True
                DataGridView1.TabStop = True
                DataGridView1.ReadOnly = False

                dt = ActconvertDataSet.ocnv_cva_edt_tbl

                ' Uses the index from Find to read columns 2, 3 and 4 of the table row: type flag,
                ' under value and saved string. This is the same order Button2 passes to Insert
                ' after the pattern ID and position.
                O_item_typeCheckBox.Checked = dt.Rows(i).Item(2)
                O_item_underTextBox.Text = dt.Rows(i).Item(3)

                '何故か代入するにはnothing入りを認識できないので回避
                If IsDBNull(dt.Rows(i).Item(4)) <> True Then
                    If dt.Rows(i).Item(4) <> "" Then
                        Cal_wayTextBox.Text = dt.Rows(i).Item(4)
                    Else
                        Cal_wayTextBox.Text = ""
                    End If
                Else
                    Cal_wayTextBox.Text = ""
                End If


                'ビューに１行表示
                DataGridView1.Rows.Add()
                'ヘッダーまで
                gridmake("2")
                O_item_typeCheckBox.Focus()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the stored record for the chosen position without asking for confirmation, then
    ''' closes the form. The lookup and deletion are the same as in Button2.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim i As Integer
        ComboBox2.BackColor = Color.White
        If Me.ComboBox2.SelectedIndex = -1 Then
            ComboBox2.BackColor = Color.Red
            MessageBox.Show("ポジションＮＯは必須選択です")
            ComboBox2.Focus()

        Else

            '順序１の場合データ削除-> OK
            Dim num1 As Integer
            num1 = ComboBox2.SelectedIndex + 1

            i = Ocnv_cva_edt_tblBindingSource.Find("o_position_no", num1)
            If i = -1 Then
                ComboBox2.BackColor = Color.Red
                MessageBox.Show("登録されていない出力項目です。登録ボタンから登録して下さい。")
                ComboBox2.Focus()
            Else
                Dim drv As ActConverter.actconvertDataSet.ocnv_cva_edt_tblRow
                drv = ActconvertDataSet.ocnv_cva_edt_tbl.FindBypatern_ido_position_no(ComboBox1.Text, num1)
                drv.Delete()
                Ocnv_cva_edt_tblTableAdapter.Update(ActconvertDataSet.ocnv_cva_edt_tbl)
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports the CASE rows to a fresh copy of the 分岐処理SYS.xls template from the application
    ''' folder, placed in the user's Personal folder. Each row's columns 2 to 8 are inserted into
    ''' Sheet1 through the Jet Excel provider, and the file is then opened with its associated
    ''' program.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim folderLog As String
        Dim i As Integer
        Dim fullpath As String
        Dim sw As String = ""

        fullpath = Application.StartupPath
        folderLog = fullpath & "\分岐処理SYS.xls"
        Dim dirpath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)

        '先のフォルダーパス
        '指定フォルダーファイルオープンクローズ

        '書き込みファイル
        Dim fs As String = "\"
        Dim fileName As String = "分岐処理SYS"
        Dim fileExt As String = ".xls"
        Dim warn As String
        Dim i1 As Integer
        Dim x1 As Integer
        Dim kensu As Integer
        Dim sp As String
        Dim s1, s2, s3, s4, s5, s6, s7 As String
        Dim conn As OleDbConnection
        Dim comm As OleDbCommand

        kensu = DataGridView1.RowCount

        warn = ""

        '通し番号制御
        Cursor = Cursors.WaitCursor
        i1 = 0

        '重複時に配列番号を取得したいのと、重複チェック
        fullpath = dirpath & fs & fileName & fileExt
        ' Finds the first free name: 分岐処理SYS.xls, then 分岐処理SYS1.xls, 分岐処理SYS2.xls and so on, so an
        ' existing export is not overwritten.
        Do Until sw = "1"
            If System.IO.File.Exists(fullpath) Then
                '重複時Noカウントアップ
                i1 = i1 + 1
                fullpath = dirpath & fs & fileName & i1 & fileExt
            Else
                '重複不承認でループ脱出
                sw = "1"
            End If
        Loop

        'コピー実行
        FileCopy(folderLog, fullpath)
        ' The INSERT addresses columns by name, which the provider takes from the sheet's first
        ' row. The copied template must therefore carry the seven headers used below, the same
        ' seven that Button10 checks on import.
        conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                              "DATA Source=" & fullpath & "; " & _
                                              "Extended Properties=Excel 8.0;")
        '接続を開く
        conn.Open()

        ' Column 9, the continuation flag, is not exported; Button2 recomputes it from row order.
        For i = 0 To kensu - 1 Step 1
            ' For each cell, sp is built as a run of spaces as long as the cell, so equality means
            ' the cell holds nothing but half-width spaces. Such a value is written with each
            ' space replaced by Δ and warn is set; for example, "  " becomes "ΔΔ". Empty cells
            ' give a zero-length sp and are written unchanged.
            sp = ""
            If DataGridView1.Item(2, i).Value <> "" Then
                x1 = DataGridView1.Item(2, i).Value.length
            Else
                x1 = 0
            End If
            For i1 = 0 To x1 - 1 Step 1
                sp = sp & " "
            Next i1
            If DataGridView1.Item(2, i).Value = sp And sp.Length > 0 Then
                s1 = DataGridView1.Item(2, i).Value.replace(" ", "Δ")
                warn = "1"
            Else
                s1 = DataGridView1.Item(2, i).Value
            End If

            sp = ""
            If DataGridView1.Item(3, i).Value <> "" Then
                x1 = DataGridView1.Item(3, i).Value.length
            Else
                x1 = 0
            End If
            For i1 = 0 To x1 - 1 Step 1
                sp = sp & " "
            Next i1
            If DataGridView1.Item(3, i).Value = sp And sp.Length > 0 Then
                s2 = DataGridView1.Item(3, i).Value.replace(" ", "Δ")
                warn = "1"
            Else
                s2 = DataGridView1.Item(3, i).Value
            End If
            sp = ""
            If DataGridView1.Item(4, i).Value <> "" Then
                x1 = DataGridView1.Item(4, i).Value.length
            Else
                x1 = 0
            End If
            For i1 = 0 To x1 - 1 Step 1
                sp = sp & " "
            Next i1
            If DataGridView1.Item(4, i).Value = sp And sp.Length > 0 Then
                s3 = DataGridView1.Item(4, i).Value.replace(" ", "Δ")
                warn = "1"
            Else
                s3 = DataGridView1.Item(4, i).Value
            End If

            sp = ""
            If DataGridView1.Item(5, i).Value <> "" Then
                x1 = DataGridView1.Item(5, i).Value.length
            Else
                x1 = 0
            End If
            For i1 = 0 To x1 - 1 Step 1
                sp = sp & " "
            Next i1
            If DataGridView1.Item(5, i).Value = sp And sp.Length > 0 Then
                s4 = DataGridView1.Item(5, i).Value.replace(" ", "Δ")
                warn = "1"
            Else
                s4 = DataGridView1.Item(5, i).Value
            End If

            sp = ""
            If DataGridView1.Item(6, i).Value <> "" Then
                x1 = DataGridView1.Item(6, i).Value.length
            Else
                x1 = 0
            End If
            For i1 = 0 To x1 - 1 Step 1
                sp = sp & " "
            Next i1
            If DataGridView1.Item(6, i).Value = sp And sp.Length > 0 Then
                s5 = DataGridView1.Item(6, i).Value.replace(" ", "Δ")
                warn = "1"
            Else
                s5 = DataGridView1.Item(6, i).Value
            End If


            sp = ""
            If DataGridView1.Item(7, i).Value <> "" Then
                x1 = DataGridView1.Item(7, i).Value.length
            Else
                x1 = 0
            End If
            For i1 = 0 To x1 - 1 Step 1
                sp = sp & " "
            Next i1
            If DataGridView1.Item(7, i).Value = sp And sp.Length > 0 Then
                s6 = DataGridView1.Item(7, i).Value.replace(" ", "Δ")
                warn = "1"
            Else
                s6 = DataGridView1.Item(7, i).Value
            End If


            sp = ""
            If DataGridView1.Item(8, i).Value <> "" Then
                x1 = DataGridView1.Item(8, i).Value.length
            Else
                x1 = 0
            End If
            For i1 = 0 To x1 - 1 Step 1
                sp = sp & " "
            Next i1
            If DataGridView1.Item(8, i).Value = sp And sp.Length > 0 Then
                s7 = DataGridView1.Item(8, i).Value.replace(" ", "Δ")
                warn = "1"
            Else
                s7 = DataGridView1.Item(8, i).Value
            End If


            'コマンドオブジェクトを作成
            comm = New OleDbCommand( _
            "INSERT INTO [Sheet1$](" & _
            "比較項目１,演算子,比較項目２," & _
            "（手入力）,計算演算子,計算（代入）項目,計算（手入力）) " & _
            "VALUES(?,?,?,?,?,?,?)", conn)
            ' If(s, "") turns Nothing into an empty string before it becomes a parameter. OleDb
            ' parameters are positional, so their order must follow the column list in the INSERT.
            comm.Parameters.AddWithValue("@p1", If(s1, ""))
            comm.Parameters.AddWithValue("@p2", If(s2, ""))
            comm.Parameters.AddWithValue("@p3", If(s3, ""))
            comm.Parameters.AddWithValue("@p4", If(s4, ""))
            comm.Parameters.AddWithValue("@p5", If(s5, ""))
            comm.Parameters.AddWithValue("@p6", If(s6, ""))
            comm.Parameters.AddWithValue("@p7", If(s7, ""))

            'SQLを実行する
            comm.ExecuteNonQuery()

        Next i


        '接続を閉じる
        conn.Close()
        Cursor = Cursors.Default

        ' The sheet is left with Δ in place; this warning asks the user to turn it back into
        ' spaces in Excel.
        If warn = "1" Then
            MessageBox.Show("半角スペースのみの項目がありました。半角スペースをΔに置換えて出力しています。必ずＥｘｃｅｌにてΔを半角スペースにすべて置換して下さい。", "注意", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        ' Process.Start opens the file through the shell's association for .xls. Any failure is
        ' reported as Excel not being installed.
        Try
            Dim p As New System.Diagnostics.Process
            p.StartInfo.FileName = fullpath
            p.Start()
        Catch ex As Exception
            MessageBox.Show("ＭｉｃｒｏｓｏｆｔＥｘｃｅｌがインストールされていません。")
        End Try

    End Sub

    ''' <summary>
    ''' Imports CASE rows from an Excel sheet. The sheet is read into DataGridView2 as text, each
    ''' row is checked against the lists in DataGridView1's combo columns, and every problem is
    ''' written to a log file on the desktop. Only when no problem is found are the rows copied into
    ''' DataGridView1 and the log deleted. The CASE columns must already exist, because the checks
    ''' read columns 2, 3, 4, 6 and 7 as combo columns.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Dim startup As String = Application.StartupPath
        Dim dirpath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        Dim i As Integer
        Dim deskstop As String = System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Dim fs As String = "\"
        Dim fileName As String = "act_syslog"
        Dim fileExt As String = ".txt"
        Dim full As String = ""
        Dim kensu1, kensu2 As Integer
        Dim sw1 As String = ""
        Dim sw As String = ""
        Dim sw2 As String = ""
        Dim conn As OleDbConnection
        Dim comm As OleDbCommand
        Dim dr As OleDbDataReader
        Dim combo0 As DataGridViewComboBoxColumn
        Dim strm As StreamWriter
        Dim colindex As Integer
        Dim rowindex As Integer
        Dim dresult As DialogResult
        'データグリッドクリア
        kensu1 = DataGridView1.RowCount
        kensu2 = DataGridView2.RowCount
        ' Removing row 0 once for each original row empties whatever an earlier import left in
        ' DataGridView2.
        For i = 0 To kensu2 - 1 Step 1
            DataGridView2.Rows.RemoveAt(0)
        Next i

        'Excelファイル取り込み
        With OpenFileDialog1
            .Title = "ファイルの選択"

            'ファイルが存在しないときは警告
            .CheckFileExists = True

            '読み取り専用チェックボックスを表示
            .ReadOnlyChecked = True
            .ShowReadOnly = True

            '初期表示フォルダ指定
            .RestoreDirectory = True
            .InitialDirectory = dirpath

            'ファイルネームの初期表示名 
            .FileName = ""

            'フィルタ・種別
            .Filter = "Excel(*.xls)|*.xls"
        End With
        'ダイアログの表示と値の取得
        dresult = OpenFileDialog1.ShowDialog()

        '接続を文字列で定義
        conn = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
        "DATA Source=" & OpenFileDialog1.FileName & ";" & _
        " Extended Properties='Excel 8.0;HDR=NO;IMEX=1'")

        ' The connection uses HDR=NO, so the header row comes back as data row 0 and the loop
        ' checks it by hand; IMEX=1 reads mixed columns as text. Cancelling the dialog skips
        ' everything below.
        If dresult = DialogResult.OK Then


            ' A failure to open is reported as the file being in use, and nothing else happens.
            Try
                '接続を開く
                conn.Open()

            Catch ex As Exception
                MessageBox.Show("指定ファイルが使用中です。ファイルを閉じて下さい。")
                Exit Sub
            End Try

            Cursor = Cursors.WaitCursor

            '通し番号制御
            i = 0

            '重複時に配列番号を取得したいのと、重複チェック
            full = deskstop & fs & fileName & fileExt
            ' The log name follows the same numbering as Button9's export: act_syslog.txt, then
            ' act_syslog1.txt and so on.
            Do Until sw1 = "1"
                If System.IO.File.Exists(full) Then
                    '重複時Noカウントアップ
                    i = i + 1
                    full = deskstop & fs & fileName & i & fileExt
                Else
                    '重複不承認でループ脱出
                    sw1 = "1"
                End If
            Loop

            strm = New StreamWriter(full)
            ' The first log line records the time, pattern ID and output item.
            strm.WriteLine(System.DateTime.Now.ToString() & " アフター分岐処理Excel取込 パターンID：" & ComboBox1.Text & " 出力項目：" & ComboBox2.Text)
            comm = conn.CreateCommand()
            comm.CommandText = "SELECT * FROM [sheet1$]"

            Try
                ' A failing SELECT, such as on a workbook without a sheet named sheet1, is logged
                ' and jumps straight to CloseAll.
                dr = comm.ExecuteReader
            Catch ex As Exception
                sw = "1"
                strm.WriteLine("アフター分岐処理インポート用Ｅｘｃｅｌファイルでは有りません。")

                GoTo CloseAll
            End Try

            i = 0

            Do
                If dr.Read = False Then Exit Do

                ' Row 0 must hold exactly the seven header names that Button9 writes, so an
                ' exported file can be read back in. Any mismatch logs a header format error and
                ' stops reading.
                If i = 0 Then
                    If dr.GetValue(0).ToString() = "比較項目１" _
                     And dr.GetValue(1).ToString() = "演算子" _
                    And dr.GetValue(2).ToString() = "比較項目２" _
                     And dr.GetValue(3).ToString() = "（手入力）" _
                      And dr.GetValue(4).ToString() = "計算演算子" _
                        And dr.GetValue(5).ToString() = "計算（代入）項目" _
                     And dr.GetValue(6).ToString() = "計算（手入力）" Then
                    Else
                        sw = "1"
                        strm.WriteLine("アフター分岐処理インポート用Ｅｘｃｅｌファイルでは有りません。ヘッダーフォーマットエラー")
                        Exit Do
                    End If
                Else
                    ' Data row i goes to DataGridView2 row i - 1. GetString throws on a DBNull or
                    ' non-text cell, and each such cell becomes an empty string.
                    DataGridView2.Rows.Add()
                    Try
                        DataGridView2.Item(0, i - 1).Value = dr.GetString(0)
                    Catch ex As Exception
                        DataGridView2.Item(0, i - 1).Value = ""
                    End Try
                    Try
                        DataGridView2.Item(1, i - 1).Value = dr.GetString(1)
                    Catch ex As Exception
                        DataGridView2.Item(1, i - 1).Value = ""
                    End Try
                    Try
                        DataGridView2.Item(2, i - 1).Value = dr.GetString(2)
                    Catch ex As Exception
                        DataGridView2.Item(2, i - 1).Value = ""
                    End Try
                    Try
                        DataGridView2.Item(3, i - 1).Value = dr.GetString(3)
                    Catch ex As Exception
                        DataGridView2.Item(3, i - 1).Value = ""
                    End Try
                    Try
                        DataGridView2.Item(4, i - 1).Value = dr.GetString(4)
                    Catch ex As Exception
                        DataGridView2.Item(4, i - 1).Value = ""
                    End Try
                    Try
                        DataGridView2.Item(5, i - 1).Value = dr.GetString(5)
                    Catch ex As Exception
                        DataGridView2.Item(5, i - 1).Value = ""
                    End Try
                    Try
                        DataGridView2.Item(6, i - 1).Value = dr.GetString(6)
                    Catch ex As Exception
                        DataGridView2.Item(6, i - 1).Value = ""
                    End Try
                End If


                i = i + 1
            Loop

            ' i counts the rows read, including the header, so 0 or 1 means there were no data
            ' rows.
            If i <= 1 Then
                strm.WriteLine("処理対象データが有りません。")
                sw = "1"
            Else

                Dim datatemp As DataGridView
                datatemp = Me.DataGridView1

                kensu2 = DataGridView2.RowCount

                ' Checks do not stop at the first error. Every row and field is checked so the log
                ' lists all problems, each with a 1-based row number counted from the first data
                ' row. The Like and comma rules are not checked here; Button2 applies them when
                ' saving.
                For i = 0 To kensu2 - 1 Step 1
                    '記号チェック


                    If DataGridView2.Item(0, i).Value <> "" Then
                        ' Items must match the list text exactly, for example "  12:name" with its
                        ' padding. The combo columns were filled by gridmake from the filtered
                        ' ocnv_tbl.
                        combo0 = datatemp.Columns(2)
                        If combo0.Items.Contains(DataGridView2.Item(0, i).Value) = False Then
                            strm.WriteLine("比較項目１の項目フォーマットエラー（" & i + 1 & "行目）です。")
                            sw = "1"
                        End If
                    Else
                        strm.WriteLine("比較項目１の必須エラー（" & i + 1 & "行目）です。")
                        sw = "1"
                    End If

                    If DataGridView2.Item(1, i).Value <> "" Then
                        combo0 = datatemp.Columns(3)
                        If combo0.Items.Contains(DataGridView2.Item(1, i).Value) = False Then
                            strm.WriteLine("演算子の項目フォーマットエラー（" & i + 1 & "行目）です。")
                            sw = "1"
                        End If
                    Else
                        strm.WriteLine("演算子の必須エラー（" & i + 1 & "行目）です。")
                        sw = "1"
                    End If

                    ' As in Button2, exactly one of comparison item 2 and the manual value must be
                    ' set. A listed item together with a manual value is an error, and so is
                    ' neither.
                    If DataGridView2.Item(2, i).Value <> "" Then
                        combo0 = datatemp.Columns(4)
                        If combo0.Items.Contains(DataGridView2.Item(2, i).Value) = False Then
                            strm.WriteLine("比較項目２の項目フォーマットエラー（" & i + 1 & "行目）です。")
                            sw = "1"
                        Else
                            If DataGridView2.Item(3, i).Value <> "" Then
                                strm.WriteLine("（手入力）と比較項目２の両設定エラー（" & i + 1 & "行目）です。")
                                sw = "1"
                            End If
                        End If
                    Else
                        If DataGridView2.Item(3, i).Value = "" Then
                            strm.WriteLine("（手入力）と比較項目２の両未設定エラー（" & i + 1 & "行目）です。")
                            sw = "1"
                        End If
                    End If


                    ' The calculation operator is required and must be one of column 6's entries.
                    If DataGridView2.Item(4, i).Value <> "" Then
                        combo0 = datatemp.Columns(6)
                        If combo0.Items.Contains(DataGridView2.Item(4, i).Value) = False Then
                            strm.WriteLine("計算演算子の項目フォーマットエラー（" & i + 1 & "行目）です。")
                            sw = "1"
                        End If
                    Else
                        strm.WriteLine("計算演算子の必須エラー（" & i + 1 & "行目）です。")
                        sw = "1"
                    End If


                    ' The calculation item and the manual calculation value follow the same
                    ' one-of-two rule as the comparison pair.
                    If DataGridView2.Item(5, i).Value <> "" Then
                        combo0 = datatemp.Columns(7)
                        If combo0.Items.Contains(DataGridView2.Item(5, i).Value) = False Then
                            strm.WriteLine("計算（代入）項目の項目フォーマットエラー（" & i + 1 & "行目）です。")
                            sw = "1"
                        Else
                            If DataGridView2.Item(6, i).Value <> "" Then
                                strm.WriteLine("計算（手入力）と計算（代入）項目の両設定エラー（" & i + 1 & "行目）です。")
                                sw = "1"
                            End If
                        End If
                    Else
                        If DataGridView2.Item(6, i).Value = "" Then
                            strm.WriteLine("計算（手入力）と計算（代入）項目の両未設定エラー（" & i + 1 & "行目）です。")
                            sw = "1"
                        End If
                    End If
                Next i
            End If

' Reached both normally and through GoTo after a failed SELECT. The connection and the log are
' closed in either case.
CloseAll:
            '接続を閉じる
            conn.Close()
            strm.Close()

            ' sw2 marks that row 0 of DataGridView1 has no comparison item yet, meaning the grid
            ' still holds an unfilled first row.
            If IsDBNull(DataGridView1.Item(2, 0).Value) = True Then
                sw2 = "1"
            Else
                If DataGridView1.Item(2, 0).Value = "" Then
                    sw2 = "1"
                End If
            End If

            'エラーが無かったらデータグリッドにデータセット、有った場合削除
            Select Case sw
                ' On success the log is deleted and the imported rows are placed relative to the
                ' current cell.
                Case ""
                    Dim y As Integer
                    System.IO.File.Delete(full)
                    '現在のセルの行数列数
                    colindex = DataGridView1.CurrentCell.ColumnIndex
                    rowindex = DataGridView1.CurrentCell.RowIndex
                    y = 0
                    For i = 0 To kensu2 - 1 Step 1

                        '処理項目が空白の時に行追加しないように
                        If (i = 0) And (rowindex = 0) And (sw2 = "1") Then
                            y = 0
                        Else
                            If sw2 = "1" Then
                                y = y + 1
                            Else
                                y = rowindex + i + 1
                            End If
                            DataGridView1.Rows.Insert(y)
                        End If
                        ' The process name is set on every placed row. Column 9 is left for
                        ' Button2 to fill when saving.
                        DataGridView1.Item(0, y).Value = "分岐処理（ＣＡＳＥ）"
                        DataGridView1.Item(2, y).Value = DataGridView2.Item(0, i).Value
                        DataGridView1.Item(3, y).Value = DataGridView2.Item(1, i).Value
                        DataGridView1.Item(4, y).Value = DataGridView2.Item(2, i).Value
                        DataGridView1.Item(5, y).Value = DataGridView2.Item(3, i).Value
                        DataGridView1.Item(6, y).Value = DataGridView2.Item(4, i).Value
                        DataGridView1.Item(7, y).Value = DataGridView2.Item(5, i).Value
                        DataGridView1.Item(8, y).Value = DataGridView2.Item(6, i).Value

                    Next i
                    DataGridView1.Columns(0).ReadOnly = True

                    '最上段行に表示
                    DataGridView1.FirstDisplayedScrollingColumnIndex = 0
                    MessageBox.Show("Ｅｘｃｅｌファイルの取込が完了しました。")
                ' On any error the grid is left unchanged and the log file stays on the desktop
                ' for the user to read.
                Case Else
                    MessageBox.Show("Ｅｘｃｅｌファイルにエラーが有ります。デスクトップのＬＯＧファイルをご確認下さい。")
            End Select
            Cursor = Cursors.Default

        End If
    End Sub

End Class
