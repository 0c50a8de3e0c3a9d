' Applies per-position edit rules from Ocnv_cva_edt_tblDataGridView to every converted row of
' temp_tbl3. cvafteraft walks the rules in grid order and evaluates each conditional (CASE) or
' fixed-value rule against each data row. It writes the result back into that row's target column.
' HCHAR turns a rule's manual text into either a literal value or a cut of the column's current
' value. Rules change the shared table in place, so a later rule that reads a column sees what
' earlier rules wrote.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form


    Private Function HCHAR(ByVal dat As String, ByVal dat2 As String)
        Dim dat3 As String = ""
        Dim allString2 As String = ""
        Dim allString0 As String = ""
        Dim allC As Integer

        Dim allString3() As String = {" "}

        allC = Len(dat)

        Dim allSpliter0() As Char = {","c}
        Dim allSpliter2() As Char = {vbTab}
        Dim allSpliter3() As Char = {" "c}

        If dat2 Like "HCHAR*" Then

            ' Drops "HCHAR(" and the closing parenthesis, then turns @@ into commas, so
            ' "HCHAR(E@@1@@3)" yields the fields E, 1 and 3.
            allString0 = dat2.Remove(0, 6)
            allString0 = allString0.TrimEnd(")"c)
            allString0 = allString0.Replace("@@", ",")

            allString3 = allString0.Split(allSpliter0)

            If allString3(0) = "E" Then
                ' Both numbers are checked against the length of dat, but only the second sets the
                ' cut: "ABCDEF" with E,1,3 gives "DEF", while E,1,7 gives "".
                If CInt(allString3(2)) > allC Then
                    dat = ""
                    GoTo Ends
                ElseIf CInt(allString3(1)) > allC Then
                    dat = ""
                    GoTo Ends
                End If

                allString2 = Strings.Right(dat, CInt(allString3(2)))

                dat = allString2
                GoTo Ends

            ElseIf allString3(0) = "T" Then

                allString2 = RTrim(dat)

                dat = allString2
                GoTo Ends

            Else

                ' The bound check keeps Substring from throwing, so a count longer than dat gives
                ' "" instead of an error.
                If CInt(allString3(2)) > allC Then
                    dat = ""
                    GoTo Ends
                End If

                allString2 = dat.Substring(0, CInt(allString3(2)))

                dat = allString2
                GoTo Ends
            End If

