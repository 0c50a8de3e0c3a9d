Namespace actconvertDataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD" & _
        "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ocnv_cva_tblTableAdapter
        Inherits Global.System.ComponentModel.Component


        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter


        Private _connection As Global.System.Data.SqlClient.SqlConnection
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ocnv_cva_tbl"
            tableMapping.ColumnMappings.Add("patern_id", "patern_id")
            tableMapping.ColumnMappings.Add("job_order1", "job_order1")
            tableMapping.ColumnMappings.Add("sort_cond1", "sort_cond1")
            tableMapping.ColumnMappings.Add("sort_cond2", "sort_cond2")
            tableMapping.ColumnMappings.Add("sort_cond3", "sort_cond3")
            tableMapping.ColumnMappings.Add("sort_cond4", "sort_cond4")
            tableMapping.ColumnMappings.Add("sort_cond5", "sort_cond5")
            tableMapping.ColumnMappings.Add("sort_cond6", "sort_cond6")
            tableMapping.ColumnMappings.Add("sort_cond7", "sort_cond7")
            tableMapping.ColumnMappings.Add("sort_cond8", "sort_cond8")
            tableMapping.ColumnMappings.Add("sort_cond9", "sort_cond9")
            tableMapping.ColumnMappings.Add("sort_cond10", "sort_cond10")
            tableMapping.ColumnMappings.Add("job_order2", "job_order2")
            tableMapping.ColumnMappings.Add("del_cond1", "del_cond1")
            tableMapping.ColumnMappings.Add("del_cond2", "del_cond2")
            tableMapping.ColumnMappings.Add("del_cond3", "del_cond3")
            tableMapping.ColumnMappings.Add("del_cond4", "del_cond4")
            tableMapping.ColumnMappings.Add("del_cond5", "del_cond5")
            tableMapping.ColumnMappings.Add("job_order3", "job_order3")
            tableMapping.ColumnMappings.Add("copy_cond1", "copy_cond1")
            tableMapping.ColumnMappings.Add("copy_cond2", "copy_cond2")
            tableMapping.ColumnMappings.Add("copy_cond3", "copy_cond3")
            tableMapping.ColumnMappings.Add("copy_cond4", "copy_cond4")
            tableMapping.ColumnMappings.Add("copy_cond5", "copy_cond5")
            tableMapping.ColumnMappings.Add("copycont1", "copycont1")
            tableMapping.ColumnMappings.Add("copycont2", "copycont2")
            tableMapping.ColumnMappings.Add("copycont3", "copycont3")
            tableMapping.ColumnMappings.Add("copycont4", "copycont4")
            tableMapping.ColumnMappings.Add("copycont5", "copycont5")
            tableMapping.ColumnMappings.Add("job_order4", "job_order4")
            tableMapping.ColumnMappings.Add("edt_cond1", "edt_cond1")
            tableMapping.ColumnMappings.Add("edt_cond2", "edt_cond2")
            tableMapping.ColumnMappings.Add("edt_cond3", "edt_cond3")
            tableMapping.ColumnMappings.Add("edt_cond4", "edt_cond4")
            tableMapping.ColumnMappings.Add("edt_cond5", "edt_cond5")
            tableMapping.ColumnMappings.Add("edt_cond6", "edt_cond6")
            tableMapping.ColumnMappings.Add("edt_cond7", "edt_cond7")
            tableMapping.ColumnMappings.Add("edt_cond8", "edt_cond8")
            tableMapping.ColumnMappings.Add("edt_cond9", "edt_cond9")
            tableMapping.ColumnMappings.Add("edt_cond10", "edt_cond10")
            tableMapping.ColumnMappings.Add("edt_cont1", "edt_cont1")
            tableMapping.ColumnMappings.Add("edt_cont2", "edt_cont2")
            tableMapping.ColumnMappings.Add("edt_cont3", "edt_cont3")
            tableMapping.ColumnMappings.Add("edt_cont4", "edt_cont4")
            tableMapping.ColumnMappings.Add("edt_cont5", "edt_cont5")
            tableMapping.ColumnMappings.Add("edt_cont6", "edt_cont6")
            tableMapping.ColumnMappings.Add("edt_cont7", "edt_cont7")
            tableMapping.ColumnMappings.Add("edt_cont8", "edt_cont8")
            tableMapping.ColumnMappings.Add("edt_cont9", "edt_cont9")
            tableMapping.ColumnMappings.Add("edt_cont10", "edt_cont10")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[ocnv_cva_tbl] WHERE (([patern_id] = @Original_patern_id) AND " & _
                "((@IsNull_job_order1 = 1 AND [job_order1] IS NULL) OR ([job_order1] = @Original_" & _
                "job_order1)) AND ((@IsNull_job_order2 = 1 AND [job_order2] IS NULL) OR ([job_ord" & _
                "er2] = @Original_job_order2)) AND ((@IsNull_job_order3 = 1 AND [job_order3] IS N" & _
                "ULL) OR ([job_order3] = @Original_job_order3)) AND ((@IsNull_job_order4 = 1 AND " & _
                "[job_order4] IS NULL) OR ([job_order4] = @Original_job_order4)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patern_id", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_id", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_job_order1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order1", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_job_order1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_job_order2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order2", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_job_order2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_job_order3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order3", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_job_order3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_job_order4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order4", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_job_order4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[ocnv_cva_tbl] ([patern_id], [job_order1], [sort_cond1], [sort" & _
                "_cond2], [sort_cond3], [sort_cond4], [sort_cond5], [sort_cond6], [sort_cond7], [" & _
                "sort_cond8], [sort_cond9], [sort_cond10], [job_order2], [del_cond1], [del_cond2]" & _
                ", [del_cond3], [del_cond4], [del_cond5], [job_order3], [copy_cond1], [copy_cond2" & _
                "], [copy_cond3], [copy_cond4], [copy_cond5], [copycont1], [copycont2], [copycont" & _
                "3], [copycont4], [copycont5], [job_order4], [edt_cond1], [edt_cond2], [edt_cond3" & _
                "], [edt_cond4], [edt_cond5], [edt_cond6], [edt_cond7], [edt_cond8], [edt_cond9]," & _
                " [edt_cond10], [edt_cont1], [edt_cont2], [edt_cont3], [edt_cont4], [edt_cont5], " & _
                "[edt_cont6], [edt_cont7], [edt_cont8], [edt_cont9], [edt_cont10]) VALUES (@pater" & _
                "n_id, @job_order1, @sort_cond1, @sort_cond2, @sort_cond3, @sort_cond4, @sort_con" & _
                "d5, @sort_cond6, @sort_cond7, @sort_cond8, @sort_cond9, @sort_cond10, @job_order" & _
                "2, @del_cond1, @del_cond2, @del_cond3, @del_cond4, @del_cond5, @job_order3, @cop" & _
                "y_cond1, @copy_cond2, @copy_cond3, @copy_cond4, @copy_cond5, @copycont1, @copyco" & _
                "nt2, @copycont3, @copycont4, @copycont5, @job_order4, @edt_cond1, @edt_cond2, @e" & _
                "dt_cond3, @edt_cond4, @edt_cond5, @edt_cond6, @edt_cond7, @edt_cond8, @edt_cond9" & _
                ", @edt_cond10, @edt_cont1, @edt_cont2, @edt_cont3, @edt_cont4, @edt_cont5, @edt_" & _
                "cont6, @edt_cont7, @edt_cont8, @edt_cont9, @edt_cont10);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT patern_id, job_" & _
                "order1, sort_cond1, sort_cond2, sort_cond3, sort_cond4, sort_cond5, sort_cond6, " & _
                "sort_cond7, sort_cond8, sort_cond9, sort_cond10, job_order2, del_cond1, del_cond" & _
                "2, del_cond3, del_cond4, del_cond5, job_order3, copy_cond1, copy_cond2, copy_con" & _
                "d3, copy_cond4, copy_cond5, copycont1, copycont2, copycont3, copycont4, copycont" & _
                "5, job_order4, edt_cond1, edt_cond2, edt_cond3, edt_cond4, edt_cond5, edt_cond6," & _
                " edt_cond7, edt_cond8, edt_cond9, edt_cond10, edt_cont1, edt_cont2, edt_cont3, e" & _
                "dt_cont4, edt_cont5, edt_cont6, edt_cont7, edt_cont8, edt_cont9, edt_cont10 FROM" & _
                " ocnv_cva_tbl WHERE (patern_id = @patern_id)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patern_id", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_id", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@job_order1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond1", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond2", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond3", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond4", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond5", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond6", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond6", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond7", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond7", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond8", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond8", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond9", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond9", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond10", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond10", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@job_order2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@del_cond1", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "del_cond1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@del_cond2", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "del_cond2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@del_cond3", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "del_cond3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@del_cond4", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "del_cond4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@del_cond5", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "del_cond5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@job_order3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copy_cond1", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copy_cond1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copy_cond2", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copy_cond2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copy_cond3", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copy_cond3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copy_cond4", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copy_cond4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copy_cond5", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copy_cond5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copycont1", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copycont1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copycont2", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copycont2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copycont3", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copycont3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copycont4", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copycont4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copycont5", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copycont5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@job_order4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond1", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond2", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond3", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond4", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond5", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond6", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond6", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond7", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond7", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond8", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond8", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond9", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond9", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond10", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond10", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont1", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont2", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont3", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont4", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont5", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont6", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont6", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont7", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont7", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont8", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont8", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont9", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont9", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont10", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont10", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[ocnv_cva_tbl] SET [patern_id] = @patern_id, [job_order1] = @job_or" & _
                "der1, [sort_cond1] = @sort_cond1, [sort_cond2] = @sort_cond2, [sort_cond3] = @so" & _
                "rt_cond3, [sort_cond4] = @sort_cond4, [sort_cond5] = @sort_cond5, [sort_cond6] =" & _
                " @sort_cond6, [sort_cond7] = @sort_cond7, [sort_cond8] = @sort_cond8, [sort_cond" & _
                "9] = @sort_cond9, [sort_cond10] = @sort_cond10, [job_order2] = @job_order2, [del" & _
                "_cond1] = @del_cond1, [del_cond2] = @del_cond2, [del_cond3] = @del_cond3, [del_c" & _
                "ond4] = @del_cond4, [del_cond5] = @del_cond5, [job_order3] = @job_order3, [copy_" & _
                "cond1] = @copy_cond1, [copy_cond2] = @copy_cond2, [copy_cond3] = @copy_cond3, [c" & _
                "opy_cond4] = @copy_cond4, [copy_cond5] = @copy_cond5, [copycont1] = @copycont1, " & _
                "[copycont2] = @copycont2, [copycont3] = @copycont3, [copycont4] = @copycont4, [c" & _
                "opycont5] = @copycont5, [job_order4] = @job_order4, [edt_cond1] = @edt_cond1, [e" & _
                "dt_cond2] = @edt_cond2, [edt_cond3] = @edt_cond3, [edt_cond4] = @edt_cond4, [edt" & _
                "_cond5] = @edt_cond5, [edt_cond6] = @edt_cond6, [edt_cond7] = @edt_cond7, [edt_c" & _
                "ond8] = @edt_cond8, [edt_cond9] = @edt_cond9, [edt_cond10] = @edt_cond10, [edt_c" & _
                "ont1] = @edt_cont1, [edt_cont2] = @edt_cont2, [edt_cont3] = @edt_cont3, [edt_con" & _
                "t4] = @edt_cont4, [edt_cont5] = @edt_cont5, [edt_cont6] = @edt_cont6, [edt_cont7" & _
                "] = @edt_cont7, [edt_cont8] = @edt_cont8, [edt_cont9] = @edt_cont9, [edt_cont10]" & _
                " = @edt_cont10 WHERE (([patern_id] = @Original_patern_id) AND ((@IsNull_job_orde" & _
                "r1 = 1 AND [job_order1] IS NULL) OR ([job_order1] = @Original_job_order1)) AND (" & _
                "(@IsNull_job_order2 = 1 AND [job_order2] IS NULL) OR ([job_order2] = @Original_j" & _
                "ob_order2)) AND ((@IsNull_job_order3 = 1 AND [job_order3] IS NULL) OR ([job_orde" & _
                "r3] = @Original_job_order3)) AND ((@IsNull_job_order4 = 1 AND [job_order4] IS NU" & _
                "LL) OR ([job_order4] = @Original_job_order4)));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT patern_id, job_order1, s" & _
                "ort_cond1, sort_cond2, sort_cond3, sort_cond4, sort_cond5, sort_cond6, sort_cond" & _
                "7, sort_cond8, sort_cond9, sort_cond10, job_order2, del_cond1, del_cond2, del_co" & _
                "nd3, del_cond4, del_cond5, job_order3, copy_cond1, copy_cond2, copy_cond3, copy_" & _
                "cond4, copy_cond5, copycont1, copycont2, copycont3, copycont4, copycont5, job_or" & _
                "der4, edt_cond1, edt_cond2, edt_cond3, edt_cond4, edt_cond5, edt_cond6, edt_cond" & _
                "7, edt_cond8, edt_cond9, edt_cond10, edt_cont1, edt_cont2, edt_cont3, edt_cont4," & _
                " edt_cont5, edt_cont6, edt_cont7, edt_cont8, edt_cont9, edt_cont10 FROM ocnv_cva" & _
                "_tbl WHERE (patern_id = @patern_id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patern_id", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_id", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@job_order1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond1", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond2", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond3", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond4", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond5", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond6", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond6", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond7", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond7", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond8", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond8", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond9", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond9", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sort_cond10", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sort_cond10", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@job_order2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@del_cond1", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "del_cond1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@del_cond2", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "del_cond2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@del_cond3", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "del_cond3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@del_cond4", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "del_cond4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@del_cond5", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "del_cond5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@job_order3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copy_cond1", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copy_cond1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copy_cond2", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copy_cond2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copy_cond3", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copy_cond3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copy_cond4", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copy_cond4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copy_cond5", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copy_cond5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copycont1", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copycont1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copycont2", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copycont2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copycont3", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copycont3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copycont4", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copycont4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@copycont5", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "copycont5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@job_order4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond1", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond2", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond3", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond4", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond5", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond6", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond6", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond7", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond7", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond8", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond8", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond9", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond9", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cond10", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cond10", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont1", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont2", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont3", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont4", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont5", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont6", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont6", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont7", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont7", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont8", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont8", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont9", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont9", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@edt_cont10", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "edt_cont10", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patern_id", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_id", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_job_order1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order1", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_job_order1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_job_order2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order2", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_job_order2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_job_order3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order3", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_job_order3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_job_order4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order4", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_job_order4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "job_order4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.actconvertConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT patern_id, job_order1, sort_cond1, sort_cond2, sort_cond3, sort_cond4, so" & _
                "rt_cond5, sort_cond6, sort_cond7, sort_cond8, sort_cond9, sort_cond10, job_order" & _
                "2, del_cond1, del_cond2, del_cond3, del_cond4, del_cond5, job_order3, copy_cond1" & _
                ", copy_cond2, copy_cond3, copy_cond4, copy_cond5, copycont1, copycont2, copycont" & _
                "3, copycont4, copycont5, job_order4, edt_cond1, edt_cond2, edt_cond3, edt_cond4," & _
                " edt_cond5, edt_cond6, edt_cond7, edt_cond8, edt_cond9, edt_cond10, edt_cont1, e" & _
                "dt_cont2, edt_cont3, edt_cont4, edt_cont5, edt_cont6, edt_cont7, edt_cont8, edt_" & _
                "cont9, edt_cont10 FROM dbo.ocnv_cva_tbl"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT            patern_id, job_order1, sort_cond1, sort_cond2, sort_cond3, sor" & _
                "t_cond4, sort_cond5, sort_cond6, sort_cond7, sort_cond8, sort_cond9, sort_cond10" & _
                ", job_order2, del_cond1, del_cond2, del_cond3, del_cond4, del_cond5, job_order3," & _
                " copy_cond1, copy_cond2, copy_cond3, copy_cond4, copy_cond5, copycont1, copycont" & _
                "2, copycont3, copycont4, copycont5, job_order4, edt_cond1, edt_cond2, edt_cond3," & _
                " edt_cond4, edt_cond5, edt_cond6, edt_cond7, edt_cond8, edt_cond9, edt_cond10, e" & _
                "dt_cont1, edt_cont2, edt_cont3, edt_cont4, edt_cont5, edt_cont6, edt_cont7, edt_" & _
                "cont8, edt_cont9, edt_cont10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM              ocnv_cva_tbl" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE             " & _
                "(patern_id = @Param1)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY       patern_id"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Param1", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_id", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As actconvertDataSet.ocnv_cva_tblDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillBy(ByVal dataTable As actconvertDataSet.ocnv_cva_tblDataTable, ByVal Param1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Param1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As actconvertDataSet.ocnv_cva_tblDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

    End Class

End Namespace
