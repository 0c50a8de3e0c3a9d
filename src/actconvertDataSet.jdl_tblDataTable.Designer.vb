Option Strict Off
Option Explicit On

Partial Public Class actconvertDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class jdl_tblDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event jdl_tblRowChanging As jdl_tblRowChangeEventHandler
        
        Public Event jdl_tblRowChanged As jdl_tblRowChangeEventHandler
        
        Public Event jdl_tblRowDeleting As jdl_tblRowChangeEventHandler
        
        Public Event jdl_tblRowDeleted As jdl_tblRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addjdl_tblRow(ByVal row As jdl_tblRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addjdl_tblRow(ByVal patern_id As String, ByVal j_1 As String, ByVal j_2 As String, ByVal J_3 As String, ByVal j_4 As String, ByVal j_5 As String, ByVal j_6 As String, ByVal j_7 As String, ByVal j_8 As String, ByVal j_9 As String, ByVal j_10 As String) As jdl_tblRow
            Dim rowjdl_tblRow As jdl_tblRow = CType(Me.NewRow,jdl_tblRow)
            Dim columnValuesArray() As Object = New Object() {patern_id, j_1, j_2, J_3, j_4, j_5, j_6, j_7, j_8, j_9, j_10}
            rowjdl_tblRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowjdl_tblRow)
            Return rowjdl_tblRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBypatern_id(ByVal patern_id As String) As jdl_tblRow
            Return CType(Me.Rows.Find(New Object() {patern_id}),jdl_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As jdl_tblDataTable = CType(MyBase.Clone,jdl_tblDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New jdl_tblDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnpatern_id = MyBase.Columns("patern_id")
            Me.columnj_1 = MyBase.Columns("j_1")
            Me.columnj_2 = MyBase.Columns("j_2")
            Me.columnJ_3 = MyBase.Columns("J_3")
            Me.columnj_4 = MyBase.Columns("j_4")
            Me.columnj_5 = MyBase.Columns("j_5")
            Me.columnj_6 = MyBase.Columns("j_6")
            Me.columnj_7 = MyBase.Columns("j_7")
            Me.columnj_8 = MyBase.Columns("j_8")
            Me.columnj_9 = MyBase.Columns("j_9")
            Me.columnj_10 = MyBase.Columns("j_10")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnpatern_id = New Global.System.Data.DataColumn("patern_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatern_id)
            Me.columnj_1 = New Global.System.Data.DataColumn("j_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj_1)
            Me.columnj_2 = New Global.System.Data.DataColumn("j_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj_2)
            Me.columnJ_3 = New Global.System.Data.DataColumn("J_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJ_3)
            Me.columnj_4 = New Global.System.Data.DataColumn("j_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj_4)
            Me.columnj_5 = New Global.System.Data.DataColumn("j_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj_5)
            Me.columnj_6 = New Global.System.Data.DataColumn("j_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj_6)
            Me.columnj_7 = New Global.System.Data.DataColumn("j_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj_7)
            Me.columnj_8 = New Global.System.Data.DataColumn("j_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj_8)
            Me.columnj_9 = New Global.System.Data.DataColumn("j_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj_9)
            Me.columnj_10 = New Global.System.Data.DataColumn("j_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj_10)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpatern_id}, true))
            Me.columnpatern_id.AllowDBNull = false
            Me.columnpatern_id.Unique = true
            Me.columnpatern_id.MaxLength = 10
            Me.columnj_1.MaxLength = 10
            Me.columnj_2.MaxLength = 10
            Me.columnJ_3.MaxLength = 10
            Me.columnj_4.MaxLength = 10
            Me.columnj_5.MaxLength = 10
            Me.columnj_6.MaxLength = 10
            Me.columnj_7.MaxLength = 10
            Me.columnj_8.MaxLength = 10
            Me.columnj_9.MaxLength = 10
            Me.columnj_10.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newjdl_tblRow() As jdl_tblRow
            Return CType(Me.NewRow,jdl_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New jdl_tblRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(jdl_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.jdl_tblRowChangedEvent) Is Nothing) Then
                RaiseEvent jdl_tblRowChanged(Me, New jdl_tblRowChangeEvent(CType(e.Row,jdl_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.jdl_tblRowChangingEvent) Is Nothing) Then
                RaiseEvent jdl_tblRowChanging(Me, New jdl_tblRowChangeEvent(CType(e.Row,jdl_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.jdl_tblRowDeletedEvent) Is Nothing) Then
                RaiseEvent jdl_tblRowDeleted(Me, New jdl_tblRowChangeEvent(CType(e.Row,jdl_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.jdl_tblRowDeletingEvent) Is Nothing) Then
                RaiseEvent jdl_tblRowDeleting(Me, New jdl_tblRowChangeEvent(CType(e.Row,jdl_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removejdl_tblRow(ByVal row As jdl_tblRow)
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
            attribute2.FixedValue = "jdl_tblDataTable"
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
    Partial Public Class ocnv_cal_tbl2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnpatern_id As Global.System.Data.DataColumn
        
        Private columno_position_no As Global.System.Data.DataColumn
        
        Private columncal_way As Global.System.Data.DataColumn
        
        Private columnno As Global.System.Data.DataColumn
        
        Private columncal_area1 As Global.System.Data.DataColumn
        
        Private columncal_area2 As Global.System.Data.DataColumn
        
        Private columncal_area3 As Global.System.Data.DataColumn
        
        Private columncal_area4 As Global.System.Data.DataColumn
        
        Private columncal_area5 As Global.System.Data.DataColumn
        
        Private columncal_area6 As Global.System.Data.DataColumn
        
        Private columncal_area7 As Global.System.Data.DataColumn
        
        Private columncal_area8 As Global.System.Data.DataColumn
        
        Private columncal_area9 As Global.System.Data.DataColumn
        
        Private columncal_area10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ocnv_cal_tbl2"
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
        Public ReadOnly Property cal_wayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncal_way
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cal_area1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncal_area1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cal_area2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncal_area2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cal_area3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncal_area3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cal_area4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncal_area4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cal_area5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncal_area5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cal_area6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncal_area6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cal_area7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncal_area7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cal_area8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncal_area8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cal_area9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncal_area9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cal_area10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncal_area10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ocnv_cal_tbl2Row
            Get
                Return CType(Me.Rows(index),ocnv_cal_tbl2Row)
            End Get
        End Property
        
        Public Event ocnv_cal_tbl2RowChanging As ocnv_cal_tbl2RowChangeEventHandler
        
        Public Event ocnv_cal_tbl2RowChanged As ocnv_cal_tbl2RowChangeEventHandler
        
        Public Event ocnv_cal_tbl2RowDeleting As ocnv_cal_tbl2RowChangeEventHandler
        
        Public Event ocnv_cal_tbl2RowDeleted As ocnv_cal_tbl2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addocnv_cal_tbl2Row(ByVal row As ocnv_cal_tbl2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addocnv_cal_tbl2Row( _
                    ByVal patern_id As String,  _
                    ByVal o_position_no As Short,  _
                    ByVal cal_way As Byte,  _
                    ByVal no As Integer,  _
                    ByVal cal_area1 As String,  _
                    ByVal cal_area2 As String,  _
                    ByVal cal_area3 As String,  _
                    ByVal cal_area4 As String,  _
                    ByVal cal_area5 As String,  _
                    ByVal cal_area6 As String,  _
                    ByVal cal_area7 As String,  _
                    ByVal cal_area8 As String,  _
                    ByVal cal_area9 As String,  _
                    ByVal cal_area10 As String) As ocnv_cal_tbl2Row
            Dim rowocnv_cal_tbl2Row As ocnv_cal_tbl2Row = CType(Me.NewRow,ocnv_cal_tbl2Row)
            Dim columnValuesArray() As Object = New Object() {patern_id, o_position_no, cal_way, no, cal_area1, cal_area2, cal_area3, cal_area4, cal_area5, cal_area6, cal_area7, cal_area8, cal_area9, cal_area10}
            rowocnv_cal_tbl2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowocnv_cal_tbl2Row)
            Return rowocnv_cal_tbl2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBypatern_ido_position_nocal_wayno(ByVal patern_id As String, ByVal o_position_no As Short, ByVal cal_way As Byte, ByVal no As Integer) As ocnv_cal_tbl2Row
            Return CType(Me.Rows.Find(New Object() {patern_id, o_position_no, cal_way, no}),ocnv_cal_tbl2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ocnv_cal_tbl2DataTable = CType(MyBase.Clone,ocnv_cal_tbl2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ocnv_cal_tbl2DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnpatern_id = MyBase.Columns("patern_id")
            Me.columno_position_no = MyBase.Columns("o_position_no")
            Me.columncal_way = MyBase.Columns("cal_way")
            Me.columnno = MyBase.Columns("no")
            Me.columncal_area1 = MyBase.Columns("cal_area1")
            Me.columncal_area2 = MyBase.Columns("cal_area2")
            Me.columncal_area3 = MyBase.Columns("cal_area3")
            Me.columncal_area4 = MyBase.Columns("cal_area4")
            Me.columncal_area5 = MyBase.Columns("cal_area5")
            Me.columncal_area6 = MyBase.Columns("cal_area6")
            Me.columncal_area7 = MyBase.Columns("cal_area7")
            Me.columncal_area8 = MyBase.Columns("cal_area8")
            Me.columncal_area9 = MyBase.Columns("cal_area9")
            Me.columncal_area10 = MyBase.Columns("cal_area10")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnpatern_id = New Global.System.Data.DataColumn("patern_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatern_id)
            Me.columno_position_no = New Global.System.Data.DataColumn("o_position_no", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columno_position_no)
            Me.columncal_way = New Global.System.Data.DataColumn("cal_way", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncal_way)
            Me.columnno = New Global.System.Data.DataColumn("no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnno)
            Me.columncal_area1 = New Global.System.Data.DataColumn("cal_area1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncal_area1)
            Me.columncal_area2 = New Global.System.Data.DataColumn("cal_area2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncal_area2)
            Me.columncal_area3 = New Global.System.Data.DataColumn("cal_area3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncal_area3)
            Me.columncal_area4 = New Global.System.Data.DataColumn("cal_area4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncal_area4)
            Me.columncal_area5 = New Global.System.Data.DataColumn("cal_area5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncal_area5)
            Me.columncal_area6 = New Global.System.Data.DataColumn("cal_area6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncal_area6)
            Me.columncal_area7 = New Global.System.Data.DataColumn("cal_area7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncal_area7)
            Me.columncal_area8 = New Global.System.Data.DataColumn("cal_area8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncal_area8)
            Me.columncal_area9 = New Global.System.Data.DataColumn("cal_area9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncal_area9)
            Me.columncal_area10 = New Global.System.Data.DataColumn("cal_area10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncal_area10)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpatern_id, Me.columno_position_no, Me.columncal_way, Me.columnno}, true))
            Me.columnpatern_id.AllowDBNull = false
            Me.columnpatern_id.MaxLength = 10
            Me.columno_position_no.AllowDBNull = false
            Me.columncal_way.AllowDBNull = false
            Me.columnno.AllowDBNull = false
            Me.columncal_area1.MaxLength = 100
            Me.columncal_area2.MaxLength = 100
            Me.columncal_area3.MaxLength = 100
            Me.columncal_area4.MaxLength = 100
            Me.columncal_area5.MaxLength = 100
            Me.columncal_area6.MaxLength = 100
            Me.columncal_area7.MaxLength = 100
            Me.columncal_area8.MaxLength = 100
            Me.columncal_area9.MaxLength = 100
            Me.columncal_area10.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newocnv_cal_tbl2Row() As ocnv_cal_tbl2Row
            Return CType(Me.NewRow,ocnv_cal_tbl2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ocnv_cal_tbl2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ocnv_cal_tbl2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ocnv_cal_tbl2RowChangedEvent) Is Nothing) Then
                RaiseEvent ocnv_cal_tbl2RowChanged(Me, New ocnv_cal_tbl2RowChangeEvent(CType(e.Row,ocnv_cal_tbl2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ocnv_cal_tbl2RowChangingEvent) Is Nothing) Then
                RaiseEvent ocnv_cal_tbl2RowChanging(Me, New ocnv_cal_tbl2RowChangeEvent(CType(e.Row,ocnv_cal_tbl2Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
