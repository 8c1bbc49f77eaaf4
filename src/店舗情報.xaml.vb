' Maintains shop records and their bank accounts in a dataset that is shared through application
' resources, and writes the changes back to the database. Each activation refills that dataset. A
' CSV import loads accounts and then shops. The two edit buttons copy the form's bank, branch and
' account fields into the selected shop row through 店舗情報更新, and then UpdateTables saves the whole
' dataset. Shops point to a parent account row, so several shops can share one account and all of
' them see a change to it.
Imports System.Windows
Imports System.Windows.Controls

Public Class 店舗情報
    ''' <summary>
    ''' Assigned from the shared resource on each activation rather than created here, so every
    ''' window works on the same rows.
    ''' </summary>
    Dim source As 換金振込DataSet
    Dim connectionString As String = Application.Current.Resources("DbConnectionString")

    ''' <summary>
    ''' Activated fires each time the window regains focus, so LoadData runs again then, not only
    ''' when the window is first shown.
    ''' </summary>
    Private Sub 店舗情報_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        source = Application.Current.Resources("dataCashe")
        LoadData()
    End Sub

    Private Sub 店舗情報_Loaded(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles Me.Loaded

    End Sub

    Private Sub LoadData()
        Using taMgr As New 換金振込DataSetTableAdapters.TableAdapterManager
            taMgr.Fill店舗情報(connectionString, source)
        End Using
    End Sub

    Private Sub cmdLoadCsv_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles cmdLoadCsv.Click
        Dim SkipExists As Boolean = False
        ' The skip question is asked only when shops already exist; on an empty table SkipExists
        ' stays False.
        If source.店舗.Any() Then
            Select Case MessageBox.Show("読み込み済みのデータがあります。" & vbCrLf &
                                        "加盟店番号が重複するデータをスキップしますか？" & vbCrLf &
                                        "・[いいえ]の場合、重複する加盟店番号を見つけた時点で読み込みを停止します。" & vbCrLf &
                                        "・[キャンセル]の場合、ファイルの読み込み自体を中止します。",
                                        "店舗情報CSV読み込み",
                                        MessageBoxButton.YesNoCancel)
                Case MessageBoxResult.Yes
                    SkipExists = True
                Case MessageBoxResult.No
                    SkipExists = False
                Case MessageBoxResult.Cancel
                    Return
            End Select
        End If
        Dim fileName As String = ""
        Dim dlg As New Microsoft.Win32.OpenFileDialog
        ' ShowDialog returns a nullable Boolean; a cancelled dialog leaves fileName empty, and the
        ' next check returns.
        If dlg.ShowDialog() Then
            fileName = dlg.FileName
        End If
        If String.IsNullOrEmpty(fileName) Then Return
        Try
            ' The same file feeds both tables. Accounts always pass True, the same flag the Yes
            ' answer gives for skipping duplicates, while shops take the user's choice; accounts
            ' go first so the parent accounts exist before the shops.
            source.口座.LoadCsv(fileName, True) : source.店舗.LoadCsv(fileName, SkipExists)
        Catch ex As System.Data.ConstraintException
            MessageBox.Show(ex.Message & vbCrLf & "読み込むファイルの内容をご確認ください。", "店舗情報CSV読み込み")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "店舗情報CSV読み込み")
        End Try
    End Sub

    Private Sub 店舗リスト_SelectionChanged(sender As System.Object, e As System.Windows.Controls.SelectionChangedEventArgs) Handles 店舗リスト.SelectionChanged

    End Sub

    Private Sub cmdSave_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles cmdSave.Click
        Try
            ' Close runs only after UpdateTables succeeds, so after any error the window stays
            ' open with the edits still in the dataset.
            UpdateTables()
            Me.Close()
        Catch ex As System.Data.SqlClient.SqlException
            Select Case ex.Number
                Case 547 '外部キー制約
                    MessageBox.Show("銀行コード・支店コードが銀行マスタから見つからない行があります。" & vbCrLf &
                                    "必要な銀行情報を銀行マスタに追加してください。", "店舗情報更新")
                Case Else
                    MessageBox.Show(ex.Message, "店舗情報更新")
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "店舗情報更新")
        End Try
    End Sub

    Private Sub UpdateTables()
        Using taMgr As New 換金振込DataSetTableAdapters.TableAdapterManager
            taMgr.Initialize店舗情報()
            ' The connection is built from the string read when the window was created.
            taMgr.Connection = New System.Data.SqlClient.SqlConnection(connectionString)
            taMgr.UpdateAll(source)
        End Using
    End Sub

    Private Sub 銀行ComboBox_SelectionChanged(sender As System.Object, e As System.Windows.Controls.SelectionChangedEventArgs) Handles 銀行ComboBox.SelectionChanged
        ' These checks skip events raised while the window is being built, when 支店ComboBox may not
        ' exist yet, or when the bank selection is cleared.
        If e.Source Is Nothing Then Exit Sub
        If DirectCast(e.Source, ComboBox).SelectionBoxItem Is Nothing Then Exit Sub
        If 支店ComboBox Is Nothing Then Exit Sub
        ' After the checks pass, the branch box is set back to the selected shop's stored 支店コード.
        Dim dv As System.Data.DataRowView = DirectCast(e.Source, ComboBox).SelectedItem
        If dv Is Nothing Then Exit Sub
        支店ComboBox.SelectedValue = 店舗リスト.SelectedItem.Row.支店コード
    End Sub

    Private Sub cmd口座変更_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles cmd口座変更.Click
        Select Case MessageBox.Show("口座情報を変更します。" & vbCrLf &
                                    "同一の口座番号を指定している店舗がある場合、同期して変更されます。" & vbCrLf &
                                    "変更しますか？", "口座情報変更", MessageBoxButton.YesNo)
            Case Windows.MessageBoxResult.Yes
                ' Assumes a shop is selected. Passing True makes the form's account type and name
                ' overwrite the shared account row, which reaches every shop linked to it.
                Dim shop As 換金振込DataSet.店舗Row = DirectCast(店舗リスト.SelectedItem, DataRowView).Row
                店舗情報更新(shop, True)
                Try
                    UpdateTables()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "口座情報変更")
                End Try
            Case Else
                Return
        End Select
    End Sub

    Private Sub cmd店舗変更_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles cmd店舗変更.Click
        Select Case MessageBox.Show("店舗情報を変更します。" & vbCrLf &
                                    "口座番号が既に登録されている場合、登録済みの口座情報が設定されます。" & vbCrLf &
                                    "変更しますか？", "店舗情報変更", MessageBoxButton.YesNo)
            Case Windows.MessageBoxResult.Yes
                ' False keeps an existing account's type and name; only a newly created account
                ' takes them from the form.
                Dim shop As 換金振込DataSet.店舗Row = DirectCast(店舗リスト.SelectedItem, DataRowView).Row
                店舗情報更新(shop, False)
                Try
                    UpdateTables()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "店舗情報変更")
                End Try
            Case Else
                Return
        End Select
    End Sub

    ''' <summary>
    ''' Writes the bank, branch and account number first and looks up the parent account afterwards,
    ''' so an account with those values is reused. Type and name are written only when forced or
    ''' when a new account is created. For example, forced False with a matching account keeps its
    ''' registered name, while forced True renames that account for all its shops.
    ''' </summary>
    Private Function 店舗情報更新(ByVal shop As 換金振込DataSet.店舗Row, ByVal 口座ForceUpdate As Boolean) As 換金振込DataSet.店舗Row
        shop.銀行コード = 銀行ComboBox.SelectedValue
        shop.支店コード = 支店ComboBox.SelectedValue
        shop.口座番号 = txt口座番号.Text
        Dim 口座更新 As Boolean = 口座ForceUpdate
        Dim koza As 換金振込DataSet.口座Row = shop.口座RowParent
        If koza Is Nothing Then
            '口座情報が見つからなかった場合、口座情報を新たに追加する
            口座更新 = True
            koza = source.口座.New口座Row
            koza.銀行コード = shop.銀行コード
            koza.支店コード = shop.支店コード
            koza.口座番号 = shop.口座番号
            source.口座.Add口座Row(koza)
            shop.口座RowParent = koza
        End If
        If 口座更新 Then
            ' The combo's position is stored as the type, so the item order must follow the stored
            ' type values.
            koza.口座種別 = 口座種別ComboBox.SelectedIndex
            koza.口座名義 = txt口座名義.Text
        End If
        Return shop
    End Function

    Private Sub Button1_Click(sender As System.Object, e As System.Windows.RoutedEventArgs)
        Dim shop As 換金振込DataSet.店舗Row = source.店舗.New店舗Row
        ' Numbers are compared as numbers, so widths may differ; the first shop gets 001.
        shop.加盟店番号 = (source.店舗.Select(Function(r) CInt(r.加盟店番号)).DefaultIfEmpty().Max() + 1).ToString("d3")
        ' The columns do not allow nulls: the name is typed in the list, and the account is set by 店舗情報変更.
        shop.店名 = "" : shop.銀行コード = "" : shop.支店コード = "" : shop.口座番号 = ""
        ' The list holds DataRowView items, so the new row's view wrapper is looked up in
        ' DefaultView in order to select it.
        source.店舗.Add店舗Row(shop)
        店舗リスト.SelectedItem = source.店舗.DefaultView.Cast(Of DataRowView).First(Function(v) v.Row Is shop)
    End Sub

End Class
