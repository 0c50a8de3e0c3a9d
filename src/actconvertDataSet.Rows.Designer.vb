Option Strict Off
Option Explicit On

Partial Public Class actconvertDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ocnv_cal_tbl2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ocnv_cal_tbl2RowDeletedEvent) Is Nothing) Then
                RaiseEvent ocnv_cal_tbl2RowDeleted(Me, New ocnv_cal_tbl2RowChangeEvent(CType(e.Row,ocnv_cal_tbl2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ocnv_cal_tbl2RowDeletingEvent) Is Nothing) Then
                RaiseEvent ocnv_cal_tbl2RowDeleting(Me, New ocnv_cal_tbl2RowChangeEvent(CType(e.Row,ocnv_cal_tbl2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeocnv_cal_tbl2Row(ByVal row As ocnv_cal_tbl2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As actconvertDataSet = New actconvertDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ocnv_cal_tbl2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ocnv_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tableocnv_tbl As ocnv_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableocnv_tbl = CType(Me.Table,ocnv_tblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patern_id() As String
            Get
                Return CType(Me(Me.tableocnv_tbl.patern_idColumn),String)
            End Get
            Set
                Me(Me.tableocnv_tbl.patern_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property o_position_no() As Short
            Get
                Return CType(Me(Me.tableocnv_tbl.o_position_noColumn),Short)
            End Get
            Set
                Me(Me.tableocnv_tbl.o_position_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property o_item_no() As Short
            Get
                Return CType(Me(Me.tableocnv_tbl.o_item_noColumn),Short)
            End Get
            Set
                Me(Me.tableocnv_tbl.o_item_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property o_item_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_tbl.o_item_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_tbl' にある列 'o_item_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_tbl.o_item_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_position_no() As Short
            Get
                Try 
                    Return CType(Me(Me.tableocnv_tbl.i_position_noColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_tbl' にある列 'i_position_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_tbl.i_position_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iso_item_nameNull() As Boolean
            Return Me.IsNull(Me.tableocnv_tbl.o_item_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seto_item_nameNull()
            Me(Me.tableocnv_tbl.o_item_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi_position_noNull() As Boolean
            Return Me.IsNull(Me.tableocnv_tbl.i_position_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti_position_noNull()
            Me(Me.tableocnv_tbl.i_position_noColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class icnv_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tableicnv_tbl As icnv_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableicnv_tbl = CType(Me.Table,icnv_tblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patern_id() As String
            Get
                Return CType(Me(Me.tableicnv_tbl.patern_idColumn),String)
            End Get
            Set
                Me(Me.tableicnv_tbl.patern_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_position_no() As Short
            Get
                Return CType(Me(Me.tableicnv_tbl.i_position_noColumn),Short)
            End Get
            Set
                Me(Me.tableicnv_tbl.i_position_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_item_no() As Short
            Get
                Return CType(Me(Me.tableicnv_tbl.i_item_noColumn),Short)
            End Get
            Set
                Me(Me.tableicnv_tbl.i_item_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_item_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableicnv_tbl.i_item_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'icnv_tbl' にある列 'i_item_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableicnv_tbl.i_item_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_item_type() As Boolean
            Get
                Return CType(Me(Me.tableicnv_tbl.i_item_typeColumn),Boolean)
            End Get
            Set
                Me(Me.tableicnv_tbl.i_item_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sum_sort_key() As Boolean
            Get
                Return CType(Me(Me.tableicnv_tbl.sum_sort_keyColumn),Boolean)
            End Get
            Set
                Me(Me.tableicnv_tbl.sum_sort_keyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property priority_order() As String
            Get
                Try 
                    Return CType(Me(Me.tableicnv_tbl.priority_orderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'icnv_tbl' にある列 'priority_order' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableicnv_tbl.priority_orderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sort_order() As Boolean
            Get
                Return CType(Me(Me.tableicnv_tbl.sort_orderColumn),Boolean)
            End Get
            Set
                Me(Me.tableicnv_tbl.sort_orderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi_item_nameNull() As Boolean
            Return Me.IsNull(Me.tableicnv_tbl.i_item_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti_item_nameNull()
            Me(Me.tableicnv_tbl.i_item_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispriority_orderNull() As Boolean
            Return Me.IsNull(Me.tableicnv_tbl.priority_orderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpriority_orderNull()
            Me(Me.tableicnv_tbl.priority_orderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class kick_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tablekick_tbl As kick_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekick_tbl = CType(Me.Table,kick_tblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patern_id() As String
            Get
                Return CType(Me(Me.tablekick_tbl.patern_idColumn),String)
            End Get
            Set
                Me(Me.tablekick_tbl.patern_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inp_file_name() As String
            Get
                Return CType(Me(Me.tablekick_tbl.inp_file_nameColumn),String)
            End Get
            Set
                Me(Me.tablekick_tbl.inp_file_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property out_file_name() As String
            Get
                Return CType(Me(Me.tablekick_tbl.out_file_nameColumn),String)
            End Get
            Set
                Me(Me.tablekick_tbl.out_file_nameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ocnv_cal_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tableocnv_cal_tbl As ocnv_cal_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableocnv_cal_tbl = CType(Me.Table,ocnv_cal_tblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patern_id() As String
            Get
                Return CType(Me(Me.tableocnv_cal_tbl.patern_idColumn),String)
            End Get
            Set
                Me(Me.tableocnv_cal_tbl.patern_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property o_position_no() As Short
            Get
                Return CType(Me(Me.tableocnv_cal_tbl.o_position_noColumn),Short)
            End Get
            Set
                Me(Me.tableocnv_cal_tbl.o_position_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cal_way() As String
            Get
                Return CType(Me(Me.tableocnv_cal_tbl.cal_wayColumn),String)
            End Get
            Set
                Me(Me.tableocnv_cal_tbl.cal_wayColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class patern_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tablepatern_tbl As patern_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepatern_tbl = CType(Me.Table,patern_tblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patern_id() As String
            Get
                Return CType(Me(Me.tablepatern_tbl.patern_idColumn),String)
            End Get
            Set
                Me(Me.tablepatern_tbl.patern_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patern_name() As String
            Get
                Return CType(Me(Me.tablepatern_tbl.patern_nameColumn),String)
            End Get
            Set
                Me(Me.tablepatern_tbl.patern_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jpn_chg_flg() As Boolean
            Get
                Return CType(Me(Me.tablepatern_tbl.jpn_chg_flgColumn),Boolean)
            End Get
            Set
                Me(Me.tablepatern_tbl.jpn_chg_flgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jpn_chg_cd() As String
            Get
                Try 
                    Return CType(Me(Me.tablepatern_tbl.jpn_chg_cdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'patern_tbl' にある列 'jpn_chg_cd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepatern_tbl.jpn_chg_cdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sum_flg() As Boolean
            Get
                Return CType(Me(Me.tablepatern_tbl.sum_flgColumn),Boolean)
            End Get
            Set
                Me(Me.tablepatern_tbl.sum_flgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sepa_char_i() As String
            Get
                Return CType(Me(Me.tablepatern_tbl.sepa_char_iColumn),String)
            End Get
            Set
                Me(Me.tablepatern_tbl.sepa_char_iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sepa_char_o() As String
            Get
                Try 
                    Return CType(Me(Me.tablepatern_tbl.sepa_char_oColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'patern_tbl' にある列 'sepa_char_o' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepatern_tbl.sepa_char_oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property siege_char_i() As String
            Get
                Try 
                    Return CType(Me(Me.tablepatern_tbl.siege_char_iColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'patern_tbl' にある列 'siege_char_i' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepatern_tbl.siege_char_iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property siege_char_o() As String
            Get
                Try 
                    Return CType(Me(Me.tablepatern_tbl.siege_char_oColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'patern_tbl' にある列 'siege_char_o' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepatern_tbl.siege_char_oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patern_exp() As String
            Get
                Try 
                    Return CType(Me(Me.tablepatern_tbl.patern_expColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'patern_tbl' にある列 'patern_exp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepatern_tbl.patern_expColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property head_posision() As Byte
            Get
                Return CType(Me(Me.tablepatern_tbl.head_posisionColumn),Byte)
            End Get
            Set
                Me(Me.tablepatern_tbl.head_posisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data_posision() As Byte
            Get
                Return CType(Me(Me.tablepatern_tbl.data_posisionColumn),Byte)
            End Get
            Set
                Me(Me.tablepatern_tbl.data_posisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property head_out() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepatern_tbl.head_outColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'patern_tbl' にある列 'head_out' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepatern_tbl.head_outColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cv_aft_job() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepatern_tbl.cv_aft_jobColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'patern_tbl' にある列 'cv_aft_job' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepatern_tbl.cv_aft_jobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjpn_chg_cdNull() As Boolean
            Return Me.IsNull(Me.tablepatern_tbl.jpn_chg_cdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjpn_chg_cdNull()
            Me(Me.tablepatern_tbl.jpn_chg_cdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issepa_char_oNull() As Boolean
            Return Me.IsNull(Me.tablepatern_tbl.sepa_char_oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsepa_char_oNull()
            Me(Me.tablepatern_tbl.sepa_char_oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issiege_char_iNull() As Boolean
            Return Me.IsNull(Me.tablepatern_tbl.siege_char_iColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsiege_char_iNull()
            Me(Me.tablepatern_tbl.siege_char_iColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issiege_char_oNull() As Boolean
            Return Me.IsNull(Me.tablepatern_tbl.siege_char_oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsiege_char_oNull()
            Me(Me.tablepatern_tbl.siege_char_oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispatern_expNull() As Boolean
            Return Me.IsNull(Me.tablepatern_tbl.patern_expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpatern_expNull()
            Me(Me.tablepatern_tbl.patern_expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishead_outNull() As Boolean
            Return Me.IsNull(Me.tablepatern_tbl.head_outColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethead_outNull()
            Me(Me.tablepatern_tbl.head_outColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscv_aft_jobNull() As Boolean
            Return Me.IsNull(Me.tablepatern_tbl.cv_aft_jobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcv_aft_jobNull()
            Me(Me.tablepatern_tbl.cv_aft_jobColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ocnv_cva_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tableocnv_cva_tbl As ocnv_cva_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableocnv_cva_tbl = CType(Me.Table,ocnv_cva_tblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patern_id() As String
            Get
                Return CType(Me(Me.tableocnv_cva_tbl.patern_idColumn),String)
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.patern_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property job_order1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.job_order1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'job_order1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.job_order1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sort_cond1() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.sort_cond1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'sort_cond1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.sort_cond1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sort_cond2() As String
            Get
                Try 
                    Return CType(Me(Me.tableocnv_cva_tbl.sort_cond2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ocnv_cva_tbl' にある列 'sort_cond2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableocnv_cva_tbl.sort_cond2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
