' Imports rows from a CSV file into the shared 銀行マスタ table, then bulk-copies the newly added rows
' to the database on a thread-pool thread. cmdSave starts UpdateTable through the delegate's
' BeginInvoke and keeps the IAsyncResult in Saving. The completion callback hands control back to
' the UI thread, where updated restores the controls, clears Saving and ends the call. While
' Saving is set, PropertyChanged and requery notices refresh bindings and command states,
' CommandBinding_CanExecute reports False, and the Closing handler cancels any attempt to close
' the window.
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports System.Data.SqlDbType
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Input

Partial Public Class 銀行マスタ
    Implements INotifyPropertyChanged

    Private source As 換金振込DataSet.銀行マスタDataTable = Nothing
    Private Sub 銀行マスタ_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        Dim data As 換金振込DataSet = DirectCast(Application.Current.Resources("dataCashe"), 換金振込DataSet)
        ' Only takes the shared table; nothing is filled from the database here, so the table
        ' holds whatever the cached DataSet already contains.
        source = data.銀行マスタ
    End Sub

    Private Sub cmdReadCsv_Click(sender As Object, e As RoutedEventArgs) Handles cmdReadCsv.Click
        Dim skipDuplicate As Boolean = False
        ' The prompt appears only when rows are present; on an empty table skipDuplicate stays
        ' False.
        If source.Any Then
            Select Case MessageBox.Show("読み込み済みのデータがあります。" & vbNewLine & _
                                        "銀行コード・支店コードが重複するデータをスキップしますか？" & vbNewLine & _
                                        "・[いいえ]の場合、銀行コード・支店コードがともに重複する行を見つけた時点で読み込みを停止します。" & vbNewLine & _
                                        "・[キャンセル]の場合、ファイルの読み込み自体を中止します。", "銀行マスタCSV読み込み", MessageBoxButton.YesNoCancel)
                Case MessageBoxResult.Cancel
                    Return
                Case MessageBoxResult.Yes
                    skipDuplicate = True
                Case MessageBoxResult.No
                    skipDuplicate = False
            End Select
        End If
        Dim fileName As String = ""
        Dim dlg As New OpenFileDialog
        If dlg.ShowDialog() Then
            fileName = dlg.FileName
        End If
        If String.IsNullOrEmpty(fileName) Then Exit Sub
        Try
            source.LoadCsv(fileName, skipDuplicate)
        Catch ex As ConstraintException
            MessageBox.Show(ex.Message & vbNewLine & _
                            "読み込むCSVファイルをご確認ください。" & vbNewLine & _
                            "既存のデータを変更したい場合は、データベースから該当行を削除してから読み込みを行ってください。")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private _saving As IAsyncResult = Nothing

    Public Property Saving() As IAsyncResult
        Get
            Return _saving
        End Get
        Set(value As IAsyncResult)
            _saving = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Saving"))
            ' Makes WPF re-query every command's CanExecute, so commands that use
            ' CommandBinding_CanExecute follow the changes to Saving.
            CommandManager.InvalidateRequerySuggested()
        End Set
    End Property

    Private Sub cmdSave_Click(sender As Object, e As RoutedEventArgs) Handles cmdSave.Click
        Cursor = Cursors.Wait
        cmdSave.Cursor = Cursors.Wait
        cmdReadCsv.Cursor = Cursors.Wait

        Try
            ' BeginInvoke runs UpdateTable on a thread-pool thread. The callback also runs off the
            ' UI thread, so it passes ar to updated through the Dispatcher.
            Dim asyncAction = New Func(Of String, 換金振込DataSet.銀行マスタDataTable, Integer)(AddressOf UpdateTable)
            Saving = asyncAction.BeginInvoke(Application.Current.Resources("DbConnectionString"), source, _
                                Sub(ar) cmdSave.Dispatcher.Invoke(New Func(Of IAsyncResult, Boolean)(AddressOf updated), ar), Nothing)
            ' Disabling after BeginInvoke still happens before updated runs, because
            ' Dispatcher.Invoke in the callback waits for the UI thread, which stays in this
            ' handler until it returns.
            cmdReadCsv.IsEnabled = False
            cmdSave.IsEnabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The buttons and the window's cursor are restored before EndInvoke, so they are reset even
    ''' when EndInvoke rethrows the save's exception.
    ''' </summary>
    Public Function updated(ar As IAsyncResult) As Boolean
        Cursor = Nothing
        cmdSave.Cursor = Cursors.Hand
        cmdReadCsv.Cursor = Cursors.Hand
        cmdSave.IsEnabled = True
        cmdReadCsv.IsEnabled = True
        ' Saving is cleared before Close below, so the Closing handler no longer cancels and the
        ' window can close.
        Saving = Nothing
        Try
            Dim asyncResult = CType(ar, System.Runtime.Remoting.Messaging.AsyncResult)
            Dim asyncAction = CType(asyncResult.AsyncDelegate, Func(Of String, 換金振込DataSet.銀行マスタDataTable, Integer))
            ' EndInvoke rethrows any exception raised in UpdateTable; the Catch shows it and
            ' returns False, leaving the window open.
            asyncAction.EndInvoke(asyncResult)
            If ar.IsCompleted Then
                MessageBox.Show("保存が完了しました。")
                Close()
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' TableLock locks the destination table during the copy, and BatchSize 0 sends every row in a
    ''' single batch. Only the rows added since the load, those read from CSV, are inserted; the rows
    ''' loaded from the database are neither inserted again nor updated.
    ''' </summary>
    Public Function UpdateTable(connection As String, source As 換金振込DataSet.銀行マスタDataTable) As Integer
        Using sbc As New SqlBulkCopy(connection, SqlBulkCopyOptions.TableLock)
            sbc.BatchSize = 0
            sbc.DestinationTableName = "銀行マスタ"
            ' Columns are mapped by name; expression columns are computed in the DataTable and are
            ' left out of the mapping.
            For Each col As DataColumn In source.Columns
                If String.IsNullOrEmpty(col.Expression) Then
                    sbc.ColumnMappings.Add(col.ColumnName, col.ColumnName)
                End If
            Next
            sbc.WriteToServer(source, DataRowState.Added)
        End Using
    End Function

    Private Sub 銀行マスタ_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Closing is refused while a save is running, so the window stays open until the
        ' background call reaches updated.
        If Not Saving Is Nothing Then
            e.Cancel = True
        End If
    End Sub

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    Private Sub CommandBinding_CanExecute(sender As Object, e As CanExecuteRoutedEventArgs)
        e.CanExecute = Saving Is Nothing
    End Sub
End Class
