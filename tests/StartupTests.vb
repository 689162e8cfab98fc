''' <summary>
''' 起動と主画面のファイル操作：.dbz の保存→新規→開く、新規、最近使ったファイル、ドラッグ＆ドロップ、入力エラー画面、ヘルプ
''' </summary>
Public Class StartupTests

    ''' <summary>
    ''' All temporary files go to the system temp folder under one prefix, and each test reuses its
    ''' own names.
    ''' </summary>
    Private Shared Function Temp_Name(ByVal name As String) As String
        Return Path.Combine(Path.GetTempPath(), "StartupTests_" & name)
    End Function

    <Fact>
    Public Sub Dbz_SaveNewOpen_RoundTripWithAddedSections()
        Dim f As FrmMain = Main_Form()
        Dim dbz As String = Temp_Name("rt.dbz")
        NORNELOR.khn.gname = "往復テスト"
        NORNELOR.Cal.sw_Marume = 0          '版番号 15006 以下で読むと 1 になる
        With NORNELOR.Nya
            ' Each With block appends one entry at index count and then increments count. After
            ' reopening, the added entry sits at KNy.count (or KHS.count), the count a new
            ' document starts with.
            .nm(.count) = "追加矢板X" : .W(.count) = 600 : .II(.count) = 32000 : .ZZ(.count) = 1500 : .dsw(.count) = 1 : .count += 1
        End With
        With NORNELOR.Hrs
            .hnm(.count) = "追加腹起Y" : .H(.count) = 300 : .B(.count) = 300 : .ii(.count) = 20000 : .zz(.count) = 1300 : .dsw(.count) = 1 : .count += 1
        End With
        File_SaveData(dbz, 1, 0)

        File_Open_New()
        Assert.Equal(KNy.count, NORNELOR.Nya.count)
        File_Open(1, dbz)

        Assert.Equal("往復テスト", NORNELOR.khn.gname)
        Assert.Equal(0, NORNELOR.Cal.sw_Marume)
        Assert.Equal(KNy.count + 1, NORNELOR.Nya.count)
        Assert.Equal("追加矢板X", NORNELOR.Nya.nm(KNy.count))
        Assert.Equal(32000.0, NORNELOR.Nya.II(KNy.count))
        Assert.Equal(KHS.count + 1, NORNELOR.Hrs.count)
        Assert.Equal("追加腹起Y", NORNELOR.Hrs.hnm(KHS.count))

        '作業ファイルが書けない上書き保存：エラーを示して保存しなかったと返し、.dbz は前のまま
        Dim wdb As String = NORNELOR_CPATH & "WDB_Data.txt"
        NORNELOR.khn.gname = "書けない"
        ' A directory with the work file's name makes writing it fail; Close_Next_Dialog closes
        ' the error message that follows.
        File.Delete(wdb) : Directory.CreateDirectory(wdb)
        Close_Next_Dialog()
        Dim saved As Integer = File_Save()
        Directory.Delete(wdb)
        ' File_Save returns 0, meaning nothing was saved, and reopening shows the .dbz still holds
        ' the earlier name.
        Assert.Equal(0, saved)
        File_Open(1, dbz)
        Assert.Equal("往復テスト", NORNELOR.khn.gname)

        '途中で切れたデータファイル（最後の行が無い、旧版 11007 の形式で半分まで）：読込みエラーを示し、読みかけのデータではなく新規の文書になる
        Dim cut As String = Temp_Name("cut.wdb")
        For Each old As Boolean In {False, True}
            NORNELOR.khn.gname = "切れた"
            SaveFileAs(cut, 1)
            Dim b() As Byte = File.ReadAllBytes(cut)
            ' The old-format case puts "1" in the second byte and keeps b.Length \ 2 + 1 bytes,
            ' for example 51 of 100. The other case searches back from the second-to-last byte for
            ' the last line feed and keeps everything up to it, which drops the final line.
            If old Then b(1) = AscW("1") : ReDim Preserve b(b.Length \ 2) Else ReDim Preserve b(Array.LastIndexOf(b, CByte(10), b.Length - 2))
            File.WriteAllBytes(cut, b)
            Close_Next_Dialog()
            File_Open(1, cut)
            ' A failed read must leave an empty new document rather than partly loaded data.
            Assert.Equal("", NORNELOR.khn.gname)
            Assert.Equal(nornelor_newName, f.Text)
        Next
    End Sub

    <Fact>
    Public Sub New_ResetsData()
        Dim f As FrmMain = Main_Form()
        NORNELOR.khn.gname = "変更"
        NORNELOR.khn.ti_tnb = 5.5
        NORNELOR.Nya.dsw(NORNELOR.Nya.count) = 1 : NORNELOR.Nya.count += 1
        f.Text = frmMainName & "abc"

        File_Open_New()

        Assert.Equal("", NORNELOR.khn.gname)
        Assert.Equal(0.0, NORNELOR.khn.ti_tnb)
        Assert.Equal(10.1, NORNELOR.khn.gnm_w)        '画面に無い水の単位体積重量は新規の文書から
        Assert.Equal(KNy.count, NORNELOR.Nya.count)
        Assert.Equal(nornelor_newName, f.Text)

        '保存するかに「はい」、名前を付ける画面で取消し：新規にせず、入力は残る
        NORNELOR.khn.gname = "残す"
        ' Dirty -1 forces the save question. The answer Yes leads to the save-as dialog, which
        ' Close_Next_Dialog then closes, so File_Open_New returns 2 and the input stays.
        FState.Dirty = -1
        Close_Next_Dialog(DialogResult.Yes)
        Assert.Equal(2, File_Open_New())
        Assert.Equal("残す", NORNELOR.khn.gname)
        FState.Dirty = 0
    End Sub

    <Fact>
    Public Sub RecentFiles_NewestFirst_MissingFileLeavesList()
        Dim f As FrmMain = Main_Form()
        Try
            ' DeleteSetting raises an error when nothing is stored, so the error is ignored and
            ' the list starts empty.
            DeleteSetting(ThisApp, ThisKey)
        Catch ex As Exception
        End Try
        Dim a As String = Temp_Name("a.dbz"), b As String = Temp_Name("b.dbz"), c As String = Temp_Name("c.dbz")
        File.WriteAllText(a, "") : File.WriteAllText(c, "") : File.Delete(b)

        ' Each UpdateFileMenu call puts its file first, and adding a again moves it to the top
        ' without a duplicate.
        UpdateFileMenu(a) : UpdateFileMenu(b) : UpdateFileMenu(c)
        Assert.Equal(New String() {c, b, a}, {RecentFile(1).Text, RecentFile(2).Text, RecentFile(3).Text})
        UpdateFileMenu(a)
        Assert.Equal(New String() {a, c, b}, {RecentFile(1).Text, RecentFile(2).Text, RecentFile(3).Text})

        '移動・削除されたファイル：「を開けません」の後、一覧から消える
        Close_Next_Dialog()
        ' Entry 3 is b, which does not exist. After the message is closed, b is removed, the other
        ' entries stay, and slot 3 is emptied and hidden.
        f.MenuItem_RecentFile03.PerformClick()
        Assert.Equal(New String() {a, c, ""}, {RecentFile(1).Text, RecentFile(2).Text, RecentFile(3).Text})
        Assert.False(RecentFile(3).Visible)
    End Sub

    <Fact>
    Public Sub RecentFiles_LastEntryMissing_MenuEmpties()
        Dim f As FrmMain = Main_Form()
        Try
            DeleteSetting(ThisApp, ThisKey)
        Catch ex As Exception
        End Try
        Dim b As String = Temp_Name("b.dbz")
        File.Delete(b)
        UpdateFileMenu(b)

        Close_Next_Dialog()
        ' With a single missing entry, the whole list empties.
        f.MenuItem_RecentFile01.PerformClick()
        Assert.Equal("", RecentFile(1).Text)
        Assert.False(RecentFile(1).Visible)
    End Sub

    <Fact>
    Public Sub DragDrop_OpensDroppedFile()
        Dim f As FrmMain = Main_Form()
        Dim dbz As String = Temp_Name("drop.dbz")
        NORNELOR.khn.gname = "ドロップ"
        File_SaveData(dbz, 1, 0)
        File_Open_New()
        Custom_DragEvent.AddHandlerToDragEvent(f)        'Load と同じ

        Dim ev As New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {dbz}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        ' OnDragDrop is protected, so it is invoked by reflection to reach the handlers added by
        ' AddHandlerToDragEvent.
        GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {ev})

        Assert.Equal("ドロップ", NORNELOR.khn.gname)
        Assert.Equal(frmMainName & NORNELOR_TKTL, f.Text)
    End Sub

    <Fact>
    Public Sub FrmError_ShowsInputErrorFromChkData()
        Main_Form()
        '新規データは標高がすべて 0：上部工天端高とタイ材取付点高が同じ値
        Assert.Equal(1, Chk_Err_Data.Chk_Data())

        Dim fe As frmError = BRARENIX.My.MyProject.Forms.frmError
        fe.Show()
        Assert.Equal("【基本条件】－条件その１", fe.LblErTitl.Text)
        Assert.Equal(New String() {"次の形状寸法で同じ値が入力されています", "上部工天端高=タイ材取付点高"}, fe.Txt_ErMsg.Lines)
        fe.Close()
    End Sub

    ' ヘルプボタン：関連づけられたブラウザ（Windows 以外ではスタンドイン Browser.exe）に操作説明のページを渡す
    <Fact>
    Public Sub HelpButton_StartsBrowserAtManualPage()
        Dim f As FrmMain = Main_Form()
        f.Tool_Bt00.Checked = True                  '基本条件を表示してからヘルプ
        Assert.EndsWith("操作説明.pdf#page=21", Browser_Command(AddressOf f.Bt_Help0000.PerformClick))

        'ユーザーページ：ID とパスワードは URL の値として符号化して渡す
        g_UserID = "user1" : g_UserPass = "pa&ss 1"
        Dim cmd As String = Browser_Command(AddressOf f.MenuItem_User_Page.PerformClick)
        g_UserID = "" : g_UserPass = ""
        Assert.EndsWith("?imp_Login_ID=user1&imp_PassWord=pa%26ss%201&auto", cmd)
    End Sub

    ' act が起動した Browser.exe のコマンド行（起動を待って終わらせる）
    Private Shared Function Browser_Command(ByVal act As Action) As String
        ' Processes already running are recorded, so only a Browser.exe started by act is picked
        ' up.
        Dim before As New List(Of String)(Directory.GetDirectories("/proc"))
        act()
        Dim cmd As String = ""
        ' Polls up to 50 times, 100 ms apart, for about five seconds. Each cmdline separates its
        ' arguments with NUL characters, which are replaced by spaces. Processes that end or
        ' cannot be read during the scan are skipped, and the match is killed so it does not
        ' outlive the test.
        For t As Integer = 1 To 50
            For Each d As String In Directory.GetDirectories("/proc")
                Try
                    Dim c As String = File.ReadAllText(Path.Combine(d, "cmdline")).Replace(ChrW(0), " ")
                    If c.Contains("Browser.exe") AndAlso Not before.Contains(d) Then cmd = c.Trim() : Process.GetProcessById(CInt(Path.GetFileName(d))).Kill()
                Catch ex As Exception
                End Try
            Next
            If cmd <> "" Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return cmd
    End Function

End Class
