Option Strict Off
Option Explicit On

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
    Public Class 店舗TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on the first read of Adapter by InitAdapter. It holds the table mapping and the
        ''' delete, insert and update commands. Its SelectCommand is not fixed: each fill method
        ''' assigns one just before filling.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Created lazily from the application settings. Every command built here shares this one
        ''' instance, so assigning a new connection through the Connection property repoints all of
        ''' them together.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Only stored here and copied into the commands when Transaction is set. Nothing in this
        ''' class begins, commits or rolls back the transaction.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Query commands used for filling, built on first access. Index 0 is the plain select of
        ''' all five columns from dbo.店舗.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading it. GetData and FillBy請求 do not
        ''' read this flag.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Clearing is the default, so calling Fill again replaces the table's contents instead
            ' of appending to them.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Lazy construction builds the SQL commands and the mapping once, on the first
                ' operation that needs them.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' The same lazy rule applies here, so a connection set by the caller before first
                ' use is never replaced.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' _connection is stored before Adapter is read. If that read builds the adapter,
                ' its commands already pick up the new connection from Me.Connection.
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
                ' The fill commands follow the same connection. Reading CommandCollection also
                ' builds them if they do not exist yet.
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
                ' SqlClient refuses to run a command on a connection with a pending local
                ' transaction unless the command carries that transaction. For that reason it is
                ' pushed into the fill commands and all three adapter commands.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Adapter always returns a built instance, so only the per-command null checks
                ' matter here.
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
            ' A data adapter names its first result set "Table". This mapping routes that result
            ' set to the 店舗 table, matching each column to the one with the same name.
            ' Update(dataSet) relies on the mapping to find the table.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "店舗"
            tableMapping.ColumnMappings.Add("加盟店番号", "加盟店番号")
            tableMapping.ColumnMappings.Add("店名", "店名")
            tableMapping.ColumnMappings.Add("銀行コード", "銀行コード")
            tableMapping.ColumnMappings.Add("支店コード", "支店コード")
            tableMapping.ColumnMappings.Add("口座番号", "口座番号")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' This is optimistic concurrency. The row is deleted only if every column still equals
            ' the value originally read, so a row changed elsewhere since it was loaded yields
            ' zero rows affected.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[店舗] WHERE (([加盟店番号] = @Original_加盟店番号) AND ([店名] = @O"& _ 
                "riginal_店名) AND ([銀行コード] = @Original_銀行コード) AND ([支店コード] = @Original_"& _ 
                "支店コード) AND ([口座番号] = @Original_口座番号))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The Original row version supplies the value the row had when it was loaded, not its
            ' edited value. A size of 0 leaves the length to be taken from the value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_加盟店番号", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "加盟店番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_店名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "店名", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_銀行コード", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_支店コード", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_口座番号", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The SELECT after the INSERT reads the stored row back by key. When this command runs
            ' through the adapter's Update, that result refreshes the DataRow with what the
            ' database now holds.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[店舗] ([加盟店番号], [店名], [銀行コード], [支店コード], [口座番号]) VALUES ("& _ 
                "@加盟店番号, @店名, @銀行コード, @支店コード, @口座番号);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT 加盟店番号, 店"& _ 
                "名, 銀行コード, 支店コード, 口座番号 FROM 店舗 WHERE (加盟店番号 = @加盟店番号)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' The Current row version supplies the edited values. Insert assigns Parameters(0) to
            ' Parameters(4) by position, so they rely on the order in which the parameters are
            ' added here.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@加盟店番号", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "加盟店番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@店名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "店名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行コード", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店コード", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座番号", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The key column itself may be changed. That is why the WHERE clause matches on the
            ' original key, while the trailing SELECT reads the row back by the new key @加盟店番号.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[店舗] SET [加盟店番号] = @加盟店番号, [店名] = @店名, [銀行コード] = @銀行コード,"& _ 
                " [支店コード] = @支店コード, [口座番号] = @口座番号 WHERE (([加盟店番号] = @Original"& _ 
                "_加盟店番号) AND ([店名] = @Original_店名) AND ([銀行コード] = @Original_銀行コード) AND"& _ 
                " ([支店コード] = @Original_支店コード) AND ([口座番号] = @Original_口座番号));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _ 
                "CT 加盟店番号, 店名, 銀行コード, 支店コード, 口座番号 FROM 店舗 WHERE (加盟店番号 = @加盟店番号)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameters 0 to 4 carry the new values and 5 to 9 carry the originals. The
            ' ten-argument Update assigns them by these positions, so this order must not change.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@加盟店番号", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "加盟店番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@店名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "店名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行コード", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店コード", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座番号", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_加盟店番号", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "加盟店番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_店名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "店名", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_銀行コード", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_支店コード", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_口座番号", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            ' The connection string is read from the application's settings when the connection is
            ' first built.
            Me._connection.ConnectionString = Global.換金振込.MySettings.Default.換金振込ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' The array's upper bound is 0, so it holds exactly one command.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 加盟店番号, 店名, 銀行コード, 支店コード, 口座番号 FROM dbo.店舗"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As 換金振込DataSet.店舗DataTable) As Integer
            ' The select command is reassigned on every fill because FillBy請求 leaves its own
            ' command in Adapter.SelectCommand.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Adapter.Fill opens a closed connection and closes it again afterwards. It returns
            ' the number of rows added or refreshed.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As 換金振込DataSet.店舗DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' The table is always new, so ClearBeforeFill has no role here.
            Dim dataTable As 換金振込DataSet.店舗DataTable = New 換金振込DataSet.店舗DataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As 換金振込DataSet.店舗DataTable) As Integer
            ' Adapter.Update runs the delete, insert or update command for each changed row
            ' according to its RowState. A concurrency mismatch, where a command affects zero
            ' rows, raises DBConcurrencyException.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As 換金振込DataSet) As Integer
            ' This overload depends on the table mapping named 店舗 set up in InitAdapter.
            Return Me.Adapter.Update(dataSet, "店舗")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' The single row is wrapped in a one-element array so the adapter's array overload
            ' applies.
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
        Public Overloads Overridable Function Delete(ByVal Original_加盟店番号 As String, ByVal Original_店名 As String, ByVal Original_銀行コード As String, ByVal Original_支店コード As String, ByVal Original_口座番号 As String) As Integer
            ' Every argument must be non-null. A Nothing value throws before the connection is
            ' touched, although parameters checked earlier may already hold their new values.
            If (Original_加盟店番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_加盟店番号")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_加盟店番号,String)
            End If
            If (Original_店名 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_店名")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_店名,String)
            End If
            If (Original_銀行コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_銀行コード")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_銀行コード,String)
            End If
            If (Original_支店コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_支店コード")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_支店コード,String)
            End If
            If (Original_口座番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_口座番号")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_口座番号,String)
            End If
            ' The earlier state is remembered so the connection is closed afterwards only if this
            ' method opened it. A connection the caller opened, for example one carrying a
            ' transaction, stays open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' State is a flag set, and masking it with Open tests just that bit. For example, Open
            ' (1) And Open gives 1, so no open is attempted; Closed (0) gives 0, so the connection
            ' is opened.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' The result is the number of rows affected. A value of 0 means no row matched
                ' every original value.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Finally runs after both success and an exception, so a connection opened by this
                ' method is not left open after a failed command.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal 加盟店番号 As String, ByVal 店名 As String, ByVal 銀行コード As String, ByVal 支店コード As String, ByVal 口座番号 As String) As Integer
            ' The same all-non-null rule applies as in Delete. The values go into Parameters(0) to
            ' Parameters(4) in column order.
            If (加盟店番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("加盟店番号")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(加盟店番号,String)
            End If
            If (店名 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("店名")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(店名,String)
            End If
            If (銀行コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("銀行コード")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(銀行コード,String)
            End If
            If (支店コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("支店コード")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(支店コード,String)
            End If
            If (口座番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("口座番号")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(口座番号,String)
            End If
            ' This uses the same open-only-if-needed and close-only-if-opened-here pattern as
            ' Delete.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' The result counts the rows inserted. ExecuteNonQuery discards the trailing
                ' SELECT's rows.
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
        Public Overloads Overridable Function Update(ByVal 加盟店番号 As String, ByVal 店名 As String, ByVal 銀行コード As String, ByVal 支店コード As String, ByVal 口座番号 As String, ByVal Original_加盟店番号 As String, ByVal Original_店名 As String, ByVal Original_銀行コード As String, ByVal Original_支店コード As String, ByVal Original_口座番号 As String) As Integer
            ' The five new values fill slots 0 to 4 and the five originals fill slots 5 to 9,
            ' matching the order built in InitAdapter.
            If (加盟店番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("加盟店番号")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(加盟店番号,String)
            End If
            If (店名 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("店名")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(店名,String)
            End If
            If (銀行コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("銀行コード")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(銀行コード,String)
            End If
            If (支店コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("支店コード")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(支店コード,String)
            End If
            If (口座番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("口座番号")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(口座番号,String)
            End If
            If (Original_加盟店番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_加盟店番号")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Original_加盟店番号,String)
            End If
            If (Original_店名 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_店名")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_店名,String)
            End If
            If (Original_銀行コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_銀行コード")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_銀行コード,String)
            End If
            If (Original_支店コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_支店コード")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_支店コード,String)
            End If
            If (Original_口座番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_口座番号")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_口座番号,String)
            End If
            ' Connection handling follows the same pattern as Delete and Insert.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' The result is 0 when the original values no longer match the stored row.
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
        Public Overloads Overridable Function Update(ByVal 店名 As String, ByVal 銀行コード As String, ByVal 支店コード As String, ByVal 口座番号 As String, ByVal Original_加盟店番号 As String, ByVal Original_店名 As String, ByVal Original_銀行コード As String, ByVal Original_支店コード As String, ByVal Original_口座番号 As String) As Integer
            ' Use this overload when the key does not change. The original key is passed again as
            ' the new key, so 加盟店番号 is set to its existing value and only the other four columns
            ' can differ.
            Return Me.Update(Original_加盟店番号, 店名, 銀行コード, 支店コード, 口座番号, Original_加盟店番号, Original_店名, Original_銀行コード, Original_支店コード, Original_口座番号)
        End Function
        
        ''' <summary>
        ''' Loads 店舗 rows for the given 請求Row items whose 店舗Row is Nothing, appending them to
        ''' 店舗Table. It queries through a parameterised IN list in batches of up to 1000 keys.
        ''' </summary>
        Public Sub FillBy請求(ByVal 店舗Table As 換金振込DataSet.店舗DataTable, ByVal 請求 As Global.System.Collections.Generic.IEnumerable(Of 換金振込DataSet.請求Row))
            ' A Nothing sequence and an empty sequence both return without querying.
            If (Not (請求) Is Nothing) Then
                If Not 請求.Any Then
                    Return
                End If
                ' Only rows whose 店舗Row is Nothing contribute, and duplicates are removed, so each
                ' 加盟店番号 is sent once. If every row already has its 店舗Row, the method returns at
                ' the next check.
                Dim 加盟店番号のArray As Global.System.Collections.Generic.IEnumerable(Of String) = 請求.Where(Function(r) r.店舗Row Is Nothing).Select(Function(r) r.加盟店番号).Distinct.ToArray
                If Not 加盟店番号のArray.Any Then
                    Return
                End If
                ' The column list is the same as in the CommandCollection(0) select, so the loaded
                ' rows fit 店舗Table.
                Dim 請求Selectstring As String = "SELECT 加盟店番号, 店名, 銀行コード, 支店コード, 口座番号 FROM dbo.店舗"
                ' The IN list gets one placeholder per key, capped at 1000. For example, 5 keys
                ' give @p1 to @p5, and 2500 keys give @p1 to @p1000.
                Dim InClauseLength As Integer = If((加盟店番号のArray.Count < 1000),加盟店番号のArray.Count,1000)
                ' The command is created on Me.Connection and disposed when the Using block ends.
                ' Adapter.Fill opens and closes the connection as needed.
                Using cmd As Global.System.Data.SqlClient.SqlCommand = Me.Connection.CreateCommand()
                    Dim paramNames As Global.System.Collections.Generic.List(Of String) = New Global.System.Collections.Generic.List(Of String)
                    For i As Integer = 1 To InClauseLength
                        Dim pName As String = ("@p" & CStr(i))
                        ' Each placeholder is declared as Char with size 3.
                        cmd.Parameters.Add(pName, Global.System.Data.SqlDbType.[Char], 3)
                        paramNames.Add(pName)
                    Next
                    請求Selectstring = (請求Selectstring + (" WHERE 加盟店番号 IN ("  _
                                + (String.Join(",", paramNames.ToArray) + ")")))
                    cmd.CommandText = 請求Selectstring
                    ' This command remains as SelectCommand after the method returns. Fill and
                    ' GetData assign their own before use.
                    Me.Adapter.SelectCommand = cmd
                    For j As Integer = 0 To 加盟店番号のArray.Count - 1
                        ' Key j goes to slot (j+1) Mod 1000, with 0 turned into 1000, so keys fill
                        ' @p1 to @p1000 and then wrap round. For example, j=999 goes to @p1000,
                        ' and j=1000 goes back to @p1.
                        Dim index As Integer = (((j + 1)  _
                                    Mod 1000))
                        If (index = 0) Then
                            index = 1000
                        End If
                        cmd.Parameters("@p" & CStr(index)).Value = 加盟店番号のArray(j)
                        ' A full batch is fetched as soon as @p1000 is set, before later keys
                        ' overwrite the slots.
                        If (index = 1000) Then
                            ' Adapter.Fill is called directly, so ClearBeforeFill is not applied
                            ' and rows from each batch accumulate in 店舗Table.
                            Me.Adapter.Fill(店舗Table)
                        End If
                    Next
                    ' Slots can hold stale keys from the previous batch only when 1000 of them
                    ' exist. They are set to DBNull, which no IN comparison matches. With 1500
                    ' keys, the first 1000 are fetched in the loop, the last 500 sit in @p1 to
                    ' @p500, and @p501 to @p1000 are nulled.
                    If (InClauseLength = 1000) Then
                        ' With an exact multiple such as 2000 keys, Count Mod 1000 is 0, so every
                        ' slot is nulled. The final fill then returns no rows, because the last
                        ' batch was already fetched inside the loop.
                        For k As Integer = (加盟店番号のArray.Count Mod 1000) To 999
                            cmd.Parameters("@p" & CStr(k + 1)).Value = Global.System.DBNull.Value
                        Next
                    End If
                    ' This fetches the remaining keys. With fewer than 1000 keys it is the only
                    ' query: with 5 keys, the loop sets @p1 to @p5, never reaches index 1000, and
                    ' this single fill loads them.
                    Me.Adapter.Fill(店舗Table)
                End Using
            End If
        End Sub
    End Class
    
End Namespace
