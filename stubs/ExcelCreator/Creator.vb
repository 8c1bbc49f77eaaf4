' Stand-in for the commercial Excel component AdvanceSoftware.ExcelCreator, which no registry
' serves: only the members that 請求.LoadExcelData calls, reading the first sheet of the workbook
' through the ExcelDataReader package.
Namespace AdvanceSoftware.ExcelCreator

    Public Enum ExcelFileType
        xls
        xlsx
    End Enum

    Public Enum ErrorNo
        NoError
        FileNotExists
        ReadError
    End Enum

    ''' <summary>
    ''' A cell of the sheet read; a position outside it is an empty cell.
    ''' </summary>
    Public Class Cell
        Public ReadOnly Property Value As Object

        Public Sub New(value As Object)
            Me.Value = value
        End Sub

        ''' <summary>
        ''' The cell's text: a number as its plain digits (4500, not 4500.0), "" for an empty cell.
        ''' </summary>
        Public ReadOnly Property Str As String
            Get
                Return Convert.ToString(Value, Globalization.CultureInfo.InvariantCulture)
            End Get
        End Property
    End Class

    Public Class Creator
        Private rows As New List(Of Object())

        Public Property ExcelFileType As ExcelFileType = ExcelFileType.xlsx
        Public Property ErrorNo As ErrorNo = ErrorNo.NoError
        Public Property ErrorMessage As String = ""

        ''' <summary>
        ''' Reads the first sheet of the workbook; ErrorNo and ErrorMessage tell how it went.
        ''' </summary>
        Public Sub ReadBook(fileName As String)
            CloseBook(False)
            Dim stream As IO.Stream
            Try
                stream = IO.File.OpenRead(fileName)
            Catch ex As Exception
                ErrorNo = ErrorNo.FileNotExists
                ErrorMessage = ex.Message
                Return
            End Try
            Try
                Using stream
                    Using reader = If(ExcelFileType = ExcelFileType.xls,
                                      ExcelDataReader.ExcelReaderFactory.CreateBinaryReader(stream),
                                      ExcelDataReader.ExcelReaderFactory.CreateOpenXmlReader(stream))
                        Do While reader.Read()
                            Dim values(reader.FieldCount - 1) As Object
                            reader.GetValues(values)
                            rows.Add(values)
                        Loop
                    End Using
                End Using
                ErrorNo = ErrorNo.NoError
                ErrorMessage = ""
            Catch ex As Exception
                rows.Clear()
                ErrorNo = ErrorNo.ReadError
                ErrorMessage = ex.Message
            End Try
        End Sub

        ''' <summary>
        ''' The cell at a zero-based column and row.
        ''' </summary>
        Public Function Pos(column As Integer, row As Integer) As Cell
            If row < 0 OrElse row >= rows.Count OrElse column < 0 OrElse column >= rows(row).Length Then
                Return New Cell(Nothing)
            End If
            Return New Cell(If(IsDBNull(rows(row)(column)), Nothing, rows(row)(column)))
        End Function

        ''' <summary>
        ''' Releases the sheet read. Nothing is written back, whatever the argument says.
        ''' </summary>
        Public Sub CloseBook(save As Boolean)
            rows.Clear()
        End Sub
    End Class

End Namespace
