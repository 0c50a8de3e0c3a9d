''' <summary>
''' Holds the settings of one import pattern (ID, name, character-code conversion, summary flag,
''' separator, enclosure character, description, header line and data start line) and, once they
''' pass validation, hands control on to form1. On load it reads the pattern ID from Form5 and, when
''' Form5.CheckBox1 is checked, fills the controls from that pattern's row in patern_tbl. Each Leave
''' handler checks one field as focus moves. Button2 checks every field again, and for a pattern not
''' loaded from Form5 it also reads the header or first data line of a chosen file as a sanity
''' check. Form2 then hides itself rather than closing, and closing it brings Form5 back.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' 前の画面に戻る 
        Me.Close()
    End Sub

    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' With Form5.CheckBox3 checked, Form5 is closed and shown again so it comes back freshly
        ' loaded; otherwise the existing Form5 is shown again with its opacity and taskbar entry
        ' restored.
        If Form5.CheckBox3.Checked = True Then
            Form5.Close()
            Form5.Show()
            Form5.Activate()
        Else
            Form5.Opacity = 100
            Form5.ShowInTaskbar = True
            Form5.Show()
            Form5.Activate()
        End If
    End Sub

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill loads the pattern table first. When an existing pattern is being edited, FillBy
        ' below reloads it for the single ID taken from Form5.
        Me.Patern_tblTableAdapter.Fill(Me.ActconvertDataSet.patern_tbl)
        Me.patern_Id_fm2.Text = Form5.Patern_idTextBox.Text
        ' Only when Form5.CheckBox1 is checked are the stored values copied into the controls;
        ' otherwise everything but the ID keeps its designer default.
        If Form5.CheckBox1.Checked = True Then
            Dim PaternId As String = Form5.Patern_idTextBox.Text
            Me.Patern_tblTableAdapter.FillBy(Me.ActconvertDataSet.patern_tbl, PaternId)
            Dim table As DataTable = Me.ActconvertDataSet.patern_tbl
            ' Columns are read by position: 1 name, 2 conversion flag, 3 code, 4 summary flag, 5
            ' separator, 7 enclosure, 9 description, 10 header line, 11 data line. Rows(0) throws
            ' if no row matches the ID.
            Me.patern_name_fm2.Text = CStr(table.Rows(0)(1))
            Me.jpn_chg_flg_fm2.Checked = CBool(table.Rows(0)(2))
            ' The stored code name is turned into a fixed combo position, for example "EUC" gives
            ' index 1. An unlisted name leaves the combo's selection as it was.
            Dim cd As String = Trim(CStr(table.Rows(0)(3)))
            If cd = "SJIS" Then
                Me.jpn_chg_cd_fm2.SelectedIndex = 0
            ElseIf cd = "EUC" Then
                Me.jpn_chg_cd_fm2.SelectedIndex = 1
            ElseIf cd = "JIS" Then
                Me.jpn_chg_cd_fm2.SelectedIndex = 2
            ElseIf cd = "UTF-7" Then
                Me.jpn_chg_cd_fm2.SelectedIndex = 3
            ElseIf cd = "UTF-8" Then
                Me.jpn_chg_cd_fm2.SelectedIndex = 4
            ElseIf cd = "UTF-16" Then
                Me.jpn_chg_cd_fm2.SelectedIndex = 5
            End If
            Me.sum_flg_fm2.Checked = CBool(table.Rows(0)(4))
            ' Trim turns a stored single space into "", so a space separator matches the "" branch
            ' and selects index 2.
            Dim spa As String = Trim(CStr(table.Rows(0)(5)))
            If spa = "," Then
                Me.sepa_char_i_fm2.SelectedIndex = 0
            ElseIf spa = "Tab" Then
                Me.sepa_char_i_fm2.SelectedIndex = 1
            ElseIf spa = "" Then
                Me.sepa_char_i_fm2.SelectedIndex = 2
            End If
            ' As with the separator, a blank or trimmed-away enclosure selects index 0, meaning no
            ' enclosure.
            Dim sig As String = Trim(CStr(table.Rows(0)(7)))
            If sig = "" Then
                Me.siege_char_i_fm2.SelectedIndex = 0
            ElseIf sig = """" Then
                Me.siege_char_i_fm2.SelectedIndex = 1
            ElseIf sig = "'" Then
                Me.siege_char_i_fm2.SelectedIndex = 2
            End If
            Me.patern_exp_fm2.Text = CStr(table.Rows(0)(9))
            Me.head_posision_fm2.Text = CStr(table.Rows(0)(10))
            Me.data_posision_fm2.Text = CStr(table.Rows(0)(11))
        End If
        Me.Activate()
    End Sub

    Private Sub patern_name_fm2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles patern_name_fm2.Leave
        ' ActiveControl is the control that is receiving focus. If that control has
        ' CausesValidation off, the check is skipped, so leaving by such a control does not force
        ' an entry.
        If Me.ActiveControl.CausesValidation = True Then
            patern_name_fm2.BackColor = Color.White
            If patern_name_fm2.Text = "" Then
                patern_name_fm2.BackColor = Color.Red
                MessageBox.Show("パターン名必須入力です")
                patern_name_fm2.Focus()
            End If
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same focus-gated required check as the pattern name, applied to the separator combo.
    ''' </summary>
    Private Sub sepa_char_i_fm2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles sepa_char_i_fm2.Leave
        If Me.ActiveControl.CausesValidation = True Then
            sepa_char_i_fm2.BackColor = Color.White
            If sepa_char_i_fm2.Text = "" Then
                sepa_char_i_fm2.BackColor = Color.Red
                MessageBox.Show("区切り文字は必須選択です")
                sepa_char_i_fm2.Focus()
            End If
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same focus-gated required check, applied to the enclosure combo.
    ''' </summary>
    Private Sub shige_char_i_fm2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles siege_char_i_fm2.Leave
        If Me.ActiveControl.CausesValidation = True Then
            siege_char_i_fm2.BackColor = Color.White
            If siege_char_i_fm2.Text = "" Then
                siege_char_i_fm2.BackColor = Color.Red
                MessageBox.Show("囲み文字は必須選択です")
                siege_char_i_fm2.Focus()
            End If
        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '変数宣言
        Dim sepa_chr, sie_chr, all_dat As String
        ' Flds starts as a one-element array so the length check below still has a value if no
        ' separator case matches.
        Dim Flds As String() = {" "}
        Dim sepa_kugiri As Char() = {","}
        Dim tab_kugiri As Char() = {ControlChars.Tab}
        Dim space_kugiri As Char() = {Chr(32)}
        ' スペースで分割
        Dim FdNii As String = ""
        ' フィールドサイズ
        Dim bang As String = ""
        Dim data_r As String = ""
        '
        sepa_chr = ""
        sie_chr = ""
        all_dat = ""
        Dim num As Integer = 0
        Dim hedle_num As Integer = 0
        Dim KetStatus As String
        ' The checks run from the bottom field up, and each failure overwrites KetStatus, so the
        ' topmost failing field wins. For example, with both name and separator empty, "3" is
        ' replaced by "2" and focus goes to the name, while both fields stay red.
        KetStatus = "0"
        'データ開始行をチェック
        data_posision_fm2.BackColor = Color.White
        If data_posision_fm2.Text = "" Then
            data_posision_fm2.BackColor = Color.Red
            KetStatus = "7"
        ElseIf Val(data_posision_fm2.Text) <= Val(head_posision_fm2.Text) Then
            data_posision_fm2.BackColor = Color.Red
            KetStatus = "8"
        End If
        'ヘッダー位置をチェック
        head_posision_fm2.BackColor = Color.White
        If head_posision_fm2.Text = "" Then
            head_posision_fm2.BackColor = Color.Red
            KetStatus = "6"
        End If
        '変換コードをチェック
        jpn_chg_cd_fm2.BackColor = Color.White
        If jpn_chg_flg_fm2.Checked = True And jpn_chg_cd_fm2.Text = "" Then
            jpn_chg_cd_fm2.BackColor = Color.Red
            KetStatus = "5"
        End If
        '囲み文字をチェック
        siege_char_i_fm2.BackColor = Color.White
        If siege_char_i_fm2.Text = "" Then
            siege_char_i_fm2.BackColor = Color.Red
            KetStatus = "4"
        End If
        '区切り文字をチェック
        sepa_char_i_fm2.BackColor = Color.White
        If sepa_char_i_fm2.Text = "" Then
            sepa_char_i_fm2.BackColor = Color.Red
            KetStatus = "3"
        End If
        'パターン名のチェック
        patern_name_fm2.BackColor = Color.White
        If patern_name_fm2.Text = "" Then
            patern_name_fm2.BackColor = Color.Red
            KetStatus = "2"
        End If
        'パターンIDのチェック
        patern_Id_fm2.BackColor = Color.White
        If patern_Id_fm2.Text = "" Then
            patern_Id_fm2.BackColor = Color.Red
            KetStatus = "1"
        End If

        ' Only one message is shown: the one for the field chosen by KetStatus, which also gets
        ' focus.
        Select Case KetStatus
            Case "1"          'パターンＩＤ
                MessageBox.Show("必須項目が入力されていません")
                patern_Id_fm2.Focus()
            Case "2"          'パターン名
                MessageBox.Show("必須項目が入力されていません")
                patern_name_fm2.Focus()
            Case "3"          '区切り文字　
                MessageBox.Show("必須項目が入力されていません")
                sepa_char_i_fm2.Focus()
            Case "4"          '囲み文字
                MessageBox.Show("必須項目が入力されていません")
                siege_char_i_fm2.Focus()
            Case "5"          '変換文字
                MessageBox.Show("必須項目が入力されていません")
                jpn_chg_cd_fm2.Focus()
            Case "6"          'ヘッダー位置
                MessageBox.Show("必須項目が入力されていません")
                head_posision_fm2.Focus()
            Case "7"          'データ開始行
                MessageBox.Show("必須項目が入力されていません")
                data_posision_fm2.Focus()
            Case "8"          'データ開始行　> ヘッダー位置　チェック
                MessageBox.Show("データ開始行はヘッダー開始位置より大きい数値でなければいけません")
                data_posision_fm2.Focus()

            Case Else
                ' A pattern loaded from Form5 skips the file check and goes straight to form1.
                If Form5.CheckBox1.Checked = False Then

                    With OpenFileDialog1
                        .Title = "ファイルの選択"
                        .CheckFileExists = True
                        .ReadOnlyChecked = True
                        .ShowReadOnly = True
                        .RestoreDirectory = True
                        .InitialDirectory = ""
                        .FileName = ""
                        .Filter = "CSV(*.csv)|*.csv|TXT(*.txt)|*.txt|すべてのﾌｧｲﾙ(*.*)|*.*"
                    End With
                    Dim res As DialogResult = OpenFileDialog1.ShowDialog()
                    If res = DialogResult.OK Then
                        Dim stm As System.IO.StreamReader
                        ' The first reader is opened and closed at once only to learn whether the
                        ' file can be opened. Any failure is reported as the file being in use and
                        ' ends the click.
                        Try

                            'OpenFileDialogで選択されたファイル名でStreamReaderオブジェクトを作成する
                            'CSVファイルはShift JISなので、Encoding.Defaultを指定する
                            stm = New System.IO.StreamReader(OpenFileDialog1.FileName, _
                                System.Text.Encoding.Default)
                            stm.Close()

                        Catch oExcept As Exception
                            'ファイルを開けない場合
                            'ユーザーに通知
                            MessageBox.Show("指定ファイルが使用中です。ファイルを閉じて下さい。")
                            Return
                        End Try

                        'OpenFileDialogで選択されたファイル名でStreamReaderオブジェクトを作成する
                        'CSVファイルはShift JISなので、Encoding.Defaultを指定する
                        stm = New System.IO.StreamReader(OpenFileDialog1.FileName, _
                            System.Text.Encoding.Default)

                        ' Peek returns -1 when there is nothing to read, so an empty file is
                        ' rejected before any lines are skipped.
                        If stm.Peek = -1 Then
                            stm.Close()
                            MessageBox.Show("入力ファイルが空です。他のファイルを選択して下さい")
                            Return
                        End If

                        'ヘッダーがある場合は、ヘッダー位置まで読み飛ばす
                        hedle_num = head_posision_fm2.Text - 1
                        If head_posision_fm2.Text = 0 Then
                            num = data_posision_fm2.Text - 1
                            For i = 0 To num
                                data_r = stm.ReadLine()
                            Next
                        Else
                            For i = 0 To hedle_num
                                data_r = stm.ReadLine()
                            Next
                        End If

                        ' ReadLine returns Nothing once the file runs out, which happens when the
                        ' header or data position is past the last line.
                        If data_r Is Nothing Then
                            stm.Close()
                            MessageBox.Show("入力ファイルもしくはパラメータ指定が不正です")
                            Return
                        End If

                        ' The case values are the combo items' display texts, not the stored codes
                        ' "," or "Tab" used on load. An item matching none of them leaves Flds as
                        ' {" "}.
                        Select Case sepa_char_i_fm2.SelectedItem
                            Case ",（カンマ区切り）"
                                Flds = data_r.Split(sepa_kugiri)
                            Case "Ｔａｂ（Ｔａｂ区切り）"
                                Flds = data_r.Split(tab_kugiri)
                            Case "スペース（スペース区切り）"
                                Flds = data_r.Split(space_kugiri)
                        End Select

                        ' Every field of the sampled line is checked, and any field over 100
                        ' characters rejects the file.
                        For i = 0 To Flds.Length - 1
                            bang = Flds(i)
                            'フィールドサイズが１００を超えていたら、エラーメッセージを表示
                            If bang.Length > 100 Then
                                KetStatus = "10"
                            End If
                        Next

                        If KetStatus = "10" Then
                            stm.Close()
                            MessageBox.Show("入力ファイルが不正です。他のファイルを選択して下さい")
                            Exit Sub
                        End If

                        stm.Close()
                        ' Form2 is made invisible rather than closed, so its FormClosing handler
                        ' does not run yet and its control values stay in place.
                        Me.Opacity = 0
                        Me.ShowInTaskbar = False
                        form1.Show()
                    Else
                        MessageBox.Show("入力ファイルは必須選択です")

                    End If

                Else
                    Me.Opacity = 0
                    Me.ShowInTaskbar = False
                    form1.Show()
                End If
        End Select
    End Sub

    Private Sub TextBox2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles data_posision_fm2.TextChanged

    End Sub

    Private Sub head_posision_fm2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles head_posision_fm2.Leave
        ' Unlike the name and combo checks, this one runs on every Leave, whichever control takes
        ' focus.
        head_posision_fm2.BackColor = Color.White
        If head_posision_fm2.Text = "" Then
            head_posision_fm2.BackColor = Color.Red
            MessageBox.Show("ヘッダー位置は必須選択です")
            head_posision_fm2.Focus()
            Exit Sub
        Else
            ' The string plus integer is added numerically, so header "2" sets the data line to 3.
            ' Non-numeric text throws here.
            data_posision_fm2.Text = head_posision_fm2.Text + 1
        End If
    End Sub

    Private Sub data_posision_fm2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles data_posision_fm2.Leave
        data_posision_fm2.BackColor = Color.White
        If data_posision_fm2.Text = "" Then
            data_posision_fm2.BackColor = Color.Red
            MessageBox.Show("データ開始行は必須選択です")
            data_posision_fm2.Focus()
            Exit Sub
        Else
            ' A numeric check is made only once the data line is known to be non-empty.
            If IsNumeric(data_posision_fm2.Text) = False Then
                data_posision_fm2.BackColor = Color.Red
                MessageBox.Show("数値入力項目です")
                data_posision_fm2.Focus()
            End If
        End If
    End Sub

    Private Sub jpn_chg_cd_fm2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles jpn_chg_cd_fm2.Leave
        jpn_chg_cd_fm2.BackColor = Color.White
        ' A code is required only when conversion is turned on; with it off, an empty code is
        ' accepted.
        If jpn_chg_flg_fm2.Checked = True And jpn_chg_cd_fm2.Text = "" Then
            jpn_chg_cd_fm2.BackColor = Color.Red
            MessageBox.Show("漢字コード変換有の時、変換コードは必須選択です")
            jpn_chg_cd_fm2.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Splits a line on the given separator and joins it back, dropping the separator just before a
    ''' field fragment that only ends with the enclosure. This merges that fragment with the text
    ''' before it, and the result is returned as a String inside Object.
    ''' </summary>
    Private Function charrep(ByVal dat As String, ByVal sepachr As String, ByVal siegechr As String) As Object
        '変数宣言
        Dim Flds As String() = {" "}
        Dim sepa_kugiri As Char() = {","}
        Dim tab_kugiri As Char() = {ControlChars.Tab}
        Dim space_kugiri As Char() = {Chr(32)}
        Dim endClm As Char
        Dim key As String = ""
        Dim dmy As String = ""
        ' スペースで分割
        ' フィールドの展開処理の追加
        '
        If siegechr = "" Then
            Return dat
        End If

        ' "," and "Tab" pick their own characters, and any other value, including a trimmed space,
        ' splits on a space.
        Select Case Trim(sepachr)
            Case ","
                Flds = dat.Split(sepa_kugiri)
                endClm = ","c
            Case "Tab"
                Flds = dat.Split(tab_kugiri)
                endClm = ControlChars.Tab
            Case Else
                Flds = dat.Split(space_kugiri)
                endClm = " "c
        End Select

        For i = 0 To Flds.Length - 1
            ' Empty fields add no text, but the separator is still appended below, so "a,,b" keeps
            ' both commas.
            If Flds(i) <> String.Empty Then
                ' A field that both starts and ends with the enclosure, or contains it at neither
                ' end, is kept as is. A lone enclosure character counts as both.
                If Flds(i).StartsWith(siegechr) And Flds(i).EndsWith(siegechr) Then
                    key = key + Flds(i)
                ElseIf Flds(i).StartsWith(siegechr) = False And Flds(i).EndsWith(siegechr) = False Then
                    key = key + Flds(i)
                ElseIf Flds(i).EndsWith(siegechr) Then
                    dmy = key.TrimEnd(endClm) + Flds(i)
                    key = dmy
                Else
                    key = key + Flds(i)
                End If
            End If
            ' A separator goes after every field except the last, so the field count is kept,
            ' apart from separators removed inside enclosures.
            If (i <> (Flds.Length - 1)) Then
                key = key + endClm
            End If
        Next

        Return key
    End Function

End Class
