Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes the current row after confirmation, but never lets the grid drop below one row.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim i As Integer
        Dim r As Integer
        Dim z As Integer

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
                    ' When the deleted row was the last one, column 10 of the row that is now last
                    ' is set to False.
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
    ''' Inserts a blank row below the current one, but only when the first cell holds the CASE
    ''' heading.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim r As Integer
        Dim i As Integer
        r = DataGridView1.CurrentCell.ColumnIndex
        i = DataGridView1.CurrentCell.RowIndex
        If DataGridView1.Item(0, 0).Value = "分岐処理（ＣＡＳＥ）" Then
            DataGridView1.Rows.Insert((i + 1))
            ' The new row takes its column 0 value from the row above, and column 0 is then locked
            ' against editing.
            DataGridView1.Item(0, i + 1).Value = DataGridView1.Item(0, i).Value
            DataGridView1.Columns(0).ReadOnly = True
            DataGridView1.FirstDisplayedScrollingColumnIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Exports every grid row into a fresh copy of the template in Documents and opens it.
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
        Dim tmplpth As String = myPath & "\分岐処理.xls"
        Dim ds_pth As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim ds_sls As String = "\"
        Dim ds_flnm As String = "分岐処理"
        Dim ds_fkm As String = ".xls"
        Dim lstrow As Integer = DataGridView1.RowCount
        Dim Flg As String = ""
        Dim stflg As String = ""

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        i = 0
        myPth = ds_pth + ds_sls + ds_flnm + ds_fkm
        ' Finds the first free name, for example 分岐処理.xls, then 分岐処理1.xls, then 分岐処理2.xls. An
        ' existing file is never overwritten.
        Do Until Flg = "1"
            If System.IO.File.Exists(myPth) Then
                i += 1
                myPth = ds_pth + ds_sls + ds_flnm + CStr(i) + ds_fkm
            Else
                Flg = "1"
            End If
        Loop
        ' The rows are inserted into this copy, so the template next to the executable stays
        ' unchanged.
        FileCopy(tmplpth, myPth)

        '接続に必要な情報を設定
        Connect = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "DATA Source=" & myPth & "; Extended Properties=Excel 8.0;")
        Connect.Open()

        '全行レコードを開く
        For i = 0 To (lstrow - 1)
            spc = ""
            If DataGridView1.Item(2, i).Value <> "" Then
                lgth = DataGridView1.Item(2, i).Value.length
            Else
                lgth = 0
            End If

            For j = 0 To lgth - 1
                spc += " "
            Next j
            ' A cell counts as blank-filled only when every character is a half-width space. For
            ' example, "   " becomes "ΔΔΔ", while " a " is written unchanged. The same check
            ' repeats for grid columns 2 to 9.
            If (DataGridView1.Item(2, i).Value = spc) And (spc.Length > 0) Then
                比較項目１１ = DataGridView1.Item(2, i).Value.replace(" ", "Δ")
                ' This flag is kept across all rows, so the warning below appears once per export.
                stflg = "1"
            Else
                比較項目１１ = DataGridView1.Item(2, i).Value
            End If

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

            ' OLE DB binds "?" by position, so the AddWithValue calls must follow the column list
            ' order. Grid columns 3 and 4 are added in the order 比較項目２２ then 演算子２.
            Command = New OleDbCommand("INSERT INTO [Sheet1$](比較項目１,演算子,比較項目２,（手入力）,計算項目１,計算演算子,計算（代入）項目２,計算（手入力）) VALUES(?,?,?,?,?,?,?,?)", Connect)
            ' A cell that is Nothing is written as an empty string.
            Command.Parameters.AddWithValue("?", If(比較項目１１, ""))
            Command.Parameters.AddWithValue("?", If(比較項目２２, ""))
            Command.Parameters.AddWithValue("?", If(演算子２, ""))
            Command.Parameters.AddWithValue("?", If(手入力２, ""))
            Command.Parameters.AddWithValue("?", If(計算項目１, ""))
            Command.Parameters.AddWithValue("?", If(計算演算子, ""))
            Command.Parameters.AddWithValue("?", If(計算項目２, ""))
            Command.Parameters.AddWithValue("?", If(計算手入力, ""))
            Command.ExecuteNonQuery()
        Next i
        ' Jet keeps the workbook open while the connection is open, so the connection is closed
        ' before the file is launched below.
        Connect.Close()
        Me.Cursor = System.Windows.Forms.Cursors.Default

        ' The export is already finished at this point. The message only asks the user to turn Δ
        ' back into spaces in Excel.
        If stflg = "1" Then
            MessageBox.Show("半角スペースのみの項目がありました。半角スペースをΔに置換えて出力しています。必ずＥｘｃｅｌにてΔを半角スペースにすべて置換して下さい。", "注意", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        ' The file opens through the shell's .xls association. Any failure here is reported as
        ' Excel not being installed.
        Try
            Dim ps As New System.Diagnostics.Process
            ps.StartInfo.FileName = myPth
            ps.Start()
        Catch ex As Exception
            MessageBox.Show("ＭｉｃｒｏｓｏｆｔＥｘｃｅｌがインストールされていません。")
        End Try

    End Sub

End Class
