' Applies calculations to rows of the temp_tbl2 table in ActconvertDataSet, driven by rule strings
' stored in row 0 of Ocnv_cva_tblDataGridView. Grid columns 30 to 39 hold filter conditions and
' columns 40 to 49 hold calculations, and aftedit parses both into arrays. It then pairs each
' calculation, in order, with the next run of conditions joined by AND. For each pair it sets a
' DataView RowFilter, edits every matching row and clears the filter before the next calculation,
' so condition groups must be stored in the same order as the calculations.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

#Region " コントロール"
    Private Sub aftedit()

        Dim aft_str As String = ""
        Dim aft_str_arry As String() = {" "}

        Dim delimit_arry As Char() = {","c}

        ' Each row is one calculation, with target column number, operator symbol, source column
        ' number and constant value.
        Dim cval_str(,) As String
        Dim calft As Integer = 0


        ' Each row is one condition, with column number, comparison operator, compared column
        ' number, literal value and the connector to the next condition ("AND" or "or").
        Dim inst_sel_arry(,) As String
        '****************SQLサーバー用カウンタ辞書****************
        Dim ocnv_idx_cnt As Integer
        Dim ocnv_arry_cnt As Integer
        Dim ocnv_fl_cnt As Integer
        Dim ocnv_arry_st As Integer = 0
        '****************SQLサーバー用カウンタ辞書****************

        Dim cva_st_flst As String = ""
        Dim SpecialRecordName As String = ""
        Dim wstr As String = ""
        Dim step_st As Integer = 0
        Dim val_rowst As Integer = 0
        Dim aft_te_col_v As Integer = 0

        'カラム数を含む行数を取得する
        '計算値辞書
        For ocnv_fl_cnt = 40 To 49
            If IsDBNull(Ocnv_cva_tblDataGridView.Item(ocnv_fl_cnt, 0).Value) = False AndAlso Ocnv_cva_tblDataGridView.Item(ocnv_fl_cnt, 0).Value <> "" Then
                calft = calft + 1
            End If
        Next
        ' calft counts every non-empty cell in columns 40 to 49, but the loop below reads calft
        ' consecutive columns starting at 40, so calculations are expected to be filled from
        ' column 40 without gaps.
        ReDim cval_str(calft - 1, 3)

        ocnv_fl_cnt = 40

        '計算値辞書
        For ocnv_idx_cnt = 0 To calft - 1
            aft_str = Ocnv_cva_tblDataGridView.Item(ocnv_fl_cnt, 0).Value
            ' A split limit of 4 keeps any further commas inside the last part, so a constant such
            ' as "A,B" stays whole.
            aft_str_arry = aft_str.Split(delimit_arry, 4)
            For ocnv_arry_cnt = 0 To 3

                Select Case ocnv_arry_cnt

                    ' Only the first four characters are taken and trimmed, so this field must be
                    ' at least four characters long or Substring throws; for example "  5 "
                    ' becomes "5".
                    Case 0
                        '条件方法に応じて処理を変える

                        cval_str(ocnv_idx_cnt, ocnv_arry_cnt) = Trim(aft_str_arry(ocnv_arry_cnt).Substring(0, 4))

                    Case 2
                        ' An empty source column means the constant in part 3 is used instead; the
                        ' cell stays Nothing, which VB still treats as equal to "" in the checks
                        ' below.
                        If aft_str_arry(2) = "" Then
                            '条件方法に応じて処理を変える

                        Else
                            cval_str(ocnv_idx_cnt, ocnv_arry_cnt) = Trim(aft_str_arry(ocnv_arry_cnt).Substring(0, 4))
                        End If
                    Case Else
                        cval_str(ocnv_idx_cnt, ocnv_arry_cnt) = aft_str_arry(ocnv_arry_cnt)
                End Select
            Next
            ocnv_fl_cnt = ocnv_fl_cnt + 1
        Next

        '条件辞書
        For ocnv_fl_cnt = 30 To 39
            If IsDBNull(Ocnv_cva_tblDataGridView.Item(ocnv_fl_cnt, 0).Value) = False AndAlso Ocnv_cva_tblDataGridView.Item(ocnv_fl_cnt, 0).Value <> "" Then
                ocnv_arry_st = ocnv_arry_st + 1
            End If
        Next

        ' The same count-then-read-consecutively rule as for calculations applies here to columns
        ' 30 to 39.
        ReDim inst_sel_arry(ocnv_arry_st - 1, 4)

        ocnv_fl_cnt = 30

        '条件辞書
        For ocnv_idx_cnt = 0 To ocnv_arry_st - 1
            aft_str = Ocnv_cva_tblDataGridView.Item(ocnv_fl_cnt, 0).Value
            aft_str_arry = aft_str.Split(delimit_arry, 4)
            For ocnv_arry_cnt = 0 To 4

                Select Case ocnv_arry_cnt

                    Case 0
                        '条件方法に応じて処理を変える

                        inst_sel_arry(ocnv_idx_cnt, ocnv_arry_cnt) = Trim(aft_str_arry(ocnv_arry_cnt).Substring(0, 4))
                    Case 1

                        ' Full-width comparison symbols from the grid are mapped to DataView
                        ' filter operators; any unlisted symbol leaves the cell Nothing.
                        Select Case aft_str_arry(1)
                            Case "＝"
                                inst_sel_arry(ocnv_idx_cnt, 1) = "="
                            Case "≠"
                                inst_sel_arry(ocnv_idx_cnt, 1) = "<>"
                            Case "＜"
                                inst_sel_arry(ocnv_idx_cnt, 1) = "<"
                            Case "≦"
                                inst_sel_arry(ocnv_idx_cnt, 1) = "<="
                            Case "＞"
                                inst_sel_arry(ocnv_idx_cnt, 1) = ">"
                            Case "≧"
                                inst_sel_arry(ocnv_idx_cnt, 1) = ">="
                            Case "Like"
                                inst_sel_arry(ocnv_idx_cnt, 1) = "Like"
                        End Select
                    Case 2
                        If aft_str_arry(2) = "" Then
                            '条件方法に応じて処理を変える

                        Else
                            inst_sel_arry(ocnv_idx_cnt, ocnv_arry_cnt) = Trim(aft_str_arry(ocnv_arry_cnt).Substring(0, 4))
                        End If
                    Case 3
                        ' Part 3 is the remainder of the split, so its last comma separates the
                        ' literal from the connector flag; "AB,C,True" gives the value "AB,C", and
                        ' a part 3 without any comma makes Substring throw.
                        inst_sel_arry(ocnv_idx_cnt, ocnv_arry_cnt) = aft_str_arry(3).Substring(0, aft_str_arry(3).LastIndexOf(","c))
                    Case 4
                        ' Only the exact text "True" after the last comma chains to the next
                        ' condition with AND; anything else closes the group.
                        If aft_str_arry(3).Substring(aft_str_arry(3).LastIndexOf(","c) + 1) = "True" Then
                            inst_sel_arry(ocnv_idx_cnt, ocnv_arry_cnt) = "AND"
                        Else
                            inst_sel_arry(ocnv_idx_cnt, ocnv_arry_cnt) = "or"
                        End If
                End Select
            Next
            ocnv_fl_cnt = ocnv_fl_cnt + 1
        Next

        ' step_st remembers where the next calculation's condition group begins, so groups are
        ' consumed in order across the loop below.
        step_st = 0

        For val_rowst = 0 To calft - 1
            wstr = ""
            ocnv_fl_cnt = step_st
            ' Conditions are appended until one whose connector is not AND; that one closes the
            ' group and its connector is never written. For example, "  3 ,＝,,ABC,True" followed
            ' by "  5 ,＞,,10,False" gives "item2 = 'ABC' AND item4 > '10'".
            Do While wstr = ""
                ' Rule column numbers are 1-based, and the subtraction binds tighter than &, so
                ' "3" becomes item2; the filter refers to columns named item plus a 0-based index.
                cva_st_flst = cva_st_flst & "item" & CInt(inst_sel_arry(ocnv_fl_cnt, 0)) - 1
                cva_st_flst = cva_st_flst & " " & inst_sel_arry(ocnv_fl_cnt, 1)
                If inst_sel_arry(ocnv_fl_cnt, 2) = "" Then
                    If inst_sel_arry(ocnv_fl_cnt, 3) = "@b" Then
                        SpecialRecordName = ""
                    Else
                        SpecialRecordName = inst_sel_arry(ocnv_fl_cnt, 3)
                    End If
                    ' "@b" stands for an empty value, and single quotes are doubled so a literal
                    ' containing a quote stays one string in the filter expression.
                    cva_st_flst = cva_st_flst & " '" & SpecialRecordName.Replace("'", "''") & "'"
                Else
                    ' A compared column makes the condition compare two columns of the same row,
                    ' e.g. "4" gives item3.
                    cva_st_flst = cva_st_flst & " " & "item" & CInt(inst_sel_arry(ocnv_fl_cnt, 2)) - 1
                End If
                If inst_sel_arry(ocnv_fl_cnt, 4) = "AND" Then
                    cva_st_flst = cva_st_flst & " " & inst_sel_arry(ocnv_fl_cnt, 4) & " "
                Else
                    wstr = "1"
                End If
                ocnv_fl_cnt = ocnv_fl_cnt + 1
                step_st = ocnv_fl_cnt
            Loop

            ' DefaultView belongs to the table, so its filter is cleared again after the rows are
            ' edited.
            Dim view13 As DataView = ActconvertDataSet.Tables("temp_tbl2").DefaultView
            view13.RowFilter = cva_st_flst
            view13.RowStateFilter = DataViewRowState.CurrentRows

            ocnv_arry_st = ActconvertDataSet.Tables("temp_tbl2").Columns.Count

            '********************************************************************
            '変換後書込み処理の実施
            '********************************************************************
            For Each rowst_v2 As DataRowView In view13

                rowst_v2.BeginEdit()
                '一度、すべての条件を満たすレコードを抽出する。
                '条件を満たしたレコードで更新を実行する

                aft_te_col_v = cval_str(val_rowst, 0) - 1
                ' The 1-based target from the rule becomes a 0-based index into the row.
                Dim calst As String = cval_str(val_rowst, 1)
                If calst = "＋" Then
                    Try
                        ' Arithmetic uses the constant converted with CInt when no source column
                        ' is given; otherwise it uses the value of the 1-based source column in
                        ' the same row. The operands are late-bound Objects.
                        If cval_str(val_rowst, 2) = "" Then
                            rowst_v2(aft_te_col_v) = rowst_v2(aft_te_col_v) + CInt(cval_str(val_rowst, 3))
                        Else
                            rowst_v2(aft_te_col_v) = rowst_v2(aft_te_col_v) + rowst_v2(CInt(cval_str(val_rowst, 2)) - 1)
                        End If
                    Catch ex As Exception
                        ' On any failure, such as a non-numeric constant, the catch assigns the
                        ' value to itself, leaving the cell unchanged.
                        rowst_v2(aft_te_col_v) = rowst_v2(aft_te_col_v)
                    End Try
                ElseIf calst = "－" Then
                    Try
                        If cval_str(val_rowst, 2) = "" Then
                            rowst_v2(aft_te_col_v) = rowst_v2(aft_te_col_v) - CInt(cval_str(val_rowst, 3))
                        Else
                            rowst_v2(aft_te_col_v) = rowst_v2(aft_te_col_v) - rowst_v2(CInt(cval_str(val_rowst, 2)) - 1)
                        End If
                    Catch ex As Exception
                        rowst_v2(aft_te_col_v) = rowst_v2(aft_te_col_v)
                    End Try
                ElseIf calst = "×" Then
                    Try
                        If cval_str(val_rowst, 2) = "" Then
                            rowst_v2(aft_te_col_v) = rowst_v2(aft_te_col_v) * CInt(cval_str(val_rowst, 3))
                        Else
                            rowst_v2(aft_te_col_v) = rowst_v2(aft_te_col_v) * rowst_v2(CInt(cval_str(val_rowst, 2)) - 1)
                        End If
                    Catch ex As Exception
                        rowst_v2(aft_te_col_v) = rowst_v2(aft_te_col_v)
                    End Try
                ElseIf calst = "÷" Then
                    Try
                        If cval_str(val_rowst, 2) = "" Then
                            rowst_v2(aft_te_col_v) = rowst_v2(aft_te_col_v) / CInt(cval_str(val_rowst, 3))
                        Else
                            rowst_v2(aft_te_col_v) = rowst_v2(aft_te_col_v) / rowst_v2(CInt(cval_str(val_rowst, 2)) - 1)
                        End If
                    Catch ex As Exception
                        rowst_v2(aft_te_col_v) = rowst_v2(aft_te_col_v)
                    End Try
                ElseIf calst = "＝" Then
                    ' "＝" overwrites the target with the constant, where "@b" means an empty
                    ' string, or copies the source column's value.
                    If cval_str(val_rowst, 2) = "" Then
                        If cval_str(val_rowst, 3) = "@b" Then
                            rowst_v2(aft_te_col_v) = ""
                        Else
                            rowst_v2(aft_te_col_v) = cval_str(val_rowst, 3)
                        End If
                    Else
                        rowst_v2(aft_te_col_v) = rowst_v2(CInt(cval_str(val_rowst, 2)) - 1)
                    End If
                ElseIf calst = "Ｃ＋" Then
                    ' "Ｃ＋" appends text by string concatenation; an "@b" constant appends nothing
                    ' and leaves the cell as it is.
                    If cval_str(val_rowst, 2) = "" Then
                        If cval_str(val_rowst, 3) = "@b" Then

                        Else
                            rowst_v2(aft_te_col_v) = rowst_v2(aft_te_col_v) & cval_str(val_rowst, 3)
                        End If
                    Else
                        rowst_v2(aft_te_col_v) = rowst_v2(aft_te_col_v) & rowst_v2(CInt(cval_str(val_rowst, 2)) - 1)
                    End If
                End If
                rowst_v2.EndEdit()
            Next
            ' Clearing both the filter and the string lets the next calculation start from the
            ' whole table; without resetting cva_st_flst, the next group's conditions would be
            ' appended to this expression.
            view13.RowFilter = ""

            cva_st_flst = ""

        Next
    End Sub
#End Region

End Class
