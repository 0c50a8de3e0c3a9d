' Exports the CASE rows of DataGridView1 to an Excel sheet, imports them back, and adds or deletes
' single rows. Button5 copies the 分岐処理.xls template from the startup folder to a new file in My
' Documents and writes grid columns 2 to 9 of each row into it through Jet OLE DB. Button6 reads
' such a sheet into DataGridView2, checks it, and copies it into DataGridView1 only if it finds no
' error. Otherwise its findings stay in a log file on the desktop. Both file handlers rely on the
' same eight header names and the same column order.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes the current row after a Yes/No prompt, but never when the grid has exactly one row.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim i As Integer
        Dim r As Integer
        Dim z As Integer

        ' Both the count and the row index are read before RemoveAt, because removing the row
        ' shifts every later index.
        z = DataGridView1.RowCount
        i = DataGridView1.CurrentCell.RowIndex
        If z <> 1 Then
            Dim result As DialogResult = MessageBox.Show( _
                    "カレントレコードを削除します。よろしいですか？", _
                    "削除確認", _
                    MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Question)

            If result = DialogResult.Yes Then
                Try
                    DataGridView1.Rows.RemoveAt(DataGridView1.CurrentCell.RowIndex)
                    ' When the removed row was the last one, column 10 of the new last row is set
                    ' to False; e.g. z = 4 and i = 3 clears row 2. Row i - 1 is read only on this
                    ' branch, after a row has gone.
                    If i = (z - 1) Then DataGridView1.Item(10, i - 1).Value = False
                Catch ex As Exception
                    MessageBox.Show("空のレコードは削除出来ません。")
                End Try
            End If
        Else
            MessageBox.Show("空のレコードもしくは１行レコード削除出来ません。編集をＣＡＮＣＥＬしたい場合は、戻るボタンを押して下さい。")
        End If
    End Sub

    ''' <summary>
    ''' Adds a blank row just below the current one and gives it the same column 0 value.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim r As Integer
        Dim i As Integer
        r = DataGridView1.CurrentCell.ColumnIndex
        i = DataGridView1.CurrentCell.RowIndex
        ' Acts only when row 0 already carries the CASE label; for any other grid the button does
        ' nothing.
        If DataGridView1.Item(0, 0).Value = "分岐処理（ＣＡＳＥ）" Then
            DataGridView1.Rows.Insert((i + 1))
            DataGridView1.Item(0, i + 1).Value = DataGridView1.Item(0, i).Value
            ' Column 0 is made read-only again so the copied label cannot be edited in the new
            ' row.
            DataGridView1.Columns(0).ReadOnly = True
            DataGridView1.FirstDisplayedScrollingColumnIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Writes every grid row to a fresh copy of the Excel template and opens that copy.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim Connect As OleDbConnection
        Dim Command As OleDbCommand
        Dim 比較項目１１ As String
        Dim 比較項目２２ As String
        Dim 演算子２ As String
        Dim 手入力２ As String
        Dim 計算項目１ As String
        Dim 計算演算子 As String
        Dim 計算項目２ As String
        Dim 計算手入力 As String
        Dim i As Integer
        Dim j As Integer
        Dim z As Integer
        Dim lgth As Integer
        Dim spc As String
        Dim RFCcsv As String
        Dim RFCcsv2 As String
        Dim RFCcsv3 As String
        Dim RFCcsv4 As String
        Dim add As String
        Dim stfl As String
        Dim ths As Integer
        Dim n As Integer
        Dim mykey As String
        Dim msgkey As String
        Dim arrDt As Array
        Dim myPth As String

        Dim myPath As String = System.Windows.Forms.Application.StartupPath
        ' The template must sit beside the executable, since FileCopy below reads it from there.
        Dim tmplpth As String = myPath & "\分岐処理.xls"
        Dim ds_pth As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim ds_sls As String = "\"
        Dim ds_flnm As String = "分岐処理"
        Dim ds_fkm As String = ".xls"
        Dim lstrow As Integer = DataGridView1.RowCount
        Dim Flg As String = ""
        Dim stflg As String = ""

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' Picks the first file name that does not exist yet: 分岐処理.xls, then 分岐処理1.xls, 分岐処理2.xls
        ' and so on. An earlier export is therefore never overwritten.
        i = 0
        myPth = ds_pth + ds_sls + ds_flnm + ds_fkm
        Do Until Flg = "1"
            If System.IO.File.Exists(myPth) Then
                i += 1
                myPth = ds_pth + ds_sls + ds_flnm + CStr(i) + ds_fkm
            Else
                Flg = "1"
            End If
        Loop
        FileCopy(tmplpth, myPth)

        '接続に必要な情報を設定
        Connect = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "DATA Source=" & myPth & "; Extended Properties=Excel 8.0;")
        Connect.Open()

        '全行レコードを開く
        For i = 0 To (lstrow - 1)
            ' spc is built as a run of half-width spaces as long as the cell text; e.g. "   "
            ' gives spc = "   " and a match, so the value is written as "ΔΔΔ". "a b" does not
            ' match and is written as it is.
            spc = ""
            ' An empty or Nothing cell gives lgth = 0, so spc stays "" and the value is copied
            ' unchanged.
            If DataGridView1.Item(2, i).Value <> "" Then
                lgth = DataGridView1.Item(2, i).Value.length
            Else
                lgth = 0
            End If

            For j = 0 To lgth - 1
                spc += " "
            Next j
            If (DataGridView1.Item(2, i).Value = spc) And (spc.Length > 0) Then
                比較項目１１ = DataGridView1.Item(2, i).Value.replace(" ", "Δ")
                ' stflg is never reset, so one all-space cell anywhere is enough for the warning
                ' after the export.
                stflg = "1"
            Else
                比較項目１１ = DataGridView1.Item(2, i).Value
            End If

            ' The same all-space check is repeated for grid columns 3 to 9 below, each into its
            ' own variable.
            spc = ""
            If DataGridView1.Item(3, i).Value <> "" Then
                lgth = DataGridView1.Item(3, i).Value.length
            Else
                lgth = 0
            End If
            For j = 0 To lgth - 1
                spc += " "
            Next j
            If (DataGridView1.Item(3, i).Value = spc) And (spc.Length > 0) Then
                比較項目２２ = DataGridView1.Item(3, i).Value.replace(" ", "Δ")
                stflg = "1"
            Else
                比較項目２２ = DataGridView1.Item(3, i).Value
            End If

            spc = ""
            If DataGridView1.Item(4, i).Value <> "" Then
                lgth = DataGridView1.Item(4, i).Value.length
            Else
                lgth = 0
            End If
            For j = 0 To lgth - 1
                spc += " "
            Next j
            If (DataGridView1.Item(4, i).Value = spc) And (spc.Length > 0) Then
                演算子２ = DataGridView1.Item(4, i).Value.replace(" ", "Δ")
                stflg = "1"
            Else
                演算子２ = DataGridView1.Item(4, i).Value
            End If

            spc = ""
            If DataGridView1.Item(5, i).Value <> "" Then
                lgth = DataGridView1.Item(5, i).Value.length
            Else
                lgth = 0
            End If
            For j = 0 To lgth - 1
                spc += " "
            Next j
            If (DataGridView1.Item(5, i).Value = spc) And (spc.Length > 0) Then
                手入力２ = DataGridView1.Item(5, i).Value.replace(" ", "Δ")
                stflg = "1"
            Else
                手入力２ = DataGridView1.Item(5, i).Value
            End If

            spc = ""
            If DataGridView1.Item(6, i).Value <> "" Then
                lgth = DataGridView1.Item(6, i).Value.length
            Else
                lgth = 0
            End If
            For j = 0 To lgth - 1
                spc += " "
            Next j
            If (DataGridView1.Item(6, i).Value = spc) And (spc.Length > 0) Then
                計算項目１ = DataGridView1.Item(6, i).Value.replace(" ", "Δ")
                stflg = "1"
            Else
                計算項目１ = DataGridView1.Item(6, i).Value
            End If

            spc = ""
            If DataGridView1.Item(7, i).Value <> "" Then
                lgth = DataGridView1.Item(7, i).Value.length
            Else
                lgth = 0
            End If
            For j = 0 To lgth - 1
                spc += " "
            Next j
            If (DataGridView1.Item(7, i).Value = spc) And (spc.Length > 0) Then
                計算演算子 = DataGridView1.Item(7, i).Value.replace(" ", "Δ")
                stflg = "1"
            Else
                計算演算子 = DataGridView1.Item(7, i).Value
            End If

            spc = ""
            If DataGridView1.Item(8, i).Value <> "" Then
                lgth = DataGridView1.Item(8, i).Value.length
            Else
                lgth = 0
            End If
            For j = 0 To lgth - 1
                spc += " "
            Next j
            If (DataGridView1.Item(8, i).Value = spc) And (spc.Length > 0) Then
                計算項目２ = DataGridView1.Item(8, i).Value.replace(" ", "Δ")
                stflg = "1"
            Else
                計算項目２ = DataGridView1.Item(8, i).Value
            End If

            spc = ""
            If DataGridView1.Item(9, i).Value <> "" Then
                lgth = DataGridView1.Item(9, i).Value.length
            Else
                lgth = 0
            End If
            For j = 0 To lgth - 1
                spc += " "
            Next j
            If (DataGridView1.Item(9, i).Value = spc) And (spc.Length > 0) Then
                計算手入力 = DataGridView1.Item(9, i).Value.replace(" ", "Δ")
                stflg = "1"
            Else
                計算手入力 = DataGridView1.Item(9, i).Value
            End If

            ' OLE DB binds "?" parameters by position. Grid columns 2 to 9 therefore fill the
            ' eight sheet columns in the order listed here, whatever the local variable names say.
            Command = New OleDbCommand("INSERT INTO [Sheet1$](比較項目１,演算子,比較項目２,（手入力）,計算項目１,計算演算子,計算（代入）項目２,計算（手入力）) VALUES(?,?,?,?,?,?,?,?)", Connect)
            ' If(x, "") writes an empty string in place of Nothing, so an unset cell still gets a
            ' text value.
            Command.Parameters.AddWithValue("?", If(比較項目１１, ""))
            Command.Parameters.AddWithValue("?", If(比較項目２２, ""))
            Command.Parameters.AddWithValue("?", If(演算子２, ""))
            Command.Parameters.AddWithValue("?", If(手入力２, ""))
            Command.Parameters.AddWithValue("?", If(計算項目１, ""))
            Command.Parameters.AddWithValue("?", If(計算演算子, ""))
            Command.Parameters.AddWithValue("?", If(計算項目２, ""))
            Command.Parameters.AddWithValue("?", If(計算手入力, ""))
            ' One INSERT is run per grid row, so the sheet rows follow the grid order from row 0
            ' down.
            Command.ExecuteNonQuery()
        Next i
        Connect.Close()
        Me.Cursor = System.Windows.Forms.Cursors.Default

        ' Δ is only a placeholder. Importing the sheet without turning it back into spaces would
        ' bring Δ into the grid.
        If stflg = "1" Then
            MessageBox.Show("半角スペースのみの項目がありました。半角スペースをΔに置換えて出力しています。必ずＥｘｃｅｌにてΔを半角スペースにすべて置換して下さい。", "注意", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        Try
            ' The .xls file is started through its associated program. Any failure to start it is
            ' reported as Excel not being installed.
            Dim ps As New System.Diagnostics.Process
            ps.StartInfo.FileName = myPth
            ps.Start()
        Catch ex As Exception
            MessageBox.Show("ＭｉｃｒｏｓｏｆｔＥｘｃｅｌがインストールされていません。")
        End Try

    End Sub

    ''' <summary>
    ''' Imports a sheet made by Button5 into DataGridView1: the rows go through DataGridView2, are
    ''' checked against the lists of the CASE columns, and are added after the current row. Errors are
    ''' written to a log on the desktop instead.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' The dialog starts in the Personal folder, which is the same folder Button5 writes to.
        Dim dirpath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        Dim i As Integer
        Dim deskstop As String = System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Dim fs As String = "\"
        Dim fileName As String = "act_syslog"
        Dim fileExt As String = ".txt"
        Dim full As String = ""
        Dim kensu2 As Integer
        Dim sw1 As String = ""
        Dim sw As String = ""
        Dim sw2 As String = ""
        Dim conn As OleDbConnection
        Dim comm As OleDbCommand
        Dim dr As OleDbDataReader
        Dim combo0 As DataGridViewComboBoxColumn
        Dim strm As System.IO.StreamWriter
        Dim rowindex As Integer
        Dim dresult As DialogResult

        'データグリッドクリア
        kensu2 = DataGridView2.RowCount
        ' Removing row 0 kensu2 times empties DataGridView2, so only rows from this import are
        ' checked and copied.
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

        ' If the dialog is cancelled, nothing more happens apart from DataGridView2 having been
        ' emptied.
        If dresult = DialogResult.OK Then

            '接続を文字列で定義（ヘッダー行も１行目として読む）
            conn = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "DATA Source=" & OpenFileDialog1.FileName & ";" & _
            " Extended Properties='Excel 8.0;HDR=NO;IMEX=1'")

            ' Any failure to open the file is reported as the file being in use, and the handler
            ' stops before the log is created.
            Try
                '接続を開く
                conn.Open()
            Catch ex As Exception
                MessageBox.Show("指定ファイルが使用中です。ファイルを閉じて下さい。")
                Exit Sub
            End Try

            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            '重複時に配列番号を取得したいのと、重複チェック
            i = 0
            ' Same free-name search as in Button5: act_syslog.txt, then act_syslog1.txt and so on,
            ' on the desktop.
            full = deskstop & fs & fileName & fileExt
            Do Until sw1 = "1"
                If System.IO.File.Exists(full) Then
                    i = i + 1
                    full = deskstop & fs & fileName & i & fileExt
                Else
                    sw1 = "1"
                End If
            Loop

            ' The log is created on every run and deleted later only when no error was found.
            strm = New System.IO.StreamWriter(full)
            strm.WriteLine(System.DateTime.Now.ToString() & " 分岐処理Excel取込 パターンID：" & Patern_idTextBox.Text & " 出力項目：" & O_position_noTextBox.Text & ":" & O_item_nameTextBox.Text)
            comm = conn.CreateCommand()
            comm.CommandText = "SELECT * FROM [sheet1$]"

            ' A file with no sheet named sheet1 fails here. GoTo then skips both the row loop and
            ' the no-data check.
            Try
                dr = comm.ExecuteReader
            Catch ex As Exception
                sw = "1"
                strm.WriteLine("分岐処理インポート用Ｅｘｃｅｌファイルでは有りません。")

                GoTo CloseAll
            End Try

            i = 0

            ' i counts reader rows: 0 is the header, and each later row i goes to DataGridView2
            ' row i - 1.
            Do
                If dr.Read = False Then Exit Do

                ' On a header mismatch the loop exits with i still 0. The check below then also
                ' writes the no-data line, so the log holds both messages.
                If i = 0 Then
                    ' The header must carry the eight names Button5 writes.
                    If dr.GetValue(0).ToString() = "比較項目１" _
                     And dr.GetValue(1).ToString() = "演算子" _
                     And dr.GetValue(2).ToString() = "比較項目２" _
                     And dr.GetValue(3).ToString() = "（手入力）" _
                     And dr.GetValue(4).ToString() = "計算項目１" _
                     And dr.GetValue(5).ToString() = "計算演算子" _
                     And dr.GetValue(6).ToString() = "計算（代入）項目２" _
                     And dr.GetValue(7).ToString() = "計算（手入力）" Then
                    Else
                        sw = "1"
                        strm.WriteLine("分岐処理インポート用Ｅｘｃｅｌファイルでは有りません。ヘッダーフォーマットエラー")
                        Exit Do
                    End If
                Else
                    ' Reader row i goes to DataGridView2 row i - 1; empty or non-text cells become "".
                    DataGridView2.Rows.Add()
                    For k As Integer = 0 To 7 Step 1
                        ' GetString throws on a DBNull or non-text cell. The catch turns such a
                        ' cell into "" so the checks below see it as empty.
                        Try
                            DataGridView2.Item(k, i - 1).Value = dr.GetString(k)
                        Catch ex As Exception
                            DataGridView2.Item(k, i - 1).Value = ""
                        End Try
                    Next k
                End If

                i = i + 1
            Loop

            ' i <= 1 means the reader returned at most the header row.
            If i <= 1 Then
                strm.WriteLine("処理対象データが有りません。")
                sw = "1"
            Else

                ' kensu2 now holds the number of data rows to check and copy.
                kensu2 = DataGridView2.RowCount

                ' Sheet columns 0 to 7 are grid columns 2 to 9, as Button5 writes them. Listed
                ' values must match an entry of the grid's combo columns exactly; the other rules
                ' are applied by Button2 on save.
                For i = 0 To kensu2 - 1 Step 1

                    ' Each error only writes a line and sets sw. Every row is still checked, so
                    ' the log lists all errors at once, numbered from 1 for the first data row.
                    If DataGridView2.Item(0, i).Value <> "" Then
                        combo0 = DataGridView1.Columns(2)
                        If combo0.Items.Contains(DataGridView2.Item(0, i).Value) = False Then
                            strm.WriteLine("比較項目１の項目フォーマットエラー（" & i + 1 & "行目）です。")
                            sw = "1"
                        End If
                    Else
                        strm.WriteLine("比較項目１の必須エラー（" & i + 1 & "行目）です。")
                        sw = "1"
                    End If

                    If DataGridView2.Item(1, i).Value <> "" Then
                        combo0 = DataGridView1.Columns(3)
                        If combo0.Items.Contains(DataGridView2.Item(1, i).Value) = False Then
                            strm.WriteLine("演算子の項目フォーマットエラー（" & i + 1 & "行目）です。")
                            sw = "1"
                        End If
                    Else
                        strm.WriteLine("演算子の必須エラー（" & i + 1 & "行目）です。")
                        sw = "1"
                    End If

                    ' 比較項目２ and （手入力） must have exactly one value. Both set gives the 両設定 error
                    ' and both empty gives the 両未設定 error.
                    If DataGridView2.Item(2, i).Value <> "" Then
                        combo0 = DataGridView1.Columns(4)
                        If combo0.Items.Contains(DataGridView2.Item(2, i).Value) = False Then
                            strm.WriteLine("比較項目２の項目フォーマットエラー（" & i + 1 & "行目）です。")
                            sw = "1"
                        Else
                            ' （手入力） is only checked when 比較項目２ is in the list; an unlisted 比較項目２
                            ' gets just the format error.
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

                    ' 計算項目１ may stay empty (with ＝ or Ｃ＋); Button2 decides when it is needed.
                    If DataGridView2.Item(4, i).Value <> "" Then
                        combo0 = DataGridView1.Columns(6)
                        If combo0.Items.Contains(DataGridView2.Item(4, i).Value) = False Then
                            strm.WriteLine("計算項目１の項目フォーマットエラー（" & i + 1 & "行目）です。")
                            sw = "1"
                        End If
                    End If

                    ' 計算演算子 is required, while 計算項目１ above may stay empty.
                    If DataGridView2.Item(5, i).Value <> "" Then
                        combo0 = DataGridView1.Columns(7)
                        If combo0.Items.Contains(DataGridView2.Item(5, i).Value) = False Then
                            strm.WriteLine("計算演算子の項目フォーマットエラー（" & i + 1 & "行目）です。")
                            sw = "1"
                        End If
                    Else
                        strm.WriteLine("計算演算子の必須エラー（" & i + 1 & "行目）です。")
                        sw = "1"
                    End If

                    ' Same exactly-one rule for 計算（代入）項目２ and 計算（手入力）.
                    If DataGridView2.Item(6, i).Value <> "" Then
                        combo0 = DataGridView1.Columns(8)
                        If combo0.Items.Contains(DataGridView2.Item(6, i).Value) = False Then
                            strm.WriteLine("計算（代入）項目２の項目フォーマットエラー（" & i + 1 & "行目）です。")
                            sw = "1"
                        Else
                            If DataGridView2.Item(7, i).Value <> "" Then
                                strm.WriteLine("計算（手入力）と計算（代入）項目２の両設定エラー（" & i + 1 & "行目）です。")
                                sw = "1"
                            End If
                        End If
                    Else
                        If DataGridView2.Item(7, i).Value = "" Then
                            strm.WriteLine("計算（手入力）と計算（代入）項目２の両未設定エラー（" & i + 1 & "行目）です。")
                            sw = "1"
                        End If
                    End If
                Next i
            End If

