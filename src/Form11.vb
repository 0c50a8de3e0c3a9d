''' <summary>
''' Shows the pattern selected in Form9's grid and registers a daily Windows scheduled task for it
''' at the time picked in DateTimePicker1. The task runs this executable with the pattern ID as its
''' argument. Form9's current row must exist when this form loads.
''' </summary>
Public Class Form11

    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim irow As Integer = Form9.Patern_tblDataGridView.CurrentCell.RowIndex
        Patern_idTextBox.Text = Form9.Patern_tblDataGridView.Item(0, irow).Value
        Patern_nameTextBox.Text = Form9.Patern_tblDataGridView.Item(1, irow).Value
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Registers a daily task that starts this program with the pattern ID, which converts the
    ''' pattern's registered files unattended.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim paternId As String = Trim(Patern_idTextBox.Text)
        ' The /f switch replaces any task with the same name. For example, pattern P01 at 09:30
        ' becomes task ActConverter_P01, which runs "exe path" P01. The escaped quotes keep a path
        ' containing spaces as one argument.
        Dim p As Process = Process.Start("schtasks", "/create /f /sc DAILY /tn ""ActConverter_" & paternId & """ /st " & _
            DateTimePicker1.Value.ToString("HH:mm") & " /tr ""\""" & Application.ExecutablePath & "\"" " & paternId & """")
        ' ExitCode can only be read after the process has exited.
        p.WaitForExit()
        If p.ExitCode = 0 Then
            MessageBox.Show("タスクスケジューラに登録されました")
            Me.Close()
        Else
            MessageBox.Show("タスクスケジューラへの登録に失敗しました")
        End If
    End Sub

End Class
