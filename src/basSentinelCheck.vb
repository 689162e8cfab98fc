''' <summary>
''' Checks the hardware key through oSuperPro and the web licence through g_WebLicense, adding one
''' line to the message for each check that fails; the logout and net-key helpers return fixed
''' values and touch no file.
''' </summary>
Module basSentinelCheck

    Public oSuperPro As Superpro

    ''' <summary>
    ''' ライセンス認証。ハードウェアキーと Web ライセンスを確認し、確認できなかったものを表示する。
    ''' この版には認証を通す手順が無いので、SP_MODE は常に負（未認証：計算実行・帳票印刷は不可）。
    ''' </summary>
    Public Sub Chk_Protect_Attest(Optional ByVal frm As Form = Nothing)
        Dim msg As String = ""

        NetMode = 0
        SP_MODE = -2

        'ハードウェアキー
        If oSuperPro.FindFirstUnit() <> 0 Then msg = "プロテクトキーが見つかりません。" & vbCrLf
        'Web ライセンス
        If Not g_WebLicense.lock(222, "WDYBX", Srial_No, g_UserID, g_UserPass, g_UserName) Then msg &= "ライセンスが確認できません。" & vbCrLf

        ' Shown every time; if both checks pass, msg is empty and only the closing sentence
        ' appears.
        AS_MSG(msg & "計算実行・帳票印刷はできません。", MsgBoxStyle.Exclamation, "ライセンス認証", frm)

    End Sub

    ''' <summary>
    ''' ローカルキーのログアウト。認証されていないので常に負を返す。
    ''' </summary>
    Public Function funLogout() As Integer
        Return -2
    End Function

    ''' <summary>
    ''' ネットキー（NetKey.DAT）の作成。認証されていないので何も書かない。
    ''' </summary>
    Public Sub NetKey_Create(ByVal limit As String)
    End Sub

    ''' <summary>
    ''' ネットキーの期限。認証されていないので期限なし（LimitF = False）。
    ''' </summary>
    Public Function NetKey_Limit(ByRef LimitF As Boolean) As String
        LimitF = False
        Return "0"
    End Function

End Module
