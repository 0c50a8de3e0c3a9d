Option Strict Off
Option Explicit On

Partial Public Class actconvertDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ocnv_cva_tblRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sort_cond3() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.sort_cond3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'sort_cond3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.sort_cond3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sort_cond4() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.sort_cond4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'sort_cond4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.sort_cond4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sort_cond5() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.sort_cond5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'sort_cond5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.sort_cond5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sort_cond6() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.sort_cond6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'sort_cond6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.sort_cond6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sort_cond7() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.sort_cond7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'sort_cond7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.sort_cond7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sort_cond8() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.sort_cond8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'sort_cond8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.sort_cond8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sort_cond9() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.sort_cond9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'sort_cond9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.sort_cond9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sort_cond10() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.sort_cond10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'sort_cond10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.sort_cond10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property job_order2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.job_order2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'job_order2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.job_order2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property del_cond1() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.del_cond1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'del_cond1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.del_cond1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property del_cond2() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.del_cond2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'del_cond2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.del_cond2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property del_cond3() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.del_cond3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'del_cond3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.del_cond3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property del_cond4() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.del_cond4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'del_cond4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.del_cond4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property del_cond5() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.del_cond5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'del_cond5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.del_cond5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property job_order3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.job_order3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'job_order3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.job_order3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copy_cond1() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.copy_cond1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'copy_cond1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.copy_cond1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copy_cond2() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.copy_cond2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'copy_cond2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.copy_cond2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copy_cond3() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.copy_cond3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'copy_cond3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.copy_cond3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copy_cond4() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.copy_cond4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'copy_cond4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.copy_cond4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copy_cond5() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.copy_cond5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'copy_cond5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.copy_cond5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copycont1() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.copycont1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'copycont1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.copycont1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copycont2() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.copycont2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'copycont2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.copycont2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copycont3() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.copycont3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'copycont3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.copycont3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copycont4() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.copycont4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'copycont4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.copycont4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copycont5() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.copycont5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'copycont5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.copycont5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property job_order4() As Short
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.job_order4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'job_order4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.job_order4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cond1() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cond1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cond1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cond1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cond2() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cond2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cond2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cond2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cond3() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cond3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cond3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cond3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cond4() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cond4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cond4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cond4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cond5() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cond5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cond5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cond5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cond6() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cond6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cond6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cond6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cond7() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cond7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cond7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cond7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cond8() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cond8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cond8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cond8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cond9() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cond9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cond9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cond9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cond10() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cond10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cond10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cond10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cont1() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cont1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cont1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cont1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cont2() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cont2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cont2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cont2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cont3() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cont3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cont3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cont3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cont4() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cont4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cont4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cont4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cont5() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cont5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cont5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cont5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cont6() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cont6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cont6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cont6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property edt_cont7() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.edt_cont7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'edt_cont7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.edt_cont7Column) = value
            End Set
        End Property
        
    End Class
    
End Class
