' Runs the post-conversion steps on the temp_tbl2 table of the form's dataset, and checks the
' batch file settings. cvafter reads four step numbers from row 0 of the settings grid and calls
' the sort, delete, copy and edit steps in that numbered order. The sort, delete and copy steps
' each parse comma-separated rule cells from that same row into small string arrays. They turn
' those arrays into DataView Sort or RowFilter expressions over columns named item0, item1 and so
' on. Every step works on the one temp_tbl2 DefaultView, so a sort left on it stays in force for
' the steps after it. bchchk turns the kick grid's file names into a status code, and charrep
' rejoins split fields that an enclosing character wraps.
Option Explicit On

Imports System.IO

Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its temp_tbl2 table is sorted, filtered, pruned and extended in place by the step methods
    ''' below.
    ''' </summary>
    Friend WithEvents ActconvertDataSet As Global.ActConverter.actconvertDataSet
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' Row 0 holds the input file name in column 1 and the output file name in column 2.
    ''' </summary>
    Friend WithEvents Kick_tblDataGridView As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Splits dat on the separator, then rebuilds it, dropping the separators found inside an
    ''' enclosed run. Example with separator "," and enclosure a double quote: "a,b",c splits into
    ''' "a / b" / c. The opening piece sets flg, and the closing piece trims the comma before it.
    ''' The result is "ab",c.
    ''' </summary>
    Private Function charrep(ByVal dat As String, ByVal sepachr As String, ByVal siegechr As String)
        Dim com(), comsp As Char
        Dim dlmyn As Char() = New Char() {","}
        Dim dltab As Char() = New Char() {vbTab}
        Dim dlspc As Char() = New Char() {" "}
        Dim field(), dat1, temp As String
        Dim res As String = ""
        Dim temp1 As String = ""
        Dim flg As String = ""

        dat1 = ""

        ' With no enclosure character there is nothing to rejoin, so the input comes back
        ' unchanged.
        If siegechr = "" Then
            charrep = dat
            Exit Function
        End If

        ' The setting is trimmed first. Only "," and the word "Tab" are recognised; any other
        ' value, including an empty one, splits on a single space.
        Select Case Trim(sepachr)
            Case ","
                field = dat.Split(dlmyn)
                comsp = ","
            Case "Tab"
                field = dat.Split(dltab)
                comsp = vbTab
            Case Else
                field = dat.Split(dlspc)
                comsp = " "
        End Select

        For i As Integer = 0 To field.Length - 1
            ' Empty fields add no text, but the separator after them is still appended below, so
            ' runs such as ",," survive unless a later TrimEnd removes them.
            If field(i) <> String.Empty Then
                ' A field that both opens and closes with the enclosure is kept whole. That
                ' includes a field that is just the enclosure character by itself.
                If field(i).StartsWith(siegechr) And field(i).EndsWith(siegechr) Then
                    res = res & field(i)
                Else
                    If Not field(i).StartsWith(siegechr) And Not field(i).EndsWith(siegechr) Then
                        If flg = "" Then
                            res = res & field(i)
                        Else
                            ' Inside an open run, TrimEnd removes every trailing separator from
                            ' the result, so this piece joins the previous one with no separator
                            ' between them.
                            temp = res.TrimEnd(comsp) & field(i)
                            res = temp
                        End If
                    Else
                        ' An opening piece marks the run as open; a piece that ends with the
                        ' enclosure closes it at the next check.
                        If field(i).StartsWith(siegechr) Then
                            flg = "1"
                        End If
                        If field(i).EndsWith(siegechr) Then
                            temp = res.TrimEnd(comsp) & field(i)
                            res = temp
                            flg = ""
                        Else
                            res = res & field(i)
                        End If
                    End If
                End If
            End If
            ' Separators go between fields only, so the field count of the output matches the
            ' input wherever no run was joined.
            If i <> field.Length - 1 Then
                res = res & comsp
            End If
        Next

        charrep = res
    End Function

    ''' <summary>
    ''' Returns a space-separated status code of three tokens: grid, input file, then output file.
    ''' "0" means OK in each position. For example, "0 2 0" means the grid has a row, the input file
    ''' does not exist, and the output file could be created.
    ''' </summary>
    Private Function bchchk()
        Dim mess As String = ""

        ' An empty grid gives "1 ". The labels and dialogs then keep whatever they held before,
        ' and the checks below test those values.
        If Kick_tblDataGridView.RowCount <= 0 Then
            mess = "1 "
        Else
            mess = "0 "
            Me.Label9.Text = Trim(Me.Kick_tblDataGridView.Item(1, 0).Value)
            OpenFileDialog1.FileName = Trim(Me.Kick_tblDataGridView.Item(1, 0).Value)
            Me.Label11.Text = Trim(Me.Kick_tblDataGridView.Item(2, 0).Value)
            SaveFileDialog1.FileName = Trim(Me.Kick_tblDataGridView.Item(2, 0).Value)
        End If

        '入力ﾌｧｲﾙ判定
        If Me.Label9.Text = "入力ファイル名" Then
            ' The label still showing its placeholder text means no input file was chosen.
            mess = mess & "1 "
        Else
            If Not File.Exists(OpenFileDialog1.FileName) Then
                mess = mess & "2 "
            Else
                Try
                    ' The file is opened for reading and closed at once, to prove it can be
                    ' opened. An IOException gives "3 " and jumps past the "0 ". Other exception
                    ' types are not caught here and leave the function.
                    Dim fs As New System.IO.FileStream(OpenFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                    fs.Close()
                Catch ex As System.IO.IOException
                    mess = mess & "3 "
                    GoTo lop1
                End Try
                mess = mess & "0 "
            End If
        End If
lop1:
        '出力ﾌｧｲﾙ判定
        If Me.Label11.Text = "出力ファイル名" Then
            ' As with the input, the placeholder text means no output file was chosen.
            mess = mess & "1"
        Else
            '出力ファイル名書き込み権限を確認するのに実際にファイルを作成する
            Try
                'StreamWriterで書き込むファイルが既に存在している場合は、上書きする
                Dim sw As New IO.StreamWriter(SaveFileDialog1.FileName, False, System.Text.Encoding.Default)
                '閉じる
                sw.Close()
            Catch ex As System.IO.IOException
                ' The StreamWriter above, opened with append False, creates or truncates the
                ' output file. A passing check therefore leaves an empty file at that path. Only
                ' an IOException is turned into "2".
                mess = mess & "2"
                GoTo endchk
            End Try
            mess = mess & "0"
        End If
endchk:
        bchchk = mess
    End Function

    ''' <summary>
    ''' Each of columns 1, 12, 18 and 29 of settings row 0 holds the run order of one step: sort,
    ''' delete, copy and edit. The four blocks below run slots 1 to 4 in turn.
    ''' </summary>
    Private Sub cvafter()
        Dim flg1, flg2, flg3, flg4 As Integer

        flg1 = 0
        flg2 = 0
        flg3 = 0
        flg4 = 0

        ' A DBNull cell counts as 0, which matches no slot, so that step never runs.
        If Not IsDBNull(Me.Ocnv_cva_tblDataGridView.Item(1, 0).Value) Then
            flg1 = Me.Ocnv_cva_tblDataGridView.Item(1, 0).Value
        End If
        If Not IsDBNull(Me.Ocnv_cva_tblDataGridView.Item(12, 0).Value) Then
            flg2 = Me.Ocnv_cva_tblDataGridView.Item(12, 0).Value
        End If
        If Not IsDBNull(Me.Ocnv_cva_tblDataGridView.Item(18, 0).Value) Then
            flg3 = Me.Ocnv_cva_tblDataGridView.Item(18, 0).Value
        End If
        If Not IsDBNull(Me.Ocnv_cva_tblDataGridView.Item(29, 0).Value) Then
            flg4 = Me.Ocnv_cva_tblDataGridView.Item(29, 0).Value
        End If

        ' If two columns hold the same number, only the first of sort, delete, copy and edit in
        ' this chain runs for that slot. A value outside 1 to 4 is never run.
        If flg1 = 1 Then
            Call aftsort()
        ElseIf flg2 = 1 Then
            Call aftdell()
        ElseIf flg3 = 1 Then
            Call aftcopy()
        ElseIf flg4 = 1 Then
            Call aftedit()
        End If

        If flg1 = 2 Then
            Call aftsort()
        ElseIf flg2 = 2 Then
            Call aftdell()
        ElseIf flg3 = 2 Then
            Call aftcopy()
        ElseIf flg4 = 2 Then
            Call aftedit()
        End If

        If flg1 = 3 Then
            Call aftsort()
        ElseIf flg2 = 3 Then
            Call aftdell()
        ElseIf flg3 = 3 Then
            Call aftcopy()
        ElseIf flg4 = 3 Then
            Call aftedit()
        End If

        If flg1 = 4 Then
            Call aftsort()
        ElseIf flg2 = 4 Then
            Call aftdell()
        ElseIf flg3 = 4 Then
            Call aftcopy()
        ElseIf flg4 = 4 Then
            Call aftedit()
        End If

    End Sub

    ''' <summary>
    ''' Builds a DataView sort expression from up to ten key cells and applies it to temp_tbl2's
    ''' default view.
    ''' </summary>
    Private Sub aftsort()
        'No.	項目名				内容
        '28	5	指定項目対象			            
        '29	6	降順(オプション)		値 true/false
        '30	7	優先順位			値 １～１０ 
        Dim i, ent, lop, fin As Integer
        Dim flg As Integer = 0
        Dim str As String = ""
        Dim sortstr As String = ""
        Dim list() As String
        Dim temp As String = ""
        Dim dat(,) As String
        Dim field() As Char
        Dim dat1 As String = ""
        Dim dv As DataView

        Dim dlmyn As Char() = New Char() {","}

        '項目数取得
        For i = 2 To 11
            ' Counts the filled cells in columns 2 to 11. The loop below reads columns 2 onward,
            ' so the filled cells must be contiguous from column 2.
            If IsDBNull(Me.Ocnv_cva_tblDataGridView.Item(i, 0).Value) Then
            ElseIf Me.Ocnv_cva_tblDataGridView.Item(i, 0).Value = "" Then
            Else
                flg = flg + 1
            End If
        Next

        ReDim dat(flg - 1, 3)

        i = 2
        For ent = 0 To flg - 1
            dat1 = Me.Ocnv_cva_tblDataGridView.Item(i, 0).Value
            list = dat1.Split(dlmyn)

            For lop = 0 To 3
                If lop = 0 Then
                    ' The first four characters of the first field, trimmed, are the item number.
                    ' Substring throws if that field is shorter than four characters.
                    dat(ent, lop) = Trim(list(lop).Substring(0, 4))
                Else
                    ' The last three fields fill slots 1 to 3. Slot 2 holds the order flag and
                    ' slot 3 the priority. Slot 1 is stored but never read.
                    dat(ent, lop) = list(list.Length - 4 + lop)
                End If
            Next
            i = i + 1
        Next

        For fin = 1 To 10
            For ent = 0 To flg - 1
                ' Keys are emitted by priority from 1 to 10. Equal priorities keep column order, a
                ' priority outside 1 to 10 is left out, and a non-numeric priority makes CInt
                ' throw.
                If CInt(dat(ent, 3)) = fin Then
                    sortstr = sortstr & "item"
                    ' The subtraction binds before the concatenation. Item number 0003 becomes
                    ' column item2.
                    sortstr = sortstr & CInt(dat(ent, 0)) - 1
                    ' Only the exact text "True" gives ascending order; anything else gives
                    ' descending.
                    If dat(ent, 2) = "True" Then
                        sortstr = sortstr & " ASC, "
                    Else
                        sortstr = sortstr & " DESC, "
                    End If
                End If
            Next
        Next
        temp = Trim(sortstr)
        ' Trim drops the trailing space and TrimEnd the comma. Example: "item2 ASC, item0 DESC, "
        ' becomes "item2 ASC, item0 DESC".
        sortstr = temp.TrimEnd(dlmyn)

        dv = Me.ActconvertDataSet.Tables("temp_tbl2").DefaultView
        ' The sort stays on the default view after this method returns, so later steps and readers
        ' of that view see sorted rows.
        dv.Sort = sortstr

    End Sub

    ''' <summary>
    ''' Deletes from temp_tbl2 every row that matches up to five conditions read from columns 13 to
    ''' 17 of the settings row.
    ''' </summary>
    Private Sub aftdell()
        ' No.   項目名				内容
        'Oter_cva	1	残す行			            
        '          3	比較文字列	temp_tbl1の項目No指定または文字列データ
        '  	        4	条件判定文字		値＝ ≠ ＜ ≦ ＞ ≧ Like
        '          5	条件判定数値	temp_tbl1の項目No指定または文字列データ
        '          6	接続詞		値　AND　or				
        Dim list() As String
        Dim dljyo As String = ""
        Dim i As Integer
        Dim flg As Integer = 0
        Dim j As Integer
        Dim dat(,) As String
        Dim field() As Char
        Dim dat1 As String = ""
        Dim dmy1 As String
        Dim dmy2 As String = ""
        Dim dv As DataView
        Dim row As DataRowView

        Dim dlmyn As Char() = New Char() {","}

        '項目数取得
        For i = 13 To 17
            If IsDBNull(Me.Ocnv_cva_tblDataGridView.Item(i, 0).Value) Then
            ElseIf Me.Ocnv_cva_tblDataGridView.Item(i, 0).Value = "" Then
            Else
                flg = flg + 1
            End If
        Next

        ' Like the sort keys, the condition cells must be contiguous from column 13.
        ReDim dat(flg - 1, 4)

        i = 13
        For j = 0 To flg - 1
            dat1 = Me.Ocnv_cva_tblDataGridView.Item(i, 0).Value
            list = dat1.Split(dlmyn)
            For k As Integer = 0 To 4
                Select Case k
                    Case 0
                        dat(j, k) = Trim(list(k).Substring(0, 4))
                    Case 1
                        ' Full-width comparison symbols become DataView expression operators. An
                        ' unlisted symbol leaves the slot Nothing.
                        Select Case list(1)
                            Case "＝"
                                dat(j, k) = "="
                            Case "≠"
                                dat(j, k) = "<>"
                            Case "＜"
                                dat(j, k) = "<"
                            Case "≦"
                                dat(j, k) = "<="
                            Case "＞"
                                dat(j, k) = ">"
                            Case "≧"
                                dat(j, k) = ">="
                            Case "Like"
                                dat(j, k) = "Like"
                        End Select
                    Case 2
                        ' When the second item field is empty, the slot stays Nothing. VB's string
                        ' = treats Nothing as "", so the test at the comparison below still picks
                        ' the literal branch.
                        If list(2) <> "" Then
                            dat(j, k) = Trim(list(k).Substring(0, 4))
                        End If
                    Case 3
                        dat(j, k) = list(k)
                    Case 4
                        If list(4) = "True" Then
                            dat(j, k) = "AND"
                        Else
                            dat(j, k) = "or"
                        End If
                End Select
            Next
            i = i + 1
        Next

        dljyo = ""
        For i = 0 To flg - 1
            ' Each condition becomes item(n-1), the operator, then either another item column or a
            ' quoted literal. Example: "item2 = 'abc' AND item4 > item0".
            dljyo = dljyo & "item" & CInt(dat(i, 0)) - 1

            dljyo = dljyo & " " & dat(i, 1)
            If dat(i, 2) = "" Then
                If dat(i, 3) = "@b" Then
                    'ブランク作成
                    dmy1 = ""
                Else
                    dmy1 = dat(i, 3)
                End If
                ' The literal @b stands for an empty string. Single quotes are doubled so that the
                ' value stays one string literal inside the filter expression.
                dljyo = dljyo & " " & "'" & dmy1.Replace("'", "''") & "'"
            Else
                dljyo = dljyo & " item" & CInt(dat(i, 2)) - 1
            End If

            ' The last condition's connector is dropped. In DataView expressions AND binds tighter
            ' than OR, so "a AND b or c" means "(a AND b) or c".
            If i <> flg - 1 Then
                dljyo = dljyo & " " & dat(i, 4) & " "
            End If
        Next

        dv = Me.ActconvertDataSet.Tables("temp_tbl2").DefaultView
        dv.RowFilter = dljyo
        '現在の行に設定する
        dv.RowStateFilter = DataViewRowState.CurrentRows
        '行を削除する
        For Each row In dv
            ' With CurrentRows as the state filter, deleted rows drop out of the view, and every
            ' match is marked deleted in the table.
            row.Delete()
        Next
        ' Clearing the filter leaves the view showing all current rows again for the next step.
        dv.RowFilter = ""

    End Sub

    ''' <summary>
    ''' For each of up to five operations, copies every row matching its condition group, changes
    ''' one column of the copy, and appends the copy to temp_tbl2.
    ''' </summary>
    Private Sub aftcopy()
        ' No.   項目名				内容
        '12	24	データセット(1)			            
        '	25	置き換え項目No			
        '	26	代入・演算項目No		＝+-*/C+
        '	27	置換文字列orNO			
        '13	18	再編集			            
        '	19	比較文字列	temp_tbl1の項目No指定または文字列データ
        '  	20	条件判定文字		値＝ ≠ ＜ ≦ ＞ ≧ Like
        '	21	条件判定数値	temp_tbl1の項目No指定または文字列データ
        '	22	接続詞		値　AND　or					

        Dim list() As String
        Dim dljyo As String = ""
        Dim i As Integer
        Dim flg2 As Integer = 0
        Dim j As Integer
        Dim flg1 As Integer = 0
        Dim flg As Integer = 0
        Dim k, lop As Integer
        Dim dat(,) As String
        Dim dat2(,) As String
        Dim field() As Char
        Dim dat1 As String = ""
        Dim dmy1 As String
        Dim dmy2 As String = ""
        Dim dv As DataView
        Dim row As DataRowView
        Dim dr As DataRow

        Dim st1 As String = ""

        Dim dlmyn As Char() = New Char() {","}

        '項目数取得
        For i = 24 To 28
            If IsDBNull(Me.Ocnv_cva_tblDataGridView.Item(i, 0).Value) Then
            ElseIf Me.Ocnv_cva_tblDataGridView.Item(i, 0).Value = "" Then
            Else
                flg1 = flg1 + 1
            End If
        Next

        ReDim dat(flg1 - 1, 3)

        i = 24
        For j = 0 To flg1 - 1
            dat1 = Me.Ocnv_cva_tblDataGridView.Item(i, 0).Value
            list = dat1.Split(dlmyn)
            For k = 0 To 3
                Select Case k
                    Case 0
                        ' Field 0 is the target item number, field 1 the full-width operator,
                        ' field 2 an optional source item number and field 3 a constant. Only
                        ' fields 0 and 2 are cut to four characters.
                        dat(j, k) = Trim(list(k).Substring(0, 4))
                    Case 2
                        If list(2) <> "" Then
                            dat(j, k) = Trim(list(k).Substring(0, 4))
                        End If
                    Case Else
                        dat(j, k) = list(k)
                End Select
            Next
            i = i + 1
        Next

        '項目数取得
        For i = 19 To 23
            If IsDBNull(Me.Ocnv_cva_tblDataGridView.Item(i, 0).Value) Then
            ElseIf Me.Ocnv_cva_tblDataGridView.Item(i, 0).Value = "" Then
            Else
                flg = flg + 1
            End If
        Next

        ' The conditions are parsed exactly as in aftdell, from columns 19 to 23.
        ReDim dat2(flg - 1, 4)

        i = 19
        For j = 0 To flg - 1
            dat1 = Me.Ocnv_cva_tblDataGridView.Item(i, 0).Value
            list = dat1.Split(dlmyn)
            For k = 0 To 4
                Select Case k
                    Case 0
                        dat2(j, k) = Trim(list(k).Substring(0, 4))
                    Case 1
                        Select Case list(1)
                            Case "＝"
                                dat2(j, k) = "="
                            Case "≠"
                                dat2(j, k) = "<>"
                            Case "＜"
                                dat2(j, k) = "<"
                            Case "≦"
                                dat2(j, k) = "<="
                            Case "＞"
                                dat2(j, k) = ">"
                            Case "≧"
                                dat2(j, k) = ">="
                            Case "Like"
                                dat2(j, k) = "Like"
                        End Select
                    Case 2
                        If list(2) <> "" Then
                            dat2(j, k) = Trim(list(k).Substring(0, 4))
                        End If
                    Case 3
                        dat2(j, k) = list(k)
                    Case 4
                        If list(4) = "True" Then
                            dat2(j, k) = "AND"
                        Else
                            dat2(j, k) = "or"
                        End If
                End Select
            Next
            i = i + 1
        Next

        dljyo = ""
        lop = 0

        ' Conditions are consumed in order, and lop carries the position across operations. A
        ' group runs up to and including the first condition whose connector is not AND. Example:
        ' conditions c0 (AND), c1 (or), c2 (or) with two operations give "c0 AND c1" for the first
        ' operation and "c2" for the second. There must be at least as many groups as operations.
        For j = 0 To flg1 - 1

            dmy2 = ""
            '(1)比較文字列の取り出し
            i = lop
            While dmy2 = ""
                dljyo = dljyo & "item" & CInt(dat2(i, 0)) - 1
                dljyo = dljyo & " " & dat2(i, 1)
                If dat2(i, 2) = "" Then
                    If dat2(i, 3) = "@b" Then
                        'ブランク作成
                        dmy1 = ""
                    Else
                        dmy1 = dat2(i, 3)
                    End If
                    dljyo = dljyo & " " & "'" & dmy1.Replace("'", "''") & "'"
                Else
                    dljyo = dljyo & " item" & CInt(dat2(i, 2)) - 1
                End If

                If dat2(i, 4) = "AND" Then
                    dljyo = dljyo & " " & dat2(i, 4) & " "
                Else
                    dmy2 = "1"
                End If

                i = i + 1
                lop = i
            End While

            dv = Me.ActconvertDataSet.Tables("temp_tbl2").DefaultView
            dv.RowFilter = dljyo
            '現在の行に設定する
            dv.RowStateFilter = DataViewRowState.CurrentRows

            ' flg now holds the column count, because the condition count is no longer needed.
            flg = Me.ActconvertDataSet.Tables("temp_tbl2").Columns.Count

            For Each row In dv
                dr = Me.ActconvertDataSet.Tables("temp_tbl2").NewRow
                For i = 0 To flg - 1
                    ' Every column is copied from the matching row, so the new row starts as an
                    ' exact duplicate.
                    dr.Item(i) = row.Item(i)
                Next

                '(2)項目varable指定
                k = dat(j, 0) - 1

                '(3)データセット数値作成
                Select Case dat(j, 1)
                    ' The arithmetic operators apply either a constant or the value of another
                    ' item column to target column k. Values are combined late-bound, as Object.
                    Case "＋"
                        Try
                            If dat(j, 2) = "" Then
                                '定数加算
                                dr.Item(k) = dr.Item(k) + CInt(dat(j, 3))
                            Else
                                '項目加算
                                dr.Item(k) = dr.Item(k) + dr.Item(CInt(dat(j, 2)) - 1)
                            End If
                        Catch ex As Exception
                            ' Any failure, such as a DBNull or a non-numeric value, leaves the
                            ' copied value unchanged instead of stopping the step.
                            dr.Item(k) = dr.Item(k)
                        End Try
                    Case "－"
                        Try
                            If dat(j, 2) = "" Then
                                '定数減
                                dr.Item(k) = dr.Item(k) - CInt(dat(j, 3))
                            Else
                                '項目減
                                dr.Item(k) = dr.Item(k) - dr.Item(CInt(dat(j, 2)) - 1)
                            End If
                        Catch ex As Exception
                            dr.Item(k) = dr.Item(k)
                        End Try
                    Case "×"
                        Try
                            If dat(j, 2) = "" Then
                                '定数乗
                                dr.Item(k) = dr.Item(k) * CInt(dat(j, 3))
                            Else
                                '項目乗
                                dr.Item(k) = dr.Item(k) * dr.Item(CInt(dat(j, 2)) - 1)
                            End If
                        Catch ex As Exception
                            dr.Item(k) = dr.Item(k)
                        End Try
                    Case "÷"
                        Try
                            If dat(j, 2) = "" Then
                                '定数除
                                dr.Item(k) = dr.Item(k) / CInt(dat(j, 3))
                            Else
                                '項目除
                                dr.Item(k) = dr.Item(k) / dr.Item(CInt(dat(j, 2)) - 1)
                            End If
                        Catch ex As Exception
                            dr.Item(k) = dr.Item(k)
                        End Try
                    ' Sets the target to a constant, to "" for @b, or to another column's value.
                    Case "＝"
                        If dat(j, 2) = "" Then
                            If dat(j, 3) = "@b" Then
                                'ブランク作成
                                dr.Item(k) = ""
                            Else
                                dr.Item(k) = dat(j, 3)
                            End If
                        Else
                            '別項目参照
                            dr.Item(k) = dr.Item(CInt(dat(j, 2)) - 1)
                        End If
                    ' Appends the constant or another column's value as text; the constant @b
                    ' appends nothing.
                    Case "Ｃ＋"
                        If dat(j, 2) = "" Then
                            '接続文字列の連結
                            If dat(j, 3) <> "@b" Then
                                dr.Item(k) = dr.Item(k) & dat(j, 3)
                            End If
                        Else
                            dr.Item(k) = dr.Item(k) & dr.Item(CInt(dat(j, 2)) - 1)
                        End If
                    ' Any other operator still adds the row, as an unchanged duplicate.
                    Case Else
                End Select

                ' New rows go into the same table that the view iterates.
                Me.ActconvertDataSet.Tables("temp_tbl2").Rows.Add(dr)
            Next
            ' The filter and the expression are reset so that the next operation starts from its
            ' own condition group.
            dv.RowFilter = ""
            dljyo = ""
        Next
    End Sub


End Class
