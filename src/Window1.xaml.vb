' Main menu window, plus the user-scoped settings class that feeds the export. Each button opens
' its dialog modally. Every time the menu is activated, including when a dialog closes, it clears
' the shared dataset resource and reloads it through TableAdapterManager.LoadInitialized, then
' enables only the buttons whose required data exists. 委託者Settings stores the consignor and
' account values per user and combines them with a bank master row to build the header record of
' the transfer file.
Imports System.ComponentModel
Imports System.Windows

Class Window1

    ''' <summary>
    ''' Never disabled, so a connection can still be configured when loading fails.
    ''' </summary>
    Private Sub btn接続設定_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btn接続設定.Click
        Dim f As New 接続設定
        f.ShowDialog()
    End Sub

    Private Sub btn店舗情報_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btn店舗情報.Click
        Dim f As New 店舗情報
        f.ShowDialog()
    End Sub

    Private Sub btn振込み元_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btn振込み元.Click
        Dim f As New 振込元
        f.ShowDialog()
    End Sub

    Private Sub btn銀行マスタ_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btn銀行マスタ.Click
        Dim f As New 銀行マスタ
        f.ShowDialog()
    End Sub

    Private Sub btn請求_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btn請求.Click
        Dim f As New 請求
        f.ShowDialog()
    End Sub

    Private Sub btn出力_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btn出力.Click
        Dim f As New データ出力
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs on every activation, so closing any dialog re-reads the data and re-evaluates which
    ''' buttons are available.
    ''' </summary>
    Private Sub Window1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' All data buttons start disabled, so each early exit below leaves them off unless a later
        ' check turns them on.
        Me.btn銀行マスタ.IsEnabled = False
        Me.btn振込み元.IsEnabled = False
        Me.btn店舗情報.IsEnabled = False
        Me.btn請求.IsEnabled = False
        Me.btn出力.IsEnabled = False

        ' TryFindResource gives Nothing rather than throwing when the resource is absent; with a
        ' missing or empty connection string the buttons stay disabled.
        Dim s As String = CStr(Application.Current.TryFindResource("DbConnectionString"))
        If String.IsNullOrEmpty(s) Then
            Exit Sub
        End If

        Dim ds As 換金振込DataSet = CType(Application.Current.Resources("dataCashe"), 換金振込DataSet)
        ' Emptying the shared cache first means the dialogs reading it see only the rows just
        ' loaded, not leftovers from an earlier activation.
        ds.Clear()

        Try
            Using adpm = New 換金振込DataSetTableAdapters.TableAdapterManager
                ' When LoadInitialized reports failure nothing is enabled; an exception is caught
                ' and ignored, leaving only the buttons enabled up to that point.
                If adpm.LoadInitialized(s, ds) Then
                    Me.btn銀行マスタ.IsEnabled = True
                    Me.btn振込み元.IsEnabled = True

                    ' Example: with bank master rows but no 店舗 rows, 店舗情報 is enabled while 請求
                    ' stays off.
                    If ds.銀行マスタ.Any() Then
                        Me.btn店舗情報.IsEnabled = True
                    End If
                    If ds.店舗.Any() Then
                        Me.btn請求.IsEnabled = True
                    End If
                    ' 出力 also needs a non-empty 口座番号 setting, which the file header is built from;
                    ' 請求 rows alone are not enough.
                    If ds.請求.Any And (Not String.IsNullOrEmpty(委託者Settings.Default.口座番号)) Then
                        Me.btn出力.IsEnabled = True
                    End If
                End If

            End Using

        Catch ex As Exception
        End Try
    End Sub
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0")> _
Friend NotInheritable Class 委託者Settings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    ''' <summary>
    ''' Synchronized wraps the single shared instance for use from several threads; Default returns
    ''' this same object every time.
    ''' </summary>
    Private Shared defaultInstance As 委託者Settings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New 委託者Settings), 委託者Settings)

    Public Shared ReadOnly Property [Default]() As 委託者Settings
        Get
            Return defaultInstance
        End Get
    End Property

    ''' <summary>
    ''' Each property reads and writes its value by key through the base class, falling back to
    ''' DefaultSettingValue until another value is saved; user scope means Save stores it per user.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0000000000")> _
    Public Property 委託者コード() As String
        Get
            Return CType(Me("委託者コード"), String)
        End Get
        Set(ByVal value As String)
            Me("委託者コード") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("ﾃｽﾄｲﾀｸｼﾔ")> _
    Public Property 口座名義人() As String
        Get
            Return CType(Me("口座名義人"), String)
        End Get
        Set(ByVal value As String)
            Me("口座名義人") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1")> _
    Public Property 口座種別() As String
        Get
            Return CType(Me("口座種別"), String)
        End Get
        Set(ByVal value As String)
            Me("口座種別") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0000000")> _
    Public Property 口座番号() As String
        Get
            Return CType(Me("口座番号"), String)
        End Get
        Set(ByVal value As String)
            Me("口座番号") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0017")> _
    Public Property 銀行コード() As String
        Get
            Return CType(Me("銀行コード"), String)
        End Get
        Set(ByVal value As String)
            Me("銀行コード") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("491")> _
    Public Property 支店コード() As String
        Get
            Return CType(Me("支店コード"), String)
        End Get
        Set(ByVal value As String)
            Me("支店コード") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("R1_kankin.txt")> _
    Public Property 出力ファイル名() As String
        Get
            Return CType(Me("出力ファイル名"), String)
        End Get
        Set(ByVal value As String)
            Me("出力ファイル名") = value
        End Set
    End Property

    ''' <summary>
    ''' An empty path makes the export window start in the program's base directory.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property 出力パス() As String
        Get
            Return CType(Me("出力パス"), String)
        End Get
        Set(ByVal value As String)
            Me("出力パス") = value
        End Set
    End Property

    ''' <summary>
    ''' Builds one header record by appending fixed fields in order; the padded bank and branch
    ''' codes serve both as the lookup key for the bank master row and as fields of the record.
    ''' </summary>
    Public Function Build全銀協フォーマットHeader(ByVal bank As 換金振込DataSet.銀行マスタDataTable, ByVal _振込み日 As Date) As String

        ' Trim then PadLeft, so " 17" becomes "0017"; PadLeft never shortens, so a code longer
        ' than the width is written at full length.
        Dim _銀行コード As String = 銀行コード.Trim.PadLeft(4, "0"c)
        Dim _支店コード As String = 支店コード.Trim.PadLeft(3, "0"c)

        Dim b As 換金振込DataSet.銀行マスタRow = bank.FindBy銀行コード支店コード(_銀行コード, _支店コード)

        Dim s As New System.Text.StringBuilder
        s.Append("1") '2全銀協フォーマットコード 
        s.Append("21") '3種別コード　21:振込み
        s.Append("0") '4コード区分 0:JIS
        s.Append(委託者コード.Trim.PadLeft(10, "0"c)) '5委託者コード
        s.Append(StringFormat.HankakuKatakanaToUpper(StringFormat.TrimToLength(口座名義人, 40, " "c))) '6委託者名(半角)
        s.Append(_振込み日.ToString("MMdd"))  '7振込指定日
        s.Append(_銀行コード) '8仕向け銀行番号
        s.Append(b.銀行名カナTo全銀協フォーマット) '9仕向け銀行名(半角カナ)
        s.Append(_支店コード) '10仕向け支店
        s.Append(b.支店名カナTo全銀協フォーマット) '11仕向け支店名(半角カナ)
        ' 口座種別 is appended without trimming or padding, unlike the other codes.
        s.Append(口座種別) '12預金種別
        s.Append(口座番号.Trim.PadLeft(7, "0"c)) '13口座番号
        s.Append(New String(" "c, 17)) '14ダミー(半角)

        Return s.ToString

    End Function

End Class
