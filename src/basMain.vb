Module basMain

    Public Const SYSTEM_VER As String = "15.0.7"     '表示用バージョン（タイトル・スプラッシュ）
    Public SW_OS As Integer                          'OS情報（0以外：グリッドのチェック色を設定）

    ''' <summary>
    ''' 起動：パス設定、設定値の読込み、スプラッシュ表示の後、FrmMain の既定インスタンスを実行する。
    ''' FILE_IO は既定インスタンス FrmMain を使うので、New FrmMain にしてはならない。
    ''' </summary>
    <STAThread()>
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        Call Set_SysPath()

        'バージョン確認チェック（FormClosed で保存）
        g_VerCheckFlag = CBool(GetSetting("W2Y_BX", "Settings", "VerCheckFlag", "False"))
        '起動時に最新バージョンをチェック（最新バージョンの確認と同じく、終了コード 3 は更新のため終了）
        If g_VerCheckFlag Then
            Dim pr As Process = Process.Start("AutoVerUp.exe")
            pr.WaitForExit()
            If pr.ExitCode = 3 Then End
        End If

        My.Forms.frmSplash.Show()
        Application.DoEvents()

        Application.Run(My.Forms.FrmMain)
    End Sub

    ''' <summary>
    ''' NORNELOR_PATH：起動フォルダ（末尾の区切りなし）。NORNELOR_CPATH：仮保存用の作業フォルダ（末尾に区切り）。
    ''' .dbz を開くと作業フォルダのファイルはすべて消されるので、起動フォルダとは別のフォルダにする。
    ''' </summary>
    Public Sub Set_SysPath()
        NORNELOR_PATH = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)
        NORNELOR_CPATH = Path.Combine(NORNELOR_PATH, "WORK") & Path.DirectorySeparatorChar
        Directory.CreateDirectory(NORNELOR_CPATH)
        ChDir(NORNELOR_PATH)
    End Sub

    ''' <summary>
    ''' Windows Vista 以降（NT 6 以上）のとき 1、それ以外は 0。
    ''' </summary>
    Public Function WindowsOS_Check() As Integer
        If Environment.OSVersion.Platform = PlatformID.Win32NT AndAlso Environment.OSVersion.Version.Major >= 6 Then
            Return 1
        End If
        Return 0
    End Function

End Module

Module SysVer
    ''' <summary>
    ''' 保存ファイルの1行目。読込み側（OpenFileAs）は 15006 以下で sw_Marume を 1 にするので 15007 以上とする。
    ''' </summary>
    Public Const SYS_VER_NUM As Integer = 15007
End Module
