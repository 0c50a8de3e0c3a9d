' The after-processing rules that Form19 saves in ocnv_cva_edt_tbl, applied by Form6's conversion
' (cvafteraft) to the converted rows before they are written.

Public Class AfterProcessingTests

    <Fact>
    Public Sub ConversionAppliesTheSavedCaseAndNumberRules()
        ConversionTests.SeedPattern("AF1")
        ' As Form19's Button2 saves them: 数量 numeric with one decimal place; コード is "BIG" when
        ' 数量 ≧ 15, else, for codes like A*, its last character (HCHAR, "@@" standing for a comma).
        Dim rules As New actconvertDataSetTableAdapters.ocnv_cva_edt_tblTableAdapter
        rules.Insert("AF1", 1, True, 1, "")
        rules.Insert("AF1", 2, False, 0, "2,3,   1:数量,≧,,15,＝,,BIG,True,@@@\\\$$$,   2:コード,Like,,A*,＝,,HCHAR(E@@1@@1),False")
        Dim input As String = Path.Combine(Path.GetTempPath(), "af1-in.csv")
        File.WriteAllLines(input, New String() {"code,qty", "A1,10", "A2,20", "B3,30"})
        Dim output As String = Path.Combine(Path.GetTempPath(), "af1-out.csv")
        File.Delete(output)

        RunUi(Sub()
                  Forms.Form6.Patern_idTextBox.Text = "AF1"
                  Forms.Form6.Show()
                  Forms.Form6.OpenFileDialog1.FileName = input
                  Forms.Form6.Label9.Text = input
                  Forms.Form6.SaveFileDialog1.FileName = output
                  Forms.Form6.Label11.Text = output
                  Forms.Form6.Button4.PerformClick()
              End Sub)

        Assert.Equal(New String() {"数量,コード", "10.0,1", "20.0,BIG", "30.0,BIG"}, File.ReadAllLines(output, Text.Encoding.UTF8))
    End Sub

End Class
