Option Strict Off
Option Explicit On

Partial Public Class actconvertDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class jdl_tblRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property J_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablejdl_tbl.J_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'jdl_tbl' にある列 'J_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablejdl_tbl.J_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property j_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablejdl_tbl.j_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'jdl_tbl' にある列 'j_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablejdl_tbl.j_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property j_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablejdl_tbl.j_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'jdl_tbl' にある列 'j_5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablejdl_tbl.j_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property j_6() As String
            Get
                Try 
                    Return CType(Me(Me.tablejdl_tbl.j_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'jdl_tbl' にある列 'j_6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablejdl_tbl.j_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property j_7() As String
            Get
                Try 
                    Return CType(Me(Me.tablejdl_tbl.j_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'jdl_tbl' にある列 'j_7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablejdl_tbl.j_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property j_8() As String
            Get
                Try 
                    Return CType(Me(Me.tablejdl_tbl.j_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'jdl_tbl' にある列 'j_8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablejdl_tbl.j_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property j_9() As String
            Get
                Try 
                    Return CType(Me(Me.tablejdl_tbl.j_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'jdl_tbl' にある列 'j_9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablejdl_tbl.j_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property j_10() As String
            Get
                Try 
                    Return CType(Me(Me.tablejdl_tbl.j_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'jdl_tbl' にある列 'j_10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablejdl_tbl.j_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isj_1Null() As Boolean
            Return Me.IsNull(Me.tablejdl_tbl.j_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setj_1Null()
            Me(Me.tablejdl_tbl.j_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isj_2Null() As Boolean
            Return Me.IsNull(Me.tablejdl_tbl.j_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setj_2Null()
            Me(Me.tablejdl_tbl.j_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJ_3Null() As Boolean
            Return Me.IsNull(Me.tablejdl_tbl.J_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJ_3Null()
            Me(Me.tablejdl_tbl.J_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isj_4Null() As Boolean
            Return Me.IsNull(Me.tablejdl_tbl.j_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setj_4Null()
            Me(Me.tablejdl_tbl.j_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isj_5Null() As Boolean
            Return Me.IsNull(Me.tablejdl_tbl.j_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setj_5Null()
            Me(Me.tablejdl_tbl.j_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isj_6Null() As Boolean
            Return Me.IsNull(Me.tablejdl_tbl.j_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setj_6Null()
            Me(Me.tablejdl_tbl.j_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isj_7Null() As Boolean
            Return Me.IsNull(Me.tablejdl_tbl.j_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setj_7Null()
            Me(Me.tablejdl_tbl.j_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isj_8Null() As Boolean
            Return Me.IsNull(Me.tablejdl_tbl.j_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setj_8Null()
            Me(Me.tablejdl_tbl.j_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isj_9Null() As Boolean
            Return Me.IsNull(Me.tablejdl_tbl.j_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setj_9Null()
            Me(Me.tablejdl_tbl.j_9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isj_10Null() As Boolean
            Return Me.IsNull(Me.tablejdl_tbl.j_10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setj_10Null()
            Me(Me.tablejdl_tbl.j_10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ocnv_cal_tbl2Row
        Inherits Global.System.Data.DataRow
        
        Private tableocnv_cal_tbl2 As ocnv_cal_tbl2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableocnv_cal_tbl2 = CType(Me.Table,ocnv_cal_tbl2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patern_id() As String
            Get
                Return CType(Me(Me.tableocnv_cal_tbl2.patern_idColumn),String)
            End Get
            Set
                Me(Me.tableocnv_cal_tbl2.patern_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property o_position_no() As Short
            Get
                Return CType(Me(Me.tableocnv_cal_tbl2.o_position_noColumn),Short)
            End Get
            Set
                Me(Me.tableocnv_cal_tbl2.o_position_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cal_way() As Byte
            Get
                Return CType(Me(Me.tableocnv_cal_tbl2.cal_wayColumn),Byte)
            End Get
            Set
                Me(Me.tableocnv_cal_tbl2.cal_wayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no() As Integer
            Get
                Return CType(Me(Me.tableocnv_cal_tbl2.noColumn),Integer)
            End Get
            Set
                Me(Me.tableocnv_cal_tbl2.noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cal_area1() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cal_tbl2.cal_area1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cal_tbl2' にある列 'cal_area1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cal_tbl2.cal_area1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cal_area2() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cal_tbl2.cal_area2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cal_tbl2' にある列 'cal_area2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cal_tbl2.cal_area2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cal_area3() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cal_tbl2.cal_area3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cal_tbl2' にある列 'cal_area3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cal_tbl2.cal_area3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cal_area4() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cal_tbl2.cal_area4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cal_tbl2' にある列 'cal_area4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cal_tbl2.cal_area4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cal_area5() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cal_tbl2.cal_area5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cal_tbl2' にある列 'cal_area5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cal_tbl2.cal_area5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cal_area6() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cal_tbl2.cal_area6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cal_tbl2' にある列 'cal_area6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cal_tbl2.cal_area6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cal_area7() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cal_tbl2.cal_area7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cal_tbl2' にある列 'cal_area7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cal_tbl2.cal_area7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cal_area8() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cal_tbl2.cal_area8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cal_tbl2' にある列 'cal_area8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cal_tbl2.cal_area8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cal_area9() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cal_tbl2.cal_area9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cal_tbl2' にある列 'cal_area9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cal_tbl2.cal_area9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cal_area10() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cal_tbl2.cal_area10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cal_tbl2' にある列 'cal_area10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cal_tbl2.cal_area10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscal_area1Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cal_tbl2.cal_area1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcal_area1Null()
            Me(Me.tableocnv_cal_tbl2.cal_area1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscal_area2Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cal_tbl2.cal_area2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcal_area2Null()
            Me(Me.tableocnv_cal_tbl2.cal_area2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscal_area3Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cal_tbl2.cal_area3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcal_area3Null()
            Me(Me.tableocnv_cal_tbl2.cal_area3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscal_area4Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cal_tbl2.cal_area4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcal_area4Null()
            Me(Me.tableocnv_cal_tbl2.cal_area4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscal_area5Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cal_tbl2.cal_area5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcal_area5Null()
            Me(Me.tableocnv_cal_tbl2.cal_area5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscal_area6Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cal_tbl2.cal_area6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcal_area6Null()
            Me(Me.tableocnv_cal_tbl2.cal_area6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscal_area7Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cal_tbl2.cal_area7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcal_area7Null()
            Me(Me.tableocnv_cal_tbl2.cal_area7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscal_area8Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cal_tbl2.cal_area8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcal_area8Null()
            Me(Me.tableocnv_cal_tbl2.cal_area8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscal_area9Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cal_tbl2.cal_area9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcal_area9Null()
            Me(Me.tableocnv_cal_tbl2.cal_area9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscal_area10Null() As Boolean
            Return Me.IsNull(Me.tableocnv_cal_tbl2.cal_area10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcal_area10Null()
            Me(Me.tableocnv_cal_tbl2.cal_area10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ocnv_tblRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ocnv_tblRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ocnv_tblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ocnv_tblRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class icnv_tblRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As icnv_tblRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As icnv_tblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As icnv_tblRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class kick_tblRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As kick_tblRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As kick_tblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As kick_tblRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ocnv_cal_tblRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ocnv_cal_tblRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ocnv_cal_tblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ocnv_cal_tblRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class patern_tblRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As patern_tblRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As patern_tblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As patern_tblRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ocnv_cva_tblRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ocnv_cva_tblRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ocnv_cva_tblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ocnv_cva_tblRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ocnv_cva_edt_tblRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ocnv_cva_edt_tblRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ocnv_cva_edt_tblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ocnv_cva_edt_tblRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class pshd_tblRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As pshd_tblRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As pshd_tblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As pshd_tblRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class jdl_tblRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As jdl_tblRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As jdl_tblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As jdl_tblRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ocnv_cal_tbl2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ocnv_cal_tbl2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
    End Class
    
End Class
