''' <summary>
''' Fills the ocnv_cal_tbl rows into the dataset when the form opens; on save, writes the grid's
''' edits back to the database, closes the form and shows a confirmation.
''' </summary>
Public Class Form13

    Private Sub Ocnv_cal_tblBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ocnv_cal_tblBindingNavigatorSaveItem.Click

        Dim row_idx As Integer = Ocnv_cal_tblDataGridView.CurrentCell.RowIndex

        'Ocnv_cal_tblのデータをコミット
        Validate()
        ' Ending the edit first moves the row still being edited into the dataset, so the Update
        ' call below writes that row too.
        Ocnv_cal_tblBindingSource.EndEdit()
        Ocnv_cal_tblTableAdapter.Update(ActconvertDataSet.ocnv_cal_tbl)

        Close()

        MessageBox.Show("計算テーブルメンテ完了")

    End Sub

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Ocnv_cal_tblTableAdapter.Fill(Me.ActconvertDataSet.ocnv_cal_tbl)

    End Sub
End Class
