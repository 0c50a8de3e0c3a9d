Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '= [OK]が押された場合、条件付ける
    ' :param sender: event source
    ' :param e: event information to send to the registered event handler
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' buff holds the message code of the first failed check. Every failure leaves the loop
        ' with Exit For, so the order of the checks decides which message is shown. If buff is
        ' still empty after the loop, every row passed and the rule rows are saved.
        Dim buff As String = ""
        Dim i As Integer
        Dim k As Integer
        Dim cno1 As Integer
        Dim cno2 As Integer
        ' rey keeps the 1-based number of the failing row, with 0 meaning no failure recorded yet.
        ' Only the CASE checks set it, so messages for the other types always point at row 0.
        Dim rey As Integer = 0
        Dim rows As Integer
        Dim colums As Integer

        'データグリッドの項目数
        rows = DataGridView1.RowCount
        ' colums is used only to tell whether the expression grid has been built.
        colums = DataGridView1.ColumnCount

        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        '＝入力チェック処理
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        For i = 0 To rows - 1
            '３項目以上の時
            If colums >= 3 Then
                ' The process type is read from row 0, column 0 for every row, so all rows are
                ' checked under one type. That one cell decides which rule set applies.
                Select Case DataGridView1.Item(0, 0).Value
                    '= 合計処理（ＳＵＭ）
                    Case "合計処理（ＳＵＭ）"
                        'サマリーキー 未選択時
                        If IsDBNull(DataGridView1.Item(2, i).Value) Then
                            ' Each required-cell test checks IsDBNull first, so the string
                            ' comparison in the ElseIf runs only on a value that is not DBNull. A
                            ' cell that was never set and a cell holding an empty string both give
                            ' the same code.
                            buff = "1"
                            Exit For
                        ElseIf DataGridView1.Item(2, i).Value = "" Then
                            ' An empty string counts as unselected in the same way as DBNull. The
                            ' summary key in column 2 is checked before the summary item, so a row
                            ' missing both reports code 1.
                            buff = "1"
                            Exit For
                        End If
                        'サマリー項目 未選択時
                        If IsDBNull(DataGridView1.Item(3, i).Value) Then
                            ' Code 2 is reached only after column 2 has passed, which makes the
                            ' summary item in column 3 the second requirement for each row.
                            buff = "2"
                            Exit For
                        ElseIf DataGridView1.Item(3, i).Value = "" Then
                            buff = "2"
                            Exit For
                        End If
                        '= 計算処理（ＣＡＬ）
                    Case "計算処理（ＣＡＬ）"
                        '入力項目１ 未選択時
                        If IsDBNull(DataGridView1.Item(2, i).Value) Then
                            ' CAL reads column 2 for input item 1, column 3 for the operator,
                            ' column 4 for input item 2 and column 5 for the manual value. Codes
                            ' 3, 4, 5, 34, 33 and 13 are tried in that order within a row.
                            buff = "3"
                            Exit For
                        ElseIf DataGridView1.Item(2, i).Value = "" Then
                            buff = "3"
                            Exit For
                        End If
                        '演算子未選択時
                        If IsDBNull(DataGridView1.Item(3, i).Value) Then
                            buff = "4"
                            Exit For
                        ElseIf DataGridView1.Item(3, i).Value = "" Then
                            buff = "4"
                            Exit For
                        End If
                        '入力項目２ もしくは 手入力項目 が未選択時
                        If IsDBNull(DataGridView1.Item(4, i).Value) Then
                            ' With input item 2 missing, the manual value in column 5 stands in
                            ' for it. It must be present (5), must be numeric (34), and must not
                            ' be zero when the operator is "÷" (33).
                            If IsDBNull(DataGridView1.Item(5, i).Value) Then
                                buff = "5"
                                Exit For
                            ElseIf DataGridView1.Item(5, i).Value = "" Then
                                buff = "5"
                                Exit For
                            ElseIf IsNumeric(DataGridView1.Item(5, i).Value) = False Then
                                buff = "34"
                                Exit For
                            ElseIf DataGridView1.Item(3, i).Value = "÷" And DataGridView1.Item(5, i).Value = 0 Then
                                buff = "33"
                                Exit For
                            End If
                        ElseIf DataGridView1.Item(4, i).Value = "" Then
                            ' This branch repeats the checks above for a column 4 cell that holds
                            ' an empty string instead of DBNull.
                            If IsDBNull(DataGridView1.Item(5, i).Value) Then
                                buff = "5"
                                Exit For
                            ElseIf DataGridView1.Item(5, i).Value = "" Then
                                buff = "5"
                                Exit For
                            ElseIf IsNumeric(DataGridView1.Item(5, i).Value) = False Then
                                buff = "34"
                                Exit For
                            ElseIf DataGridView1.Item(3, i).Value = "÷" And DataGridView1.Item(5, i).Value = 0 Then
                                buff = "33"
                                Exit For
                            End If
                        Else
                            ' When input item 2 is selected, the manual value must stay empty
                            ' (13).
                            If IsDBNull(DataGridView1.Item(5, i).Value) = False Then
                                ' The inner test runs only when column 5 is not DBNull, so a
                                ' DBNull manual value is accepted together with a selected input
                                ' item 2.
                                If DataGridView1.Item(5, i).Value <> "" Then
                                    buff = "13"
                                    Exit For
                                End If
                            End If
                        End If
                        '=分岐処理（ＣＡＳＥ）
                    Case "分岐処理（ＣＡＳＥ）"
                        '入力項目１ 未選択時
                        If IsDBNull(DataGridView1.Item(2, i).Value) Then
                            ' rey is set only while it is still 0, and Exit For follows at once,
                            ' so it always records the row whose check failed.
                            If rey = 0 Then
                                ' Storing i + 1 keeps 0 free to mean no failure. For example, a
                                ' failure on the third grid row (i = 2) stores 3, and the message
                                ' code later selects Rows(2).
                                rey = i + 1
                            End If
                            ' Code 6 covers comparison item 1 in column 2, which the CASE
                            ' conversions below also read. It must be filled before its first four
                            ' characters are taken.
                            buff = "6"
                            Exit For
                        ElseIf DataGridView1.Item(2, i).Value = "" Then
                            If rey = 0 Then
                                rey = i + 1
                            End If
                            buff = "6"
                            Exit For
                        End If
                        '演算子未選択時
                        If IsDBNull(DataGridView1.Item(3, i).Value) Then
                            ' The comparison operator in column 3 must be set. Code 7 is checked
                            ' before column 4, because the checks on the manual value below branch
                            ' on this operator.
                            If rey = 0 Then
                                rey = i + 1
                            End If
                            buff = "7"
                            Exit For
                        ElseIf DataGridView1.Item(3, i).Value = "" Then
                            If rey = 0 Then
                                rey = i + 1
                            End If
                            buff = "7"
                            Exit For
                        End If
                        '比較項目２ もしくは 比較項目２未選択時手入力項目 が未選択時
                        If IsDBNull(DataGridView1.Item(4, i).Value) Then
                            ' With comparison item 2 missing, the manual value in column 5 is
                            ' required (8). Its content is then checked against the operator and
                            ' against the type of comparison item 1.
                            If IsDBNull(DataGridView1.Item(5, i).Value) Then
                                If rey = 0 Then
                                    rey = i + 1
                                End If
                                buff = "8"
                                Exit For
                            ElseIf DataGridView1.Item(5, i).Value = "" Then
                                If rey = 0 Then
                                    rey = i + 1
                                End If
                                buff = "8"
                                Exit For
                            Else
                                '入力項目数値変換桁数変換
                                Dim num1 As String = DataGridView1.Item(2, i).Value.Substring(0, 4)
                                ' The first four characters of the selected item text hold its
                                ' item number. Trimmed, converted and less 1, it becomes the row
                                ' index in form1's grid, e.g. text starting "  12" gives 12 and
                                ' index 11. The text must be at least four characters long, or
                                ' Substring throws.
                                cno1 = CInt(Trim(num1)) - 1
                                ' The operator in column 3 selects the content rule for the manual
                                ' value. Like needs a non-numeric item 1 and a "*" in the pattern.
                                ' Every other operator needs a number when item 1 is numeric, and
                                ' no comma.
                                Select Case DataGridView1.Item(3, i).Value
                                    ' Column 2 of form1's grid marks a numeric item, and both 1
                                    ' and True count as numeric. A numeric item cannot be compared
                                    ' with Like (35), and any other Like pattern must contain "*"
                                    ' (24).
                                    Case "Like"
                                        '比較項目１が数値項目かつLike演算子の時
                                        If form1.DataGridView1.Item(2, cno1).Value = 1 Or form1.DataGridView1.Item(2, cno1).Value = True Then
                                            ' The form1 row found through cno1 must exist, so the
                                            ' item number taken from the cell text must lie within
                                            ' form1's grid. A numeric item 1 with Like fails here
                                            ' whatever the pattern is.
                                            If rey = 0 Then
                                                rey = i + 1
                                            End If
                                            buff = "35"
                                            Exit For
                                        ElseIf DataGridView1.Item(5, i).Value.Contains("*") = False Then
                                            ' Contains runs on the manual value, which is known to
                                            ' be non-empty at this point. For example, "AB*"
                                            ' passes and "AB" fails with code 24.
                                            If rey = 0 Then
                                                rey = i + 1
                                            End If
                                            buff = "24"
                                            Exit For
                                        End If
                                    Case Else
                                        'Like以外の比較演算子の時
                                        If form1.DataGridView1.Item(2, cno1).Value = 1 Or form1.DataGridView1.Item(2, cno1).Value = True Then
                                            '比較項目１が数値項目の時
                                            If IsNumeric(DataGridView1.Item(5, i).Value) = False Then
                                                ' This check is reached only when item 1 is numeric.
                                                ' A manual value such as "abc" then fails with 36,
                                                ' while "12" continues to the comma check.
                                                If rey = 0 Then
                                                    rey = i + 1
                                                End If
                                                buff = "36"
                                                Exit For
                                            End If
                                        End If
                                        ' Manual comparison values may not contain commas (31).
                                        ' When comparison item 1 is numeric, they must also be
                                        ' numeric, which is checked first (36).
                                        If DataGridView1.Item(5, i).Value.Contains(",") = True Then
                                            ' The comma check runs after the numeric check, so a
                                            ' value that IsNumeric accepts can still fail here.
                                            ' Under a culture that uses a comma as group
                                            ' separator, "1,000" can pass 36 and then stop with
                                            ' 31.
                                            If rey = 0 Then
                                                rey = i + 1
                                            End If
                                            buff = "31"
                                            Exit For
                                        End If
                                End Select
                            End If
                        ElseIf DataGridView1.Item(4, i).Value = "" Then
                            '比較項目２が未選択時手入力項目 が未選択時
                            If IsDBNull(DataGridView1.Item(5, i).Value) Then
                                ' An empty-string column 4 takes the same path as the DBNull
                                ' branch above: the manual value is required and is checked by
                                ' operator and type of item 1.
                                If rey = 0 Then
                                    rey = i + 1
                                End If
                                buff = "8"
                                Exit For
                            ElseIf DataGridView1.Item(5, i).Value = "" Then
                                If rey = 0 Then
                                    rey = i + 1
                                End If
                                buff = "8"
                                Exit For
                            Else
                                '入力項目数値変換桁数変換
                                Dim num1 As String = DataGridView1.Item(2, i).Value.Substring(0, 4)
                                ' The item number conversion works as in the branch above: the
                                ' first four characters are trimmed and converted, and 1 is
                                ' subtracted to give the row index in form1's grid.
                                cno1 = CInt(Trim(num1)) - 1
                                Select Case DataGridView1.Item(3, i).Value
                                    Case "Like"
                                        '比較項目１が数値項目かつLike演算子の時
                                        If form1.DataGridView1.Item(2, cno1).Value = 1 Or form1.DataGridView1.Item(2, cno1).Value = True Then
                                            ' These Like checks, codes 35 and 24, match the DBNull
                                            ' branch above and record the same row number in rey.
                                            If rey = 0 Then
                                                rey = i + 1
                                            End If
                                            buff = "35"
                                            Exit For
                                        ElseIf DataGridView1.Item(5, i).Value.Contains("*") = False Then
                                            If rey = 0 Then
                                                rey = i + 1
                                            End If
                                            buff = "24"
                                            Exit For
                                        End If
                                    Case Else
                                        'Like以外の比較演算子の時
                                        If form1.DataGridView1.Item(2, cno1).Value = 1 Or form1.DataGridView1.Item(2, cno1).Value = True Then
                                            '比較項目１が数値項目の時
                                            If IsNumeric(DataGridView1.Item(5, i).Value) = False Then
                                                ' When item 1 is numeric, a manual value that is not
                                                ' numeric fails with 36. A manual value for a
                                                ' non-numeric item 1 skips straight to the comma
                                                ' check.
                                                If rey = 0 Then
                                                    rey = i + 1
                                                End If
                                                buff = "36"
                                                Exit For
                                            End If
                                        End If
                                        If DataGridView1.Item(5, i).Value.Contains(",") = True Then
                                            ' The comma rule for the manual value applies to every
                                            ' operator except Like, whichever item type is
                                            ' involved.
                                            If rey = 0 Then
                                                rey = i + 1
                                            End If
                                            buff = "31"
                                            Exit For
                                        End If
                                End Select
                            End If
                        Else
                            '入力項目数値変換桁数変換
                            Dim num1 As String = DataGridView1.Item(2, i).Value.Substring(0, 4)
                            ' With both comparison items selected, both cell texts must be at
                            ' least four characters long before Substring is applied.
                            Dim num2 As String = DataGridView1.Item(4, i).Value.Substring(0, 4)
                            ' Both item numbers become zero-based form1 row indexes. For example,
                            ' cell text starting "  3" gives cno1 = 2.
                            cno1 = CInt(Trim(num1)) - 1
                            cno2 = CInt(Trim(num2)) - 1
                            '入力項目１および入力項目２が数値項目の時
                            If form1.DataGridView1.Item(2, cno1).Value = 1 Or form1.DataGridView1.Item(2, cno1).Value = True Then
                                ' Comparison item 2 is checked for a numeric type only when item 1
                                ' is numeric. A non-numeric item 1 accepts an item 2 of any kind.
                                If form1.DataGridView1.Item(2, cno2).Value = 1 Or form1.DataGridView1.Item(2, cno2).Value = True Then

                                Else
                                    ' Code 37 is reached only when item 1 is numeric and the form1
                                    ' row for item 2 holds neither 1 nor True in column 2.
                                    If rey = 0 Then
                                        rey = i + 1
                                    End If
                                    buff = "37"
                                    Exit For
                                End If
                            End If

                            ' With both comparison items selected, Like is rejected (23) and the
                            ' manual value must stay empty (14).
                            If DataGridView1.Item(3, i).Value = "Like" Then
                                ' The type check runs before the operator check. Two numeric items
                                ' compared with Like therefore pass the type check and still stop
                                ' here with 23.
                                If rey = 0 Then
                                    rey = i + 1
                                End If
                                buff = "23"
                                Exit For
                            ElseIf IsDBNull(DataGridView1.Item(5, i).Value) = False Then
                                If DataGridView1.Item(5, i).Value <> "" Then
                                    ' Here buff is set before rey, unlike in the other branches.
                                    ' Both assignments happen before Exit For, so the outcome is
                                    ' the same.
                                    buff = "14"
                                    If rey = 0 Then
                                        rey = i + 1
                                    End If
                                    Exit For
                                End If
                            End If
                        End If

                        '演算子未選択時
                        If IsDBNull(DataGridView1.Item(7, i).Value) Then
                            ' After the condition in columns 2 to 5, the calculation part in
                            ' columns 6 to 9 is checked. Its operator in column 7 comes first
                            ' (10), so the operator tests further down never see an empty or
                            ' DBNull value.
                            If rey = 0 Then
                                rey = i + 1
                            End If
                            buff = "10"
                            Exit For
                        ElseIf DataGridView1.Item(7, i).Value = "" Then
                            If rey = 0 Then
                                rey = i + 1
                            End If
                            buff = "10"
                            Exit For
                        End If
                        '計算項目２ もしくは 計算項目２手入力項目 が未選択時
                        If IsDBNull(DataGridView1.Item(8, i).Value) Then
                            ' Calculation item 2 or a manual value is required (11), and a manual
                            ' value must not contain a comma (32). These checks come before the
                            ' calculation item 1 check, which depends on whether column 8 is set.
                            If IsDBNull(DataGridView1.Item(9, i).Value) Then
                                ' Calculation item 2 is missing here, so the manual value in
                                ' column 9 is required (11) and may not contain a comma (32).
                                ' Numeric and zero checks on it follow later, depending on the
                                ' operator.
                                If rey = 0 Then
                                    rey = i + 1
                                End If
                                buff = "11"
                                Exit For
                            ElseIf DataGridView1.Item(9, i).Value = "" Then
                                If rey = 0 Then
                                    rey = i + 1
                                End If
                                buff = "11"
                                Exit For
                            ElseIf DataGridView1.Item(9, i).Value.Contains(",") = True Then
                                If rey = 0 Then
                                    rey = i + 1
                                End If
                                buff = "32"
                                Exit For
                            End If
                        ElseIf DataGridView1.Item(8, i).Value = "" Then
                            ' This branch repeats the rules above for a column 8 cell that holds
                            ' an empty string.
                            If IsDBNull(DataGridView1.Item(9, i).Value) Then
                                If rey = 0 Then
                                    rey = i + 1
                                End If
                                buff = "11"
                                Exit For
                            ElseIf DataGridView1.Item(9, i).Value = "" Then
                                If rey = 0 Then
                                    rey = i + 1
                                End If
                                buff = "11"
                                Exit For
                            ElseIf DataGridView1.Item(9, i).Value.Contains(",") = True Then
                                If rey = 0 Then
                                    rey = i + 1
                                End If
                                buff = "32"
                                Exit For
                            End If
                        Else
                            ' When calculation item 2 is selected, the manual value must stay
                            ' empty (15).
                            If IsDBNull(DataGridView1.Item(9, i).Value) = False Then
                                ' A DBNull manual value is accepted when calculation item 2 is
                                ' selected. Only a non-empty manual value fails with 15.
                                If DataGridView1.Item(9, i).Value <> "" Then
                                    If rey = 0 Then
                                        rey = i + 1
                                    End If
                                    buff = "15"
                                    Exit For
                                End If
                            End If
                        End If

                        '計算項目１ 未選択時
                        If DataGridView1.Item(7, i).Value <> "＝" And DataGridView1.Item(7, i).Value <> "Ｃ＋" Then
                            ' Reached only for operators other than the full-width "＝" and "Ｃ＋",
                            ' and for these calculation item 1 is required (9). With "＝" or "Ｃ＋"
                            ' it must stay empty (18). The strings must match these full-width
                            ' characters exactly.
                            If IsDBNull(DataGridView1.Item(6, i).Value) Then
                                ' For operators other than "＝" and "Ｃ＋", calculation item 1 in
                                ' column 6 is required (9). The later branches then check
                                ' calculation item 2 or the manual value that stands in for it.
                                If rey = 0 Then
                                    rey = i + 1
                                End If
                                buff = "9"
                                Exit For
                            ElseIf DataGridView1.Item(6, i).Value = "" Then
                                If rey = 0 Then
                                    rey = i + 1
                                End If
                                buff = "9"
                                Exit For
                            ElseIf IsDBNull(DataGridView1.Item(8, i).Value) Then
                                ' Column 8 is empty here, and code 11 has already required a
                                ' non-empty manual value in column 9. That value must be a number
                                ' other than 0 (16): "5" passes, while "0" and "abc" fail.
                                ' IsNumeric runs first, so the comparison with 0 only sees
                                ' numbers.
                                If IsNumeric(DataGridView1.Item(9, i).Value) = False Then
                                    If rey = 0 Then
                                        rey = i + 1
                                    End If
                                    buff = "16"
                                    Exit For
                                ElseIf DataGridView1.Item(9, i).Value = 0 Then
                                    If rey = 0 Then
                                        rey = i + 1
                                    End If
                                    buff = "16"
                                    Exit For
                                End If
                            ElseIf DataGridView1.Item(8, i).Value = "" Then
                                ' This branch repeats the manual-value rule above for an
                                ' empty-string column 8.
                                If IsNumeric(DataGridView1.Item(9, i).Value) = False Then
                                    If rey = 0 Then
                                        rey = i + 1
                                    End If
                                    buff = "16"
                                    Exit For
                                ElseIf DataGridView1.Item(9, i).Value = 0 Then
                                    If rey = 0 Then
                                        rey = i + 1
                                    End If
                                    buff = "16"
                                    Exit For
                                End If
                            Else
                                '入力項目数値変換桁数変換
                                Dim num2 As String = DataGridView1.Item(8, i).Value.substring(0, 4)               'substring:指定桁数データ取得
                                ' Here cno2 keeps the item number itself, and 1 is subtracted
                                ' where form1's grid is indexed. Elsewhere cno1 and cno2 already
                                ' hold the index.
                                cno2 = CInt(Trim(num2))
                                ' For example, a column 8 text starting "   7" gives cno2 = 7, and
                                ' row index 6 of form1's grid is tested. Column 2 of that row must
                                ' hold 1 or True, or the row fails with 17.
                                If form1.DataGridView1.Item(2, cno2 - 1).Value = 1 Or form1.DataGridView1.Item(2, cno2 - 1).Value = True Then

                                Else
                                    If rey = 0 Then
                                        rey = i + 1
                                    End If
                                    buff = "17"
                                    Exit For
                                End If
                            End If
                        Else
                            ' This branch runs only for "＝" and "Ｃ＋". A DBNull or empty
                            ' calculation item 1 passes, and any other text fails with 18.
                            If IsDBNull(DataGridView1.Item(6, i).Value) = False Then
                                If DataGridView1.Item(6, i).Value <> "" Then
                                    If rey = 0 Then
                                        rey = i + 1
                                    End If
                                    buff = "18"
                                    Exit For
                                End If
                            End If
                            ' CheckBox2 marks the output item as numeric (messages 38 and 39). A
                            ' filled manual value must then be numeric. With no manual value, the
                            ' selected calculation item 2 must be numeric, and the earlier code 11
                            ' check guarantees that this item is selected.
                            If CheckBox2.Checked = True Then
                                If IsDBNull(DataGridView1.Item(9, i).Value) = False Then
                                    ' The numeric check on the manual value runs only for a
                                    ' non-empty value. For example, "10" passes and "ten" fails
                                    ' with 38.
                                    If DataGridView1.Item(9, i).Value <> "" Then
                                        If IsNumeric(DataGridView1.Item(9, i).Value) = False Then
                                            If rey = 0 Then
                                                rey = i + 1
                                            End If
                                            buff = "38"
                                            Exit For
                                        End If
                                    Else
                                        '入力項目数値変換桁数変換
                                        Dim num2 As String = DataGridView1.Item(8, i).Value.substring(0, 4)               'substring:指定桁数データ取得
                                        ' A manual value that holds an empty string falls back to
                                        ' calculation item 2 in column 8. Its item number must
                                        ' point at a form1 row whose column 2 holds 1 or True, or
                                        ' the row fails with 38.
                                        cno2 = CInt(Trim(num2))
                                        If form1.DataGridView1.Item(2, cno2 - 1).Value = 1 Or form1.DataGridView1.Item(2, cno2 - 1).Value = True Then

                                        Else
                                            If rey = 0 Then
                                                rey = i + 1
                                            End If
                                            buff = "38"
                                            Exit For
                                        End If
                                    End If
                                Else
                                    '入力項目数値変換桁数変換
                                    Dim num2 As String = DataGridView1.Item(8, i).Value.substring(0, 4)               'substring:指定桁数データ取得
                                    ' A DBNull manual value falls back to calculation item 2 in
                                    ' the same way, with the item number less 1 giving the form1
                                    ' row index.
                                    cno2 = CInt(Trim(num2))
                                    If form1.DataGridView1.Item(2, cno2 - 1).Value = 1 Or form1.DataGridView1.Item(2, cno2 - 1).Value = True Then

                                    Else
                                        If rey = 0 Then
                                            rey = i + 1
                                        End If
                                        buff = "38"
                                        Exit For
                                    End If
                                End If
                            End If
                        End If


                        '=固定値代入
                    Case "固定値代入"
                        '代入値 未入力時
                        If IsDBNull(DataGridView1.Item(2, i).Value) Then
                            ' The fixed value in column 2 is entered text, not a selected item,
                            ' and is required in every grid row (19).
                            buff = "19"
                            Exit For
                        ElseIf DataGridView1.Item(2, i).Value = "" Then
                            buff = "19"
                            Exit For
                        End If
                        ' When CheckBox2 marks the output item numeric, the fixed value must be
                        ' numeric (39).
                        If CheckBox2.Checked = True Then
                            '出力項目が数値項目の時
                            If IsNumeric(DataGridView1.Item(2, i).Value) = False Then
                                ' With CheckBox2 checked, "12.5" passes and "abc" fails with 39.
                                ' With it unchecked, any non-empty text is accepted.
                                buff = "39"
                                Exit For
                            End If
                        End If

                        '=日付変換
                    Case "日付変換"
                        '入力項目 未選択時
                        If IsDBNull(DataGridView1.Item(2, i).Value) Then
                            ' Date conversion requires the input item in column 2 (20) and the
                            ' input format in column 3 (21). No other column is checked here.
                            buff = "20"
                            Exit For
                        ElseIf DataGridView1.Item(2, i).Value = "" Then
                            buff = "20"
                            Exit For
                        End If
                        '入力フォーマット 未選択時
                        If IsDBNull(DataGridView1.Item(3, i).Value) Then
                            buff = "21"
                            Exit For
                        ElseIf DataGridView1.Item(3, i).Value = "" Then
                            buff = "21"
                            Exit For
                        End If


                        '=同一キー処理
                    Case "同一キー処理"
                        'キー 未選択時
                        If IsDBNull(DataGridView1.Item(2, i).Value) Then
                            ' Same-key processing requires the key in column 2 (25), the process
                            ' in column 3 (26) and the value in column 4 (27), in that order.
                            buff = "25"
                            Exit For
                        ElseIf DataGridView1.Item(2, i).Value = "" Then
                            buff = "25"
                            Exit For
                        End If
                        '処理 未選択時
                        If IsDBNull(DataGridView1.Item(3, i).Value) Then
                            buff = "26"
                            Exit For
                        ElseIf DataGridView1.Item(3, i).Value = "" Then
                            buff = "26"
                            Exit For
                        End If
                        '代入値 未選択時
                        If IsDBNull(DataGridView1.Item(4, i).Value) Then
                            buff = "27"
                            Exit For
                        ElseIf DataGridView1.Item(4, i).Value = "" Then
                            buff = "27"
                            Exit For
                        End If
                        '処理選択内容CountEによる入力可能値
                        If DataGridView1.Item(3, i).Value = "COUNT" Then
                            ' COUNT needs a numeric value other than 0 (28). The comparison with 0
                            ' runs only after IsNumeric has passed.
                            If IsNumeric(DataGridView1.Item(4, i).Value) = False Then
                                ' For COUNT, "3" passes, while "0" and "x" fail with 28. The
                                ' comparison with 0 is reached only for numeric text.
                                buff = "28"
                                Exit For
                            ElseIf DataGridView1.Item(4, i).Value = 0 Then
                                buff = "28"
                                Exit For
                            End If
                        Else
                            ' Other processes expect four comma-separated values: start, middle,
                            ' end and single-record, as in message 29. "A,B,C,D" splits into 4
                            ' parts and passes, while "A,B,C" gives 3 parts and fails with code
                            ' 29. Empty parts still count, so "A,,C,D" passes.
                            Dim arr() As String = {" "}
                            ' The separator array holds only the comma, so spaces and other
                            ' characters stay inside the parts.
                            Dim Split1() As Char = {","c}
                            ' Split keeps empty entries and does not trim, so " A, B,C,D" gives
                            ' four parts with their spaces kept. A value with no comma gives one
                            ' part and fails.
                            arr = DataGridView1.Item(4, i).Value.Split(Split1)
                            If arr.Length <> 4 Then
                                buff = "29"
                                Exit For
                            End If
                        End If
                End Select
            Else
                ' Fewer than three columns means the expression grid has not been built yet (12).
                ' This is found on the first row and ends the loop.
                buff = "12"
                ' Because buff is set and the loop ends, the save path is skipped and message 12
                ' is shown instead.
                Exit For
            End If
        Next
        '項目ごとのチェックの時警告を表示
        Select Case buff
            ' Each error case shows its message, gives the grid focus and makes the cell that the
            ' check read current. For example, code 1 read column 2 and selects column 2.
            Case "1"
                MessageBox.Show("サマリーキーは、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(2)
            Case "2"
                MessageBox.Show("サマリー項目は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(3)
            Case "3"
                MessageBox.Show("入力項目１は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(2)
            ' The operator message is shared by codes 4, 7 and 10. Code 4 selects column 3 of row
            ' 0, code 7 column 3 of the failing CASE row, and code 10 column 7 of that row.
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
                ' rey - 1 turns the stored 1-based row number back into the grid row index.
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(2)
            Case "7"
                MessageBox.Show("演算子は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(3)
            Case "8"
                MessageBox.Show("比較項目２未選択時、手入力は、必須入力です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(4)
            Case "9"
                MessageBox.Show("計算項目１は、演算時は必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(6)
            Case "10"
                MessageBox.Show("演算子は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(7)
            Case "11"
                MessageBox.Show("計算項目２未選択時、手入力は、必須入力です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(8)
            Case "12"
                ' Code 12 selects column 1 of row 0, instead of one of the rule columns that the
                ' other codes point at.
                MessageBox.Show("式エリア作成ボタンを押して下さい。")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(1)
            Case "13"
                MessageBox.Show("入力項目２選択時、手入力は入力出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(5)
            Case "14"
                MessageBox.Show("比較項目２選択時、手入力は入力出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(5)
            Case "15"
                MessageBox.Show("計算項目２選択時、手入力は入力出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(9)
            Case "16"
                MessageBox.Show("演算時、手入力は数値項目で０以外でなければいけません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(9)
            Case "17"
                MessageBox.Show("演算時、計算項目２は数値項目でなければいけません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(8)
            Case "18"
                MessageBox.Show("計算項目１は、代入時及びＣ＋時は入力出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(6)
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
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(3)
            Case "24"
                MessageBox.Show("Like演算子で使用できるのは*だけです")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(5)
            Case "25"
                MessageBox.Show("キーは、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(2)
            Case "26"
                MessageBox.Show("処理は、必須選択です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(3)
            Case "27"
                MessageBox.Show("代入値は、必須入力です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(4)
            Case "28"
                MessageBox.Show("COUNT選択時は、数値で０以外のみ入力可能です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(4)
            Case "29"
                ' The message lists the four values in the order that the code 29 check expects
                ' them in the comma-separated text.
                MessageBox.Show("S/M/E代入選択時は、STARTレコード代入値,中間レコード代入値,ENDレコード代入値,1件レコード代入値で入力して下さい")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(4)
            Case "30"
                MessageBox.Show("条件数と続き有無の整合性が取れません。次条件が有る時、続き有無は必須です")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(10)
            ' Codes 31 and 32 share one message but select different cells: column 5 for the
            ' condition's manual value and column 9 for the calculation's manual value.
            Case "31"
                MessageBox.Show("手入力でカンマは使用できません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(5)
            Case "32"
                MessageBox.Show("手入力でカンマは使用できません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(9)
            Case "33"
                MessageBox.Show("除算時、手入力は数値項目で０以外でなければいけません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(4)
            Case "34"
                MessageBox.Show("演算時、手入力は数値項目でなければいけません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(4)
            ' Codes 35, 36 and 37 all select column 4 of the failing CASE row, even when the value
            ' checked came from column 5.
            Case "35"
                MessageBox.Show("数値項目をLike演算子で比較は出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(4)
            Case "36"
                MessageBox.Show("数値項目の比較時、手入力は数値項目でなければいけません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(4)
            Case "37"
                MessageBox.Show("数値項目の比較時、比較項目２も数値項目でなければいけません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(4)
            ' Codes 38 and 39 include the output item name from O_item_nameTextBox in the message.
            ' Code 38 selects column 9 of the failing CASE row, and code 39 selects column 2 of
            ' row 0.
            Case "38"
                MessageBox.Show("出力項目：" & O_item_nameTextBox.Text & "は数値項目です。数値以外は設定出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(rey - 1).Cells(9)
            Case "39"
                MessageBox.Show("出力項目：" & O_item_nameTextBox.Text & "は数値項目です。数値以外は設定出来ません")
                DataGridView1.Focus()
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(2)
            ' The save path is reached only when no check set buff, which includes a grid with no
            ' rows, where the loop body never ran.
            Case ""
                'データグリッドビューカレントセルの行位置
                k = Form3.Ocnv_tblDataGridView.CurrentCell.RowIndex
                'データグリッドビューの出力フラグをTrue
                Form3.Ocnv_tblDataGridView.Item(6, k).Value = True

                ' POSITION_NO is the 1-based position of the output field selected in Form3's
                ' grid, e.g. row index 4 gives position 5. Together with the pattern id, it keys
                ' the rule rows. That row's output flag in column 6 is set before the rules are
                ' rewritten.
                Dim POSITION_NO As Integer = k + 1
                ' For example, pattern id P01 and position 5 give the filter patern_id = 'P01' AND
                ' o_position_no = 5. The id is compared as quoted text and the position as a
                ' number.
                Dim filterstring As String = ""
                Dim FoundRows As System.Data.DataRowView
                ' The view comes from Form3's dataset by table name. Old rows are removed through
                ' this view, and new rows are added through DataTable1 below.
                Dim DataView1 As DataView = Form3.ActconvertDataSet.Tables("ocnv_cal_tbl2").DefaultView
                Dim DataTable1 As DataTable = Form3.ActconvertDataSet.ocnv_cal_tbl2
                '検索文字列を作る
                filterstring = "patern_id = '" & Patern_idTextBox.Text.Replace("'", "''") & "' AND o_position_no = " & POSITION_NO
                '絞り込むフィールドと内容を設定する
                DataView1.RowFilter = filterstring
                ' The filter above doubles single quotes in the pattern id so the expression stays
                ' valid, e.g. A'B becomes 'A''B'. Listing only current rows leaves rows already
                ' marked deleted alone. Every existing rule row for this pattern and position is
                ' removed before new ones are added, so saving again does not duplicate rows.
                DataView1.RowStateFilter = DataViewRowState.CurrentRows
                '計算テーブルの該当行を一度全て削除
                For Each FoundRows In DataView1
                    ' DataRowView.Delete marks a row loaded from the source as Deleted, so a later
                    ' update can remove it there. It removes a row that was only added and never
                    ' accepted.
                    FoundRows.Delete()
                Next
                ' DefaultView is the table's shared view, so it would otherwise stay narrowed for
                ' anything bound to it.
                DataView1.RowFilter = ""

                ' rowItem is created afresh with NewRow for each table row, so no values carry
                ' over between rows.
                Dim rowItem As Data.DataRow
                '処理ごとに計算テーブルへ行を追加
                Select Case DataGridView1.Item(0, 0).Value
                    ' The process type is read again from row 0, column 0, the same cell that
                    ' chose the validation rules. Each case therefore matches the checks that have
                    ' just passed.
                    Case "合計処理（ＳＵＭ）"
                        ' NewRow gives a row with the table's columns that stays detached until
                        ' Rows.Add puts it into the table.
                        rowItem = Form3.ActconvertDataSet.ocnv_cal_tbl2.NewRow
                        rowItem.Item(0) = Patern_idTextBox.Text
                        rowItem.Item(1) = POSITION_NO
                        ' Column 2 holds the process type code: 1 SUM, 2 CAL, 3 CASE, 4 fixed
                        ' value, 5 date, 6 same-key. Column 3 holds the sequence number, which is
                        ' always 1 for single-row types.
                        rowItem.Item(2) = 1
                        rowItem.Item(3) = 1
                        ' SUM, CAL, fixed value, date and same-key save only row 0 of the grid,
                        ' although validation walked every row. Item cells are stored as the
                        ' number taken from their first four characters.
                        rowItem.Item(4) = CInt(Trim(DataGridView1.Item(2, 0).Value.Substring(0, 4)))
                        ' The summary item in column 3 is stored as its item number as well. For
                        ' example, text starting "  8" gives 8.
                        rowItem.Item(5) = CInt(Trim(DataGridView1.Item(3, 0).Value.Substring(0, 4)))
                        ' Rows.Add leaves the row in the dataset in Added state. This method does
                        ' not write to a database itself.
                        DataTable1.Rows.Add(rowItem)
                    ' CAL is type code 2. It stores input item 1, the operator, input item 2 and
                    ' the manual value in table columns 4 to 7.
                    Case "計算処理（ＣＡＬ）"
                        rowItem = Form3.ActconvertDataSet.ocnv_cal_tbl2.NewRow
                        rowItem.Item(0) = Patern_idTextBox.Text
                        rowItem.Item(1) = POSITION_NO
                        rowItem.Item(2) = 2
                        rowItem.Item(3) = 1
                        ' An empty item cell is stored as "" instead of a number.
                        If DataGridView1.Item(2, 0).Value = String.Empty Then
                            rowItem.Item(4) = ""
                        Else
                            rowItem.Item(4) = CInt(Trim(DataGridView1.Item(2, 0).Value.Substring(0, 4)))
                        End If
                        ' The operator is stored as its displayed text, e.g. "÷".
                        rowItem.Item(5) = DataGridView1.Item(3, 0).Value
                        ' OrElse stops at a DBNull cell, so the string comparison only sees real
                        ' values. A row that uses a manual value instead of item 2 stores "" in
                        ' column 6 and the value in column 7.
                        If IsDBNull(DataGridView1.Item(4, 0).Value) OrElse DataGridView1.Item(4, 0).Value = String.Empty Then
                            rowItem.Item(6) = ""
                        Else
                            rowItem.Item(6) = CInt(Trim(DataGridView1.Item(4, 0).Value.Substring(0, 4)))
                        End If
                        ' The manual value is stored unchanged, so it is DBNull or empty when
                        ' input item 2 was selected, as code 13 requires.
                        rowItem.Item(7) = DataGridView1.Item(5, 0).Value
                        DataTable1.Rows.Add(rowItem)
                    ' CASE is type code 3. Table columns 4 to 7 hold the condition, and columns 8
                    ' to 11 hold the calculation, for each grid row.
                    Case "分岐処理（ＣＡＳＥ）"
                        For i = 0 To rows - 1
                            rowItem = Form3.ActconvertDataSet.ocnv_cal_tbl2.NewRow
                            rowItem.Item(0) = Patern_idTextBox.Text
                            rowItem.Item(1) = POSITION_NO
                            rowItem.Item(2) = 3
                            ' CASE saves one table row per grid row, numbered from 1 in grid
                            ' order, so the order of the conditions is kept.
                            rowItem.Item(3) = i + 1
                            ' Validation code 6 has already required column 2 in every row, so
                            ' each CASE row stores a comparison item number here.
                            If DataGridView1.Item(2, i).Value = String.Empty Then
                                rowItem.Item(4) = ""
                            Else
                                rowItem.Item(4) = CInt(Trim(DataGridView1.Item(2, i).Value.Substring(0, 4)))
                            End If
                            rowItem.Item(5) = DataGridView1.Item(3, i).Value
                            If IsDBNull(DataGridView1.Item(4, i).Value) OrElse DataGridView1.Item(4, i).Value = String.Empty Then
                                rowItem.Item(6) = ""
                            Else
                                rowItem.Item(6) = CInt(Trim(DataGridView1.Item(4, i).Value.Substring(0, 4)))
                            End If
                            rowItem.Item(7) = DataGridView1.Item(5, i).Value
                            ' Calculation item 1 may be empty with "＝" or "Ｃ＋" (code 18), and it
                            ' is then stored as "".
                            If IsDBNull(DataGridView1.Item(6, i).Value) OrElse DataGridView1.Item(6, i).Value = String.Empty Then
                                rowItem.Item(8) = ""
                            Else
                                rowItem.Item(8) = CInt(Trim(DataGridView1.Item(6, i).Value.Substring(0, 4)))
                            End If
                            ' The calculation operator is stored as its displayed text, for
                            ' example the full-width "Ｃ＋".
                            rowItem.Item(9) = DataGridView1.Item(7, i).Value
                            If IsDBNull(DataGridView1.Item(8, i).Value) OrElse DataGridView1.Item(8, i).Value = String.Empty Then
                                rowItem.Item(10) = ""
                            Else
                                ' Calculation item 2 is stored as its item number, or as "" when
                                ' the manual value in column 9 is used instead.
                                rowItem.Item(10) = CInt(Trim(DataGridView1.Item(8, i).Value.Substring(0, 4)))
                            End If
                            rowItem.Item(11) = DataGridView1.Item(9, i).Value
                            ' Rows are added in grid order, so a three-row grid produces sequence
                            ' numbers 1, 2 and 3 under one pattern and position.
                            DataTable1.Rows.Add(rowItem)
                        Next
                    ' Fixed value is type code 4. Only one table row is written, with sequence
                    ' number 1.
                    Case "固定値代入"
                        rowItem = Form3.ActconvertDataSet.ocnv_cal_tbl2.NewRow
                        rowItem.Item(0) = Patern_idTextBox.Text
                        rowItem.Item(1) = POSITION_NO
                        rowItem.Item(2) = 4
                        rowItem.Item(3) = 1
                        ' The fixed value is stored as entered, not as an item number, since it
                        ' was never a selected item.
                        rowItem.Item(4) = DataGridView1.Item(2, 0).Value
                        DataTable1.Rows.Add(rowItem)
                    ' Date conversion is type code 5. It stores the input item number in column 4
                    ' and the input format text in column 5.
                    Case "日付変換"
                        rowItem = Form3.ActconvertDataSet.ocnv_cal_tbl2.NewRow
                        rowItem.Item(0) = Patern_idTextBox.Text
                        rowItem.Item(1) = POSITION_NO
                        rowItem.Item(2) = 5
                        rowItem.Item(3) = 1
                        ' Validation code 20 has already required this cell, so its first four
                        ' characters give the stored item number.
                        If DataGridView1.Item(2, 0).Value = String.Empty Then
                            rowItem.Item(4) = ""
                        Else
                            rowItem.Item(4) = CInt(Trim(DataGridView1.Item(2, 0).Value.Substring(0, 4)))
                        End If
                        rowItem.Item(5) = DataGridView1.Item(3, 0).Value
                        DataTable1.Rows.Add(rowItem)
                    ' Same-key processing is type code 6. It stores the key item number, the
                    ' process text and the value.
                    Case "同一キー処理"
                        rowItem = Form3.ActconvertDataSet.ocnv_cal_tbl2.NewRow
                        rowItem.Item(0) = Patern_idTextBox.Text
                        rowItem.Item(1) = POSITION_NO
                        rowItem.Item(2) = 6
                        rowItem.Item(3) = 1
                        If DataGridView1.Item(2, 0).Value = String.Empty Then
                            rowItem.Item(4) = ""
                        Else
                            rowItem.Item(4) = CInt(Trim(DataGridView1.Item(2, 0).Value.Substring(0, 4)))
                        End If
                        ' The process is stored as its displayed text, for example "COUNT".
                        rowItem.Item(5) = DataGridView1.Item(3, 0).Value
                        ' The commas are stored as colons, e.g. "A,B,C,D" becomes "A:B:C:D".
                        Dim atai As String = DataGridView1.Item(4, 0).Value.Replace(",", ":")
                        ' A COUNT value such as "3" holds no commas and is stored unchanged. A
                        ' four-part value is stored with colons.
                        rowItem.Item(6) = atai
                        DataTable1.Rows.Add(rowItem)
                End Select
                ' The dialog closes only after a successful save. On any error it stays open, with
                ' the current cell set to the field named in the message.
                Me.Close()
        End Select
    End Sub
End Class
