Public Class Form3
    'パターン作成画面３の「戻る」ボタンをクリックされた時
    Private Sub Form3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' form1 was hidden by making it transparent and removing it from the taskbar, as form1
        ' hides Form2. This runs on every close, including the close after the pattern is saved.
        form1.Opacity = 100
        form1.ShowInTaskbar = 1
        form1.Show()
        form1.Activate()
    End Sub

    ''' <summary>
    ''' Copies the pattern fields from form1 and fills the input item list of column 2 from form1's
    ''' grid. With Form5.CheckBox1 checked, the saved output items, calculation rows, post-conversion
    ''' row and output separators of the pattern are loaded. Every grid row has NO = row index + 1,
    ''' and the grid keeps its one trailing new row, which Form4 and Form15-18 rely on.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim j As Integer                                        'カウンター
        Dim ws_patern_id As String                              'パターンＩＤ
        Dim ws_posision As String                               '入力項目ＮＯ

        Patern_idTextBox.Text = form1.Patern_idTextBox.Text                         'パターンＩＤ
        Patern_nameTextBox.Text = form1.Patern_nameTextBox.Text                     'パタンー名
        Jpn_chg_flgCheckBox.Checked = form1.Jpn_chg_flgCheckBox.Checked             '漢字ＥＵＣ変換有無
        Jpn_chg_cdTextBox.Text = form1.Jpn_chg_cdTextBox.Text                       '変換コード
        Sum_flgCheckBox.Checked = form1.Sum_flgCheckBox.Checked                     'サマリー処理有無
        Sepa_char_iTextBox.Text = form1.Sepa_char_iTextBox.Text                     '項目間文字  
        Siege_char_iTextBox.Text = form1.Siege_char_iTextBox.Text                   '項目囲み文字
        Patern_expTextBox.Text = form1.Patern_expTextBox.Text                       'パターン説明
        Head_posisionTextBox.Text = form1.Head_posisionTextBox.Text                 '見出し行数
        Data_posisionTextBox.Text = form1.Data_posisionTextBox.Text                 '項目行数

        'Tooltip追加
        Dim mytooltip As New System.Windows.Forms.ToolTip()
        mytooltip.AutoPopDelay = 5000       ' toolTipが表示されている時間
        mytooltip.InitialDelay = 1000    ' マウスオーバーしてからtoolTipが表示されるまでの時間
        mytooltip.ReshowDelay = 500         ' マウスをずらしてから別のtoolTipが表示されるまでの時間
        mytooltip.ShowAlways = True         ' 非アクティブであってもtoolTipを表示するか
        mytooltip.BackColor = Color.LemonChiffon    ' toolTipの背景色
        ' ボタンのインスタンスと表示させる文字列を設定
        ' パターンＩＤ
        mytooltip.SetToolTip(Patern_idTextBox, "パターン説明：" & form1.Patern_expTextBox.Text)
        'パターン名
        mytooltip.SetToolTip(Patern_nameTextBox, "パターン説明：" & form1.Patern_expTextBox.Text)

        '入力項目コンボボックスに入力項目を設定する
        IpositionnoDataGridViewTextBoxColumn.Items.Add("")             '入力項目なし（計算項目）
        ' The same text Form4 and Form15-18 build: the item number right-aligned to four
        ' characters, a colon and the name, e.g. "   2:数量". Button3 reads the number back from the
        ' first four characters.
        For j = 0 To form1.DataGridView1.RowCount - 1
            ws_posision = form1.DataGridView1(0, j).Value
            IpositionnoDataGridViewTextBoxColumn.Items.Add(ws_posision.PadLeft(4) & ":" & form1.DataGridView1(1, j).Value)
        Next

        '訂正の場合、登録済の出力パターンを表示する
        If Form5.CheckBox1.Checked = True Then
            ws_patern_id = Patern_idTextBox.Text

            'パターンテーブルから出力区切り文字・出力囲み文字・ヘッダー出力有無・CV後処理有無を取得する
            Me.Patern_tblTableAdapter.FillBy(Me.ActconvertDataSet.patern_tbl, ws_patern_id)
            Dim table As DataTable = Me.ActconvertDataSet.patern_tbl
            Dim spa As String = Convert.ToString(table.Rows(0)(6))
            ' The codes come back padded to char(10), so a space separator trims to "" and is told
            ' apart from an empty value by its untrimmed text.
            If Trim(spa) = "," Then
                sepa_char_o_fm3.SelectedIndex = 0
            ElseIf Trim(spa) = "Tab" Then
                sepa_char_o_fm3.SelectedIndex = 1
            ElseIf spa.StartsWith(" ") Then
                sepa_char_o_fm3.SelectedIndex = 2
            End If
            Dim sig As String = Trim(Convert.ToString(table.Rows(0)(8)))
            If sig = "" Then
                siege_char_o_fm3.SelectedIndex = 0
            ElseIf sig = """" Then
                siege_char_o_fm3.SelectedIndex = 1
            ElseIf sig = "'" Then
                siege_char_o_fm3.SelectedIndex = 2
            End If
            Call char_o_set()
            If Not IsDBNull(table.Rows(0)(12)) Then
                Head_outCheckBox.Checked = table.Rows(0)(12)                      'ヘッダー出力有無
            End If
            If Not IsDBNull(table.Rows(0)(13)) Then
                Cv_aft_jobCheckBox.Checked = table.Rows(0)(13)                    'CV後処理有無
            End If

            '出力項目・出力計算項目・CV後処理テーブルを抽出する
            Ocnv_tblTableAdapter.FillBy(ActconvertDataSet.ocnv_tbl, ws_patern_id)
            Ocnv_cal_tbl2TableAdapter.FillBy(ActconvertDataSet.ocnv_cal_tbl2, ws_patern_id)
            Ocnv_cva_tblTableAdapter.FillBy(ActconvertDataSet.ocnv_cva_tbl, ws_patern_id)

            Dim Dt_ocnv_tbl As DataTable = ActconvertDataSet.ocnv_tbl
            'グリッドに出力順になるように出力項目をセットする
            For j = 0 To Dt_ocnv_tbl.Rows.Count - 1
                '行を雛形に追加する
                Ocnv_tblDataGridView.Rows.Add()
                'NOをセットする
                Ocnv_tblDataGridView(0, j).Value = Dt_ocnv_tbl.Rows(j).Item("o_position_no")
                '項目名称をセットする
                Ocnv_tblDataGridView(1, j).Value = Dt_ocnv_tbl.Rows(j).Item("o_item_name")
                '入力項目をセットする（入力項目なしは計算項目）
                If IsDBNull(Dt_ocnv_tbl.Rows(j).Item("i_position_no")) Then
                    Ocnv_tblDataGridView(2, j).Value = ""
                Else
                    ws_posision = Dt_ocnv_tbl.Rows(j).Item("i_position_no")
                    Ocnv_tblDataGridView(2, j).Value = ws_posision.PadLeft(4) & ":" & form1.DataGridView1(1, CInt(ws_posision) - 1).Value
                End If
                'パターンＩＤをセットする
                Ocnv_tblDataGridView(4, j).Value = Dt_ocnv_tbl.Rows(j).Item("patern_id")
                '出力項目ＮＯをセットする
                Ocnv_tblDataGridView(5, j).Value = Dt_ocnv_tbl.Rows(j).Item("o_item_no")
                '計算項目が登録されていれば編集済にする
                Ocnv_tblDataGridView(6, j).Value = (ActconvertDataSet.ocnv_cal_tbl2.Select("o_position_no = " & (j + 1)).Length > 0)
            Next
        End If

        Me.Activate()
        Ocnv_tblDataGridView.Focus()                       ' フォーカスの設定
        ' Form4 reads the current cell's row, so the grid always has one; row 0 is the trailing new
        ' row when there are no output items yet.
        Ocnv_tblDataGridView.CurrentCell = Ocnv_tblDataGridView.Rows(0).Cells(1)   'セルを選択する
    End Sub

    ''' <summary>
    ''' Sets the hidden Sepa_char_oTextBox and Siege_char_oTextBox to the codes stored in patern_tbl
    ''' and read by Form6: ",", "Tab" or " ", and "", a double quote or a single quote.
    ''' </summary>
    Private Sub char_o_set()
        '出力区切り文字名称に対応する出力区切り文字をセットする
        Select Case sepa_char_o_fm3.SelectedItem
            Case ",（カンマ区切り）"
                Sepa_char_oTextBox.Text = ","
            Case "Ｔａｂ（Ｔａｂ区切り）"
                Sepa_char_oTextBox.Text = "Tab"
            Case "スペース（スペース区切り）"
                Sepa_char_oTextBox.Text = " "
        End Select

        '出力囲み文字名称に対応する出力囲み文字をセットする
        Select Case siege_char_o_fm3.SelectedItem
            Case "なし"
                Siege_char_oTextBox.Text = ""
            Case """（ダブルコーテーション）"
                Siege_char_oTextBox.Text = """"
            Case "'（シングルコーテーション）"
                Siege_char_oTextBox.Text = "'"
        End Select
    End Sub

    Private Sub sepa_char_o_fm3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles sepa_char_o_fm3.Leave
        If Me.ActiveControl.CausesValidation = True Then
            sepa_char_o_fm3.BackColor = Color.White
            If sepa_char_o_fm3.Text = "" Then
                sepa_char_o_fm3.BackColor = Color.Red
                MessageBox.Show("区切り文字は必須選択です")
                sepa_char_o_fm3.Focus()
            End If
        End If
        Call char_o_set()
    End Sub

    Private Sub siege_char_o_fm3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles siege_char_o_fm3.Leave
        If Me.ActiveControl.CausesValidation = True Then
            siege_char_o_fm3.BackColor = Color.White
            If siege_char_o_fm3.Text = "" Then
                siege_char_o_fm3.BackColor = Color.Red
                MessageBox.Show("囲み文字は必須選択です")
                siege_char_o_fm3.Focus()
            End If
        End If
        Call char_o_set()
    End Sub

    ''' <summary>
    ''' Reads the heading line (the first line) of an output sample file, splits it by the chosen
    ''' output separator and puts the names, quote characters stripped, into the grid as new rows.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim str_w_dat As String = ""                            'ワーク文字列
        Dim SplitS() As String = {" "}                          '分割文字列
        Dim Split_char() As Char = {","c}                       '分割文字
        Dim Split_char_t() As Char = {ControlChars.Tab}         '分割文字
        Dim Split_char_s() As Char = {" "c}                     '分割文字
        Dim Siege_char() As Char = {""""c, "'"c}                '囲み文字
        Dim j As Integer                                        'カウンター

        '出力区切り文字をチェック
        sepa_char_o_fm3.BackColor = Color.White
        If sepa_char_o_fm3.Text = "" Then
            sepa_char_o_fm3.BackColor = Color.Red
            MessageBox.Show("区切り文字は必須選択です")
            sepa_char_o_fm3.Focus()
            Exit Sub
        End If

        With OpenFileDialog1
            .Title = "ファイルの選択"
            .CheckFileExists = True
            .ReadOnlyChecked = True
            .ShowReadOnly = True
            .RestoreDirectory = True
            .InitialDirectory = ""
            .FileName = ""
            .Filter = "CSV(*.csv)|*.csv|TXT(*.txt)|*.txt|すべてのﾌｧｲﾙ(*.*)|*.*"
        End With
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If

        'ファイルの文字コードを判定し、見出し行を読む
        Dim FileByte2() As Byte = IO.File.ReadAllBytes(OpenFileDialog1.FileName)
        Dim enc As System.Text.Encoding = form1.GetCode(FileByte2)
        Dim sr As New System.IO.StreamReader(OpenFileDialog1.FileName, enc)
        str_w_dat = sr.ReadLine
        sr.Close()

        Select Case sepa_char_o_fm3.SelectedItem
            Case ",（カンマ区切り）"
                SplitS = str_w_dat.Split(Split_char)
            Case "Ｔａｂ（Ｔａｂ区切り）"
                SplitS = str_w_dat.Split(Split_char_t)
            Case "スペース（スペース区切り）"
                SplitS = str_w_dat.Split(Split_char_s)
        End Select

        '見出しの項目名称で出力項目を作り直す
        Ocnv_tblDataGridView.Rows.Clear()
        For j = 0 To SplitS.Length - 1
            '行を雛形に追加する
            Ocnv_tblDataGridView.Rows.Add()
            'NOをセットする
            Ocnv_tblDataGridView(0, j).Value = (j + 1)
            '項目名称をセットする（囲み文字を削除）
            Ocnv_tblDataGridView(1, j).Value = SplitS(j).Trim(Siege_char)
            '入力項目をセットする
            Ocnv_tblDataGridView(2, j).Value = ""
            'パターンＩＤをセットする
            Ocnv_tblDataGridView(4, j).Value = Patern_idTextBox.Text
            '出力項目ＮＯをセットする
            Ocnv_tblDataGridView(5, j).Value = (j + 1)
            '編集済をセットする
            Ocnv_tblDataGridView(6, j).Value = False
        Next
        Ocnv_tblDataGridView.Focus()
        Ocnv_tblDataGridView.CurrentCell = Ocnv_tblDataGridView.Rows(0).Cells(1)   'セルを選択する
    End Sub

    '戻る
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes the current output row and renumbers NO and o_item_no. The calculation rows of the
    ''' deleted position go too, and those of the positions after it move up with their items.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim intRow As Integer
        Dim rowItem As DataRow

        intRow = Ocnv_tblDataGridView.CurrentCell.RowIndex
        ' 新規行は削除できない
        If Ocnv_tblDataGridView.Rows(intRow).IsNewRow Then
            Exit Sub
        End If
        Ocnv_tblDataGridView.Rows.RemoveAt(intRow)

        ' o_position_no is 1-based: grid row 0 is position 1. The later positions are moved in
        ' ascending order, so no row takes a position another row still holds.
        For Each rowItem In ActconvertDataSet.ocnv_cal_tbl2.Select("o_position_no = " & (intRow + 1))
            rowItem.Delete()
        Next
        For Each rowItem In ActconvertDataSet.ocnv_cal_tbl2.Select("o_position_no > " & (intRow + 1), "o_position_no")
            rowItem.Item("o_position_no") = rowItem.Item("o_position_no") - 1
        Next

        ' 最終行（新規行）を除きNOを振り直す
        For intRow = 0 To Ocnv_tblDataGridView.RowCount - 2
            Ocnv_tblDataGridView(0, intRow).Value = intRow + 1
            Ocnv_tblDataGridView(5, intRow).Value = intRow + 1
        Next
    End Sub

    '計算項目編集
    Private Sub Ocnv_tblDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Ocnv_tblDataGridView.CellContentClick
        ' Form4 reads the current cell's row when it loads and again when it saves.
        If e.ColumnIndex = 3 And e.RowIndex >= 0 Then
            ' 新規行（未入力）は計算項目を登録できない
            If Ocnv_tblDataGridView.Rows(e.RowIndex).IsNewRow Then
                Exit Sub
            End If
            Form4.ShowDialog()
            ' The closed dialog is dropped, so the next item opens a freshly loaded Form4.
            Form4.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Gives a row the user has just added its NO, patern_id, o_item_no and 編集済 = False, and
    ''' requires an item name. As in form1, Button2 has CausesValidation off, so going back skips
    ''' the check.
    ''' </summary>
    Private Sub Ocnv_tblDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles Ocnv_tblDataGridView.CellValidating

        ' 変数定義
        Dim wcntrol_valu As String
        Dim wrow As Integer

        wcntrol_valu = e.FormattedValue.ToString()
        wrow = e.RowIndex

        ' 新規行（未入力）はチェックしない
        ' Under Mono the row the user types into is still the new row while its first cell is
        ' validated, so only a new row whose cell keeps its value is skipped.
        If Ocnv_tblDataGridView.Rows(wrow).IsNewRow And wcntrol_valu = Convert.ToString(Ocnv_tblDataGridView(e.ColumnIndex, wrow).FormattedValue) Then
            Exit Sub
        End If

        ' 追加された行に NO・パターンＩＤ・出力項目ＮＯ・編集済 をセットする
        If IsNothing(Ocnv_tblDataGridView(0, wrow).Value) Then
            Ocnv_tblDataGridView(0, wrow).Value = wrow + 1
            Ocnv_tblDataGridView(4, wrow).Value = Patern_idTextBox.Text
            Ocnv_tblDataGridView(5, wrow).Value = wrow + 1
            Ocnv_tblDataGridView(6, wrow).Value = False
        End If

        Select Case e.ColumnIndex
            Case 1
                ' 項目名称
                If Me.ActiveControl.CausesValidation = True Then
                    If wcntrol_valu = "" Then
                        MessageBox.Show("項目名称は、必須入力です")
                        e.Cancel = True
                    End If
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Checks the output separator, the quote character and every item name; with CV後処理有無
    ''' checked it opens Form14, whose steps Form15-18 write into row 0 of Ocnv_cva_tblDataGridView.
    ''' Then the whole pattern is saved: patern_tbl, icnv_tbl from form1's grid, ocnv_tbl from this
    ''' grid, ocnv_cal_tbl2 as Form4 left it here and the ocnv_cva_tbl row. The pattern's old rows
    ''' in the four item tables are deleted and the current ones inserted.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        '変数宣言
        Dim KetStatus As String
        Dim wselect_row As Integer
        Dim i As Integer
        Dim ws_patern_id As String
        Dim rowItem As DataRow
        Dim ws_posision As String

        KetStatus = "0"
        wselect_row = 0

        ' The checks run from the last field to the first, as in Form2, so the first failing field
        ' gets the focus.
        '項目名称のチェック（最終行は新規行）
        For i = 0 To Ocnv_tblDataGridView.RowCount - 2
            If IsDBNull(Ocnv_tblDataGridView(1, i).Value) Then
                KetStatus = "3"
                wselect_row = i
                Exit For
            ElseIf Ocnv_tblDataGridView(1, i).Value = "" Then
                KetStatus = "3"
                wselect_row = i
                Exit For
            End If
        Next
        '囲み文字をチェック
        siege_char_o_fm3.BackColor = Color.White
        If siege_char_o_fm3.Text = "" Then
            siege_char_o_fm3.BackColor = Color.Red
            KetStatus = "2"
        End If
        '区切り文字をチェック
        sepa_char_o_fm3.BackColor = Color.White
        If sepa_char_o_fm3.Text = "" Then
            sepa_char_o_fm3.BackColor = Color.Red
            KetStatus = "1"
        End If

        Select Case KetStatus
            Case "1"          '区切り文字
                MessageBox.Show("必須項目が入力されていません")
                sepa_char_o_fm3.Focus()
                Exit Sub
            Case "2"          '囲み文字
                MessageBox.Show("必須項目が入力されていません")
                siege_char_o_fm3.Focus()
                Exit Sub
            Case "3"          '項目名称
                MessageBox.Show("項目名称は、必須入力です")
                Ocnv_tblDataGridView.Focus()
                Ocnv_tblDataGridView.CurrentCell = Ocnv_tblDataGridView.Rows(wselect_row).Cells(1)   'セルを選択する
                Exit Sub
        End Select

        'CV後処理の登録（ソート・削除・コピー編集・編集はForm15～18がCV後処理の行に書き込む）
        If Cv_aft_jobCheckBox.Checked = True Then
            Form14.ShowDialog()
        End If
        ' Form15-18 add the row through the binding source, which keeps it pending until EndEdit.
        Ocnv_cva_tblBindingSource.EndEdit()

        ws_patern_id = Patern_idTextBox.Text
        Call char_o_set()

        'パターンテーブル（新規は追加、訂正は更新）
        If Form5.CheckBox1.Checked = True Then
            Patern_tblTableAdapter.FillBy(ActconvertDataSet.patern_tbl, ws_patern_id)
            rowItem = ActconvertDataSet.patern_tbl.Rows(0)
        Else
            ActconvertDataSet.patern_tbl.Clear()
            rowItem = ActconvertDataSet.patern_tbl.NewRow
        End If
        ' Column order as Form2 reads the row back.
        rowItem.Item(0) = ws_patern_id                              'パターンＩＤ
        rowItem.Item(1) = Patern_nameTextBox.Text                   'パターン名
        rowItem.Item(2) = Jpn_chg_flgCheckBox.Checked               '漢字ＥＵＣ変換有無
        rowItem.Item(3) = Jpn_chg_cdTextBox.Text                    '変換コード
        rowItem.Item(4) = Sum_flgCheckBox.Checked                   'サマリー処理有無
        rowItem.Item(5) = Sepa_char_iTextBox.Text                   '項目間文字
        rowItem.Item(6) = Sepa_char_oTextBox.Text                   '出力区切り文字
        rowItem.Item(7) = Siege_char_iTextBox.Text                  '項目囲み文字
        rowItem.Item(8) = Siege_char_oTextBox.Text                  '出力囲み文字
        rowItem.Item(9) = Patern_expTextBox.Text                    'パターン説明
        rowItem.Item(10) = CInt(Head_posisionTextBox.Text)          '見出し行数
        rowItem.Item(11) = CInt(Data_posisionTextBox.Text)          '項目行数
        rowItem.Item(12) = Head_outCheckBox.Checked                 'ヘッダー出力有無
        rowItem.Item(13) = Cv_aft_jobCheckBox.Checked               'CV後処理有無
        If Form5.CheckBox1.Checked = False Then
            ActconvertDataSet.patern_tbl.Rows.Add(rowItem)
        End If
        Patern_tblTableAdapter.Update(ActconvertDataSet.patern_tbl)

        ' The item tables are first filled with the pattern's saved rows, which are all marked
        ' deleted; the rows added after them are inserted after the deletes have run.
        '入力項目テーブル（form1の入力項目）
        Icnv_tblTableAdapter.FillBy(ActconvertDataSet.icnv_tbl, ws_patern_id)
        For Each rowItem In ActconvertDataSet.icnv_tbl.Select()
            rowItem.Delete()
        Next
        For i = 0 To form1.DataGridView1.RowCount - 1
            rowItem = ActconvertDataSet.icnv_tbl.NewRow
            rowItem.Item(0) = ws_patern_id                          'パターンＩＤ
            rowItem.Item(1) = form1.DataGridView1(0, i).Value       'NO
            rowItem.Item(2) = form1.DataGridView1(7, i).Value       'NO
            rowItem.Item(3) = form1.DataGridView1(1, i).Value       '項目名称
            rowItem.Item(4) = form1.DataGridView1(2, i).Value       '項目属性
            rowItem.Item(5) = form1.DataGridView1(3, i).Value       'ソートキー
            rowItem.Item(6) = form1.DataGridView1(5, i).Value       'ソート順位
            rowItem.Item(7) = form1.DataGridView1(4, i).Value       '昇順/降順
            ActconvertDataSet.icnv_tbl.Rows.Add(rowItem)
        Next
        Icnv_tblTableAdapter.Update(ActconvertDataSet.icnv_tbl)

        '出力項目テーブル（当画面の出力項目、最終行は新規行）
        Ocnv_tblTableAdapter.FillBy(ActconvertDataSet.ocnv_tbl, ws_patern_id)
        For Each rowItem In ActconvertDataSet.ocnv_tbl.Select()
            rowItem.Delete()
        Next
        For i = 0 To Ocnv_tblDataGridView.RowCount - 2
            rowItem = ActconvertDataSet.ocnv_tbl.NewRow
            rowItem.Item("patern_id") = ws_patern_id                            'パターンＩＤ
            rowItem.Item("o_position_no") = Ocnv_tblDataGridView(0, i).Value    'NO
            rowItem.Item("o_item_no") = Ocnv_tblDataGridView(5, i).Value        '出力項目ＮＯ
            rowItem.Item("o_item_name") = Ocnv_tblDataGridView(1, i).Value      '項目名称
            ' The input item number is the first four characters of the list text; no input item
            ' (a calculated item) is stored as NULL.
            ws_posision = Convert.ToString(Ocnv_tblDataGridView(2, i).Value)
            If ws_posision = "" Then
                rowItem.Item("i_position_no") = DBNull.Value
            Else
                rowItem.Item("i_position_no") = CInt(Trim(ws_posision.Substring(0, 4)))
            End If
            ActconvertDataSet.ocnv_tbl.Rows.Add(rowItem)
        Next
        Ocnv_tblTableAdapter.Update(ActconvertDataSet.ocnv_tbl)

        '出力計算項目テーブル（Form4が登録した行）
        Dim Dt_cal As DataTable = ActconvertDataSet.ocnv_cal_tbl2.Copy()
        Ocnv_cal_tbl2TableAdapter.FillBy(ActconvertDataSet.ocnv_cal_tbl2, ws_patern_id)
        For Each rowItem In ActconvertDataSet.ocnv_cal_tbl2.Select()
            rowItem.Delete()
        Next
        For Each rowItem In Dt_cal.Select()
            ActconvertDataSet.ocnv_cal_tbl2.Rows.Add(rowItem.ItemArray)
        Next
        Ocnv_cal_tbl2TableAdapter.Update(ActconvertDataSet.ocnv_cal_tbl2)

        'CV後処理テーブル（CV後処理なしの時は登録しない）
        Dim Dt_cva As DataTable = ActconvertDataSet.ocnv_cva_tbl.Copy()
        Ocnv_cva_tblTableAdapter.FillBy(ActconvertDataSet.ocnv_cva_tbl, ws_patern_id)
        For Each rowItem In ActconvertDataSet.ocnv_cva_tbl.Select()
            rowItem.Delete()
        Next
        If Cv_aft_jobCheckBox.Checked = True Then
            For Each rowItem In Dt_cva.Select()
                ActconvertDataSet.ocnv_cva_tbl.Rows.Add(rowItem.ItemArray)
            Next
        End If
        Ocnv_cva_tblTableAdapter.Update(ActconvertDataSet.ocnv_cva_tbl)

        MessageBox.Show("コンバートパターンを登録しました")

        ' Closing in this order lets each form bring back the one before it: this form brings back
        ' form1, form1 brings back Form2, and Form2 brings back Form5, which is then refreshed.
        Me.Close()
        form1.Close()
        Form2.Close()
        Form5.Close()
        Form5.Show()
        Form5.Activate()
    End Sub

End Class
