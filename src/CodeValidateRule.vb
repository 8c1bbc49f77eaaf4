' WPF binding validation rule that accepts a value only when its text is exactly Length
' characters, all of them ASCII digits.
Imports System.Windows.Controls

Public Class CodeValidateRule
    Inherits ValidationRule

    Public Property Length As Integer

    Public Overloads Overrides Function Validate(ByVal value As Object, _
        ByVal cultureInfo As System.Globalization.CultureInfo) As ValidationResult

        Dim str As String
        ' A Long is zero-padded to Length digits first, so with Length 4 the value 7 becomes
        ' "0007" and passes, while a longer number stays longer and fails.
        If TypeOf value Is Long Then
            '日付用
            str = CLng(value).ToString("d" & CStr(Length))
        Else
            str = value.ToString()
        End If

        If str.Length <> Length Then
            Return New ValidationResult(False, "長さは" & CStr(Length) & "文字にしてください")
        ElseIf Not str.All(Function(c) "0123456789".Contains(c)) Then
            Return New ValidationResult(False, "数字のみが使用可能です")
        Else
            Return ValidationResult.ValidResult
        End If
    End Function

End Class
