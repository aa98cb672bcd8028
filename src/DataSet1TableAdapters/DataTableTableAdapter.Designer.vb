Namespace DataSet1TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class DataTableTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.Npgsql.NpgsqlDataAdapter
        
        Private _connection As Global.Npgsql.NpgsqlConnection
        
        Private _transaction As Global.Npgsql.NpgsqlTransaction
        
        Private _commandCollection() As Global.Npgsql.NpgsqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.Npgsql.NpgsqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Connection() As Global.Npgsql.NpgsqlConnection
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
                        CType(Me.CommandCollection(i),Global.Npgsql.NpgsqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Transaction() As Global.Npgsql.NpgsqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.Npgsql.NpgsqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.Npgsql.NpgsqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DataTable"
            tableMapping.ColumnMappings.Add("eventid", "eventid")
            tableMapping.ColumnMappings.Add("startdatetime", "startdatetime")
            tableMapping.ColumnMappings.Add("enddatetime", "enddatetime")
            tableMapping.ColumnMappings.Add("recurrencestate", "recurrencestate")
            tableMapping.ColumnMappings.Add("subject", "subject")
            tableMapping.ColumnMappings.Add("location", "location")
            tableMapping.ColumnMappings.Add("body", "body")
            tableMapping.ColumnMappings.Add("busystatus", "busystatus")
            tableMapping.ColumnMappings.Add("importancelevel", "importancelevel")
            tableMapping.ColumnMappings.Add("labelid", "labelid")
            tableMapping.ColumnMappings.Add("scheduleid", "scheduleid")
            tableMapping.ColumnMappings.Add("recurrencepatternid", "recurrencepatternid")
            tableMapping.ColumnMappings.Add("isrecurrenceexceptiondeleted", "isrecurrenceexceptiondeleted")
            tableMapping.ColumnMappings.Add("rexceptionstarttimeorig", "rexceptionstarttimeorig")
            tableMapping.ColumnMappings.Add("rexceptionendtimeorig", "rexceptionendtimeorig")
            tableMapping.ColumnMappings.Add("isalldayevent", "isalldayevent")
            tableMapping.ColumnMappings.Add("ismeeting", "ismeeting")
            tableMapping.ColumnMappings.Add("isprivate", "isprivate")
            tableMapping.ColumnMappings.Add("isreminder", "isreminder")
            tableMapping.ColumnMappings.Add("reminderminutesbeforestart", "reminderminutesbeforestart")
            tableMapping.ColumnMappings.Add("remaindersoundfile", "remaindersoundfile")
            tableMapping.ColumnMappings.Add("custompropertiesxmldata", "custompropertiesxmldata")
            tableMapping.ColumnMappings.Add("customiconsids", "customiconsids")
            tableMapping.ColumnMappings.Add("created", "created")
            tableMapping.ColumnMappings.Add("modified", "modified")
            tableMapping.ColumnMappings.Add("uid", "uid")
            tableMapping.ColumnMappings.Add("identifiant_sync", "identifiant_sync")
            tableMapping.ColumnMappings.Add("etag", "etag")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Npgsql.NpgsqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""drabezo_test2"".""public"".""calendarevents"" WHERE ((""eventid"" = @Original_eventid) AND ((@IsNull_startdatetime = 1 AND ""startdatetime"" IS NULL) OR (""startdatetime"" = @Original_startdatetime)) AND ((@IsNull_enddatetime = 1 AND ""enddatetime"" IS NULL) OR (""enddatetime"" = @Original_enddatetime)) AND ((@IsNull_recurrencestate = 1 AND ""recurrencestate"" IS NULL) OR (""recurrencestate"" = @Original_recurrencestate)) AND ((@IsNull_subject = 1 AND ""subject"" IS NULL) OR (""subject"" = @Original_subject)) AND ((@IsNull_location = 1 AND ""location"" IS NULL) OR (""location"" = @Original_location)) AND ((@IsNull_body = 1 AND ""body"" IS NULL) OR (""body"" = @Original_body)) AND ((@IsNull_busystatus = 1 AND ""busystatus"" IS NULL) OR (""busystatus"" = @Original_busystatus)) AND ((@IsNull_importancelevel = 1 AND ""importancelevel"" IS NULL) OR (""importancelevel"" = @Original_importancelevel)) AND ((@IsNull_labelid = 1 AND ""labelid"" IS NULL) OR (""labelid"" = @Original_labelid)) AND ((@IsNull_scheduleid = 1 AND ""scheduleid"" IS NULL) OR (""scheduleid"" = @Original_scheduleid)) AND ((@IsNull_recurrencepatternid = 1 AND ""recurrencepatternid"" IS NULL) OR (""recurrencepatternid"" = @Original_recurrencepatternid)) AND ((@IsNull_isrecurrenceexceptiondeleted = 1 AND ""isrecurrenceexceptiondeleted"" IS NULL) OR (""isrecurrenceexceptiondeleted"" = @Original_isrecurrenceexceptiondeleted)) AND ((@IsNull_rexceptionstarttimeorig = 1 AND ""rexceptionstarttimeorig"" IS NULL) OR (""rexceptionstarttimeorig"" = @Original_rexceptionstarttimeorig)) AND ((@IsNull_rexceptionendtimeorig = 1 AND ""rexceptionendtimeorig"" IS NULL) OR (""rexceptionendtimeorig"" = @Original_rexceptionendtimeorig)) AND ((@IsNull_isalldayevent = 1 AND ""isalldayevent"" IS NULL) OR (""isalldayevent"" = @Original_isalldayevent)) AND ((@IsNull_ismeeting = 1 AND ""ismeeting"" IS NULL) OR (""ismeeting"" = @Original_ismeeting)) AND ((@IsNull_isprivate = 1 AND ""isprivate"" IS NULL) OR (""isprivate"" = @Original_isprivate)) AND ((@IsNull_isreminder = 1 AND ""isreminder"" IS NULL) OR (""isreminder"" = @Original_isreminder)) AND ((@IsNull_reminderminutesbeforestart = 1 AND ""reminderminutesbeforestart"" IS NULL) OR (""reminderminutesbeforestart"" = @Original_reminderminutesbeforestart)) AND ((@IsNull_remaindersoundfile = 1 AND ""remaindersoundfile"" IS NULL) OR (""remaindersoundfile"" = @Original_remaindersoundfile)) AND ((@IsNull_custompropertiesxmldata = 1 AND ""custompropertiesxmldata"" IS NULL) OR (""custompropertiesxmldata"" = @Original_custompropertiesxmldata)) AND ((@IsNull_customiconsids = 1 AND ""customiconsids"" IS NULL) OR (""customiconsids"" = @Original_customiconsids)) AND ((@IsNull_created = 1 AND ""created"" IS NULL) OR (""created"" = @Original_created)) AND ((@IsNull_modified = 1 AND ""modified"" IS NULL) OR (""modified"" = @Original_modified)) AND ((@IsNull_uid = 1 AND ""uid"" IS NULL) OR (""uid"" = @Original_uid)) AND ((@IsNull_identifiant_sync = 1 AND ""identifiant_sync"" IS NULL) OR (""identifiant_sync"" = @Original_identifiant_sync)) AND ((@IsNull_etag = 1 AND ""etag"" IS NULL) OR (""etag"" = @Original_etag)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Npgsql.NpgsqlParameter = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_eventid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "eventid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_startdatetime"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "startdatetime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_startdatetime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "startdatetime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_enddatetime"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "enddatetime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_enddatetime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "enddatetime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_recurrencestate"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "recurrencestate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_recurrencestate"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "recurrencestate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_subject"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "subject"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_subject"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "subject"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_location"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "location"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_location"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "location"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_body"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "body"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_body"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "body"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_busystatus"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "busystatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_busystatus"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "busystatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_importancelevel"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "importancelevel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_importancelevel"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "importancelevel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_labelid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "labelid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_labelid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "labelid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_scheduleid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "scheduleid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_scheduleid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "scheduleid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_recurrencepatternid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "recurrencepatternid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_recurrencepatternid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "recurrencepatternid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_isrecurrenceexceptiondeleted"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isrecurrenceexceptiondeleted"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_isrecurrenceexceptiondeleted"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isrecurrenceexceptiondeleted"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_rexceptionstarttimeorig"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "rexceptionstarttimeorig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_rexceptionstarttimeorig"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "rexceptionstarttimeorig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_rexceptionendtimeorig"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "rexceptionendtimeorig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_rexceptionendtimeorig"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "rexceptionendtimeorig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_isalldayevent"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isalldayevent"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_isalldayevent"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isalldayevent"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_ismeeting"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "ismeeting"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_ismeeting"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "ismeeting"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_isprivate"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isprivate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_isprivate"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isprivate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_isreminder"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isreminder"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_isreminder"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isreminder"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_reminderminutesbeforestart"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "reminderminutesbeforestart"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_reminderminutesbeforestart"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "reminderminutesbeforestart"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_remaindersoundfile"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "remaindersoundfile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_remaindersoundfile"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "remaindersoundfile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_custompropertiesxmldata"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "custompropertiesxmldata"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_custompropertiesxmldata"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "custompropertiesxmldata"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_customiconsids"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "customiconsids"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_customiconsids"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "customiconsids"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_created"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "created"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_created"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "created"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_modified"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "modified"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_modified"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "modified"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_uid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "uid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_uid"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "uid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_identifiant_sync"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "identifiant_sync"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_identifiant_sync"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "identifiant_sync"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_etag"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "etag"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_etag"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "etag"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.Npgsql.NpgsqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""drabezo_test2"".""public"".""calendarevents"" (""startdatetime"", ""enddatetime"", ""recurrencestate"", ""subject"", ""location"", ""body"", ""busystatus"", ""importancelevel"", ""labelid"", ""scheduleid"", ""recurrencepatternid"", ""isrecurrenceexceptiondeleted"", ""rexceptionstarttimeorig"", ""rexceptionendtimeorig"", ""isalldayevent"", ""ismeeting"", ""isprivate"", ""isreminder"", ""reminderminutesbeforestart"", ""remaindersoundfile"", ""custompropertiesxmldata"", ""customiconsids"", ""created"", ""modified"", ""uid"", ""identifiant_sync"", ""etag"") VALUES (@startdatetime, @enddatetime, @recurrencestate, @subject, @location, @body, @busystatus, @importancelevel, @labelid, @scheduleid, @recurrencepatternid, @isrecurrenceexceptiondeleted, @rexceptionstarttimeorig, @rexceptionendtimeorig, @isalldayevent, @ismeeting, @isprivate, @isreminder, @reminderminutesbeforestart, @remaindersoundfile, @custompropertiesxmldata, @customiconsids, @created, @modified, @uid, @identifiant_sync, @etag)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@startdatetime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "startdatetime"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@enddatetime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "enddatetime"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@recurrencestate"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "recurrencestate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@subject"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "subject"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@location"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "location"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@body"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "body"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@busystatus"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "busystatus"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@importancelevel"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "importancelevel"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@labelid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "labelid"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@scheduleid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "scheduleid"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@recurrencepatternid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "recurrencepatternid"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@isrecurrenceexceptiondeleted"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isrecurrenceexceptiondeleted"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@rexceptionstarttimeorig"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "rexceptionstarttimeorig"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@rexceptionendtimeorig"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "rexceptionendtimeorig"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@isalldayevent"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isalldayevent"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@ismeeting"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "ismeeting"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@isprivate"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isprivate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@isreminder"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isreminder"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@reminderminutesbeforestart"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "reminderminutesbeforestart"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@remaindersoundfile"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "remaindersoundfile"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@custompropertiesxmldata"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "custompropertiesxmldata"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@customiconsids"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "customiconsids"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@created"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "created"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@modified"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "modified"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@uid"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "uid"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@identifiant_sync"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "identifiant_sync"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@etag"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "etag"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.Npgsql.NpgsqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""drabezo_test2"".""public"".""calendarevents"" SET ""startdatetime"" = @startdatetime, ""enddatetime"" = @enddatetime, ""recurrencestate"" = @recurrencestate, ""subject"" = @subject, ""location"" = @location, ""body"" = @body, ""busystatus"" = @busystatus, ""importancelevel"" = @importancelevel, ""labelid"" = @labelid, ""scheduleid"" = @scheduleid, ""recurrencepatternid"" = @recurrencepatternid, ""isrecurrenceexceptiondeleted"" = @isrecurrenceexceptiondeleted, ""rexceptionstarttimeorig"" = @rexceptionstarttimeorig, ""rexceptionendtimeorig"" = @rexceptionendtimeorig, ""isalldayevent"" = @isalldayevent, ""ismeeting"" = @ismeeting, ""isprivate"" = @isprivate, ""isreminder"" = @isreminder, ""reminderminutesbeforestart"" = @reminderminutesbeforestart, ""remaindersoundfile"" = @remaindersoundfile, ""custompropertiesxmldata"" = @custompropertiesxmldata, ""customiconsids"" = @customiconsids, ""created"" = @created, ""modified"" = @modified, ""uid"" = @uid, ""identifiant_sync"" = @identifiant_sync, ""etag"" = @etag WHERE ((""eventid"" = @Original_eventid) AND ((@IsNull_startdatetime = 1 AND ""startdatetime"" IS NULL) OR (""startdatetime"" = @Original_startdatetime)) AND ((@IsNull_enddatetime = 1 AND ""enddatetime"" IS NULL) OR (""enddatetime"" = @Original_enddatetime)) AND ((@IsNull_recurrencestate = 1 AND ""recurrencestate"" IS NULL) OR (""recurrencestate"" = @Original_recurrencestate)) AND ((@IsNull_subject = 1 AND ""subject"" IS NULL) OR (""subject"" = @Original_subject)) AND ((@IsNull_location = 1 AND ""location"" IS NULL) OR (""location"" = @Original_location)) AND ((@IsNull_body = 1 AND ""body"" IS NULL) OR (""body"" = @Original_body)) AND ((@IsNull_busystatus = 1 AND ""busystatus"" IS NULL) OR (""busystatus"" = @Original_busystatus)) AND ((@IsNull_importancelevel = 1 AND ""importancelevel"" IS NULL) OR (""importancelevel"" = @Original_importancelevel)) AND ((@IsNull_labelid = 1 AND ""labelid"" IS NULL) OR (""labelid"" = @Original_labelid)) AND ((@IsNull_scheduleid = 1 AND ""scheduleid"" IS NULL) OR (""scheduleid"" = @Original_scheduleid)) AND ((@IsNull_recurrencepatternid = 1 AND ""recurrencepatternid"" IS NULL) OR (""recurrencepatternid"" = @Original_recurrencepatternid)) AND ((@IsNull_isrecurrenceexceptiondeleted = 1 AND ""isrecurrenceexceptiondeleted"" IS NULL) OR (""isrecurrenceexceptiondeleted"" = @Original_isrecurrenceexceptiondeleted)) AND ((@IsNull_rexceptionstarttimeorig = 1 AND ""rexceptionstarttimeorig"" IS NULL) OR (""rexceptionstarttimeorig"" = @Original_rexceptionstarttimeorig)) AND ((@IsNull_rexceptionendtimeorig = 1 AND ""rexceptionendtimeorig"" IS NULL) OR (""rexceptionendtimeorig"" = @Original_rexceptionendtimeorig)) AND ((@IsNull_isalldayevent = 1 AND ""isalldayevent"" IS NULL) OR (""isalldayevent"" = @Original_isalldayevent)) AND ((@IsNull_ismeeting = 1 AND ""ismeeting"" IS NULL) OR (""ismeeting"" = @Original_ismeeting)) AND ((@IsNull_isprivate = 1 AND ""isprivate"" IS NULL) OR (""isprivate"" = @Original_isprivate)) AND ((@IsNull_isreminder = 1 AND ""isreminder"" IS NULL) OR (""isreminder"" = @Original_isreminder)) AND ((@IsNull_reminderminutesbeforestart = 1 AND ""reminderminutesbeforestart"" IS NULL) OR (""reminderminutesbeforestart"" = @Original_reminderminutesbeforestart)) AND ((@IsNull_remaindersoundfile = 1 AND ""remaindersoundfile"" IS NULL) OR (""remaindersoundfile"" = @Original_remaindersoundfile)) AND ((@IsNull_custompropertiesxmldata = 1 AND ""custompropertiesxmldata"" IS NULL) OR (""custompropertiesxmldata"" = @Original_custompropertiesxmldata)) AND ((@IsNull_customiconsids = 1 AND ""customiconsids"" IS NULL) OR (""customiconsids"" = @Original_customiconsids)) AND ((@IsNull_created = 1 AND ""created"" IS NULL) OR (""created"" = @Original_created)) AND ((@IsNull_modified = 1 AND ""modified"" IS NULL) OR (""modified"" = @Original_modified)) AND ((@IsNull_uid = 1 AND ""uid"" IS NULL) OR (""uid"" = @Original_uid)) AND ((@IsNull_identifiant_sync = 1 AND ""identifiant_sync"" IS NULL) OR (""identifiant_sync"" = @Original_identifiant_sync)) AND ((@IsNull_etag = 1 AND ""etag"" IS NULL) OR (""etag"" = @Original_etag)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@startdatetime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "startdatetime"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@enddatetime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "enddatetime"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@recurrencestate"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "recurrencestate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@subject"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "subject"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@location"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "location"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@body"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "body"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@busystatus"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "busystatus"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@importancelevel"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "importancelevel"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@labelid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "labelid"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@scheduleid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "scheduleid"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@recurrencepatternid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "recurrencepatternid"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@isrecurrenceexceptiondeleted"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isrecurrenceexceptiondeleted"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@rexceptionstarttimeorig"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "rexceptionstarttimeorig"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@rexceptionendtimeorig"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "rexceptionendtimeorig"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@isalldayevent"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isalldayevent"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@ismeeting"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "ismeeting"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@isprivate"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isprivate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@isreminder"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isreminder"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@reminderminutesbeforestart"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "reminderminutesbeforestart"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@remaindersoundfile"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "remaindersoundfile"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@custompropertiesxmldata"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "custompropertiesxmldata"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@customiconsids"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "customiconsids"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@created"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "created"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@modified"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "modified"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@uid"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "uid"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@identifiant_sync"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "identifiant_sync"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@etag"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "etag"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_eventid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "eventid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_startdatetime"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "startdatetime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_startdatetime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "startdatetime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_enddatetime"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "enddatetime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_enddatetime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "enddatetime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_recurrencestate"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "recurrencestate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_recurrencestate"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "recurrencestate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_subject"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "subject"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_subject"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "subject"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_location"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "location"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_location"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "location"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_body"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "body"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_body"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "body"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_busystatus"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "busystatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_busystatus"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "busystatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_importancelevel"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "importancelevel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_importancelevel"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "importancelevel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_labelid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "labelid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_labelid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "labelid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_scheduleid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "scheduleid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_scheduleid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "scheduleid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_recurrencepatternid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "recurrencepatternid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_recurrencepatternid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "recurrencepatternid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_isrecurrenceexceptiondeleted"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isrecurrenceexceptiondeleted"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_isrecurrenceexceptiondeleted"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isrecurrenceexceptiondeleted"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_rexceptionstarttimeorig"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "rexceptionstarttimeorig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_rexceptionstarttimeorig"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "rexceptionstarttimeorig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_rexceptionendtimeorig"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "rexceptionendtimeorig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_rexceptionendtimeorig"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "rexceptionendtimeorig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_isalldayevent"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isalldayevent"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_isalldayevent"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isalldayevent"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_ismeeting"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "ismeeting"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_ismeeting"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "ismeeting"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_isprivate"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isprivate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_isprivate"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isprivate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_isreminder"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isreminder"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_isreminder"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "isreminder"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_reminderminutesbeforestart"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "reminderminutesbeforestart"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_reminderminutesbeforestart"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "reminderminutesbeforestart"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_remaindersoundfile"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "remaindersoundfile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_remaindersoundfile"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "remaindersoundfile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_custompropertiesxmldata"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "custompropertiesxmldata"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_custompropertiesxmldata"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "custompropertiesxmldata"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_customiconsids"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "customiconsids"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_customiconsids"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "customiconsids"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_created"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "created"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_created"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "created"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_modified"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "modified"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_modified"
            param.DbType = Global.System.Data.DbType.DateTime
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "modified"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_uid"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "uid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_uid"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "uid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_identifiant_sync"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "identifiant_sync"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_identifiant_sync"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "identifiant_sync"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@IsNull_etag"
            param.DbType = Global.System.Data.DbType.Int32
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Integer
            param.IsNullable = true
            param.SourceColumn = "etag"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Npgsql.NpgsqlParameter()
            param.ParameterName = "@Original_etag"
            param.DbType = Global.System.Data.DbType.[String]
            param.NpgsqlDbType = Global.NpgsqlTypes.NpgsqlDbType.Varchar
            param.IsNullable = true
            param.SourceColumn = "etag"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Npgsql.NpgsqlConnection()
            Me._connection.ConnectionString = Global.C1ScheduleDemo.My.MySettings.Default.drabezo_test2ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Npgsql.NpgsqlCommand(0) {}
            Me._commandCollection(0) = New Global.Npgsql.NpgsqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT * FROM ""public"".""calendarevents"""
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet1.DataTableDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet1.DataTableDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet1.DataTableDataTable = New DataSet1.DataTableDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet1.DataTableDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet1) As Integer
            Return Me.Adapter.Update(dataSet, "DataTable")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal __Original_eventid As Integer, ByVal __Original_startdatetime As Global.System.Nullable(Of Date), ByVal __Original_enddatetime As Global.System.Nullable(Of Date), ByVal __Original_recurrencestate As Global.System.Nullable(Of Integer), ByVal __Original_subject As String, ByVal __Original_location As String, ByVal __Original_body As String, ByVal __Original_busystatus As Global.System.Nullable(Of Integer), ByVal __Original_importancelevel As Global.System.Nullable(Of Integer), ByVal __Original_labelid As Global.System.Nullable(Of Integer), ByVal __Original_scheduleid As Global.System.Nullable(Of Integer), ByVal __Original_recurrencepatternid As Global.System.Nullable(Of Integer), ByVal __Original_isrecurrenceexceptiondeleted As Global.System.Nullable(Of Integer), ByVal __Original_rexceptionstarttimeorig As Global.System.Nullable(Of Date), ByVal __Original_rexceptionendtimeorig As Global.System.Nullable(Of Date), ByVal __Original_isalldayevent As Global.System.Nullable(Of Integer), ByVal __Original_ismeeting As Global.System.Nullable(Of Integer), ByVal __Original_isprivate As Global.System.Nullable(Of Integer), ByVal __Original_isreminder As Global.System.Nullable(Of Integer), ByVal __Original_reminderminutesbeforestart As Global.System.Nullable(Of Integer), ByVal __Original_remaindersoundfile As String, ByVal __Original_custompropertiesxmldata As String, ByVal __Original_customiconsids As String, ByVal __Original_created As Global.System.Nullable(Of Date), ByVal __Original_modified As Global.System.Nullable(Of Date), ByVal __Original_uid As String, ByVal __Original_identifiant_sync As String, ByVal __Original_etag As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(__Original_eventid,Integer)
            If (__Original_startdatetime.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(__Original_startdatetime.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (__Original_enddatetime.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(__Original_enddatetime.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (__Original_recurrencestate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(__Original_recurrencestate.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (__Original_subject Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(__Original_subject,String)
            End If
            If (__Original_location Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(__Original_location,String)
            End If
            If (__Original_body Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(__Original_body,String)
            End If
            If (__Original_busystatus.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(__Original_busystatus.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (__Original_importancelevel.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(__Original_importancelevel.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (__Original_labelid.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(__Original_labelid.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (__Original_scheduleid.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(__Original_scheduleid.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (__Original_recurrencepatternid.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(__Original_recurrencepatternid.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (__Original_isrecurrenceexceptiondeleted.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(__Original_isrecurrenceexceptiondeleted.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (__Original_rexceptionstarttimeorig.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(__Original_rexceptionstarttimeorig.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (__Original_rexceptionendtimeorig.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(__Original_rexceptionendtimeorig.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (__Original_isalldayevent.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(__Original_isalldayevent.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (__Original_ismeeting.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(__Original_ismeeting.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (__Original_isprivate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(__Original_isprivate.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (__Original_isreminder.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(__Original_isreminder.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (__Original_reminderminutesbeforestart.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(__Original_reminderminutesbeforestart.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (__Original_remaindersoundfile Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(__Original_remaindersoundfile,String)
            End If
            If (__Original_custompropertiesxmldata Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(__Original_custompropertiesxmldata,String)
            End If
            If (__Original_customiconsids Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(__Original_customiconsids,String)
            End If
            If (__Original_created.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(__Original_created.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (__Original_modified.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(__Original_modified.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (__Original_uid Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(__Original_uid,String)
            End If
            If (__Original_identifiant_sync Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(__Original_identifiant_sync,String)
            End If
            If (__Original_etag Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(__Original_etag,String)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal __startdatetime As Global.System.Nullable(Of Date), ByVal __enddatetime As Global.System.Nullable(Of Date), ByVal __recurrencestate As Global.System.Nullable(Of Integer), ByVal __subject As String, ByVal __location As String, ByVal __body As String, ByVal __busystatus As Global.System.Nullable(Of Integer), ByVal __importancelevel As Global.System.Nullable(Of Integer), ByVal __labelid As Global.System.Nullable(Of Integer), ByVal __scheduleid As Global.System.Nullable(Of Integer), ByVal __recurrencepatternid As Global.System.Nullable(Of Integer), ByVal __isrecurrenceexceptiondeleted As Global.System.Nullable(Of Integer), ByVal __rexceptionstarttimeorig As Global.System.Nullable(Of Date), ByVal __rexceptionendtimeorig As Global.System.Nullable(Of Date), ByVal __isalldayevent As Global.System.Nullable(Of Integer), ByVal __ismeeting As Global.System.Nullable(Of Integer), ByVal __isprivate As Global.System.Nullable(Of Integer), ByVal __isreminder As Global.System.Nullable(Of Integer), ByVal __reminderminutesbeforestart As Global.System.Nullable(Of Integer), ByVal __remaindersoundfile As String, ByVal __custompropertiesxmldata As String, ByVal __customiconsids As String, ByVal __created As Global.System.Nullable(Of Date), ByVal __modified As Global.System.Nullable(Of Date), ByVal __uid As String, ByVal __identifiant_sync As String, ByVal __etag As String) As Integer
            If (__startdatetime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(__startdatetime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (__enddatetime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(__enddatetime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (__recurrencestate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(__recurrencestate.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (__subject Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(__subject,String)
            End If
            If (__location Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(__location,String)
            End If
            If (__body Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(__body,String)
            End If
            If (__busystatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(__busystatus.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (__importancelevel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(__importancelevel.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (__labelid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(__labelid.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (__scheduleid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(__scheduleid.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (__recurrencepatternid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(__recurrencepatternid.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (__isrecurrenceexceptiondeleted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(__isrecurrenceexceptiondeleted.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (__rexceptionstarttimeorig.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(__rexceptionstarttimeorig.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (__rexceptionendtimeorig.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(__rexceptionendtimeorig.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (__isalldayevent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(__isalldayevent.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (__ismeeting.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(__ismeeting.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (__isprivate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(__isprivate.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (__isreminder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(__isreminder.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (__reminderminutesbeforestart.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(__reminderminutesbeforestart.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (__remaindersoundfile Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(__remaindersoundfile,String)
            End If
            If (__custompropertiesxmldata Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(__custompropertiesxmldata,String)
            End If
            If (__customiconsids Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(__customiconsids,String)
            End If
            If (__created.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(__created.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (__modified.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(__modified.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (__uid Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(__uid,String)
            End If
            If (__identifiant_sync Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(__identifiant_sync,String)
            End If
            If (__etag Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(__etag,String)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal __startdatetime As Global.System.Nullable(Of Date),  _
                    ByVal __enddatetime As Global.System.Nullable(Of Date),  _
                    ByVal __recurrencestate As Global.System.Nullable(Of Integer),  _
                    ByVal __subject As String,  _
                    ByVal __location As String,  _
                    ByVal __body As String,  _
                    ByVal __busystatus As Global.System.Nullable(Of Integer),  _
                    ByVal __importancelevel As Global.System.Nullable(Of Integer),  _
                    ByVal __labelid As Global.System.Nullable(Of Integer),  _
                    ByVal __scheduleid As Global.System.Nullable(Of Integer),  _
                    ByVal __recurrencepatternid As Global.System.Nullable(Of Integer),  _
                    ByVal __isrecurrenceexceptiondeleted As Global.System.Nullable(Of Integer),  _
                    ByVal __rexceptionstarttimeorig As Global.System.Nullable(Of Date),  _
                    ByVal __rexceptionendtimeorig As Global.System.Nullable(Of Date),  _
                    ByVal __isalldayevent As Global.System.Nullable(Of Integer),  _
                    ByVal __ismeeting As Global.System.Nullable(Of Integer),  _
                    ByVal __isprivate As Global.System.Nullable(Of Integer),  _
                    ByVal __isreminder As Global.System.Nullable(Of Integer),  _
                    ByVal __reminderminutesbeforestart As Global.System.Nullable(Of Integer),  _
                    ByVal __remaindersoundfile As String,  _
                    ByVal __custompropertiesxmldata As String,  _
                    ByVal __customiconsids As String,  _
                    ByVal __created As Global.System.Nullable(Of Date),  _
                    ByVal __modified As Global.System.Nullable(Of Date),  _
                    ByVal __uid As String,  _
                    ByVal __identifiant_sync As String,  _
                    ByVal __etag As String,  _
                    ByVal __Original_eventid As Integer,  _
                    ByVal __Original_startdatetime As Global.System.Nullable(Of Date),  _
                    ByVal __Original_enddatetime As Global.System.Nullable(Of Date),  _
                    ByVal __Original_recurrencestate As Global.System.Nullable(Of Integer),  _
                    ByVal __Original_subject As String,  _
                    ByVal __Original_location As String,  _
                    ByVal __Original_body As String,  _
                    ByVal __Original_busystatus As Global.System.Nullable(Of Integer),  _
                    ByVal __Original_importancelevel As Global.System.Nullable(Of Integer),  _
                    ByVal __Original_labelid As Global.System.Nullable(Of Integer),  _
                    ByVal __Original_scheduleid As Global.System.Nullable(Of Integer),  _
                    ByVal __Original_recurrencepatternid As Global.System.Nullable(Of Integer),  _
                    ByVal __Original_isrecurrenceexceptiondeleted As Global.System.Nullable(Of Integer),  _
                    ByVal __Original_rexceptionstarttimeorig As Global.System.Nullable(Of Date),  _
                    ByVal __Original_rexceptionendtimeorig As Global.System.Nullable(Of Date),  _
                    ByVal __Original_isalldayevent As Global.System.Nullable(Of Integer),  _
                    ByVal __Original_ismeeting As Global.System.Nullable(Of Integer),  _
                    ByVal __Original_isprivate As Global.System.Nullable(Of Integer),  _
                    ByVal __Original_isreminder As Global.System.Nullable(Of Integer),  _
                    ByVal __Original_reminderminutesbeforestart As Global.System.Nullable(Of Integer),  _
                    ByVal __Original_remaindersoundfile As String,  _
                    ByVal __Original_custompropertiesxmldata As String,  _
                    ByVal __Original_customiconsids As String,  _
                    ByVal __Original_created As Global.System.Nullable(Of Date),  _
                    ByVal __Original_modified As Global.System.Nullable(Of Date),  _
                    ByVal __Original_uid As String,  _
                    ByVal __Original_identifiant_sync As String,  _
                    ByVal __Original_etag As String) As Integer
            If (__startdatetime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(__startdatetime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (__enddatetime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(__enddatetime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (__recurrencestate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(__recurrencestate.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (__subject Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(__subject,String)
            End If
            If (__location Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(__location,String)
            End If
            If (__body Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(__body,String)
            End If
            If (__busystatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(__busystatus.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (__importancelevel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(__importancelevel.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (__labelid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(__labelid.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (__scheduleid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(__scheduleid.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (__recurrencepatternid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(__recurrencepatternid.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (__isrecurrenceexceptiondeleted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(__isrecurrenceexceptiondeleted.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (__rexceptionstarttimeorig.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(__rexceptionstarttimeorig.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (__rexceptionendtimeorig.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(__rexceptionendtimeorig.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (__isalldayevent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(__isalldayevent.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (__ismeeting.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(__ismeeting.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (__isprivate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(__isprivate.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (__isreminder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(__isreminder.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (__reminderminutesbeforestart.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(__reminderminutesbeforestart.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (__remaindersoundfile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(__remaindersoundfile,String)
            End If
            If (__custompropertiesxmldata Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(__custompropertiesxmldata,String)
            End If
            If (__customiconsids Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(__customiconsids,String)
            End If
            If (__created.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(__created.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (__modified.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(__modified.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (__uid Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(__uid,String)
            End If
            If (__identifiant_sync Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(__identifiant_sync,String)
            End If
            If (__etag Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(__etag,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(__Original_eventid,Integer)
            If (__Original_startdatetime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(__Original_startdatetime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (__Original_enddatetime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(__Original_enddatetime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (__Original_recurrencestate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(__Original_recurrencestate.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (__Original_subject Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(__Original_subject,String)
            End If
            If (__Original_location Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(__Original_location,String)
            End If
            If (__Original_body Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(__Original_body,String)
            End If
            If (__Original_busystatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(__Original_busystatus.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (__Original_importancelevel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(__Original_importancelevel.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (__Original_labelid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(__Original_labelid.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (__Original_scheduleid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(__Original_scheduleid.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (__Original_recurrencepatternid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(__Original_recurrencepatternid.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (__Original_isrecurrenceexceptiondeleted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(__Original_isrecurrenceexceptiondeleted.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (__Original_rexceptionstarttimeorig.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(__Original_rexceptionstarttimeorig.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (__Original_rexceptionendtimeorig.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(__Original_rexceptionendtimeorig.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (__Original_isalldayevent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(__Original_isalldayevent.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (__Original_ismeeting.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(__Original_ismeeting.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (__Original_isprivate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(__Original_isprivate.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (__Original_isreminder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(__Original_isreminder.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (__Original_reminderminutesbeforestart.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(__Original_reminderminutesbeforestart.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (__Original_remaindersoundfile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(__Original_remaindersoundfile,String)
            End If
            If (__Original_custompropertiesxmldata Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(__Original_custompropertiesxmldata,String)
            End If
            If (__Original_customiconsids Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(__Original_customiconsids,String)
            End If
            If (__Original_created.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(__Original_created.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (__Original_modified.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(__Original_modified.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (__Original_uid Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(__Original_uid,String)
            End If
            If (__Original_identifiant_sync Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(__Original_identifiant_sync,String)
            End If
            If (__Original_etag Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(__Original_etag,String)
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
    End Class
    
End Namespace
