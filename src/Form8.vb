''' <summary>
''' Shows the kick_tbl rows for the pattern selected in Form9's grid and can run a script with that
''' pattern's id. Load reads that grid's current row, so it must have a current cell before this
''' form opens. Button2 starts Process1, and its Exited handler shows a message and closes the form.
''' </summary>
Public Class Form8

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Kick_tblTableAdapter.Fill(Me.ActconvertDataSet.kick_tbl)
        ' Column 0 of this row holds the pattern id, and column 9 supplies the tooltip text below.
        Dim irow As Integer = Form9.Patern_tblDataGridView.CurrentCell.RowIndex
        Patern_idTextBox.Text = Form9.Patern_tblDataGridView.Item(0, irow).Value
        Patern_nameTextBox.Text = Form9.Patern_tblDataGridView.Item(1, irow).Value
        Dim sfilter As String = Form9.Patern_tblDataGridView.Item(0, irow).Value
        ' Single quotes are doubled so the id stays one filter literal, e.g. O'K becomes patern_id
        ' = 'O''K'.
        Kick_tblBindingSource.Filter = "patern_id = '" & Replace(sfilter, "'", "''") & "'"
        'tooltip表示部分追加

        Dim toolTip1 As New ToolTip()
        toolTip1.AutoPopDelay = 5000 '表示時間
        toolTip1.InitialDelay = 1000 '初期表示時間
        toolTip1.ReshowDelay = 500   'ToolTipを表示するときILが移動する時間
        toolTip1.ShowAlways = True   'フォームがアクティブでないときもToolTipを常に表示する
        toolTip1.BackColor = Color.LemonChiffon 'バックカラー
        toolTip1.SetToolTip(Me.Patern_idTextBox, "パターン説明：" & Form9.Patern_tblDataGridView.Item(9, irow).Value)
        toolTip1.SetToolTip(Me.Patern_nameTextBox, "パターン説明：" & Form9.Patern_tblDataGridView.Item(9, irow).Value)
        'tooltip表示部分追加ここまで

        Me.Activate()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Process1_Exited(ByVal sender As Object, ByVal e As System.EventArgs) Handles Process1.Exited
        MessageBox.Show("ディスクトップ上に即時実行ショートカットが作成されました")
        Me.Close()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim j As Integer = Form9.Patern_tblDataGridView.CurrentCell.ColumnIndex
        Dim i As Integer = Form9.Patern_tblDataGridView.CurrentCell.RowIndex
        'アプリケーションのパスを取得
        Dim dir As String = Application.StartupPath
        ' An empty filtered grid means this pattern has no kick rows, so nothing is run.
        If Me.Kick_tblDataGridView.RowCount > 0 Then
            Process1.StartInfo.FileName = dir & "\icmake.vbs"
            ' Spaces become "<>" only after FileName is set, so the script path keeps its real
            ' spaces while the passed path stays one argument.
            dir = dir.Replace(" ", "<>")
            Process1.StartInfo.Arguments = Trim(Form9.Patern_tblDataGridView.Item(0, i).Value) & " " & dir
            'Permit process exits statement.
            Process1.EnableRaisingEvents = True
            Process1.Start()
        Else
            MessageBox.Show("ファイル登録がされていません")
            Button1.Focus()
            Exit Sub
        End If

    End Sub

End Class