Ends:

        Else
            ' Text without the HCHAR prefix becomes the value itself.
            dat = dat2
        End If

        Return dat
    End Function

    ''' <summary>
    ''' Applies the after-processing rules Form19 saves per output position (one ocnv_cva_edt_tbl
    ''' row each) to the converted rows in temp_tbl3, which DataGridView3 shows to the write loop.
    ''' cal_way "N,3,..." is a CASE: eight fields per condition row (比較項目１, 演算子, 比較項目２,
    ''' 手入力, 計算演算子, 計算項目, 計算手入力, 続き有無), rows joined by @@@\\\$$$; the first row whose
    ''' condition holds sets (＝) or appends to (Ｃ＋) the position. "N,4,value" puts a fixed value.
    ''' A numeric position (o_item_type) is then written with o_item_under decimal places.
    ''' </summary>
    Private Sub cvafteraft()
        Dim term() As String = {" "}
        Dim c() As Char = {","c}
        Dim cas(,) As String
        Dim i, j, k, e, loopcnt As Integer
        Dim col As Integer
        Dim hit As Boolean
        Dim dat1, dat2 As Object
        Dim dr As DataRow

        ' Grid column 1 holds the 1-based output position, column 4 the rule text, column 2 the
        ' numeric flag and column 3 the decimal places.
        For i = 0 To Ocnv_cva_edt_tblDataGridView.RowCount - 1
            '対象出力項目（項目はゼロベース）
            col = Ocnv_cva_edt_tblDataGridView.Item(1, i).Value - 1

            If Not IsDBNull(Ocnv_cva_edt_tblDataGridView.Item(4, i).Value) AndAlso Ocnv_cva_edt_tblDataGridView.Item(4, i).Value <> "" Then
                term = Ocnv_cva_edt_tblDataGridView.Item(4, i).Value.Split(c)
                Select Case term(1)
                    '分岐処理（ＣＡＳＥ）
                    Case "3"
                        ' n rows take 2 + 8n + (n - 1) fields.
                        ReDim cas((term.Length - 1) \ 9 - 1, 7)
                        loopcnt = 0
                        e = 0
                        ' The separator token starts a new row and is not stored.
                        For j = 2 To term.Length - 1
                            '@@@\\\$$$で改行
                            If term(j) <> "@@@\\\$$$" Then
                                cas(loopcnt, e) = term(j)
                                e = e + 1
                            Else
                                loopcnt = loopcnt + 1
                                e = 0
                            End If
                        Next

                        ' Data rows where no condition holds keep their value.
                        For Each dr In ActconvertDataSet.Tables("temp_tbl3").Rows
                            For k = 0 To cas.GetUpperBound(0)
                                ' Items are "   7:ABC": the first four characters give the 1-based position.
                                dat1 = dr(CInt(Trim(cas(k, 0).Substring(0, 4))) - 1) & ""
                                If cas(k, 2) <> "" Then
                                    dat2 = dr(CInt(Trim(cas(k, 2).Substring(0, 4))) - 1) & ""
                                ElseIf cas(k, 3) = "@b" Then
                                    'ブランク作成
                                    dat2 = ""
                                Else
                                    dat2 = cas(k, 3)
                                End If
                                ' temp_tbl3 holds text only, so numbers are compared as numbers here.
                                If IsNumeric(dat1) And IsNumeric(dat2) Then
                                    dat1 = CDbl(dat1)
                                    dat2 = CDbl(dat2)
                                End If
                                Select Case cas(k, 1)
                                    Case "＝"
                                        hit = (dat1 = dat2)
                                    Case "≠"
                                        hit = (dat1 <> dat2)
                                    Case "＜"
                                        hit = (dat1 < dat2)
                                    Case "≦"
                                        hit = (dat1 <= dat2)
                                    Case "＞"
                                        hit = (dat1 > dat2)
                                    Case "≧"
                                        hit = (dat1 >= dat2)
                                    Case "Like"
                                        hit = (CStr(dat1) Like CStr(dat2))
                                    ' An unrecognised comparison operator never matches.
                                    Case Else
                                        hit = False
                                End Select

                                '条件成立の最初の行だけ実施
                                If hit Then
                                    If cas(k, 5) <> "" Then
                                        dat2 = dr(CInt(Trim(cas(k, 5).Substring(0, 4))) - 1) & ""
                                    ElseIf cas(k, 6) = "@b" Then
                                        dat2 = ""
                                    Else
                                        ' A manual value such as "HCHAR(E@@1@@3)" cuts the position's own value.
                                        dat2 = HCHAR(dr(col) & "", cas(k, 6))
                                    End If
                                    ' A hit whose 計算演算子 is neither ＝ nor Ｃ＋ changes nothing, but
                                    ' it still ends the search for that data row.
                                    If cas(k, 4) = "＝" Then
                                        dr(col) = dat2
                                    ElseIf cas(k, 4) = "Ｃ＋" Then
                                        dr(col) = dr(col) & dat2
                                    End If
                                    Exit For
                                End If
                            Next
                        Next

                    '固定値代入
                    Case "4"
                        For Each dr In ActconvertDataSet.Tables("temp_tbl3").Rows
                            ' The split limit of 3 keeps commas inside the value, so "N,4,A,B"
                            ' yields "A,B".
                            dr(col) = HCHAR(dr(col) & "", Ocnv_cva_edt_tblDataGridView.Item(4, i).Value.Split(c, 3)(2))
                        Next
                End Select
            End If

            '数値項目は小数点以下桁数で出力
            If Ocnv_cva_edt_tblDataGridView.Item(2, i).Value = True Then
                For Each dr In ActconvertDataSet.Tables("temp_tbl3").Rows
                    ' Non-numeric values stay as they are. With 2 decimal places, "1.5" becomes
                    ' "1.50".
                    If IsNumeric(dr(col)) Then
                        dr(col) = CDbl(dr(col)).ToString("F" & Ocnv_cva_edt_tblDataGridView.Item(3, i).Value)
                    End If
                Next
            End If
        Next
    End Sub

End Class
