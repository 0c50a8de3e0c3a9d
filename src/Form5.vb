Public Class Form5

    ''' <summary>
    ''' Opens the wizard for the typed pattern ID: a new ID must not be in patern_tbl yet, and an
    ''' ID to edit (CheckBox1) must be there.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(Patern_idTextBox.Text) = "" Then
            MessageBox.Show("パターンＩＤは、必須入力です")
            Patern_idTextBox.Focus()
            Exit Sub
        End If
        Me.Patern_tblTableAdapter.FillBy(Me.ActconvertDataSet.patern_tbl, Patern_idTextBox.Text)
        If CheckBox1.Checked = False And Me.ActconvertDataSet.patern_tbl.Rows.Count > 0 Then
            MessageBox.Show("このパターンＩＤは、既に登録されています")
            Patern_idTextBox.Focus()
            Exit Sub
        End If
        If CheckBox1.Checked = True And Me.ActconvertDataSet.patern_tbl.Rows.Count = 0 Then
            MessageBox.Show("このパターンＩＤは、登録されていません")
            Patern_idTextBox.Focus()
            Exit Sub
        End If
        Me.Opacity = 0    '非表示
        Me.ShowInTaskbar = False
        Form2.Show()
    End Sub

End Class
