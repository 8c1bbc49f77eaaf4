' Edits the 請求 table in the application's shared DataSet, and each activation merges fresh rows
' into it from the database. Rows come from an Excel sheet through LoadExcelData or from
' cmdNewRow, and cmdSave and both delete buttons write the table back through SaveData. The
' DefaultView filter controls whether rows with 振込処理日時 set are shown, and it is reapplied on every
' activation and every checkbox change. cmdNewRow's BeginLoadData suspends constraint checks, and
' cmdSave's EndLoadData restores them, so a new row is only validated when saving.
Imports System.Windows

Partial Public Class 請求
    ''' <summary>
    ''' Taken from the "dataCashe" application resource, so rows filled or added here remain in that
    ''' shared DataSet for any other code that reads it.
    ''' </summary>
    Dim data As 換金振込DataSet = DirectCast(Application.Current.Resources("dataCashe"), 換金振込DataSet)
    ''' <summary>
    ''' Stays Nothing until the first Activated; cmdLoadExcel_Click checks for that, while the other
    ''' handlers use it directly.
    ''' </summary>
    Dim source As 換金振込DataSet.請求DataTable = Nothing
    Dim connectionString As String = Application.Current.Resources("DbConnectionString")
    Private Sub 請求_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        source = data.請求
        Using TableAdapter As New 換金振込DataSetTableAdapters.請求TableAdapter
            ' Activated fires each time the window regains focus. With ClearBeforeFill False, rows
            ' that were added but not yet saved stay in the table, and fetched rows are merged
            ' into it by primary key; PreserveChanges keeps the current values of unsaved edits.
            TableAdapter.ClearBeforeFill = False
            TableAdapter.Adapter.FillLoadOption = System.Data.LoadOption.PreserveChanges
            TableAdapter.Connection = New System.Data.SqlClient.SqlConnection(connectionString)
            TableAdapter.Fill(source)
        End Using
        SwitchDisplay(chk振込済表示.IsChecked)
    End Sub

    Private Sub cmdLoadExcel_Click(sender As Object, e As RoutedEventArgs) Handles cmdLoadExcel.Click
        Dim skipDuplicate As Boolean = False
        ' The question is asked only when rows are already present; on an empty table
        ' skipDuplicate stays False, so a duplicate within the file still stops the import.
        If Not source Is Nothing AndAlso source.Any Then
            Select Case MessageBox.Show("読み込み済みのデータがあります。" & vbNewLine & _
                                        "伝票番号が重複するデータをスキップしますか？" & vbNewLine & _
                                        "・[いいえ]の場合、伝票番号が重複する行を見つけた時点で読み込みを停止します。" & vbNewLine & _
                                        "・[キャンセル]の場合、ファイルの読み込み自体を中止します。", "請求データ Excel読み込み", MessageBoxButton.YesNoCancel)
                Case MessageBoxResult.Cancel
                    Return
                Case MessageBoxResult.Yes
                    skipDuplicate = True
                Case MessageBoxResult.No
                    skipDuplicate = False
            End Select
        End If
        Dim fileName As String = ""
        Dim dlg As New Microsoft.Win32.OpenFileDialog
        If dlg.ShowDialog Then
            fileName = dlg.FileName
        End If
        ' A cancelled dialog leaves fileName empty and ends the handler here.
        If String.IsNullOrEmpty(fileName) Then Exit Sub
        Try
            LoadExcelData(fileName, skipDuplicate)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub LoadExcelData(fileName As String, skipDuplicate As Boolean)
        If Not IO.File.Exists(fileName) Then
            Throw New IO.FileNotFoundException("指定されたファイルが見つかりません。")
        End If
        Dim ex As New AdvanceSoftware.ExcelCreator.Creator
        Try
            ' Any name ending in "xls", ignoring case, is read as xls; every other name, such as
            ' "book.xlsx" or "book.csv", is read as xlsx.
            ex.ExcelFileType = If(fileName.EndsWith("xls", StringComparison.CurrentCultureIgnoreCase), AdvanceSoftware.ExcelCreator.ExcelFileType.xls, AdvanceSoftware.ExcelCreator.ExcelFileType.xlsx)
            ex.ReadBook(fileName)
            Select Case ex.ErrorNo
                Case AdvanceSoftware.ExcelCreator.ErrorNo.NoError
                    'nothing to do
                Case AdvanceSoftware.ExcelCreator.ErrorNo.FileNotExists
                    Throw New Exception("指定されたファイルが開けませんでした。" & vbNewLine & _
                                        "・再度読み込みなおしてください。" & vbNewLine & _
                                        "・一度Excelで読み込みたいファイルを開き、保存しなおしてから読み込みなおしてください。")
                Case Else
                    Throw New Exception(ex.ErrorMessage)
            End Select
            Dim 項目名 As New List(Of String)
            Dim 行 As Integer
            ' Only the first five header cells of row 0 are scanned, and the four columns read below
            ' are required among them.
            For 列 = 0 To 4
                項目名.Add(ex.Pos(列, 0).Str)
            Next
            ' Headers may appear in any order within those five cells; IndexOf below takes the
            ' first match if a name appears twice.
            If Not 項目名.Contains("伝票番号") Then
                Throw New Exception("ファイルに伝票番号が含まれていません。")
            End If
            For Each 必須項目 In {"加盟店ｺｰﾄﾞ", "数量", "金額"}
                If Not 項目名.Contains(必須項目) Then Throw New Exception("ファイルに" & 必須項目 & "が含まれていません。")
            Next
            行 = 1
            Dim 伝票列 As Integer = 項目名.IndexOf("伝票番号")
            Dim 加盟店番号列 As Integer = 項目名.IndexOf("加盟店ｺｰﾄﾞ")
            Dim 数量列 As Integer = 項目名.IndexOf("数量")
            Dim 金額列 As Integer = 項目名.IndexOf("金額")
            ' Reading stops at the first row whose slip-number cell is empty, so a blank row ends
            ' the import even if data follows it.
            Do Until String.IsNullOrEmpty(ex.Pos(伝票列, 行).Str)
                Dim r As 換金振込DataSet.請求Row = source.New請求Row
                ' Padding only lengthens: "7" becomes "0007" and "12345" stays as is; the store
                ' number gets three digits the same way, so "5" becomes "005".
                r.伝票番号 = ex.Pos(伝票列, 行).Str.PadLeft(4, "0"c)
                r.加盟店番号 = ex.Pos(加盟店番号列, 行).Str.PadLeft(3, "0"c)
                r.数量 = ex.Pos(数量列, 行).Value
                r.金額 = ex.Pos(金額列, 行).Value
                行 += 1
                ' 行 is advanced before this check so that Continue Do moves to the next sheet row.
                ' A duplicate is skipped only when the user chose Yes; otherwise it goes to
                ' Add請求Row, where the table's key constraint can raise ConstraintException.
                If Not source.FindBy伝票番号(r.伝票番号) Is Nothing And skipDuplicate Then Continue Do
                Try
                    source.Add請求Row(r)
                Catch vc As System.Data.ConstraintException
                    ' Rows added before the failing one stay in the table unsaved; Return skips
                    ' the 店舗 fill below, while Finally still closes the book.
                    MessageBox.Show(vc.Message & vbNewLine & "読み込むファイルをご確認ください。", "請求データ Excel読み込み")
                    Return
                End Try
            Loop
            ' Counts every Added row in the table, including rows from an earlier import or from
            ' cmdNewRow, not only this file's rows; the shared 店舗 table is then filled through
            ' FillBy請求 with the 請求 table passed in.
            If source.Any(Function(r) r.RowState = System.Data.DataRowState.Added) Then 'データを追加した場合
                Using TableAdapter As New 換金振込DataSetTableAdapters.店舗TableAdapter()
                    TableAdapter.Connection = New System.Data.SqlClient.SqlConnection(connectionString)
                    TableAdapter.FillBy請求(data.店舗, source)
                End Using
            End If
        Finally
            ex.CloseBook(True)
        End Try
    End Sub

    Private Sub cmdSave_Click(sender As Object, e As RoutedEventArgs) Handles cmdSave.Click
        ' This pairs with the BeginLoadData in cmdNewRow and turns constraint checking back on. A
        ' violation throws here, before anything is saved; any error is shown and the window stays open.
        Try
            source.EndLoadData()
            SaveData()
            Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub SaveData()
        Using TableAdapter As New 換金振込DataSetTableAdapters.請求TableAdapter
            TableAdapter.Connection = New System.Data.SqlClient.SqlConnection(connectionString)
            ' Update sends all pending inserts, updates and deletions in the table, whether they
            ' came from imports, new rows or the delete buttons.
            TableAdapter.Update(source)
        End Using
    End Sub


    Private Sub chk振込済表示_Checked(sender As Object, e As RoutedEventArgs) Handles chk振込済表示.Checked, chk振込済表示.Unchecked
        SwitchDisplay(chk振込済表示.IsChecked)
    End Sub
    Private Sub SwitchDisplay(振込済Visible As Boolean)
        If 振込済Visible Then
            ' A Nothing filter shows every row; the other branch keeps only rows whose 振込処理日時 is
            ' null.
            source.DefaultView.RowFilter = Nothing
        Else
            source.DefaultView.RowFilter = "[振込処理日時] IS NULL"
        End If
    End Sub

    Private Sub cmdNewRow_Click(sender As Object, e As RoutedEventArgs) Handles cmdNewRow.Click
        Dim dr As 換金振込DataSet.請求Row = source.New請求Row
        ' Slip numbers are compared as numbers, so widths may differ. For example, "0042" gives
        ' "0043", and the first row gets "0001".
        dr.伝票番号 = (source.Select(Function(r) CInt(r.伝票番号)).DefaultIfEmpty().Max() + 1).ToString("d4")
        ' BeginLoadData suspends constraint checking for the whole table, so this row and later
        ' additions are not validated until cmdSave calls EndLoadData.
        source.BeginLoadData()
        source.Add請求Row(dr)
        ' When the table was empty at BeginLoadData, it holds back the list's change notices until
        ' EndLoadData, so the list is refreshed to show the new row.
        請求List.Items.Refresh()
        請求List.SelectedItem = source.DefaultView.Cast(Of System.Data.DataRowView).First(Function(v) v.Row Is dr)
    End Sub

    Private Sub cmdDeleteProsessed_Click(sender As Object, e As RoutedEventArgs) Handles cmdDeleteProsessed.Click
        ' Only rows with 振込処理日時 set are marked. SaveData then deletes them from the database at
        ' once, together with any other pending changes, without waiting for cmdSave.
        For Each dr In source.Where(Function(r) Not r.Is振込処理日時Null)
            dr.Delete()
        Next
        SaveData()
    End Sub

    Private Sub cmdDeleteAll_Click(sender As Object, e As RoutedEventArgs) Handles cmdDeleteAll.Click
        ' Added rows are excluded because Delete removes them from the table during this
        ' enumeration, while other rows are only marked Deleted. The excluded unsaved rows stay in
        ' the table, and SaveData inserts them.
        For Each dr In source.Where(Function(r) r.RowState <> System.Data.DataRowState.Added)
            dr.Delete()
        Next
        SaveData()
    End Sub
End Class
