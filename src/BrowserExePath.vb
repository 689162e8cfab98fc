Module BrowserExePath

    Public browserPath As String

    ''' <summary>
    ''' 既定のブラウザの実行ファイル（レジストリ HKEY_CLASSES_ROOT\http\shell\open\command）。無いときは ""。
    ''' </summary>
    Public Function GetDefaultBrowserExePath() As String
        Try
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("http\shell\open\command")
                If key Is Nothing Then Return ""
                Dim cmd As String = CStr(key.GetValue("", ""))
                ' "C:\...\browser.exe" -- "%1" の形式：実行ファイルの部分を取り出す
                If cmd.StartsWith("""") Then Return cmd.Split(""""c)(1)
                Return cmd.Split(" "c)(0)
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function

End Module
