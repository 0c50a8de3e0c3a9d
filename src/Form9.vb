''' <summary>
''' Shows the pattern table in a grid and gives each row tooltips with its description and whether
''' input and output file names are registered in kick_tbl. On load it fills and sorts the patterns,
''' then queries kick_tbl once per pattern to build the tooltips for action columns 13 to 16. A
''' click in one of those columns opens a registration form, deletes the pattern's kick_tbl row, or
''' opens a scheduler or shortcut form owned by this one. Load disables main.ToolStripMenuItem1 and
''' closing enables it again, so that menu item is off only while this form is open.
''' </summary>
Public Class Form9


    ''' <summary>
    ''' Form5 is reached through its default instance, so after Close the Show call displays a newly
    ''' created instance rather than the closed one.
    ''' </summary>
    Private Sub Form9_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        '表示建を閉じる
        Form5.Close()

        'メインフォームの表示
        Form5.Show()

        'メインの機能メニュー[環境設定]の設定
        main.ToolStripMenuItem1.Enabled = True

        'メインフォームをアクティブ化
        Form5.Activate()

    End Sub


    ''' <summary>
    ''' The sort is set on the binding source before the grid rows are read, so row index i follows
    ''' ascending patern_id order.
    ''' </summary>
    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' rowcount is reused inside the loop to hold the kick_tbl count; a VB For evaluates its
        ' upper bound once, so this does not change how many pattern rows are visited.
        Dim rowcount As Integer

        Dim i As Integer

        Dim ptrn_id As String

        'patern_tblの読み込みbindingの実行
        Patern_tblTableAdapter.Fill(Me.ActconvertDataSet.patern_tbl)

        'bindingソートの実行
        Patern_tblBindingSource.Sort = "patern_id ASC"

        '読み込んだデータの行数
        rowcount = Patern_tblDataGridView.RowCount

        'データ行数分の処理
        For i = 0 To rowcount - 1

            'ツールチップテキストに説明をコピー
            ' A pattern without a description (NULL) gets an empty tooltip.
            Patern_tblDataGridView.Item(0, i).ToolTipText = "" & Patern_tblDataGridView.Item(9, i).Value

            ' Column 9 holds the description, and both column 0 and column 1 show it on hover.
            Patern_tblDataGridView.Item(1, i).ToolTipText = "" & Patern_tblDataGridView.Item(9, i).Value

            '入力パターン名と出力パターン名の登録が出来てるかをチェックする

            '該当パターンのID
            ptrn_id = Patern_tblDataGridView.Item(0, i).Value

            'ptrn_idを検索キーに該当パターンの入力ファイル名と出力ファイル名の登録があるか確認
            Kick_tblTableAdapter.FillBy(Me.ActconvertDataSet.kick_tbl, ptrn_id)

            '該当パターンのファイル名登録の件数 =0 なら未登録/0より大なら登録有り
            rowcount = Kick_tblDataGridView.RowCount

            Dim inpfile As String
            Dim outfile As String
            Dim wclt As String
            Dim spa() As String = {" "}

            Dim cl() As Char = {"\"}

            ' FillBy has just reloaded kick_tbl with only this pattern's rows, so a count above
            ' zero means file names are registered; only row 0 is read.
            If rowcount > 0 Then

                '取り敢えず入力ファイルと出力ファイルは一つという前提が有る
                spa = Kick_tblDataGridView.Item(1, 0).Value.Split(cl)

                'キックツールチップテキスト
                wclt = "ファイル名登録済"
                inpfile = "入力ファイル：" + spa(spa.Length - 1)

                ' Column 2 holds the output path, reduced to its file name the same way as the
                ' input.
                spa = Kick_tblDataGridView.Item(2, 0).Value.Split(cl)
                outfile = "出力ファイル：" + spa(spa.Length - 1)

                'ファイル名登録/イベントのツールチップ
                Patern_tblDataGridView.Item(13, i).ToolTipText = wclt + vbCrLf + inpfile + vbCrLf + outfile

                'ファイル名登録削除のツールチップ
                Patern_tblDataGridView.Item(14, i).ToolTipText = wclt + vbCrLf + inpfile + vbCrLf + outfile

                'JOB登録のツールチップ
                Patern_tblDataGridView.Item(15, i).ToolTipText = wclt + vbCrLf + inpfile + vbCrLf + outfile

                'ショートカットのツールチップ
                Patern_tblDataGridView.Item(16, i).ToolTipText = wclt + vbCrLf + inpfile + vbCrLf + outfile

            Else

                ' This text is the same one the delete handler writes back, so both paths mark a
                ' pattern as unregistered identically.
                wclt = "ファイル名未登録"
                'ファイル名登録/イベントのツールチップ
                Patern_tblDataGridView.Item(13, i).ToolTipText = wclt

                'ファイル名登録削除のツールチップ
                Patern_tblDataGridView.Item(14, i).ToolTipText = wclt

                'JOB登録のツールチップ
                Patern_tblDataGridView.Item(15, i).ToolTipText = wclt

                'ショートカットのツールチップ
                Patern_tblDataGridView.Item(16, i).ToolTipText = wclt

            End If

        Next i

        'メインの機能メニュー[環境設定]の設定
        main.ToolStripMenuItem1.Enabled = False

        '表示窓フォームをアクティブ化
        Me.Activate()


    End Sub


    ''' <summary>
    ''' Closing runs Form9_FormClosing, which restores the menu item and Form5.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        '自分を閉じる
        Me.Close()

    End Sub


    Private Sub Patern_tblDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Patern_tblDataGridView.CellContentClick

        Dim colupos As Integer
        Dim rowupos As Integer

        Dim colfind As Integer

        Dim placeToInsert As actconvertDataSet.kick_tblRow

        Dim reselt As DialogResult

        ' The cell is taken from CurrentCell rather than from e, relying on the click having made
        ' it current; clicks outside columns 13 to 16 fall through the Select unchanged.
        If Patern_tblDataGridView.RowCount <> 0 Then

            'クリックされたセルのある行がカレント行に成る
            'クリックされたセルのある列を取得
            colupos = Patern_tblDataGridView.CurrentCell.ColumnIndex

            'クリックされたセルのある行を取得
            rowupos = Patern_tblDataGridView.CurrentCell.RowIndex

            Select Case colupos

                ' A new Form10 is created on each click and owned by this form, so it closes with
                ' it and several can be open at once.
                Case 13

                    'プログラム起動 入出力ファイルのファイル名登録
                    Dim formerMain As New Form10

                    'フォームをオーナーフォームに追加する
                    Me.AddOwnedForm(formerMain)

                    'フォームを表示する
                    formerMain.Show()


                ' The full table is reloaded here, replacing any per-pattern FillBy result from
                ' Load, so Find searches every registered pattern.
                Case 14

                    '入出力ファイルの登録削除実行
                    ' キック情報の再読み込み
                    Kick_tblTableAdapter.Fill(Me.ActconvertDataSet.kick_tbl)

                    ' 指定のパターンＩＤが存在するかを確認
                    colfind = Kick_tblBindingSource.Find("patern_id", Patern_tblDataGridView(0, rowupos).Value)

                    ' Find returns -1 when no row has this patern_id.
                    If (colfind >= 0) Then

                        '削除確認メッセージ表示
                        ' YESを押すと削除を実行
                        reselt = MessageBox.Show("パターンＩＤ：" & Patern_tblDataGridView(0, rowupos).Value & "の入出力ファイルデータを削除します。よろしいですか？", "削除確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
                        If reselt = Windows.Forms.DialogResult.OK Then

                            ' FindBypatern_id is the typed lookup by kick_tbl's primary key, so at
                            ' most one row is removed; Delete only marks the row and Update sends
                            ' the deletion to the database.
                            placeToInsert = ActconvertDataSet.kick_tbl.FindBypatern_id(CType(Patern_tblDataGridView(0, rowupos).Value, String))

                            placeToInsert.Delete()

                            Kick_tblTableAdapter.Update(ActconvertDataSet.kick_tbl)
                            MessageBox.Show("入出力ファイルデータが削除されました")
                            ' All four action columns are reset without reloading the grid,
                            ' matching what Load shows for a pattern with no registration.
                            Patern_tblDataGridView.Item(13, rowupos).ToolTipText = "ファイル名未登録"
                            Patern_tblDataGridView.Item(14, rowupos).ToolTipText = "ファイル名未登録"
                            Patern_tblDataGridView.Item(15, rowupos).ToolTipText = "ファイル名未登録"
                            Patern_tblDataGridView.Item(16, rowupos).ToolTipText = "ファイル名未登録"
                        End If

                    Else

                        MessageBox.Show("データ登録されていません")

                    End If


                ' The check is a substring match on the full OS name; any name containing neither
                ' Windows XP Professional nor Windows Vista gets the unsupported message instead
                ' of Form11.
                Case 15
                    '環境確認

                    Dim strOSName As String = ""

                    ' OS名を取得する
                    strOSName = My.Computer.Info.OSFullName

                    ' 実行OS=WindowsXP or 実行OS=WindowsVista
                    If strOSName.Contains("Windows XP Professional") = False And _
                       strOSName.Contains("Windows Vista") = False Then

                        MessageBox.Show("ご使用のWINDOWS環境では、スケジューラ登録はサポートされていません。")

                    Else

                        'プログラム起動 taskscheddulerへの登録
                        Dim formTASK As New Form11

                        'フォームをオーナーフォームに追加する
                        Me.AddOwnedForm(formTASK)

                        'フォームを表示する
                        formTASK.Show()

                    End If

                ' Form8 is opened the same way as Form10, as a new owned form on each click.
                Case 16
                    'プログラム起動 ショートカット作成

                    'ショートカット登録
                    Dim formSC As New Form8

                    'フォームをオーナーフォームに追加する
                    Me.AddOwnedForm(formSC)

                    'フォームを表示する
                    formSC.Show()
            End Select

        End If

    End Sub


End Class
