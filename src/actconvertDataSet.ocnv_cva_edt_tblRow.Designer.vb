Partial Public Class actconvertDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ocnv_cva_tblRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cont8() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cont8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cont8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cont8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cont9() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cont9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cont9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cont9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cont10() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cont10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cont10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cont10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjob_order1Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.job_order1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjob_order1Null()
            Me(Me.tableocnv_cva_tbl.job_order1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issort_cond1Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.sort_cond1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsort_cond1Null()
            Me(Me.tableocnv_cva_tbl.sort_cond1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issort_cond2Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.sort_cond2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsort_cond2Null()
            Me(Me.tableocnv_cva_tbl.sort_cond2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issort_cond3Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.sort_cond3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsort_cond3Null()
            Me(Me.tableocnv_cva_tbl.sort_cond3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issort_cond4Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.sort_cond4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsort_cond4Null()
            Me(Me.tableocnv_cva_tbl.sort_cond4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issort_cond5Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.sort_cond5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsort_cond5Null()
            Me(Me.tableocnv_cva_tbl.sort_cond5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issort_cond6Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.sort_cond6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsort_cond6Null()
            Me(Me.tableocnv_cva_tbl.sort_cond6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issort_cond7Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.sort_cond7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsort_cond7Null()
            Me(Me.tableocnv_cva_tbl.sort_cond7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issort_cond8Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.sort_cond8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsort_cond8Null()
            Me(Me.tableocnv_cva_tbl.sort_cond8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issort_cond9Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.sort_cond9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsort_cond9Null()
            Me(Me.tableocnv_cva_tbl.sort_cond9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issort_cond10Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.sort_cond10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsort_cond10Null()
            Me(Me.tableocnv_cva_tbl.sort_cond10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjob_order2Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.job_order2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjob_order2Null()
            Me(Me.tableocnv_cva_tbl.job_order2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdel_cond1Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.del_cond1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdel_cond1Null()
            Me(Me.tableocnv_cva_tbl.del_cond1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdel_cond2Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.del_cond2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdel_cond2Null()
            Me(Me.tableocnv_cva_tbl.del_cond2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdel_cond3Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.del_cond3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdel_cond3Null()
            Me(Me.tableocnv_cva_tbl.del_cond3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdel_cond4Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.del_cond4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdel_cond4Null()
            Me(Me.tableocnv_cva_tbl.del_cond4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdel_cond5Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.del_cond5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdel_cond5Null()
            Me(Me.tableocnv_cva_tbl.del_cond5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjob_order3Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.job_order3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjob_order3Null()
            Me(Me.tableocnv_cva_tbl.job_order3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscopy_cond1Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.copy_cond1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcopy_cond1Null()
            Me(Me.tableocnv_cva_tbl.copy_cond1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscopy_cond2Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.copy_cond2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcopy_cond2Null()
            Me(Me.tableocnv_cva_tbl.copy_cond2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscopy_cond3Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.copy_cond3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcopy_cond3Null()
            Me(Me.tableocnv_cva_tbl.copy_cond3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscopy_cond4Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.copy_cond4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcopy_cond4Null()
            Me(Me.tableocnv_cva_tbl.copy_cond4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscopy_cond5Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.copy_cond5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcopy_cond5Null()
            Me(Me.tableocnv_cva_tbl.copy_cond5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscopycont1Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.copycont1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcopycont1Null()
            Me(Me.tableocnv_cva_tbl.copycont1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscopycont2Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.copycont2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcopycont2Null()
            Me(Me.tableocnv_cva_tbl.copycont2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscopycont3Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.copycont3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcopycont3Null()
            Me(Me.tableocnv_cva_tbl.copycont3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscopycont4Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.copycont4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcopycont4Null()
            Me(Me.tableocnv_cva_tbl.copycont4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscopycont5Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.copycont5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcopycont5Null()
            Me(Me.tableocnv_cva_tbl.copycont5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjob_order4Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.job_order4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjob_order4Null()
            Me(Me.tableocnv_cva_tbl.job_order4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cond1Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cond1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cond1Null()
            Me(Me.tableocnv_cva_tbl.edt_cond1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cond2Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cond2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cond2Null()
            Me(Me.tableocnv_cva_tbl.edt_cond2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cond3Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cond3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cond3Null()
            Me(Me.tableocnv_cva_tbl.edt_cond3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cond4Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cond4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cond4Null()
            Me(Me.tableocnv_cva_tbl.edt_cond4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cond5Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cond5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cond5Null()
            Me(Me.tableocnv_cva_tbl.edt_cond5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cond6Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cond6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cond6Null()
            Me(Me.tableocnv_cva_tbl.edt_cond6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cond7Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cond7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cond7Null()
            Me(Me.tableocnv_cva_tbl.edt_cond7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cond8Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cond8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cond8Null()
            Me(Me.tableocnv_cva_tbl.edt_cond8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cond9Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cond9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cond9Null()
            Me(Me.tableocnv_cva_tbl.edt_cond9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cond10Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cond10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cond10Null()
            Me(Me.tableocnv_cva_tbl.edt_cond10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cont1Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cont1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cont1Null()
            Me(Me.tableocnv_cva_tbl.edt_cont1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cont2Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cont2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cont2Null()
            Me(Me.tableocnv_cva_tbl.edt_cont2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cont3Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cont3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cont3Null()
            Me(Me.tableocnv_cva_tbl.edt_cont3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cont4Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cont4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cont4Null()
            Me(Me.tableocnv_cva_tbl.edt_cont4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cont5Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cont5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cont5Null()
            Me(Me.tableocnv_cva_tbl.edt_cont5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cont6Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cont6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cont6Null()
            Me(Me.tableocnv_cva_tbl.edt_cont6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cont7Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cont7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cont7Null()
            Me(Me.tableocnv_cva_tbl.edt_cont7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cont8Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cont8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cont8Null()
            Me(Me.tableocnv_cva_tbl.edt_cont8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cont9Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cont9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cont9Null()
            Me(Me.tableocnv_cva_tbl.edt_cont9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isedt_cont10Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_tbl.edt_cont10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setedt_cont10Null()
            Me(Me.tableocnv_cva_tbl.edt_cont10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ocnv_cva_edt_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tableocnv_cva_edt_tbl As ocnv_cva_edt_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableocnv_cva_edt_tbl = CType(Me.Table,ocnv_cva_edt_tblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patern_id() As String
            Get
                Return CType(Me(Me.tableocnv_cva_edt_tbl.patern_idColumn),String)
            End Get
            Set
                Me(Me.tableocnv_cva_edt_tbl.patern_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property o_position_no() As Short
            Get
                Return CType(Me(Me.tableocnv_cva_edt_tbl.o_position_noColumn),Short)
            End Get
            Set
                Me(Me.tableocnv_cva_edt_tbl.o_position_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property o_item_type() As Boolean
            Get
                Return CType(Me(Me.tableocnv_cva_edt_tbl.o_item_typeColumn),Boolean)
            End Get
            Set
                Me(Me.tableocnv_cva_edt_tbl.o_item_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property o_item_under() As Integer
            Get
                Return CType(Me(Me.tableocnv_cva_edt_tbl.o_item_underColumn),Integer)
            End Get
            Set
                Me(Me.tableocnv_cva_edt_tbl.o_item_underColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cal_way() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_edt_tbl.cal_wayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_edt_tbl' にある列 'cal_way' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_edt_tbl.cal_wayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscal_wayNull() As Boolean
            Return Me.IsNull(Me.tableocnv_cva_edt_tbl.cal_wayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcal_wayNull()
            Me(Me.tableocnv_cva_edt_tbl.cal_wayColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class pshd_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tablepshd_tbl As pshd_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepshd_tbl = CType(Me.Table,pshd_tblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patern_id() As String
            Get
                Return CType(Me(Me.tablepshd_tbl.patern_idColumn),String)
            End Get
            Set
                Me(Me.tablepshd_tbl.patern_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property out_r() As String
            Get
                Return CType(Me(Me.tablepshd_tbl.out_rColumn),String)
            End Get
            Set
                Me(Me.tablepshd_tbl.out_rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property record_text() As String
            Get
                Return CType(Me(Me.tablepshd_tbl.record_textColumn),String)
            End Get
            Set
                Me(Me.tablepshd_tbl.record_textColumn) = value
            End Set
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class jdl_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tablejdl_tbl As jdl_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablejdl_tbl = CType(Me.Table,jdl_tblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patern_id() As String
            Get
                Return CType(Me(Me.tablejdl_tbl.patern_idColumn),String)
            End Get
            Set
                Me(Me.tablejdl_tbl.patern_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property j_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablejdl_tbl.j_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'jdl_tbl' にある列 'j_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablejdl_tbl.j_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property j_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablejdl_tbl.j_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'jdl_tbl' にある列 'j_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablejdl_tbl.j_2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
