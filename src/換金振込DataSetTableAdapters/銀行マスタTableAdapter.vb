Namespace 換金振込DataSetTableAdapters
    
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
    Public Class 銀行マスタTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' SqlDataAdapter that holds the table mapping and the insert, update and delete commands.
        ''' InitAdapter builds it on the first read of Adapter, and every method here reaches it
        ''' only through that property, so the commands always exist by the time they are used.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Connection shared by every command this adapter owns. It is created from the application
        ''' settings on the first read of Connection, or replaced through the Connection setter,
        ''' which repoints all existing commands to the new value.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Transaction attached to the commands; Nothing means they run without one. Only the
        ''' Transaction setter copies it onto the commands, so a transaction begun on the connection
        ''' must be assigned here before any command is executed inside it.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Holds the select commands. Index 0 is the full-table SELECT that both Fill and GetData
        ''' use. InitCommandCollection builds it on the first read of CommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' When True, Fill empties the target DataTable before loading, so rows are replaced rather
        ''' than added to what the table already holds.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Defaults to clearing, so calling Fill twice on the same table leaves one copy of the
            ' database rows rather than adding a second set.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The first read builds the adapter and its three commands; every later read
                ' returns that same instance.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' The connection is only created here, not opened. Fill lets the data adapter open
                ' and close it, and Delete, Insert and Update open it themselves when it is
                ' closed.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored first on purpose. If reading Adapter below has to build the
                ' adapter, InitAdapter reads Connection and so picks up this new value instead of
                ' creating a connection from the settings.
                Me._connection = value
                ' Every command is moved to the same connection, so none of them is left running
                ' against the old one.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Select commands are repointed too. Reading CommandCollection may build the
                ' array, and the new command then takes the connection already stored in
                ' _connection.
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
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' Store first, because both loops below copy _transaction onto the commands.
                Me._transaction = value
                ' Each select command gets the transaction. SqlClient refuses to run a command on
                ' a connection that has a pending local transaction unless the command's
                ' Transaction is set to it, so a command missed here would fail inside a
                ' transaction.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter builds the adapter if it does not exist yet, so assigning
                ' Transaction also creates the insert, update and delete commands before giving
                ' each one the transaction.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Lazily builds the select command array on first access.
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the default source name the adapter gives the first result set. This
            ' mapping therefore routes SELECT results into the 銀行マスタ DataTable, with each column
            ' going to the DataTable column of the same name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "銀行マスタ"
            tableMapping.ColumnMappings.Add("銀行コード", "銀行コード")
            tableMapping.ColumnMappings.Add("支店コード", "支店コード")
            tableMapping.ColumnMappings.Add("銀行名カナ", "銀行名カナ")
            tableMapping.ColumnMappings.Add("支店名カナ", "支店名カナ")
            tableMapping.ColumnMappings.Add("銀行名", "銀行名")
            tableMapping.ColumnMappings.Add("支店名", "支店名")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Optimistic concurrency: a row is deleted only when its key columns and every other
            ' column still hold the values originally read. If another user changed the row in the
            ' meantime, zero rows match.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' For each nullable column, the pair (@IsNull_x = 1 AND x IS NULL) OR (x =
            ' @Original_x) is needed because x = NULL is never true in SQL. With an original 銀行名カナ
            ' of NULL, the flag is 1 and the first branch matches a NULL column. With an original
            ' of "ABC", the flag is 0 and only the equality branch can match.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[銀行マスタ] WHERE (([銀行コード] = @Original_銀行コード) AND ([支店コード]"& _ 
                " = @Original_支店コード) AND ((@IsNull_銀行名カナ = 1 AND [銀行名カナ] IS NULL) OR ([銀行名カナ] = @O"& _ 
                "riginal_銀行名カナ)) AND ((@IsNull_支店名カナ = 1 AND [支店名カナ] IS NULL) OR ([支店名カナ]"& _ 
                " = @Original_支店名カナ)) AND ((@IsNull_銀行名 = 1 AND [銀行名] IS NULL) OR ([銀行名] = @Original_"& _ 
                "銀行名)) AND ((@IsNull_支店名 = 1 AND [支店名] IS NULL) OR ([支店名] = @Original_支店名)))"& _ 
                ""
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameter order here must match the indexes 0 to 9 that the Delete method assigns.
            ' Inserting or reordering a parameter would send values to the wrong placeholders.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_銀行コード", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_支店コード", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The true argument is SourceColumnNullMapping. When the adapter runs this command for
            ' a DataRow, it sets this Int parameter to 1 if the row's original value is DBNull and
            ' to 0 otherwise, which drives the IsNull branch of the WHERE clause.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_銀行名カナ", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名カナ", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_銀行名カナ", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名カナ", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_支店名カナ", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名カナ", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_支店名カナ", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名カナ", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_銀行名", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_銀行名", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_支店名", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_支店名", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Insert writes all six columns from the Current version of each added row.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[銀行マスタ] ([銀行コード], [支店コード], [銀行名カナ], [支店名カナ], [銀行"& _ 
                "名], [支店名]) VALUES (@銀行コード, @支店コード, @銀行名カナ, @支店名カナ, @銀行名, @支店名)"& _ 
                ""
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Sizes 4, 3 and 30 set the declared parameter lengths. The update and delete
            ' parameters use 0, which leaves the length to follow the value.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行コード", Global.System.Data.SqlDbType.VarChar, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店コード", Global.System.Data.SqlDbType.VarChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "支店コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行名カナ", Global.System.Data.SqlDbType.VarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名カナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店名カナ", Global.System.Data.SqlDbType.VarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名カナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行名", Global.System.Data.SqlDbType.VarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店名", Global.System.Data.SqlDbType.VarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Every column is set, including 銀行コード and 支店コード, so an update can change the key. The
            ' WHERE clause locates the row by its Original values, using the same null-aware
            ' pattern as the delete.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[銀行マスタ] SET [銀行コード] = @銀行コード, [支店コード] = @支店コード, [銀行"& _ 
                "名カナ] = @銀行名カナ, [支店名カナ] = @支店名カナ, [銀行名] = @銀行名, [支店名] = @支店名 WHERE"& _ 
                " (([銀行コード] = @Original_銀行コード) AND ([支店コード] = @Original_支店コード) AND ((@"& _ 
                "IsNull_銀行名カナ = 1 AND [銀行名カナ] IS NULL) OR ([銀行名カナ] = @Original_銀行名カナ)) AND"& _ 
                " ((@IsNull_支店名カナ = 1 AND [支店名カナ] IS NULL) OR ([支店名カナ] = @Original_支店名カナ))"& _ 
                " AND ((@IsNull_銀行名 = 1 AND [銀行名] IS NULL) OR ([銀行名] = @Original_銀行名)) AND ((@IsN"& _ 
                "ull_支店名 = 1 AND [支店名] IS NULL) OR ([支店名] = @Original_支店名)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indexes 0 to 5 carry Current values and 6 to 15 carry Original values and IsNull
            ' flags. This matches the by-index assignments in the twelve-argument Update.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行コード", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店コード", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行名カナ", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名カナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店名カナ", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名カナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行名", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店名", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_銀行コード", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_支店コード", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_銀行名カナ", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名カナ", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_銀行名カナ", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名カナ", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_支店名カナ", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名カナ", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_支店名カナ", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名カナ", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_銀行名", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_銀行名", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_支店名", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_支店名", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' Only the connection string is set; opening is left to the callers.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.換金振込.MySettings.Default.換金振込ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' VB gives the upper bound here, so this creates a one-element array holding only
            ' index 0.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Reads the whole table with no WHERE or ORDER BY. The column list matches the names
            ' in the table mapping.
            Me._commandCollection(0).CommandText = "SELECT 銀行コード, 支店コード, 銀行名カナ, 支店名カナ, 銀行名, 支店名 FROM dbo.銀行マスタ"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As 換金振込DataSet.銀行マスタDataTable) As Integer
            ' SelectCommand is reassigned on every call, so Fill always runs the index-0 query
            ' even if something else changed the adapter's select command.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' DbDataAdapter.Fill opens the connection itself if it is closed and closes it again
            ' afterwards. It returns the number of rows added or refreshed.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As 換金振込DataSet.銀行マスタDataTable
            ' Unlike Fill, this ignores ClearBeforeFill, because it always loads into a new empty
            ' table and returns that table.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As 換金振込DataSet.銀行マスタDataTable = New 換金振込DataSet.銀行マスタDataTable(true)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As 換金振込DataSet.銀行マスタDataTable) As Integer
            ' Runs the insert, update or delete command for each changed row according to its
            ' RowState. It returns the number of rows saved. A command that affects zero rows,
            ' such as a concurrency mismatch, raises DBConcurrencyException by default.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As 換金振込DataSet) As Integer
            ' Saves only the changed rows of the 銀行マスタ table in the given dataset.
            Return Me.Adapter.Update(dataSet, "銀行マスタ")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so the array overload of the data
            ' adapter does the work.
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
        Public Overloads Overridable Function Delete(ByVal Original_銀行コード As String, ByVal Original_支店コード As String, ByVal Original_銀行名カナ As String, ByVal Original_支店名カナ As String, ByVal Original_銀行名 As String, ByVal Original_支店名 As String) As Integer
            ' Both key values are required; a Nothing key throws ArgumentNullException before the
            ' command runs.
            If (Original_銀行コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_銀行コード")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_銀行コード,String)
            End If
            If (Original_支店コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_支店コード")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_支店コード,String)
            End If
            ' Nothing means "match a NULL column": flag 1 and DBNull for the value. A non-null
            ' string sets flag 0 and compares by equality. The same pattern repeats for each
            ' nullable column below.
            If (Original_銀行名カナ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_銀行名カナ,String)
            End If
            If (Original_支店名カナ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_支店名カナ,String)
            End If
            If (Original_銀行名 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_銀行名,String)
            End If
            If (Original_支店名 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_支店名,String)
            End If
            ' The previous state is recorded so that a connection opened here is closed again,
            ' while a connection the caller already opened, for example for a transaction, is left
            ' open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' Tests the Open bit of the state flags, so any state without it leads to an Open
            ' call.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows deleted. Zero means no row matched the key together
                ' with all the original values.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closes only when the connection was Closed on entry, so a failed ExecuteNonQuery
                ' still leaves the connection as the caller had it.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal 銀行コード As String, ByVal 支店コード As String, ByVal 銀行名カナ As String, ByVal 支店名カナ As String, ByVal 銀行名 As String, ByVal 支店名 As String) As Integer
            ' Key columns must not be Nothing; the other four columns accept Nothing and store
            ' NULL.
            If (銀行コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("銀行コード")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(銀行コード,String)
            End If
            If (支店コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("支店コード")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(支店コード,String)
            End If
            ' Nothing becomes DBNull so the column is written as NULL instead of being rejected as
            ' a missing parameter value.
            If (銀行名カナ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(銀行名カナ,String)
            End If
            If (支店名カナ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(支店名カナ,String)
            End If
            If (銀行名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(銀行名,String)
            End If
            If (支店名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(支店名,String)
            End If
            ' Same open-if-needed and close-only-if-opened-here handling as Delete.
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
        Public Overloads Overridable Function Update(ByVal 銀行コード As String, ByVal 支店コード As String, ByVal 銀行名カナ As String, ByVal 支店名カナ As String, ByVal 銀行名 As String, ByVal 支店名 As String, ByVal Original_銀行コード As String, ByVal Original_支店コード As String, ByVal Original_銀行名カナ As String, ByVal Original_支店名カナ As String, ByVal Original_銀行名 As String, ByVal Original_支店名 As String) As Integer
            ' New key values, at indexes 0 and 1, must be non-null.
            If (銀行コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("銀行コード")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(銀行コード,String)
            End If
            If (支店コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("支店コード")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(支店コード,String)
            End If
            ' New non-key values may be Nothing and are written as NULL.
            If (銀行名カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(銀行名カナ,String)
            End If
            If (支店名カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(支店名カナ,String)
            End If
            If (銀行名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(銀行名,String)
            End If
            If (支店名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(支店名,String)
            End If
            ' The original key, at indexes 6 and 7, locates the row and must be non-null.
            If (Original_銀行コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_銀行コード")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_銀行コード,String)
            End If
            If (Original_支店コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_支店コード")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_支店コード,String)
            End If
            ' Original non-key values use the IsNull flag and value pairs at indexes 8 to 15, as
            ' in Delete.
            If (Original_銀行名カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_銀行名カナ,String)
            End If
            If (Original_支店名カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_支店名カナ,String)
            End If
            If (Original_銀行名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_銀行名,String)
            End If
            If (Original_支店名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_支店名,String)
            End If
            ' Opens the connection only if needed and restores its prior closed state in Finally.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' Returns rows affected; zero means the row was not found with the given original
                ' values.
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
        Public Overloads Overridable Function Update(ByVal 銀行名カナ As String, ByVal 支店名カナ As String, ByVal 銀行名 As String, ByVal 支店名 As String, ByVal Original_銀行コード As String, ByVal Original_支店コード As String, ByVal Original_銀行名カナ As String, ByVal Original_支店名カナ As String, ByVal Original_銀行名 As String, ByVal Original_支店名 As String) As Integer
            ' This overload cannot change the key: it passes the original 銀行コード and 支店コード as both
            ' the new and the original key. For example, Original_銀行コード "0001" with Original_支店コード
            ' "001" sets the key to 0001 and 001 again and changes only the four name columns.
            Return Me.Update(Original_銀行コード, Original_支店コード, 銀行名カナ, 支店名カナ, 銀行名, 支店名, Original_銀行コード, Original_支店コード, Original_銀行名カナ, Original_支店名カナ, Original_銀行名, Original_支店名)
        End Function
        
        ''' <summary>
        ''' 銀行マスタを読み込み、銀行テーブルを作成します。
        ''' </summary>
        Public Sub FillWith銀行Table(dataset As 換金振込DataSet)
            ' Fill follows ClearBeforeFill, so with the default True the 銀行マスタ table in the
            ' dataset is replaced by the current database rows before the loop reads it.
            Fill(dataset.銀行マスタ)    'FindBy銀行コードしたいので、あらかじめ一覧を作っておく。
            ' The delete and update commands identify a row by 銀行コード and 支店コード together, so
            ' several rows can share one bank code. Only the first row seen for each code creates
            ' a 銀行 row. For example, rows (0001, 001) and (0001, 002) produce one 銀行 row 0001 with
            ' the names from the first. The 銀行 table is not cleared here, so entries already
            ' present are kept unchanged.
            For Each row In dataset.銀行マスタ
                ' A new row is added only when the lookup returns Nothing, which avoids a
                ' duplicate 銀行コード in the 銀行 table.
                If dataset.銀行.FindBy銀行コード(row.銀行コード) Is Nothing Then
                    dataset.銀行.Add銀行Row(row.銀行コード, row.銀行名カナ, row.銀行名)
                End If
            Next
        End Sub
        
        ''' <summary>銀行マスタからのインポート。</summary>
        ''' <param name="table">対象DataTable</param>
        ''' <param name="updateBatchSize">バッチサイズ</param>
        ''' <param name="UpdateRowState">行の状態</param>
        ''' <returns>対象行数</returns>
        Public Overloads Function Update( _
                        ByVal table As 換金振込DataSet.銀行マスタDataTable, _
                        ByVal updateBatchSize As Integer, _
                        ByVal UpdateRowState As Data.UpdateRowSource) As Integer
            
            ' With UpdatedRowSource set to None, the adapter does not read returned rows or output
            ' parameters back into each DataRow. Batch updates (UpdateBatchSize other than 1)
            ' accept only None or OutputParameters, so this is required for the batch size below.
            ' These settings remain on the adapter for later Update calls.
            Adapter.InsertCommand.UpdatedRowSource = Data.UpdateRowSource.None
            Adapter.UpdateCommand.UpdatedRowSource = Data.UpdateRowSource.None   '値返さないつもり
            Adapter.DeleteCommand.UpdatedRowSource = Data.UpdateRowSource.None
            
            ' A value of 1 sends one row per round trip, 0 uses the largest batch the server
            ' accepts, and a larger number sends that many rows per batch. A negative value throws
            ' ArgumentOutOfRangeException. The value persists on the adapter after this call.
            Adapter.UpdateBatchSize = updateBatchSize
            
            ' Delegates to the DataTable overload, which saves the added, modified and deleted
            ' rows using the batch settings above.
            Dim res = Update(table)

            ' Any value other than None reloads the table from the database after saving. With
            ' ClearBeforeFill True, the table is emptied and refilled, so values changed by the
            ' database or by other users become visible. None leaves the table as it is after the
            ' save.
            If Not UpdateRowState = Data.UpdateRowSource.None Then
                Fill(table)
            End If

            ' Returns the count of rows saved by Update, not the number of rows reloaded by Fill.
            Return res
            
        End Function
        
    End Class
    
End Namespace
