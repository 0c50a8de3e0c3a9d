''' <summary>
''' Checks how the program starts and what main's menu opens. Starting the application shows main
''' and Form5, and each menu entry opens its screen. Form5 refuses a pattern ID that patern_tbl
''' already holds. Every body runs through RunUi, which answers message boxes and disposes the forms
''' afterwards. Visible forms are compared as their names, sorted and joined with commas.
''' </summary>
Public Class StartupTests

    <Fact>
    Public Sub StartupShowsMainAndForm5()
        Dim shown As String = ""
        RunUi(Sub()
                  ' Application.Run blocks until main closes. A 300 ms timer started beforehand
                  ' records the visible forms, then closes main to end the run.
                  Dim t As New Windows.Forms.Timer With {.Interval = 300}
                  AddHandler t.Tick, Sub()
                                         t.Stop()
                                         shown = String.Join(",", From f In Application.OpenForms.Cast(Of Form)() Where f.Visible Select f.Name Order By Name)
                                         Forms.main.Close()
                                     End Sub
                  t.Start()
                  Global.ActConverter.My.MyProject.Application.Run(New String() {})
              End Sub)
        Assert.Equal("Form5,main", shown)
    End Sub

    <Fact>
    Public Sub MenuItemsOpenTheirScreens()
        Dim shown As String = "", settingsEnabled As Boolean
        RunUi(Sub()
                  Forms.main.Show()
                  ' ToolStripMenuItem1 comes last. Afterwards it is disabled, while the forms from
                  ' the earlier entries stay visible.
                  For Each item As ToolStripMenuItem In {Forms.main.ToolStripMenuItem3, Forms.main.ToolStripMenuItem4, Forms.main.ToolStripMenuItem5, Forms.main.ToolStripMenuItem6, Forms.main.ToolStripMenuItem1}
                      item.PerformClick()
                      Pump()
                  Next
                  shown = String.Join(",", From f In Application.OpenForms.Cast(Of Form)() Where f.Visible Select f.Name Order By Name)
                  settingsEnabled = Forms.main.ToolStripMenuItem1.Enabled
              End Sub)
        Assert.Equal("Form13,Form19,Form20,Form5,Form7,Form9,main", shown)
        Assert.False(settingsEnabled)
    End Sub

    <Fact>
    Public Sub NewPatternRefusesAnIdAlreadyInPaternTbl()
        Sql("DELETE FROM patern_tbl WHERE patern_id = @p0", "STARTUP1")
        ' The row is inserted directly, so the ID is present before Form5 checks it.
        Sql("INSERT INTO patern_tbl (patern_id, patern_name, jpn_chg_flg, sum_flg, sepa_char_i, head_posision, data_posision, head_out, cv_aft_job) VALUES (@p0, 'x', 0, 0, ',', 1, 2, 0, 0)", "STARTUP1")
        Dim wizardOpened As Boolean
        Dim messages = RunUi(Sub()
                                 Dim f5 = Forms.Form5
                                 f5.Show()
                                 f5.Patern_idTextBox.Text = "STARTUP1"
                                 f5.Button1.PerformClick()
                                 ' Form2 is the wizard's next step, and its absence shows that the
                                 ' refusal stopped the wizard.
                                 wizardOpened = Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Name = "Form2")
                             End Sub)
        Assert.Equal({"このパターンＩＤは、既に登録されています"}, messages.ToArray())
        Assert.False(wizardOpened)
    End Sub

End Class
