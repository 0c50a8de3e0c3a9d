''' <summary>
''' Fills pshd_tbl when the form loads; on the navigator's save click, it commits pending edits and
''' writes them back through the same table adapter.
''' </summary>
Public Class Form20

    Private Sub Pshd_tblBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pshd_tblBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the row being edited into the dataset, so the following Update includes it.
        Me.Pshd_tblBindingSource.EndEdit()
        Me.Pshd_tblTableAdapter.Update(Me.ActconvertDataSet.pshd_tbl)

    End Sub

    Private Sub Form20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Pshd_tblTableAdapter.Fill(Me.ActconvertDataSet.pshd_tbl)

    End Sub
End Class
