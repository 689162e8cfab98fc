''' <summary>
''' Builds a table of help links into two PDF manuals stored under NORNELOR_PATH, and finds the
''' program that should open them. Set_HelpName must run before HlpNm is read. It fills the table
''' with one row per screen section and one column per sub-topic. Each entry is a file URL ending in
''' a #page fragment, so a viewer that honours the fragment opens the manual at that page.
''' FindExecutableFile asks the Windows shell for the program associated with a file.
''' </summary>
Module Hlp_Lst

    Public HlpNm As String(,)
    Public HlpPathM As String
    Public HlpPathN As String
    Public HlpEXE As String
    Public sw_Gnk As Integer
    Private Declare Function FindExecutable Lib "shell32.dll" Alias "FindExecutable" (ByVal lpFile As String, ByVal lpDirectory As String, ByVal lpResult As System.Text.StringBuilder) As Int32

    ''' <summary>
    ''' FindExecutable returns a value above 32 on success; 32 or less is an error code, so an empty
    ''' string means no associated program was found. Off Windows (no shell32) the program found is
    ''' the browser stand-in Browser.exe beside this program.
    ''' </summary>
    Public Function FindExecutableFile(ByVal fileName As String) As String
        If Environment.OSVersion.Platform <> PlatformID.Win32NT Then Return Path.Combine(NORNELOR_PATH, "Browser.exe")
        ' The shell writes the associated program's path into this buffer, which is created with a
        ' capacity of 255 characters.
        Dim sb As New System.Text.StringBuilder(255)
        If FindExecutable(fileName, Nothing, sb) <=
        32 Then
            Return String.Empty
        Else
            Return sb.ToString()
        End If
    End Function

    Public Sub Set_HelpName()

        ' The table has rows 0 to 11 and columns 0 to 4. Any slot not assigned below, including
        ' all of rows 9 and 10, stays Nothing, so callers must expect empty entries.
        ReDim HlpNm(11, 4)

        ' The triple backslash after "file:" builds a local-file URL from the install path, and
        ' each #page fragment is appended to it below.
        HlpPathM = "file:\\\" & NORNELOR_PATH & "\操作説明.pdf"
        HlpPathN = "file:\\\" & NORNELOR_PATH & "\商品概説.pdf"     '20130930
        ' Spaces in the install path are encoded as %20 so the URL and its #page fragment stay one
        ' unbroken token when passed on.
        HlpPathM = HlpPathM.Replace(" ", "%20")
        HlpPathN = HlpPathN.Replace(" ", "%20")    '20130930

        Dim sec As Integer = 0    '入力メニュー２
        HlpNm(sec, 0) = HlpPathM & "#page=21"
        HlpNm(sec, 1) = HlpPathM & "#page=23"
        HlpNm(sec, 2) = HlpPathM & "#page=24"
        HlpNm(sec, 3) = HlpPathM & "#page=25"

        sec = 1                                   '入力メニュー自動入力
        HlpNm(sec, 0) = HlpPathM & "#page=41"

        sec = 2                                   '入力メニュー直接入力(直接入力)
        HlpNm(sec, 0) = HlpPathM & "#page=42"
        HlpNm(sec, 1) = HlpPathM & "#page=44"
        HlpNm(sec, 2) = HlpPathM & "#page=45"

        sec = 3                                   '制震装置
        HlpNm(sec, 0) = HlpPathM & "#page=46"
        HlpNm(sec, 1) = HlpPathM & "#page=48"

        sec = 4                                   '結果リスト
        HlpNm(sec, 0) = HlpPathM & "#page=54"
        HlpNm(sec, 1) = HlpPathM & "#page=54"
        HlpNm(sec, 2) = HlpPathM & "#page=54"


        sec = 5                                   '構造計算書
        HlpNm(sec, 0) = HlpPathM & "#page=58"
        HlpNm(sec, 1) = HlpPathM & "#page=62"
        HlpNm(sec, 2) = HlpPathM & "#page=63"
        HlpNm(sec, 3) = HlpPathM & "#page=66"

        sec = 6                                 '計算書出力(印刷プレビュー・計算書設定)
        HlpNm(sec, 0) = HlpPathM & "#page=50"
        HlpNm(sec, 1) = HlpPathM & "#page=52"

        sec = 7                                 '断面表（鉄骨）
        HlpNm(sec, 0) = HlpPathM & "#page=69"

        sec = 8                                   '入力メニュー直接入力(荷重)                   20121224
        HlpNm(sec, 0) = HlpPathM & "#page=26"
        HlpNm(sec, 1) = HlpPathM & "#page=29"
        HlpNm(sec, 2) = HlpPathM & "#page=31"
        HlpNm(sec, 3) = HlpPathM & "#page=38"
        HlpNm(sec, 4) = HlpPathM & "#page=40"

        ' Row 11 is filled directly after row 8, so rows 9 and 10 have no links.
        sec = 11                                   'ドットクィーン
        HlpNm(sec, 0) = HlpPathM & "#page=68"
    End Sub


End Module
