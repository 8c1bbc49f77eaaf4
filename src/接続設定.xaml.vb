''' <summary>
''' Binds the window to My.Settings and copies the password box by hand; saving stores the settings,
''' rebuilds the connection string, then closes the window.
''' </summary>
Public Class 接続設定

    Private Sub 接続設定_Loaded(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles Me.Loaded
        Me.DataContext = My.Settings
        txtPassword.Password = My.Settings.Password
    End Sub

    Private Sub cmdSave_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles cmdSave.Click
        My.Settings.Password = txtPassword.Password
        My.Settings.Save()
        My.Application.BuildConnectionString()
        Me.Close()
    End Sub

End Class
