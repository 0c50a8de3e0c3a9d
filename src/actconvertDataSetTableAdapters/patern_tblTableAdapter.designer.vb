Namespace actconvertDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class patern_tblTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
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
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "patern_tbl"
            tableMapping.ColumnMappings.Add("patern_id", "patern_id")
            tableMapping.ColumnMappings.Add("patern_name", "patern_name")
            tableMapping.ColumnMappings.Add("jpn_chg_flg", "jpn_chg_flg")
            tableMapping.ColumnMappings.Add("jpn_chg_cd", "jpn_chg_cd")
            tableMapping.ColumnMappings.Add("sum_flg", "sum_flg")
            tableMapping.ColumnMappings.Add("sepa_char_i", "sepa_char_i")
            tableMapping.ColumnMappings.Add("sepa_char_o", "sepa_char_o")
            tableMapping.ColumnMappings.Add("siege_char_i", "siege_char_i")
            tableMapping.ColumnMappings.Add("siege_char_o", "siege_char_o")
            tableMapping.ColumnMappings.Add("patern_exp", "patern_exp")
            tableMapping.ColumnMappings.Add("head_posision", "head_posision")
            tableMapping.ColumnMappings.Add("data_posision", "data_posision")
            tableMapping.ColumnMappings.Add("head_out", "head_out")
            tableMapping.ColumnMappings.Add("cv_aft_job", "cv_aft_job")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[patern_tbl] WHERE (([patern_id] = @Original_patern_id) AND (["& _ 
                "patern_name] = @Original_patern_name) AND ([jpn_chg_flg] = @Original_jpn_chg_flg"& _ 
                ") AND ((@IsNull_jpn_chg_cd = 1 AND [jpn_chg_cd] IS NULL) OR ([jpn_chg_cd] = @Ori"& _ 
                "ginal_jpn_chg_cd)) AND ([sum_flg] = @Original_sum_flg) AND ([sepa_char_i] = @Ori"& _ 
                "ginal_sepa_char_i) AND ((@IsNull_sepa_char_o = 1 AND [sepa_char_o] IS NULL) OR ("& _ 
                "[sepa_char_o] = @Original_sepa_char_o)) AND ((@IsNull_siege_char_i = 1 AND [sieg"& _ 
                "e_char_i] IS NULL) OR ([siege_char_i] = @Original_siege_char_i)) AND ((@IsNull_s"& _ 
                "iege_char_o = 1 AND [siege_char_o] IS NULL) OR ([siege_char_o] = @Original_siege"& _ 
                "_char_o)) AND ([head_posision] = @Original_head_posision) AND ([data_posision] ="& _ 
                " @Original_data_posision) AND ((@IsNull_head_out = 1 AND [head_out] IS NULL) OR "& _ 
                "([head_out] = @Original_head_out)) AND ((@IsNull_cv_aft_job = 1 AND [cv_aft_job]"& _ 
                " IS NULL) OR ([cv_aft_job] = @Original_cv_aft_job)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patern_id", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patern_name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_jpn_chg_flg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "jpn_chg_flg", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_jpn_chg_cd", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "jpn_chg_cd", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_jpn_chg_cd", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "jpn_chg_cd", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_sum_flg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sum_flg", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_sepa_char_i", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sepa_char_i", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_sepa_char_o", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sepa_char_o", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_sepa_char_o", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sepa_char_o", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_siege_char_i", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "siege_char_i", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_siege_char_i", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "siege_char_i", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_siege_char_o", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "siege_char_o", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_siege_char_o", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "siege_char_o", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_head_posision", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "head_posision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_data_posision", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "data_posision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_head_out", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "head_out", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_head_out", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "head_out", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_cv_aft_job", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cv_aft_job", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cv_aft_job", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cv_aft_job", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[patern_tbl] ([patern_id], [patern_name], [jpn_chg_flg], [jpn_c"& _ 
                "hg_cd], [sum_flg], [sepa_char_i], [sepa_char_o], [siege_char_i], [siege_char_o],"& _ 
                " [patern_exp], [head_posision], [data_posision], [head_out], [cv_aft_job]) VALUE"& _ 
                "S (@patern_id, @patern_name, @jpn_chg_flg, @jpn_chg_cd, @sum_flg, @sepa_char_i, "& _ 
                "@sepa_char_o, @siege_char_i, @siege_char_o, @patern_exp, @head_posision, @data_p"& _ 
                "osision, @head_out, @cv_aft_job);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT patern_id, patern_name, "& _ 
                "jpn_chg_flg, jpn_chg_cd, sum_flg, sepa_char_i, sepa_char_o, siege_char_i, siege_"& _ 
                "char_o, patern_exp, head_posision, data_posision, head_out, cv_aft_job FROM pate"& _ 
                "rn_tbl WHERE (patern_id = @patern_id)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patern_id", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patern_name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@jpn_chg_flg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "jpn_chg_flg", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@jpn_chg_cd", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "jpn_chg_cd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sum_flg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sum_flg", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sepa_char_i", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sepa_char_i", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sepa_char_o", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sepa_char_o", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@siege_char_i", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "siege_char_i", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@siege_char_o", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "siege_char_o", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patern_exp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_exp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@head_posision", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "head_posision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@data_posision", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "data_posision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@head_out", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "head_out", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cv_aft_job", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cv_aft_job", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[patern_tbl] SET [patern_id] = @patern_id, [patern_name] = @patern_n"& _ 
                "ame, [jpn_chg_flg] = @jpn_chg_flg, [jpn_chg_cd] = @jpn_chg_cd, [sum_flg] = @sum_"& _ 
                "flg, [sepa_char_i] = @sepa_char_i, [sepa_char_o] = @sepa_char_o, [siege_char_i] "& _ 
                "= @siege_char_i, [siege_char_o] = @siege_char_o, [patern_exp] = @patern_exp, [he"& _ 
                "ad_posision] = @head_posision, [data_posision] = @data_posision, [head_out] = @h"& _ 
                "ead_out, [cv_aft_job] = @cv_aft_job WHERE (([patern_id] = @Original_patern_id) A"& _ 
                "ND ([patern_name] = @Original_patern_name) AND ([jpn_chg_flg] = @Original_jpn_chg"& _ 
                "_flg) AND ((@IsNull_jpn_chg_cd = 1 AND [jpn_chg_cd] IS NULL) OR ([jpn_chg_cd] = "& _ 
                "@Original_jpn_chg_cd)) AND ([sum_flg] = @Original_sum_flg) AND ([sepa_char_i] = "& _ 
                "@Original_sepa_char_i) AND ((@IsNull_sepa_char_o = 1 AND [sepa_char_o] IS NULL) "& _ 
                "OR ([sepa_char_o] = @Original_sepa_char_o)) AND ((@IsNull_siege_char_i = 1 AND ["& _ 
                "siege_char_i] IS NULL) OR ([siege_char_i] = @Original_siege_char_i)) AND ((@IsNu"& _ 
                "ll_siege_char_o = 1 AND [siege_char_o] IS NULL) OR ([siege_char_o] = @Original_s"& _ 
                "iege_char_o)) AND ([head_posision] = @Original_head_posision) AND ([data_posisio"& _ 
                "n] = @Original_data_posision) AND ((@IsNull_head_out = 1 AND [head_out] IS NULL)"& _ 
                " OR ([head_out] = @Original_head_out)) AND ((@IsNull_cv_aft_job = 1 AND [cv_aft_"& _ 
                "job] IS NULL) OR ([cv_aft_job] = @Original_cv_aft_job)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT pat"& _ 
                "ern_id, patern_name, jpn_chg_flg, jpn_chg_cd, sum_flg, sepa_char_i, sepa_char_o,"& _ 
                " siege_char_i, siege_char_o, patern_exp, head_posision, data_posision, head_out,"& _ 
                " cv_aft_job FROM patern_tbl WHERE (patern_id = @patern_id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patern_id", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patern_name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@jpn_chg_flg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "jpn_chg_flg", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@jpn_chg_cd", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "jpn_chg_cd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sum_flg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sum_flg", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sepa_char_i", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sepa_char_i", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sepa_char_o", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sepa_char_o", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@siege_char_i", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "siege_char_i", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@siege_char_o", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "siege_char_o", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patern_exp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_exp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@head_posision", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "head_posision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@data_posision", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "data_posision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@head_out", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "head_out", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cv_aft_job", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cv_aft_job", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patern_id", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patern_name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_jpn_chg_flg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "jpn_chg_flg", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_jpn_chg_cd", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "jpn_chg_cd", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_jpn_chg_cd", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "jpn_chg_cd", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_sum_flg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sum_flg", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_sepa_char_i", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sepa_char_i", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_sepa_char_o", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sepa_char_o", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_sepa_char_o", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sepa_char_o", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_siege_char_i", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "siege_char_i", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_siege_char_i", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "siege_char_i", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_siege_char_o", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "siege_char_o", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_siege_char_o", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "siege_char_o", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_head_posision", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "head_posision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_data_posision", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "data_posision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_head_out", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "head_out", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_head_out", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "head_out", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_cv_aft_job", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cv_aft_job", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cv_aft_job", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cv_aft_job", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.ActConverter.My.MySettings.Default.actconvertConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT patern_id, patern_name, jpn_chg_flg, jpn_chg_cd, sum_flg, sepa_char_i, sep"& _ 
                "a_char_o, siege_char_i, siege_char_o, patern_exp, head_posision, data_posision, "& _ 
                "head_out, cv_aft_job FROM dbo.patern_tbl"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT            patern_id, patern_name, jpn_chg_flg, jpn_chg_cd, sum_flg, "& _ 
                "sepa_char_i, sepa_char_o, siege_char_i, siege_char_o, patern_exp, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "        head_posision, data_posision, head_out, cv_aft_job"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         "& _ 
                "     patern_tbl"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE             (patern_id = @Param1)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Param1", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "patern_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As actconvertDataSet.patern_tblDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As actconvertDataSet.patern_tblDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As actconvertDataSet.patern_tblDataTable = New actconvertDataSet.patern_tblDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As actconvertDataSet.patern_tblDataTable, ByVal Param1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Param1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal Param1 As String) As actconvertDataSet.patern_tblDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Param1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1,String)
            End If
            Dim dataTable As actconvertDataSet.patern_tblDataTable = New actconvertDataSet.patern_tblDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As actconvertDataSet.patern_tblDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As actconvertDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "patern_tbl")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_patern_id As String,  _
                    ByVal Original_patern_name As String,  _
                    ByVal Original_jpn_chg_flg As Boolean,  _
                    ByVal Original_jpn_chg_cd As String,  _
                    ByVal Original_sum_flg As Boolean,  _
                    ByVal Original_sepa_char_i As String,  _
                    ByVal Original_sepa_char_o As String,  _
                    ByVal Original_siege_char_i As String,  _
                    ByVal Original_siege_char_o As String,  _
                    ByVal Original_head_posision As Byte,  _
                    ByVal Original_data_posision As Byte,  _
                    ByVal Original_head_out As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_cv_aft_job As Global.System.Nullable(Of Boolean)) As Integer
            If (Original_patern_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_patern_id")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_patern_id,String)
            End If
            If (Original_patern_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_patern_name")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_patern_name,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_jpn_chg_flg,Boolean)
            If (Original_jpn_chg_cd Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_jpn_chg_cd,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_sum_flg,Boolean)
            If (Original_sepa_char_i Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sepa_char_i")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_sepa_char_i,String)
            End If
            If (Original_sepa_char_o Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_sepa_char_o,String)
            End If
            If (Original_siege_char_i Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_siege_char_i,String)
            End If
            If (Original_siege_char_o Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_siege_char_o,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_head_posision,Byte)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_data_posision,Byte)
            If (Original_head_out.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_head_out.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_cv_aft_job.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_cv_aft_job.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal head_out As Global.System.Nullable(Of Boolean),  _
                    ByVal cv_aft_job As Global.System.Nullable(Of Boolean)) As Integer
            If (patern_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("patern_id")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(patern_id,String)
            End If
            If (patern_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("patern_name")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(patern_name,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(jpn_chg_flg,Boolean)
            If (jpn_chg_cd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(jpn_chg_cd,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(sum_flg,Boolean)
            If (sepa_char_i Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sepa_char_i")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(sepa_char_i,String)
            End If
            If (sepa_char_o Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(sepa_char_o,String)
            End If
            If (siege_char_i Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(siege_char_i,String)
            End If
            If (siege_char_o Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(siege_char_o,String)
            End If
            If (patern_exp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(patern_exp,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(head_posision,Byte)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(data_posision,Byte)
            If (head_out.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(head_out.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (cv_aft_job.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(cv_aft_job.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal head_out As Global.System.Nullable(Of Boolean),  _
                    ByVal cv_aft_job As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_patern_id As String,  _
                    ByVal Original_patern_name As String,  _
                    ByVal Original_jpn_chg_flg As Boolean,  _
                    ByVal Original_jpn_chg_cd As String,  _
                    ByVal Original_sum_flg As Boolean,  _
                    ByVal Original_sepa_char_i As String,  _
                    ByVal Original_sepa_char_o As String,  _
                    ByVal Original_siege_char_i As String,  _
                    ByVal Original_siege_char_o As String,  _
                    ByVal Original_head_posision As Byte,  _
                    ByVal Original_data_posision As Byte,  _
                    ByVal Original_head_out As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_cv_aft_job As Global.System.Nullable(Of Boolean)) As Integer
            If (patern_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("patern_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(patern_id,String)
            End If
            If (patern_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("patern_name")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(patern_name,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(jpn_chg_flg,Boolean)
            If (jpn_chg_cd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(jpn_chg_cd,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(sum_flg,Boolean)
            If (sepa_char_i Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sepa_char_i")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(sepa_char_i,String)
            End If
            If (sepa_char_o Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(sepa_char_o,String)
            End If
            If (siege_char_i Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(siege_char_i,String)
            End If
            If (siege_char_o Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(siege_char_o,String)
            End If
            If (patern_exp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(patern_exp,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(head_posision,Byte)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(data_posision,Byte)
            If (head_out.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(head_out.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (cv_aft_job.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(cv_aft_job.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Original_patern_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_patern_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_patern_id,String)
            End If
            If (Original_patern_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_patern_name")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_patern_name,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_jpn_chg_flg,Boolean)
            If (Original_jpn_chg_cd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_jpn_chg_cd,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_sum_flg,Boolean)
            If (Original_sepa_char_i Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sepa_char_i")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_sepa_char_i,String)
            End If
            If (Original_sepa_char_o Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_sepa_char_o,String)
            End If
            If (Original_siege_char_i Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_siege_char_i,String)
            End If
            If (Original_siege_char_o Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_siege_char_o,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_head_posision,Byte)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_data_posision,Byte)
            If (Original_head_out.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_head_out.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_cv_aft_job.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_cv_aft_job.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal head_out As Global.System.Nullable(Of Boolean),  _
                    ByVal cv_aft_job As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_patern_id As String,  _
                    ByVal Original_patern_name As String,  _
                    ByVal Original_jpn_chg_flg As Boolean,  _
                    ByVal Original_jpn_chg_cd As String,  _
                    ByVal Original_sum_flg As Boolean,  _
                    ByVal Original_sepa_char_i As String,  _
                    ByVal Original_sepa_char_o As String,  _
                    ByVal Original_siege_char_i As String,  _
                    ByVal Original_siege_char_o As String,  _
                    ByVal Original_head_posision As Byte,  _
                    ByVal Original_data_posision As Byte,  _
                    ByVal Original_head_out As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_cv_aft_job As Global.System.Nullable(Of Boolean)) As Integer
            Return Me.Update(Original_patern_id, patern_name, jpn_chg_flg, jpn_chg_cd, sum_flg, sepa_char_i, sepa_char_o, siege_char_i, siege_char_o, patern_exp, head_posision, data_posision, head_out, cv_aft_job, Original_patern_id, Original_patern_name, Original_jpn_chg_flg, Original_jpn_chg_cd, Original_sum_flg, Original_sepa_char_i, Original_sepa_char_o, Original_siege_char_i, Original_siege_char_o, Original_head_posision, Original_data_posision, Original_head_out, Original_cv_aft_job)
        End Function
    End Class
    
End Namespace
