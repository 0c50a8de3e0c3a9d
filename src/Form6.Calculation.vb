Partial Public Class Form6
    Inherits Form

    ''' <summary>
    ''' Builds the output value for one output position. rowidx picks the row of
    ''' Ocnv_tblDataGridView whose column 1 holds the position number, and rowidx2 is the
    ''' DataGridView1 row being converted. Every rule row in Ocnv_cal_tbl2 for that position may
    ''' replace chr_r, so the value from the last rule that sets it is returned. With no rules, the
    ''' chr_r passed in comes back unchanged. No return type is declared, so the result is an Object
    ''' that always holds a String, because chr_r is a String. cn must already be open and must have
    ''' no other open reader, since the reader below stays open for the whole loop.
    ''' </summary>
    Private Function ocnvcalmk(ByVal rowidx As Integer, ByVal rowidx2 As Integer, _
                            ByVal chr_r As String, ByVal cn As SqlClient.SqlConnection)
        ' The SQL text never changes between calls; only the two parameter values vary, so the
        ' pattern id and the position number are never spliced into the query string itself.
        Dim sqlstr As String
        ' One command is built for each call of this method and runs on the caller's connection
        ' cn. Only the reader it opens is closed here, in the Finally block at the end of the
        ' loop.
        Dim cmdocnvcal As SqlClient.SqlCommand
        ' Fields of each rule row are read by ordinal, r(2) through r(11), because the query
        ' selects every column. The column order of Ocnv_cal_tbl2 is therefore part of the
        ' contract: moving a column in the table changes which setting each index reads.
        Dim r As SqlClient.SqlDataReader
        ' k, l, m and n are column indexes into DataGridView1 shared by all rule types. Each rule
        ' assigns the ones it needs from its own fields: k the tested, key or source column, l the
        ' second operand, m the target or summed column, and n the action operand.
        Dim k As Integer
        Dim l As Integer
        Dim m As Integer
        Dim n As Integer
        Dim sepalator() As Char = {","c}
        Dim itemname As String = ""
        ' Double accumulator for totals and arithmetic results, shared by all rules of this
        ' position. Only the total rule resets it to 0 before use; the arithmetic and substitution
        ' rules overwrite it with a fresh result when their operator is recognised.
        Dim ocnvcolumn As Double
        Dim tmpvalue As String
        Dim srchstr As String
        ' Row cursor for the DataViews built by the total rule and the line counter rule. Its
        ' cells are read by column index, as drv(m) and drv(k), so the view's column order must
        ' match the grid's.
        Dim drv As DataRowView
        ' Set to "1" by the first rule that fails and never cleared inside the loop. Every later
        ' rule for this position then also yields "***ERR***".
        Dim exceptfg As String = ""
        ' Copy of rowidx2 used by the total and line counter rules when they read the current grid
        ' row to build their filters and keys.
        Dim row_idx As Integer
        Dim pattern() As String = {" "}
        ' Set to "1" when the second operand of an arithmetic or substitution test is the constant
        ' r(7) rather than the column named in r(6). Each of those rules clears it first, because
        ' the variable lives across all rules of the position.
        Dim m_fg As String = "" '###20060524###
        ' The same kind of flag for the action operand of a substitution rule: "1" means the
        ' constant r(11) is used, otherwise the column in r(10). It is cleared every time a test
        ' succeeds, before r(10) is examined.
        Dim n_fg As String = "" '###20060524###
        ' Holds the comparison constant of a substitution rule after the "@b" marker has been
        ' turned into an empty string, so the test itself never compares against the marker text.
        Dim exebuffer As String = ""
        ' chr_r2 is shared by all rules of this position and is never reset between them. This
        ' lets a Ｃ＋ rule append to text that an earlier ＝ rule set. It also means a conditional
        ' rule whose test fails hands on the text the earlier rules left.
        Dim chr_r2 As String = ""

        ' Date parsed by the date formatting rule. Every output format of that rule is produced
        ' from this one value, so all formats agree on the same day.
        Dim sDtm As DateTime

        ' Column 1 of the rule grid holds the output position number used to select the rules. k
        ' is reused below as a column index.
        k = Ocnv_tblDataGridView.Item(1, rowidx).Value

        ' The rules for one position run in cal_way order, then in no order. The result depends on
        ' this order: chr_r is overwritten by each rule, and chr_r2 carries text from one rule to
        ' the next. Reordering the rows changes the output.
        sqlstr = "SELECT * " & _
                     "FROM Ocnv_cal_tbl2 WHERE patern_id = @patern_id" & _
                     " AND o_position_no = @o_position_no ORDER BY patern_id,o_position_no,cal_way,no" '###20060407###
        ' The command shares cn with the caller. While its reader is open, cn cannot run another
        ' command, which is why nothing inside the loop below touches the database again.
        cmdocnvcal = New SqlClient.SqlCommand(sqlstr, cn)
        ' The pattern id is read from the text box at the moment of each call, so every position
        ' converted in one run uses whatever the box holds at that time.
        cmdocnvcal.Parameters.AddWithValue("@patern_id", Patern_idTextBox.Text)
        ' k still holds the position number read from the rule grid and is sent as text. Reusing k
        ' as a column index inside the loop does not change the query, because the parameter took
        ' its value here.
        cmdocnvcal.Parameters.AddWithValue("@o_position_no", CStr(k))
        ' If ExecuteReader throws, the exception leaves the method before the Try block is
        ' entered, so there is no reader to close on that path.
        r = cmdocnvcal.ExecuteReader

        ' The Finally closes the reader on every path, including exceptions that no inner Catch
        ' handles. Such exceptions still propagate to the caller, and in that case no value is
        ' returned for the position.
        Try
        ' Each row read is one rule, and each rule may overwrite chr_r. A position with several
        ' rules therefore returns the state after the last one; for example a ＝ substitution
        ' followed by a fixed text rule returns the fixed text.
        While r.Read
            ' r(2) holds the rule type and is compared with the strings "1" to "6". A rule type
            ' outside that set matches no Case and leaves chr_r and chr_r2 exactly as they were.
            Select Case r(2) '###20060407###
                ' Total: adds up column r(5) over the temp_tbl rows that share the current row's
                ' values in every sort column up to and including the key column r(4).
                Case "1"
                    Try
                        ' The current row is captured before the grouping filter is built, because
                        ' every value in the filter is taken from this row.
                        row_idx = rowidx2           '###20060407###
                        ' Column numbers in the rule table are 1-based. Subtracting 1 gives the
                        ' index into DataGridView1 and temp_tbl.
                        k = CInt(r(4)) - 1
                        ' tmpvalue is a String, so this assignment converts the key cell. A DBNull
                        ' key cell cannot be converted to String; the resulting exception is
                        ' caught below and the position becomes ***ERR***.
                        tmpvalue = DataGridView1.Item(k, row_idx).Value
                        ' The filter text is cleared for every total rule, so conditions built by
                        ' an earlier total rule of the same position never carry into this one.
                        srchstr = ""
                        '-------↓↓20060317追加↓↓-------------------------------------------------------
                        '-----------------------追加する文字列取得の為---------------------------------
                        Dim sepalator5() As Char = {","c}
                        Dim selection5() As String
                        Dim columnindex_int4 As Integer = -1
                        Dim columnindex_str4 As String = ""
                        Dim srchstr5 As String = ""
                        Dim pattern2() As String = {" "}

                        ' The single-space placeholder array is replaced by the Split result
                        ' below. Split always returns at least one element, so the search loop
                        ' always has an entry to test.
                        selection5 = pattern2

                        '---------追加文字列No.が複数の場合列インデックスを取得する--------------
                        Dim int2 As Integer
                        ' The bound view's current sort expression decides the grouping. After
                        ' "ASC" and spaces are removed, a sort of "A ASC, B ASC" becomes the list
                        ' A, B.
                        srchstr5 = DataGridView1.DataSource.DefaultView.sort.ToString()
                        ' Replace is case-sensitive and acts on the whole text, so only upper-case
                        ' ASC and DESC are stripped. Spaces are removed after both words, leaving
                        ' names and commas only, which Split then separates.
                        srchstr5 = srchstr5.Replace("ASC", "")
                        srchstr5 = srchstr5.Replace("DESC", "")
                        srchstr5 = srchstr5.Replace(" ", "")
                        ' With an empty sort expression Split yields one empty entry. No column
                        ' name equals it, the position stays -1, the filter is dropped, and the
                        ' total covers every current row of temp_tbl.
                        selection5 = srchstr5.Split(sepalator5)
                        ' Finds the key column's position in the sort list. If the column is not
                        ' in the sort, the position stays -1.
                        columnindex_str4 = CStr(DataGridView1.Columns(CInt(k)).Name)
                        ' Every entry of the sort list is checked, without stopping at the first
                        ' hit, so if a name appeared twice the later position would be the one
                        ' kept.
                        For int2 = 0 To selection5.Length - 1 '###20060418###
                            If columnindex_str4 = selection5(int2) Then
                                ' The 0-based position of the key in the sort list decides how
                                ' many leading sort columns go into the filter: position 1 gives
                                ' two equality terms, position 0 gives one.
                                columnindex_int4 = int2
                            End If
                        Next

                        '---------列インデックスの値をValueにセット--------------
                        For int2 = 0 To columnindex_int4
                            ' Each sort column name must carry its column index after its first
                            ' four characters. Remove(0, 4) drops those characters and CInt reads
                            ' the rest. A name with nothing numeric after four characters throws,
                            ' and the Catch turns that into ***ERR***. The index is used both on
                            ' DataGridView1 and on temp_tbl, so both must keep the same column
                            ' order.
                            l = CInt(selection5(int2).Remove(0, 4))
                            ' The filter covers sort columns 0 through the key column inclusive.
                            ' Example: with sort A, B, C and key B, the filter is A = a AND B = b,
                            ' using the current row's values.
                            If int2 = 0 Then
                                ' Text columns are quoted in the filter. Other types are written
                                ' bare, in their plain string form.
                                If ActconvertDataSet.Tables("temp_tbl").Columns.Item(l).DataType.ToString = "System.String" Then
                                    ' filterterm produces terms such as item0='A' for text,
                                    ' item3=12 for a number, or item0 IS NULL for a null cell, so
                                    ' the expression stays well formed whatever the cell holds.
                                    srchstr = filterterm(selection5(int2), DataGridView1.Item(l, row_idx).Value, True)
                                Else
                                    srchstr = filterterm(selection5(int2), DataGridView1.Item(l, row_idx).Value, False)
                                End If
                            Else
                                If ActconvertDataSet.Tables("temp_tbl").Columns.Item(l).DataType.ToString = "System.String" Then
                                    ' Each further sort column adds one more equality joined with
                                    ' AND, narrowing the group step by step until the key column
                                    ' itself is included.
                                    srchstr = srchstr & " AND " & filterterm(selection5(int2), DataGridView1.Item(l, row_idx).Value, True)
                                Else
                                    srchstr = srchstr & " AND " & filterterm(selection5(int2), DataGridView1.Item(l, row_idx).Value, False)
                                End If
                            End If
                        Next
                        ' When the key column is not in the sort at all, the filter is dropped.
                        ' The total then runs over every current row of temp_tbl.
                        If columnindex_int4 = -1 Then
                            '1個の場合
                            srchstr = ""
                        Else
                            '2個の場合      
                            columnindex_int4 = 0
                        End If

                        '-----------------------追加する文字列取得の為---------------------------------
                        '-------↑↑20060317追加↑↑------------------------------------------------------

                        Dim dvacl As New DataView(ActconvertDataSet.Tables("temp_tbl"), srchstr _
                                , DataGridView1.DataSource.DefaultView.sort.ToString(), DataViewRowState.CurrentRows)     '20060317
                        ' dvacl keeps the grid's sort and holds only current rows, so deleted rows
                        ' are not counted. r(5) is the 1-based column to total.
                        m = CInt(r(5)) - 1
                        ' Resetting here makes each total rule start from zero, even though
                        ' ocnvcolumn also holds results from earlier rules of this position.
                        ocnvcolumn = 0
                        '-------↓↓20060317追加↓↓-------------------------------------------------------
                        '-----------------------追加する文字列取得の為---------------------------------
                        For Each drv In dvacl
                            ' The add is late-bound, so a cell that cannot be added throws and the
                            ' position becomes ***ERR***. Example: matching rows holding 100, 250
                            ' and 50 give 400.
                            ocnvcolumn += drv(m)
                        Next

                        '-------↑↑20060317追加↑↑------------------------------------------------------
                    Catch ex As Exception
                        ' Exceptions from converting the key cell, reading sort column numbers,
                        ' building the filter, creating the view or adding the cells all land
                        ' here, so an unparsable filter expression also gives ***ERR***.
                        exceptfg = "1"
                    End Try
                    If exceptfg = "1" Then
                        chr_r = "***ERR***"
                    Else
                        ' The Double total is stored into a String, so it takes the current
                        ' culture's default number text.
                        chr_r = ocnvcolumn
                    End If
                ' Arithmetic: the left operand is column r(4). The right operand is column r(6),
                ' or the constant r(7) when r(6) is empty.
                Case "2"
                    '四則計算項目の場合
                    k = CInt(r(4)) - 1
                    ' Cleared first because the flag keeps whatever value the previous rule of
                    ' this position left in it.
                    m_fg = ""
                    ' An empty r(6) selects the constant in r(7) as the right operand; otherwise
                    ' r(6) names the operand column.
                    If r(6) = String.Empty Then
                        m_fg = "1"
                    Else
                        ' Going through CDbl lets a stored value such as "3.0" be read; CInt then
                        ' rounds to the nearest integer, so column 3 becomes index 2.
                        l = CInt(CDbl(r(6)) - 1)
                    End If
                    ' r(5) holds a full-width operator character, and only these four are
                    ' recognised. Any other character leaves ocnvcolumn at the value the previous
                    ' rule computed, or at 0 if none did.
                    Select Case r(5)
                        ' Only the division below is wrapped in a Try. Errors from +, - and × are
                        ' not caught in this method.
                        Case "＋"
                            If m_fg = "1" Then
                                ' The constant is parsed with CDbl under the current culture. The
                                ' late-bound + reads a numeric text cell as a number when the
                                ' other operand is a Double, so a cell "200" with constant "50"
                                ' gives 250.
                                ocnvcolumn = DataGridView1.Item(k, rowidx2).Value + CDbl(r(7))
                            Else
                                ocnvcolumn = DataGridView1.Item(k, rowidx2).Value + DataGridView1.Item(l, rowidx2).Value
                            End If
                        ' Subtraction is always the left column minus the right operand. Example:
                        ' a cell holding 500 with constant "120" gives 380.
                        Case "－"
                            If m_fg = "1" Then
                                ocnvcolumn = DataGridView1.Item(k, rowidx2).Value - CDbl(r(7))
                            Else
                                ' Both operands come from the current grid row. Example: 500 minus
                                ' a column holding 120 also gives 380.
                                ocnvcolumn = DataGridView1.Item(k, rowidx2).Value - DataGridView1.Item(l, rowidx2).Value
                            End If

                        Case "×"
                            If m_fg = "1" Then
                                ' Example: a cell holding 1000 with constant "1.08" gives 1080.
                                ocnvcolumn = DataGridView1.Item(k, rowidx2).Value * CDbl(r(7))
                            Else
                                ' Both factors come from the current grid row. Example: cells
                                ' holding 12 and 30 give 360.
                                ocnvcolumn = DataGridView1.Item(k, rowidx2).Value * DataGridView1.Item(l, rowidx2).Value
                            End If

                        Case "÷"
                            Try
                                ' Example: a cell holding 1000 with constant "4" gives 250.
                                If m_fg = "1" Then
                                    ' Any exception thrown by the division becomes ***ERR***.
                                    ocnvcolumn = DataGridView1.Item(k, rowidx2).Value / CDbl(r(7))
                                Else
                                    ' A DBNull divisor column is reported as ***ERR*** instead of
                                    ' being divided.
                                    If Not IsDBNull(DataGridView1.Item(l, rowidx2).Value) Then
                                        ' Example: 90 divided by a column holding 4 gives 22.5,
                                        ' which is written with the current culture's decimal
                                        ' mark.
                                        ocnvcolumn = DataGridView1.Item(k, rowidx2).Value / _
                                                        DataGridView1.Item(l, rowidx2).Value
                                    Else
                                        exceptfg = "1"
                                    End If
                                End If
                            Catch ex As Exception
                                exceptfg = "1"
                            End Try
                    End Select
                    If exceptfg = "1" Then
                        chr_r = "***ERR***"
                    Else
                        ' The Double is written as text, so a whole-number result such as 250
                        ' appears without any decimal part.
                        chr_r = ocnvcolumn
                    End If
                ' Value substitution: column r(4) is tested against column r(6), or against the
                ' constant r(7) when r(6) is empty. When the test holds, r(9) chooses the action.
                ' The actions are arithmetic on column r(8) with column r(10) or constant r(11),
                ' "＝" to replace the text, or "Ｃ＋" to append to it. In r(7) and r(11), "@b" stands
                ' for an empty string.
                Case "3"
                    '値変換の場合
                    k = CInt(r(4)) - 1
                    ' k is the tested column of the substitution rule. The column that supplies an
                    ' arithmetic action is read separately from r(8) once the test has passed.
                    m_fg = ""
                    If r(6) = String.Empty Then
                        m_fg = "1"
                    Else
                        ' Unlike the arithmetic rule, this column number is read with CInt
                        ' directly, without going through CDbl first.
                        l = CInt(r(6)) - 1
                    End If
                    ' r(5) holds the comparison. An operator other than the seven listed leaves
                    ' chr_r2 untouched, though chr_r is still set from chr_r2 after the Select.
                    Select Case r(5)
                        Case "＝"
                            ' A DBNull tested cell skips the rule, leaving chr_r2 as the earlier
                            ' rules set it.
                            If Not IsDBNull(DataGridView1.Item(k, rowidx2).Value) Then
                                ' The constant test here and the column test in the Else branch
                                ' run the same set of actions; only the right side of the
                                ' comparison differs.
                                If m_fg = "1" Then
                                    ' The constant "@b" makes the test compare against an empty
                                    ' string.
                                    If r(7) = "@b" Then
                                        ' Turning the marker into "" lets a rule test for empty
                                        ' text, for example to fill in a default when the cell is
                                        ' blank.
                                        exebuffer = ""
                                    Else
                                        exebuffer = r(7)
                                    End If
                                    ' The comparison is late-bound. With a numeric cell the
                                    ' constant is read as a number; with a text cell the two are
                                    ' compared as strings.
                                    If DataGridView1.Item(k, rowidx2).Value = exebuffer Then '###20060516###
                                        ' r(8) is read only for the arithmetic actions. ＝ and Ｃ＋
                                        ' take their value from r(10) or r(11) alone, so r(8) may
                                        ' be empty for them.
                                        If r(9) <> "＝" And r(9) <> "Ｃ＋" Then
                                            m = CInt(r(8)) - 1
                                        End If
                                        ' Cleared on every successful test, because its value
                                        ' survives from the previous rule of this position.
                                        n_fg = ""
                                        ' An empty r(10) selects the constant r(11) as the operand
                                        ' of the action; otherwise r(10) names the operand column.
                                        If r(10) = String.Empty Then
                                            n_fg = "1"
                                        Else
                                            n = CInt(r(10)) - 1
                                        End If
                                        ' r(9) is the action taken once the test holds. An action
                                        ' not listed changes nothing, so chr_r2 keeps the text of
                                        ' the earlier rules.
                                        Select Case r(9)
                                            Case "＋"
                                                If n_fg = "1" Then
                                                    ' Trim lets the constant carry padding around the
                                                    ' number. Example: a cell holding 300 with constant
                                                    ' " 20" gives "320".
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            ' Example: a cell holding 300 with constant "20" gives
                                            ' "280". Trim lets the constant carry padding, as in
                                            ' the ＋ case.
                                            Case "－"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            ' Example: a cell holding 300 with constant "1.5"
                                            ' gives "450".
                                            Case "×"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "÷"
                                                ' Division is the only action with its own Try, so a
                                                ' failure here sets the error flag instead of
                                                ' leaving the method.
                                                Try
                                                    If n_fg = "1" Then
                                                        ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / CDbl(Trim(r(11)))
                                                        chr_r2 = ocnvcolumn
                                                    Else
                                                        If Not IsDBNull(DataGridView1.Item(n, rowidx2).Value) Then
                                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / DataGridView1.Item(n, rowidx2).Value
                                                            chr_r2 = ocnvcolumn
                                                        Else
                                                            ' A DBNull divisor marks the position as ***ERR***
                                                            ' without dividing. chr_r2 keeps its earlier text,
                                                            ' but that text is not returned, since the flag
                                                            ' takes precedence.
                                                            exceptfg = "1"
                                                        End If
                                                    End If
                                                Catch ex As Exception
                                                    exceptfg = "1"
                                                End Try
                                            ' ＝ discards any text built by earlier rules of this
                                            ' position.
                                            Case "＝"
                                                ' With a constant, the text in r(11) replaces chr_r2
                                                ' as it stands, including any spaces, because this
                                                ' action does not trim it.
                                                If n_fg = "1" Then
                                                    If r(11) = "@b" Then
                                                        chr_r2 = ""
                                                    Else
                                                        chr_r2 = r(11)
                                                    End If
                                                Else
                                                    ' Assigning the cell to the String chr_r2 converts
                                                    ' it. A DBNull cell cannot be converted to String,
                                                    ' and since this action has no Catch the exception
                                                    ' leaves the method after the reader is closed.
                                                    chr_r2 = DataGridView1.Item(n, rowidx2).Value
                                                End If
                                            ' Ｃ＋ appends to the text left by earlier rules, and
                                            ' "@b" appends nothing. Example: an earlier ＝ rule set
                                            ' "A", and this rule with constant "-01" gives "A-01".
                                            Case "Ｃ＋"
                                                ' The constant is appended untrimmed, so padding in
                                                ' r(11) reaches the output.
                                                If n_fg = "1" Then
                                                    If r(11) <> "@b" Then
                                                        chr_r2 = chr_r2 & r(11)
                                                    End If
                                                Else
                                                    ' The column value is appended in its text form.
                                                    ' Example: chr_r2 "A-" and a numeric cell 7 give
                                                    ' "A-7".
                                                    chr_r2 = chr_r2 & DataGridView1.Item(n, rowidx2).Value
                                                End If
                                        End Select
                                    End If
                                Else
                                    ' Column-to-column test: both cells come from the current row,
                                    ' and only the first one is checked for DBNull.
                                    If DataGridView1.Item(k, rowidx2).Value = DataGridView1.Item(l, rowidx2).Value Then '###20060516###
                                        ' The action fields are read only after the test has
                                        ' passed, so a rule whose test fails never parses r(8) or
                                        ' r(10).
                                        If r(9) <> "＝" And r(9) <> "Ｃ＋" Then
                                            m = CInt(r(8)) - 1
                                        End If
                                        n_fg = ""
                                        If r(10) = String.Empty Then '###20060516###
                                            n_fg = "1"
                                        Else
                                            n = CInt(r(10)) - 1 '###20060516###
                                        End If
                                        ' The same seven-way action choice as the constant branch;
                                        ' the two lists must be kept in step when an action is
                                        ' added or changed.
                                        Select Case r(9)
                                            Case "＋"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ' Example: cells holding 300 and 20 give "320".
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "－"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "×"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "÷"
                                                Try
                                                    If n_fg = "1" Then
                                                        ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / CDbl(Trim(r(11)))
                                                        chr_r2 = ocnvcolumn
                                                    Else
                                                        If Not IsDBNull(DataGridView1.Item(n, rowidx2).Value) Then
                                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / DataGridView1.Item(n, rowidx2).Value
                                                            chr_r2 = ocnvcolumn
                                                        Else
                                                            exceptfg = "1"
                                                        End If
                                                    End If
                                                Catch ex As Exception
                                                    exceptfg = "1"
                                                End Try
                                            Case "＝"
                                                If n_fg = "1" Then
                                                    If r(11) = "@b" Then
                                                        chr_r2 = ""
                                                    Else
                                                        chr_r2 = r(11)
                                                    End If
                                                Else
                                                    ' The current row's value of column r(10) replaces
                                                    ' the text built so far, subject to the same String
                                                    ' conversion as in the constant branch.
                                                    chr_r2 = DataGridView1.Item(n, rowidx2).Value
                                                End If
                                            Case "Ｃ＋"
                                                If n_fg = "1" Then
                                                    If r(11) <> "@b" Then
                                                        chr_r2 = chr_r2 & r(11)
                                                    End If
                                                Else
                                                    ' Example: chr_r2 "X" with a column holding "01"
                                                    ' gives "X01".
                                                    chr_r2 = chr_r2 & DataGridView1.Item(n, rowidx2).Value
                                                End If
                                        End Select
                                    End If
                                End If
                            End If
                        ' Same actions as the ＝ branch with the test inverted. A DBNull tested
                        ' cell still skips the rule, even here.
                        Case "≠"
                            If Not IsDBNull(DataGridView1.Item(k, rowidx2).Value) Then
                                ' With the constant "@b" this test holds for every non-empty text
                                ' cell, so a single rule can act on all filled cells.
                                If m_fg = "1" Then
                                    If r(7) = "@b" Then
                                        exebuffer = ""
                                    Else
                                        exebuffer = r(7)
                                    End If
                                    ' Example: a text cell "B" with constant "A" passes the test
                                    ' and runs the action.
                                    If DataGridView1.Item(k, rowidx2).Value <> exebuffer Then '###20060516###
                                        If r(9) <> "＝" And r(9) <> "Ｃ＋" Then
                                            m = CInt(r(8)) - 1
                                        End If
                                        n_fg = ""
                                        If r(10) = String.Empty Then
                                            n_fg = "1"
                                        Else
                                            n = CInt(r(10)) - 1
                                        End If

                                        ' Same actions as the ＝ branch; only the condition that
                                        ' leads here differs.
                                        Select Case r(9)
                                            Case "＋"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "－"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "×"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "÷"
                                                Try
                                                    If n_fg = "1" Then
                                                        ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / CDbl(Trim(r(11)))
                                                        chr_r2 = ocnvcolumn
                                                    Else
                                                        If Not IsDBNull(DataGridView1.Item(n, rowidx2).Value) Then
                                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / DataGridView1.Item(n, rowidx2).Value
                                                            chr_r2 = ocnvcolumn
                                                        Else
                                                            exceptfg = "1"
                                                        End If
                                                    End If
                                                Catch ex As Exception
                                                    exceptfg = "1"
                                                End Try
                                            Case "＝"
                                                If n_fg = "1" Then
                                                    If r(11) = "@b" Then
                                                        chr_r2 = ""
                                                    Else
                                                        chr_r2 = r(11)
                                                    End If
                                                Else
                                                    ' Replaces the accumulated text with the current
                                                    ' row's value of column r(10).
                                                    chr_r2 = DataGridView1.Item(n, rowidx2).Value
                                                End If
                                            Case "Ｃ＋"
                                                If n_fg = "1" Then
                                                    If r(11) <> "@b" Then
                                                        chr_r2 = chr_r2 & r(11)
                                                    End If
                                                Else
                                                    chr_r2 = chr_r2 & DataGridView1.Item(n, rowidx2).Value
                                                End If
                                        End Select
                                    End If
                                Else
                                    ' Column against column: cells "A" and "A" fail the test,
                                    ' while "A" and "B" pass it.
                                    If DataGridView1.Item(k, rowidx2).Value <> DataGridView1.Item(l, rowidx2).Value Then '###20060516###
                                        If r(9) <> "＝" And r(9) <> "Ｃ＋" Then
                                            m = CInt(r(8)) - 1
                                        End If
                                        n_fg = ""
                                        If r(10) = String.Empty Then
                                            n_fg = "1"
                                        Else
                                            n = CInt(r(10)) - 1
                                        End If
                                        Select Case r(9)
                                            Case "＋"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "－"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "×"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "÷"
                                                Try
                                                    If n_fg = "1" Then
                                                        ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / CDbl(Trim(r(11)))
                                                        chr_r2 = ocnvcolumn
                                                    Else
                                                        If Not IsDBNull(DataGridView1.Item(n, rowidx2).Value) Then
                                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / DataGridView1.Item(n, rowidx2).Value
                                                            chr_r2 = ocnvcolumn
                                                        Else
                                                            exceptfg = "1"
                                                        End If
                                                    End If
                                                Catch ex As Exception
                                                    exceptfg = "1"
                                                End Try
                                            Case "＝"
                                                If n_fg = "1" Then
                                                    If r(11) = "@b" Then
                                                        chr_r2 = ""
                                                    Else
                                                        chr_r2 = r(11)
                                                    End If
                                                Else
                                                    chr_r2 = DataGridView1.Item(n, rowidx2).Value
                                                End If
                                            Case "Ｃ＋"
                                                If n_fg = "1" Then
                                                    If r(11) <> "@b" Then
                                                        chr_r2 = chr_r2 & r(11)
                                                    End If
                                                Else
                                                    chr_r2 = chr_r2 & DataGridView1.Item(n, rowidx2).Value
                                                End If
                                        End Select
                                    End If
                                End If
                            End If
                        ' With text cells the order is by string, so "10" is less than "9". With a
                        ' numeric cell the constant is read as a number.
                        Case "＜"
                            If Not IsDBNull(DataGridView1.Item(k, rowidx2).Value) Then
                                If m_fg = "1" Then
                                    If r(7) = "@b" Then
                                        exebuffer = ""
                                    Else
                                        exebuffer = r(7)
                                    End If
                                    ' With a numeric cell the constant is read as a number.
                                    ' Example: a cell 5 with constant "10" passes, because 5 < 10.
                                    If DataGridView1.Item(k, rowidx2).Value < exebuffer Then '###20060516###
                                        If r(9) <> "＝" And r(9) <> "Ｃ＋" Then
                                            m = CInt(r(8)) - 1
                                        End If
                                        n_fg = ""
                                        If r(10) = String.Empty Then
                                            n_fg = "1"
                                        Else
                                            n = CInt(r(10)) - 1
                                        End If
                                        ' Same actions as the ＝ branch, taken when the tested cell
                                        ' is below the comparand.
                                        Select Case r(9)
                                            Case "＋"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "－"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "×"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "÷"
                                                Try
                                                    If n_fg = "1" Then
                                                        ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / CDbl(Trim(r(11)))
                                                        chr_r2 = ocnvcolumn
                                                    Else
                                                        If Not IsDBNull(DataGridView1.Item(n, rowidx2).Value) Then
                                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / DataGridView1.Item(n, rowidx2).Value
                                                            chr_r2 = ocnvcolumn
                                                        Else
                                                            exceptfg = "1"
                                                        End If
                                                    End If
                                                Catch ex As Exception
                                                    exceptfg = "1"
                                                End Try
                                            Case "＝"
                                                If n_fg = "1" Then
                                                    If r(11) = "@b" Then
                                                        chr_r2 = ""
                                                    Else
                                                        chr_r2 = r(11)
                                                    End If
                                                Else
                                                    chr_r2 = DataGridView1.Item(n, rowidx2).Value
                                                End If
                                            Case "Ｃ＋"
                                                If n_fg = "1" Then
                                                    If r(11) <> "@b" Then
                                                        chr_r2 = chr_r2 & r(11)
                                                    End If
                                                Else
                                                    chr_r2 = chr_r2 & DataGridView1.Item(n, rowidx2).Value
                                                End If
                                        End Select
                                    End If
                                Else
                                    ' When one cell is numeric and the other holds text that reads
                                    ' as a number, the late-bound comparison compares them as
                                    ' numbers.
                                    If DataGridView1.Item(k, rowidx2).Value < DataGridView1.Item(l, rowidx2).Value Then '###20060516###
                                        If r(9) <> "＝" And r(9) <> "Ｃ＋" Then
                                            m = CInt(r(8)) - 1
                                        End If
                                        n_fg = ""
                                        If r(10) = String.Empty Then
                                            n_fg = "1"
                                        Else
                                            n = CInt(r(10)) - 1
                                        End If
                                        Select Case r(9)
                                            Case "＋"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "－"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "×"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "÷"
                                                Try
                                                    If n_fg = "1" Then
                                                        ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / CDbl(Trim(r(11)))
                                                        chr_r2 = ocnvcolumn
                                                    Else
                                                        If Not IsDBNull(DataGridView1.Item(n, rowidx2).Value) Then
                                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / DataGridView1.Item(n, rowidx2).Value
                                                            chr_r2 = ocnvcolumn
                                                        Else
                                                            exceptfg = "1"
                                                        End If
                                                    End If
                                                Catch ex As Exception
                                                    exceptfg = "1"
                                                End Try
                                            Case "＝"
                                                If n_fg = "1" Then
                                                    If r(11) = "@b" Then
                                                        chr_r2 = ""
                                                    Else
                                                        chr_r2 = r(11)
                                                    End If
                                                Else
                                                    chr_r2 = DataGridView1.Item(n, rowidx2).Value
                                                End If
                                            Case "Ｃ＋"
                                                If n_fg = "1" Then
                                                    If r(11) <> "@b" Then
                                                        chr_r2 = chr_r2 & r(11)
                                                    End If
                                                Else
                                                    chr_r2 = chr_r2 & DataGridView1.Item(n, rowidx2).Value
                                                End If
                                        End Select
                                    End If
                                End If
                            End If
                        ' Same actions as the ＝ branch, taken when the cell is less than or equal
                        ' to the comparand.
                        Case "≦"
                            ' For ≦ the equal case also passes. Example: a cell holding 10 with
                            ' constant "10" meets the test.
                            If Not IsDBNull(DataGridView1.Item(k, rowidx2).Value) Then
                                If m_fg = "1" Then
                                    If r(7) = "@b" Then
                                        exebuffer = ""
                                    Else
                                        exebuffer = r(7)
                                    End If
                                    If DataGridView1.Item(k, rowidx2).Value <= exebuffer Then '###20060516###
                                        If r(9) <> "＝" And r(9) <> "Ｃ＋" Then
                                            m = CInt(r(8)) - 1
                                        End If
                                        n_fg = ""
                                        If r(10) = String.Empty Then
                                            n_fg = "1"
                                        Else
                                            n = CInt(r(10)) - 1
                                        End If
                                        ' Same actions as the ＝ branch.
                                        Select Case r(9)
                                            Case "＋"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "－"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "×"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "÷"
                                                Try
                                                    If n_fg = "1" Then
                                                        ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / CDbl(Trim(r(11)))
                                                        chr_r2 = ocnvcolumn
                                                    Else
                                                        If Not IsDBNull(DataGridView1.Item(n, rowidx2).Value) Then
                                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / DataGridView1.Item(n, rowidx2).Value
                                                            chr_r2 = ocnvcolumn
                                                        Else
                                                            exceptfg = "1"
                                                        End If
                                                    End If
                                                Catch ex As Exception
                                                    exceptfg = "1"
                                                End Try
                                            Case "＝"
                                                If n_fg = "1" Then
                                                    If r(11) = "@b" Then
                                                        chr_r2 = ""
                                                    Else
                                                        chr_r2 = r(11)
                                                    End If
                                                Else
                                                    chr_r2 = DataGridView1.Item(n, rowidx2).Value
                                                End If
                                            Case "Ｃ＋"
                                                If n_fg = "1" Then
                                                    If r(11) <> "@b" Then
                                                        chr_r2 = chr_r2 & r(11)
                                                    End If
                                                Else
                                                    chr_r2 = chr_r2 & DataGridView1.Item(n, rowidx2).Value
                                                End If
                                        End Select
                                    End If
                                Else
                                    ' Example: cells holding 3 and 3 pass; 4 and 3 do not.
                                    If DataGridView1.Item(k, rowidx2).Value <= DataGridView1.Item(l, rowidx2).Value Then '###20060516###
                                        If r(9) <> "＝" And r(9) <> "Ｃ＋" Then
                                            m = CInt(r(8)) - 1
                                        End If
                                        n_fg = ""
                                        If r(10) = String.Empty Then
                                            n_fg = "1"
                                        Else
                                            n = CInt(r(10)) - 1
                                        End If
                                        Select Case r(9)
                                            Case "＋"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "－"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "×"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "÷"
                                                Try
                                                    If n_fg = "1" Then
                                                        ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / CDbl(Trim(r(11)))
                                                        chr_r2 = ocnvcolumn
                                                    Else
                                                        If Not IsDBNull(DataGridView1.Item(n, rowidx2).Value) Then
                                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / DataGridView1.Item(n, rowidx2).Value
                                                            chr_r2 = ocnvcolumn
                                                        Else
                                                            exceptfg = "1"
                                                        End If
                                                    End If
                                                Catch ex As Exception
                                                    exceptfg = "1"
                                                End Try
                                            Case "＝"
                                                If n_fg = "1" Then
                                                    If r(11) = "@b" Then
                                                        chr_r2 = ""
                                                    Else
                                                        chr_r2 = r(11)
                                                    End If
                                                Else
                                                    chr_r2 = DataGridView1.Item(n, rowidx2).Value
                                                End If
                                            Case "Ｃ＋"
                                                If n_fg = "1" Then
                                                    If r(11) <> "@b" Then
                                                        chr_r2 = chr_r2 & r(11)
                                                    End If
                                                Else
                                                    chr_r2 = chr_r2 & DataGridView1.Item(n, rowidx2).Value
                                                End If
                                        End Select
                                    End If
                                End If
                            End If
                        ' Same actions as the ＝ branch, taken when the cell is greater than the
                        ' comparand.
                        Case "＞"
                            If Not IsDBNull(DataGridView1.Item(k, rowidx2).Value) Then
                                If m_fg = "1" Then
                                    If r(7) = "@b" Then
                                        exebuffer = ""
                                    Else
                                        exebuffer = r(7)
                                    End If
                                    ' Example: with constant "10", a cell holding 12 passes and a
                                    ' cell holding 10 does not.
                                    If DataGridView1.Item(k, rowidx2).Value > exebuffer Then '###20060516###
                                        If r(9) <> "＝" And r(9) <> "Ｃ＋" Then
                                            m = CInt(r(8)) - 1
                                        End If
                                        n_fg = ""
                                        If r(10) = String.Empty Then
                                            n_fg = "1"
                                        Else
                                            n = CInt(r(10)) - 1
                                        End If
                                        ' Same actions as the ＝ branch.
                                        Select Case r(9)
                                            Case "＋"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "－"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "×"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "÷"
                                                Try
                                                    If n_fg = "1" Then
                                                        ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / CDbl(Trim(r(11)))
                                                        chr_r2 = ocnvcolumn
                                                    Else
                                                        If Not IsDBNull(DataGridView1.Item(n, rowidx2).Value) Then
                                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / DataGridView1.Item(n, rowidx2).Value
                                                            chr_r2 = ocnvcolumn
                                                        Else
                                                            exceptfg = "1"
                                                        End If
                                                    End If
                                                Catch ex As Exception
                                                    exceptfg = "1"
                                                End Try
                                            Case "＝"
                                                If n_fg = "1" Then
                                                    If r(11) = "@b" Then
                                                        chr_r2 = ""
                                                    Else
                                                        chr_r2 = r(11)
                                                    End If
                                                Else
                                                    chr_r2 = DataGridView1.Item(n, rowidx2).Value
                                                End If
                                            Case "Ｃ＋"
                                                If n_fg = "1" Then
                                                    If r(11) <> "@b" Then
                                                        chr_r2 = chr_r2 & r(11)
                                                    End If
                                                Else
                                                    chr_r2 = chr_r2 & DataGridView1.Item(n, rowidx2).Value
                                                End If
                                        End Select
                                    End If
                                Else
                                    ' Example: cells holding 7 and 5 pass; 5 and 7 do not.
                                    If DataGridView1.Item(k, rowidx2).Value > DataGridView1.Item(l, rowidx2).Value Then '###20060516###
                                        If r(9) <> "＝" And r(9) <> "Ｃ＋" Then
                                            m = CInt(r(8)) - 1
                                        End If
                                        n_fg = ""
                                        If r(10) = String.Empty Then
                                            n_fg = "1"
                                        Else
                                            n = CInt(r(10)) - 1
                                        End If
                                        Select Case r(9)
                                            Case "＋"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "－"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "×"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "÷"
                                                Try
                                                    If n_fg = "1" Then
                                                        ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / CDbl(Trim(r(11)))
                                                        chr_r2 = ocnvcolumn
                                                    Else
                                                        If Not IsDBNull(DataGridView1.Item(n, rowidx2).Value) Then
                                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / DataGridView1.Item(n, rowidx2).Value
                                                            chr_r2 = ocnvcolumn
                                                        Else
                                                            exceptfg = "1"
                                                        End If
                                                    End If
                                                Catch ex As Exception
                                                    exceptfg = "1"
                                                End Try
                                            Case "＝"
                                                If n_fg = "1" Then
                                                    If r(11) = "@b" Then
                                                        chr_r2 = ""
                                                    Else
                                                        chr_r2 = r(11)
                                                    End If
                                                Else
                                                    chr_r2 = DataGridView1.Item(n, rowidx2).Value
                                                End If
                                            Case "Ｃ＋"
                                                If n_fg = "1" Then
                                                    If r(11) <> "@b" Then
                                                        chr_r2 = chr_r2 & r(11)
                                                    End If
                                                Else
                                                    chr_r2 = chr_r2 & DataGridView1.Item(n, rowidx2).Value
                                                End If
                                        End Select
                                    End If
                                End If
                            End If
                        ' Same actions as the ＝ branch, taken when the cell is greater than or
                        ' equal to the comparand.
                        Case "≧"
                            If Not IsDBNull(DataGridView1.Item(k, rowidx2).Value) Then
                                If m_fg = "1" Then
                                    If r(7) = "@b" Then
                                        exebuffer = ""
                                    Else
                                        exebuffer = r(7)
                                    End If
                                    ' Example: with constant "10", cells holding 10 and 11 pass
                                    ' and a cell holding 9 does not.
                                    If DataGridView1.Item(k, rowidx2).Value >= exebuffer Then '###20060516###
                                        If r(9) <> "＝" And r(9) <> "Ｃ＋" Then
                                            m = CInt(r(8)) - 1
                                        End If
                                        n_fg = ""
                                        If r(10) = String.Empty Then
                                            n_fg = "1"
                                        Else
                                            n = CInt(r(10)) - 1
                                        End If
                                        ' Same actions as the ＝ branch.
                                        Select Case r(9)
                                            Case "＋"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "－"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "×"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "÷"
                                                Try
                                                    If n_fg = "1" Then
                                                        ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / CDbl(Trim(r(11)))
                                                        chr_r2 = ocnvcolumn
                                                    Else
                                                        If Not IsDBNull(DataGridView1.Item(n, rowidx2).Value) Then
                                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / DataGridView1.Item(n, rowidx2).Value
                                                            chr_r2 = ocnvcolumn
                                                        Else
                                                            exceptfg = "1"
                                                        End If
                                                    End If
                                                Catch ex As Exception
                                                    exceptfg = "1"
                                                End Try
                                            Case "＝"
                                                If n_fg = "1" Then
                                                    If r(11) = "@b" Then
                                                        chr_r2 = ""
                                                    Else
                                                        chr_r2 = r(11)
                                                    End If
                                                Else
                                                    chr_r2 = DataGridView1.Item(n, rowidx2).Value
                                                End If
                                            Case "Ｃ＋"
                                                If n_fg = "1" Then
                                                    If r(11) <> "@b" Then
                                                        chr_r2 = chr_r2 & r(11)
                                                    End If
                                                Else
                                                    chr_r2 = chr_r2 & DataGridView1.Item(n, rowidx2).Value
                                                End If
                                        End Select
                                    End If
                                Else
                                    ' Example: cells holding 4 and 4 pass; 3 and 4 do not.
                                    If DataGridView1.Item(k, rowidx2).Value >= DataGridView1.Item(l, rowidx2).Value Then '###20060516###
                                        If r(9) <> "＝" And r(9) <> "Ｃ＋" Then
                                            m = CInt(r(8)) - 1
                                        End If
                                        n_fg = ""
                                        If r(10) = String.Empty Then
                                            n_fg = "1"
                                        Else
                                            n = CInt(r(10)) - 1
                                        End If
                                        Select Case r(9)
                                            Case "＋"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "－"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "×"
                                                If n_fg = "1" Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * CDbl(Trim(r(11)))
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                End If
                                            Case "÷"
                                                Try
                                                    If n_fg = "1" Then
                                                        ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / CDbl(Trim(r(11)))
                                                        chr_r2 = ocnvcolumn
                                                    Else
                                                        If Not IsDBNull(DataGridView1.Item(n, rowidx2).Value) Then
                                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / DataGridView1.Item(n, rowidx2).Value
                                                            chr_r2 = ocnvcolumn
                                                        Else
                                                            exceptfg = "1"
                                                        End If
                                                    End If
                                                Catch ex As Exception
                                                    exceptfg = "1"
                                                End Try
                                            Case "＝"
                                                If n_fg = "1" Then
                                                    If r(11) = "@b" Then
                                                        chr_r2 = ""
                                                    Else
                                                        chr_r2 = r(11)
                                                    End If
                                                Else
                                                    chr_r2 = DataGridView1.Item(n, rowidx2).Value
                                                End If
                                            Case "Ｃ＋"
                                                If n_fg = "1" Then
                                                    If r(11) <> "@b" Then
                                                        chr_r2 = chr_r2 & r(11)
                                                    End If
                                                Else
                                                    chr_r2 = chr_r2 & DataGridView1.Item(n, rowidx2).Value
                                                End If
                                        End Select
                                    End If
                                End If
                            End If
                        ' Matches the cell against the VB Like pattern in r(7), which supports *,
                        ' ?, # and [list]. r(6) is not consulted for this operator, and "@b" is
                        ' not translated here.
                        Case "Like"
                            ' No DBNull test guards this match, unlike the comparison operators.
                            ' The cell is matched through its text form, so a numeric 123 matches
                            ' the pattern "1*"; a DBNull cell cannot become text and the exception
                            ' leaves the method.
                            If DataGridView1.Item(k, rowidx2).Value Like r(7) Then
                                If r(9) <> "＝" And r(9) <> "Ｃ＋" Then
                                    m = CInt(r(8)) - 1
                                End If
                                n_fg = ""
                                If r(10) = String.Empty Then
                                    n_fg = "1"
                                Else
                                    n = CInt(r(10)) - 1
                                End If
                                ' Same actions as the ＝ branch, taken when the pattern matches.
                                Select Case r(9)
                                    Case "＋"
                                        If n_fg = "1" Then
                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + CDbl(Trim(r(11)))
                                            chr_r2 = ocnvcolumn
                                        Else
                                            ' Example: cells holding 300 and 20 give "320".
                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value + DataGridView1.Item(n, rowidx2).Value
                                            chr_r2 = ocnvcolumn
                                        End If
                                    Case "－"
                                        If n_fg = "1" Then
                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - CDbl(Trim(r(11)))
                                            chr_r2 = ocnvcolumn
                                        Else
                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value - DataGridView1.Item(n, rowidx2).Value
                                            chr_r2 = ocnvcolumn
                                        End If
                                    Case "×"
                                        If n_fg = "1" Then
                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * CDbl(Trim(r(11)))
                                            chr_r2 = ocnvcolumn
                                        Else
                                            ocnvcolumn = DataGridView1.Item(m, rowidx2).Value * DataGridView1.Item(n, rowidx2).Value
                                            chr_r2 = ocnvcolumn
                                        End If
                                    Case "÷"
                                        Try
                                            If n_fg = "1" Then
                                                ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / CDbl(Trim(r(11)))
                                                chr_r2 = ocnvcolumn
                                            Else
                                                If Not IsDBNull(DataGridView1.Item(n, rowidx2).Value) Then
                                                    ocnvcolumn = DataGridView1.Item(m, rowidx2).Value / DataGridView1.Item(n, rowidx2).Value
                                                    chr_r2 = ocnvcolumn
                                                Else
                                                    exceptfg = "1"
                                                End If
                                            End If
                                        Catch ex As Exception
                                            exceptfg = "1"
                                        End Try
                                    Case "＝"
                                        If n_fg = "1" Then
                                            If r(11) = "@b" Then
                                                chr_r2 = ""
                                            Else
                                                chr_r2 = r(11)
                                            End If
                                        Else
                                            ' A matching cell can pass another column's value
                                            ' straight through, for example copying a code when a
                                            ' name matches "A*".
                                            chr_r2 = DataGridView1.Item(n, rowidx2).Value
                                        End If
                                    Case "Ｃ＋"
                                        If n_fg = "1" Then
                                            If r(11) <> "@b" Then
                                                chr_r2 = chr_r2 & r(11)
                                            End If
                                        Else
                                            ' Example: chr_r2 "X" and a column holding "-9" give
                                            ' "X-9".
                                            chr_r2 = chr_r2 & DataGridView1.Item(n, rowidx2).Value
                                        End If
                                End Select
                            End If
                    End Select
                    ' When no test matched, chr_r2 still holds what earlier rules set. That text
                    ' becomes the result, or an empty string if nothing set it.
                    If exceptfg = "1" Then
                        chr_r = "***ERR***"
                    Else
                        chr_r = chr_r2
                    End If
                ' Fixed text: r(4) is written as it stands. Unlike the other rules, "@b" here
                ' keeps the current chr_r instead of clearing it. chr_r2 is not touched, so a
                ' later Ｃ＋ rule does not see this text.
                Case "4"
                    '際文字格納
                    If r(4) <> "@b" Then
                        chr_r = r(4)
                    End If
                ' Date formatting: column r(4) is read as a date and written in the format named
                ' by r(5).
                Case "5"
                    'YY/MM/DD表記をYYYY年変換
                    Dim dateStr As String = ""
                    ' tmpDateStr holds the formatted output; it stays empty when the format name
                    ' in r(5) matches no Case.
                    Dim tmpDateStr As String = ""
                    Dim tmpLastDateStr As String = ""
                    ' Holds a format string built from the date; its {0} and {1} placeholders
                    ' survive DateTime.ToString and are filled by String.Format.
                    Dim gengoDataFormat As String = ""

                    ' The Japanese calendar supplies the era number and the year within the era
                    ' for the 和暦 formats. It covers dates only from the start of its first era; an
                    ' earlier date makes GetEra throw, which the outer Catch turns into ***ERR***.
                    Dim ci As New System.Globalization.JapaneseCalendar

                    ' These arrays are indexed by JapaneseCalendar.GetEra minus 1, so their
                    ' entries must stay in era order. An era number past the last entry throws
                    ' inside the Try and gives ***ERR***.
                    Dim gengoStr() As String = {"明治", "大正", "昭和", "平成", "令和"}
                    ' One-character era names, indexed the same way as gengoStr.
                    Dim gengoStr1() As String = {"明", "大", "昭", "平", "令"}
                    ' Latin era letters used by the G formats. Example: a Heisei date has era 4,
                    ' so index 3 gives "H".
                    Dim gengoStr2() As String = {"M", "T", "S", "H", "R"}
                    Dim gengoStr3() As String = {"m", "t", "s", "h", "r"}

                    ' k is the source column of the date in the current grid row.
                    k = CInt(r(4)) - 1

                    ' A six-character value is read as yymmdd. A year part above "50" gets "19" in
                    ' front, otherwise "20", and spaces become zeros. Example: "990131" gives
                    ' "19990131" and "050131" gives "20050131". The test is a string comparison,
                    ' so "50" itself maps to 2050.
                    Try
                    ' Length is resolved late-bound on the cell. A numeric or DBNull cell has no
                    ' such member, so the call throws and the position becomes ***ERR***; the date
                    ' column must therefore hold text.
                    If DataGridView1.Item(k, rowidx2).Value.Length = 6 Then

                        If DataGridView1.Item(k, rowidx2).Value.substring(0, 2) > "50" Then
                            tmpLastDateStr = "19" & DataGridView1.Item(k, rowidx2).Value.Replace(" ", "0")
                        Else
                            tmpLastDateStr = "20" & DataGridView1.Item(k, rowidx2).Value.Replace(" ", "0")
                        End If
                    Else
                        ' Values of any other length pass through unchanged, for example
                        ' "1999/01/31" or "19990131".
                        tmpLastDateStr = DataGridView1.Item(k, rowidx2).Value
                    End If

                        ' Text that IsDate accepts is parsed directly. Other text is read as an
                        ' eight-digit yyyymmdd number.
                        If Not IsDate(tmpLastDateStr) Then

                            Try
                                ' The number format inserts the separators. Example: 19990131
                                ' becomes "1999/01/31" before parsing.
                                dateStr = CStr(DateTime.Parse(Format(CInt(tmpLastDateStr), "0000/00/00")))
                            Catch ex As Exception
                                ' After a failed parse dateStr stays empty. CDate below then
                                ' throws as well, and the outer Catch still gives ***ERR***.
                                exceptfg = "1"
                            End Try

                        Else
                            Try
                                ' Converting with CStr and back with CDate round-trips the date
                                ' through the current culture's date text.
                                dateStr = CStr(DateTime.Parse(tmpLastDateStr))
                            Catch ex As Exception
                                exceptfg = "1"
                            End Try

                        End If
                        ' sDtm may also carry a time of day, but every format below prints date
                        ' parts only.
                        sDtm = CDate(dateStr)

                        ' A format name not listed here leaves tmpDateStr empty, so the output is
                        ' an empty string, not an error.
                        Select Case Trim(r(5))

                            Case "西暦---yyyymmdd"
                                ' Example: 1999-01-31 gives "19990131".
                                tmpDateStr = sDtm.ToString("yyyyMMdd")
                            Case "西暦---yyyy/mm/dd"
                                ' In a custom format "/" stands for the current culture's date
                                ' separator, so the output shows a slash only where the culture
                                ' uses one.
                                tmpDateStr = sDtm.ToString("yyyy/MM/dd")
                            Case "西暦---yyyy/m/d"
                                ' Single M and d drop leading zeros. Example: 1999-01-05 gives
                                ' "1999/1/5" where the separator is a slash.
                                tmpDateStr = sDtm.ToString("yyyy/M/d")
                            Case "西暦---yyyy.mm.dd"
                                ' A dot is a literal in custom formats, so "1999.01.31" does not
                                ' depend on the culture.
                                tmpDateStr = sDtm.ToString("yyyy.MM.dd")
                            Case "西暦---yyyy.m.d"
                                tmpDateStr = sDtm.ToString("yyyy.M.d")
                            Case "西暦---yyyy年mm月dd日"
                                ' The kanji are literals. Example: 1999-01-31 gives "1999年01月31日".
                                tmpDateStr = sDtm.ToString("yyyy年MM月dd日")
                            Case "西暦---yyyy年m月d日"
                                tmpDateStr = sDtm.ToString("yyyy年M月d日")
                            Case "西暦---yymmdd"
                                ' Two-digit year. Example: 1999-01-31 gives "990131".
                                tmpDateStr = sDtm.ToString("yyMMdd")
                            Case "西暦---yy/mm/dd"
                                tmpDateStr = sDtm.ToString("yy/MM/dd")
                            Case "西暦---yy/m/d"
                                tmpDateStr = sDtm.ToString("yy/M/d")
                            Case "西暦---yy.mm.dd"
                                tmpDateStr = sDtm.ToString("yy.MM.dd")
                            Case "西暦---yy.m.d"
                                tmpDateStr = sDtm.ToString("yy.M.d")
                            Case "西暦---yy年mm月dd日"
                                tmpDateStr = sDtm.ToString("yy年MM月dd日")
                            Case "西暦---yy年m月d日"
                                ' Example: 1999-01-05 gives "99年1月5日".
                                tmpDateStr = sDtm.ToString("yy年M月d日")
                            ' These formats cut a fixed prefix. For 1999-01-31 this one gives
                            ' "1999.", while yyyy gives "1999", yy. gives "99." and yy gives "99".
                            Case "西暦---yyyy."
                                tmpDateStr = sDtm.ToString("yyyy.MM.dd")
                                tmpDateStr = tmpDateStr.Substring(0, 5)
                            Case "西暦---yyyy"
                                tmpDateStr = sDtm.ToString("yyyyMMdd")
                                tmpDateStr = tmpDateStr.Substring(0, 4)
                            Case "西暦---yy."
                                tmpDateStr = sDtm.ToString("yy.MM.dd")
                                tmpDateStr = tmpDateStr.Substring(0, 3)
                            Case "西暦---yy"
                                tmpDateStr = sDtm.ToString("yyMMdd")
                                tmpDateStr = tmpDateStr.Substring(0, 2)

                            Case "和暦---元号yy年mm月dd日"
                                ' ToString copies {0} and {1} as literal text while it fills in MM
                                ' and dd. String.Format then inserts the era name and the era
                                ' year. Example: 1999-01-31 gives "平成11年01月31日". The era year is
                                ' not padded, so 1990-01-31 gives "平成2年01月31日".
                                gengoDataFormat = sDtm.ToString("{0}{1}年MM月dd日")
                                ' GetEra returns 1 for the first era, so subtracting 1 picks the
                                ' matching array entry; a Heisei date gives era 4 and entry "平成".
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            Case "和暦---元号yy年m月d日"
                                gengoDataFormat = sDtm.ToString("{0}{1}年M月d日")
                                ' Month and day without padding. Example: 1999-01-05 gives
                                ' "平成11年1月5日".
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            ' The one-character era name is used. Example: 1999-01-31 gives
                            ' "平11年01月31日".
                            Case "和暦---Ｇyy年mm月dd日"
                                gengoDataFormat = sDtm.ToString("{0}{1}年MM月dd日")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr1(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            Case "和暦---Ｇyy年m月d日"
                                gengoDataFormat = sDtm.ToString("{0}{1}年M月d日")
                                ' Example: 1999-01-05 gives "平11年1月5日".
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr1(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            ' The Latin era letter is used. Example: 1999-01-31 gives
                            ' "H11年01月31日".
                            Case "和暦---Gyy年mm月dd日"
                                gengoDataFormat = sDtm.ToString("{0}{1}年MM月dd日")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr2(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            Case "和暦---Gyy年m月d日"
                                gengoDataFormat = sDtm.ToString("{0}{1}年M月d日")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr2(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            ' Example: 1999-01-31 gives "H.11年01月31日".
                            Case "和暦---G.yy年mm月dd日"
                                gengoDataFormat = sDtm.ToString("{0}.{1}年MM月dd日")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr2(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            Case "和暦---G.yy年m月d日"
                                gengoDataFormat = sDtm.ToString("{0}.{1}年M月d日")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr2(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            ' The slashes follow the culture's date separator. Example: 1999-01-31
                            ' gives "H.11/01/31" where it is a slash.
                            Case "和暦---G.yy/mm/dd"
                                gengoDataFormat = sDtm.ToString("{0}.{1}/MM/dd")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr2(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            Case "和暦---G.yy/m/d"
                                gengoDataFormat = sDtm.ToString("{0}.{1}/M/d")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr2(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            ' Example: 1999-01-31 gives "H11/01/31" where the separator is a
                            ' slash.
                            Case "和暦---Gyy/mm/dd"
                                gengoDataFormat = sDtm.ToString("{0}{1}/MM/dd")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr2(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            Case "和暦---Gyy/m/d"
                                gengoDataFormat = sDtm.ToString("{0}{1}/M/d")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr2(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            ' Dots are literals, so 1999-01-31 always gives "H.11.01.31".
                            Case "和暦---G.yy.mm.dd"
                                gengoDataFormat = sDtm.ToString("{0}.{1}.MM.dd")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr2(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            Case "和暦---G.yy.m.d"
                                gengoDataFormat = sDtm.ToString("{0}.{1}.M.d")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr2(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            ' Example: 1999-01-31 gives "H11.01.31".
                            Case "和暦---Gyy.mm.dd"
                                gengoDataFormat = sDtm.ToString("{0}{1}.MM.dd")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr2(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            ' Example: 1999-01-05 gives "H11.1.5".
                            Case "和暦---Gyy.m.d"
                                gengoDataFormat = sDtm.ToString("{0}{1}.M.d")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr2(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                            Case "和暦---yymmdd"
                                ' "H110131" loses its first character and becomes "110131". A
                                ' one-digit era year gives five characters: 1990-01-31 gives
                                ' "20131".
                                gengoDataFormat = sDtm.ToString("{0}{1}MMdd")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr2(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                                tmpDateStr = tmpDateStr.Remove(0, 1)
                            Case "和暦---G.yy"
                                gengoDataFormat = sDtm.ToString("{0}.{1}.MM.dd")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr2(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                                ' "H.11.01.31" is cut to "H.11". With a one-digit era year the cut
                                ' keeps the dot: "H.2.".
                                tmpDateStr = tmpDateStr.Substring(0, 4)
                            Case "和暦---Gyy"
                                gengoDataFormat = sDtm.ToString("{0}{1}.MM.dd")
                                tmpDateStr = String.Format(gengoDataFormat, gengoStr2(ci.GetEra(sDtm) - 1), ci.GetYear(sDtm))
                                ' "H11.01.31" is cut to "H11". With a one-digit era year the
                                ' result is "H2.".
                                tmpDateStr = tmpDateStr.Substring(0, 3)
                            ' The month and day are taken from fixed positions of yyMMdd. Example:
                            ' 1999-01-31 gives "01" for mm and "31" for dd.
                            Case "mm"
                                tmpDateStr = sDtm.ToString("yyMMdd")
                                tmpDateStr = tmpDateStr.Substring(2, 2)
                            Case "dd"
                                tmpDateStr = sDtm.ToString("yyMMdd")
                                tmpDateStr = tmpDateStr.Substring(4, 2)

                        End Select
                    Catch ex As Exception
                        exceptfg = "1"
                    End Try
                    If exceptfg = "1" Then
                        chr_r = "***ERR***"
                    Else
                        ' The formatted date replaces chr_r outright; this rule neither reads nor
                        ' changes chr_r2.
                        chr_r = tmpDateStr
                    End If

                ' Line counter within a document. Column r(4) holds the document key, and the rows
                ' sharing that key are numbered in the grid's sort order. r(5) selects "COUNT",
                ' which numbers lines with step r(6), or "S/M/E代入", which picks first, middle or
                ' last text from r(6).
                Case "6"

                    ' sort2 is a String, so the key cell is converted here. A DBNull key cannot be
                    ' converted, and as this rule has no Catch the exception leaves the method.
                    Dim sort2 As String
                    Dim i As Integer

                    ' The row index is fixed before the view is built; the filter values and the
                    ' key all come from this row.
                    row_idx = rowidx2
                    ' k is the key column, used both on the grid and on the view rows.
                    k = CInt(r(4)) - 1

                    ' The current row's document key. Rows of the view are counted and numbered
                    ' against this value.
                    sort2 = DataGridView1.Item(k, row_idx).Value

                    '帳票出力IDを取得
                    '取得する帳票出力IDの数が多い場合列インデックスを取得する
                    Dim sortstr As String = ""             '###20060518
                    Dim selection4_6_str As String = ""     '###20060518
                    Dim selection4_6() As String = {" "}    '###20060518
                    Dim sep4() As Char = {","c}                '###20060518
                    Dim selection4_6_int As Integer = 0    '###20060518
                    ' eve_cnt counts rows of the current document visited so far in the numbering
                    ' pass; event_lst_cnt holds the COUNT value for that row.
                    Dim eve_cnt As Integer = 0
                    Dim event_lst_cnt As Integer = 0
                    ' id counts rows that share the current key, which tells single-line documents
                    ' from longer ones.
                    Dim id As Integer = 0              '###20060518
                    Dim srchstr4 As String = "" '###20060418###
                    ' The grouping follows the sort of the grid's bound view at the moment of the
                    ' call, the same source the total rule uses.
                    sortstr = DataGridView1.DataSource.DefaultView.sort.ToString        '###20060518
                    sortstr = sortstr.Replace("ASC", "") '###20060518
                    sortstr = sortstr.Replace("DESC", "") '###20060518
                    sortstr = sortstr.Replace(" ", "") '###20060518           
                    ' An empty sort gives a single empty entry, so the key is not found and no
                    ' filter is built.
                    selection4_6 = sortstr.Split(sep4)              '###20060518
                    ' The grid column's Name must equal the name used in the sort text for the key
                    ' to be found.
                    selection4_6_str = CStr(DataGridView1.Columns(CInt(k)).Name) '###20060518
                    ' Finds the key column's position in the sort list. If the column is not in
                    ' the sort, the position stays 0.
                    For i = 0 To selection4_6.Length - 1        '###20060518
                        ' Unlike the total rule, the position defaults to 0 here, which has the
                        ' same effect as the key being the first sort column: no filter at all.
                        If selection4_6_str = selection4_6(i) Then '###20060518
                            selection4_6_int = i                '###20060518
                        End If                                   '###20060518
                    Next  '###20060518

                    '値の取得（帳票出力ID）
                    For i = 0 To selection4_6_int - 1      '###20060518
                        ' The filter takes only the sort columns before the key, not the key
                        ' itself; the key is then compared row by row. Example: sort A, B, C with
                        ' key C filters A = a AND B = b and counts rows whose C matches.
                        l = CInt(selection4_6(i).Remove(0, 4))  '###20060518
                        If i = 0 Then          '###20060518
                            If ActconvertDataSet.Tables("temp_tbl").Columns.Item(l).DataType.ToString = "System.String" Then
                                ' Text columns are quoted through filterterm, so a value
                                ' containing an apostrophe still gives a valid expression.
                                srchstr4 = filterterm(selection4_6(i), DataGridView1.Item(l, row_idx).Value, True)
                            Else
                                srchstr4 = filterterm(selection4_6(i), DataGridView1.Item(l, row_idx).Value, False) '###20060518
                            End If
                        Else                                  '###20060518
                            If ActconvertDataSet.Tables("temp_tbl").Columns.Item(l).DataType.ToString = "System.String" Then
                                srchstr4 = srchstr4 & " AND " & filterterm(selection4_6(i), DataGridView1.Item(l, row_idx).Value, True)
                            Else
                                srchstr4 = srchstr4 & " AND " & filterterm(selection4_6(i), DataGridView1.Item(l, row_idx).Value, False) '###20060518
                            End If
                        End If                                '###20060518
                    Next   '###20060518
                    ' When the key is the first sort column or is not in the sort, there is no
                    ' filter and the whole table is scanned.
                    If selection4_6_int = 0 Then '###20060518
                        srchstr4 = ""     '###20060518
                    Else                  '###20060518
                        selection4_6_int = 0 '###20060518
                    End If               '###20060518

                    ' The view keeps the grid's sort order, so the line numbers follow the order
                    ' in which the rows are displayed.
                    Dim dvac6 As New DataView(ActconvertDataSet.Tables("temp_tbl"), srchstr4 _
                            , DataGridView1.DataSource.DefaultView.sort.ToString(), DataViewRowState.CurrentRows)
                    ' id ends up as the number of rows in this document.
                    For Each drv In dvac6
                        ' drv(k) uses the grid column index on the view, which relies on the grid
                        ' and temp_tbl having the same column order.
                        If drv(k) = sort2 Then
                            ' Example: three rows carrying the current key give id = 3.
                            id = id + 1             '###20060518
                        End If
                    Next

                    ' The last column of temp_tbl is used to find the current grid row inside the
                    ' document. Only a row whose value in that column equals the current row's
                    ' value takes an output.
                    m = dvac6.Table.Columns.Count - 1

                    ' With more than one row, the loop walks the document in sort order. eve_cnt
                    ' is the 1-based line number of the row being visited.
                    If id > 1 Then
                        ' The view is walked a second time in the same order; this pass numbers
                        ' the lines and writes the output for the current row.
                        For Each drv In dvac6
                            If drv(k) = sort2 Then
                                eve_cnt = eve_cnt + 1         'ソート列の帳票出力ID内の行数
                                ' r(5) is trimmed, so a mode name stored with trailing spaces is
                                ' still recognised.
                                Select Case Trim(r(5))
                                    Case "COUNT"
                                        Select Case eve_cnt          '###20060531###
                                            Case 1                 '###20060531###
                                                event_lst_cnt = 1  '###20060531###
                                            Case Else              '###20060531###
                                                ' COUNT: the first line is 1 and each following line
                                                ' adds the step in r(6). Example: with step 10 the
                                                ' lines get 1, 11 and 21, so the third line outputs
                                                ' "21".
                                                event_lst_cnt = event_lst_cnt + CInt(r(6))                   '###20060531###
                                        End Select                                          '###20060531###
                                    ' Other modes leave the counter alone.
                                    Case Else
                                End Select
                                '行における帳票出力IDが一致する行の値を代入
                                If drv(m) = DataGridView1.Item(m, row_idx).Value Then '20060525
                                    Select Case Trim(r(5))  '###20060725###---------------
                                        Case "S/M/E代入" '20060719
                                            Dim selection3() As String = {" "}
                                            Dim sep3() As Char = {":"c}                            '20061204
                                            ' r(6) is colon-separated as start:middle:end:single.
                                            ' Example: "A:B:C:D" on a three-line document gives A,
                                            ' B and C. "@b" in a part stands for empty.
                                            selection3 = r(6).Split(sep3)

                                            ' eve_cnt is the line number of the matching row,
                                            ' which picks the start, end or middle text.
                                            Select Case eve_cnt
                                                Case 1
                                                    ' "@b" stands for empty text, so a start line can be
                                                    ' left blank while other lines get text.
                                                    If selection3(0) = "@b" Then
                                                        chr_r2 = ""
                                                    Else
                                                        chr_r2 = selection3(0)
                                                    End If
                                                ' Case 1 is tested first. id is above 1 here, so the
                                                ' first and last lines never coincide.
                                                Case id
                                                    ' Example: in a three-line document the third line
                                                    ' takes the end text.
                                                    If selection3(2) = "@b" Then
                                                        chr_r2 = ""
                                                    Else
                                                        chr_r2 = selection3(2)
                                                    End If
                                                Case Else
                                                    ' Every line between the first and the last takes
                                                    ' the middle text.
                                                    If selection3(1) = "@b" Then
                                                        chr_r2 = ""
                                                    Else
                                                        chr_r2 = selection3(1)
                                                    End If
                                            End Select

                                        ' COUNT reaches this Case as well, so its matching line
                                        ' receives the counter value at that point of the walk.
                                        Case Else
                                            ' For any r(5) other than COUNT, event_lst_cnt never
                                            ' moves from 0, so this outputs "0".
                                            chr_r2 = CStr(event_lst_cnt) '20070201-----
                                    End Select
                                End If
                            End If
                        Next
                    Else
                        ' A single-row document, or a key with no matching row, gets output only
                        ' for S/M/E, taken from the fourth part of r(6). r(6) must then have at
                        ' least four parts. Other r(5) values leave chr_r2 as the earlier rules
                        ' set it.
                        Select Case Trim(r(5))
                            Case "S/M/E代入" '20060719
                                Dim selection3() As String = {" "}
                                Dim sep3() As Char = {":"c}                    '20061204
                                selection3 = r(6).Split(sep3)

                                ' Example: r(6) "A:B:C:D" gives "D" for a one-line document.
                                chr_r2 = selection3(3)

                        End Select
                    End If
                    ' chr_r is assigned even when no branch set chr_r2, so the result is whatever
                    ' chr_r2 holds at this point.
                    chr_r = chr_r2 '20060725
            End Select
        End While
        Finally
            ' Closing the reader frees cn for the caller's next command, including the next call
            ' of this method.
            r.Close()
        End Try
        ' Reached only when no exception escaped the loop; the value is whatever the last
        ' assigning rule left in chr_r.
        Return chr_r
    End Function

    ' Builds one row filter term. A null cell matches with IS NULL, and text is quoted.
    Private Function filterterm(ByVal colname As String, ByVal cellvalue As Object, ByVal quoted As Boolean) As String
        ' An equality term cannot match a null value in a filter expression, so a missing value
        ' turns into a test such as "item3 IS NULL".
        If cellvalue Is Nothing OrElse IsDBNull(cellvalue) Then
            Return colname & " IS NULL"
        End If
        If quoted Then
            ' Doubling each apostrophe keeps the literal closed. Example: the text it's becomes
            ' the term item2='it''s'.
            Return colname & "=" & "'" & CStr(cellvalue).Replace("'", "''") & "'"
        End If
        ' Non-text values are written bare through CStr. Example: 42 gives "item5=42"; a
        ' fractional value uses the current culture's decimal mark.
        Return colname & "=" & CStr(cellvalue)
    End Function
End Class
