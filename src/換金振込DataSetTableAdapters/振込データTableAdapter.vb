Namespace 換金振込DataSetTableAdapters

    '''<summary>
    '''Reads the transfer data: one row per account that has unpaid claims, with the sum of those claims.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class 振込データTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Built on first use of Adapter and carries only the table mapping; its SelectCommand is
        ''' set on each fill.
        ''' </summary>
        Private _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' The single query command, created lazily by Command and shared by the Connection and
        ''' Transaction properties.
        ''' </summary>
        Private _command As Global.System.Data.SqlClient.SqlCommand

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        ''' <summary>
        ''' No default connection is created here, so one must be assigned before FillBy未処理分 runs.
        ''' </summary>
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                Return Me._connection
            End Get
            Set
                ' _connection is stored first so that, if this access to Command builds the
                ' command, the command already picks up the new value.
                Me._connection = value
                Me.Command.Connection = value
            End Set
        End Property

        ''' <summary>
        ''' The transaction is kept only on the command, so reading or setting it builds the command
        ''' if needed.
        ''' </summary>
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me.Command.Transaction
            End Get
            Set
                Me.Command.Transaction = value
            End Set
        End Property

        Public Property ClearBeforeFill As Boolean = true

        ''' <summary>
        ''' Built once and reused. Its connection is whatever Connection holds when it is first
        ''' built, and the Connection setter keeps it in step afterwards.
        ''' </summary>
        Private ReadOnly Property Command() As Global.System.Data.SqlClient.SqlCommand
            Get
                If (Me._command Is Nothing) Then
                    Me._command = New Global.System.Data.SqlClient.SqlCommand
                    Me._command.Connection = Me.Connection
                    ' 口座 of each shop that has a claim with no transfer date, its branch's kana names,
                    ' and the sum of those claims.
                    Me._command.CommandText = "SELECT 口座.銀行コード, 口座.支店コード, 銀行マスタ.銀行名カナ, 銀行マスタ.支店名カナ, 口座.口座番号, 口座.口座種別, 口座.口座名義, SUM(請求.金額) AS 合計金額" & _
                        " FROM dbo.請求 INNER JOIN dbo.店舗 ON 請求.加盟店番号 = 店舗.加盟店番号" & _
                        " INNER JOIN dbo.口座 ON 店舗.銀行コード = 口座.銀行コード AND 店舗.支店コード = 口座.支店コード AND 店舗.口座番号 = 口座.口座番号" & _
                        " INNER JOIN dbo.銀行マスタ ON 口座.銀行コード = 銀行マスタ.銀行コード AND 口座.支店コード = 銀行マスタ.支店コード" & _
                        " WHERE 請求.振込処理日時 IS NULL" & _
                        " GROUP BY 口座.銀行コード, 口座.支店コード, 銀行マスタ.銀行名カナ, 銀行マスタ.支店名カナ, 口座.口座番号, 口座.口座種別, 口座.口座名義"
                    Me._command.CommandType = Global.System.Data.CommandType.Text
                End If
                Return Me._command
            End Get
        End Property

        ''' <summary>
        ''' Maps the default result name "Table" to 振込データ and each result column to the column of
        ''' the same name. No insert, update or delete command is set, so this adapter only reads.
        ''' </summary>
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "振込データ"
            For Each name As String In New String() {"銀行コード", "支店コード", "銀行名カナ", "支店名カナ", "口座番号", "口座種別", "口座名義", "合計金額"}
                tableMapping.ColumnMappings.Add(name, name)
            Next
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        ''' <summary>
        ''' Returns the number of rows Fill added. Example: an account with unpaid claims of 1000
        ''' and 2500 and a paid claim of 700 yields one row with 合計金額 3500. An account whose claims
        ''' all have 振込処理日時 set yields no row.
        ''' </summary>
        Public Overridable Function FillBy未処理分(ByVal dataTable As 換金振込DataSet.振込データDataTable) As Integer
            Me.Adapter.SelectCommand = Me.Command
            ' When ClearBeforeFill is False, the rows already in the table are not cleared first.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

End Namespace
