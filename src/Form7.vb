''' <summary>
''' Lists every saved conversion pattern in a grid bound to patern_tbl through a binding source
''' sorted by ID, and acts on the clicked row through four button columns: copy to a new ID, reopen
''' the wizard in edit mode, delete, or start a conversion in Form6. Copy and delete go through each
''' pattern table in the same way: the adapter fills the shared ActconvertDataSet table, ptncopy or
''' ptndel adds or marks rows in memory, and Update writes them back. Closing the list, by its
''' button or otherwise, closes Form5 and shows it again.
''' </summary>
Public Class Form7


    ''' <summary>
    ''' Brings Form5 back when the list closes.
    ''' </summary>
    Private Sub Form7_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        '表示建を閉じる
        Form5.Close()

        'メインフォームの表示
        Form5.Show()

        'メインフォームをアクティブ化
        Form5.Activate()

    End Sub


    ''' <summary>
    ''' Loads the patterns sorted by ID, with the pattern explanation as the tooltip of the ID and
    ''' name cells.
    ''' </summary>
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim rowcount As Integer

        Dim i As Integer

        'patern_tblの読み込みbindingの実行
        Patern_tblTableAdapter.Fill(Me.ActconvertDataSet.patern_tbl)

        'bindingソートの実行
        Patern_tblBindingSource.Sort = "patern_id ASC"

        '読み込んだデータの行数
        rowcount = DataGridView1.RowCount

        'データ行数分の処理
        For i = 0 To rowcount - 1

            'ツールチップテキストに説明をコピー（説明がNullの場合は空白）
            DataGridView1.Item(0, i).ToolTipText = Convert.ToString(DataGridView1.Item(9, i).Value)

            DataGridView1.Item(1, i).ToolTipText = Convert.ToString(DataGridView1.Item(9, i).Value)

        Next i

        '表示窓フォームをアクティブ化
        Me.Activate()

    End Sub


    ''' <summary>
    ''' Closing raises Form7_FormClosing, which brings Form5 back.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        '自分を閉じる
        Me.Close()

    End Sub


    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

        Dim colupos As Integer
        Dim rowupos As Integer

        Dim ptrn_id As String
        Dim new_id As String

        Dim reselt As DialogResult

        ' With no rows there is no current cell to read, so the click is ignored.
        If DataGridView1.RowCount <> 0 Then

            'クリックされたセルのある行がカレント行に成る
            'クリックされたセルのある列を取得
            colupos = DataGridView1.CurrentCell.ColumnIndex

            'クリックされたセルのある行を取得
            rowupos = DataGridView1.CurrentCell.RowIndex

            '該当パターンのID
            ptrn_id = Trim(DataGridView1(0, rowupos).Value)

            ' Column indexes follow the designer column order: 0 is patern_id, 9 is the hidden
            ' patern_exp, and 13 to 16 are the button columns.
            Select Case colupos

                Case 13
                    'Copy登録 コピー先のパターンＩＤを入力
                    new_id = Trim(InputBox("パターンＩＤ：" & ptrn_id & "をコピー登録します。新しいパターンＩＤを入力してください", "Copy登録"))

                    ' Trim turns a spaces-only entry into "", and InputBox returns "" when
                    ' cancelled, so both are refused here.
                    If new_id = "" Then
                        MessageBox.Show("パターンＩＤは、必須入力です")
                        Exit Sub
                    End If

                    ' 指定のパターンＩＤが存在するかを確認
                    If Patern_tblBindingSource.Find("patern_id", new_id) >= 0 Then
                        ' Find searches the rows the binding source holds: all of patern_tbl as
                        ' loaded, plus copies added since.
                        MessageBox.Show("このパターンＩＤは、既に登録されています")
                        Exit Sub
                    End If

                    'パターンの各テーブルを新しいパターンＩＤでコピー登録
                    Call ptncopy(ActconvertDataSet.patern_tbl, ptrn_id, new_id)
                    ' patern_tbl already holds every pattern from Form7_Load, so it needs no
                    ' FillBy; the added copy also appears in the list through the binding source.
                    Patern_tblTableAdapter.Update(ActconvertDataSet.patern_tbl)

                    ' Each child table is refilled with only the source pattern's rows, so ptncopy
                    ' duplicates just those and Update inserts only the new copies.
                    Icnv_tblTableAdapter.FillBy(ActconvertDataSet.icnv_tbl, ptrn_id)
                    Call ptncopy(ActconvertDataSet.icnv_tbl, ptrn_id, new_id)
                    Icnv_tblTableAdapter.Update(ActconvertDataSet.icnv_tbl)

                    Ocnv_tblTableAdapter.FillBy(ActconvertDataSet.ocnv_tbl, ptrn_id)
                    Call ptncopy(ActconvertDataSet.ocnv_tbl, ptrn_id, new_id)
                    Ocnv_tblTableAdapter.Update(ActconvertDataSet.ocnv_tbl)

                    Ocnv_cva_tblTableAdapter.FillBy(ActconvertDataSet.ocnv_cva_tbl, ptrn_id)
                    Call ptncopy(ActconvertDataSet.ocnv_cva_tbl, ptrn_id, new_id)
                    Ocnv_cva_tblTableAdapter.Update(ActconvertDataSet.ocnv_cva_tbl)

                    Ocnv_cva_edt_tblTableAdapter.FillBy(ActconvertDataSet.ocnv_cva_edt_tbl, ptrn_id)
                    Call ptncopy(ActconvertDataSet.ocnv_cva_edt_tbl, ptrn_id, new_id)
                    Ocnv_cva_edt_tblTableAdapter.Update(ActconvertDataSet.ocnv_cva_edt_tbl)

                    ' pshd_tbl is filled whole rather than by pattern, so only ptncopy's own
                    ' patern_id test limits the copy to the source pattern's rows.
                    Pshd_tblTableAdapter.Fill(ActconvertDataSet.pshd_tbl)
                    Call ptncopy(ActconvertDataSet.pshd_tbl, ptrn_id, new_id)
                    Pshd_tblTableAdapter.Update(ActconvertDataSet.pshd_tbl)

                    Jdl_tblTableAdapter.FillBy(ActconvertDataSet.jdl_tbl, ptrn_id)
                    Call ptncopy(ActconvertDataSet.jdl_tbl, ptrn_id, new_id)
                    Jdl_tblTableAdapter.Update(ActconvertDataSet.jdl_tbl)

                    Ocnv_cal_tbl2TableAdapter.FillBy(ActconvertDataSet.ocnv_cal_tbl2, ptrn_id)
                    Call ptncopy(ActconvertDataSet.ocnv_cal_tbl2, ptrn_id, new_id)
                    Ocnv_cal_tbl2TableAdapter.Update(ActconvertDataSet.ocnv_cal_tbl2)

                    MessageBox.Show("パターンＩＤ：" & new_id & "にコピー登録されました")

                ' Edit mode: with CheckBox1 checked, Form3 loads the saved output items and its
                ' Button3 updates the patern_tbl row instead of adding one.
                Case 14
                    'パターン訂正 ウィザードを訂正モードで起動
                    Form5.Patern_idTextBox.Text = ptrn_id

                    Form5.CheckBox1.Checked = True

                    ' Form2 is shown directly, so the ID checks in Form5's Button1 are not run on
                    ' this path.
                    Form2.Show()

                Case 15
                    '削除確認メッセージ表示
                    ' YESを押すと削除を実行
                    reselt = MessageBox.Show("パターンＩＤ：" & ptrn_id & "のパターンデータを削除します。よろしいですか？", "削除確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
                    ' Only OK deletes; Cancel or closing the box leaves every table unchanged.
                    If reselt = Windows.Forms.DialogResult.OK Then

                        'パターンの各テーブルから該当パターンの行を削除
                        Icnv_tblTableAdapter.FillBy(ActconvertDataSet.icnv_tbl, ptrn_id)
                        ' The child tables are cleared one by one, each refilled by pattern and
                        ' written back before the next.
                        Call ptndel(ActconvertDataSet.icnv_tbl, ptrn_id)
                        Icnv_tblTableAdapter.Update(ActconvertDataSet.icnv_tbl)

                        Ocnv_tblTableAdapter.FillBy(ActconvertDataSet.ocnv_tbl, ptrn_id)
                        Call ptndel(ActconvertDataSet.ocnv_tbl, ptrn_id)
                        Ocnv_tblTableAdapter.Update(ActconvertDataSet.ocnv_tbl)

                        Ocnv_cva_tblTableAdapter.FillBy(ActconvertDataSet.ocnv_cva_tbl, ptrn_id)
                        Call ptndel(ActconvertDataSet.ocnv_cva_tbl, ptrn_id)
                        Ocnv_cva_tblTableAdapter.Update(ActconvertDataSet.ocnv_cva_tbl)

                        Ocnv_cva_edt_tblTableAdapter.FillBy(ActconvertDataSet.ocnv_cva_edt_tbl, ptrn_id)
                        Call ptndel(ActconvertDataSet.ocnv_cva_edt_tbl, ptrn_id)
                        Ocnv_cva_edt_tblTableAdapter.Update(ActconvertDataSet.ocnv_cva_edt_tbl)

                        ' As in the copy, pshd_tbl is filled whole and ptndel picks the pattern's
                        ' rows by its own test.
                        Pshd_tblTableAdapter.Fill(ActconvertDataSet.pshd_tbl)
                        Call ptndel(ActconvertDataSet.pshd_tbl, ptrn_id)
                        Pshd_tblTableAdapter.Update(ActconvertDataSet.pshd_tbl)

                        Jdl_tblTableAdapter.FillBy(ActconvertDataSet.jdl_tbl, ptrn_id)
                        Call ptndel(ActconvertDataSet.jdl_tbl, ptrn_id)
                        Jdl_tblTableAdapter.Update(ActconvertDataSet.jdl_tbl)

                        Ocnv_cal_tbl2TableAdapter.FillBy(ActconvertDataSet.ocnv_cal_tbl2, ptrn_id)
                        Call ptndel(ActconvertDataSet.ocnv_cal_tbl2, ptrn_id)
                        Ocnv_cal_tbl2TableAdapter.Update(ActconvertDataSet.ocnv_cal_tbl2)

                        ' The pattern row goes last, which also takes it out of the list.
                        Call ptndel(ActconvertDataSet.patern_tbl, ptrn_id)
                        Patern_tblTableAdapter.Update(ActconvertDataSet.patern_tbl)

                        MessageBox.Show("パターンデータが削除されました")
                    End If

                ' A new Form6 is created on each click, so several conversions can be open at
                ' once; as an owned form it stays above this list and is minimized with it.
                Case 16
                    'プログラム起動 コンバート処理実行
                    Dim formCV As New Form6

                    '変換するパターンＩＤを渡す
                    formCV.Patern_idTextBox.Text = ptrn_id

                    'フォームをオーナーフォームに追加する
                    Me.AddOwnedForm(formCV)

                    'フォームを表示する
                    formCV.Show()

            End Select

        End If

    End Sub


    ''' <summary>
    ''' Adds a copy of each row of the pattern old_id in tbl under the pattern new_id.
    ''' </summary>
    Private Sub ptncopy(ByVal tbl As DataTable, ByVal old_id As String, ByVal new_id As String)

        Dim newrow As DataRow

        ' Select() takes a snapshot of the rows, so the added copies are not visited again.
        For Each row As DataRow In tbl.Select()
            ' The stored ID is trimmed before comparing, so a value padded with trailing spaces,
            ' e.g. "P01       ", still matches the trimmed "P01" passed in from the click.
            If Trim(row("patern_id")) = old_id Then
                newrow = tbl.NewRow()
                ' ItemArray copies every column value; only patern_id is then changed, so the copy
                ' differs from its source in that column alone.
                newrow.ItemArray = row.ItemArray
                newrow("patern_id") = new_id
                tbl.Rows.Add(newrow)
            End If
        Next

    End Sub


    ''' <summary>
    ''' Marks each row of the pattern ptrn_id in tbl as deleted.
    ''' </summary>
    Private Sub ptndel(ByVal tbl As DataTable, ByVal ptrn_id As String)

        ' Select() gives a snapshot array, so rows can be deleted during the loop; a row loaded by
        ' Fill is only marked deleted, and the adapter's Update then sends the delete to the
        ' database.
        For Each row As DataRow In tbl.Select()
            If Trim(row("patern_id")) = ptrn_id Then
                row.Delete()
            End If
        Next

    End Sub


End Class
