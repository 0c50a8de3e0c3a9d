' The pattern wizard Form5 → Form2 → form1 → Form3, with Form4 (calculated item) and Form14/Form15
' (post-conversion sort step) opened from Form3, and Form3's save of the whole pattern.

Public Class WizardTests

    ''' <summary>
    ''' These are the tables the wizard's save writes, in the order that the count arrays in the
    ''' assertions follow.
    ''' </summary>
    Private Shared ReadOnly Tables() As String = {"patern_tbl", "icnv_tbl", "ocnv_tbl", "ocnv_cal_tbl2", "ocnv_cva_tbl"}

    Private Shared Function Count(ByVal table As String, ByVal id As String) As Integer
        ' The table name is concatenated into the SQL, so only names from Tables or literals are
        ' passed.
        Return CInt(Sql("SELECT COUNT(*) FROM " & table & " WHERE patern_id = @p0", id))
    End Function

    ''' <summary>Once a modal form of type T shows, does to it what the user does.</summary>
    Private Shared Sub WhenShown(Of T As Form)(ByVal act As Action(Of T))
        ' The watched form opens modally, and the call that shows it blocks until it closes. The
        ' timer must therefore be started beforehand, and it ticks inside the modal loop.
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                   If f IsNot Nothing Then
                                       ' The timer stops before queuing act, so act runs once, on
                                       ' the first visible form of type T.
                                       timer.Stop()
                                       ' BeginInvoke runs act after this Tick returns, through the
                                       ' form's own message handling, while the form is shown.
                                       f.BeginInvoke(New Action(Sub() act(f)))
                                   End If
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Types text into a cell; moving to the next cell then validates and commits it.</summary>
    Private Shared Sub TypeCell(ByVal grid As DataGridView, ByVal col As Integer, ByVal row As Integer, ByVal text As String)
        grid.CurrentCell = grid(col, row)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        ' The cell is only marked dirty, not committed. Its value is validated and written when
        ' CurrentCell moves elsewhere, which callers do next.
        grid.NotifyCurrentCellDirty(True)
    End Sub

    ''' <summary>
    ''' Starts the wizard from main's menu for the pattern ID and goes on to Form3. A new pattern is
    ''' read from a CSV of three columns (code, name, qty) with one heading line.
    ''' </summary>
    Private Shared Function OpenForm3(ByVal id As String, ByVal edit As Boolean) As Form3
        Forms.main.ToolStripMenuItem2.PerformClick()
        Forms.Form5.Patern_idTextBox.Text = id
        Forms.Form5.CheckBox1.Checked = edit
        ' Button1 goes on from Form5 to Form2. All steps use the UI thread's default instances of
        ' Form5, Form2, form1 and Form3.
        Forms.Form5.Button1.PerformClick()
        Pump()
        ' For a new pattern, the sample file and Form2's fields are set and form1 is shown
        ' directly, instead of through Form2's button.
        If Not edit Then
            Dim sample As String = Path.Combine(Path.GetTempPath(), "wizard-in.csv")
            File.WriteAllLines(sample, New String() {"code,name,qty", "A1,りんご,10"})
            Forms.Form2.patern_name_fm2.Text = "ウイザード" & id
            Forms.Form2.sepa_char_i_fm2.SelectedIndex = 0
            Forms.Form2.siege_char_i_fm2.SelectedIndex = 0
            Forms.Form2.head_posision_fm2.Text = "1"
            Forms.Form2.data_posision_fm2.Text = "2"
            ' What 次へ does once its file dialog has given the sample's name.
            Forms.Form2.OpenFileDialog1.FileName = sample
            Forms.form1.Show()
            ' Form2 stays open, but with zero opacity and off the taskbar.
            Forms.Form2.Opacity = 0
            Forms.Form2.ShowInTaskbar = False
        Else
            ' When editing, Form2's Button2 moves on, and no sample file is written.
            Forms.Form2.Button2.PerformClick()
        End If
        Pump()
        ' form1's Button3 leads to Form3 in both cases, and the function returns Form3's default
        ' instance.
        Forms.form1.Button3.PerformClick()
        Pump()
        Return Forms.Form3
    End Function

    ''' <summary>
    ''' form1 as 次へ opens it: item rows from the sample's heading line, numeric marks from its data
    ''' line. Quoted names lose their quotes, and a data line that is missing or has more fields
    ''' loads too.
    ''' </summary>
    <Fact>
    Public Sub SampleFileGivesTheItemRows()
        Dim shown As New List(Of String)
        RunUi(Sub()
                  Forms.main.ToolStripMenuItem2.PerformClick()
                  Forms.Form5.Patern_idTextBox.Text = "WZ4"
                  Forms.Form5.Button1.PerformClick()
                  Pump()
                  Forms.Form2.sepa_char_i_fm2.SelectedIndex = 0
                  Forms.Form2.head_posision_fm2.Text = "1"
                  Forms.Form2.data_posision_fm2.Text = "2"
                  ' Three samples in turn: single-quoted fields with a comma inside one, a data
                  ' line with one field more than the heading, and a heading with no data line.
                  For Each lines As String() In {New String() {"'code','name','qty'", "'A1','x,y',10"}, New String() {"code,name,qty", "A1,x,10,5"}, New String() {"code,name,qty"}}
                      ' Index 2 is chosen for the single-quoted sample and 0 otherwise. Only the
                      ' first result is expected to start with '.
                      Forms.Form2.siege_char_i_fm2.SelectedIndex = If(lines(0).StartsWith("'"), 2, 0)
                      ' Each sample gets its own file, numbered by how many results have been
                      ' collected so far.
                      Forms.Form2.OpenFileDialog1.FileName = Path.Combine(Path.GetTempPath(), "wizard-sample" & shown.Count & ".csv")
                      File.WriteAllLines(Forms.Form2.OpenFileDialog1.FileName, lines)
                      Forms.form1.Show()
                      Pump()
                      Dim grid As DataGridView = Forms.form1.DataGridView1
                      ' Each result is form1's enclosure text, followed by |name=mark built from
                      ' columns 1 and 2 of every grid row.
                      shown.Add(Forms.form1.Siege_char_iTextBox.Text & String.Join("", grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) "|" & r.Cells(1).Value & "=" & r.Cells(2).Value)))
                      ' Closing form1 lets the next Show build a new default instance that loads
                      ' the next sample.
                      Forms.form1.Close()
                      Pump()
                  Next
              End Sub)
        ' The quoted 'x,y' still yields three items with only qty marked 1, the extra field
        ' changes nothing, and with no data line every mark is 0.
        Assert.Equal(New String() {"'|code=0|name=0|qty=1", "|code=0|name=0|qty=1", "|code=0|name=0|qty=0"}, shown.ToArray())
    End Sub

    <Fact>
    Public Sub NewPatternIsSavedInAllFiveTables()
        DeletePattern("WZ1")
        Dim messages = RunUi(Sub()
                                 Dim wizard As Form3 = OpenForm3("WZ1", False)
                                 ' Index 0 and index 1 are read back below as a comma and a double
                                 ' quote in patern_tbl.
                                 wizard.sepa_char_o_fm3.SelectedIndex = 0
                                 wizard.siege_char_o_fm3.SelectedIndex = 1
                                 wizard.Cv_aft_jobCheckBox.Checked = True
                                 Dim grid As DataGridView = wizard.Ocnv_tblDataGridView
                                 TypeCell(grid, 1, 0, "数量")
                                 ' Moving CurrentCell to column 2 commits the name typed into
                                 ' column 1 before the input item is set.
                                 grid.CurrentCell = grid(2, 0)
                                 ' The input item is given as the padded position and name, and 数量
                                 ' is saved with i_position_no 3.
                                 grid(2, 0).Value = "   3:qty"
                                 ' The second row, 固定, gets no input item and is saved with a null
                                 ' i_position_no.
                                 TypeCell(grid, 1, 1, "固定")
                                 grid.CurrentCell = grid(2, 1)
                                 ' 計算項目編集: a fixed value for the second item.
                                 WhenShown(Of Form4)(Sub(calc)
                                                         calc.DataGridView1(0, 0).Value = "固定値代入"
                                                         ClickCell(calc.DataGridView1, 1, 0)
                                                         calc.DataGridView1(2, 0).Value = "ZZ"
                                                         calc.Button2.PerformClick()
                                                     End Sub)
                                 ' Clicking column 3 of row 1 opens Form4 modally, and the click
                                 ' returns only after the watcher above has pressed Form4's
                                 ' Button2.
                                 ClickCell(grid, 3, 1)
                                 ' 確定 opens Form14; step 1 is a sort on 数量 (Form15).
                                 WhenShown(Of Form15)(Sub(sort)
                                                          sort.DataGridView1(2, 0).Value = True
                                                          ' Columns 2 to 4 of row 0 become True, True and "1",
                                                          ' and they appear in that order after the item in
                                                          ' sort_cond1.
                                                          sort.DataGridView1(3, 0).Value = True
                                                          sort.DataGridView1(4, 0).Value = "1"
                                                          sort.Button3.PerformClick()
                                                      End Sub)
                                 WhenShown(Of Form14)(Sub(steps)
                                                          steps.TextBox1.Text = "1"
                                                          steps.Button1.PerformClick()
                                                          steps.Button5.PerformClick()
                                                      End Sub)
                                 wizard.Button3.PerformClick()
                                 Pump()
                                 ' Form5 is visible again after the save, which shows that the
                                 ' wizard returned to its start.
                                 Assert.True(Forms.Form5.Visible)
                             End Sub)
        Assert.Equal(New String() {"コンバートパターンを登録しました"}, messages.ToArray())
        ' In Tables order: one pattern row, three input items from the sample's heading, two
        ' output items, one calculation row and one post-conversion row.
        Assert.Equal(New Integer() {1, 3, 2, 1, 1}, Tables.Select(Function(t) Count(t, "WZ1")).ToArray())
        Assert.Equal(",", Trim(Sql("SELECT sepa_char_o FROM patern_tbl WHERE patern_id = @p0", "WZ1")))
        Assert.Equal("""", Trim(Sql("SELECT siege_char_o FROM patern_tbl WHERE patern_id = @p0", "WZ1")))
        Assert.Equal(3, CInt(Sql("SELECT i_position_no FROM ocnv_tbl WHERE patern_id = @p0 AND o_item_name = '数量'", "WZ1")))
        Assert.IsType(Of DBNull)(Sql("SELECT i_position_no FROM ocnv_tbl WHERE patern_id = @p0 AND o_position_no = 2", "WZ1"))
        ' The value ZZ typed in Form4 lands in cal_area1 for output position 2.
        Assert.Equal("ZZ", Sql("SELECT cal_area1 FROM ocnv_cal_tbl2 WHERE patern_id = @p0 AND o_position_no = 2", "WZ1"))
        Assert.Equal("   1:数量,True,True,1", Sql("SELECT sort_cond1 FROM ocnv_cva_tbl WHERE patern_id = @p0", "WZ1"))
    End Sub

    <Fact>
    Public Sub EditingShowsTheSavedPatternAndReplacesItsRows()
        DeletePattern("WZ2")
        ' The pattern and its rows are written through the program's table adapters, so the wizard
        ' opens on rows made without the UI.
        Call New actconvertDataSetTableAdapters.patern_tblTableAdapter().Insert("WZ2", "訂正", False, "", False, ",", "Tab", "", "'", "", 1, 2, True, True)
        Dim inputItems As New actconvertDataSetTableAdapters.icnv_tblTableAdapter
        inputItems.Insert("WZ2", 1, 1, "code", False, False, "", False)
        inputItems.Insert("WZ2", 2, 2, "qty", True, False, "", False)
        Dim outputItems As New actconvertDataSetTableAdapters.ocnv_tblTableAdapter
        outputItems.Insert("WZ2", 1, 1, "数量", 2)
        outputItems.Insert("WZ2", 2, 2, "固定", Nothing)
        Dim saved As New actconvertDataSet
        ' The calculation row belongs to output position 2, and after 数量 is deleted it is expected
        ' at position 1.
        saved.ocnv_cal_tbl2.Rows.Add("WZ2", 2, 4, 1, "ZZ")
        Call New actconvertDataSetTableAdapters.ocnv_cal_tbl2TableAdapter().Update(saved.ocnv_cal_tbl2)
        saved.ocnv_cva_tbl.Rows.Add("WZ2", 1, "   1:数量,True,True,1")
        Call New actconvertDataSetTableAdapters.ocnv_cva_tblTableAdapter().Update(saved.ocnv_cva_tbl)

        Dim shown As String = ""
        Dim messages = RunUi(Sub()
                                 Dim wizard As Form3 = OpenForm3("WZ2", True)
                                 Dim grid As DataGridView = wizard.Ocnv_tblDataGridView
                                 ' RowCount is 3 for two saved items, because the grid's new row
                                 ' counts too.
                                 shown = String.Join("|", wizard.sepa_char_o_fm3.Text, wizard.siege_char_o_fm3.Text, wizard.Head_outCheckBox.Checked, wizard.Cv_aft_jobCheckBox.Checked, grid(1, 0).Value, grid(2, 0).Value, grid(6, 0).Value, grid(1, 1).Value, grid(6, 1).Value, grid.RowCount)
                                 ' 行削除 of 数量, and no post-conversion steps any more.
                                 grid.CurrentCell = grid(1, 0)
                                 ' Deleting 数量 leaves 固定, and the save renumbers it to output
                                 ' position 1, as the queries below show.
                                 wizard.Button4.PerformClick()
                                 ' Unchecking Cv_aft_jobCheckBox before saving drops the
                                 ' ocnv_cva_tbl row, which gives the last zero in the counts.
                                 wizard.Cv_aft_jobCheckBox.Checked = False
                                 wizard.Button3.PerformClick()
                             End Sub)
        Assert.Equal("Ｔａｂ（Ｔａｂ区切り）|'（シングルコーテーション）|True|True|数量|   2:qty|False|固定|True|3", shown)
        Assert.Equal(New String() {"コンバートパターンを登録しました"}, messages.ToArray())
        ' Input items stay at 2, output items drop to 1, the calculation row stays and the
        ' post-conversion rows fall to 0.
        Assert.Equal(New Integer() {1, 2, 1, 1, 0}, Tables.Select(Function(t) Count(t, "WZ2")).ToArray())
        Assert.Equal("固定", Sql("SELECT o_item_name FROM ocnv_tbl WHERE patern_id = @p0 AND o_position_no = 1", "WZ2"))
        Assert.Equal("ZZ", Sql("SELECT cal_area1 FROM ocnv_cal_tbl2 WHERE patern_id = @p0 AND o_position_no = 1", "WZ2"))
        Assert.Equal(False, Sql("SELECT cv_aft_job FROM patern_tbl WHERE patern_id = @p0", "WZ2"))
    End Sub

    <Fact>
    Public Sub OutputSeparatorAndItemNamesAreRequired()
        DeletePattern("WZ3")
        Dim current As String = ""
        Dim messages = RunUi(Sub()
                                 Dim wizard As Form3 = OpenForm3("WZ3", False)
                                 ' This first press comes with no output separator chosen. It
                                 ' gives 必須項目が入力されていません and saves nothing.
                                 wizard.Button3.PerformClick()
                                 wizard.sepa_char_o_fm3.SelectedIndex = 0
                                 wizard.siege_char_o_fm3.SelectedIndex = 0
                                 ' An input item chosen in the new row, with no name typed.
                                 Dim grid As DataGridView = wizard.Ocnv_tblDataGridView
                                 grid.CurrentCell = grid(2, 0)
                                 grid.BeginEdit(True)
                                 ' The input-item column's combo editing control chooses index 1
                                 ' and is marked dirty, and moving to column 1 commits it.
                                 CType(grid.EditingControl, ComboBox).SelectedIndex = 1
                                 grid.NotifyCurrentCellDirty(True)
                                 grid.CurrentCell = grid(1, 0)
                                 ' The second press is refused for the missing item name. The
                                 ' current cell ends on column 1, row 0, and column 0 shows 1, so
                                 ' current becomes "1,0,1".
                                 wizard.Button3.PerformClick()
                                 current = grid.CurrentCell.ColumnIndex & "," & grid.CurrentCell.RowIndex & "," & grid(0, 0).Value
                                 ' Leaving the name cell empty is refused too.
                                 TypeCell(grid, 1, 0, "")
                                 grid.CurrentCell = grid(2, 0)
                             End Sub)
        Assert.Equal(New String() {"必須項目が入力されていません", "項目名称は、必須入力です", "項目名称は、必須入力です"}, messages.ToArray())
        Assert.Equal("1,0,1", current)
        ' No patern_tbl row for WZ3 shows that no refused step saved the pattern.
        Assert.Equal(0, Count("patern_tbl", "WZ3"))
    End Sub

End Class
