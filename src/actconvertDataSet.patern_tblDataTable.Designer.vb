Partial Public Class actconvertDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class patern_tblDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addpatern_tblRow(ByVal row As patern_tblRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addpatern_tblRow( _
                    ByVal patern_id As String,  _
                    ByVal patern_name As String,  _
                    ByVal jpn_chg_flg As Boolean,  _
                    ByVal jpn_chg_cd As String,  _
                    ByVal sum_flg As Boolean,  _
                    ByVal sepa_char_i As String,  _
                    ByVal sepa_char_o As String,  _
                    ByVal siege_char_i As String,  _
                    ByVal siege_char_o As String,  _
                    ByVal patern_exp As String,  _
                    ByVal head_posision As Byte,  _
                    ByVal data_posision As Byte,  _
                    ByVal head_out As Boolean,  _
                    ByVal cv_aft_job As Boolean) As patern_tblRow
            Dim rowpatern_tblRow As patern_tblRow = CType(Me.NewRow,patern_tblRow)
            Dim columnValuesArray() As Object = New Object() {patern_id, patern_name, jpn_chg_flg, jpn_chg_cd, sum_flg, sepa_char_i, sepa_char_o, siege_char_i, siege_char_o, patern_exp, head_posision, data_posision, head_out, cv_aft_job}
            rowpatern_tblRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpatern_tblRow)
            Return rowpatern_tblRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBypatern_id(ByVal patern_id As String) As patern_tblRow
            Return CType(Me.Rows.Find(New Object() {patern_id}),patern_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As patern_tblDataTable = CType(MyBase.Clone,patern_tblDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New patern_tblDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnpatern_id = MyBase.Columns("patern_id")
            Me.columnpatern_name = MyBase.Columns("patern_name")
            Me.columnjpn_chg_flg = MyBase.Columns("jpn_chg_flg")
            Me.columnjpn_chg_cd = MyBase.Columns("jpn_chg_cd")
            Me.columnsum_flg = MyBase.Columns("sum_flg")
            Me.columnsepa_char_i = MyBase.Columns("sepa_char_i")
            Me.columnsepa_char_o = MyBase.Columns("sepa_char_o")
            Me.columnsiege_char_i = MyBase.Columns("siege_char_i")
            Me.columnsiege_char_o = MyBase.Columns("siege_char_o")
            Me.columnpatern_exp = MyBase.Columns("patern_exp")
            Me.columnhead_posision = MyBase.Columns("head_posision")
            Me.columndata_posision = MyBase.Columns("data_posision")
            Me.columnhead_out = MyBase.Columns("head_out")
            Me.columncv_aft_job = MyBase.Columns("cv_aft_job")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnpatern_id = New Global.System.Data.DataColumn("patern_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatern_id)
            Me.columnpatern_name = New Global.System.Data.DataColumn("patern_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatern_name)
            Me.columnjpn_chg_flg = New Global.System.Data.DataColumn("jpn_chg_flg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjpn_chg_flg)
            Me.columnjpn_chg_cd = New Global.System.Data.DataColumn("jpn_chg_cd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjpn_chg_cd)
            Me.columnsum_flg = New Global.System.Data.DataColumn("sum_flg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsum_flg)
            Me.columnsepa_char_i = New Global.System.Data.DataColumn("sepa_char_i", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsepa_char_i)
            Me.columnsepa_char_o = New Global.System.Data.DataColumn("sepa_char_o", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsepa_char_o)
            Me.columnsiege_char_i = New Global.System.Data.DataColumn("siege_char_i", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsiege_char_i)
            Me.columnsiege_char_o = New Global.System.Data.DataColumn("siege_char_o", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsiege_char_o)
            Me.columnpatern_exp = New Global.System.Data.DataColumn("patern_exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatern_exp)
            Me.columnhead_posision = New Global.System.Data.DataColumn("head_posision", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhead_posision)
            Me.columndata_posision = New Global.System.Data.DataColumn("data_posision", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_posision)
            Me.columnhead_out = New Global.System.Data.DataColumn("head_out", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhead_out)
            Me.columncv_aft_job = New Global.System.Data.DataColumn("cv_aft_job", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncv_aft_job)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpatern_id}, true))
            Me.columnpatern_id.AllowDBNull = false
            Me.columnpatern_id.Unique = true
            Me.columnpatern_id.MaxLength = 10
            Me.columnpatern_name.AllowDBNull = false
            Me.columnpatern_name.MaxLength = 50
            Me.columnjpn_chg_flg.AllowDBNull = false
            Me.columnjpn_chg_cd.MaxLength = 10
            Me.columnsum_flg.AllowDBNull = false
            Me.columnsepa_char_i.AllowDBNull = false
            Me.columnsepa_char_i.MaxLength = 10
            Me.columnsepa_char_o.MaxLength = 10
            Me.columnsiege_char_i.MaxLength = 10
            Me.columnsiege_char_o.MaxLength = 10
            Me.columnpatern_exp.MaxLength = 2147483647
            Me.columnhead_posision.AllowDBNull = false
            Me.columndata_posision.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newpatern_tblRow() As patern_tblRow
            Return CType(Me.NewRow,patern_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New patern_tblRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(patern_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.patern_tblRowChangedEvent) Is Nothing) Then
                RaiseEvent patern_tblRowChanged(Me, New patern_tblRowChangeEvent(CType(e.Row,patern_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.patern_tblRowChangingEvent) Is Nothing) Then
                RaiseEvent patern_tblRowChanging(Me, New patern_tblRowChangeEvent(CType(e.Row,patern_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.patern_tblRowDeletedEvent) Is Nothing) Then
                RaiseEvent patern_tblRowDeleted(Me, New patern_tblRowChangeEvent(CType(e.Row,patern_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.patern_tblRowDeletingEvent) Is Nothing) Then
                RaiseEvent patern_tblRowDeleting(Me, New patern_tblRowChangeEvent(CType(e.Row,patern_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removepatern_tblRow(ByVal row As patern_tblRow)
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
            attribute2.FixedValue = "patern_tblDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ocnv_cva_tblDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnpatern_id As Global.System.Data.DataColumn
        
        Private columnjob_order1 As Global.System.Data.DataColumn
        
        Private columnsort_cond1 As Global.System.Data.DataColumn
        
        Private columnsort_cond2 As Global.System.Data.DataColumn
        
        Private columnsort_cond3 As Global.System.Data.DataColumn
        
        Private columnsort_cond4 As Global.System.Data.DataColumn
        
        Private columnsort_cond5 As Global.System.Data.DataColumn
        
        Private columnsort_cond6 As Global.System.Data.DataColumn
        
        Private columnsort_cond7 As Global.System.Data.DataColumn
        
        Private columnsort_cond8 As Global.System.Data.DataColumn
        
        Private columnsort_cond9 As Global.System.Data.DataColumn
        
        Private columnsort_cond10 As Global.System.Data.DataColumn
        
        Private columnjob_order2 As Global.System.Data.DataColumn
        
        Private columndel_cond1 As Global.System.Data.DataColumn
        
        Private columndel_cond2 As Global.System.Data.DataColumn
        
        Private columndel_cond3 As Global.System.Data.DataColumn
        
        Private columndel_cond4 As Global.System.Data.DataColumn
        
        Private columndel_cond5 As Global.System.Data.DataColumn
        
        Private columnjob_order3 As Global.System.Data.DataColumn
        
        Private columncopy_cond1 As Global.System.Data.DataColumn
        
        Private columncopy_cond2 As Global.System.Data.DataColumn
        
        Private columncopy_cond3 As Global.System.Data.DataColumn
        
        Private columncopy_cond4 As Global.System.Data.DataColumn
        
        Private columncopy_cond5 As Global.System.Data.DataColumn
        
        Private columncopycont1 As Global.System.Data.DataColumn
        
        Private columncopycont2 As Global.System.Data.DataColumn
        
        Private columncopycont3 As Global.System.Data.DataColumn
        
        Private columncopycont4 As Global.System.Data.DataColumn
        
        Private columncopycont5 As Global.System.Data.DataColumn
        
        Private columnjob_order4 As Global.System.Data.DataColumn
        
        Private columnedt_cond1 As Global.System.Data.DataColumn
        
        Private columnedt_cond2 As Global.System.Data.DataColumn
        
        Private columnedt_cond3 As Global.System.Data.DataColumn
        
        Private columnedt_cond4 As Global.System.Data.DataColumn
        
        Private columnedt_cond5 As Global.System.Data.DataColumn
        
        Private columnedt_cond6 As Global.System.Data.DataColumn
        
        Private columnedt_cond7 As Global.System.Data.DataColumn
        
        Private columnedt_cond8 As Global.System.Data.DataColumn
        
        Private columnedt_cond9 As Global.System.Data.DataColumn
        
        Private columnedt_cond10 As Global.System.Data.DataColumn
        
        Private columnedt_cont1 As Global.System.Data.DataColumn
        
        Private columnedt_cont2 As Global.System.Data.DataColumn
        
        Private columnedt_cont3 As Global.System.Data.DataColumn
        
        Private columnedt_cont4 As Global.System.Data.DataColumn
        
        Private columnedt_cont5 As Global.System.Data.DataColumn
        
        Private columnedt_cont6 As Global.System.Data.DataColumn
        
        Private columnedt_cont7 As Global.System.Data.DataColumn
        
        Private columnedt_cont8 As Global.System.Data.DataColumn
        
        Private columnedt_cont9 As Global.System.Data.DataColumn
        
        Private columnedt_cont10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ocnv_cva_tbl"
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
        Public ReadOnly Property job_order1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjob_order1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sort_cond1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsort_cond1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sort_cond2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsort_cond2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sort_cond3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsort_cond3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sort_cond4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsort_cond4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sort_cond5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsort_cond5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sort_cond6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsort_cond6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sort_cond7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsort_cond7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sort_cond8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsort_cond8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sort_cond9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsort_cond9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sort_cond10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsort_cond10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property job_order2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjob_order2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property del_cond1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndel_cond1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property del_cond2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndel_cond2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property del_cond3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndel_cond3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property del_cond4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndel_cond4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property del_cond5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndel_cond5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property job_order3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjob_order3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property copy_cond1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncopy_cond1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property copy_cond2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncopy_cond2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property copy_cond3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncopy_cond3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property copy_cond4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncopy_cond4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property copy_cond5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncopy_cond5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property copycont1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncopycont1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property copycont2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncopycont2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property copycont3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncopycont3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property copycont4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncopycont4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property copycont5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncopycont5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property job_order4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjob_order4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cond1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cond1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cond2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cond2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cond3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cond3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cond4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cond4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cond5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cond5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cond6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cond6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cond7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cond7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cond8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cond8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cond9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cond9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cond10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cond10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cont1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cont1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cont2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cont2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cont3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cont3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cont4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cont4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cont5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cont5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cont6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cont6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cont7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cont7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cont8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cont8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cont9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cont9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edt_cont10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnedt_cont10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ocnv_cva_tblRow
            Get
                Return CType(Me.Rows(index),ocnv_cva_tblRow)
            End Get
        End Property
        
        Public Event ocnv_cva_tblRowChanging As ocnv_cva_tblRowChangeEventHandler
        
        Public Event ocnv_cva_tblRowChanged As ocnv_cva_tblRowChangeEventHandler
        
        Public Event ocnv_cva_tblRowDeleting As ocnv_cva_tblRowChangeEventHandler
        
        Public Event ocnv_cva_tblRowDeleted As ocnv_cva_tblRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addocnv_cva_tblRow(ByVal row As ocnv_cva_tblRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
