' Lets the user attach an input file and an output file to the pattern row currently selected in
' Form9's grid, and stores both paths in kick_tbl. Load copies the pattern's id and name from that
' row. Button1 and Button2 put the chosen paths into Label9 and Label11, whose placeholder text
' means "nothing chosen". Button3 replaces any kick_tbl row for the pattern with a new one and
' writes it to the database. It then puts a tooltip naming both files on four cells of Form9's row
' and closes the form.
Option Strict Off
Public Class Form10
	'-----------------------------------------------------------
	'パラメータ選択します。
	'-----------------------------------------------------------
	Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim row_cnt As Integer

		'テキストボックスへデータをセットする
		row_cnt = Form9.Patern_tblDataGridView.CurrentCell.RowIndex
		Me.Patern_idTextBox.Text = Form9.Patern_tblDataGridView.Item(0, row_cnt).Value
		Me.Patern_nameTextBox.Text = Form9.Patern_tblDataGridView.Item(1, row_cnt).Value

		'kick_tblから読み込み
		Kick_tblTableAdapter.Fill(ActconvertDataSet.kick_tbl)

		'ToolTipを作成する
        Dim toolTip1 As New ToolTip()
        'ToolTipの設定を行う
        toolTip1.AutoPopDelay = 5000
        ' Times are in milliseconds: the tip shows after 1 s, stays 5 s, and takes 0.5 s to
        ' reappear when moving between the two boxes.
        toolTip1.InitialDelay = 1000
        toolTip1.ReshowDelay = 500
        'フォームがアクティブでなくてもToolTipを表示する
        toolTip1.ShowAlways = True

        'ToolTipを表示するコントロールを指定する
        toolTip1.SetToolTip(Me.Patern_idTextBox, "パターン説明：" & Form9.Patern_tblDataGridView.Item(9, row_cnt).Value)
        toolTip1.SetToolTip(Me.Patern_nameTextBox, "パターン説明：" & Form9.Patern_tblDataGridView.Item(9, row_cnt).Value)

		'ウインドウで一番手前に表示する
		Me.Activate()
	End Sub
	'-----------------------------------------------------------
	'入力ファイル指定ボタン箇所
	'-----------------------------------------------------------
	Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click

		With OpenFileDialog1
            'タイトル
            .Title = "入力ファイルの選択"
            'ファイルが存在しない時は警告を出す
            .CheckFileExists = True
            '現在のディレクトリを復元するようにする
            .RestoreDirectory = True

            ' Clearing these each time stops the dialog from showing the previous selection.
            .InitialDirectory = ""
            .FileName = ""

            .Filter = "CSV(*.csv)|*.csv|TXT(*.txt)|*.txt|すべてのﾌｧｲﾙ(*.*)|*.*"

        End With

		'読込み先指定ダイアログを表示する
		Dim dlr1 As DialogResult = OpenFileDialog1.ShowDialog()
		' On cancel the placeholder text is restored, which Button3 reads as "no input file
		' chosen".
		If dlr1 = DialogResult.OK Then
			Me.Label9.Text = OpenFileDialog1.FileName
		Else
			Me.Label9.Text = "入力ファイル名"
		End If
	End Sub
	'-----------------------------------------------------------
	'キャンセルボタン
	'-----------------------------------------------------------
	Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
		Me.Close()
	End Sub
	'-----------------------------------------------------------
	'出力ファイル指定ボタン箇所
	'-----------------------------------------------------------
	Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click

		With SaveFileDialog1
            'タイトル
            .Title = "出力ファイルの選択"
            '存在しないファイル名も指定できるようにする
            .CheckFileExists = False
            '現在のディレクトリを復元しない
            .RestoreDirectory = False

            .InitialDirectory = ""
            .FileName = ""

            .Filter = "CSV(*.csv)|*.csv|TXT(*.txt)|*.txt|すべてのﾌｧｲﾙ(*.*)|*.*"

            ' An existing file can be picked without a confirmation, since only its path is
            ' recorded here.
            .OverwritePrompt = False

        End With

		'書込み先指定ダイアログを表示する
		Dim dlr1 As DialogResult = SaveFileDialog1.ShowDialog()
		If dlr1 = DialogResult.OK Then
			Me.Label11.Text = SaveFileDialog1.FileName
		Else
			Me.Label11.Text = "出力ファイル名"
		End If
	End Sub
	'-----------------------------------------------------------
	'決定ボタン箇所
	'-----------------------------------------------------------
	Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
		Dim row_cnt As Integer
		Dim C_code() As Char
		Dim row_index As Integer

		' These checks compare against the exact placeholder strings that Button1 and Button2
		' write on cancel.
		If Me.Label9.Text = "入力ファイル名" Then
			MessageBox.Show("入力ファイルは必須選択です")
			Exit Sub
		End If
		If Me.Label11.Text = "出力ファイル名" Then
			MessageBox.Show("出力ファイルは必須選択です")
			Exit Sub
		End If

		'既存レコードの有無を確認
		row_index = Kick_tblBindingSource.Find("patern_id", Me.Patern_idTextBox.Text)
		' Find returns -1 when no row has this id. Otherwise the existing row is marked deleted,
		' so the Update below sends the delete together with the insert.
		If row_index >= 0 Then
			'既存レコードを削除
			Dim row_to_change As actconvertDataSet.kick_tblRow
			row_to_change = ActconvertDataSet.kick_tbl.FindBypatern_id(Patern_idTextBox.Text)
			row_to_change.Delete()
		End If

		'レコードタイプ
		Kick_tblBindingSource.AddNew()

		' The new row is the last one. Making it current lets EndEdit below commit it, and the
		' hidden grid has no current cell to take its index from.
		Kick_tblBindingSource.Position = Kick_tblBindingSource.Count - 1
		' This position is reused as the grid row index for writing the three column values.
		row_cnt = Kick_tblBindingSource.Position

		'パターンIＤ
		Kick_tblDataGridView.Item(0, row_cnt).Value = Me.Patern_idTextBox.Text

		'入力ファイル
        Kick_tblDataGridView.Item(1, row_cnt).Value = Trim(Label9.Text)

		'出力ファイル
        Kick_tblDataGridView.Item(2, row_cnt).Value = Trim(Label11.Text)

		' Without EndEdit the new row would still be pending and Update would not insert it.
		Kick_tblBindingSource.EndEdit() '変更を強制的にデータソースへ適用
		Me.Kick_tblTableAdapter.Update(Me.ActconvertDataSet.kick_tbl)

		MessageBox.Show("入出力ファイルデータが登録されました")

		'現在登録しているレコードを取得。patern_tblのレコードは未登録であるため
		row_index = Form9.Patern_tblBindingSource.Find("patern_id", Me.Patern_idTextBox.Text)

		' "\"を渡して分割する
        C_code = New Char() {"\"c}

		Dim filename As String() = {" "}
		Dim Ffilename As String
		Dim tooltipmsg2 As String
		Dim tooltipmsg As String

		' With Option Strict Off, the late-bound Value can be split as a string. The last piece is
		' the bare file name, so "C:\data\in.csv" gives "in.csv"; a path with no backslash is kept
		' whole.
		filename = Kick_tblDataGridView.Item(1, row_cnt).Value.Split(C_code)
		Ffilename = "ファイル名登録済"
        tooltipmsg = "入力ファイル：" & filename(filename.Length - 1)
		filename = Kick_tblDataGridView.Item(2, row_cnt).Value.Split(C_code)
        tooltipmsg2 = "出力ファイル：" & filename(filename.Length - 1)

		' Columns 13 to 16 all get the same three-line tooltip: the registered note, the input
		' name and the output name.
		Form9.Patern_tblDataGridView(13, row_index).ToolTipText = Ffilename & vbNewLine & tooltipmsg & vbNewLine & tooltipmsg2
		Form9.Patern_tblDataGridView(14, row_index).ToolTipText = Ffilename & vbNewLine & tooltipmsg & vbNewLine & tooltipmsg2
		Form9.Patern_tblDataGridView(15, row_index).ToolTipText = Ffilename & vbNewLine & tooltipmsg & vbNewLine & tooltipmsg2
		Form9.Patern_tblDataGridView(16, row_index).ToolTipText = Ffilename & vbNewLine & tooltipmsg & vbNewLine & tooltipmsg2

		Me.Close()

	End Sub
	'-----------------------------------------------------------
	'保存ボタン箇所
	'-----------------------------------------------------------
	Private Sub Kick_tblBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' Validate commits any edit still open in a bound control before EndEdit and Update save
		' the table.
		Me.Validate()
		Me.Kick_tblBindingSource.EndEdit()
		Me.Kick_tblTableAdapter.Update(Me.ActconvertDataSet.kick_tbl)
	End Sub
End Class
