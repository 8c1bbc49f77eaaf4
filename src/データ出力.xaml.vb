' Window that writes pending transfer data to a file and marks the claims as transferred. Loaded
' shows today's date and an output path taken from the saved settings. The export button opens the
' window's own connection, fills 振込データ via FillBy未処理分, and writes a header record, the body lines
' and an end record in Shift_JIS. It then stamps the 請求 rows, commits and closes. LoadBank and
' Mark振込み済 need _connection open and _transaction begun, which cmdBankFormat_Click does before
' calling them.
Imports System.IO
Imports System.Windows

Public Class データ出力
    Inherits Window

    Dim _振込み日 As Date = Today
    Dim source As 換金振込DataSet = CType(Application.Current.Resources("dataCashe"), 換金振込DataSet)
    Dim saveTo As New Microsoft.Win32.SaveFileDialog
    ''' <summary>
    ''' Field initializers run when the window is constructed, so the connection string resource
    ''' must already exist then; the connection itself is opened only during an export.
    ''' </summary>
    Dim _connection As New System.Data.SqlClient.SqlConnection(Application.Current.Resources("DbConnectionString"))
    Dim _transaction As System.Data.SqlClient.SqlTransaction

    Private Sub データ出力_Loaded(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs) Handles Me.Loaded
        Me.DataContext = 委託者Settings.Default

        txt振込み日.Text = _振込み日.ToShortDateString

        If String.IsNullOrEmpty(委託者Settings.Default.出力パス) Then
            saveTo.InitialDirectory = AppDomain.CurrentDomain.BaseDirectory
        Else
            saveTo.InitialDirectory = 委託者Settings.Default.出力パス
        End If
        ' The file name comes from the saved setting, so the default R1_kankin.txt lands in the
        ' base directory until a path is chosen.
        saveTo.FileName = Path.Combine(saveTo.InitialDirectory, 委託者Settings.Default.出力ファイル名)
        txtOutputPath.Text = saveTo.FileName
    End Sub

    Private Sub cmdBankFormat_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles cmdBankFormat.Click
        Try
            Dim acceptance As 換金振込DataSet.振込データDataTable = source.振込データ

            ' One connection is opened here and shared by both adapters and the update, so all
            ' three run against it in one serializable transaction: a claim added meanwhile waits
            ' and is neither written nor stamped. Finally closes it, rolling back when export fails.
            _connection.Open()
            _transaction = _connection.BeginTransaction(System.Data.IsolationLevel.Serializable)
            Using tableAdapter As New 換金振込DataSetTableAdapters.振込データTableAdapter
                tableAdapter.Connection = _connection
                tableAdapter.Transaction = _transaction
                tableAdapter.FillBy未処理分(acceptance)
            End Using
            ' With nothing pending, no file is written and no rows are stamped, and the transaction
            ' ends before the message waits.
            If Not acceptance.Any Then
                _transaction.Rollback()
                MessageBox.Show("出力する請求データがありません。")
            Else
                Output(acceptance)
                Mark振込み済()
                _transaction.Commit()
                ' The window closes only after a successful commit; on error the message is shown
                ' and the window stays open for another try.
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _connection.Close()
        End Try
    End Sub

    Private Sub Output(ByVal 振込先 As 換金振込DataSet.振込データDataTable)
        Dim bank As 換金振込DataSet.銀行マスタDataTable = source.銀行マスタ
        ' The bank master is refilled through the same transaction before the header is built from
        ' it.
        LoadBank(bank)

        ' False overwrites an existing file rather than appending to it.
        Using writer As TextWriter = New StreamWriter(txtOutputPath.Text, False, System.Text.Encoding.GetEncoding("shift_jis"))
            WriteHederLine(writer, bank)
            For Each line As String In 振込先.Build全銀協フォーマットBody
                writer.WriteLine(line)
            Next

            WriteEndLine(writer)
        End Using

    End Sub

    Sub WriteHederLine(ByVal stream As TextWriter, ByVal bank As 換金振込DataSet.銀行マスタDataTable)
        stream.WriteLine(委託者Settings.Default.Build全銀協フォーマットHeader(bank, _振込み日))
    End Sub

    Sub WriteEndLine(ByVal stream As TextWriter)
        ' End record: "9" followed by 119 spaces, 120 characters in all.
        stream.WriteLine("9" & Space(119))
    End Sub

    Public Sub LoadBank(ByVal table As 換金振込DataSet.銀行マスタDataTable)
        Using tableAdapter As New 換金振込DataSetTableAdapters.銀行マスタTableAdapter
            tableAdapter.Connection = _connection
            tableAdapter.Transaction = _transaction
            tableAdapter.Fill(table)
        End Using
    End Sub

    Private Sub Mark振込み済()
        Using command As System.Data.SqlClient.SqlCommand = _connection.CreateCommand
            command.Transaction = _transaction
            ' Every 請求 row still without a transfer timestamp receives the chosen transfer date,
            ' not the current time.
            command.CommandText = "UPDATE [請求] SET [振込処理日時] = @pDate WHERE [振込処理日時] IS NULL"
            command.Parameters.Add("@pDate", System.Data.SqlDbType.DateTime)
            command.Parameters("@pDate").Value = _振込み日
            command.ExecuteNonQuery
        End Using
    End Sub

    Private Sub txt振込み日_LostFocus(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles txt振込み日.LostFocus
        ' The current culture parses the text; text it cannot parse leaves _振込み日 unchanged and
        ' shows that date again.
        Dim parsed As Date
        If Date.TryParse(txt振込み日.Text, parsed) Then _振込み日 = parsed Else txt振込み日.Text = _振込み日.ToShortDateString
    End Sub

    Private Sub CommandBinding_Executed(ByVal sender As System.Object, ByVal e As System.Windows.Input.ExecutedRoutedEventArgs)
        ' The dialog opens on the path currently typed, and a confirmed choice is saved to
        ' settings at once, split into file name and directory.
        saveTo.FileName = txtOutputPath.Text
        If saveTo.ShowDialog Then
            txtOutputPath.Text = saveTo.FileName

            委託者Settings.Default.出力ファイル名 = saveTo.SafeFileName
            委託者Settings.Default.出力パス = Path.GetDirectoryName(saveTo.FileName)
            委託者Settings.Default.Save()
        End If
    End Sub

    Private Sub CommandBinding_CanExecute(ByVal sender As System.Object, ByVal e As System.Windows.Input.CanExecuteRoutedEventArgs)
        e.CanExecute = True
    End Sub
    Private Sub txtOutputPath_LostFocus(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles txtOutputPath.LostFocus
        ' GetDirectoryName of a bare file name such as "out.txt" gives an empty string, so the
        ' stored directory is kept; a new directory changes the setting in memory only, without
        ' Save.
        Dim newPath = Path.GetDirectoryName(txtOutputPath.Text)
        If Not String.IsNullOrEmpty(newPath) Then
            saveTo.InitialDirectory = newPath
            委託者Settings.Default.出力パス = newPath
        End If
        saveTo.FileName = txtOutputPath.Text
    End Sub
End Class
