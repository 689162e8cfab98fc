''' <summary>
''' Holds the program-wide licence state and user details, and reads values under HKEY_CURRENT_USER.
''' Chk_Protect_Attest resets NetMode and SP_MODE and passes Srial_No and the user ID, password and
''' name to the web licence check. Both readers return "" or 0 when the key or value is missing, so
''' a missing entry looks the same as a stored empty one.
''' </summary>
Module basProtectValues

    ''' <summary>
    ''' プロテクト状態。0 以上で認証済み、負で未認証（計算・印刷は不可）。
    ''' -1 は保存確認も省くので使わず、未認証は -2 とする。0 は呼出し側の「&lt; 0」判定を通るので初期値は負。
    ''' </summary>
    Public SP_MODE As Integer = -2
    Public NetMode As Integer = 0           '0:なし 1:ローカル 2,99:ネット
    Public Srial_No As String = ""
    Public g_UserName As String = ""
    Public g_UserID As String = ""
    Public g_UserPass As String = ""
    Public g_PDC As Integer
    Public g_UserPcno As String = ""
    Public g_ModeFlag As Integer

    Public g_WebLicense As AECLicense2.Class1

    ''' <summary>
    ''' HKEY_CURRENT_USER\subKey の文字列値。キー・値が無いときは ""。
    ''' </summary>
    Public Function GetRegValue(ByVal subKey As String, ByVal valueName As String) As String
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(subKey)
            If key Is Nothing Then Return ""
            Return CStr(key.GetValue(valueName, ""))
        End Using
    End Function

    ''' <summary>
    ''' HKEY_CURRENT_USER\subKey の DWORD 値。キー・値が無いときは 0。
    ''' </summary>
    Public Function GetRegWORD(ByVal subKey As String, ByVal valueName As String) As Integer
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(subKey)
            If key Is Nothing Then Return 0
            ' CInt throws if the value holds text that is not a number.
            Return CInt(key.GetValue(valueName, 0))
        End Using
    End Function

End Module
