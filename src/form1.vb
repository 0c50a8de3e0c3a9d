''' <summary>
''' Builds and checks a column-definition grid for a conversion pattern whose header settings come
''' from Form2. On load it either reads the sample file chosen in Form2 or, when Form5.CheckBox1 is
''' checked, loads the stored column rows and calculation rows for the pattern ID through table
''' adapters. For a sample file, GetCode guesses the text encoding, charrep joins fields split by a
''' separator inside enclosures, and the heading line gives one grid row per column; columns whose
''' sample value is numeric are marked. DataGridView1_CellValidating checks single cells and
''' Button3_Click checks the whole grid, by the same rules: every column needs a name,
''' ascending/descending and a sort priority are allowed only with a sort key, and priorities run 1
''' to n without gaps. On success Button3 hides this form and shows Form3, while closing it brings
''' Form2 back; calculation rows in ocnv_cal_tbl2 stop a column's numeric or sort-key flag being
''' cleared while a calculation uses it.
''' </summary>
Public Class form1
    'パターン作成画面２の「戻る」ボタンをクリックされた時
    Private Sub form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing this form, by Button2 or the window's close box, hands control back to Form2:
        ' its opacity and taskbar entry are restored before Show and Activate, the same two
        ' properties Button3_Click turns off when this form steps aside for Form3.
        Form2.Opacity = 100
        Form2.ShowInTaskbar = 1
        Form2.Show()
        Form2.Activate()
    End Sub
    ''' <summary>
    ''' Fills the header boxes and DataGridView1 from Form2's selections; grid rows come from the
    ''' file in Form2.OpenFileDialog1 unless Form5.CheckBox1 is checked, when they come from
    ''' icnv_tbl for the pattern ID. By the inline labels the grid columns are 0 number, 1 name, 2
    ''' attribute, 3 sort key, 4 ascending/descending, 5 sort priority, 6 pattern ID and 7 number
    ''' again.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Under Mono, hiding or restoring the form with ShowInTaskbar recreates its handle and
        ' raises Load again; the grid is filled once only.
        If DataGridView1.RowCount > 0 Then Exit Sub

        Dim str_w_dat As String = ""                            'ワーク文字列
        Dim SplitS() As String = {" "}                          '分割文字列
        Dim Split_char() As Char = {","c}                       '分割文字
        Dim Split_char_t() As Char = {ControlChars.Tab}         '分割文字
        Dim Split_char_s() As Char = {" "c}                     '分割文字
        Dim j As Integer                                        'カウンター
        Dim str_sepa_char_i As String                           '項目間文字
        Dim str_siege_char_i As String                          '項目囲み文字
        Dim str_jpn_chg_cd As String                            '変換コード
        Dim head_posision_w As Integer                          '見出し行数
        Dim data_posision_w As Integer                          '項目行数
        Dim ws_posision As String

        str_sepa_char_i = ""
        str_siege_char_i = ""
        str_jpn_chg_cd = ""
        head_posision_w = 0
        data_posision_w = 0
        ws_posision = ""

        '項目間文字名称に対応する項目間文字をセットする
        Select Case Form2.sepa_char_i_fm2.SelectedItem
            ' Display names map to the tokens that the Split choices below and charrep expect: a
            ' literal comma, the word "Tab" rather than a tab character, or a space. A selection
            ' matching none of the cases leaves the separator empty.
            Case ",（カンマ区切り）"
                str_sepa_char_i = ","
            Case "Ｔａｂ（Ｔａｂ区切り）"
                str_sepa_char_i = "Tab"
            Case "スペース（スペース区切り）"
                str_sepa_char_i = " "
        End Select

        '項目囲み文字名称に対応する項目囲み文字をセットする
        Select Case Form2.siege_char_i_fm2.SelectedItem
            Case "なし"
                str_siege_char_i = ""
            Case """（ダブルコーテーション）"
                str_siege_char_i = """"
            Case "'（シングルコーテーション）"
                str_siege_char_i = "'"
        End Select

        '変換コード名称に対応する変換コードをセットする
        Select Case Form2.jpn_chg_cd_fm2.SelectedItem
            ' The codes (SJIS, EUC, JIS, UTF-7, UTF-8, UTF-16) are only shown in Jpn_chg_cdTextBox
            ' in this form; the sample file is decoded with the encoding GetCode finds, not with
            ' this choice.
            Case ""
                str_jpn_chg_cd = ""
            Case "日本語(シフトJIS)"
                str_jpn_chg_cd = "SJIS"
            Case "日本語(EUC)"
                str_jpn_chg_cd = "EUC"
            Case "日本語(JIS)"
                str_jpn_chg_cd = "JIS"
            Case "Unicode (UTF-7)"
                str_jpn_chg_cd = "UTF-7"
            Case "Unicode (UTF-8)"
                str_jpn_chg_cd = "UTF-8"
            Case "Unicode (UTF-16)"
                str_jpn_chg_cd = "UTF-16"
        End Select

        ' The mapped values, not the display names, go into the header boxes, so
        ' Sepa_char_iTextBox holds "Tab" for tab-separated input.
        Patern_idTextBox.Text = Form2.patern_Id_fm2.Text                            'パターンＩＤ
        Patern_nameTextBox.Text = Form2.patern_name_fm2.Text                        'パタンー名
        Jpn_chg_flgCheckBox.Checked = Form2.jpn_chg_flg_fm2.Checked                 '漢字ＥＵＣ変換有無
        Jpn_chg_cdTextBox.Text = str_jpn_chg_cd                                     '変換コード
        Sum_flgCheckBox.Checked = Form2.sum_flg_fm2.Checked                         'サマリー処理有無
        Sepa_char_iTextBox.Text = str_sepa_char_i                                   '項目間文字  
        Siege_char_iTextBox.Text = str_siege_char_i                                 '項目囲み文字
        Patern_expTextBox.Text = Form2.patern_exp_fm2.Text                          'パターン説明
        Head_posisionTextBox.Text = Form2.head_posision_fm2.Text                    '見出し行数
        Data_posisionTextBox.Text = Form2.data_posision_fm2.Text                    '項目行数

        'Tooltip追加
        Dim mytooltip As New System.Windows.Forms.ToolTip()
        mytooltip.AutoPopDelay = 5000       ' toolTipが表示されている時間
        mytooltip.InitialDelay = 1000    ' マウスオーバーしてからtoolTipが表示されるまでの時間
        mytooltip.ReshowDelay = 500         ' マウスをずらしてから別のtoolTipが表示されるまでの時間
        mytooltip.ShowAlways = True         ' 非アクティブであってもtoolTipを表示するか
        mytooltip.BackColor = Color.LemonChiffon    ' toolTipの背景色
        ' ボタンのインスタンスと表示させる文字列を設定
        ' パターンＩＤ
        mytooltip.SetToolTip(Patern_idTextBox, "パターン説明：" & Form2.patern_exp_fm2.Text)
        'パターン名
        mytooltip.SetToolTip(Patern_nameTextBox, "パターン説明：" & Form2.patern_exp_fm2.Text)


        '取込不可フラグ(明細１取込)がチェックされていない場合
        If Form5.CheckBox1.Checked = False Then

            'ファイルから項目情報を取得し、データグリッドに追加する
            Dim Fs As IO.FileStream = New IO.FileStream(Form2.OpenFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)
            ' The whole file is read into a byte array sized from its length so GetCode can score
            ' every byte; the file is then opened a second time as text with the encoding it
            ' returns. An empty file gives a zero-length array, for which GetCode returns
            ' Encoding.Default.
            Dim FileByte2(CType(Fs.Length - 1, Integer)) As Byte
            Fs.Read(FileByte2, 0, FileByte2.Length)
            Fs.Close()
            Dim enc As System.Text.Encoding = GetCode(FileByte2)
            Dim sr As New System.IO.StreamReader(Form2.OpenFileDialog1.FileName, enc)

            head_posision_w = CInt(Form2.head_posision_fm2.Text) - 1              '見出し行数
            If CInt(Form2.head_posision_fm2.Text) = 0 Then
                data_posision_w = CInt(Form2.data_posision_fm2.Text) - 1          '項目行数 -1
                For j = 0 To data_posision_w                                '項目行数-1回数読み飛ばす
                    str_w_dat = charrep(sr.ReadLine, str_sepa_char_i, str_siege_char_i)
                Next
            Else
                ' The heading line is taken as read, without charrep, and is split exactly as it
                ' stands.
                For j = 0 To head_posision_w                                '見出し行数回数読み飛ばす
                    str_w_dat = sr.ReadLine
                Next
            End If

            ' The separator token picks the split character; for an empty separator no case runs
            ' and SplitS keeps its initial one-element array, so one row is made.
            Select Case str_sepa_char_i
                Case ","
                    SplitS = str_w_dat.Split(Split_char)
                Case "Tab"
                    SplitS = str_w_dat.Split(Split_char_t)
                Case " "
                    SplitS = str_w_dat.Split(Split_char_s)
            End Select

            'グリッドの先頭行に項目名称(１行目)を設定
            PriorityorderDataGridViewTextBoxColumn.Items.Add("")             'ソート順位コンボボックスに空白を入れる                                          
            ' The priority drop-down offers a blank plus 1 to 10, matching the limit of ten sort
            ' keys that Button3_Click enforces; the guard at the top of Load keeps these items
            ' from being added twice.
            PriorityorderDataGridViewTextBoxColumn.Items.Add("1")            '順位１
            PriorityorderDataGridViewTextBoxColumn.Items.Add("2")            '順位２
            PriorityorderDataGridViewTextBoxColumn.Items.Add("3")            '順位３
            PriorityorderDataGridViewTextBoxColumn.Items.Add("4")            '順位４
            PriorityorderDataGridViewTextBoxColumn.Items.Add("5")            '順位５
            PriorityorderDataGridViewTextBoxColumn.Items.Add("6")            '順位６
            PriorityorderDataGridViewTextBoxColumn.Items.Add("7")            '順位７
            PriorityorderDataGridViewTextBoxColumn.Items.Add("8")            '順位８
            PriorityorderDataGridViewTextBoxColumn.Items.Add("9")            '順位９
            PriorityorderDataGridViewTextBoxColumn.Items.Add("10")           '順位１０

            ' One grid row per heading field: the number in columns 0 and 7 is the 1-based field
            ' position, the three flags start at 0 and the priority blank, so sort and attribute
            ' choices are left to the user.
            For j = 0 To SplitS.Length - 1
                '行を雛形に追加する
                DataGridView1.Rows.Add()
                'NOをセットする
                DataGridView1(0, j).Value = (j + 1)
                '項目名称をセットする
                ws_posision = SplitS(j).TrimStart(CType(str_siege_char_i, Char))   'ESCAPE文字を先頭から削除(先頭から２バイト文字が続き先頭が文字化けする)
                ' TrimStart and TrimEnd strip every leading and trailing enclosure character, so a
                ' quoted name loses its quotes while enclosure characters inside the text stay.
                ws_posision = ws_posision.TrimEnd(CType(str_siege_char_i, Char))     'ESCAPE文字を末尾から削除(末続から２バイト文字が続き末尾が文字化けする)
                DataGridView1(1, j).Value = ws_posision
                '項目属性をセットする
                DataGridView1(2, j).Value = 0
                'ソートキーをセットする
                DataGridView1(3, j).Value = 0
                '昇順/降順をセットする
                DataGridView1(4, j).Value = 0
                'ソート順位をセットする
                DataGridView1(5, j).Value = ""
                'パターンＩＤをセットする
                DataGridView1(6, j).Value = Form2.patern_Id_fm2.Text
                'NOをセットする
                DataGridView1(7, j).Value = (j + 1)
            Next

            ' With a heading line, the data line lies further on and is reached by reading on from
            ' the heading; without one, str_w_dat already holds the data line.
            If head_posision_w >= 0 Then
                data_posision_w = Form2.data_posision_fm2.Text - 1              '項目行数-1
                ' A sample that ends before the data line reads it as empty, so no column is
                ' marked numeric.
                For j = 0 To data_posision_w - head_posision_w - 1              '見出し行数、項目行数から項目行数-1回数読み飛ばす
                    ' Appending "" turns the Nothing that ReadLine returns past the end of the
                    ' file into a string, so charrep and Split get an empty line rather than
                    ' Nothing.
                    str_w_dat = charrep(sr.ReadLine & "", str_sepa_char_i, str_siege_char_i)
                Next
                '項目１行目を１項目づつ配列に格納してデータグリッドに追記
                Select Case str_sepa_char_i
                    Case ","
                        SplitS = str_w_dat.Split(Split_char)
                    Case "Tab"
                        SplitS = str_w_dat.Split(Split_char_t)
                    Case " "
                        SplitS = str_w_dat.Split(Split_char_s)
                End Select

                ' Fields of the data line beyond the rows made from the heading are not looked at.
                For j = 0 To Math.Min(SplitS.Length, DataGridView1.RowCount) - 1
                    'ESCAPE文字を削除する
                    ws_posision = SplitS(j).TrimStart(CType(str_siege_char_i, Char))   'ESCAPE文字を先頭から削除(先頭から２バイト文字が続き先頭が文字化けする)
                    ws_posision = ws_posision.TrimEnd(CType(str_siege_char_i, Char))     'ESCAPE文字を末尾から削除(末続から２バイト文字が続き末尾が文字化けする)
                    ' A value IsNumeric accepts, such as 123 or 1.5, sets column 2 of the same
                    ' position to 1; other values leave the 0 set when the row was made.
                    If IsNumeric(ws_posision) Then    '数値チェック
                        '項目属性をセットする
                        DataGridView1(2, j).Value = 1
                    End If
                Next
            Else
                ' No heading: the line read in the first branch is split again, so field positions
                ' line up one-to-one with the rows just created.
                Select Case str_sepa_char_i
                    Case ","
                        SplitS = str_w_dat.Split(Split_char)
                    Case "Tab"
                        SplitS = str_w_dat.Split(Split_char_t)
                    Case " "
                        SplitS = str_w_dat.Split(Split_char_s)
                End Select

                For j = 0 To SplitS.Length - 1
                    'ESCAPE文字を削除する
                    ws_posision = SplitS(j).TrimStart(CType(str_siege_char_i, Char))   'ESCAPE文字を先頭から削除(先頭から２バイト文字が続き先頭が文字化けする)
                    ws_posision = ws_posision.TrimEnd(CType(str_siege_char_i, Char))     'ESCAPE文字を末尾から削除(末続から２バイト文字が続き末尾が文字化けする)
                    If IsNumeric(ws_posision) Then    '数値チェック
                        '項目属性をセットする
                        DataGridView1(2, j).Value = 1
                    End If
                Next
            End If

            sr.Close()
        Else
            'ソート順位コンボボックスに項目を設定する
            PriorityorderDataGridViewTextBoxColumn.Items.Add("")             'ソート順位コンボボックスに空白を入れる                                          
            ' When Form5.CheckBox1 is checked the sample file is not read; the same priority items
            ' are added and the rows come from the stored icnv_tbl records for the pattern ID.
            PriorityorderDataGridViewTextBoxColumn.Items.Add("1")            '順位１
            PriorityorderDataGridViewTextBoxColumn.Items.Add("2")            '順位２
            PriorityorderDataGridViewTextBoxColumn.Items.Add("3")            '順位３
            PriorityorderDataGridViewTextBoxColumn.Items.Add("4")            '順位４
            PriorityorderDataGridViewTextBoxColumn.Items.Add("5")            '順位５
            PriorityorderDataGridViewTextBoxColumn.Items.Add("6")            '順位６
            PriorityorderDataGridViewTextBoxColumn.Items.Add("7")            '順位７
            PriorityorderDataGridViewTextBoxColumn.Items.Add("8")            '順位８
            PriorityorderDataGridViewTextBoxColumn.Items.Add("9")            '順位９
            PriorityorderDataGridViewTextBoxColumn.Items.Add("10")           '順位１０
            '入力項目テーブルを抽出する
            Dim ws_patern_id As String
            ws_patern_id = Patern_idTextBox.Text
            ' FillBy loads only this pattern's records into ActconvertDataSet.icnv_tbl, and they
            ' are copied into the grid in the order they sit in the table. The ocnv_cal_tbl2 fill
            ' after the loop is what DataGridView1_CellValidating scans to see whether a
            ' calculation uses a column.
            Icnv_tblTableAdapter.FillBy(ActconvertDataSet.icnv_tbl, ws_patern_id)
            Dim Dt_icnv_tbl As DataTable
            Dt_icnv_tbl = ActconvertDataSet.icnv_tbl
            ' Table columns are placed by position, not by name: item 1 to number, 3 to name, 4 to
            ' attribute, 5 to sort key, 7 to ascending/descending, 6 trimmed to priority, 0 to
            ' pattern ID and 2 to column 7. The trim matters because the priority is later
            ' compared with an empty string.
            Dim Icnv_tblCount As Integer = Dt_icnv_tbl.Rows.Count
            'グリッドに出力順になるように項目名称をセットする
            For j = 0 To Icnv_tblCount - 1
                '行を雛形に追加する
                DataGridView1.Rows.Add()
                'NOをセットする
                DataGridView1(0, j).Value = Dt_icnv_tbl.Rows.Item(j).Item(1)
                '項目名称をセットする
                DataGridView1(1, j).Value = Dt_icnv_tbl.Rows.Item(j).Item(3)
                '項目属性をセットする
                DataGridView1(2, j).Value = Dt_icnv_tbl.Rows.Item(j).Item(4)
                'ソートキーをセットする
                DataGridView1(3, j).Value = Dt_icnv_tbl.Rows.Item(j).Item(5)
                '昇順/降順をセットする
                DataGridView1(4, j).Value = Dt_icnv_tbl.Rows.Item(j).Item(7)
                'ソート順位をセットする
                DataGridView1(5, j).Value = Trim(Dt_icnv_tbl.Rows.Item(j).Item(6))
                'パターンＩＤをセットする
                DataGridView1(6, j).Value = Dt_icnv_tbl.Rows.Item(j).Item(0)
                'NOをセットする
                DataGridView1(7, j).Value = Dt_icnv_tbl.Rows.Item(j).Item(2)
            Next

            '出力計算項目テーブルを抽出する
            Ocnv_cal_tbl2TableAdapter.FillBy(ActconvertDataSet.ocnv_cal_tbl2, ws_patern_id)
            'このメソッドによりＤＴＳにＤＡＴＡが入り、コントロール(データグリッドビュー)とリンクしている。
        End If
        ' Focus and the current cell go to the name column of the first row; this needs at least
        ' one row in the grid.
        Me.Activate()
        DataGridView1.Focus()                       ' フォーカスの設定
        '一行目の１行目にカーソルをセットする
        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(1)   'セルを選択する
    End Sub

    '削除
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    '入力項目名称
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    '漢字ＥＵＣ変換有無
    Private Sub Jpn_chg_flgLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Patern_idTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Attached to Patern_idTextBox.TextChanged but empty, so setting the ID in Form1_Load triggers
    ''' nothing.
    ''' </summary>
    Private Sub Patern_idTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Patern_idTextBox.TextChanged

    End Sub

    Private Sub Patern_idLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    '戻る
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Close raises form1_FormClosing, which brings Form2 back.
        Me.Close()
    End Sub

   
    Private Sub Siege_char_iTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Siege_char_iTextBox.TextChanged

    End Sub

    '確定
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' 変数宣言
        Dim wrong_sw As String = ""
        ' Checks every row, then the sort-key count, then the priority sequence; the first failure
        ' records a code in wrong_sw and a row in wselect_row and jumps to Label_Exit, which shows
        ' the message and puts the cursor on the offending cell. Only when wrong_sw is still empty
        ' does the form hand over to Form3.
        Dim i As Integer             ' ループ用
        Dim ws_cnt As Integer = 0    ' ソートキーをカウント用
        Dim wsk_order As Integer     ' ソートキーの順番
        Dim wmax_row As Integer    '行数
        Dim wselect_row As Integer
        wselect_row = 0
        Dim wk_row As Integer      'ソート順位の件数

        wsk_order = 0   ' 初期化

        wmax_row = DataGridView1.RowCount       ' ロウカウント取得

        ' 行数分処理する
        For i = 0 To wmax_row - 1
            ' 項目名称の値の入っていない行が１つでも見つかったらエラー
            If IsDBNull(DataGridView1(1, i).Value) = False Then
                ' The name is checked first, so a row with no name is reported before any sort
                ' problem on that row or later ones.
                If DataGridView1(1, i).Value = "" Then
                    wrong_sw = "7"   ' 項目名称は、必須入力です
                    wselect_row = i   ' 項目名称エラー行
                    GoTo Label_Exit
                End If
            Else
                wrong_sw = "7"   ' 項目名称は、必須入力です
                wselect_row = i   ' 項目名称エラー行
                GoTo Label_Exit
            End If

            ' Clears the red that an earlier over-ten failure painted; rows after an early exit
            ' keep their colour until a later pass reaches them.
            DataGridView1.Rows(i).Cells(3).Style.BackColor = Color.White

            'ソートキーの参照
            If DataGridView1(3, i).Value = True Then
                ' ws_cnt counts checked sort keys; it sizes the priority arrays and drives the
                ' ten-key limit.
                ws_cnt = ws_cnt + 1      ' 行数カウントアップ

                ' ソート順位必須チェック
                If IsDBNull(DataGridView1(5, i).Value) = False Then
                    If DataGridView1(5, i).Value = "" Then
                        wrong_sw = "1"   ' ソートキーの場合、必須選択です
                        wselect_row = i   ' ソート順位エラー行
                        GoTo Label_Exit
                    End If
                Else
                    wrong_sw = "1"   ' ソートキーの場合、必須選択です
                    wselect_row = i   ' ソート順位エラー行
                    GoTo Label_Exit
                End If
            Else
                ' ソートキーがtrueでないとき、昇順／降順、ソート順位は入力できない

                ' ソートキーの操作不可エラーチェック
                If IsDBNull(DataGridView1(4, i).Value) = False Then
                    ' An unchecked sort key forbids a checked ascending/descending box (code 5)
                    ' and any priority (code 6), so once the loop completes every non-blank
                    ' priority sits on a sort-key row and every sort-key row has one.
                    If DataGridView1(4, i).Value = True Then
                        wrong_sw = "5"   ' ソートキーを選択時のみ選択可能です
                        wselect_row = i   ' 昇順／降順エラー行
                        GoTo Label_Exit
                    End If
                End If
                If IsDBNull(DataGridView1(5, i).Value) = False Then
                    If DataGridView1(5, i).Value <> "" Then
                        wrong_sw = "6"   ' ソートキーを選択時のみ選択可能です
                        wselect_row = i   ' ソート順位エラー行
                        GoTo Label_Exit
                    End If
                End If
            End If

        Next

        ' ソートキーの選べる数のチェック
        ' 現在１０個
        If ws_cnt > 10 Then
            ' More than ten sort keys: every sort-key cell is painted red and the first one's row
            ' is stored plus one, so that 0 can still mean not yet set; Label_Exit subtracts the
            ' one again.
            wrong_sw = "2"   ' ソートキーを選択できるのは１０個までです

            ' 行数分処理する
            For i = 0 To wmax_row - 1
                If DataGridView1(3, i).Value = True Then
                    DataGridView1.Rows(i).Cells(3).Style.BackColor = Color.Red
                    If wselect_row = 0 Then
                        wselect_row = i + 1  'エラー行をセットするのは１回のみ
                    End If
                End If
            Next

        End If

        ' ソート順位数値＆重複チェック
        ' ソート順位が１から連番になっているか
        If wrong_sw = "" Then
            ' The sequence check runs only if nothing has failed so far and at least one sort key
            ' exists.
            If ws_cnt <> 0 Then
                ' By the row loop's rule exactly ws_cnt rows have a non-blank priority, so both
                ' arrays are filled completely: one with the priorities converted to Integer, the
                ' other with the grid row of each.
                Dim ws_array_set(0 To ws_cnt - 1) As Integer
                Dim ws_array_cnt(0 To ws_cnt - 1) As Integer

                wk_row = 0
                For i = 0 To wmax_row - 1
                    If IsDBNull(DataGridView1(5, i).Value) = False Then
                        If DataGridView1(5, i).Value <> "" Then
                            ' ソート順位数値＆重複チェック
                            ws_array_set(wk_row) = DataGridView1(5, i).Value
                            ws_array_cnt(wk_row) = i
                            wk_row = wk_row + 1
                        End If
                    End If
                Next

                ' Array.Sort orders the priorities and moves each row index along with its
                ' priority, so ws_array_cnt still tells where every value came from.
                Array.Sort(ws_array_set, ws_array_cnt)

                ' Sorted priorities must read 1, 2, 3 up to n. With three keys ranked 1, 3, 3 the
                ' sorted list is 1, 3, 3; position 1 expects 2 and finds 3, so code 3 is raised
                ' and the cursor goes to that row. Gaps and duplicates both fail this way.
                For i = 0 To ws_cnt - 1
                    If ws_array_set(i) <> i + 1 Then
                        wrong_sw = "3"   ' ソート順位に不整合があります
                        If wselect_row = 0 Then
                            wselect_row = ws_array_cnt(i)  'エラー行をセットするのは１回のみ
                        End If

                    End If

                Next

            End If ' ws_cnt <> 0 
        End If ' wrong_sw = ""

' Each failure code picks its message and the column of the cell to focus; the row is wselect_row,
' except for code 2, which stores the row plus one.
Label_Exit:

        Select Case wrong_sw
            Case "1"
                MessageBox.Show("ソートキーの場合、必須選択です")
                ' カーソルの編集モードをセット
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(wselect_row).Cells(5)   'セルを選択する
                Exit Sub
            Case "2"
                MessageBox.Show("ソートキーを選択出来るのは１０個迄です")
                ' カーソルの編集モードをセット
                DataGridView1.Focus()
                ' Undoes the plus-one offset stored by the over-ten check.
                DataGridView1.CurrentCell = DataGridView1.Rows(wselect_row - 1).Cells(3)   'セルを選択する
                Exit Sub
            Case "3"
                MessageBox.Show("ソート順位に不整合があります")
                ' カーソルの編集モードをセット
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(wselect_row).Cells(5)   'セルを選択する
                Exit Sub
            Case "5"
                MessageBox.Show("ソートキーを選択時のみ選択可能です")
                ' カーソルの編集モードをセット
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(wselect_row).Cells(4)   'セルを選択する
                Exit Sub
            Case "6"
                MessageBox.Show("ソートキーを選択時のみ選択可能です")
                ' カーソルの編集モードをセット
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(wselect_row).Cells(5)   'セルを選択する
                Exit Sub
            Case "7"
                MessageBox.Show("項目名称は、必須入力です")
                ' カーソルの編集モードをセット
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(wselect_row).Cells(1)   'セルを選択する
                Exit Sub
            Case ""
                ' Success: the form is made invisible and dropped from the taskbar instead of
                ' being closed, so FormClosing does not run and Form2 is not brought back; the
                ' grid keeps its contents while Form3 is shown.
                Me.Opacity = 0    '非表示
                Me.ShowInTaskbar = False
                Form3.Show()
                Exit Sub

        End Select

    End Sub
    Private Sub DataGridView1_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        ' DataGridView内のセルからフォーカスが失われたときに発生
    End Sub
    Private Sub DataGridView1_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValidated

    End Sub
    ''' <summary>
    ''' Runs when a cell is left; e.FormattedValue is the value being committed, and setting
    ''' e.Cancel keeps the user in the cell. Every check is skipped unless the form's ActiveControl
    ''' has CausesValidation set, and column 0 has no rule.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating

        '**********************************************************************
        '**                                                                     *
        '*          "DataGridView1_CellValidating" Method                      *
        '*  概要：Dataグリッドのセルが変更された時の処理                            *
        '*                                                                   　 *
        '**********************************************************************

        '   Parameters:
        '      sender As System.Object
        '      e As System.Windows.Forms.DataGridViewCellValidatingEventArgs

        ' 変数定義
        Dim wcntrol_valu As String
        Dim wcolumn As Integer
        Dim wrow As Integer

        ' The formatted value is a string; check box columns give "True" or "False", which are
        ' compared below with Boolean values through VB's implicit conversion.
        wcntrol_valu = e.FormattedValue.ToString()
        wcolumn = e.ColumnIndex
        wrow = e.RowIndex

        Select Case e.ColumnIndex
            Case 0


            ' Name column: a blank name is refused with the same message Button3_Click uses for
            ' code 7.
            Case 1
                ' 項目名称
                If Me.ActiveControl.CausesValidation = True Then
                    If IsDBNull(wcntrol_valu) = True Then
                        MessageBox.Show("項目名称は、必須入力です")
                        e.Cancel = True
                    Else
                        If wcntrol_valu = "" Then
                            MessageBox.Show("項目名称は、必須入力です")
                            e.Cancel = True
                        End If
                    End If
                End If

            ' Numeric attribute: only with Form5.CheckBox1 checked, and only when a ticked box is
            ' being cleared (committed value False while the stored cell is still True), is it
            ' checked whether a calculation for this pattern uses the column.
            Case 2
                ' 項目属性

                If Me.ActiveControl.CausesValidation = True Then
                    ' サマリー処理を選択している時のみ
                    If form5.CheckBox1.Checked = True Then
                        ' 数値データのチェックを外した時
                        If wcntrol_valu = False And DataGridView1(2, wrow).Value = True Then

                            ' 出力計算項目定義ファイルのパターンＩＤの対応を読む
                            ' 計算方法１・２・３で使用されている項目であれば変更不可
                            Dim i_size As Integer = Ocnv_cal_tbl2DataGridView.RowCount
                            Dim strMsgActionkbn As String
                            Dim Strfilter As String
                            ' The row count of Ocnv_cal_tbl2DataGridView is the guard; with no
                            ' rows there, the change is accepted without a scan.
                            If i_size > 0 Then
                                strMsgActionkbn = ""
                                Strfilter = ""
                                ' The scan filters the table's DefaultView: the pattern ID goes in
                                ' single quotes with any quote in it doubled for the filter
                                ' syntax, and only calculation methods 1, 2 and 3 are kept.
                                Dim dtviewact As DataView = ActconvertDataSet.Tables("ocnv_cal_tbl2").DefaultView
                                Strfilter = "patern_id = '" & Patern_idTextBox.Text.Replace("'", "''") & "' AND cal_way IN (1,2,3)"
                                dtviewact.RowFilter = Strfilter
                                '行状態で絞込
                                dtviewact.RowStateFilter = DataViewRowState.CurrentRows

                                Dim drvRowact As DataRowView

                                For Each drvRowact In dtviewact

                                    ' Which items hold referenced column numbers depends on the
                                    ' method in item 2: items 4 and 5 for method 1, items 4 and 6
                                    ' for method 2, items 4, 6, 8 and 10 for method 3. Null or
                                    ' blank references are skipped.
                                    Select Case drvRowact.Item(2)
                                        Case "1"
                                            If IsDBNull(drvRowact.Item(4)) = False Then
                                                If drvRowact.Item(4) <> "" Then
                                                    ' A reference matches when its integer equals the
                                                    ' row's number in column 0; a method-2 row whose
                                                    ' item 6 is "3" blocks clearing the attribute on the
                                                    ' row numbered 3.
                                                    If CInt(drvRowact.Item(4)) = CInt(DataGridView1(0, wrow).Value) Then
                                                        strMsgActionkbn = "1"
                                                        GoTo Label_actact_select_E
                                                    End If
                                                End If
                                            End If
                                            If IsDBNull(drvRowact.Item(5)) = False Then
                                                If drvRowact.Item(5) <> "" Then
                                                    If CInt(drvRowact.Item(5)) = CInt(DataGridView1(0, wrow).Value) Then
                                                        strMsgActionkbn = "1"
                                                        GoTo Label_actact_select_E
                                                    End If
                                                End If
                                            End If
                                        Case "2"
                                            If IsDBNull(drvRowact.Item(4)) = False Then
                                                If drvRowact.Item(4) <> "" Then
                                                    If CInt(drvRowact.Item(4)) = CInt(DataGridView1(0, wrow).Value) Then
                                                        strMsgActionkbn = "1"
                                                        GoTo Label_actact_select_E
                                                    End If
                                                End If
                                            End If
                                            If IsDBNull(drvRowact.Item(6)) = False Then
                                                If drvRowact.Item(6) <> "" Then
                                                    If CInt(drvRowact.Item(6)) = CInt(DataGridView1(0, wrow).Value) Then
                                                        strMsgActionkbn = "1"
                                                        GoTo Label_actact_select_E
                                                    End If
                                                End If
                                            End If
                                        Case "3"
                                            If IsDBNull(drvRowact.Item(4)) = False Then
                                                If drvRowact.Item(4) <> "" Then
                                                    If CInt(drvRowact.Item(4)) = CInt(DataGridView1(0, wrow).Value) Then
                                                        strMsgActionkbn = "1"
                                                        GoTo Label_actact_select_E
                                                    End If
                                                End If
                                            End If
                                            If IsDBNull(drvRowact.Item(6)) = False Then
                                                If drvRowact.Item(6) <> "" Then
                                                    If CInt(drvRowact.Item(6)) = CInt(DataGridView1(0, wrow).Value) Then
                                                        strMsgActionkbn = "1"
                                                        GoTo Label_actact_select_E
                                                    End If
                                                End If
                                            End If
                                            If IsDBNull(drvRowact.Item(8)) = False Then
                                                If drvRowact.Item(8) <> "" Then
                                                    If CInt(drvRowact.Item(8)) = CInt(DataGridView1(0, wrow).Value) Then
                                                        strMsgActionkbn = "1"
                                                        GoTo Label_actact_select_E
                                                    End If
                                                End If
                                            End If
                                            If IsDBNull(drvRowact.Item(10)) = False Then
                                                If drvRowact.Item(10) <> "" Then
                                                    If CInt(drvRowact.Item(10)) = CInt(DataGridView1(0, wrow).Value) Then
                                                        strMsgActionkbn = "1"
                                                        GoTo Label_actact_select_E
                                                    End If
                                                End If
                                            End If
                                    End Select
                                Next

' Both the early jump and the end of the loop land here, so the DefaultView filter is cleared
' either way before the result is acted on.
Label_actact_select_E:
                                ' 選択した”パターンＩＤ”を条件として削除
                                dtviewact.RowFilter = ""

                                If strMsgActionkbn = "1" Then
                                    MessageBox.Show("出力パターン作成・計算項目編集で使用されています。該当の計算項目編集を解除後のみ変更可能です")
                                    e.Cancel = True
                                End If
                            End If
                        End If
                    End If
                End If

            ' Sort key: the same guarded scan, but only method 6 rows count, and only their item
            ' 4.
            Case 3
                ' ソートキー
                If Me.ActiveControl.CausesValidation = True Then
                    ' サマリー処理を選択している時のみ
                    If form5.CheckBox1.Checked = True Then
                        ' ソートキーのチェックを外した時
                        If wcntrol_valu = False And DataGridView1(3, wrow).Value = True Then

                            ' 出力計算項目定義ファイルのパターンＩＤの対応を読む
                            ' 計算方法６で使用されている項目であれば変更不可

                            Dim i_size As Integer = Ocnv_cal_tbl2DataGridView.RowCount
                            Dim strMsgActionkbn As String
                            Dim Strfilter As String
                            If i_size > 0 Then
                                strMsgActionkbn = ""
                                Strfilter = ""
                                Dim dtviewact As DataView = ActconvertDataSet.Tables("ocnv_cal_tbl2").DefaultView
                                Strfilter = "patern_id = '" & Patern_idTextBox.Text.Replace("'", "''") & "' AND cal_way =  6"
                                dtviewact.RowFilter = Strfilter
                                '行状態で絞込
                                dtviewact.RowStateFilter = DataViewRowState.CurrentRows

                                Dim drvRowact As DataRowView

                                For Each drvRowact In dtviewact

                                    If IsDBNull(drvRowact.Item(4)) = False Then
                                        If drvRowact.Item(4) <> "" Then
                                            If CInt(drvRowact.Item(4)) = CInt(DataGridView1(0, wrow).Value) Then
                                                strMsgActionkbn = "1"
                                                GoTo Label_actact_sort_E
                                            End If
                                        End If
                                    End If
                                Next
Label_actact_sort_E:
                                ' 選択した”パターンＩＤ”を条件として削除
                                dtviewact.RowFilter = ""

                                If strMsgActionkbn = "1" Then
                                    MessageBox.Show("出力パターン作成・計算項目編集で使用されています。該当の計算項目編集を解除後のみ変更可能です")
                                    e.Cancel = True
                                End If
                            End If
                        End If
                    End If
                End If

            Case 4
                ' 昇順/降順

                ' ソートキーにチェックがFalseのとき
                ' 昇順／降順
                If Me.ActiveControl.CausesValidation = True Then
                    ' Ascending/descending may be ticked only when the row's stored sort-key value
                    ' is True, matching code 5 in Button3_Click.
                    If DataGridView1(3, wrow).Value = False And wcntrol_valu = True Then
                        MessageBox.Show("ソートキーを選択時のみ選択可能です")
                        e.Cancel = True
                    End If
                End If
            Case 5
                ' ソート順位
                If Me.ActiveControl.CausesValidation = True Then
                    ' Priority is required on a sort-key row and must stay blank elsewhere,
                    ' mirroring codes 1 and 6 of Button3_Click; the sort key is read from the
                    ' stored cell, not from the value being edited.
                    If DataGridView1(3, wrow).Value = True Then

                        If IsDBNull(wcntrol_valu) = True Then
                            MessageBox.Show("ソートキーの場合、必須選択です")
                            e.Cancel = True
                        Else
                            If wcntrol_valu = "" Then
                                MessageBox.Show("ソートキーの場合、必須選択です")
                                e.Cancel = True
                            End If
                        End If

                    Else
                        If IsDBNull(wcntrol_valu) = False Then
                            If wcntrol_valu <> "" Then
                                MessageBox.Show("ソートキーを選択時のみ選択可能です")
                                e.Cancel = True
                            End If
                        End If
                    End If
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Guesses the encoding of raw file bytes in stages: control bytes first (UTF-16 or Default),
    ''' then ISO-2022-JP escape sequences, then a score each for Shift_JIS, EUC-JP and UTF-8,
    ''' returning the one that scores strictly highest. An empty array or a tie gives
    ''' Encoding.Default.
    ''' </summary>
    Public Shared Function GetCode(ByVal byts As Byte()) As System.Text.Encoding
        'バイト配列から文字コードの取得
        Dim len As Integer = byts.Length

        'バイナリに制御コードがあるか
        Dim emptycode As Integer = 0
        Dim emptycode_ucs2 As Integer = 0
        Dim i As Integer

        For i = 0 To len - 1
            If byts(i) <= &H6 OrElse byts(i) = &H7F OrElse byts(i) = &HFF Then
                emptycode += 1
                'UCS-2調整
                If len - 1 > i AndAlso byts(i) = &H0 AndAlso i > 0 AndAlso byts(i - 1) <= &H7F Then
                    ' A zero byte that is neither first nor last and follows a byte up to 0x7F
                    ' counts as a UTF-16 hint: the bytes 41 00 42 00 give one hint for the zero at
                    ' index 1, while the trailing zero is last and not counted.
                    emptycode_ucs2 += 1
                End If
            End If
        Next i
        ' Any byte 0x00 to 0x06, 0x7F or 0xFF ends detection here, with UTF-16 if a hint was seen
        ' and Encoding.Default otherwise; the escape and multibyte tests below are then skipped.
        If emptycode > 0 Then
            'アスキー文字でよく使われる 0x0D 0x0A以外の
            '制御文字(0x06以下、0x7F)
            If emptycode_ucs2 > 0 Then 'UCS-2とみなす
                Return System.Text.Encoding.Unicode
            Else 'バイナリとみなし、デフォルトエンコード
                Return System.Text.Encoding.Default
            End If
        End If

        'ISO-2022-JP系の検出
        Dim b1 As Byte
        Dim b2 As Byte
        For i = 0 To len - 2
            b1 = byts(i)
            b2 = byts(i + 1)
            If b1 = &H1BS Then
                ' Each ESC (0x1B) is tested against the ISO-2022-JP designators; an ESC followed
                ' by a byte of 0x80 or more returns ASCII at once. The len tests keep each
                ' lookahead inside the array, and every designator match returns code page 50220.
                If b2 >= &H80S Then 'ASCIIとみなす
                    Return System.Text.Encoding.ASCII
                End If
                If len - 2 > i AndAlso b2 = &H24S AndAlso byts(i + 2) = &H40S Then 'JIS X 0208-1978
                    Return System.Text.Encoding.GetEncoding(50220)
                End If
                If len - 2 > i AndAlso b2 = &H24S AndAlso byts(i + 2) = &H42S Then 'JIS X 0208-1983
                    Return System.Text.Encoding.GetEncoding(50220)
                End If
                If len - 5 > i AndAlso b2 = &H26S AndAlso byts(i + 2) = &H40S AndAlso byts(i + 3) = &H1BS AndAlso byts(i + 4) = &H24S AndAlso byts(i + 5) = &H42S Then 'JIS X 0208 90年版
                    Return System.Text.Encoding.GetEncoding(50220)
                End If
                If len - 3 > i AndAlso b2 = &H24S AndAlso byts(i + 2) = &H28S AndAlso byts(i + 3) = &H44S Then 'JIS X 0212 1990年 補助漢字
                    Return System.Text.Encoding.GetEncoding(50220)
                End If
                If len - 2 > i AndAlso b2 = &H28S Then
                    If byts(i + 2) = &H42S OrElse byts(i + 2) = &H4AS Then 'ASCII / JIS X 0201 ローマ字
                        Return System.Text.Encoding.GetEncoding(50220)
                    End If
                End If
                If len - 2 > i AndAlso b2 = &H28S AndAlso byts(i + 2) = &H49S Then 'JIS X 0201 カタカナ（半角カナ）
                    Return System.Text.Encoding.GetEncoding(50220)
                End If
            End If
        Next i

        'Shift-JIS系検出（漢字必須）
        Dim sjis As Integer = 0
        ' Shift_JIS score: a lead byte 0x81 to 0x9F or 0xE0 to 0xFC followed by a valid trail byte
        ' adds 2. Raising i skips the trail byte, because in VB a change to the For counter
        ' carries into the next pass.
        For i = 0 To len - 2
            b1 = byts(i)
            b2 = byts(i + 1)
            If (&H81S <= b1 AndAlso b1 <= &H9FS) OrElse _
            (&HE0S <= b1 AndAlso b1 <= &HFCS) Then
                If (&H40S <= b2 AndAlso b2 <= &H7ES) OrElse _
                (&H80S <= b2 AndAlso b2 <= &HFCS) Then
                    'Shift_JISの２バイト文字
                    sjis += 2
                    i += 1
                End If
            End If
        Next i

        'EUC系検出
        Dim euc As Integer = 0
        ' EUC-JP score: two bytes in 0xA1 to 0xFE, or 0x8E with 0xA1 to 0xDF, add 2; 0x8F followed
        ' by two bytes in 0xA1 to 0xFE adds 3. The counter skips the bytes consumed.
        For i = 0 To len - 2
            b1 = byts(i)
            b2 = byts(i + 1)
            If (&HA1S <= b1 AndAlso b1 <= &HFES AndAlso _
            &HA1S <= b2 AndAlso b2 <= &HFES) OrElse _
            (b1 = &H8ES AndAlso (&HA1S <= b2 AndAlso b2 <= &HDFS)) Then
                '正しい第一第二漢字 
                euc += 2
                i += 1
            ElseIf len - 2 > i AndAlso _
                b1 = &H8FS AndAlso (&HA1S <= b2 AndAlso b2 <= &HFES) AndAlso _
                (&HA1S <= byts(i + 2) AndAlso byts(i + 2) <= &HFES) Then
                euc += 3
                i += 2
            End If
        Next i

        'UTF8検出
        Dim utf8 As Integer = 0
        ' UTF-8 score: a lead 0xC0 to 0xDF with one continuation byte (0x80 to 0xBF) adds 2, and a
        ' lead 0xE0 to 0xEF with two adds 3; longer sequences are not scored.
        For i = 0 To len - 2
            b1 = byts(i)
            b2 = byts(i + 1)
            If &HC0S <= b1 AndAlso b1 <= &HDFS AndAlso _
                &H80S <= b2 AndAlso b2 <= &HBFS Then
                ' 2バイト文字
                utf8 += 2
                i += 1
            ElseIf len - 2 > i AndAlso &HE0S <= b1 AndAlso b1 <= &HEFS AndAlso _
                &H80S <= b2 AndAlso b2 <= &HBFS AndAlso _
                &H80S <= byts(i + 2) AndAlso byts(i + 2) <= &HBFS Then
                ' ３バイト文字
                utf8 += 3
                i += 2
            End If
        Next i

        ' All three tests score the same bytes, so the winner must beat both others strictly. For
        ' E3 81 82, Shift_JIS pairs E3 81 for 2, EUC finds nothing and UTF-8 counts 3, so UTF-8 is
        ' returned; 51932 and 932 are the EUC-JP and Shift_JIS code pages.
        If euc > sjis AndAlso euc > utf8 Then
            'EUC-JPとみなす
            Return System.Text.Encoding.GetEncoding(51932)
        ElseIf sjis > euc AndAlso sjis > utf8 Then
            'Shift_JISとみなす
            Return System.Text.Encoding.GetEncoding(932)
        ElseIf utf8 > euc AndAlso utf8 > sjis Then
            'UTF-8とみなす
            Return System.Text.Encoding.UTF8
        End If

        'どれにも当てはまらないならデフォルトを返す
        Return System.Text.Encoding.Default

    End Function
    ''' <summary>
    ''' Rejoins the pieces of one line so that separators inside enclosed fields are removed,
    ''' letting a later Split give one piece per field; Form1_Load stores the result in str_w_dat.
    ''' The return type is Object because none is declared.
    ''' </summary>
    Private Function charrep(ByVal dat As String, ByVal sepachr As String, ByVal siegechr As String)

        '**********************************************************************
        '**                                                                     *
        '*          "charrep" Method                                           *
        '*  概要：項目間文字とそのまま明細行を比較し、同じ文字の場合項目       　 *
        '*        囲み文字を削除する。                                        　 *
        '**********************************************************************

        '   Parameters:
        '      dat
        '      sepachr As String
        '      siegechr As String
        '   Returns:
        '      Object

        Dim i As Integer
        Dim temp_ws As String = ""
        Dim temp_ws2 As String = ""
        Dim ws_dat As System.String() = {" "}
        Dim Split_char() As Char = {","c}                       '分割文字
        Dim Split_char_t() As Char = {ControlChars.Tab}         '分割文字
        Dim Split_char_s() As Char = {" "c}                     '分割文字
        Dim Splitchar As Char

        ' 項目囲み文字が"なし"であれば処理なし
        If siegechr = "" Then
            ' With no enclosure character the line is returned as it is, and a Nothing line passes
            ' straight through.
            charrep = dat
            Exit Function
        End If

        ' 項目間文字は半角空白、項目囲み文字は半角空白をある場合を考慮
        Select Case Trim(sepachr)
            ' Trim(sepachr) turns a space separator into an empty string, so it lands in Case Else
            ' and splits on space, as does any other unknown separator.
            Case ","
                ws_dat = dat.Split(Split_char)
                Splitchar = ","c

            Case "Tab"
                ws_dat = dat.Split(Split_char_t)
                Splitchar = ControlChars.Tab

            Case Else
                ws_dat = dat.Split(Split_char_s)
                Splitchar = " "c

        End Select

        ' 項目行を項目間文字で分割し、格納
        For i = 0 To ws_dat.Length - 1
            ' Split関数がデリミタ間に存在しない文字列を返してしまうからです。
            If ws_dat(i) <> String.Empty Then
                ' 項目を順番に比べていって項目の最初の配列が項目囲み文字であるか調べる
                If ws_dat(i).StartsWith(siegechr) And _
                    ws_dat(i).EndsWith(siegechr) Then
                    ' 先頭と末尾が項目囲み文字の時
                    temp_ws = temp_ws & ws_dat(i)
                ElseIf Not ws_dat(i).StartsWith(siegechr) And _
                    Not ws_dat(i).EndsWith(siegechr) Then
                    ' 先頭と末尾が項目囲み文字ではない時
                    temp_ws = temp_ws & ws_dat(i)
                Else
                    ' 先頭が二重引用符を含む項目の接合
                    If ws_dat(i).EndsWith(siegechr) Then
                        ' A piece that ends with the enclosure but does not start with it closes a
                        ' field: the separators just appended are trimmed off and the piece is
                        ' joined on. With comma and double quote, "a,b",c splits into ("a) (b")
                        ' (c) and is rebuilt as "ab",c; for "a,b,c" only the separator before the
                        ' closing piece goes, giving "a,bc".
                        temp_ws2 = temp_ws.TrimEnd(Splitchar) & ws_dat(i)
                        temp_ws = temp_ws2
                    Else
                        temp_ws = temp_ws & ws_dat(i)
                    End If
                End If
            End If
            ' 最後の項目以外は項目の区切りで分割文字を追加
            If i <> ws_dat.Length - 1 Then
                ' The separator is put back after every piece, empty or not, except the last, so
                ' field positions outside enclosures are kept: a,,b stays a,,b.
                temp_ws = temp_ws & Splitchar
            End If
        Next
        charrep = temp_ws

    End Function

End Class
