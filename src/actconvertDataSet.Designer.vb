Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("actconvertDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class actconvertDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableocnv_tbl As ocnv_tblDataTable
    
    Private tableicnv_tbl As icnv_tblDataTable
    
    Private tablekick_tbl As kick_tblDataTable
    
    Private tableocnv_cal_tbl As ocnv_cal_tblDataTable
    
    Private tablepatern_tbl As patern_tblDataTable
    
    Private tableocnv_cva_tbl As ocnv_cva_tblDataTable
    
    Private tableocnv_cva_edt_tbl As ocnv_cva_edt_tblDataTable
    
    Private tablepshd_tbl As pshd_tblDataTable
    
    Private tablejdl_tbl As jdl_tblDataTable
    
    Private tableocnv_cal_tbl2 As ocnv_cal_tbl2DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ocnv_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New ocnv_tblDataTable(ds.Tables("ocnv_tbl")))
            End If
            If (Not (ds.Tables("icnv_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New icnv_tblDataTable(ds.Tables("icnv_tbl")))
            End If
            If (Not (ds.Tables("kick_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New kick_tblDataTable(ds.Tables("kick_tbl")))
            End If
            If (Not (ds.Tables("ocnv_cal_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New ocnv_cal_tblDataTable(ds.Tables("ocnv_cal_tbl")))
            End If
            If (Not (ds.Tables("patern_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New patern_tblDataTable(ds.Tables("patern_tbl")))
            End If
            If (Not (ds.Tables("ocnv_cva_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New ocnv_cva_tblDataTable(ds.Tables("ocnv_cva_tbl")))
            End If
            If (Not (ds.Tables("ocnv_cva_edt_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New ocnv_cva_edt_tblDataTable(ds.Tables("ocnv_cva_edt_tbl")))
            End If
            If (Not (ds.Tables("pshd_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New pshd_tblDataTable(ds.Tables("pshd_tbl")))
            End If
            If (Not (ds.Tables("jdl_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New jdl_tblDataTable(ds.Tables("jdl_tbl")))
            End If
            If (Not (ds.Tables("ocnv_cal_tbl2")) Is Nothing) Then
                MyBase.Tables.Add(New ocnv_cal_tbl2DataTable(ds.Tables("ocnv_cal_tbl2")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ocnv_tbl() As ocnv_tblDataTable
        Get
            Return Me.tableocnv_tbl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property icnv_tbl() As icnv_tblDataTable
        Get
            Return Me.tableicnv_tbl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kick_tbl() As kick_tblDataTable
        Get
            Return Me.tablekick_tbl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ocnv_cal_tbl() As ocnv_cal_tblDataTable
        Get
            Return Me.tableocnv_cal_tbl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property patern_tbl() As patern_tblDataTable
        Get
            Return Me.tablepatern_tbl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ocnv_cva_tbl() As ocnv_cva_tblDataTable
        Get
            Return Me.tableocnv_cva_tbl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ocnv_cva_edt_tbl() As ocnv_cva_edt_tblDataTable
        Get
            Return Me.tableocnv_cva_edt_tbl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pshd_tbl() As pshd_tblDataTable
        Get
            Return Me.tablepshd_tbl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property jdl_tbl() As jdl_tblDataTable
        Get
            Return Me.tablejdl_tbl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ocnv_cal_tbl2() As ocnv_cal_tbl2DataTable
        Get
            Return Me.tableocnv_cal_tbl2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As actconvertDataSet = CType(MyBase.Clone,actconvertDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("ocnv_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New ocnv_tblDataTable(ds.Tables("ocnv_tbl")))
            End If
            If (Not (ds.Tables("icnv_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New icnv_tblDataTable(ds.Tables("icnv_tbl")))
            End If
            If (Not (ds.Tables("kick_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New kick_tblDataTable(ds.Tables("kick_tbl")))
            End If
            If (Not (ds.Tables("ocnv_cal_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New ocnv_cal_tblDataTable(ds.Tables("ocnv_cal_tbl")))
            End If
            If (Not (ds.Tables("patern_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New patern_tblDataTable(ds.Tables("patern_tbl")))
            End If
            If (Not (ds.Tables("ocnv_cva_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New ocnv_cva_tblDataTable(ds.Tables("ocnv_cva_tbl")))
            End If
            If (Not (ds.Tables("ocnv_cva_edt_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New ocnv_cva_edt_tblDataTable(ds.Tables("ocnv_cva_edt_tbl")))
            End If
            If (Not (ds.Tables("pshd_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New pshd_tblDataTable(ds.Tables("pshd_tbl")))
            End If
            If (Not (ds.Tables("jdl_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New jdl_tblDataTable(ds.Tables("jdl_tbl")))
            End If
            If (Not (ds.Tables("ocnv_cal_tbl2")) Is Nothing) Then
                MyBase.Tables.Add(New ocnv_cal_tbl2DataTable(ds.Tables("ocnv_cal_tbl2")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableocnv_tbl = CType(MyBase.Tables("ocnv_tbl"),ocnv_tblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableocnv_tbl) Is Nothing) Then
                Me.tableocnv_tbl.InitVars
            End If
        End If
        Me.tableicnv_tbl = CType(MyBase.Tables("icnv_tbl"),icnv_tblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableicnv_tbl) Is Nothing) Then
                Me.tableicnv_tbl.InitVars
            End If
        End If
        Me.tablekick_tbl = CType(MyBase.Tables("kick_tbl"),kick_tblDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekick_tbl) Is Nothing) Then
                Me.tablekick_tbl.InitVars
            End If
        End If
        Me.tableocnv_cal_tbl = CType(MyBase.Tables("ocnv_cal_tbl"),ocnv_cal_tblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableocnv_cal_tbl) Is Nothing) Then
                Me.tableocnv_cal_tbl.InitVars
            End If
        End If
        Me.tablepatern_tbl = CType(MyBase.Tables("patern_tbl"),patern_tblDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepatern_tbl) Is Nothing) Then
                Me.tablepatern_tbl.InitVars
            End If
        End If
        Me.tableocnv_cva_tbl = CType(MyBase.Tables("ocnv_cva_tbl"),ocnv_cva_tblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableocnv_cva_tbl) Is Nothing) Then
                Me.tableocnv_cva_tbl.InitVars
            End If
        End If
        Me.tableocnv_cva_edt_tbl = CType(MyBase.Tables("ocnv_cva_edt_tbl"),ocnv_cva_edt_tblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableocnv_cva_edt_tbl) Is Nothing) Then
                Me.tableocnv_cva_edt_tbl.InitVars
            End If
        End If
        Me.tablepshd_tbl = CType(MyBase.Tables("pshd_tbl"),pshd_tblDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepshd_tbl) Is Nothing) Then
                Me.tablepshd_tbl.InitVars
            End If
        End If
        Me.tablejdl_tbl = CType(MyBase.Tables("jdl_tbl"),jdl_tblDataTable)
        If (initTable = true) Then
            If (Not (Me.tablejdl_tbl) Is Nothing) Then
                Me.tablejdl_tbl.InitVars
            End If
        End If
        Me.tableocnv_cal_tbl2 = CType(MyBase.Tables("ocnv_cal_tbl2"),ocnv_cal_tbl2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableocnv_cal_tbl2) Is Nothing) Then
                Me.tableocnv_cal_tbl2.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "actconvertDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/actconvertDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableocnv_tbl = New ocnv_tblDataTable
        MyBase.Tables.Add(Me.tableocnv_tbl)
        Me.tableicnv_tbl = New icnv_tblDataTable
        MyBase.Tables.Add(Me.tableicnv_tbl)
        Me.tablekick_tbl = New kick_tblDataTable
        MyBase.Tables.Add(Me.tablekick_tbl)
        Me.tableocnv_cal_tbl = New ocnv_cal_tblDataTable
        MyBase.Tables.Add(Me.tableocnv_cal_tbl)
        Me.tablepatern_tbl = New patern_tblDataTable
        MyBase.Tables.Add(Me.tablepatern_tbl)
        Me.tableocnv_cva_tbl = New ocnv_cva_tblDataTable
        MyBase.Tables.Add(Me.tableocnv_cva_tbl)
        Me.tableocnv_cva_edt_tbl = New ocnv_cva_edt_tblDataTable
        MyBase.Tables.Add(Me.tableocnv_cva_edt_tbl)
        Me.tablepshd_tbl = New pshd_tblDataTable
        MyBase.Tables.Add(Me.tablepshd_tbl)
        Me.tablejdl_tbl = New jdl_tblDataTable
        MyBase.Tables.Add(Me.tablejdl_tbl)
        Me.tableocnv_cal_tbl2 = New ocnv_cal_tbl2DataTable
        MyBase.Tables.Add(Me.tableocnv_cal_tbl2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeocnv_tbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeicnv_tbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekick_tbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeocnv_cal_tbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepatern_tbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeocnv_cva_tbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeocnv_cva_edt_tbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepshd_tbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializejdl_tbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeocnv_cal_tbl2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As actconvertDataSet = New actconvertDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ocnv_tblDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnpatern_id As Global.System.Data.DataColumn
        
        Private columno_position_no As Global.System.Data.DataColumn
        
        Private columno_item_no As Global.System.Data.DataColumn
        
        Private columno_item_name As Global.System.Data.DataColumn
        
        Private columni_position_no As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ocnv_tbl"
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
        Public ReadOnly Property o_item_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columno_item_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property o_item_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columno_item_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_position_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columni_position_no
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ocnv_tblRow
            Get
                Return CType(Me.Rows(index),ocnv_tblRow)
            End Get
        End Property
        
        Public Event ocnv_tblRowChanging As ocnv_tblRowChangeEventHandler
        
        Public Event ocnv_tblRowChanged As ocnv_tblRowChangeEventHandler
        
        Public Event ocnv_tblRowDeleting As ocnv_tblRowChangeEventHandler
        
        Public Event ocnv_tblRowDeleted As ocnv_tblRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addocnv_tblRow(ByVal row As ocnv_tblRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addocnv_tblRow(ByVal patern_id As String, ByVal o_position_no As Short, ByVal o_item_no As Short, ByVal o_item_name As String, ByVal i_position_no As Short) As ocnv_tblRow
            Dim rowocnv_tblRow As ocnv_tblRow = CType(Me.NewRow,ocnv_tblRow)
            Dim columnValuesArray() As Object = New Object() {patern_id, o_position_no, o_item_no, o_item_name, i_position_no}
            rowocnv_tblRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowocnv_tblRow)
            Return rowocnv_tblRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBypatern_ido_position_no(ByVal patern_id As String, ByVal o_position_no As Short) As ocnv_tblRow
            Return CType(Me.Rows.Find(New Object() {patern_id, o_position_no}),ocnv_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ocnv_tblDataTable = CType(MyBase.Clone,ocnv_tblDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ocnv_tblDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnpatern_id = MyBase.Columns("patern_id")
            Me.columno_position_no = MyBase.Columns("o_position_no")
            Me.columno_item_no = MyBase.Columns("o_item_no")
            Me.columno_item_name = MyBase.Columns("o_item_name")
            Me.columni_position_no = MyBase.Columns("i_position_no")
        End Sub
        
    End Class
    
End Class
