' Loads comma-separated text files into three typed tables (bank master, accounts, stores) and
' turns the transfer-data table into fixed-width text records. Each loader reads the file line by
' line and skips empty lines. A line containing that table's key column name counts as a header,
' and its split column names are passed with every later data line to the row's ParseCsvLine. When
' asked, a loader drops rows whose key is already in the table. The transfer builder emits one
' record per row and then a single trailer holding the row count and the summed amount.
Partial Class 換金振込DataSet
    
    Partial Class 銀行マスタDataTable
        ''' <summary>
        ''' CSVファイルをデータテーブルに読み込みます。
        ''' </summary>
        Public Sub LoadCsv(ByVal fileName As String, Optional ByVal skipDupricate As Boolean = False)
            ' The file must exist before reading starts; otherwise the load fails here and the
            ' table is left untouched.
            If Not System.IO.File.Exists(fileName) Then Throw New System.IO.FileNotFoundException("指定されたファイルが見つかりません。")
            
            ' File.OpenText reads the file as UTF-8, so files saved in another encoding must be
            ' converted first.
            Using sr = System.IO.File.OpenText(fileName)
                
                Dim colList As String() = Nothing
                
                ' Peek returns -1 only at end of stream, so the loop stops after the last line,
                ' including a final line with no newline.
                Do While sr.Peek() >= 0
                    
                    Dim line As String = sr.ReadLine()
                    
                    ' Only truly empty lines are skipped; a line of spaces goes on to the parser
                    ' as data.
                    If String.IsNullOrEmpty(line) Then
                        
                        '何もしない
                        
                    ElseIf line.Contains("銀行コード") Then
                        
                        '見出し行
                        
                        colList = line.Split(","c)
                        
                    Else
                        
                        '実データ
                        
                        Dim row As 銀行マスタRow = 銀行マスタRow.ParseCsvLine(Me, line, colList)
                        
                        '銀行＋支店をキーにする
                        
                        If skipDupricate AndAlso Me.FindBy銀行コード支店コード(row.銀行コード, row.支店コード) IsNot Nothing Then
                            
                            '既に同じデータがある場合はスキップする
                            
                        Else
                            
                            ' The duplicate check looks at rows already in the table, so it also
                            ' catches repeats from earlier in the same file or from a previous
                            ' LoadCsv call on this table.
                            Me.Add銀行マスタRow(row)
                            
                        End If
                        
                    End If
                    
                Loop
                
            End Using
            
        End Sub
            
    End Class
    
       
    Partial Class 口座DataTable
        ''' <summary>
        ''' CSVファイルをデータテーブルに読み込みます。
        ''' </summary>
        Public Sub LoadCsv(ByVal fileName As String, Optional ByVal skipDupricate As Boolean = False)
            If Not System.IO.File.Exists(fileName) Then Throw New System.IO.FileNotFoundException("指定されたファイルが見つかりません。")
            
            ' Reading follows the same header, skip and add steps as the bank master loader, keyed
            ' on account number instead.
            Using sr = System.IO.File.OpenText(fileName)
                
                Dim colList As String() = Nothing
                
                Do While sr.Peek() >= 0
                    
                    Dim line As String = sr.ReadLine()
                    
                    If String.IsNullOrEmpty(line) Then
                        
                        '何もしない
                        
                    ElseIf line.Contains("口座番号") Then
                        
                        '見出し行
                        
                        colList = line.Split(","c)
                        
                    Else
                        
                        '実データ
                        
                        Dim row As 口座Row = 口座Row.ParseCsvLine(Me, line, colList)

                        ' An account is identified by bank, branch and account number together, so
                        ' the same account number under another branch is still added.
                        If skipDupricate AndAlso Me.FindBy銀行コード支店コード口座番号(row.銀行コード, row.支店コード, row.口座番号) IsNot Nothing Then
                            
                            '既に同じデータがある場合はスキップする
                            
                        Else
                            
                            Me.Add口座Row(row)
                            
                        End If
                        
                    End If
                    
                Loop
                
            End Using
            
        End Sub
            
    End Class
    
    
    
    
    Partial Class 店舗DataTable
        ''' <summary>
        ''' CSVファイルをデータテーブルに読み込みます。
        ''' </summary>
        Public Sub LoadCsv(ByVal fileName As String, Optional ByVal skipDupricate As Boolean = False)
            If Not System.IO.File.Exists(fileName) Then Throw New System.IO.FileNotFoundException("指定されたファイルが見つかりません。")
            
            Using sr = System.IO.File.OpenText(fileName)
                
                ' Lines read before any header get Nothing as their column list.
                Dim colList As String() = Nothing
                
                Do While sr.Peek() >= 0
                    
                    Dim line As String = sr.ReadLine()
                    
                    If String.IsNullOrEmpty(line) Then
                        
                        '何もしない
                        
                    ElseIf line.Contains("加盟店番号") Then
                        
                        '見出し行
                        
                        colList = line.Split(","c)
                        
                    Else
                        
                        '実データ
                        Dim row As 店舗Row = 店舗Row.ParseCsvLine(Me, line, colList)
                        
                        ' Stores are matched on the member-store number alone.
                        If skipDupricate AndAlso Me.FindBy加盟店番号(row.加盟店番号) IsNot Nothing Then
                            
                            '既に同じデータがある場合はスキップする
                            
                        Else
                            
                            Me.Add店舗Row(row)
                            
                        End If
                        
                    End If
                    
                Loop
                
            End Using
            
        End Sub
            
    End Class
    
    Partial Class 振込データDataTable
        ''' <summary>
        ''' Produces data records followed by the trailer and no header record, so a caller needing
        ''' a full file must prepend one.
        ''' </summary>
        Friend Function Build全銀協フォーマットBody() As IEnumerable(Of String)
            Dim list As New List(Of String)
            
            ' Records come out in the table's current row order.
            For Each row As 振込データRow In Me.Rows
                list.Add(row.Build全銀協フォーマットRow)
            Next
            
            list.Add(Build全銀協フォーマットTrailer)
            
            Return list
        End Function
        
        ''' <summary>
        ''' The trailer is 1 + 6 + 12 + 101 = 120 characters. For example, 3 rows totalling 15000
        ''' give "8", "000003", "000000015000" and then 101 spaces.
        ''' </summary>
        Public Function Build全銀協フォーマットTrailer() As String
            
            Dim result As String = "8"
            
            '2～7 合計件数
            
            result &= Me.Rows.Count.ToString("d6")
            
            '8～19 合計金額
            
            result &= Me.Sum(Function(r) r.合計金額).ToString("d12")
            
            'ダミー（スペース） 101桁
            
            result &= Space(101)
            
            ' The "d6" and "d12" formats pad with zeros but never truncate. A count above 999999
            ' or a larger total therefore lengthens the record past 120 characters.
            Return result
            
        End Function
            
    End Class

End Class
