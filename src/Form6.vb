Imports System.IO
Imports System.Data.SqlClient

Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one conversion from the chosen input file to the chosen output file, using the settings
    ''' that Form6_Load put into the grids and text boxes. Input lines go into temp_tbl, typed by
    ''' the Icnv rows, and are sorted by the priority columns. They are then copied or computed into
    ''' temp_tbl2 per Ocnv row. cvafter may change temp_tbl2, its rows are copied as text into
    ''' temp_tbl3, and cvafteraft may change that. The rows are written with the output enclosure
    ''' and separator, between optional fixed header, column-name and trailer lines.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim ctrvalk As Integer
        Dim o_file_length As Long
        Dim b_Bytes As Byte()
        Dim m_strDirTemp As String
        Dim m_strFileNameTemp As String
        Dim conn As SqlConnection
        Dim nParamDataColumn As DataColumn
        Dim v_nParamDataColumn As DataColumn
        Dim v_tblDataColumn As DataColumn
        Dim data_start As Integer
        Dim oodrv As DataRow
        Dim oodrv2 As DataRow
        Dim oodrv3 As DataRow
        Dim sc As System.Text.Encoding
        Dim sc2 As System.Text.Encoding
        Dim a_siege_char_o As String
        Dim a_sepa_char_o As String
        Dim file_flg As String
        Dim fs As FileStream
        Dim ctr As Integer
        Dim col_ctr1 As Integer
        Dim row_len As Integer
        Dim lidx As Integer
        Dim fil_ctr As Integer
        Dim i_nefn As String
        Dim o_rec As Integer
        Dim o_idx As Integer
        Dim edt_cnt As Integer
        Dim cva_cnt As Integer
        Dim cva_col_cnt As Integer
        Dim ctrpara As Integer
        Dim p_rec As Integer = 0 'レコード件数用
        Dim c_nefn As String
        Dim ofs As StreamWriter
        Dim pshd_cnt As Integer
        Dim row_ctr As Integer = 0
        Dim input_row As String = ""
        Dim item_str As String = ""
        Dim row_item As String() = {" "}
        Dim sepa_comma As Char() = {","c}
        Dim sepa_tab As Char() = {ControlChars.Tab}
        Dim sepa_space As Char() = {" "c}
        Dim ifs As StreamReader
        Dim pttrn_id2 As String
        Dim a_pttrn_id As String
        Dim Find_data As Integer
        Dim o_posn As Integer
        Dim Find_data2 As Integer
        Dim col_ctr2 As Integer
        Dim cmd As SqlCommand
        Dim Find_data3 As Integer
        Dim col_ctr3 As Integer
        Dim Find_data4 As Integer
        Dim col_ctr4 As Integer
        Dim cmd2 As SqlCommand
        Dim Find_data5 As Integer
        Dim col_ctr5 As Integer
        Dim Find_data6 As Integer
        Dim col_ctr6 As Integer

        '変数の初期化
        a_siege_char_o = ""
        i_nefn = ""
        m_strFileNameTemp = ""
        data_start = 0
        c_nefn = ""
        m_strDirTemp = ""
        a_sepa_char_o = ""
        ' These row counts are taken before any processing. cva_cnt and edt_cnt later decide
        ' whether cvafter and cvafteraft run, and pshd_cnt decides whether the fixed header and
        ' trailer lines are looked up.
        cva_cnt = Ocnv_cva_tblDataGridView.RowCount
        edt_cnt = Ocnv_cva_edt_tblDataGridView.RowCount
        pshd_cnt = Pshd_tblDataGridView.RowCount
        cva_col_cnt = Ocnv_cva_tblDataGridView.ColumnCount
        pttrn_id2 = ""
        a_pttrn_id = ""
        file_flg = ""

        '入力ファイル名が未選択の場合、エラーとする
        If Label9.Text = "入力ファイル名" Then
            ' Label9 and Label11 show the chosen path and also act as the selection flag. Button1
            ' and Button2 put the placeholder text back when their dialog is cancelled, so a
            ' cancelled reselection blocks the run even if a file had been chosen earlier.
            MessageBox.Show("入力ファイルは必須選択です")
            Exit Sub
        End If
        '出力ファイル名が未選択の場合、エラーとする
        If Label11.Text = "出力ファイル名" Then
            MessageBox.Show("出力ファイルは必須選択です")
            Exit Sub
        End If

        ' With CheckBox1 checked, the conversion runs without the progress bar, wait cursor, final
        ' message or form switch, and this form stays open.
        If CheckBox1.Checked = False Then
            'プログレスバーを表示
            ToolStripProgressBar1.Visible = True
            ' The bar moves to 10 after setup and to 20 after the input table is built. It then
            ' grows by one per line read and per priority column, then by ctrvalk per output row.
            ' Each increment is applied only while the value is below 100000, and the end of the
            ' run sets exactly 100000.
            ToolStripProgressBar1.Maximum = 100000
            'マウスカーソルが進捗中に
            Cursor = Cursors.WaitCursor
        End If

        'ファイルの取得
        fs = New FileStream( _
                OpenFileDialog1.FileName, _
                System.IO.FileMode.Open, _
                System.IO.FileAccess.Read)

        'ファイルの大きさのbytes配列を作成
        'ファイルの大きさが0バイトの場合は、配列作成でエラーとなるため抑止(2014/01/29)
        ReDim b_Bytes(fs.Length - 1)
        'ファイルの内容をすべて読み込む  
        fs.Read(b_Bytes, 0, b_Bytes.Length)
        'ファイルを閉じる  
        fs.Close()

        '文字コード判定
        sc = form1.GetCode(b_Bytes)
        ' The whole file is read into b_Bytes only so form1.GetCode can choose the encoding. The
        ' text itself is then read line by line through this second reader with that encoding.
        ifs = New StreamReader(OpenFileDialog1.FileName, sc)
        '開始行位置 - 1
        data_start = CInt(Trim(Data_posisionTextBox.Text)) - 1
        ' Data_posisionTextBox holds the 1-based line where data starts, and the lines before it
        ' are read and thrown away. Example: 3 gives data_start 2, so two lines are skipped and
        ' row_ctr is 2 before the first data line. A value of 1 skips nothing. A non-numeric entry
        ' makes CInt throw here.
        For ctr = 0 To (data_start - 1)
            input_row = ifs.ReadLine()
            row_ctr = row_ctr + 1
        Next

        '選択された文字コードに変換
        Select Case Trim(Jpn_chg_cdTextBox.Text)
            ' "UTF-16" maps to big-endian. Any other text, including an empty box, falls back to
            ' Encoding.Default.
            Case "SJIS"
                sc2 = System.Text.Encoding.GetEncoding(932)      'シフト JIS
            Case "EUC"
                sc2 = System.Text.Encoding.GetEncoding(51932)    'EUC
            Case "JIS"
                sc2 = System.Text.Encoding.GetEncoding(50221)    'ISO-2022-JP
            Case "UTF-7"
                sc2 = System.Text.Encoding.UTF7                  'UTF-7
            Case "UTF-8"
                sc2 = System.Text.Encoding.UTF8                  'UTF-8
            Case "UTF-16"
                sc2 = System.Text.Encoding.BigEndianUnicode      'UTF-16
            Case Else
                sc2 = System.Text.Encoding.Default               '文字コードを選択しなかった場合
        End Select

        ' o_rec is the number of output column definitions. It fixes the field count of the header
        ' line and the column count of temp_tbl2 and temp_tbl3. It is reused later as the row
        ' count of DataGridView2.
        o_rec = Ocnv_tblDataGridView.RowCount
        If CheckBox1.Checked = False Then
            ' Setup is counted as the first 10 units of the 100000 maximum.
            o_file_length = 10
            ToolStripProgressBar1.Value = o_file_length
        End If
        'オープン時に指定した文字コードで書き込まれる  
        ofs = New StreamWriter(SaveFileDialog1.FileName, False, sc2)
        ' The Finally block closes the writer, the reader and the connection whether or not an
        ' exception occurs. If an exception escapes, the completion block after End Try is not
        ' reached, so the cursor and progress bar are not reset.
        Try
        '印字処理テーブルを基に、該当データの有無をチェック
        If pshd_cnt > 0 Then
            'out_r=0（ヘッダー固定項目）が存在する場合のみ実施
            Dim data_yn As Integer
            'out_r=0（ヘッダー項目データ更新対象）の検索結果を返す
            data_yn = Pshd_tblBindingSource.Find("out_r", "0")
            'レコードが存在している場合は、指定された項目を出力
            If data_yn <> -1 Then
                ' Find returns the index of the first row whose out_r is 0, and that index is used
                ' as the grid row. Its column 2 is written unchanged as the first line of the
                ' file, before the column-name header.
                ofs.WriteLine(Pshd_tblDataGridView(2, data_yn).Value)
                p_rec += 1
            End If
        End If

        'ヘッダー行の出力が指定されている場合のみ出力
        If Head_outCheckBox.Checked Then
            ' Each name comes from column 3 of an Ocnv row and is wrapped only when the trimmed
            ' output enclosure is a double or single quote. Example: names ID and NAME with a
            ' double quote and a comma give "ID","NAME". With a separator other than comma or Tab
            ' the names are joined with nothing between them, unlike data lines, which get a
            ' space.
            For ctr = 0 To o_rec - 1
                Select Case Trim(Siege_char_oTextBox.Text)
                    Case Chr(34)
                        c_nefn = c_nefn + Chr(34)
                    Case Chr(39)
                        c_nefn = c_nefn + Chr(39)
                End Select
                c_nefn = c_nefn + Trim(CStr(Ocnv_tblDataGridView(3, ctr).Value))
                Select Case Trim(Siege_char_oTextBox.Text)
                    Case Chr(34)
                        c_nefn = c_nefn + Chr(34)
                    Case Chr(39)
                        c_nefn = c_nefn + Chr(39)
                End Select
                'ヘッダー出力の場合の区切り文字を考慮
                If ctr <> o_rec - 1 Then
                    ' The separator is added only between names, so no separator follows the last
                    ' header field.
                    Select Case Trim(Sepa_char_oTextBox.Text)
                        Case Chr(44)
                            c_nefn = c_nefn + Chr(44)
                        Case "Tab"
                            c_nefn = c_nefn + Chr(9)
                        Case Else
                            c_nefn = c_nefn + ""
                    End Select
                End If
            Next
            'ヘッダー行の出力　先頭のスペースを削除
            ofs.WriteLine(c_nefn.TrimStart)
            ' p_rec counts written lines, header lines included. The data loop's stop limit
            ' compares against this same counter.
            p_rec += 1
        End If

        '判定項目更新前事前処理
        'テーブル作成
        Dim temp_tbl As New DataTable("temp_tbl")
        '項目入力値数分に応じ、フィールドを作成
        row_len = Icnv_tblDataGridView.RowCount      '入力ファイルの項目数を取得
        ' Column 4 True makes the input column Double; False or DBNull makes it String. Numeric
        ' fields therefore sort by value in the view below.
        For ctr = 0 To (row_len - 1)
            ' Columns are named item0 to item(n-1) in Icnv grid row order. The parse loop relies
            ' on this: field k of a line goes to itemk and is typed by Icnv row k.
            If Not IsDBNull(Icnv_tblDataGridView.Item(4, ctr).Value) Then
                If Icnv_tblDataGridView.Item(4, ctr).Value = True Then
                    nParamDataColumn = New DataColumn("item" + CStr(ctr))
                    '数値
                    nParamDataColumn.DataType = System.Type.GetType("System.Double")
                    temp_tbl.Columns.Add(nParamDataColumn)
                Else
                    nParamDataColumn = New DataColumn("item" + CStr(ctr))
                    '文字列
                    nParamDataColumn.DataType = System.Type.GetType("System.String")
                    temp_tbl.Columns.Add(nParamDataColumn)
                End If
            Else
                nParamDataColumn = New DataColumn("item" + CStr(ctr))
                '文字列
                nParamDataColumn.DataType = System.Type.GetType("System.String")
                temp_tbl.Columns.Add(nParamDataColumn)
            End If
        Next
        ' After the loop ctr equals row_len, so this adds one extra Int32 column after the last
        ' input field. It stores each accepted row's read order (lidx) and is filled once the
        ' row's fields are set.
        nParamDataColumn = New DataColumn("item" + CStr(ctr))
        '数値
        nParamDataColumn.DataType = System.Type.GetType("System.Int32")
        temp_tbl.Columns.Add(nParamDataColumn)
        'プログレスバーのデータ部の表示件数算出用データ
        If CheckBox1.Checked = False Then
            o_file_length = 20
            ToolStripProgressBar1.Value = o_file_length
        End If
        ' Removing a table of the same name left from an earlier run lets the button be pressed
        ' again in the same session, because DataTableCollection.Add rejects a duplicate name.
        If ActconvertDataSet.Tables.Contains("temp_tbl") Then ActconvertDataSet.Tables.Remove("temp_tbl")
        ActconvertDataSet.Tables.Add(temp_tbl)
        i_nefn = Trim(Siege_char_iTextBox.Text)
        ' DataGridView1 is bound to temp_tbl so that the sorted order, set later on its default
        ' view, can be read back by row index through the grid.
        DataGridView1.AutoGenerateColumns = True
        DataGridView1.DataSource = ActconvertDataSet.Tables("temp_tbl")

        'テーブル作成
        Dim temp_tbl2 As New DataTable("temp_tbl2")
        ' temp_tbl2 holds the typed output values and temp_tbl3 holds their text form. Both get
        ' one column per Ocnv row with the same item names, so values can be copied across by
        ' name.
        Dim temp_tbl3 As New DataTable("temp_tbl3")
        ' Output column types come from the edit row whose o_position_no is this 1-based position.
        ' Column 2 True means numeric, with column 3 = 0 giving Int64 and anything else Double.
        ' Otherwise the type is String. temp_tbl3 holds the same columns, all as String, for the
        ' text output.
        For ctr = 0 To (o_rec - 1)
            '表示順序のデフォルトの項目数を１プラスする
            o_posn = ctr + 1
            ' フィールドをテーブルに追加  
            v_nParamDataColumn = New DataColumn("item" + CStr(ctr))
            v_tblDataColumn = New DataColumn("item" + CStr(ctr))
            'もし、CVA編集で型宣言がされていれば、その型でテーブルを作成する
            Find_data = Ocnv_cva_edt_tblBindingSource.Find("o_position_no", o_posn)
            'レコードが存在している場合は、指定された該当段をチェック
            If Find_data <> -1 Then
                '該当段のセルが空見でない場合
                If Not IsDBNull(Ocnv_cva_edt_tblDataGridView.Item(2, Find_data).Value) Then
                    '該当段のセルがTrue or Falseであれば、
                    If Ocnv_cva_edt_tblDataGridView.Item(2, Find_data).Value = True Then
                        '数値の場合に、更に、小数点の有無を判定
                        If Ocnv_cva_edt_tblDataGridView.Item(3, Find_data).Value = 0 Then
                            v_nParamDataColumn.DataType = System.Type.GetType("System.Int64")   '数値:整数
                        Else
                            v_nParamDataColumn.DataType = System.Type.GetType("System.Double")  '数値:小数付き
                        End If
                    Else
                        v_nParamDataColumn.DataType = System.Type.GetType("System.String")  '文字列
                    End If
                Else
                    v_nParamDataColumn.DataType = System.Type.GetType("System.String")
                End If
            Else
                v_nParamDataColumn.DataType = System.Type.GetType("System.String")
            End If
            temp_tbl2.Columns.Add(v_nParamDataColumn)

            ' temp_tbl3's columns are String whatever the output type, since they hold the text
            ' that is written.
            v_tblDataColumn.DataType = System.Type.GetType("System.String")
            temp_tbl3.Columns.Add(v_tblDataColumn)
        Next

        If ActconvertDataSet.Tables.Contains("temp_tbl2") Then ActconvertDataSet.Tables.Remove("temp_tbl2")
        ActconvertDataSet.Tables.Add(temp_tbl2)
        DataGridView2.AutoGenerateColumns = True
        DataGridView2.DataSource = ActconvertDataSet.Tables("temp_tbl2")
        If ActconvertDataSet.Tables.Contains("temp_tbl3") Then ActconvertDataSet.Tables.Remove("temp_tbl3")
        ActconvertDataSet.Tables.Add(temp_tbl3)
        DataGridView3.AutoGenerateColumns = True
        DataGridView3.DataSource = ActconvertDataSet.Tables("temp_tbl3")

        ' Here lidx counts accepted lines and is stored in each row's read-order column. It is
        ' reset to 0 later and reused as a grid row index.
        lidx = 0

        ' If nothing remains after the skipped lines, the read loop never runs and no data rows
        ' are written.
        If ifs.Peek() = -1 Then
            file_flg = "1"
        End If
        ' A line whose field count does not fit ends the loop instead of being skipped, so later
        ' lines in the file are not read at all. row_ctr still counts that line.
        Do Until file_flg = "1"
            If CheckBox1.Checked = False Then
                ' Each line read adds one unit while the bar is below 100000.
                If o_file_length < 100000 Then
                    o_file_length += 1
                    ToolStripProgressBar1.Value = o_file_length
                End If
            End If
            input_row = charrep(ifs.ReadLine(), Trim(Sepa_char_iTextBox.Text), Trim(Siege_char_iTextBox.Text))
            ' row_ctr counts each line taken from the reader, skipped leading lines included, and
            ' becomes the input count shown in the final message.
            row_ctr = row_ctr + 1
            '一行をレコード毎の配列に格納
            '各項目をデータテーブルのレコードに追加
            oodrv = temp_tbl.NewRow()
            ' Any setting other than comma or "Tab" (the space, blank once trimmed) splits on a
            ' single space, as charrep does.
            Select Case Trim(Sepa_char_iTextBox.Text)
                Case Chr(44)
                    row_item = input_row.Split(sepa_comma)
                Case "Tab"
                    row_item = input_row.Split(sepa_tab)
                Case Else
                    row_item = input_row.Split(sepa_space)
            End Select
            ' A non-empty JDL grid selects variable-length mode. The field count must equal one of
            ' the ten counts in columns 1 to 10 of the grid's first row. Example: counts 5 and 7
            ' accept lines of 5 or 7 fields, and a 6-field line ends reading.
            If Jdl_tblDataGridView.RowCount <> 0 Then
                '可変長の場合(JDL定義の有無で判定)
                If row_item.Length <> CInt(Jdl_tblDataGridView.Item(1, 0).Value) And row_item.Length <> CInt(Jdl_tblDataGridView.Item(2, 0).Value) And row_item.Length <> CInt(Jdl_tblDataGridView.Item(3, 0).Value) And row_item.Length <> CInt(Jdl_tblDataGridView.Item(4, 0).Value) And row_item.Length <> CInt(Jdl_tblDataGridView.Item(5, 0).Value) And row_item.Length <> CInt(Jdl_tblDataGridView.Item(6, 0).Value) And row_item.Length <> CInt(Jdl_tblDataGridView.Item(7, 0).Value) And row_item.Length <> CInt(Jdl_tblDataGridView.Item(8, 0).Value) And row_item.Length <> CInt(Jdl_tblDataGridView.Item(9, 0).Value) And row_item.Length <> CInt(Jdl_tblDataGridView.Item(10, 0).Value) Then
                    file_flg = "1"
                Else
                    ' Fields are matched to Icnv rows by index, so field ctr is typed by Icnv row
                    ' ctr and stored in itemctr.
                    For ctr = 0 To row_item.Length - 1
                        '入力囲い文字を外す
                        item_str = row_item(ctr).TrimStart(CChar(i_nefn))
                        ' TrimStart and TrimEnd remove every leading and trailing copy of the
                        ' input enclosure, not just one. Example: with a double quote, "ab" and
                        ' ""ab"" both become ab.
                        item_str = item_str.TrimEnd(CChar(i_nefn))
                        If Not IsDBNull(Icnv_tblDataGridView.Item(4, ctr).Value) Then
                            If Icnv_tblDataGridView.Item(4, ctr).Value = True Then
                                ' An empty field in a numeric column is stored as 0, so it does
                                ' not leave the cell null for sorting and copying.
                                If item_str = String.Empty Then
                                    oodrv.Item("item" + CStr(ctr)) = 0
                                Else
                                    ' Only one marker is removed: a leading "\" or "$", or
                                    ' otherwise a trailing 円. "$150" and "300円" become numbers,
                                    ' but "$300円" keeps its 円, fails IsNumeric and is stored as 0.
                                    Select Case item_str.Substring(0, 1)
                                        '先頭の「\」または「$」、末尾の「円」の発生が想定され、これらの場合は外す（2014/02/14)
                                        Case "\"
                                            item_str = item_str.TrimStart("\"c)
                                        Case "$"
                                            item_str = item_str.TrimStart("$"c)
                                        Case Else
                                            item_str = item_str.TrimEnd("円"c)
                                    End Select
                                    ' The cleaned text is stored as a string and converted by the
                                    ' Double column. Text that IsNumeric rejects is stored as 0
                                    ' instead.
                                    If IsNumeric(item_str) Then
                                        oodrv.Item("item" + CStr(ctr)) = item_str
                                    Else
                                        oodrv.Item("item" + CStr(ctr)) = 0
                                    End If
                                End If
                            Else
                                oodrv.Item("item" + CStr(ctr)) = item_str
                            End If
                        Else
                            oodrv.Item("item" + CStr(ctr)) = item_str
                        End If
                    Next
                    ' Fields the line did not supply, up to the last defined input column, are set
                    ' to an empty string. Afterwards ctr equals row_len, the index of the
                    ' read-order column.
                    fil_ctr = ctr
                    For ctr = fil_ctr To (row_len - 1)
                        oodrv.Item("item" + CStr(ctr)) = ""
                    Next
                    oodrv.Item("item" + CStr(ctr)) = lidx
                    temp_tbl.Rows.Add(oodrv)
                    lidx = lidx + 1
                End If
            Else
                '固定長の場合（入力項目数と定義数の一致を利用）（2014/02/14)
                If row_item.Length = row_len Then
                    ' Without JDL rows, the line must have exactly as many fields as there are
                    ' Icnv rows. Example: with four defined fields, a three-field line ends
                    ' reading. Because the counts match, no padding step is needed in this branch.
                    For ctr = 0 To row_item.Length - 1
                        '入力囲い文字を外す
                        item_str = row_item(ctr).TrimStart(CChar(i_nefn))
                        item_str = item_str.TrimEnd(CChar(i_nefn))
                        If Not IsDBNull(Icnv_tblDataGridView.Item(4, ctr).Value) Then
                            If Icnv_tblDataGridView.Item(4, ctr).Value = True Then
                                If item_str = String.Empty Then
                                    oodrv.Item("item" + CStr(ctr)) = 0
                                Else
                                    Select Case item_str.Substring(0, 1)
                                        '先頭の「\」または「$」、末尾の「円」の発生が想定され、これらの場合は外す（2014/02/14)
                                        Case "\"
                                            item_str = item_str.TrimStart("\"c)
                                        Case "$"
                                            item_str = item_str.TrimStart("$"c)
                                        Case Else
                                            item_str = item_str.TrimEnd("円"c)
                                    End Select
                                    If IsNumeric(item_str) Then
                                        oodrv.Item("item" + CStr(ctr)) = item_str
                                    Else
                                        oodrv.Item("item" + CStr(ctr)) = 0
                                    End If
                                End If
                            Else
                                oodrv.Item("item" + CStr(ctr)) = item_str
                            End If
                        Else
                            oodrv.Item("item" + CStr(ctr)) = item_str
                        End If
                    Next
                    ' ctr now equals row_len, the read-order column added after the input fields.
                    oodrv.Item("item" + CStr(ctr)) = lidx
                    temp_tbl.Rows.Add(oodrv)
                    lidx = lidx + 1
                Else
                    file_flg = "1"
                End If
            End If
            ' Peek returns -1 once no characters remain. The end is therefore detected right after
            ' the last line has been processed, not by ReadLine returning Nothing.
            If ifs.Peek() = -1 Then
                file_flg = "1"
            End If
        Loop
        ifs.Close()

        'ガベージコレクション処理
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()

        '判定項目作成ソート用の項目を「temp_tbl」に更新
        'コンバート設定テーブル「Icnv_tblDataGridView」をソートする
        Icnv_tblBindingSource.Sort = "priority_order ASC"
        ' Setting Sort on the binding source reorders the Icnv grid rows, so this loop visits them
        ' by priority_order and the keys enter the sort string in that order. Column 6 holds the
        ' priority, column 1 the 1-based input position and column 7 the ascending flag.
        For ctr = 0 To (row_len - 1)
            'プログレスバーのデータ部の表示件数算出用データ
            If CheckBox1.Checked = False Then
                If o_file_length < 100000 Then
                    o_file_length += 1
                    ToolStripProgressBar1.Value = o_file_length
                End If
            End If
            ' Rows with a null or non-numeric priority add no sort key.
            If Not IsDBNull(Icnv_tblDataGridView.Item(6, ctr).Value) Then
                'プライオリティ順序記載欄が空欄であればスルー（数値である場合に実施(2014/04/02)）
                '数値の場合に、判定項目を作成
                If IsNumeric(Icnv_tblDataGridView.Item(6, ctr).Value) Then
                    pttrn_id2 += "item"
                    ' Column 1 holds a 1-based input position, which becomes the zero-based column
                    ' name. Example: position 3 marked ascending, then position 1 with an empty
                    ' flag, gives "item2 ASC, item0 DESC, ".
                    pttrn_id2 += CStr(CInt(Trim(CStr(Icnv_tblDataGridView.Item(1, ctr).Value))) - 1)
                    '降順設定の場合に更に識別フラグをセット(2014/04/07)
                    'Null要素の場合の対応を追加(2014/04/21)
                    If IsDBNull(Icnv_tblDataGridView.Item(7, ctr).Value) Then
                        pttrn_id2 += " DESC, "
                    ElseIf Icnv_tblDataGridView.Item(7, ctr).Value = False Then
                        pttrn_id2 += " DESC, "
                    Else
                        pttrn_id2 += " ASC, "
                    End If
                End If
            End If
        Next
        '末尾の余分なスペースとカンマを削除
        a_pttrn_id = Trim(pttrn_id2)
        ' Trim drops the trailing space and TrimEnd drops the comma, leaving "item2 ASC, item0
        ' DESC". With no numeric priority entries the string is empty and the view keeps file
        ' order.
        a_pttrn_id = a_pttrn_id.TrimEnd(Chr(44))
        '判定項目作成用テーブルのデータを、判定項目作成用列の優先順位に応じてソート
        Dim dataView2 As DataView = temp_tbl.DefaultView
        dataView2.Sort = a_pttrn_id

        ' Rows are read back through DataGridView1, which shows temp_tbl's sorted default view.
        ' The DataGridView1.Item(col, lidx) reads below therefore walk the rows in sort order, not
        ' file order.
        ctrpara = DataGridView1.RowCount

        ' The progress step per row shrinks as the row count grows. Examples: 1000 rows × 10 =
        ' 10000, 5000 × 5 = 25000 and 8000 × 2 = 16000 units of the 100000 maximum.
        Select Case ctrpara
            Case 0 To 1000
                ctrvalk = 10
            Case 1001 To 2000
                ctrvalk = 8
            Case 2001 To 3000
                ctrvalk = 7
            Case 3001 To 4000
                ctrvalk = 6
            Case 4001 To 5000
                ctrvalk = 5
            Case 5001 To 6000
                ctrvalk = 4
            Case 6001 To 7000
                ctrvalk = 3
            Case 7001 To 8000
                ctrvalk = 2
            ' With more than 8000 rows each row adds one unit. Example: 9000 lines give about 20 +
            ' 9000 + 9000 units, so the bar fills only in part before the final jump to 100000.
            Case Is >= 8001
                ctrvalk = 1
        End Select

        ' One connection stays open for the whole row loop and is closed after it.
        conn = New SqlConnection
        'コネクションに接続文字列をセット
        conn.ConnectionString = My.Settings.actconvertConnectionString 'app.configから接続文字列を取得

        'データベースの接続
        conn.Open()

        ' lidx is reused as the row index into DataGridView1, which shows temp_tbl in sorted
        ' order. temp_tbl2 therefore receives one row per accepted input line, in that order.
        lidx = 0
        Do While lidx < ctrpara
            oodrv2 = temp_tbl2.NewRow()
            If CheckBox1.Checked = False Then
                If o_file_length < 100000 Then
                    ' Each output row advances the bar by ctrvalk, which was chosen above from the
                    ' row count.
                    o_file_length += ctrvalk
                    ToolStripProgressBar1.Value = o_file_length
                End If
            End If
            '各フィールドに値をセットする（ファイル内の値をそのまま格納する事が基本）
            c_nefn = ""
            ' Each output column is filled in one of three ways. If column 4 is numeric, that
            ' 1-based input column is copied. Otherwise a rule in Ocnv_cal_tbl2 for this pattern
            ' and output position is computed by ocnvcalmk. Without a rule the value is 0 for
            ' numeric outputs and an empty string for the rest.
            For ctr = 0 To (o_rec - 1)
                ' A null column 4 skips the copy path and goes straight to the calculation-rule
                ' lookup in the outer Else branch below.
                If Not IsDBNull(Ocnv_tblDataGridView.Item(4, ctr).Value) Then
                    '「コンバート入力値」が数値の場合
                    If IsNumeric(Ocnv_tblDataGridView.Item(4, ctr).Value) Then
                        '処理対象列（項目はゼロベース）
                        col_ctr1 = Ocnv_tblDataGridView.Item(4, ctr).Value - 1
                        '現在行の直下行を対象とする
                        col_ctr2 = ctr + 1
                        ' ctr + 1 is this column's 1-based output position. It is the same key
                        ' used when temp_tbl2's column types were chosen, so the type test here
                        ' matches the column's actual DataType.
                        Find_data2 = Ocnv_cva_edt_tblBindingSource.Find("o_position_no", col_ctr2)
                        'レコードが存在している場合は、指定された該当段をチェック
                        If Find_data2 <> -1 Then
                            '該当段のセルが空見でない場合
                            If Not IsDBNull(Ocnv_cva_edt_tblDataGridView.Item(2, Find_data2).Value) Then
                                '該当段のセルがTrue→数値型
                                If Ocnv_cva_edt_tblDataGridView.Item(2, Find_data2).Value = True Then
                                    'コンバート対象データが数値の場合
                                    If IsNumeric(DataGridView1.Item(col_ctr1, lidx).Value) Then
                                        ' A non-numeric source value for a numeric output column
                                        ' is stored as 0, so the typed column does not reject it.
                                        oodrv2.Item("item" + CStr(ctr)) = DataGridView1.Item(col_ctr1, lidx).Value
                                    Else
                                        oodrv2.Item("item" + CStr(ctr)) = 0
                                    End If
                                Else
                                    'データベースに指定された型でデータを格納
                                    oodrv2.Item("item" + CStr(ctr)) = DataGridView1.Item(col_ctr1, lidx).Value
                                End If
                            Else
                                ' In this case the edit row is missing or its flag is null, so
                                ' temp_tbl2's column was created as String and the copied value is
                                ' stored as text.
                                oodrv2.Item("item" + CStr(ctr)) = DataGridView1.Item(col_ctr1, lidx).Value
                            End If
                        Else
                            oodrv2.Item("item" + CStr(ctr)) = DataGridView1.Item(col_ctr1, lidx).Value
                        End If
                    Else
                        '判定項目指定時に表計算機能がありかなしかをチェックし、表計算の場合は計算を実施
                        cmd = New SqlCommand _
                        ("SELECT COUNT(*) FROM Ocnv_cal_tbl2 WHERE patern_id = @patern_id AND o_position_no = @o_position_no", conn)
                        ' Form6_Load wrote the trimmed pattern ID back into Patern_idTextBox, so
                        ' the query sees it without padding.
                        cmd.Parameters.AddWithValue("@patern_id", Patern_idTextBox.Text)
                        ' The rule lookup keys on the output position stored in column 1 of the
                        ' Ocnv row, while the type lookups in this loop use ctr + 1.
                        cmd.Parameters.AddWithValue("@o_position_no", Convert.ToString(Ocnv_tblDataGridView.Item(1, ctr).Value))
                        'IDが存在するかをチェックする
                        col_ctr1 = cmd.ExecuteScalar()
                        '存在する場合のみ、計算処理を実施
                        If col_ctr1 > 0 Then
                            ' c_nefn is reset only once per row. Each ocnvcalmk call therefore
                            ' receives the result of the previous calculated column in the same
                            ' row, or an empty string for the first one. The open connection is
                            ' passed along.
                            c_nefn = ocnvcalmk(ctr, lidx, c_nefn, conn)
                            col_ctr3 = ctr + 1
                            Find_data3 = Ocnv_cva_edt_tblBindingSource.Find("o_position_no", col_ctr3)
                            'レコードが存在している場合は、指定された該当段をチェック
                            If Find_data3 <> -1 Then
                                '該当段のセルが空見でない場合
                                If Not IsDBNull(Ocnv_cva_edt_tblDataGridView.Item(2, Find_data3).Value) Then
                                    '該当段のセルがTrue→数値型
                                    If Ocnv_cva_edt_tblDataGridView.Item(2, Find_data3).Value = True Then
                                        '計算結果出力値が数値の場合
                                        If IsNumeric(c_nefn) Then
                                            ' A non-numeric calculation result for a numeric
                                            ' output column is stored as 0, so the Int64 or Double
                                            ' column accepts the row.
                                            oodrv2.Item("item" + CStr(ctr)) = c_nefn
                                        Else
                                            oodrv2.Item("item" + CStr(ctr)) = 0
                                        End If
                                    Else
                                        'データベースに指定された型でデータを格納
                                        oodrv2.Item("item" + CStr(ctr)) = c_nefn
                                    End If
                                Else
                                    oodrv2.Item("item" + CStr(ctr)) = c_nefn
                                End If
                            Else
                                oodrv2.Item("item" + CStr(ctr)) = c_nefn
                            End If
                        Else
                            'データベースに指定された型でデータを格納
                            col_ctr4 = ctr + 1
                            Find_data4 = Ocnv_cva_edt_tblBindingSource.Find("o_position_no", col_ctr4)
                            'レコードが存在している場合は、指定された該当段をチェック
                            If Find_data4 <> -1 Then
                                '該当段のセルが空見でない場合
                                If Not IsDBNull(Ocnv_cva_edt_tblDataGridView.Item(2, Find_data4).Value) Then
                                    '該当段のセルがTrue→数値なので０を入れる
                                    If Ocnv_cva_edt_tblDataGridView.Item(2, Find_data4).Value = True Then
                                        ' With no rule, a numeric output gets 0 and a text output
                                        ' an empty string. Each branch of this loop assigns the
                                        ' cell, so the row is complete before it is added.
                                        oodrv2.Item("item" + CStr(ctr)) = 0
                                    Else
                                        oodrv2.Item("item" + CStr(ctr)) = ""
                                    End If
                                Else
                                    oodrv2.Item("item" + CStr(ctr)) = ""
                                End If
                            Else
                                oodrv2.Item("item" + CStr(ctr)) = ""
                            End If
                        End If
                    End If
                Else
                    '判定項目指定時に表計算機能がありかなしかをチェックし、表計算の場合は計算を実施
                    cmd2 = New SqlCommand _
                    ("SELECT COUNT(*) FROM Ocnv_cal_tbl2 WHERE patern_id = @patern_id AND o_position_no = @o_position_no", conn)
                    ' This branch handles a null column 4 and repeats the non-numeric case. It
                    ' counts the rules for this pattern and position, computes through ocnvcalmk
                    ' if any exist, and otherwise stores 0 or an empty string according to the
                    ' output type.
                    cmd2.Parameters.AddWithValue("@patern_id", Patern_idTextBox.Text)
                    cmd2.Parameters.AddWithValue("@o_position_no", Convert.ToString(Ocnv_tblDataGridView.Item(1, ctr).Value))
                    'IDが存在するかをチェックする
                    col_ctr1 = cmd2.ExecuteScalar()
                    '存在する場合のみ、計算処理を実施
                    If col_ctr1 > 0 Then
                        c_nefn = ocnvcalmk(ctr, lidx, c_nefn, conn)
                        col_ctr5 = ctr + 1
                        Find_data5 = Ocnv_cva_edt_tblBindingSource.Find("o_position_no", col_ctr5)
                        'レコードが存在している場合は、指定された該当段をチェック
                        If Find_data5 <> -1 Then
                            '該当段のセルが空見でない場合
                            If Not IsDBNull(Ocnv_cva_edt_tblDataGridView.Item(2, Find_data5).Value) Then
                                '該当段のセルがTrue→数値型
                                If Ocnv_cva_edt_tblDataGridView.Item(2, Find_data5).Value = True Then
                                    '計算結果出力値が数値の場合
                                    If IsNumeric(c_nefn) Then
                                        oodrv2.Item("item" + CStr(ctr)) = c_nefn
                                    Else
                                        oodrv2.Item("item" + CStr(ctr)) = 0
                                    End If
                                Else
                                    'データベースに指定された型でデータを格納
                                    oodrv2.Item("item" + CStr(ctr)) = c_nefn
                                End If
                            Else
                                oodrv2.Item("item" + CStr(ctr)) = c_nefn
                            End If
                        Else
                            oodrv2.Item("item" + CStr(ctr)) = c_nefn
                        End If
                    Else
                        'データベースに指定された型でデータを格納
                        col_ctr6 = ctr + 1
                        Find_data6 = Ocnv_cva_edt_tblBindingSource.Find("o_position_no", col_ctr6)
                        'レコードが存在している場合は、指定された該当段をチェック
                        If Find_data6 <> -1 Then
                            '該当段のセルが空見でない場合
                            If Not IsDBNull(Ocnv_cva_edt_tblDataGridView.Item(2, Find_data6).Value) Then
                                '該当段のセルがTrue→数値なので０を入れる
                                If Ocnv_cva_edt_tblDataGridView.Item(2, Find_data6).Value = True Then
                                    oodrv2.Item("item" + CStr(ctr)) = 0
                                Else
                                    oodrv2.Item("item" + CStr(ctr)) = ""
                                End If
                            Else
                                oodrv2.Item("item" + CStr(ctr)) = ""
                            End If
                        Else
                            oodrv2.Item("item" + CStr(ctr)) = ""
                        End If
                    End If
                End If
            Next
            ' The finished row goes into temp_tbl2, which DataGridView2 shows and which the later
            ' copy into temp_tbl3 reads back through that grid.
            temp_tbl2.Rows.Add(oodrv2)
            lidx = lidx + 1
        Loop
        'データベースに設定した接続を解除
        conn.Close()

        'データテーブルを表示するDataView（既定のデータ ビュー）を取得します。
        Dim dataView As DataView = ActconvertDataSet.Tables("temp_tbl").DefaultView
        Dim driver As DataRowView
        ' temp_tbl rows are deleted once temp_tbl2 is built, which empties DataGridView1. The
        ' table itself stays in the dataset.
        For Each driver In dataView
            ' This will remove the specified row from the DataSet, and indirectly from the DataGridView.
            driver.Delete()
        Next driver

        'ガベージコレクション処理
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()

        'コンバート入力データの編集機能が適用されたかどうかで出力結果（行）が異なるため
        If cva_cnt <> 0 Then
            ' cvafter runs only when Ocnv_cva rows exist. It runs before the copy into temp_tbl3,
            ' which takes whatever rows DataGridView2 shows afterwards.
            Call cvafter()
        End If

        'CVA後処理後のテーブルの列の解析
        o_rec = DataGridView2.RowCount
        ' o_rec is reused for the row count DataGridView2 shows after cvafter has had a chance to
        ' change it, and o_idx holds its column count. Both bound the copy below and the write
        ' loop.
        o_idx = DataGridView2.ColumnCount
        For ctr = 0 To (o_rec - 1)
            oodrv3 = temp_tbl3.NewRow()
            '各フィールドに値をセットする（ファイル内の値をそのまま格納する事が基本）
            For lidx = 0 To (o_idx - 1)
                '入力値が無ければ飛ばす
                If Not IsDBNull(DataGridView2.Item(lidx, ctr).Value) Then
                    ' Assigning into temp_tbl3's String columns turns numbers into text; for
                    ' example, an Int64 12 becomes "12". A null cell is skipped, which leaves that
                    ' temp_tbl3 cell null.
                    oodrv3.Item("item" + CStr(lidx)) = DataGridView2.Item(lidx, ctr).Value
                End If
            Next
            temp_tbl3.Rows.Add(oodrv3)
        Next

        Dim dataView3 As DataView = ActconvertDataSet.Tables("temp_tbl2").DefaultView
        Dim driver3 As DataRowView
        ' temp_tbl2 rows are deleted after the copy, which empties DataGridView2.
        For Each driver3 In dataView3
            ' This will remove the specified row from the DataSet, and indirectly from the DataGridView.
            driver3.Delete()
        Next driver3

        'ガベージコレクション処理
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()

        'コンバート出力データの編集機能が適用されたかどうかで出力結果（行）が異なるため
        If edt_cnt <> 0 Then
            ' cvafteraft runs on temp_tbl3 after the copy. The write loop still uses o_rec and
            ' o_idx taken from DataGridView2 before it.
            Call cvafteraft()
        End If

        ' Each DataGridView3 row becomes one output line. Example: values 12 and abc with a
        ' single-quote enclosure and a Tab separator give '12', a Tab, then 'abc'. Numeric fields
        ' are enclosed too, since the enclosure is applied to every field.
        For ctr = 0 To (o_rec - 1)
            c_nefn = ""
            For lidx = 0 To (o_idx - 1)
                Select Case Trim(Siege_char_oTextBox.Text)
                    Case Chr(34)
                        c_nefn = c_nefn + Chr(34)
                    Case Chr(39)
                        c_nefn = c_nefn + Chr(39)
                End Select
                ' & is used so the cell's object value is joined as text whatever its type.
                c_nefn = c_nefn & DataGridView3.Item(lidx, ctr).Value
                Select Case Trim(Siege_char_oTextBox.Text)
                    Case Chr(34)
                        c_nefn = c_nefn + Chr(34)
                    Case Chr(39)
                        c_nefn = c_nefn + Chr(39)
                End Select
                '該当項目が最後の項目でない場合のみ出力区切り文字を付ける
                '末項目の後に、不要な出力区切り文字が付かないようにする（2014/02/03)
                If lidx <> o_idx - 1 Then
                    Select Case Trim(Sepa_char_oTextBox.Text)
                        Case Chr(44)
                            c_nefn = c_nefn + Chr(44)
                        Case "Tab"
                            c_nefn = c_nefn + Chr(9)
                        Case Else
                            ' Any output separator setting other than comma or "Tab" becomes a
                            ' single space between data fields.
                            c_nefn = c_nefn + Chr(32)
                    End Select
                End If
            Next
            'テーブル上の行を出力
            ofs.WriteLine(c_nefn)
            p_rec += 1
            'レコード件数を確認し、所定の件数に達した場合は処理を中断する
            If p_rec >= 10 Then
                ' p_rec also counts the fixed header and column-name lines. With both present it
                ' starts at 2, so at most eight data lines are written before the loop stops at
                ' 10. Without them, ten data lines are written.
                Exit For
            End If
        Next

        'out_r=1（末尾固定項目のデータ更新対象)
        If pshd_cnt > 0 Then
            Dim data_yn2 As Integer
            'out_r=1（末尾項目データ更新対象）の検索結果を返す
            data_yn2 = Pshd_tblBindingSource.Find("out_r", "1")
            'レコードが存在している場合は、指定された項目を出力
            If data_yn2 <> -1 Then
                ' The trailer comes from the first row with out_r = 1. It is written after the
                ' data even when the line limit ended the loop early.
                ofs.WriteLine(Pshd_tblDataGridView(2, data_yn2).Value)
                p_rec += 1
            End If
        End If

        'ファイルを閉じる  
        Finally
            ' ifs was already closed after reading. The reader and the connection are closed again
            ' here so that an exception earlier in the Try still releases them.
            ofs.Close()
            ifs.Close()
            If conn IsNot Nothing Then conn.Close()
        End Try
        'プログレスバーのデータ部の表示件数算出用データ
        If CheckBox1.Checked = False Then
            ' These steps run only in interactive mode. An unattended run started from Form6_Load
            ' ends without a message and leaves this form open.
            o_file_length = 100000
            ToolStripProgressBar1.Value = o_file_length
            ' The input count includes the skipped leading lines. The output count includes header
            ' and trailer lines.
            MessageBox.Show("入力：" & row_ctr & "件　出力：" & p_rec & "件" & " コンバート処理が正常終了しました")
            Cursor = Cursors.Default
            ToolStripProgressBar1.Visible = False
            'フォームを閉じる(2014/02/20追加)
            Form5.Close()
            Form5.Show()
            ' CheckBox2 tells Form6_FormClosing that Form5 has already been shown, so Me.Close
            ' does not close and reopen it a second time.
            CheckBox2.Checked = True
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Loads the pattern whose ID the caller put into Patern_idTextBox (Form7's 変換, or the start
    ''' with a pattern ID). With CheckBox1 checked it runs unattended: bchchk checks the files
    ''' registered in kick_tbl, "0 0 0" converts, anything else sets exit code 1.
    ''' </summary>
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ptrn_id is trimmed once and used both as the FillBy key and as the filter for pshd_tbl
        ' rows.
        Dim ptrn_id As String

        '呼出し元から渡されたパターンＩＤ
        ptrn_id = Trim(Patern_idTextBox.Text)

        '該当パターンのデータのみ読み込み
        Patern_tblTableAdapter.FillBy(Me.ActconvertDataSet.patern_tbl, ptrn_id)
        ' Each FillBy loads only this pattern's rows into the matching dataset table, and these
        ' tables supply the grids that Button4_Click reads.
        Icnv_tblTableAdapter.FillBy(Me.ActconvertDataSet.icnv_tbl, ptrn_id)
        Ocnv_tblTableAdapter.FillBy(Me.ActconvertDataSet.ocnv_tbl, ptrn_id)
        Ocnv_cva_tblTableAdapter.FillBy(Me.ActconvertDataSet.ocnv_cva_tbl, ptrn_id)
        Ocnv_cva_edt_tblTableAdapter.FillBy(Me.ActconvertDataSet.ocnv_cva_edt_tbl, ptrn_id)
        Jdl_tblTableAdapter.FillBy(Me.ActconvertDataSet.jdl_tbl, ptrn_id)
        Kick_tblTableAdapter.FillBy(Me.ActconvertDataSet.kick_tbl, ptrn_id)

        '印字処理テーブルは全件読み込み、該当パターン以外の行を外す
        Pshd_tblTableAdapter.Fill(Me.ActconvertDataSet.pshd_tbl)
        ' Select returns an array of the rows, so removing rows from the table inside the loop
        ' does not disturb the enumeration. Both IDs are trimmed before they are compared.
        For Each prow As DataRow In Me.ActconvertDataSet.pshd_tbl.Select()
            If Trim(prow("patern_id")) <> ptrn_id Then
                Me.ActconvertDataSet.pshd_tbl.Rows.Remove(prow)
            End If
        Next

        'パターンの設定値を画面にセット
        Patern_idTextBox.Text = Trim(Patern_tblDataGridView.Item(0, 0).Value)
        ' Row 0 of the pattern grid is the loaded pattern. Its columns 0 to 12 fill the settings
        ' that Button4_Click reads back from these text boxes and check boxes.
        Patern_nameTextBox.Text = Patern_tblDataGridView.Item(1, 0).Value
        Jpn_chg_flgCheckBox.Checked = Patern_tblDataGridView.Item(2, 0).Value
        Jpn_chg_cdTextBox.Text = Convert.ToString(Patern_tblDataGridView.Item(3, 0).Value)
        Sum_flgCheckBox.Checked = Patern_tblDataGridView.Item(4, 0).Value
        Sepa_char_iTextBox.Text = Patern_tblDataGridView.Item(5, 0).Value
        Sepa_char_oTextBox.Text = Convert.ToString(Patern_tblDataGridView.Item(6, 0).Value)
        Siege_char_iTextBox.Text = Convert.ToString(Patern_tblDataGridView.Item(7, 0).Value)
        Siege_char_oTextBox.Text = Convert.ToString(Patern_tblDataGridView.Item(8, 0).Value)
        Patern_expTextBox.Text = Convert.ToString(Patern_tblDataGridView.Item(9, 0).Value)
        Head_posisionTextBox.Text = Patern_tblDataGridView.Item(10, 0).Value
        Data_posisionTextBox.Text = Patern_tblDataGridView.Item(11, 0).Value
        'ヘッダー出力はNullの場合、出力しない
        If Not IsDBNull(Patern_tblDataGridView.Item(12, 0).Value) Then
            ' Text settings read through Convert.ToString become empty strings when null. A null
            ' header setting leaves Head_outCheckBox as it was.
            Head_outCheckBox.Checked = Patern_tblDataGridView.Item(12, 0).Value
        End If

        '即時実行（ショートカット・スケジューラからの起動）の場合は登録ファイルでコンバートする
        If CheckBox1.Checked = True Then
            '登録ファイルのチェックが全て正常の場合のみコンバート実行
            If bchchk() = "0 0 0" Then
                ' Button4_Click still checks Label9 and Label11 against their placeholder texts
                ' and opens the OpenFileDialog1 and SaveFileDialog1 file names, so these must
                ' already hold the registered files. With CheckBox1 checked, it skips the progress
                ' display, the message and the form switch.
                Call Button4_Click(sender, e)
            Else
                ' Any result other than "0 0 0" leaves the conversion unrun and sets the exit code
                ' the process reports when it ends.
                Environment.ExitCode = 1
            End If
        End If

    End Sub

    '-----------------------------------------------------------
    '入力ファイル指定ボタン箇所
    '-----------------------------------------------------------
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click

        With OpenFileDialog1
            'タイトル
            .Title = "入力ファイルの選択"
            'ファイルが存在しない時は警告を出す
            .CheckFileExists = True
            '現在のディレクトリを復元するようにする
            .RestoreDirectory = True

            ' InitialDirectory and FileName are cleared before each showing, so a cancelled dialog
            ' leaves FileName empty and Label9 back at its placeholder.
            .InitialDirectory = ""
            .FileName = ""

            .Filter = "CSV(*.csv)|*.csv|TXT(*.txt)|*.txt|すべてのﾌｧｲﾙ(*.*)|*.*"

        End With

        '読込み先指定ダイアログを表示する
        Dim dlr1 As DialogResult = OpenFileDialog1.ShowDialog()
        ' Only an OK result records the path in Label9, which Button4_Click tests before opening
        ' this dialog's FileName.
        If dlr1 = DialogResult.OK Then
            Me.Label9.Text = OpenFileDialog1.FileName
        Else
            Me.Label9.Text = "入力ファイル名"
        End If
    End Sub

    '-----------------------------------------------------------
    '出力ファイル指定ボタン箇所
    '-----------------------------------------------------------
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click

        With SaveFileDialog1
            'タイトル
            .Title = "出力ファイルの選択"
            '存在しないファイル名も指定できるようにする
            .CheckFileExists = False
            '現在のディレクトリを復元しない
            .RestoreDirectory = False

            .InitialDirectory = ""
            .FileName = ""

            .Filter = "CSV(*.csv)|*.csv|TXT(*.txt)|*.txt|すべてのﾌｧｲﾙ(*.*)|*.*"

        End With

        '書込み先指定ダイアログを表示する
        Dim dlr1 As DialogResult = SaveFileDialog1.ShowDialog()
        ' On cancel, Label11 returns to the placeholder text that Button4_Click rejects.
        If dlr1 = DialogResult.OK Then
            Me.Label11.Text = SaveFileDialog1.FileName
        Else
            Me.Label11.Text = "出力ファイル名"
        End If
    End Sub

    '-----------------------------------------------------------
    '戻るボタン
    '-----------------------------------------------------------
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        '自分を閉じる
        Me.Close()

    End Sub

    ''' <summary>
    ''' Brings Form5 back, unless Button4 already did so after the conversion (CheckBox2).
    ''' </summary>
    Private Sub Form6_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' In an unattended run Button4_Click never sets CheckBox2, so closing the form later still
        ' brings Form5 back.
        If CheckBox2.Checked = False Then
            'メインフォームの表示
            Form5.Close()
            Form5.Show()
        End If

    End Sub

End Class
