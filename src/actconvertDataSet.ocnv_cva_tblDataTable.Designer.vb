Partial Public Class actconvertDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ocnv_cva_tblDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addocnv_cva_tblRow(ByVal patern_id As String, ByVal job_order1 As Short, ByVal sort_cond1 As String, ByVal sort_cond2 As String, ByVal sort_cond3 As String, ByVal sort_cond4 As String, ByVal sort_cond5 As String, ByVal sort_cond6 As String, ByVal sort_cond7 As String, ByVal sort_cond8 As String, ByVal sort_cond9 As String, ByVal sort_cond10 As String, ByVal job_order2 As Short, ByVal del_cond1 As String, ByVal del_cond2 As String, ByVal del_cond3 As String, ByVal del_cond4 As String, ByVal del_cond5 As String, ByVal job_order3 As Short, ByVal copy_cond1 As String, ByVal copy_cond2 As String, ByVal copy_cond3 As String, ByVal copy_cond4 As String, ByVal copy_cond5 As String, ByVal copycont1 As String, ByVal copycont2 As String, ByVal copycont3 As String, ByVal copycont4 As String, ByVal copycont5 As String, ByVal job_order4 As Short, ByVal edt_cond1 As String, ByVal edt_cond2 As String, ByVal edt_cond3 As String, ByVal edt_cond4 As String, ByVal edt_cond5 As String, ByVal edt_cond6 As String, ByVal edt_cond7 As String, ByVal edt_cond8 As String, ByVal edt_cond9 As String, ByVal edt_cond10 As String, ByVal edt_cont1 As String, ByVal edt_cont2 As String, ByVal edt_cont3 As String, ByVal edt_cont4 As String, ByVal edt_cont5 As String, ByVal edt_cont6 As String, ByVal edt_cont7 As String, ByVal edt_cont8 As String, ByVal edt_cont9 As String, ByVal edt_cont10 As String) As ocnv_cva_tblRow
            Dim rowocnv_cva_tblRow As ocnv_cva_tblRow = CType(Me.NewRow,ocnv_cva_tblRow)
            Dim columnValuesArray() As Object = New Object() {patern_id, job_order1, sort_cond1, sort_cond2, sort_cond3, sort_cond4, sort_cond5, sort_cond6, sort_cond7, sort_cond8, sort_cond9, sort_cond10, job_order2, del_cond1, del_cond2, del_cond3, del_cond4, del_cond5, job_order3, copy_cond1, copy_cond2, copy_cond3, copy_cond4, copy_cond5, copycont1, copycont2, copycont3, copycont4, copycont5, job_order4, edt_cond1, edt_cond2, edt_cond3, edt_cond4, edt_cond5, edt_cond6, edt_cond7, edt_cond8, edt_cond9, edt_cond10, edt_cont1, edt_cont2, edt_cont3, edt_cont4, edt_cont5, edt_cont6, edt_cont7, edt_cont8, edt_cont9, edt_cont10}
            rowocnv_cva_tblRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowocnv_cva_tblRow)
            Return rowocnv_cva_tblRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBypatern_id(ByVal patern_id As String) As ocnv_cva_tblRow
            Return CType(Me.Rows.Find(New Object() {patern_id}),ocnv_cva_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ocnv_cva_tblDataTable = CType(MyBase.Clone,ocnv_cva_tblDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ocnv_cva_tblDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnpatern_id = MyBase.Columns("patern_id")
            Me.columnjob_order1 = MyBase.Columns("job_order1")
            Me.columnsort_cond1 = MyBase.Columns("sort_cond1")
            Me.columnsort_cond2 = MyBase.Columns("sort_cond2")
            Me.columnsort_cond3 = MyBase.Columns("sort_cond3")
            Me.columnsort_cond4 = MyBase.Columns("sort_cond4")
            Me.columnsort_cond5 = MyBase.Columns("sort_cond5")
            Me.columnsort_cond6 = MyBase.Columns("sort_cond6")
            Me.columnsort_cond7 = MyBase.Columns("sort_cond7")
            Me.columnsort_cond8 = MyBase.Columns("sort_cond8")
            Me.columnsort_cond9 = MyBase.Columns("sort_cond9")
            Me.columnsort_cond10 = MyBase.Columns("sort_cond10")
            Me.columnjob_order2 = MyBase.Columns("job_order2")
            Me.columndel_cond1 = MyBase.Columns("del_cond1")
            Me.columndel_cond2 = MyBase.Columns("del_cond2")
            Me.columndel_cond3 = MyBase.Columns("del_cond3")
            Me.columndel_cond4 = MyBase.Columns("del_cond4")
            Me.columndel_cond5 = MyBase.Columns("del_cond5")
            Me.columnjob_order3 = MyBase.Columns("job_order3")
            Me.columncopy_cond1 = MyBase.Columns("copy_cond1")
            Me.columncopy_cond2 = MyBase.Columns("copy_cond2")
            Me.columncopy_cond3 = MyBase.Columns("copy_cond3")
            Me.columncopy_cond4 = MyBase.Columns("copy_cond4")
            Me.columncopy_cond5 = MyBase.Columns("copy_cond5")
            Me.columncopycont1 = MyBase.Columns("copycont1")
            Me.columncopycont2 = MyBase.Columns("copycont2")
            Me.columncopycont3 = MyBase.Columns("copycont3")
            Me.columncopycont4 = MyBase.Columns("copycont4")
            Me.columncopycont5 = MyBase.Columns("copycont5")
            Me.columnjob_order4 = MyBase.Columns("job_order4")
            Me.columnedt_cond1 = MyBase.Columns("edt_cond1")
            Me.columnedt_cond2 = MyBase.Columns("edt_cond2")
            Me.columnedt_cond3 = MyBase.Columns("edt_cond3")
            Me.columnedt_cond4 = MyBase.Columns("edt_cond4")
            Me.columnedt_cond5 = MyBase.Columns("edt_cond5")
            Me.columnedt_cond6 = MyBase.Columns("edt_cond6")
            Me.columnedt_cond7 = MyBase.Columns("edt_cond7")
            Me.columnedt_cond8 = MyBase.Columns("edt_cond8")
            Me.columnedt_cond9 = MyBase.Columns("edt_cond9")
            Me.columnedt_cond10 = MyBase.Columns("edt_cond10")
            Me.columnedt_cont1 = MyBase.Columns("edt_cont1")
            Me.columnedt_cont2 = MyBase.Columns("edt_cont2")
            Me.columnedt_cont3 = MyBase.Columns("edt_cont3")
            Me.columnedt_cont4 = MyBase.Columns("edt_cont4")
            Me.columnedt_cont5 = MyBase.Columns("edt_cont5")
            Me.columnedt_cont6 = MyBase.Columns("edt_cont6")
            Me.columnedt_cont7 = MyBase.Columns("edt_cont7")
            Me.columnedt_cont8 = MyBase.Columns("edt_cont8")
            Me.columnedt_cont9 = MyBase.Columns("edt_cont9")
            Me.columnedt_cont10 = MyBase.Columns("edt_cont10")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnpatern_id = New Global.System.Data.DataColumn("patern_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatern_id)
            Me.columnjob_order1 = New Global.System.Data.DataColumn("job_order1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjob_order1)
            Me.columnsort_cond1 = New Global.System.Data.DataColumn("sort_cond1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsort_cond1)
            Me.columnsort_cond2 = New Global.System.Data.DataColumn("sort_cond2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsort_cond2)
            Me.columnsort_cond3 = New Global.System.Data.DataColumn("sort_cond3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsort_cond3)
            Me.columnsort_cond4 = New Global.System.Data.DataColumn("sort_cond4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsort_cond4)
            Me.columnsort_cond5 = New Global.System.Data.DataColumn("sort_cond5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsort_cond5)
            Me.columnsort_cond6 = New Global.System.Data.DataColumn("sort_cond6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsort_cond6)
            Me.columnsort_cond7 = New Global.System.Data.DataColumn("sort_cond7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsort_cond7)
            Me.columnsort_cond8 = New Global.System.Data.DataColumn("sort_cond8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsort_cond8)
            Me.columnsort_cond9 = New Global.System.Data.DataColumn("sort_cond9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsort_cond9)
            Me.columnsort_cond10 = New Global.System.Data.DataColumn("sort_cond10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsort_cond10)
            Me.columnjob_order2 = New Global.System.Data.DataColumn("job_order2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjob_order2)
            Me.columndel_cond1 = New Global.System.Data.DataColumn("del_cond1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndel_cond1)
            Me.columndel_cond2 = New Global.System.Data.DataColumn("del_cond2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndel_cond2)
            Me.columndel_cond3 = New Global.System.Data.DataColumn("del_cond3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndel_cond3)
            Me.columndel_cond4 = New Global.System.Data.DataColumn("del_cond4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndel_cond4)
            Me.columndel_cond5 = New Global.System.Data.DataColumn("del_cond5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndel_cond5)
            Me.columnjob_order3 = New Global.System.Data.DataColumn("job_order3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjob_order3)
            Me.columncopy_cond1 = New Global.System.Data.DataColumn("copy_cond1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncopy_cond1)
            Me.columncopy_cond2 = New Global.System.Data.DataColumn("copy_cond2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncopy_cond2)
            Me.columncopy_cond3 = New Global.System.Data.DataColumn("copy_cond3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncopy_cond3)
            Me.columncopy_cond4 = New Global.System.Data.DataColumn("copy_cond4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncopy_cond4)
            Me.columncopy_cond5 = New Global.System.Data.DataColumn("copy_cond5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncopy_cond5)
            Me.columncopycont1 = New Global.System.Data.DataColumn("copycont1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncopycont1)
            Me.columncopycont2 = New Global.System.Data.DataColumn("copycont2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncopycont2)
            Me.columncopycont3 = New Global.System.Data.DataColumn("copycont3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncopycont3)
            Me.columncopycont4 = New Global.System.Data.DataColumn("copycont4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncopycont4)
            Me.columncopycont5 = New Global.System.Data.DataColumn("copycont5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncopycont5)
            Me.columnjob_order4 = New Global.System.Data.DataColumn("job_order4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjob_order4)
            Me.columnedt_cond1 = New Global.System.Data.DataColumn("edt_cond1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cond1)
            Me.columnedt_cond2 = New Global.System.Data.DataColumn("edt_cond2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cond2)
            Me.columnedt_cond3 = New Global.System.Data.DataColumn("edt_cond3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cond3)
            Me.columnedt_cond4 = New Global.System.Data.DataColumn("edt_cond4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cond4)
            Me.columnedt_cond5 = New Global.System.Data.DataColumn("edt_cond5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cond5)
            Me.columnedt_cond6 = New Global.System.Data.DataColumn("edt_cond6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cond6)
            Me.columnedt_cond7 = New Global.System.Data.DataColumn("edt_cond7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cond7)
            Me.columnedt_cond8 = New Global.System.Data.DataColumn("edt_cond8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cond8)
            Me.columnedt_cond9 = New Global.System.Data.DataColumn("edt_cond9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cond9)
            Me.columnedt_cond10 = New Global.System.Data.DataColumn("edt_cond10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cond10)
            Me.columnedt_cont1 = New Global.System.Data.DataColumn("edt_cont1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cont1)
            Me.columnedt_cont2 = New Global.System.Data.DataColumn("edt_cont2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cont2)
            Me.columnedt_cont3 = New Global.System.Data.DataColumn("edt_cont3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cont3)
            Me.columnedt_cont4 = New Global.System.Data.DataColumn("edt_cont4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cont4)
            Me.columnedt_cont5 = New Global.System.Data.DataColumn("edt_cont5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cont5)
            Me.columnedt_cont6 = New Global.System.Data.DataColumn("edt_cont6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cont6)
            Me.columnedt_cont7 = New Global.System.Data.DataColumn("edt_cont7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cont7)
            Me.columnedt_cont8 = New Global.System.Data.DataColumn("edt_cont8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cont8)
            Me.columnedt_cont9 = New Global.System.Data.DataColumn("edt_cont9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cont9)
            Me.columnedt_cont10 = New Global.System.Data.DataColumn("edt_cont10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedt_cont10)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpatern_id}, true))
            Me.columnpatern_id.AllowDBNull = false
            Me.columnpatern_id.Unique = true
            Me.columnpatern_id.MaxLength = 10
            Me.columnsort_cond1.MaxLength = 2147483647
            Me.columnsort_cond2.MaxLength = 2147483647
            Me.columnsort_cond3.MaxLength = 2147483647
            Me.columnsort_cond4.MaxLength = 2147483647
            Me.columnsort_cond5.MaxLength = 2147483647
            Me.columnsort_cond6.MaxLength = 2147483647
            Me.columnsort_cond7.MaxLength = 2147483647
            Me.columnsort_cond8.MaxLength = 2147483647
            Me.columnsort_cond9.MaxLength = 2147483647
            Me.columnsort_cond10.MaxLength = 2147483647
            Me.columndel_cond1.MaxLength = 2147483647
            Me.columndel_cond2.MaxLength = 2147483647
            Me.columndel_cond3.MaxLength = 2147483647
            Me.columndel_cond4.MaxLength = 2147483647
            Me.columndel_cond5.MaxLength = 2147483647
            Me.columncopy_cond1.MaxLength = 2147483647
            Me.columncopy_cond2.MaxLength = 2147483647
            Me.columncopy_cond3.MaxLength = 2147483647
            Me.columncopy_cond4.MaxLength = 2147483647
            Me.columncopy_cond5.MaxLength = 2147483647
            Me.columncopycont1.MaxLength = 2147483647
            Me.columncopycont2.MaxLength = 2147483647
            Me.columncopycont3.MaxLength = 2147483647
            Me.columncopycont4.MaxLength = 2147483647
            Me.columncopycont5.MaxLength = 2147483647
            Me.columnedt_cond1.MaxLength = 2147483647
            Me.columnedt_cond2.MaxLength = 2147483647
            Me.columnedt_cond3.MaxLength = 2147483647
            Me.columnedt_cond4.MaxLength = 2147483647
            Me.columnedt_cond5.MaxLength = 2147483647
            Me.columnedt_cond6.MaxLength = 2147483647
            Me.columnedt_cond7.MaxLength = 2147483647
            Me.columnedt_cond8.MaxLength = 2147483647
            Me.columnedt_cond9.MaxLength = 2147483647
            Me.columnedt_cond10.MaxLength = 2147483647
            Me.columnedt_cont1.MaxLength = 2147483647
            Me.columnedt_cont2.MaxLength = 2147483647
            Me.columnedt_cont3.MaxLength = 2147483647
            Me.columnedt_cont4.MaxLength = 2147483647
            Me.columnedt_cont5.MaxLength = 2147483647
            Me.columnedt_cont6.MaxLength = 2147483647
            Me.columnedt_cont7.MaxLength = 2147483647
            Me.columnedt_cont8.MaxLength = 2147483647
            Me.columnedt_cont9.MaxLength = 2147483647
            Me.columnedt_cont10.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newocnv_cva_tblRow() As ocnv_cva_tblRow
            Return CType(Me.NewRow,ocnv_cva_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ocnv_cva_tblRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ocnv_cva_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ocnv_cva_tblRowChangedEvent) Is Nothing) Then
                RaiseEvent ocnv_cva_tblRowChanged(Me, New ocnv_cva_tblRowChangeEvent(CType(e.Row,ocnv_cva_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ocnv_cva_tblRowChangingEvent) Is Nothing) Then
                RaiseEvent ocnv_cva_tblRowChanging(Me, New ocnv_cva_tblRowChangeEvent(CType(e.Row,ocnv_cva_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ocnv_cva_tblRowDeletedEvent) Is Nothing) Then
                RaiseEvent ocnv_cva_tblRowDeleted(Me, New ocnv_cva_tblRowChangeEvent(CType(e.Row,ocnv_cva_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ocnv_cva_tblRowDeletingEvent) Is Nothing) Then
                RaiseEvent ocnv_cva_tblRowDeleting(Me, New ocnv_cva_tblRowChangeEvent(CType(e.Row,ocnv_cva_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeocnv_cva_tblRow(ByVal row As ocnv_cva_tblRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As actconvertDataSet = New actconvertDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ocnv_cva_tblDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ocnv_cva_edt_tblDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnpatern_id As Global.System.Data.DataColumn
        
        Private columno_position_no As Global.System.Data.DataColumn
        
        Private columno_item_type As Global.System.Data.DataColumn
        
        Private columno_item_under As Global.System.Data.DataColumn
        
        Private columncal_way As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ocnv_cva_edt_tbl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property patern_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatern_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property o_position_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columno_position_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property o_item_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columno_item_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property o_item_underColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columno_item_under
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cal_wayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncal_way
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ocnv_cva_edt_tblRow
            Get
                Return CType(Me.Rows(index),ocnv_cva_edt_tblRow)
            End Get
        End Property
        
        Public Event ocnv_cva_edt_tblRowChanging As ocnv_cva_edt_tblRowChangeEventHandler
        
        Public Event ocnv_cva_edt_tblRowChanged As ocnv_cva_edt_tblRowChangeEventHandler
        
        Public Event ocnv_cva_edt_tblRowDeleting As ocnv_cva_edt_tblRowChangeEventHandler
        
    End Class
    
End Class