' Reached by falling through and by the GoTo, so the connection and the log are closed on every
' path once the log exists.
CloseAll:
            '接続を閉じる
            conn.Close()
            strm.Close()

            ' sw2 is "1" when row 0 has no 比較項目１ yet, e.g. the blank row added by Load.
            If IsDBNull(DataGridView1.Item(2, 0).Value) = True Then
                sw2 = "1"
            Else
                If DataGridView1.Item(2, 0).Value = "" Then
                    sw2 = "1"
                End If
            End If

            'エラーが無かったらデータグリッドにデータセット、有った場合LOGを残す
            Select Case sw
                ' sw is still "" only when the read and every row check passed.
                Case ""
                    Dim y As Integer
                    ' With no errors the log is deleted, leaving no file on the desktop.
                    System.IO.File.Delete(full)
                    rowindex = DataGridView1.CurrentCell.RowIndex
                    y = 0
                    ' An empty row 0 with the cursor on it takes the first imported row; the
                    ' others are inserted after the current row.
                    For i = 0 To kensu2 - 1 Step 1

                        '処理項目が空白の時に行追加しないように
                        If (i = 0) And (rowindex = 0) And (sw2 = "1") Then
                            y = 0
                        Else
                            ' With sw2 = "1" but the cursor below row 0, rows are still inserted
                            ' from row 1 on; e.g. two rows with rowindex 2 go in at rows 1 and 2.
                            If sw2 = "1" Then
                                y = y + 1
                            Else
                                ' Otherwise the rows follow the current row in order; e.g.
                                ' rowindex 3 with two rows inserts at rows 4 and 5.
                                y = rowindex + i + 1
                            End If
                            DataGridView1.Rows.Insert(y)
                        End If
                        ' Each imported row gets the CASE label in column 0, the value Button4
                        ' checks for in row 0.
                        DataGridView1.Item(0, y).Value = "分岐処理（ＣＡＳＥ）"
                        DataGridView1.Item(2, y).Value = DataGridView2.Item(0, i).Value
                        DataGridView1.Item(3, y).Value = DataGridView2.Item(1, i).Value
                        DataGridView1.Item(4, y).Value = DataGridView2.Item(2, i).Value
                        DataGridView1.Item(5, y).Value = DataGridView2.Item(3, i).Value
                        DataGridView1.Item(6, y).Value = DataGridView2.Item(4, i).Value
                        DataGridView1.Item(7, y).Value = DataGridView2.Item(5, i).Value
                        DataGridView1.Item(8, y).Value = DataGridView2.Item(6, i).Value
                        DataGridView1.Item(9, y).Value = DataGridView2.Item(7, i).Value

                    Next i
                    ' Column 0 stays read-only, so the labels set here cannot be edited.
                    DataGridView1.Columns(0).ReadOnly = True

                    '最上段行に表示
                    DataGridView1.FirstDisplayedScrollingColumnIndex = 0
                    MessageBox.Show("Ｅｘｃｅｌファイルの取込が完了しました。")
                Case Else
                    ' With any error the grid is left untouched and the log stays on the desktop
                    ' for review.
                    MessageBox.Show("Ｅｘｃｅｌファイルにエラーが有ります。デスクトップのＬＯＧファイルをご確認下さい。")
            End Select
            ' The cursor is reset on both branches, but only after the dialog returned OK.
            Me.Cursor = System.Windows.Forms.Cursors.Default

        End If
    End Sub

End Class
