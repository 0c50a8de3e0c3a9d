Namespace My

    ' MyApplication に対して次のイベントが利用できます:
    ' Startup: アプリケーションが開始されたとき、スタートアップ フォームが作成される前に発生します。
    Partial Friend Class MyApplication

        ''' <summary>
        ''' Started with a pattern ID (the shortcut of Form8, the scheduled run of Form11), the program
        ''' converts that pattern's registered files in Form6 without a window and ends; started
        ''' without one, it starts main as before.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup

            If e.CommandLine.Count > 0 Then
                '即時実行 パターンＩＤを渡して無人でコンバート
                Form6.Patern_idTextBox.Text = e.CommandLine(0)
                Form6.CheckBox1.Checked = True
                ' Hidden before Show: changing ShowInTaskbar once the form has a handle recreates
                ' it, which under Mono raises Load a second time.
                Form6.Opacity = 0    '非表示
                Form6.ShowInTaskbar = False
                Form6.Show()

                'メインフォームを出さずに終了
                e.Cancel = True
            End If

        End Sub

    End Class

End Namespace
