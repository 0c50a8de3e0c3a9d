' The pattern list (Form7) with its copy, delete and convert buttons, the conversion (Form6), and
' the unattended run of a pattern whose files are registered in kick_tbl.
Imports System.Reflection

Public Class ConversionTests

    ''' <summary>
    ''' Saves a pattern through the program's adapters: a CSV of code and quantity, one heading line,
    ''' converted to UTF-8 as quantity and code with a heading line of the output names.
    ''' </summary>
    Friend Shared Sub SeedPattern(ByVal id As String)
        ' Clearing the id first means a rerun starts from the same rows instead of adding to those
        ' left by an earlier run.
        DeletePattern(id)
        Dim pattern As New actconvertDataSetTableAdapters.patern_tblTableAdapter
        pattern.Insert(id, "変換" & id, False, "UTF-8", False, ",", ",", Nothing, Nothing, "変換テスト", 1, 2, True, False)
        Dim inputItems As New actconvertDataSetTableAdapters.icnv_tblTableAdapter
        ' Input item 1 is コード and item 2 is 数量; only 数量 gets True in the fifth argument.
        inputItems.Insert(id, 1, 1, "コード", False, False, Nothing, False)
        inputItems.Insert(id, 2, 2, "数量", True, False, Nothing, False)
        Dim outputItems As New actconvertDataSetTableAdapters.ocnv_tblTableAdapter
        ' Output 1 takes input item 2 and output 2 takes input item 1, so an input row "A1,10"
        ' comes out as "10,A1".
        outputItems.Insert(id, 1, 1, "数量", 2)
        outputItems.Insert(id, 2, 2, "コード", 1)
    End Sub

    ''' <summary>Writes a heading line and rows "A1,10", "A2,20" … into a new temporary file.</summary>
    Private Shared Function InputFile(ByVal name As String, ByVal rows As Integer) As String
        Dim file As String = Path.Combine(Path.GetTempPath(), name)
        ' Row i is "A" & i with quantity i * 10, so rows = 2 gives "code,qty", "A1,10", "A2,20".
        IO.File.WriteAllLines(file, New String() {"code,qty"}.Concat(Enumerable.Range(1, rows).Select(Function(i) "A" & i & "," & i * 10)))
        Return file
    End Function

    Private Shared Function ConvertedLines(ByVal rows As Integer) As String()
        ' Mirrors InputFile with the columns swapped under the output heading, e.g.
        ' ConvertedLines(1) is {"数量,コード", "10,A1"}.
        Return New String() {"数量,コード"}.Concat(Enumerable.Range(1, rows).Select(Function(i) i * 10 & ",A" & i)).ToArray()
    End Function

    Private Shared Sub Register(ByVal id As String, ByVal input As String, ByVal output As String)
        ' The row is added to a new, empty table, so it is in the Added state and Update inserts
        ' it into kick_tbl.
        Dim kick As New actconvertDataSet.kick_tblDataTable
        kick.Addkick_tblRow(id, input, output)
        Dim adapter As New actconvertDataSetTableAdapters.kick_tblTableAdapter
        adapter.Update(kick)
    End Sub

    <Fact>
    Public Sub ConvertFromTheListWritesTheFirstTenLines()
        SeedPattern("CV1")
        ' Eleven data rows plus the heading make 12 input lines, more than the ten the run writes.
        Dim input As String = InputFile("cv1-in.csv", 11)
        Dim output As String = Path.Combine(Path.GetTempPath(), "cv1-out.csv")
        File.Delete(output)
        Dim messages = RunUi(Sub()
                                 Forms.main.ToolStripMenuItem3.PerformClick()
                                 Pump()
                                 ' Column 16 of CV1's row in the pattern list is the convert
                                 ' button, which opens the Form6 looked up next.
                                 ClickCell(Forms.Form7.DataGridView1, 16, RowOf(Forms.Form7.DataGridView1, "CV1"))
                                 ' Single fails the test unless exactly one Form6 is open.
                                 Dim conversion As Form6 = Application.OpenForms.OfType(Of Form6)().Single()
                                 ' Button1's and Button2's dialogs leave the chosen files here.
                                 conversion.OpenFileDialog1.FileName = input
                                 conversion.Label9.Text = input
                                 conversion.SaveFileDialog1.FileName = output
                                 conversion.Label11.Text = output
                                 conversion.Button4.PerformClick()
                             End Sub)
        ' The heading line counts as one of the ten lines the run stops at.
        Assert.Equal(ConvertedLines(9), File.ReadAllLines(output, Text.Encoding.UTF8))
        ' The counts include the heading on both sides: 12 lines read (1 + 11) and 10 written (1 +
        ' 9).
        Assert.Equal(New String() {"入力：12件　出力：10件 コンバート処理が正常終了しました"}, messages.ToArray())
    End Sub

    <Fact>
    Public Sub StartedWithAPatternIdItConvertsTheRegisteredFilesOrFailsTheCheck()
        SeedPattern("CV2")
        Dim output As String = Path.Combine(Path.GetTempPath(), "cv2-out.csv")
        File.Delete(output)
        ' CV2's input exists and holds two rows, so the unattended run has something to convert.
        Register("CV2", InputFile("cv2-in.csv", 2), output)
        SeedPattern("CV3")
        Dim output3 As String = Path.Combine(Path.GetTempPath(), "cv3-out.csv")
        File.Delete(output3)
        ' CV3's registered input is never created, so the run's file check fails.
        Register("CV3", Path.Combine(Path.GetTempPath(), "cv3-missing.csv"), output3)

        ' Exit code 0 when the run converted the registered files; its output then holds both rows
        ' in output order.
        Assert.Equal(0, RunProgram("CV2"))
        Assert.Equal(ConvertedLines(2), File.ReadAllLines(output, Text.Encoding.UTF8))
        ' Exit code 1 when the check on CV3's missing input fails.
        Assert.Equal(1, RunProgram("CV3"))
        ' bchchk creates the output file to check it can be written; nothing is converted into it.
        Assert.Empty(File.ReadAllLines(output3))
    End Sub

    Private Shared Function RunProgram(ByVal id As String) As Integer
        ' The test folder's copy (Assembly.Location may be xunit's shadow copy), its config's
        ' connection setting pointed at the tests' stand-in.
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ActConverter.exe")
        ' The config is rewritten through ToTestPort before every start, so the child process
        ' reads the tests' connection setting.
        File.WriteAllText(exe & ".config", ToTestPort(File.ReadAllText(exe & ".config")))
        ' Runs under mono with the exe path quoted, so spaces in the folder survive, and the
        ' pattern id as its only argument.
        Using p As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & id) With {.UseShellExecute = False})
            ' Waits at most 60000 ms (60 s); a run still going then is killed so it cannot outlive
            ' the test.
            If Not p.WaitForExit(60000) Then
                p.Kill()
                Throw New TimeoutException("the unattended run did not end")
            End If
            Return p.ExitCode
        End Using
    End Function

    <Fact>
    Public Sub Form7CopiesAPatternUnderANewIdAndDeletesIt()
        SeedPattern("CV4")
        Dim headers As New actconvertDataSet.pshd_tblDataTable
        headers.Addpshd_tblRow("CV4", "0", "HEAD")
        Call New actconvertDataSetTableAdapters.pshd_tblTableAdapter().Update(headers)
        ' For an id, gives its row counts in patern_tbl, icnv_tbl, ocnv_tbl and pshd_tbl in that
        ' order; a seeded pattern with its header is {1, 2, 2, 1}.
        Dim counts As Func(Of String, Integer()) = Function(id) {"patern_tbl", "icnv_tbl", "ocnv_tbl", "pshd_tbl"}.Select(Function(t) CInt(Sql("SELECT COUNT(*) FROM " & t & " WHERE patern_id = @p0", id))).ToArray()
        ' The new IDs typed into the InputBox: the first is refused, being CV4 itself.
        Dim typed As New Queue(Of String)(New String() {"CV4", "CV4C"})
        Dim copied() As Integer = Nothing
        Dim messages = RunUi(Sub()
                                 ' The timer ticks on the UI thread while the InputBox's modal
                                 ' loop runs, so every 50 ms AnswerInputBox can fill a box that is
                                 ' showing.
                                 Dim timer As New Windows.Forms.Timer With {.Interval = 50}
                                 AddHandler timer.Tick, Sub() AnswerInputBox(typed)
                                 timer.Start()
                                 Forms.main.ToolStripMenuItem3.PerformClick()
                                 Pump()
                                 ' The first click on column 13, the copy button, takes "CV4" from
                                 ' the queue and is refused; the second takes "CV4C".
                                 ClickCell(Forms.Form7.DataGridView1, 13, RowOf(Forms.Form7.DataGridView1, "CV4"))
                                 ClickCell(Forms.Form7.DataGridView1, 13, RowOf(Forms.Form7.DataGridView1, "CV4"))
                                 ' Counted between the copy and the delete, while CV4C exists.
                                 copied = counts("CV4C")
                                 ' Column 15 deletes CV4C; its confirmation question is the third
                                 ' message expected below.
                                 ClickCell(Forms.Form7.DataGridView1, 15, RowOf(Forms.Form7.DataGridView1, "CV4C"))
                                 timer.Stop()
                             End Sub)
        Assert.Equal(New Integer() {1, 2, 2, 1}, copied)
        ' The delete removed only the copy's rows; the next line shows CV4's own rows untouched.
        Assert.Equal(New Integer() {0, 0, 0, 0}, counts("CV4C"))
        Assert.Equal(New Integer() {1, 2, 2, 1}, counts("CV4"))
        Assert.Equal(New String() {"このパターンＩＤは、既に登録されています", "パターンＩＤ：CV4Cにコピー登録されました", "パターンＩＤ：CV4Cのパターンデータを削除します。よろしいですか？", "パターンデータが削除されました"}, messages.ToArray())
    End Sub

    Private Shared Sub AnswerInputBox(ByVal typed As Queue(Of String))
        ' ToList takes a snapshot because answering closes the form, which changes OpenForms
        ' during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' Once the queue is empty, any later Copy登録 box is left unanswered.
            If f.Text = "Copy登録" AndAlso f.Visible AndAlso typed.Count > 0 Then
                f.Controls.OfType(Of TextBox)().Single().Text = typed.Dequeue()
                ' Setting DialogResult on a modal form closes it and returns OK, with the typed
                ' text, to the InputBox's caller.
                f.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    <Fact>
    Public Sub Button4RefusesUnchosenFilesAndBchchkCodesEachFile()
        SeedPattern("CV5")
        Dim input As String = InputFile("cv5-in.csv", 1)
        Dim output As String = Path.Combine(Path.GetTempPath(), "cv5-out.csv")
        Dim codes As New List(Of String)
        Dim messages = RunUi(Sub()
                                 Forms.Form6.Patern_idTextBox.Text = "CV5"
                                 Forms.Form6.Show()
                                 ' bchchk is a non-public instance method taking no arguments, so
                                 ' it is reached through reflection.
                                 Dim bchchk As MethodInfo = GetType(Form6).GetMethod("bchchk", BindingFlags.NonPublic Or BindingFlags.Instance)
                                 ' No kick_tbl row and no files chosen.
                                 codes.Add(bchchk.Invoke(Forms.Form6, Nothing))
                                 ' With neither Label9 nor Label11 set, Button4 stops at the first
                                 ' message, about the input file.
                                 Forms.Form6.Button4.PerformClick()
                                 Forms.Form6.Label9.Text = input
                                 ' With only Label9 set, Button4 stops at the second message,
                                 ' about the output file.
                                 Forms.Form6.Button4.PerformClick()
                                 ' The row goes only into the form's own dataset, never to the
                                 ' database, and bchchk sees it there.
                                 Dim kick = Forms.Form6.ActconvertDataSet.kick_tbl.Addkick_tblRow("CV5", Path.Combine(Path.GetTempPath(), "cv5-missing.csv"), output)
                                 codes.Add(bchchk.Invoke(Forms.Form6, Nothing))
                                 ' The same row is changed in place: the input now exists and the
                                 ' output lies in a folder that does not exist.
                                 kick.inp_file_name = input
                                 kick.out_file_name = Path.Combine(Path.GetTempPath(), "no-such-folder", "out.csv")
                                 codes.Add(bchchk.Invoke(Forms.Form6, Nothing))
                             End Sub)
        Assert.Equal(New String() {"入力ファイルは必須選択です", "出力ファイルは必須選択です"}, messages.ToArray())
        ' Each code is three numbers separated by spaces: "1 1 1" with no kick_tbl row, "0 2 0"
        ' for a missing input, "0 0 2" for an output that cannot be created.
        Assert.Equal(New String() {"1 1 1", "0 2 0", "0 0 2"}, codes.ToArray())
    End Sub

    <Fact>
    Public Sub SpaceSeparatedInputIsSplitOnSpaces()
        SeedPattern("CV6")
        ' The input separator becomes a single space, while output stays comma-separated as
        ' seeded.
        Sql("UPDATE patern_tbl SET sepa_char_i = @p1 WHERE patern_id = @p0", "CV6", " ")
        Dim input As String = Path.Combine(Path.GetTempPath(), "cv6-in.txt")
        File.WriteAllLines(input, {"code qty", "A1 10"})
        Dim output As String = Path.Combine(Path.GetTempPath(), "cv6-out.csv")
        File.Delete(output)
        RunUi(Sub()
                  Forms.Form6.Patern_idTextBox.Text = "CV6"
                  Forms.Form6.Show()
                  Forms.Form6.OpenFileDialog1.FileName = input
                  Forms.Form6.Label9.Text = input
                  Forms.Form6.SaveFileDialog1.FileName = output
                  Forms.Form6.Label11.Text = output
                  Forms.Form6.Button4.PerformClick()
              End Sub)
        ' The result matches the comma case: "A1 10" is written as "10,A1".
        Assert.Equal(ConvertedLines(1), File.ReadAllLines(output, Text.Encoding.UTF8))
    End Sub

    <Fact>
    Public Sub CalculationRulesTotalBySortKeyAndWriteReiwaDates()
        SeedPattern("CV7")
        ' コード is the only sort key. Output 1 totals 数量 over the rows sharing it (cal_way 1),
        ' output 3 writes input 3 as an era date (cal_way 5).
        Sql("UPDATE icnv_tbl SET sum_sort_key = @p1, priority_order = @p2, sort_order = @p1 WHERE patern_id = @p0 AND i_position_no = 1", "CV7", True, "1")
        Dim inputItems As New actconvertDataSetTableAdapters.icnv_tblTableAdapter
        inputItems.Insert("CV7", 3, 3, "日付", False, False, Nothing, False)
        ' Output 1 loses its direct input, so its value comes only from the calculation rule
        ' inserted below.
        Sql("UPDATE ocnv_tbl SET i_position_no = NULL WHERE patern_id = @p0 AND o_position_no = 1", "CV7")
        Dim outputItems As New actconvertDataSetTableAdapters.ocnv_tblTableAdapter
        outputItems.Insert("CV7", 3, 3, "日付", Nothing)
        Dim rule As String = "INSERT INTO ocnv_cal_tbl2 (patern_id, o_position_no, cal_way, no, cal_area1, cal_area2) VALUES (@p0, @p1, @p2, 1, @p3, @p4)"
        ' The rule for output 1: the two A rows both get 10 + 20 = 30, and B keeps 5.
        Sql(rule, "CV7", 1, 1, "1", "2")
        ' cal_way 5 writes input 3 in the era format, e.g. 20200115 becomes R2/01/15 and 20190501
        ' becomes R1/05/01, the first day of Reiwa.
        Sql(rule, "CV7", 3, 5, "3", "和暦---Gyy/mm/dd")
        Dim input As String = Path.Combine(Path.GetTempPath(), "cv7-in.csv")
        File.WriteAllLines(input, {"code,qty,date", "B,5,20190501", "A,10,20200115", "A,20,20200116"})
        Dim output As String = Path.Combine(Path.GetTempPath(), "cv7-out.csv")
        File.Delete(output)
        RunUi(Sub()
                  Forms.Form6.Patern_idTextBox.Text = "CV7"
                  Forms.Form6.Show()
                  Forms.Form6.OpenFileDialog1.FileName = input
                  Forms.Form6.Label9.Text = input
                  Forms.Form6.SaveFileDialog1.FileName = output
                  Forms.Form6.Label11.Text = output
                  Forms.Form6.Button4.PerformClick()
              End Sub)
        ' Sorting on コード puts the A rows before B, although B comes first in the input; each A row
        ' keeps its own date.
        Assert.Equal(New String() {"数量,コード,日付", "30,A,R2/01/15", "30,A,R2/01/16", "5,B,R1/05/01"}, File.ReadAllLines(output, Text.Encoding.UTF8))
    End Sub

End Class
