' Maintenance screens opened from main's menu: Form9 (settings) with Form10 (file registration),
' Form13 (ocnv_cal_tbl), Form19 (ocnv_cva_edt_tbl) and Form20 (pshd_tbl).

Public Class MaintenanceTests

    <Fact>
    Public Sub Form10RegistersFilesAndForm9DeletesThem()
        ' RowOf below needs MT9's row in Form9's grid, so the pattern is seeded first.
        ConversionTests.SeedPattern("MT9")
        ' Another pattern's registration, which must stay as it is.
        Sql("DELETE FROM kick_tbl WHERE patern_id = @p0", "MT9B")
        ' The MT9B row makes the count of other patterns' rows at least one, so comparing others
        ' with othersAfter shows that registering MT9 leaves their number unchanged.
        Sql("INSERT INTO kick_tbl (patern_id, inp_file_name, out_file_name) VALUES (@p0, 'b.csv', 'b-out.csv')", "MT9B")
        Dim others As Object = Sql("SELECT COUNT(*) FROM kick_tbl WHERE patern_id <> @p0", "MT9")
        Dim othersAfter As Object = Nothing
        Dim registered As Object = Nothing
        Dim tipAfterRegister As String = "", tipAfterDelete As String = ""
        ' The three OK answers go, in order, to the registration notice, the delete confirmation
        ' and the deletion notice, as the last assertion on messages checks.
        Dim messages = RunUi(Sub()
                                 Forms.main.ToolStripMenuItem1.PerformClick()
                                 Pump()
                                 Dim row As Integer = RowOf(Forms.Form9.Patern_tblDataGridView, "MT9")
                                 ' Clicking the button cell in column 13 of MT9's row opens
                                 ' Form10, and Single fails the test if none or more than one is
                                 ' open.
                                 ClickCell(Forms.Form9.Patern_tblDataGridView, 13, row)
                                 Dim registration As Form10 = Application.OpenForms.OfType(Of Form10)().Single()
                                 ' The file dialogs put the chosen paths into these labels.
                                 registration.Label9.Text = "C:\data\in.csv"
                                 registration.Label11.Text = "C:\data\out.csv"
                                 ' Button3 writes the registration. The reads right after it run
                                 ' while Form9 is still open, and the stored out_file_name is the
                                 ' full path from Label11.
                                 registration.Button3.PerformClick()
                                 registered = Sql("SELECT out_file_name FROM kick_tbl WHERE patern_id = @p0", "MT9")
                                 othersAfter = Sql("SELECT COUNT(*) FROM kick_tbl WHERE patern_id <> @p0", "MT9")
                                 ' After Form10 has saved, Form9's tooltip in column 13 lists only
                                 ' the file names of the two paths, in.csv and out.csv.
                                 tipAfterRegister = Forms.Form9.Patern_tblDataGridView(13, row).ToolTipText
                                 ' Column 14 of the same row deletes MT9's kick_tbl row after a
                                 ' confirmation box, which the second OK accepts. The tooltip
                                 ' after deletion is then read from column 16, not 13.
                                 ClickCell(Forms.Form9.Patern_tblDataGridView, 14, row)
                                 tipAfterDelete = Forms.Form9.Patern_tblDataGridView(16, row).ToolTipText
                             End Sub, DialogResult.OK, DialogResult.OK, DialogResult.OK)
        Assert.Equal("C:\data\out.csv", registered)
        ' others was read before the UI ran and othersAfter after registering, so equality means
        ' MT9's save changed no other pattern's row count.
        Assert.Equal(others, othersAfter)
        Assert.Equal("ファイル名登録済" & vbCrLf & "入力ファイル：in.csv" & vbCrLf & "出力ファイル：out.csv", tipAfterRegister)
        ' Only MT9's rows are counted, and zero shows that the deletion reached the database, not
        ' only the grid.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM kick_tbl WHERE patern_id = @p0", "MT9")))
        Assert.Equal("ファイル名未登録", tipAfterDelete)
        ' In the confirmation the ID carries seven trailing spaces, as held in the padded grid
        ' value that RowOf has to trim.
        Assert.Equal(New String() {"入出力ファイルデータが登録されました", "パターンＩＤ：MT9" & Space(7) & "の入出力ファイルデータを削除します。よろしいですか？", "入出力ファイルデータが削除されました"}, messages.ToArray())
    End Sub

    <Fact>
    Public Sub Form9JobRegistrationIsRefusedOnThisOs()
        ConversionTests.SeedPattern("MT9J")
        Dim messages = RunUi(Sub()
                                 Forms.main.ToolStripMenuItem1.PerformClick()
                                 Pump()
                                 ' Column 15 of MJ9J's row is the job registration cell. No
                                 ' answers are passed, so the box is closed with OK.
                                 ClickCell(Forms.Form9.Patern_tblDataGridView, 15, RowOf(Forms.Form9.Patern_tblDataGridView, "MT9J"))
                             End Sub)
        ' Exactly one box is expected, so any further dialog from the click would fail the test.
        Assert.Equal(New String() {"ご使用のWINDOWS環境では、スケジューラ登録はサポートされていません。"}, messages.ToArray())
    End Sub

    <Fact>
    Public Sub Form13SavesACalculationRow()
        ' Clearing MT13 first keeps the new row's key free, so a rerun doesn't save onto an
        ' existing row.
        DeletePattern("MT13")
        Dim messages = RunUi(Sub()
                                 Forms.main.ToolStripMenuItem4.PerformClick()
                                 Pump()
                                 With Forms.Form13
                                     ' AddNew appends the new row at the binding source's end,
                                     ' which is why Count - 1 is its index.
                                     .BindingNavigatorAddNewItem.PerformClick()
                                     ' The user clicks into the new (last) row and types.
                                     Dim row As Integer = .Ocnv_cal_tblBindingSource.Count - 1
                                     ' CurrentCell moves onto the new row before the values are
                                     ' set, as a user's click would.
                                     .Ocnv_cal_tblDataGridView.CurrentCell = .Ocnv_cal_tblDataGridView(0, row)
                                     .Ocnv_cal_tblDataGridView(0, row).Value = "MT13"
                                     .Ocnv_cal_tblDataGridView(1, row).Value = 2
                                     .Ocnv_cal_tblDataGridView(2, row).Value = "2,1,   1:A"
                                     ' The save shows one completion box, and cal_way is compared
                                     ' exactly as typed, with its three spaces.
                                     .Ocnv_cal_tblBindingNavigatorSaveItem.PerformClick()
                                 End With
                             End Sub)
        Assert.Equal("2,1,   1:A", Sql("SELECT cal_way FROM ocnv_cal_tbl WHERE patern_id = @p0 AND o_position_no = 2", "MT13"))
        Assert.Equal(New String() {"計算テーブルメンテ完了"}, messages.ToArray())
    End Sub

    <Fact>
    Public Sub Form19SavesAFixedValueForAnOutputPosition()
        ConversionTests.SeedPattern("MT19")
        RunUi(Sub()
                  Forms.main.ToolStripMenuItem5.PerformClick()
                  Pump()
                  With Forms.Form19
                      ' Items come padded, so each is trimmed before comparing. If MT19 is absent,
                      ' FindIndex returns -1 and nothing is selected.
                      .ComboBox1.SelectedIndex = .ComboBox1.Items.Cast(Of Object)().ToList().FindIndex(Function(x) Trim(x) = "MT19")
                      .Button8.PerformClick()
                      .ComboBox2.SelectedIndex = 0
                      .Button5.PerformClick()
                      ' The process is chosen in row 0's combo cell, as the user does.
                      .DataGridView1.CurrentCell = .DataGridView1(0, 0)
                      ' The process is chosen through the combo editing control rather than the
                      ' cell's Value, so the grid sees a user's choice. EndEdit commits it before
                      ' column 1's cell is clicked.
                      .DataGridView1.BeginEdit(True)
                      CType(.DataGridView1.EditingControl, ComboBox).SelectedItem = "固定値代入"
                      .DataGridView1.EndEdit()
                      ClickCell(.DataGridView1, 1, 0)
                      ' Column 2 takes the fixed value only after the process is committed and
                      ' column 1's button cell is clicked.
                      .DataGridView1(2, 0).Value = "ABC"
                      .Button2.PerformClick()
                  End With
              End Sub)
        ' Button2's save is checked only through the cal_way row for output position 1, which ends
        ' in the typed ABC.
        Assert.Equal("1,4,ABC", Sql("SELECT cal_way FROM ocnv_cva_edt_tbl WHERE patern_id = @p0 AND o_position_no = 1", "MT19"))
    End Sub

    <Fact>
    Public Sub Form20SavesAHeaderLine()
        DeletePattern("MT20")
        RunUi(Sub() SaveHeaderLine("MT20", "HEADER-20"))
        ' out_r is compared as the string '0', as SaveHeaderLine types it into column 1.
        Assert.Equal("HEADER-20", Sql("SELECT record_text FROM pshd_tbl WHERE patern_id = @p0 AND out_r = '0'", "MT20"))
    End Sub

    <Fact>
    Public Sub AHeaderLineSavedInForm20LeadsTheConversionOutput()
        ConversionTests.SeedPattern("MT20C")
        Dim input As String = Path.Combine(Path.GetTempPath(), "mt20c-in.csv")
        ' The input is a heading line plus one data row, and the expected output adds the saved
        ' header line in front of the converted lines.
        File.WriteAllLines(input, New String() {"code,qty", "A1,10"})
        Dim output As String = Path.Combine(Path.GetTempPath(), "mt20c-out.csv")
        ' File.Delete does nothing when the file is missing, and deleting first means ReadAllLines
        ' only sees what this run wrote.
        File.Delete(output)
        RunUi(Sub()
                  SaveHeaderLine("MT20C", "HEADER-20C")
                  ' Form6 is not opened from the menu. The pattern ID is typed in before Show.
                  With Forms.Form6
                      .Patern_idTextBox.Text = "MT20C"
                      .Show()
                      ' Button1's and Button2's dialogs leave the chosen files here.
                      .OpenFileDialog1.FileName = input
                      .Label9.Text = input
                      .SaveFileDialog1.FileName = output
                      .Label11.Text = output
                      ' Button4 starts the conversion, and the output is read only after RunUi has
                      ' joined the UI thread.
                      .Button4.PerformClick()
                  End With
              End Sub)
        ' The file is read as UTF-8, and HEADER-20C must be its first line.
        Assert.Equal(New String() {"HEADER-20C", "数量,コード", "10,A1"}, File.ReadAllLines(output, Text.Encoding.UTF8))
    End Sub

    ''' <summary>Adds the pattern's out_r 0 line in Form20, opened from main's menu, and saves it.</summary>
    Private Shared Sub SaveHeaderLine(ByVal id As String, ByVal text As String)
        ' ToolStripMenuItem6 opens Form20, so the thread's default instance Forms.Form20 is the
        ' screen being filled.
        Forms.main.ToolStripMenuItem6.PerformClick()
        Pump()
        With Forms.Form20
            .BindingNavigatorAddNewItem.PerformClick()
            ' AddNew puts the new row last in Pshd_tblBindingSource, so Count - 1 is its index.
            Dim row As Integer = .Pshd_tblBindingSource.Count - 1
            .Pshd_tblDataGridView.CurrentCell = .Pshd_tblDataGridView(0, row)
            .Pshd_tblDataGridView(0, row).Value = id
            ' Column 1 gets the string "0", the out_r value that Form20SavesAHeaderLine queries
            ' for.
            .Pshd_tblDataGridView(1, row).Value = "0"
            .Pshd_tblDataGridView(2, row).Value = text
            .Pshd_tblBindingNavigatorSaveItem.PerformClick()
        End With
    End Sub

End Class
