' Moves the program's settings between runs and turns them into the database connection string
' that the rest of the program reads from the application resources. At startup, a user.config
' kept beside the program is restored, and if no server is set the [DB] keys of an INI file are
' loaded into My.Settings. The connection string is then built from those settings. At exit, the
' per-user file is copied back beside the program. The config field links the two events, so exit
' copies nothing unless startup has opened the configuration.
Imports System.Configuration
Public Class Application
    ''' <summary>
    ''' Set in Application_Startup and read in Application_Exit; while it is Nothing, exit skips the
    ''' copy.
    ''' </summary>
    Dim config As Configuration = Nothing

    Private Sub Application_Startup(ByVal sender As Object, ByVal e As System.Windows.StartupEventArgs) Handles Me.Startup
        config = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.PerUserRoamingAndLocal)

        ' A user.config beside the program, where Application_Exit writes it, overwrites the
        ' per-user file, whose folder is made first; Reload makes My.Settings pick up the copied values.
        Dim savedPath = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "user.config")
        If IO.File.Exists(savedPath) Then
            Dim userPath = config.FilePath
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(userPath))
            IO.File.Copy(savedPath, userPath, True)

            My.Settings.Reload()
        End If

        ' Until a server is saved, the connection is read from the parent system's INI file; a
        ' cancelled choice leaves the settings as they were.
        If String.IsNullOrEmpty(My.Settings.Server) Then
            Try
                ' LoadConnection throws FileNotFoundException when the chosen path does not exist,
                ' for example after a cancelled dialog, and only its message is shown.
                LoadConnection(ChooseIni())
            Catch ex As IO.FileNotFoundException
                System.Windows.MessageBox.Show(ex.Message)
            End Try
        End If

        ' Checked again because an INI file without a [DB] Server key still leaves Server empty.
        If Not String.IsNullOrEmpty(My.Settings.Server) Then
            BuildConnectionString()
        End If
    End Sub

    Private Sub Application_Exit(ByVal sender As Object, ByVal e As System.Windows.ExitEventArgs) Handles Me.Exit
        ' The per-user file may not exist yet when no setting was ever saved.
        If config IsNot Nothing AndAlso System.IO.File.Exists(config.FilePath) Then
            '書き込み
            IO.File.Copy(config.FilePath, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "user.config"), True)
        End If
    End Sub

    Friend Sub BuildConnectionString()
        Dim builder = New System.Data.SqlClient.SqlConnectionStringBuilder()

        builder.DataSource = My.Settings.Server
        builder.InitialCatalog = My.Settings.Database
        builder.UserID = My.Settings.User
        builder.Password = My.Settings.Password

        Resources("DbConnectionString") = builder.ConnectionString
    End Sub

#Region "BuildConnectionString"
    Private Function ChooseIni() As String
        Dim path = My.Settings.ParentIni
        If Not IO.File.Exists(path) Then
            Dim ofDlg = New Microsoft.Win32.OpenFileDialog() With {
               .Title = "設定ファイルの選択",
               .Filter = "Iniファイル|*.ini",
               .InitialDirectory = IO.Path.GetDirectoryName(path),
               .FileName = path
              }

            ' ShowDialog returns a nullable Boolean, and Nothing counts as False. On cancel the
            ' stored path, which does not exist, falls through to the final Return.
            If ofDlg.ShowDialog Then
                path = ofDlg.FileName
                My.Settings.ParentIni = path
                Return path
            End If
        End If
        Return path
    End Function

    Private Sub LoadConnection(ByVal iniPath As String)
        Dim ini As New IO.FileInfo(iniPath)

        If Not ini.Exists Then
            Throw New System.IO.FileNotFoundException("設定ファイルが見つかりません", ini.Name)
        End If

        Using reader As IO.TextReader = ini.OpenText
            Dim category As String = String.Empty

            While reader.Peek >= 0
                Dim line As String = reader.ReadLine
                line = line.Trim
                If String.IsNullOrEmpty(line) Then Continue While
                If line.StartsWith("#") Then Continue While
                ' The brackets are kept in category, so "[DB]" must match exactly and
                ' case-sensitively. Rows before any header have an empty category and are skipped.
                If line.StartsWith("[") And line.EndsWith("]") Then
                    category = line
                    Continue While
                End If

                Dim row = ParseIniLine(line)
                Select Case category
                    Case "[DB]"
                        ' The key must name a setting, so the row "Server=host" sets
                        ' My.Settings("Server") to "host".
                        My.Settings(row.Key) = row.Value
                End Select
            End While
        End Using

    End Sub

    Public Function ParseIniLine(ByVal line As String) As KeyValuePair(Of String, String)
        ' Only the first two parts are used, so "Password=a=b" yields "a". A row without "="
        ' yields an empty value.
        Dim row = line.Split(New Char() {"="c})
        Dim key As String = row(0).Trim
        Dim value As String = If(row.Count < 2, "", row(1).Trim)

        Return New KeyValuePair(Of String, String)(key, value)
    End Function
#End Region

    Friend ReadOnly Property Info() As Microsoft.VisualBasic.ApplicationServices.AssemblyInfo
        <DebuggerHidden()> _
        Get
            ' Each read builds a new AssemblyInfo for the executing assembly.
            Return New Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(System.Reflection.Assembly.GetExecutingAssembly())
        End Get
    End Property

End Class
