Option Strict Off
Option Explicit On

Namespace 換金振込DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class 請求TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first use of Adapter by InitAdapter, which gives it the table mapping and the
        ''' delete, insert and update commands. Its SelectCommand is assigned by Fill and GetData.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Created from application settings on first read of Connection, unless a caller assigns
        ''' one first.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Copied onto every command by the Transaction setter; the getter returns only this field.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Query commands indexed by position. InitCommandCollection puts the full-table select
        ''' used by Fill and GetData at index 0.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' By default, Fill clears the target table before loading.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Built on first access, so any member that reads Adapter, including the
                ' Connection and Transaction setters, triggers InitAdapter.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Because creation is lazy, every command built later shares this one connection
                ' object.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The value is stored before Adapter is touched. If this read builds the adapter,
                ' InitAdapter then wires the new connection into its commands, and the checks
                ' below reassign it to any commands that existed beforehand.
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
                ' Reading CommandCollection also builds the query commands if needed, so every one
                ' of them follows the new connection.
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
                ' A SqlCommand runs only when its Transaction belongs to its Connection, so the
                ' transaction assigned here must come from the connection these commands use.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' Reading CommandCollection and Adapter here builds them if they do not exist
                    ' yet, so all commands exist and receive the transaction now.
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
        
        ''' <summary>
        ''' Protected, so subclasses can reach the query commands; it is built lazily, like Adapter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Read only by Fill; GetData always starts from a new table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' The parameter order in each command is fixed here, and Delete, Insert and Update rely on
        ''' it because they set values by index. Adding or reordering a parameter means changing
        ''' those indices too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' Fill names its first result set "Table". Mapping that name to 請求 with identical
            ' column names lets Fill and Update(dataSet) find the typed table.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "請求"
            tableMapping.ColumnMappings.Add("伝票番号", "伝票番号")
            tableMapping.ColumnMappings.Add("加盟店番号", "加盟店番号")
            tableMapping.ColumnMappings.Add("金額", "金額")
            tableMapping.ColumnMappings.Add("数量", "数量")
            tableMapping.ColumnMappings.Add("振込処理日時", "振込処理日時")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Optimistic concurrency: a row is deleted only if every column still holds the value
            ' originally read, so a change made by someone else in between leaves 0 rows affected.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [請求] WHERE (([伝票番号] = @Original_伝票番号) AND ([加盟店番号] = @Orig"& _ 
                "inal_加盟店番号) AND ([金額] = @Original_金額) AND ((@IsNull_数量 = 1 AND [数量] IS NULL) OR ("& _ 
                "[数量] = @Original_数量)) AND ((@IsNull_振込処理日時 = 1 AND [振込処理日時] IS NULL) OR ([振込処理"& _ 
                "日時] = @Original_振込処理日時)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The Original_ parameters read each row's Original version, meaning the values as
            ' loaded, not as edited.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_伝票番号", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "伝票番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_加盟店番号", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "加盟店番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_金額", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' With sourceColumnNullMapping set, the adapter gives this flag 1 when the original 数量
            ' is null and 0 otherwise. The SQL needs the flag because [数量] = NULL never matches a
            ' stored NULL.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_数量", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "数量", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_数量", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "数量", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' 振込処理日時 uses the same null flag, typed Int like the 数量 flag since it carries only 0
            ' or 1.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_振込処理日時", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "振込処理日時", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_振込処理日時", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "振込処理日時", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The trailing SELECT re-reads the new row by 伝票番号, so that under Adapter.Update the
            ' stored values are copied back into the DataRow.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [請求] ([伝票番号], [加盟店番号], [金額], [数量], [振込処理日時]) VALUES (@伝票番号, @加盟"& _ 
                "店番号, @金額, @数量, @振込処理日時);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT 伝票番号, 加盟店番号, 金額, 数量, 振込処"& _ 
                "理日時 FROM 請求 WHERE (伝票番号 = @伝票番号)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Current-version parameters take the row's edited values; indices 0 to 4 match the
            ' order Insert fills.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@伝票番号", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "伝票番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@加盟店番号", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "加盟店番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@金額", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@数量", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "数量", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@振込処理日時", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "振込処理日時", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Sets every column, including the key 伝票番号, but only where the originals still match.
            ' The SELECT after it looks the row up by the new @伝票番号 because the key may have
            ' changed.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [請求] SET [伝票番号] = @伝票番号, [加盟店番号] = @加盟店番号, [金額] = @金額, [数"& _ 
                "量] = @数量, [振込処理日時] = @振込処理日時 WHERE (([伝票番号] = @Original_伝票番号) AND ([加盟"& _ 
                "店番号] = @Original_加盟店番号) AND ([金額] = @Original_金額) AND ((@IsNull_数量 = 1 AND [数量]"& _ 
                " IS NULL) OR ([数量] = @Original_数量)) AND ((@IsNull_振込処理日時 = 1 AND [振込処理日時] IS NU"& _ 
                "LL) OR ([振込処理日時] = @Original_振込処理日時)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT 伝票番号, 加盟店番号, 金額, 数"& _ 
                "量, 振込処理日時 FROM 請求 WHERE (伝票番号 = @伝票番号)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indices 0 to 4 carry the new values and 5 to 11 carry the originals with their
            ' IsNull flags, matching the order the Update methods fill.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@伝票番号", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "伝票番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@加盟店番号", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "加盟店番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@金額", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@数量", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "数量", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@振込処理日時", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "振込処理日時", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_伝票番号", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "伝票番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_加盟店番号", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "加盟店番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_金額", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_数量", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "数量", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_数量", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "数量", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_振込処理日時", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "振込処理日時", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_振込処理日時", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "振込処理日時", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' The connection string comes from the application settings entry
            ' 換金振込ConnectionString; the connection is not opened here.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.換金振込.MySettings.Default.換金振込ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' A VB array bound of 0 means one element.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' There is no WHERE clause, so Fill and GetData load every claim, whether or not
            ' 振込処理日時 is set.
            Me._commandCollection(0).CommandText = "SELECT 伝票番号, 加盟店番号, 金額, 数量,振込処理日時 FROM 請求"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Points the adapter at the full select, optionally clears the table and returns the count
        ''' from Fill. The adapter opens and closes the connection itself if it was closed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As 換金振込DataSet.請求DataTable) As Integer
            ' Reassigned on every call because SelectCommand is shared with GetData.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill returns the number of rows added to or refreshed in the table.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Always returns a new table, so ClearBeforeFill has no effect here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As 換金振込DataSet.請求DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As 換金振込DataSet.請求DataTable = New 換金振込DataSet.請求DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Runs the insert, update or delete command for each added, modified or deleted row and
        ''' returns the rows affected. A row whose update or delete affects 0 rows raises
        ''' DBConcurrencyException and stops the batch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As 換金振込DataSet.請求DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As 換金振込DataSet) As Integer
            ' Works on the DataSet's table named 請求, the name given in the table mapping.
            Return Me.Adapter.Update(dataSet, "請求")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in an array so that it follows the same row-array path.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Runs the delete command directly, outside any DataTable, using the originals given here.
        ''' It returns the rows affected, which is 0 when no row still has all these values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_伝票番号 As String, ByVal Original_加盟店番号 As String, ByVal Original_金額 As Long, ByVal Original_数量 As Global.System.Nullable(Of Integer), ByVal Original_振込処理日時 As Global.System.Nullable(Of Date)) As Integer
            ' The string keys must not be Nothing; an empty string is passed as it is.
            If (Original_伝票番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_伝票番号")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_伝票番号,String)
            End If
            If (Original_加盟店番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_加盟店番号")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_加盟店番号,String)
            End If
            ' 金額 is a non-nullable Long, so it is always compared by value.
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_金額,Long)
            ' Example: Original_数量 = 5 sets flag 0 and value 5, so only rows with [数量] = 5 match.
            ' Nothing sets flag 1 and DBNull, so only rows whose [数量] is NULL match.
            If (Original_数量.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_数量.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            ' 振込処理日時 follows the same flag pattern: Nothing matches only rows whose date is NULL.
            If (Original_振込処理日時.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_振込処理日時.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            ' Opens the connection only if it is not already open, and in Finally closes it only
            ' if it started Closed. A connection the caller opened, for example around a
            ' transaction, therefore stays open even if the command throws.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery returns the number of rows the DELETE removed, which is 0 when
                ' no row matched the originals.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Nullable arguments become DBNull. The method returns the INSERT's affected count; the
        ''' row from the trailing SELECT is not read here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal 伝票番号 As String, ByVal 加盟店番号 As String, ByVal 金額 As Long, ByVal 数量 As Global.System.Nullable(Of Integer), ByVal 振込処理日時 As Global.System.Nullable(Of Date)) As Integer
            ' A Nothing 伝票番号 or 加盟店番号 throws before the command runs.
            If (伝票番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("伝票番号")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(伝票番号,String)
            End If
            If (加盟店番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("加盟店番号")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(加盟店番号,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(金額,Long)
            If (数量.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(数量.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (振込処理日時.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(振込処理日時.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery counts the rows changed by the INSERT, not the rows returned by
                ' the SELECT after it.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Parameters 0 to 4 take the new values and 5 to 11 the originals, in the order
        ''' InitAdapter added them. Zero rows affected means the stored row no longer matches the
        ''' originals.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal 伝票番号 As String, ByVal 加盟店番号 As String, ByVal 金額 As Long, ByVal 数量 As Global.System.Nullable(Of Integer), ByVal 振込処理日時 As Global.System.Nullable(Of Date), ByVal Original_伝票番号 As String, ByVal Original_加盟店番号 As String, ByVal Original_金額 As Long, ByVal Original_数量 As Global.System.Nullable(Of Integer), ByVal Original_振込処理日時 As Global.System.Nullable(Of Date)) As Integer
            ' The new values are checked and set first, then the originals; a Nothing string in
            ' either group throws before the command runs.
            If (伝票番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("伝票番号")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(伝票番号,String)
            End If
            If (加盟店番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("加盟店番号")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(加盟店番号,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(金額,Long)
            If (数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(数量.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (振込処理日時.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(振込処理日時.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_伝票番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_伝票番号")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Original_伝票番号,String)
            End If
            If (Original_加盟店番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_加盟店番号")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_加盟店番号,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_金額,Long)
            ' Same flag pattern as Delete: flag 0 with the value when one is present, and flag 1
            ' with DBNull when the argument is Nothing.
            If (Original_数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_数量.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Original_振込処理日時.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_振込処理日時.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            ' Same open-and-close rule as Delete.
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
        Public Overloads Overridable Function Update(ByVal 加盟店番号 As String, ByVal 金額 As Long, ByVal 数量 As Global.System.Nullable(Of Integer), ByVal 振込処理日時 As Global.System.Nullable(Of Date), ByVal Original_伝票番号 As String, ByVal Original_加盟店番号 As String, ByVal Original_金額 As Long, ByVal Original_数量 As Global.System.Nullable(Of Integer), ByVal Original_振込処理日時 As Global.System.Nullable(Of Date)) As Integer
            ' Passes Original_伝票番号 as the new 伝票番号, so the key is rewritten to its own value.
            ' Example: ("S2", 500, ..., "A1", "S1", 400, ...) changes 加盟店番号 from S1 to S2 and 金額
            ' from 400 to 500 on claim A1, while A1 stays the key.
            Return Me.Update(Original_伝票番号, 加盟店番号, 金額, 数量, 振込処理日時, Original_伝票番号, Original_加盟店番号, Original_金額, Original_数量, Original_振込処理日時)
        End Function
    End Class
    
End Namespace
