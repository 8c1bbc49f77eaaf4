Namespace 換金振込DataSetTableAdapters

    '''<summary>
    '''Loads the tables that the screens share, and saves 店舗情報's tables in one transaction.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Private _口座TableAdapter As 口座TableAdapter

        Private _店舗TableAdapter As 店舗TableAdapter

        '''<summary>
        '''The connection that UpdateAll saves on.
        '''</summary>
        Public Property Connection As Global.System.Data.SqlClient.SqlConnection

        '''<summary>
        '''Fills 銀行マスタ, 店舗 and 請求, which the main menu decides on.
        '''</summary>
        Public Function LoadInitialized(ByVal connectionString As String, ByVal dataSet As 換金振込DataSet) As Boolean
            Using con As New Global.System.Data.SqlClient.SqlConnection(connectionString)
                Using bank As New 銀行マスタTableAdapter, shop As New 店舗TableAdapter, claim As New 請求TableAdapter
                    bank.Connection = con
                    shop.Connection = con
                    claim.Connection = con
                    bank.Fill(dataSet.銀行マスタ)
                    shop.Fill(dataSet.店舗)
                    claim.Fill(dataSet.請求)
                End Using
            End Using
            Return True
        End Function

        '''<summary>
        '''Fills what 店舗情報 shows: 銀行マスタ with 銀行, 口座 and 店舗. 店舗情報 calls this each time it is
        '''activated, after each of its message boxes too, so fetched rows are merged by key, as 請求 does,
        '''and the selected shop, rows not yet saved and unsaved edits stay.
        '''</summary>
        Public Sub Fill店舗情報(ByVal connectionString As String, ByVal dataSet As 換金振込DataSet)
            Using con As New Global.System.Data.SqlClient.SqlConnection(connectionString)
                Using bank As New 銀行マスタTableAdapter, account As New 口座TableAdapter, shop As New 店舗TableAdapter
                    bank.Connection = con
                    account.Connection = con
                    shop.Connection = con
                    bank.ClearBeforeFill = False
                    account.ClearBeforeFill = False
                    shop.ClearBeforeFill = False
                    account.Adapter.FillLoadOption = Global.System.Data.LoadOption.PreserveChanges
                    shop.Adapter.FillLoadOption = Global.System.Data.LoadOption.PreserveChanges
                    bank.FillWith銀行Table(dataSet)
                    account.Fill(dataSet.口座)
                    shop.Fill(dataSet.店舗)
                End Using
            End Using
        End Sub

        '''<summary>
        '''Prepares the adapters of the tables that 店舗情報 edits.
        '''</summary>
        Public Sub Initialize店舗情報()
            Me._口座TableAdapter = New 口座TableAdapter
            Me._店舗TableAdapter = New 店舗TableAdapter
        End Sub

        '''<summary>
        '''Saves in the order of the foreign keys: 口座 inserts and updates before 店舗's, 店舗 deletions
        '''before 口座's. Rows are accepted only after the commit; on failure the transaction is rolled
        '''back and the exception rethrown.
        '''</summary>
        Public Function UpdateAll(ByVal dataSet As 換金振込DataSet) As Integer
            Dim changed As Global.System.Data.DataViewRowState = Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent
            Dim steps = New Global.System.Collections.Generic.List(Of Global.System.Tuple(Of Global.System.Data.SqlClient.SqlDataAdapter, Global.System.Data.DataRow()))
            steps.Add(Global.System.Tuple.Create(Me._口座TableAdapter.Adapter, dataSet.口座.Select(Nothing, Nothing, changed)))
            steps.Add(Global.System.Tuple.Create(Me._店舗TableAdapter.Adapter, dataSet.店舗.Select(Nothing, Nothing, changed)))
            steps.Add(Global.System.Tuple.Create(Me._店舗TableAdapter.Adapter, dataSet.店舗.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)))
            steps.Add(Global.System.Tuple.Create(Me._口座TableAdapter.Adapter, dataSet.口座.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)))

            Dim opened As Boolean = (Me.Connection.State <> Global.System.Data.ConnectionState.Open)
            If opened Then
                Me.Connection.Open
            End If
            Dim transaction As Global.System.Data.SqlClient.SqlTransaction = Me.Connection.BeginTransaction
            Try
                Me._口座TableAdapter.Connection = Me.Connection
                Me._口座TableAdapter.Transaction = transaction
                Me._店舗TableAdapter.Connection = Me.Connection
                Me._店舗TableAdapter.Transaction = transaction
                Dim result As Integer = 0
                For Each s In steps
                    If s.Item2.Length > 0 Then
                        s.Item1.AcceptChangesDuringUpdate = False
                        result += s.Item1.Update(s.Item2)
                    End If
                Next
                transaction.Commit
                For Each s In steps
                    For Each row As Global.System.Data.DataRow In s.Item2
                        row.AcceptChanges
                    Next
                Next
                Return result
            Catch
                transaction.Rollback
                Throw
            Finally
                If opened Then
                    Me.Connection.Close
                End If
            End Try
        End Function
    End Class

End Namespace
