''' <summary>
''' Lets the user open one of four post-conversion step screens, Form15 to Form18, as modal dialogs.
''' Each button opens its screen only when TextBox1 holds a valid execution order. Form3 opens this
''' menu while saving a pattern.
''' </summary>
Public Class Form14

    ''' <summary>
    ''' Opens one post-conversion step screen modally, once TextBox1 holds its execution order 1 to 4.
    ''' </summary>
    Private Sub OpenStep(ByVal stepForm As Form)
        ' Like "[1-4]" matches exactly one character, so "12", " 1" or an empty box fail and the
        ' step screen does not open.
        If Not (TextBox1.Text Like "[1-4]") Then
            MessageBox.Show("実行順序は、１～４を入力してください")
            TextBox1.Focus()
            Exit Sub
        End If
        stepForm.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OpenStep(Form15)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OpenStep(Form16)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OpenStep(Form17)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        OpenStep(Form18)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' 前の画面に戻る
        Me.Close()
    End Sub

End Class
