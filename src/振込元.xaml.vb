' Saves the transfer-source settings bound to this window and keeps the account holder name in
' half-width katakana while it is typed. Whenever inserted text contains kana, every kana run in
' the box is replaced through StringFormat.ToHarfKatakana.
Imports System.Windows.Controls

Public Class 振込元

    Private Sub Button1_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles Button1.Click
        委託者Settings.Default.Save()
        Close()
    End Sub

    Private Sub 振込元_Loaded(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles Me.Loaded
        Me.DataContext = 委託者Settings.Default
    End Sub

    Private Sub txt口座名義人_TextChanged(sender As System.Object, e As System.Windows.Controls.TextChangedEventArgs) Handles txt口座名義人.TextChanged
        If e.Changes IsNot Nothing AndAlso e.Changes.Any Then
            For Each change In e.Changes
                Dim text As TextBox = CType(e.Source, TextBox)
                Dim inputText As String = text.Text.Substring(change.Offset, change.AddedLength)
                ' Assigning text.Text raises TextChanged again with the whole text as the
                ' insertion, so the inequality check stops that second pass from converting again.
                If inputText <> text.Text AndAlso System.Text.RegularExpressions.Regex.IsMatch(inputText, "(\p{IsHiragana}|\p{IsKatakana})+") Then
                    text.Text = System.Text.RegularExpressions.Regex.Replace(text.Text, "(\p{IsHiragana}|\p{IsKatakana})+", AddressOf StringFormat.ToHarfKatakana)
                End If
            Next
        End If
    End Sub
End Class
