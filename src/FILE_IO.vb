' Loads and saves one design document held in NORNELOR. The data goes to a Shift-JIS text file in
' which most numbers sit in fixed 11-character columns, and that file is zipped with two companion
' files into a .dbz archive; older .wdb files, whose companions sit beside them, can still be
' read. Opening runs File_Open, SaveCheck, File_Open_SetFMenu, OpenFileAs and Read_BKS_Data, and
' saving runs File_Save or File_SaveAs, File_SaveData, SaveFileAs and Write_BKS_Data, then zips.
' OpenFileAs and SaveFileAs must stay in step line for line, and OpenFileAs branches on the
' version number written on the first line. Shared state is NORNELOR and CDY, FState.Dirty,
' ZIP_SW, the NORNELOR_FPath, NORNELOR_FTITL and NORNELOR_TKTL globals, and the main form caption,
' which also marks an unsaved new document. A four-entry recent-file list is kept in the registry
' and shown in the menu, and a few small status files in NORNELOR_PATH are read and written.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.IO.Compression
Imports System.IO.Compression.ZipFile

Module FILE_IO
    ''' <summary>
    ''' Menu items for the recent-file list. The recent-file code here uses indices 1 to 4 only and
    ''' never touches index 0.
    ''' </summary>
    Public RecentFile() As ToolStripMenuItem
    ''' <summary>
    ''' SaveCheck prompts only when Dirty is -1. Code in this module only ever sets it to 0: after a
    ''' complete read in OpenFileAs, after SaveFileAs with sw 0, and before a failed open falls back
    ''' to a new document.
    ''' </summary>
    Public FState As FormState
    Public Dirty_state As Integer

    ''' <summary>
    ''' ThisApp and ThisKey name the application and section under which SaveSetting, GetSetting and
    ''' GetAllSettings keep the entries RecentFile1 to RecentFile4.
    ''' </summary>
    Public Const ThisApp As String = "W2Y_BX"
    Public Const ThisApp_Web As String = "W2Y_BX"
    Public Const ThisKey As String = "Recent Files"

    ''' <summary>
    ''' CHK_SYS_VER is set from the first line of each file that OpenFileAs reads, and it keeps that
    ''' value afterwards. Every version-dependent branch of the reader compares against it.
    ''' </summary>
    Public CAL_SYS_VER As Integer
    Public CHK_SYS_VER As Integer

    Public Structure FormState
        Public CAL As Integer
        Public Dirty As Integer
    End Structure
    ''' <summary>
    ''' Writes one line and adds one to p, so the caller's counter tracks how many lines went out.
    ''' SaveFileAs passes the same counter on to Write_BKS_Data.
    ''' </summary>
    Public Sub F_WriteLine(ByVal Sr As System.IO.StreamWriter, ByVal wk As String, ByRef p As Integer)
        Sr.WriteLine(wk)
        p = p + 1
    End Sub

    ''' <summary>
    ''' Asks for a .dbz name and saves the document there. The dialog proposes the current title, or
    ''' "Untitled.dbz" for a new document, and it opens again after the user refuses to overwrite an
    ''' existing file. Returns True, boxed in an Object, after File_SaveData succeeds, and False on
    ''' cancel or failure.
    ''' </summary>
    Public Function File_SaveAs() As Object
        Dim Response As Integer = 0
        Dim FileName As String

        ' A new document is recognized by a caption equal to nornelor_newName. Otherwise the title
        ' is the caption with frmMainName cut from the front: if frmMainName were 5 characters
        ' long, the caption "ABCDEPier1" would give "Pier1".
        If FrmMain.Text = nornelor_newName Then
            FileName = "Untitled.dbz"
        Else

            'フォーム名から、.wdyをカットしたファイル名を求める
            FileName = VB.Right(FrmMain.Text, Len(FrmMain.Text) - Len(frmMainName))
        End If


' Control comes back here, with the name stripped of its extension, whenever the user answers No
' to the overwrite question.
EnterPoint:

        ' GetFileName returns an empty string when the dialog is cancelled, and that ends the save
        ' with False.
        FileName = GetFileName(FileName)
        If FileName = "" Then
            File_SaveAs = False
            Exit Function
        Else
            ' Dir returns a non-empty name only for an existing file. GetFileName turns off the
            ' dialog's own overwrite prompt, so this is the only overwrite check.
            If Dir(FileName) <> "" Then

                ' OkCancel (1) plus AbortRetryIgnore (2) is 3, the value of YesNoCancel, so the
                ' box shows Yes, No and Cancel, and the answer is tested against Yes and No below.
                ' The name is shown without its last four characters: C:\W\Pier1.dbz appears as
                ' C:\W\Pier1.
                Response = MsgBox("既存の［" & Left(FrmMain.SaveFileDialog1.FileName, Len(FrmMain.SaveFileDialog1.FileName) - 4) + "］に上書きしますか？", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore, "CHECK")

                If Response = MsgBoxResult.Yes Then
                    Response = 1
                ElseIf Response = MsgBoxResult.No Then
                    ' On No the dialog opens again with the same name minus its four-character
                    ' extension, so the user can pick another name.
                    FileName = Left(FrmMain.SaveFileDialog1.FileName, Len(FrmMain.SaveFileDialog1.FileName) - 4)
                    Response = 0
                    GoTo EnterPoint
                Else
                    ' Cancel, or any other answer, ends the save with False before anything is
                    ' written.
                    File_SaveAs = False
                    Exit Function
                End If
            Else
                Response = 1
            End If
        End If


        If Response = 0 Then
            GoTo EnterPoint
        End If

        If FileName <> "" Then
            ' FSW 1 tells File_SaveData that the name is already a full path, and sw 1 always
            ' moves it to the top of the recent-file list. A non-zero result means the main data
            ' file could not be written.
            If File_SaveData(FileName, 1, 1) <> 0 Then Return False
        Else
            File_SaveAs = False
            Exit Function
        End If
        File_SaveAs = True
    End Function

    ''' <summary>
    ''' Returns -1 when the data was written and 0 when there was no name or it was not written.
    ''' When the new-document path goes through File_SaveAs, True and False convert to -1 and 0.
    ''' </summary>
    Public Function File_Save() As Integer

        Dim FileName As String
        Dim FSW As Integer

        If FrmMain.Text = nornelor_newName Then

            File_Save = File_SaveAs()

        Else

            'フォーム名から、.wdyをカットしたファイル名を求める
            FileName = VB.Right(FrmMain.Text, Len(FrmMain.Text) - Len(frmMainName))
            ' With FSW 0, File_SaveData builds the full path from NORNELOR_FPath, the title and
            ' ".dbz". The document is therefore always saved as an archive in the folder it was
            ' last opened from or saved to, even when it came from a .wdb file.
            FSW = 0

            If FileName <> "" Then
                ' ZIP_SW decides whether the saved name goes into the recent-file list. It is 1
                ' after a new document or a .wdb open, because the .dbz written here is a name the
                ' list has not seen. It is cleared after the first successful save, so later saves
                ' of the same archive leave the list alone. A failed save returns first and leaves
                ' ZIP_SW unchanged.
                If File_SaveData(FileName, FSW, ZIP_SW) <> 0 Then Return 0
                ZIP_SW = 0
            Else
                File_Save = 0
                Exit Function
            End If

            File_Save = -1


        End If

    End Function

    ''' <summary>
    ''' The three working files are written into NORNELOR_CPATH first and then zipped. The order matters:
    ''' the archive must hold the data just written. Returns -1, with the archive untouched, when the
    ''' data file could not be written, and 0 otherwise.
    ''' </summary>
    Public Function File_SaveData(ByVal StrFileName As String, ByVal FSW As Integer, ByVal sw As Integer) As Integer

        ' sw 0 lets SaveFileAs clear FState.Dirty when the write succeeds.
        If SaveFileAs(NORNELOR_CPATH & "WDB_Data.txt", 0) <> 0 Then Return -1

        ' The results of the two companion writes are not checked. File_to_Zip is called with
        ' whatever these calls leave in NORNELOR_CPATH.
        Save_Add_KoYit_Data(NORNELOR_CPATH & "ApYkData.KYT")
        Save_Add_Hroks_Data(NORNELOR_CPATH & "ApHsData.hos")

        ' FSW = 0 means StrFileName is a bare title. It gets the current folder and ".dbz".
        ' Example: NORNELOR_FPath "C:\W\" and "Pier1" give "C:\W\Pier1.dbz". Any other FSW means a full
        ' path is already given.
        If FSW = 0 Then
            StrFileName = NORNELOR_FPath & StrFileName & ".dbz"
        End If

        ' By this point StrFileName is always a full path, either given by the caller or built
        ' just above.
        File_to_Zip(NORNELOR_PATH, NORNELOR_CPATH, StrFileName)

        If sw <> 0 Then
            ' File_SaveAs always passes 1 here, and File_Save passes ZIP_SW.
            UpdateFileMenu(StrFileName)
        End If

        ' NORNELOR_FPath and NORNELOR_FTITL are taken from the name actually saved. The last four characters
        ' are cut for the caption: "Pier1.dbz" gives "Pier1".
        GetFilePath(StrFileName, NORNELOR_FPath, NORNELOR_FTITL)

        NORNELOR_TKTL = Left(NORNELOR_FTITL, Len(NORNELOR_FTITL) - 4)
        ' The caption is frmMainName followed by the title. File_Save and File_SaveAs recover the
        ' title by cutting frmMainName's length back off the front.
        FrmMain.Text = frmMainName & NORNELOR_TKTL
        Return 0
    End Function

    ''' <summary>
    ''' Returns 0 when nothing is unsaved or the save succeeded, 1 when the user chose No, and 2 on
    ''' Cancel or when the save did not happen. Callers stop only on 2.
    ''' </summary>
    Public Function SaveCheck() As Object

        Dim Response As Integer

        ' Only -1 counts as unsaved. Any other Dirty value returns 0 at once, with no prompt.
        If FState.Dirty = -1 Then
            'データ保存するかしないか？

            Response = MsgBox("データは更新されています。保存しますか？", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.DefaultButton1, "保存確認")
            ' Exclamation plus OkCancel (1) plus AbortRetryIgnore (2) gives the Yes, No and Cancel
            ' buttons, because 1 + 2 equals YesNoCancel. DefaultButton1 makes Yes the default.
            If Response = MsgBoxResult.Yes Then

                'データ保存
                If File_Save() = 0 Then
                    ' File_Save returns 0 when no file was written, for example when the name
                    ' dialog for a new document was cancelled. The caller is then stopped just as
                    ' on Cancel.
                    SaveCheck = 2
                Else
                    SaveCheck = 0
                End If

            ElseIf Response = MsgBoxResult.No Then
                ' On No the caller goes on and the changes are lost, because callers stop only on
                ' 2.
                SaveCheck = 1
            Else
                SaveCheck = 2
                Exit Function
            End If
        Else
            SaveCheck = 0
        End If

    End Function

    ''' <summary>
    ''' Opens a document, from the open dialog when SW is 0 or from FileName otherwise, such as a
    ''' recent-file entry. Returns -1 when the unsaved-changes prompt or the dialog stops it.
    ''' Otherwise it returns File_Open_SetFMenu's result, which is 0 both on success and after a
    ''' failed read that fell back to a new document.
    ''' </summary>
    Public Function File_Open(ByVal SW As Integer, ByVal FileName As String) As Object

        ' SP_MODE -1 skips the unsaved-changes check. Any other mode asks first and stops on a
        ' result of 2.
        If SP_MODE <> -1 Then
            ' SaveCheck returns an Object. With Option Strict Off it is compared here as a number.
            If SaveCheck() = 2 Then
                File_Open = -1
                Exit Function
            End If
        End If

        Dim StrOpenFileName As String = ""

        'ファイルＯＰＥＮダイアログボックス
        '------------------------------------------------------------------
        If SW = 0 Then
            With FrmMain.OpenFileDialog1
                .FileName = ""
                ' Both archive and plain data files are offered. The dialog starts in
                ' NORNELOR_FPath, the folder of the last document opened or saved.
                .Filter = "二重矢板式防波堤(*.dbz)|*.dbz|二重矢板式防波堤(*.wdb)|*.wdb"
                .InitialDirectory = NORNELOR_FPath

                If FrmMain.OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                    StrOpenFileName = FrmMain.OpenFileDialog1.FileName
                Else
                    StrOpenFileName = ""
                    File_Open = -1
                    Exit Function
                End If
            End With
        Else
            ' The given name is used as it is. No existence check is made here; the read in
            ' File_Open_SetFMenu decides whether the open succeeds.
            StrOpenFileName = FileName
        End If

        'ファイルを開く
        '------------------------------------------------------------------'
        File_Open = File_Open_SetFMenu(StrOpenFileName)

    End Function

    ''' <summary>
    ''' Returns 0 when the last three characters, lowercased, are "dbz" or "wdb", and -1 otherwise.
    ''' "Pier1.DBZ" gives "dbz" and 0, while "Pier1.txt" gives -1. Only those three characters are
    ''' compared.
    ''' </summary>
    Public Function File_Open_Check(ByVal StrOpenFileName As String) As Object
        Dim flg As Integer = 0

        If StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "dbz" Then
            flg = 1
        ElseIf StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "wdb" Then
            flg = 1
        End If

        If flg = 0 Then
            File_Open_Check = -1
        Else
            File_Open_Check = 0
        End If

    End Function

    ''' <summary>
    ''' The data is reset and the default KNy/KHS sets are copied in before reading. This way data
    ''' absent from a file keeps those defaults instead of the previous document's values. A file
    ''' that can't be read in full is reported and a new document takes the place of the half-read data.
    ''' </summary>
    Public Function File_Open_SetFMenu(ByVal StrOpenFileName As String) As Object
        Dim Rd As Integer

        ' Reset before the read, as File_Open_New also does.
        SelPtnB = -1
        ' Gives the folder, the file name and, below, the title without its four-character
        ' extension: C:\W\Pier1.dbz gives C:\W\, Pier1.dbz and Pier1. The .wdb branch builds its
        ' companion names from the folder and the title.
        GetFilePath(StrOpenFileName, NORNELOR_FPath, NORNELOR_FTITL)
        NORNELOR_TKTL = Left(NORNELOR_FTITL, Len(NORNELOR_FTITL) - 4)

        NORNELOR.Init()
        CDY.Init()

        ' The default sets are copied in before OpenFileAs runs. So when the file stores a
        ' negative count for the flags on NORNELOR.Tai.Hrs, the loop bound NORNELOR.Hrs.count is
        ' the one from KHS, because the companion file is read only afterwards.
        NORNELOR.Nya.Init(100)
        NORNELOR.Nya.Copy(KNy)

        NORNELOR.Hrs.Init()
        NORNELOR.Hrs.Copy(KHS)

        If StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "dbz" Then

            ' DeleteFolder runs on the working folder before Zip_to_File is given the archive. The
            ' three fixed names below are then read from that folder.
            DeleteFolder(NORNELOR_CPATH)

            Zip_to_File(NORNELOR_PATH, NORNELOR_CPATH, StrOpenFileName)

            ' Only the main file's result is kept in Rd, and it alone decides success. The two
            ' companion reads below are not checked.
            Rd = OpenFileAs(NORNELOR_CPATH & "WDB_Data.txt")

            Read_Add_KoYit_Data(NORNELOR_CPATH & "ApYkData.KYT", NORNELOR.Nya)
            Read_Add_Hroks_Data(NORNELOR_CPATH & "ApHsData.hos", NORNELOR.Hrs)

            ' Set to 0 because the archive itself goes to the top of the recent-file list below,
            ' so the next File_Save need not add it.
            ZIP_SW = 0

        Else

            ' A .wdb file is read directly, and its companions are found beside it by title: for
            ' C:\W\Pier1.wdb they are C:\W\Pier1.NKY and C:\W\Pier1.hos.
            Rd = OpenFileAs(StrOpenFileName)
            Read_Add_KoYit_Data(NORNELOR_FPath & NORNELOR_TKTL & ".NKY", NORNELOR.Nya)
            Read_Add_Hroks_Data(NORNELOR_FPath & NORNELOR_TKTL & ".hos", NORNELOR.Hrs)

            ' Set to 1 so the first File_Save writes C:\W\Pier1.dbz from the folder and title, and
            ' adds that new name to the recent-file list.
            ZIP_SW = 1
        End If

        If Rd <> 0 Then
            MsgBox(StrOpenFileName & "を読み込めません。", MsgBoxStyle.Critical, "読み込みエラー")
            ' Dirty is cleared so that SaveCheck inside File_Open_New returns 0 without offering
            ' to save the half-read data. The new document's result, 0, is what gets returned.
            FState.Dirty = 0
            Return File_Open_New()
        End If

        ' Reached only after a complete read. The caption shows the title, CDY.Copy is given the
        ' loaded data, and the opened path goes to the top of the recent-file list.
        FrmMain.Text = frmMainName & NORNELOR_TKTL

        '共通ファイルセット
        CDY.Copy(NORNELOR)

        UpdateFileMenu(StrOpenFileName)

        Return 0

    End Function

    ''' <summary>
    ''' Replaces the current document with a new one read from the NewFile.ndy template in
    ''' NORNELOR_PATH. Returns 2 when the unsaved-changes prompt is cancelled, and the document is
    ''' then left as it was. Otherwise it returns SaveCheck's 0 or 1, or 0 when SP_MODE is -1.
    ''' </summary>
    Public Function File_Open_New() As Object

        File_Open_New = 0
        ' The drive and directory change to NORNELOR_PATH happens even when the prompt below then
        ' cancels.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        If SP_MODE <> -1 Then
            'データ保存するかしないか？
            File_Open_New = SaveCheck()
            If File_Open_New = 2 Then Exit Function
        End If

        SelPtnB = -1

        NORNELOR.Init()
        CDY.Init()

        ' NORNELOR_FTITL gets a placeholder title here, while NORNELOR_FPath is set at the end.
        NORNELOR_FTITL = "無題.nornelor"

        ' As in File_Open_SetFMenu, the default sets are in place before OpenFileAs, so a negative
        ' count in the template uses the count from KHS.
        NORNELOR.Nya.Init(100)
        NORNELOR.Nya.Copy(KNy)

        NORNELOR.Hrs.Init()
        NORNELOR.Hrs.Copy(KHS)

        ' The template goes through the same reader as a saved file. Its result is not checked,
        ' and a complete read clears FState.Dirty.
        OpenFileAs(NORNELOR_PATH & "\NewFile.ndy")

        ' The default sets are copied in again after the template read, so the new document starts
        ' from KNy and KHS.
        NORNELOR.Nya.Init(100)
        NORNELOR.Nya.Copy(KNy)

        NORNELOR.Hrs.Init()
        NORNELOR.Hrs.Copy(KHS)

        '共通ファイルセット
        CDY.Copy(NORNELOR)

        ' The caption is set to nornelor_newName. File_Save and File_SaveAs use it to detect an unsaved
        ' new document and to ask for a name.
        FrmMain.Text = nornelor_newName
        ' This is the default folder for the first save, because GetFileName opens the save dialog
        ' in NORNELOR_FPath.
        NORNELOR_FPath = NORNELOR_PATH & "\DATA"

        ' File_Save passes ZIP_SW as its sw, so with 1 a later File_Save moves the saved name to
        ' the top of the recent-file list.
        ZIP_SW = 1

    End Function

    ''' <summary>
    ''' Reads one saved data file into NORNELOR, line by line, in exactly the order SaveFileAs
    ''' writes it. Most lines hold numbers in 11-character columns, with field k starting at
    ''' character 1 + 11k. Text after the last column, such as the $ labels the writer appends, is
    ''' never parsed. Section header lines are read and dropped. Returns 0 after a complete read and
    ''' -1 on any exception, without a message; the caller reports it.
    ''' </summary>
    Public Function OpenFileAs(ByVal OpenFileName As String) As Object

        Try

            Dim FileNumber As Integer
            Dim stmp As String
            Dim i1, i2, j1, j2, j3, i As Integer

            ' Shift-JIS matches the encoding SaveFileAs writes with. The Using block closes the
            ' reader on every exit, including exceptions that end in Return -1.
            Using Fs As New System.IO.StreamReader(OpenFileName, System.Text.Encoding.GetEncoding("Shift-JIS"))

            With Fs
                stmp = .ReadLine
                ' The first line is the version number that SaveFileAs wrote. Val keeps its
                ' leading numeric part.
                CHK_SYS_VER = Val(stmp)

                stmp = .ReadLine
                NORNELOR.khn.gname = stmp

                stmp = .ReadLine
                ' Mid(stmp, 1, 11) is the first field and Mid(stmp, 12, 11) the second. sw_BKS has
                ' a column of its own only in files of version 12000 or later; older files get 1.
                NORNELOR.khn.sw_kjn = Val(Mid(stmp, 1, 11))

                If CHK_SYS_VER >= 12000 Then
                    NORNELOR.khn.sw_BKS = Val(Mid(stmp, 12, 11))
                Else
                    NORNELOR.khn.sw_BKS = 1
                End If

                stmp = .ReadLine
                NORNELOR.khn.sw_Twd = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.khn.ti_tnb = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.khn.yt_tnb = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.khn.tn_tei = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.khn.kt_lvl = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.khn.tn_hba = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.khn.kgn_ps = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.khn.ngbk_h(0) = Val(Mid(stmp, 1, 11))
                NORNELOR.khn.ngbk_h(1) = Val(Mid(stmp, 12, 11))

                ' Drops the section header line.
                stmp = .ReadLine
                ' Four groups, each a name line followed by a line of eight fields: k_choi at 1,
                ' n_choi at 12, then b_case(0) to b_case(5) at 23, 34, 45, 56, 67 and 78, as i2
                ' steps by 11.
                For i1 = 0 To 3
                    i2 = 1

                    stmp = .ReadLine       '項目名
                    NORNELOR.khn.k_name(i1) = stmp

                    stmp = .ReadLine
                    NORNELOR.khn.k_choi(i1) = Val(Mid(stmp, i2, 11))
                    i2 = i2 + 11
                    NORNELOR.khn.n_choi(i1) = Val(Mid(stmp, i2, 11))
                    i2 = i2 + 11
                    For j1 = 0 To 5
                        NORNELOR.khn.b_case(i1, j1) = Val(Mid(stmp, i2, 11))
                        i2 = i2 + 11
                    Next

                Next

                stmp = .ReadLine
                NORNELOR.khn.sig_s = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.khn.gnm_w = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.Cal.snd = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.Cal.mkk_snd = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.Cal.mkk_snd_sw = Val(Mid(stmp, 1, 11))
                NORNELOR.Cal.pdw_sw = Val(Mid(stmp, 12, 11))
                NORNELOR.khn.pdw_sayo_sw = Val(Mid(stmp, 23, 11))
                NORNELOR.Cal.sw_Marume = Val(Mid(stmp, 34, 11))
                ' sw_Marume is read from column 34, the fourth field, but files of version 15006
                ' or below always get 1.
                If CHK_SYS_VER <= 15006 Then
                    NORNELOR.Cal.sw_Marume = 1
                End If

                ' Two lines of four fields each: hts_sw(0) at 1, hts_ps(0) at 12, hts_sw(1) at 23
                ' and hts_ps(1) at 34.
                For i1 = 0 To 1
                    i2 = 1
                    stmp = .ReadLine
                    For j1 = 0 To 1
                        NORNELOR.Njk.htd(i1).hts_sw(j1) = Val(Mid(stmp, i2, 11))
                        i2 = i2 + 11
                        NORNELOR.Njk.htd(i1).hts_ps(j1) = Val(Mid(stmp, i2, 11))
                        i2 = i2 + 11
                    Next
                Next

                '上部工
                '-------------------------------------------------------'
                stmp = .ReadLine
                ' The line after the header gives np, the number of lines that follow with xx at 1
                ' and yy at 12. An np of 0 reads none.
                stmp = .ReadLine
                NORNELOR.jbk.np = Val(Mid(stmp, 1, 11))
                For j1 = 0 To NORNELOR.jbk.np - 1
                    i2 = 1
                    stmp = .ReadLine
                    NORNELOR.jbk.xx(j1) = Val(Mid(stmp, i2, 11))
                    i2 = i2 + 11
                    NORNELOR.jbk.yy(j1) = Val(Mid(stmp, i2, 11))
                    i2 = i2 + 11
                Next

                For j1 = 0 To 1
                    stmp = .ReadLine
                    NORNELOR.jbk.gm(j1) = Val(Mid(stmp, 1, 11))
                Next

                stmp = .ReadLine
                NORNELOR.jbk.yit_ps = Val(Mid(stmp, 1, 11))


                '矢板
                '-------------------------------------------------------'
                stmp = .ReadLine
                ' Following the header just read come single-field lines in the writer's order:
                ' yit_sw, ugt_sw, three sgm_sw, three sgm, then Es.
                stmp = .ReadLine
                NORNELOR.Kzi.yit_sw = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.Kzi.ugt_sw = Val(Mid(stmp, 1, 11))

                For i1 = 0 To 2
                    stmp = .ReadLine
                    NORNELOR.Kzi.sgm_sw(i1) = Val(Mid(stmp, 1, 11))
                    ' Any sgm_sw above 1 is read as 0, so 2 becomes 0. Values of 0, 1 and below 0
                    ' are kept.
                    If NORNELOR.Kzi.sgm_sw(i1) > 1 Then NORNELOR.Kzi.sgm_sw(i1) = 0
                Next

                For i1 = 0 To 2
                    stmp = .ReadLine
                    NORNELOR.Kzi.sgm(i1) = Val(Mid(stmp, 1, 11))
                Next

                stmp = .ReadLine
                NORNELOR.Kzi.Es = Val(Mid(stmp, 1, 11))


                '任意矢板
                '-------------------------------------------------------'
                stmp = .ReadLine
                ' Two lists follow, each a count line and then that many single-number lines: kycc
                ' entries into kyno, then aycc entries into ayno.
                stmp = .ReadLine
                NORNELOR.Kzi.ny.kycc = Val(Mid(stmp, 1, 11))
                For j1 = 0 To NORNELOR.Kzi.ny.kycc - 1
                    stmp = .ReadLine
                    NORNELOR.Kzi.ny.kyno(j1) = Val(Mid(stmp, 1, 11))
                Next

                stmp = .ReadLine
                NORNELOR.Kzi.ny.aycc = Val(Mid(stmp, 1, 11))
                For j1 = 0 To NORNELOR.Kzi.ny.aycc - 1
                    stmp = .ReadLine
                    NORNELOR.Kzi.ny.ayno(j1) = Val(Mid(stmp, 1, 11))
                Next

                '鋼管矢板
                '-------------------------------------------------------'
                stmp = .ReadLine
                stmp = .ReadLine
                NORNELOR.Kzi.Ktlog = Val(Mid(stmp, 1, 11))

                For i1 = 0 To 2
                    stmp = .ReadLine
                    ' Three groups, each a count line and then that many lines of seven fields at
                    ' 1, 12, 23, 34, 45, 56 and 67, in the order gk, at, tg, ty, m_I, m_Z and m_A.
                    NORNELOR.Kzi.kky(i1).count = Val(Mid(stmp, 1, 11))
                    For j1 = 0 To NORNELOR.Kzi.kky(i1).count - 1
                        i2 = 1
                        stmp = .ReadLine
                        NORNELOR.Kzi.kky(i1).gk(j1) = Val(Mid(stmp, i2, 11))
                        i2 = i2 + 11
                        NORNELOR.Kzi.kky(i1).at(j1) = Val(Mid(stmp, i2, 11))
                        i2 = i2 + 11
                        NORNELOR.Kzi.kky(i1).tg(j1) = Val(Mid(stmp, i2, 11))
                        i2 = i2 + 11
                        NORNELOR.Kzi.kky(i1).ty(j1) = Val(Mid(stmp, i2, 11))
                        i2 = i2 + 11
                        NORNELOR.Kzi.kky(i1).m_I(j1) = Val(Mid(stmp, i2, 11))
                        i2 = i2 + 11
                        NORNELOR.Kzi.kky(i1).m_Z(j1) = Val(Mid(stmp, i2, 11))
                        i2 = i2 + 11
                        NORNELOR.Kzi.kky(i1).m_A(j1) = Val(Mid(stmp, i2, 11))
                        i2 = i2 + 11
                    Next
                Next

                'タイ材
                '-------------------------------------------------------'
                stmp = .ReadLine
                ' After the header come single-field lines for tdist, tymsu and tai_sw. The fourth
                ' line holds thirteen fields.
                stmp = .ReadLine
                NORNELOR.Tai.tdist = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.Tai.tymsu = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.Tai.tai_sw = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.Tai.tirdd_sw = Val(Mid(stmp, 1, 11))

                For i1 = 0 To 2
                    ' All of these come from the tirdd_sw line: sgmT(0..2) at 12, 23 and 34,
                    ' sgmH(0..2) at 45, 56 and 67, and below that sgsT(0..5) at 78, 89, 100, 111,
                    ' 122 and 133. This is the order SaveFileAs joins them in.
                    NORNELOR.Tai.sgmT(i1) = Val(Mid(stmp, 1 + 11 * (i1 + 1), 11))
                    NORNELOR.Tai.sgmH(i1) = Val(Mid(stmp, 1 + 11 * (i1 + 4), 11))
                Next

                For i1 = 0 To 5
                    NORNELOR.Tai.sgsT(i1) = Val(Mid(stmp, 1 + 11 * (i1 + 7), 11))
                Next


                stmp = .ReadLine
                NORNELOR.Tai.tdist_sw = Val(Mid(stmp, 1, 11))

                ' This line exists only in files of version 11100 or later, with swTr(0) at 1,
                ' swTr(1) at 12 and sw_TysTyk at 23. Older files get 0, 1 and 1 without a line
                ' being read, and files below 15000 always get sw_TysTyk 1.
                If CHK_SYS_VER >= 11100 Then
                    stmp = .ReadLine
                    For i1 = 0 To 1
                        NORNELOR.Tai.swTr(i1) = Val(Mid(stmp, 1 + 11 * (i1 + 0), 11))
                    Next
                    NORNELOR.Tai.sw_TysTyk = Val(Mid(stmp, 23, 11))
                    If CHK_SYS_VER < 15000 Then
                        NORNELOR.Tai.sw_TysTyk = 1
                    End If
                Else
                    NORNELOR.Tai.swTr(0) = 0
                    NORNELOR.Tai.swTr(1) = 1
                    NORNELOR.Tai.sw_TysTyk = 1
                End If

                '--------------------------------
                For i1 = 0 To 3
                    ' Four lines, one per group, each starting with the count described below.
                    stmp = .ReadLine

                    '腹起し無し
                    j1 = Val(Mid(stmp, 1, 11))
                    ' A negative count in the file means "all members selected". Flag 0 is set,
                    ' and flags 1..count are set using the count of NORNELOR.Tzi already in memory, not
                    ' a count from the file. Otherwise the line gives how many 1-based member
                    ' indices follow, one per line.
                    If j1 < 0 Then
                        NORNELOR.Tai.Tz(i1).sw(0) = 1
                        For j2 = 1 To NORNELOR.Tzi(i1).count
                            NORNELOR.Tai.Tz(i1).sw(j2) = 1
                        Next

                        '腹起し有り（読込んだ本数分）
                    Else
                        NORNELOR.Tai.Tz(i1).sw(0) = 0
                        For j2 = 0 To j1 - 1
                            stmp = .ReadLine
                            ' Each listed line holds one index: a line "3" sets sw(3) to 1.
                            ' Indices not listed are not cleared here.
                            NORNELOR.Tai.Tz(i1).sw(Val(Mid(stmp, 1, 11))) = 1
                        Next
                    End If
                Next


                '腹起し
                '-------------------------------------------------------'
                stmp = .ReadLine
                ' Same all-or-listed scheme as the tie members above, using NORNELOR.Hrs.count when the
                ' value read is negative.
                j1 = Val(Mid(stmp, 1, 11))
                If j1 < 0 Then
                    NORNELOR.Tai.Hrs.sw(0) = 1
                    For j2 = 1 To NORNELOR.Hrs.count
                        NORNELOR.Tai.Hrs.sw(j2) = 1
                    Next
                Else
                    NORNELOR.Tai.Hrs.sw(0) = 0
                    For j2 = 0 To j1 - 1
                        stmp = .ReadLine
                        NORNELOR.Tai.Hrs.sw(Val(Mid(stmp, 1, 11))) = 1
                    Next
                End If

                '防食条件
                '-------------------------------------------------------'
                stmp = .ReadLine
                ' After the header come six single-field lines in the writer's order. The sixth
                ' holds yketa at 1 and sktsw at 12.
                stmp = .ReadLine
                NORNELOR.Fsk.Denki_Ritsu = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.Fsk.Denki_Nensu = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.Fsk.Taiyo_Nensu = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.Fsk.Teigen = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.Fsk.Danmen_sw = Val(Mid(stmp, 1, 11))

                stmp = .ReadLine
                NORNELOR.Fsk.yketa = Val(Mid(stmp, 1, 11))
                NORNELOR.Fsk.sktsw = Val(Mid(stmp, 12, 11))

                '矢板
                If CHK_SYS_VER = 10000 Then
                    ' Files of version exactly 10000 keep four blocks. Blocks 0 and 1 fill KYT(0,
                    ' ·), blocks 2 and 3 fill KYT(1, ·), and blocks 0 and 2 write column 0 of DVal
                    ' and Bosk while blocks 1 and 3 write column 1. Each block has a header line,
                    ' then two sub-blocks that select KYT's second index. Each sub-block is two
                    ' lines, the second giving Np, followed by Np lines with LvHe, DVal and Bosk
                    ' at 1, 12 and 23. Tegn is not read here.
                    For i1 = 0 To 3
                        If i1 = 0 Or i1 = 1 Then
                            j1 = 0
                            j2 = i1
                        Else
                            j1 = 1
                            j2 = i1 - 2
                        End If
                        stmp = .ReadLine

                        For j3 = 0 To 1
                            stmp = .ReadLine
                            stmp = .ReadLine       'Mod(flg) 廃止(2003/9/29)

                            NORNELOR.Fsk.KYT(j1, j3).Np = Val(Mid(stmp, 1, 11))
                            For i = 0 To NORNELOR.Fsk.KYT(j1, j3).Np - 1
                                i2 = 1
                                stmp = .ReadLine
                                NORNELOR.Fsk.KYT(j1, j3).LvHe(i) = Val(Mid(stmp, i2, 11))
                                i2 = i2 + 11
                                NORNELOR.Fsk.KYT(j1, j3).DVal(i, j2) = Val(Mid(stmp, i2, 11))
                                i2 = i2 + 11
                                NORNELOR.Fsk.KYT(j1, j3).Bosk(i, j2) = Val(Mid(stmp, i2, 11))
                                i2 = i2 + 11
                            Next

                        Next
                    Next
                Else
                    ' This is the layout SaveFileAs writes. Each of two groups has a header line,
                    ' then two sub-blocks, each made of a header line, an Np line and Np lines of
                    ' six fields: LvHe at 1, DVal and Bosk for column 0 at 12 and 23, the same for
                    ' column 1 at 34 and 45, and Tegn at 56.
                    For j1 = 0 To 1

                        stmp = .ReadLine       'Mod(flg)
                        For j2 = 0 To 1
                            stmp = .ReadLine
                            stmp = .ReadLine       'Mod(flg) 廃止(2003/9/29)

                            NORNELOR.Fsk.KYT(j1, j2).Np = Val(Mid(stmp, 1, 11))
                            For j3 = 0 To NORNELOR.Fsk.KYT(j1, j2).Np - 1
                                i2 = 1
                                stmp = .ReadLine
                                NORNELOR.Fsk.KYT(j1, j2).LvHe(j3) = Val(Mid(stmp, i2, 11))
                                i2 = i2 + 11
                                For i = 0 To 1
                                    NORNELOR.Fsk.KYT(j1, j2).DVal(j3, i) = Val(Mid(stmp, i2, 11))
                                    i2 = i2 + 11
                                    NORNELOR.Fsk.KYT(j1, j2).Bosk(j3, i) = Val(Mid(stmp, i2, 11))
                                    i2 = i2 + 11
                                Next

                                NORNELOR.Fsk.KYT(j1, j2).Tegn(j3) = Val(Mid(stmp, i2, 11))
                                i2 = i2 + 11


                            Next

                        Next
                    Next
                End If

                '腹起し・タイ材
                '-------------------------------------------------------'
                For i1 = 0 To 1
                    ' Two groups of four lines: a header, then FkSr, DVal and Taiyo_Nensu, one per
                    ' line.
                    stmp = .ReadLine       'Mod(flg)
                    stmp = .ReadLine
                    NORNELOR.Fsk.HTz(i1).FkSr = Val(Mid(stmp, 1, 11))

                    stmp = .ReadLine
                    NORNELOR.Fsk.HTz(i1).DVal = Val(Mid(stmp, 1, 11))

                    stmp = .ReadLine
                    NORNELOR.Fsk.HTz(i1).Taiyo_Nensu = Val(Mid(stmp, 1, 11))
                Next

                '土質条件
                '-------------------------------------------------------'
                stmp = .ReadLine
                ' Files of version 11003 or later hold three sets, as SaveFileAs writes them. Each
                ' set starts with a header line and a line with count at 1 and ckjn at 12. Eleven
                ' single-value lines follow for each counted entry, from lv through E0.
                If CHK_SYS_VER >= 11003 Then
                    For i1 = 0 To 2
                        stmp = .ReadLine
                        stmp = .ReadLine
                        NORNELOR.Dos.Ds(i1).count = Val(Mid(stmp, 1, 11))    '土層数
                        NORNELOR.Dos.Ds(i1).ckjn = Val(Mid(stmp, 12, 11))    '粘着力基準高
                        For j1 = 0 To NORNELOR.Dos.Ds(i1).count - 1
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).lv(j1) = Val(Mid(stmp, 1, 11))   '土層標高
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).mdsFlag(j1) = Val(Mid(stmp, 1, 11))  '土層種類
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).sgnm(j1) = Val(Mid(stmp, 1, 11)) '単位体積重量
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).hgnm(j1) = Val(Mid(stmp, 1, 11)) '単位体積重量
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).mfai(j1) = Val(Mid(stmp, 1, 11)) '内部摩擦角
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).c0(j1) = Val(Mid(stmp, 1, 11))   '粘着力
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).ck(j1) = Val(Mid(stmp, 1, 11))   '粘着勾配
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).ksw(j1) = Val(Mid(stmp, 1, 11))  'Kh値の計算方法 997
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).Nt(j1) = Val(Mid(stmp, 1, 11))   'Ｎ値　　　　　　 997
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).Kh(j1) = Val(Mid(stmp, 1, 11))   '地盤反力係数 Kh
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).E0(j1) = Val(Mid(stmp, 1, 11))   '弾性係数
                        Next
                    Next
                Else
                    ' Older files hold four sets in the same format. The fourth is then merged
                    ' into set 1 below.
                    For i1 = 0 To 3
                        stmp = .ReadLine
                        stmp = .ReadLine
                        NORNELOR.Dos.Ds(i1).count = Val(Mid(stmp, 1, 11))    '土層数
                        NORNELOR.Dos.Ds(i1).ckjn = Val(Mid(stmp, 12, 11))    '粘着力基準高
                        For j1 = 0 To NORNELOR.Dos.Ds(i1).count - 1
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).lv(j1) = Val(Mid(stmp, 1, 11))   '土層標高
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).mdsFlag(j1) = Val(Mid(stmp, 1, 11))  '土層種類
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).sgnm(j1) = Val(Mid(stmp, 1, 11)) '単位体積重量
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).hgnm(j1) = Val(Mid(stmp, 1, 11)) '単位体積重量
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).mfai(j1) = Val(Mid(stmp, 1, 11)) '内部摩擦角
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).c0(j1) = Val(Mid(stmp, 1, 11))   '粘着力
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).ck(j1) = Val(Mid(stmp, 1, 11))   '粘着勾配
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).ksw(j1) = Val(Mid(stmp, 1, 11))  'Kh値の計算方法 997
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).Nt(j1) = Val(Mid(stmp, 1, 11))   'Ｎ値　　　　　　 997
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).Kh(j1) = Val(Mid(stmp, 1, 11))   '地盤反力係数 Kh
                            stmp = .ReadLine
                            NORNELOR.Dos.Ds(i1).E0(j1) = Val(Mid(stmp, 1, 11))   '弾性係数

                        Next

                    Next

                    '   2004/3/5  Ｋhの土層間入れ替え 海側と中詰
                    Dim ii, jj, ii1, aho As Integer
                    ' When set 3 has entries, its first entry is inserted into set 1 at index 0.
                    ' Example: set 1 holding A and B with count 2, and set 3 starting with C,
                    ' gives C, A, B with count 3. Only entry 0 of set 3 is moved.
                    ii = 3
                    If NORNELOR.Dos.Ds(ii).count > 0 Then
                        jj = 1
                        ' The shift runs from the last entry down to 0, so each entry is copied up
                        ' one place before the entry below overwrites its old slot.
                        For ii1 = NORNELOR.Dos.Ds(jj).count - 1 To 0 Step -1
                            NORNELOR.Dos.Ds(jj).lv(ii1 + 1) = NORNELOR.Dos.Ds(jj).lv(ii1)
                            NORNELOR.Dos.Ds(jj).mdsFlag(ii1 + 1) = NORNELOR.Dos.Ds(jj).mdsFlag(ii1)
                            NORNELOR.Dos.Ds(jj).sgnm(ii1 + 1) = NORNELOR.Dos.Ds(jj).sgnm(ii1)
                            NORNELOR.Dos.Ds(jj).hgnm(ii1 + 1) = NORNELOR.Dos.Ds(jj).hgnm(ii1)
                            NORNELOR.Dos.Ds(jj).mfai(ii1 + 1) = NORNELOR.Dos.Ds(jj).mfai(ii1)
                            NORNELOR.Dos.Ds(jj).c0(ii1 + 1) = NORNELOR.Dos.Ds(jj).c0(ii1)
                            NORNELOR.Dos.Ds(jj).ck(ii1 + 1) = NORNELOR.Dos.Ds(jj).ck(ii1)
                            NORNELOR.Dos.Ds(jj).ksw(ii1 + 1) = NORNELOR.Dos.Ds(jj).ksw(ii1)
                            NORNELOR.Dos.Ds(jj).Nt(ii1 + 1) = NORNELOR.Dos.Ds(jj).Nt(ii1)
                            NORNELOR.Dos.Ds(jj).Kh(ii1 + 1) = NORNELOR.Dos.Ds(jj).Kh(ii1)
                            NORNELOR.Dos.Ds(jj).E0(ii1 + 1) = NORNELOR.Dos.Ds(jj).E0(ii1)
                        Next
                        NORNELOR.Dos.Ds(jj).count = NORNELOR.Dos.Ds(jj).count + 1
                        For aho = 0 To 0
                            NORNELOR.Dos.Ds(jj).lv(aho) = NORNELOR.Dos.Ds(ii).lv(aho)
                            NORNELOR.Dos.Ds(jj).mdsFlag(aho) = NORNELOR.Dos.Ds(ii).mdsFlag(aho)
                            NORNELOR.Dos.Ds(jj).sgnm(aho) = NORNELOR.Dos.Ds(ii).sgnm(aho)
                            NORNELOR.Dos.Ds(jj).hgnm(aho) = NORNELOR.Dos.Ds(ii).hgnm(aho)
                            NORNELOR.Dos.Ds(jj).mfai(aho) = NORNELOR.Dos.Ds(ii).mfai(aho)
                            NORNELOR.Dos.Ds(jj).c0(aho) = NORNELOR.Dos.Ds(ii).c0(aho)
                            NORNELOR.Dos.Ds(jj).ck(aho) = NORNELOR.Dos.Ds(ii).ck(aho)
                            NORNELOR.Dos.Ds(jj).ksw(aho) = NORNELOR.Dos.Ds(ii).ksw(aho)
                            NORNELOR.Dos.Ds(jj).Nt(aho) = NORNELOR.Dos.Ds(ii).Nt(aho)
                            NORNELOR.Dos.Ds(jj).Kh(aho) = NORNELOR.Dos.Ds(ii).Kh(aho)
                            NORNELOR.Dos.Ds(jj).E0(aho) = NORNELOR.Dos.Ds(ii).E0(aho)
                        Next
                    End If
                End If

                stmp = .ReadLine
                NORNELOR.Dos.CBunbo = Val(Mid(stmp, 1, 11))
                NORNELOR.Dos.BH_doj = Val(Mid(stmp, 12, 11))

                '2003/11/19
                stmp = .ReadLine
                NORNELOR.Dos.joj_ndt_sw = Val(Mid(stmp, 1, 11))

                ' KhAlpha(0) and KhAlpha(1) are at 1 and 12.
                stmp = .ReadLine

                For i1 = 0 To 1
                    NORNELOR.Dos.KhAlpha(i1) = Val(Mid(stmp, 1 + 11 * (i1), 11))
                Next

                ' One line of six fields: SdhKaku(0..1) at 1 and 12, SshKaku(0..1) at 23 and 34,
                ' and sw_cnkd(0..1) at 45 and 56. These are the six values SaveFileAs joins on one
                ' line.
                stmp = .ReadLine

                For i1 = 0 To 1
                    NORNELOR.Dos.SdhKaku(i1) = Val(Mid(stmp, 1 + 11 * (i1 + 0), 11))
                    NORNELOR.Dos.SshKaku(i1) = Val(Mid(stmp, 1 + 11 * (i1 + 2), 11))
                Next

                For i1 = 0 To 1
                    NORNELOR.Gyk.sw_cnkd(i1) = Val(Mid(stmp, 1 + 11 * (i1 + 4), 11))
                Next

                '他外力
                '-------------------------------------------------------'
                stmp = .ReadLine
                ' After the header come three lines of three J_kju fields each, at 1, 12 and 23.
                For i1 = 0 To 2
                    i2 = 1
                    stmp = .ReadLine
                    For j2 = 0 To 2
                        NORNELOR.Gyk.J_kju(i1, j2) = Val(Mid(stmp, i2, 11))
                        i2 = i2 + 11
                    Next
                Next

                ' Eight groups, each made of a name line kept whole, a count line, and that many
                ' lines with gh at 1 and gy at 12.
                For i1 = 0 To 7
                    stmp = .ReadLine
                    NORNELOR.Gyk.Gk.gname(i1) = stmp
                    stmp = .ReadLine
                    NORNELOR.Gyk.Gk.gcnt(i1) = Val(Mid(stmp, 1, 11))
                    For j2 = 0 To NORNELOR.Gyk.Gk.gcnt(i1) - 1
                        stmp = .ReadLine
                        NORNELOR.Gyk.Gk.gh(i1, j2) = Val(Mid(stmp, 1, 11))
                        NORNELOR.Gyk.Gk.gy(i1, j2) = Val(Mid(stmp, 12, 11))
                    Next
                Next


                '波圧
                '-------------------------------------------------------'
                stmp = .ReadLine
                stmp = .ReadLine
                ' kij, swa and sw_gd are at 1, 12 and 23. A swa of 0 or below becomes 1, and only
                ' swa 3 adds the direct-input block further down.
                NORNELOR.Njk.kij = Val(Mid(stmp, 1, 11))
                NORNELOR.Njk.swa = Val(Mid(stmp, 12, 11))
                NORNELOR.Njk.sw_gd = Val(Mid(stmp, 23, 11))
                '2003/10/15
                If NORNELOR.Njk.swa <= 0 Then NORNELOR.Njk.swa = 1
                '2003/10/15
                For i1 = 0 To 3
                    ' Four cases of ten lines each. The third line carries hd at 1 and hy at 12,
                    ' and the eighth carries ram0, sw_ram and h0d at 1, 12 and 23.
                    stmp = .ReadLine
                    NORNELOR.Njk.sw1(i1) = Val(Mid(stmp, 1, 11))             'ha
                    stmp = .ReadLine
                    NORNELOR.Njk.sw4(i1) = Val(Mid(stmp, 1, 11))             '係数
                    stmp = .ReadLine
                    NORNELOR.Njk.hd(i1) = Val(Mid(stmp, 1, 11))
                    NORNELOR.Njk.hy(i1) = Val(Mid(stmp, 12, 11))
                    stmp = .ReadLine
                    NORNELOR.Njk.tt(i1) = Val(Mid(stmp, 1, 11))
                    stmp = .ReadLine
                    NORNELOR.Njk.ll(i1) = Val(Mid(stmp, 1, 11))              '波長　
                    stmp = .ReadLine
                    NORNELOR.Njk.bt(i1) = Val(Mid(stmp, 1, 11))
                    stmp = .ReadLine
                    NORNELOR.Njk.hb(i1) = Val(Mid(stmp, 1, 11))
                    stmp = .ReadLine
                    NORNELOR.Njk.ram0(i1) = Val(Mid(stmp, 1, 11))        'Add 200411
                    NORNELOR.Njk.sw_ram(i1) = Val(Mid(stmp, 12, 11))     'Add 200411
                    NORNELOR.Njk.h0d(i1) = Val(Mid(stmp, 23, 11))     'Add 200411
                    stmp = .ReadLine
                    NORNELOR.Njk.ram1(i1) = Val(Mid(stmp, 1, 11))        'Add 200411
                    stmp = .ReadLine
                    NORNELOR.Njk.ram2(i1) = Val(Mid(stmp, 1, 11))        'Add 200411
                Next


                '2003/10/6
                If NORNELOR.Njk.swa = 3 Then
                    ' This block is present only when swa is 3, the same test SaveFileAs writes it
                    ' under. After a header come eight groups, each an np line and np lines with
                    ' xi, qi, xj and qj at 1, 12, 23 and 34. Here i2 counts the lines and j3 is
                    ' the column.
                    stmp = .ReadLine
                    For i1 = 0 To 7
                        stmp = .ReadLine
                        NORNELOR.Njk.GK(i1).np = Val(Mid(stmp, 1, 11))
                        For i2 = 0 To NORNELOR.Njk.GK(i1).np - 1
                            j3 = 1
                            stmp = .ReadLine
                            NORNELOR.Njk.GK(i1).xi(i2) = Val(Mid(stmp, j3, 11))
                            j3 = j3 + 11
                            NORNELOR.Njk.GK(i1).qi(i2) = Val(Mid(stmp, j3, 11))
                            j3 = j3 + 11
                            NORNELOR.Njk.GK(i1).xj(i2) = Val(Mid(stmp, j3, 11))
                            j3 = j3 + 11
                            NORNELOR.Njk.GK(i1).qj(i2) = Val(Mid(stmp, j3, 11))
                            j3 = j3 + 11
                        Next
                    Next
                End If

                '津波
                '-------------------------------------------------------'
                stmp = .ReadLine
                ' After the header come six lines of four fields: hts_sw(0), hts_ps(0), hts_sw(1)
                ' and hts_ps(1) at 1, 12, 23 and 34.
                For i1 = 0 To 5
                    j3 = 1
                    stmp = .ReadLine
                    For i2 = 0 To 1
                        NORNELOR.Njk.htg(i1).hts_sw(i2) = Val(Mid(stmp, j3, 11))
                        j3 = j3 + 11
                        NORNELOR.Njk.htg(i1).hts_ps(i2) = Val(Mid(stmp, j3, 11))
                        j3 = j3 + 11
                    Next
                Next

                ' Eight cases of fourteen lines each; the second line holds sw_cA at 1 and setwH
                ' at 12. At the end of each of cases 4 to 7, a swTnm below 3 is raised to 3, so 1
                ' becomes 3. Cases 0 to 3 keep the value read.
                For i1 = 0 To 7
                    stmp = .ReadLine
                    NORNELOR.Njk.swTnm(i1) = Val(Mid(stmp, 1, 11))               '津波算定式

                    stmp = .ReadLine
                    NORNELOR.Njk.sw_cA(i1) = Val(Mid(stmp, 1, 11))              'α・λの算定
                    NORNELOR.Njk.setwH(i1) = Val(Mid(stmp, 12, 11))              '設置高

                    stmp = .ReadLine
                    NORNELOR.Njk.swhHD(i1) = Val(Mid(stmp, 1, 11))               '設計法

                    stmp = .ReadLine
                    NORNELOR.Njk.sw_nk(i1) = Val(Mid(stmp, 1, 11))               '中詰水位の設定

                    stmp = .ReadLine
                    NORNELOR.Njk.AlphI(i1) = Val(Mid(stmp, 1, 11))               '入射津波の静水面上の高さ

                    stmp = .ReadLine
                    NORNELOR.Njk.Eetaf(i1) = Val(Mid(stmp, 1, 11))               '直立壁前面の静水面からの津波高さ

                    stmp = .ReadLine
                    NORNELOR.Njk.EetaB(i1) = Val(Mid(stmp, 1, 11))               '港内側で静水面から下がった水位

                    stmp = .ReadLine
                    NORNELOR.Njk.Alphf(i1) = Val(Mid(stmp, 1, 11))               '直立壁港外側の静水圧補正係数

                    stmp = .ReadLine
                    NORNELOR.Njk.Alphr(i1) = Val(Mid(stmp, 1, 11))               '直立壁港内側の静水圧補正係数

                    stmp = .ReadLine
                    NORNELOR.Njk.smlaI(i1) = Val(Mid(stmp, 1, 11))               '施設前面での係数

                    stmp = .ReadLine
                    NORNELOR.Njk.smlaB(i1) = Val(Mid(stmp, 1, 11))               '施設背面での係数

                    stmp = .ReadLine
                    NORNELOR.Njk.Alph_(i1) = Val(Mid(stmp, 1, 11))               '静水面の波圧に関する係数

                    stmp = .ReadLine
                    NORNELOR.Njk.ramda(i1) = Val(Mid(stmp, 1, 11))               '消波工による波圧低減率

                    stmp = .ReadLine
                    NORNELOR.Njk.ChoiN(i1) = Val(Mid(stmp, 1, 11))               '中詰水位

                    '##2  Apply ランダム時 3 108
                    If i1 > 3 Then If NORNELOR.Njk.swTnm(i1) < 3 Then NORNELOR.Njk.swTnm(i1) = 3

                Next

                '計算条件
                '-------------------------------------------------------'
                stmp = .ReadLine
                ' After the header come five lines, each with two Cal_sw fields at 1 and 12.
                For i1 = 0 To 4
                    stmp = .ReadLine
                    NORNELOR.Cal.Cal_sw(i1, 0) = Val(Mid(stmp, 1, 11))
                    NORNELOR.Cal.Cal_sw(i1, 1) = Val(Mid(stmp, 12, 11))
                Next

                ' Eight fields on one line, from Fre_sw_ktn at 1 to row_lh at 78.
                stmp = .ReadLine
                NORNELOR.Cal.Fre_sw_ktn = Val(Mid(stmp, 1, 11))
                NORNELOR.Cal.Cal_kgn = Val(Mid(stmp, 12, 11))
                NORNELOR.Cal.Alph = Val(Mid(stmp, 23, 11))
                NORNELOR.Cal.Cal_yt_Ork = Val(Mid(stmp, 34, 11))
                NORNELOR.Cal.BL_sw = Val(Mid(stmp, 45, 11))
                NORNELOR.Cal.Cal_hke_sw = Val(Mid(stmp, 56, 11))             '2003/9/28
                NORNELOR.Cal.row_mtsw = Val(Mid(stmp, 67, 11))             '2003/9/28
                NORNELOR.Cal.row_lh = Val(Mid(stmp, 78, 11))             '2003/9/28
                ' Files below version 12000 get Cal_sw(0,0), Cal_sw(0,1) and Cal_sw(1,0) from
                ' Cal_hke_sw instead of the file. With Cal_hke_sw 0 all three are 1; with any
                ' other value they are 0, 1 and 0. The other entries keep the values read.
                If CHK_SYS_VER < 12000 Then
                    NORNELOR.Cal.Cal_sw(0, 0) = 1
                    If NORNELOR.Cal.Cal_hke_sw <> 0 Then
                        NORNELOR.Cal.Cal_sw(0, 0) = 0
                    End If
                    NORNELOR.Cal.Cal_sw(0, 1) = 1
                    NORNELOR.Cal.Cal_sw(1, 0) = 1
                    If NORNELOR.Cal.Cal_hke_sw <> 0 Then
                        NORNELOR.Cal.Cal_sw(1, 0) = 0
                    End If
                End If

                'Ks calculate method 2003-3-6 start
                stmp = .ReadLine
                NORNELOR.Cal.Fre_Ks_Cal_sw = Val(Mid(stmp, 1, 11))
                stmp = .ReadLine
                NORNELOR.SFE.f_sw = Val(Mid(stmp, 1, 11)) 'T 2005.10  #6日
                'Ks calculate method 2003-3-6 end

                For i1 = 0 To 2
                    ' Three groups of three lines: Fre_Ks_Level, Free_Nir_K and Twam_Nir_K for the
                    ' same index.
                    stmp = .ReadLine
                    NORNELOR.Cal.Fre_Ks_Level(i1) = Val(Mid(stmp, 1, 11))
                    '任意入力根入れ時の仮想面
                    stmp = .ReadLine
                    NORNELOR.SFE.Free_Nir_K(i1) = Val(Mid(stmp, 1, 11))
                    stmp = .ReadLine
                    NORNELOR.SFE.Twam_Nir_K(i1) = Val(Mid(stmp, 1, 11))
                    '任意入力根入れ時の仮想面
                Next

                stmp = .ReadLine
                ' Three fields at 1, 12 and 23.
                NORNELOR.Cal.Tzi_sw_ktn = Val(Mid(stmp, 1, 11))
                NORNELOR.Cal.Tzi_DS_Cal_sw = Val(Mid(stmp, 12, 11))
                NORNELOR.Cal.Tzi_Ks_Cal_sw = Val(Mid(stmp, 23, 11))

                stmp = .ReadLine
                ' i1 is the column cursor across both loops. Tzi_DS_level takes columns 1, 12 and
                ' 23, and Tzi_Ks_level continues at 34, 45 and 56.
                i1 = 1
                '2007/06/01
                For i2 = 0 To 2

                    NORNELOR.Cal.Tzi_DS_level(i2) = Val(Mid(stmp, i1, 11))
                    i1 = i1 + 11

                Next

                For i2 = 0 To 2
                    NORNELOR.Cal.Tzi_Ks_level(i2) = Val(Mid(stmp, i1, 11))
                    i1 = i1 + 11
                Next


                stmp = .ReadLine
                ' Five single-field lines in the writer's order.
                NORNELOR.Cal.lnsw = Val(Mid(stmp, 1, 11))
                stmp = .ReadLine
                NORNELOR.Cal.mrm_nir = Val(Mid(stmp, 1, 11))
                stmp = .ReadLine
                NORNELOR.Cal.dlen = Val(Mid(stmp, 1, 11))
                stmp = .ReadLine
                NORNELOR.Cal.rwl_sw = Val(Mid(stmp, 1, 11))
                stmp = .ReadLine
                NORNELOR.Cal.lwl_sw = Val(Mid(stmp, 1, 11))

                '粘性土
                '-------------------------------------------------------'
                '2004.3.3 E0を含んだsaveデータを読み込む
                '------------------------
                stmp = .ReadLine
                ' Two fields at 1 and 12. hokan_sw, mComp_SW_DL10 and mComp_SW_10Dp follow on
                ' lines of their own.
                NORNELOR.Dos.jsn_ndt_sw = Val(Mid(stmp, 1, 11))
                NORNELOR.Dos.jsn_ndfusw = Val(Mid(stmp, 12, 11))

                '   2004/3/2 保管応力度でフリーサポート計算用Kh計算ＳＷの取り込み
                stmp = .ReadLine
                NORNELOR.Cal.hokan_sw = Val(Mid(stmp, 1, 11))

                '2004/08/19 up start
                stmp = .ReadLine
                NORNELOR.Cal.mComp_SW_DL10 = Val(Mid(stmp, 1, 11))
                stmp = .ReadLine
                NORNELOR.Cal.mComp_SW_10Dp = Val(Mid(stmp, 1, 11))
                '2004/08/19 up end

                '支持層
                '-------------------------------------------------------'
                stmp = .ReadLine
                ' swS is at 1 and sw_cal_s_Nrq at 12. Then come two lines of three Fsd fields
                ' each, at 1, 12 and 23.
                NORNELOR.Cal.Sj.swS = Val(Mid(stmp, 1, 11))

                NORNELOR.Cal.Sj.sw_cal_s_Nrq = Val(Mid(stmp, 12, 11))

                For i1 = 0 To 1
                    stmp = .ReadLine
                    '2006.11.12
                    '   20170525
                    For i2 = 0 To 2
                        NORNELOR.SFE.Fsd(i1, i2) = Val(Mid(stmp, 1 + i2 * 11, 11))
                    Next
                Next

                ' Gnm(0) and Gnm(1) are at 1 and 12. Seven single-field lines follow, from Bta
                ' through Kjn.
                stmp = .ReadLine
                For i1 = 0 To 1
                    NORNELOR.Cal.Sj.Gnm(i1) = Val(Mid(stmp, 1 + i1 * 11, 11))
                Next

                stmp = .ReadLine
                NORNELOR.Cal.Sj.Bta = Val(Mid(stmp, 1, 11))
                stmp = .ReadLine
                NORNELOR.Cal.Sj.Fai = Val(Mid(stmp, 1, 11))
                stmp = .ReadLine
                NORNELOR.Cal.Sj.Nrs = Val(Mid(stmp, 1, 11))
                stmp = .ReadLine
                NORNELOR.Cal.Sj.Nqs = Val(Mid(stmp, 1, 11))
                stmp = .ReadLine
                NORNELOR.Cal.Sj.C0d = Val(Mid(stmp, 1, 11))
                stmp = .ReadLine
                NORNELOR.Cal.Sj.Ckd = Val(Mid(stmp, 1, 11))
                stmp = .ReadLine
                NORNELOR.Cal.Sj.Kjn = Val(Mid(stmp, 1, 11))

                '腐食・防食
                '-------------------------------------------------------'
                stmp = .ReadLine

                ' Four alph fields at 1, 12, 23 and 34. This is the last line before the partial
                ' factors, and the end-of-file test below looks at it.
                For i1 = 0 To 3
                    NORNELOR.Gyk.alph(i1) = Val(Mid(stmp, 1 + i1 * 11, 11))
                Next

                '部分係数
                '-------------------------------------------------------'
                ':05.04.01 ADD start {
                'BKSはファイルを分離し、中にはSW追加(2005.01.05 追加)

                ' A file that ended before this line was cut short: each read past its end gave 0.
                If stmp Is Nothing Then Throw New EndOfStreamException(OpenFileName)
                ' Version 12000 and later carry the partial factors in this same stream, and
                ' Read_BKS_Data reads them straight after this line.
                If CHK_SYS_VER >= 12000 Then
                    '   ': '2004.12    Saveファイルの中にBKS項目保存
                    Read_BKS_Data(Fs)
                Else
                    ' Older files take them from the separate file BKS_Data.DBBKS instead. A
                    ' failure there does not fail this read.
                    Open_BKS_Data("BKS_Data.DBBKS")

                End If


            End With

            End Using


            ' Dirty is cleared only when every read finished. A read that fails or ends early
            ' returns -1: NORNELOR keeps whatever was read so far and Dirty is unchanged.
            FState.Dirty = 0

        Catch objException As Exception
            ' Any exception ends here with -1 and no message, including the EndOfStreamException
            ' raised for a short file and any exception rethrown by Read_BKS_Data.
            Return -1
        End Try


        OpenFileAs = 0

    End Function

    ''' <summary>
    ''' Writes NORNELOR to SaveFileName as Shift-JIS text in the exact order OpenFileAs reads it,
    ''' then adds the partial factors through Write_BKS_Data. Numbers go through ValToStr with width
    ''' 11. OpenFileAs takes each field back at an 11-character step, so every field must fill its
    ''' 11 characters for the later columns to line up. Returns 0 on success and -1 after showing an
    ''' error.
    ''' </summary>
    Public Function SaveFileAs(ByVal SaveFileName As String, ByVal sw As Integer) As Object

        Dim Response As Integer = 0
        Dim FileNumber As Integer
        Dim stmp As String
        Dim i, i1, i2, j2, flag As Integer
        Dim j1, j3, j4 As Integer

        Try

            ' False replaces any existing file instead of appending to it.
            Using Sr As New System.IO.StreamWriter(SaveFileName, False, System.Text.Encoding.GetEncoding("Shift-JIS"))

            With Sr

                ' The program's version number goes first, and OpenFileAs chooses its branches by
                ' it.
                stmp = SysVer.SYS_VER_NUM
                F_WriteLine(Sr, stmp, Response)

                stmp = NORNELOR.khn.gname
                F_WriteLine(Sr, stmp, Response)
                ' Two fields, then a label for anyone reading the file. OpenFileAs parses only the
                ' columns, so the label is never read back.
                stmp = ValToStr(NORNELOR.khn.sw_kjn, "0", 11) & ValToStr(NORNELOR.khn.sw_BKS, "0", 11) & "     $設計基準     0:港湾基準   1:漁港基準"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.khn.sw_Twd, "0", 11) & "     $地震時・津波時の荷重　0：一方向　1：二方向"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.khn.ti_tnb, "#0.000", 11) & "     $上部工天端高"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.khn.yt_tnb, "#0.000", 11) & "     $矢板の天端高"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.khn.tn_tei, "#0.000", 11) & "     $上部工底版高"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.khn.kt_lvl, "#0.000", 11) & "     $設計海底面高さ"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.khn.tn_hba, "#0.000", 11) & "     $矢板底版幅"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.khn.kgn_ps, "#0.000", 11) & "     $土圧計算範囲下限高さ"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.khn.ngbk_h(0), "#0.000", 11) & ValToStr(NORNELOR.khn.ngbk_h(1), "#0.000", 11) & "     $根固めブロック高さ"
                F_WriteLine(Sr, stmp, Response)
                stmp = "$検討条件"
                F_WriteLine(Sr, stmp, Response)
                ' Four groups, each a name line and a line of eight fields, as OpenFileAs expects.
                For i1 = 0 To 3
                    stmp = NORNELOR.khn.k_name(i1)
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.khn.k_choi(i1), "#0.000", 11) & ValToStr(NORNELOR.khn.n_choi(i1), "#0.000", 11)
                    For j1 = 0 To 5
                        stmp = stmp & ValToStr(NORNELOR.khn.b_case(i1, j1), "0", 11)
                    Next
                    F_WriteLine(Sr, stmp, Response)
                Next
                stmp = ValToStr(NORNELOR.khn.sig_s, "#0.0", 11) & "     $コンクリート基準強度"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.khn.gnm_w, "#0.0", 11) & "     $水の単位体積重量"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Cal.snd, "0.00", 11) & "     $設計震度"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Cal.mkk_snd, "0.00", 11) & "     $見かけの震度"
                F_WriteLine(Sr, stmp, Response)
                '   地震気象付加作用時見かけの震度計算方法を管理ファイルへ
                stmp = ValToStr(NORNELOR.Cal.mkk_snd_sw, "0", 11) & ValToStr(NORNELOR.Cal.pdw_sw, "0", 11) & ValToStr(NORNELOR.khn.pdw_sayo_sw, "0", 11) & ValToStr(NORNELOR.Cal.sw_Marume, "0", 11) & "     $見かけの震度の計算手法"
                F_WriteLine(Sr, stmp, Response)

                For i1 = 0 To 1
                    stmp = ""
                    For j2 = 0 To 1
                        stmp = stmp & ValToStr(NORNELOR.Njk.htd(i1).hts_sw(j2), "0", 11) & ValToStr(NORNELOR.Njk.htd(i1).hts_ps(j2), "#0.000", 11)
                    Next
                    F_WriteLine(Sr, stmp, Response)
                Next

                stmp = "$上部工"
                F_WriteLine(Sr, stmp, Response)
                ' np goes first, then np coordinate lines, so the reader knows how many lines to
                ' take.
                stmp = ValToStr(NORNELOR.jbk.np, "#0", 11)
                F_WriteLine(Sr, stmp, Response)
                For j1 = 0 To NORNELOR.jbk.np - 1
                    stmp = ValToStr(NORNELOR.jbk.xx(j1), "#0.000", 11) & ValToStr(NORNELOR.jbk.yy(j1), "#0.000", 11)
                    F_WriteLine(Sr, stmp, Response)
                Next
                stmp = ValToStr(NORNELOR.jbk.gm(0), "#0.0", 11) & "     $単位体積重量（空中）"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.jbk.gm(1), "#0.0", 11) & "     $単位体積重量（水中）"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.jbk.yit_ps, "#0.000", 11) & "     $上部工前面からの矢板設置位置"
                F_WriteLine(Sr, stmp, Response)

                stmp = "$矢板"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Kzi.yit_sw, "0", 11) & "     $矢板形式　　　　0：Ｕ形　　1：Ｚ形　　2：任意　　3：鋼管矢板　　4：ハット形"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Kzi.ugt_sw, "0", 11) & "     $Ｕ形矢板種類　　0：改良型　1：一般型　2：広幅型"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Kzi.sgm_sw(0), "0", 11) & "     $矢板材質（Ｕ形・Ｚ形・任意）"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Kzi.sgm_sw(1), "0", 11) & "     $矢板材質（鋼管矢板）"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Kzi.sgm_sw(2), "0", 11) & "     $矢板材質（ハット形）"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Kzi.sgm(0), "#0.000", 11) & "     $許容応力度（常時）"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Kzi.sgm(1), "#0.000", 11) & "     $許容応力度（地震時）"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Kzi.sgm(2), "#0.000", 11) & "     $降伏応力度"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Kzi.Es, "#0.000", 11) & "     $ヤング係数"
                F_WriteLine(Sr, stmp, Response)

                stmp = "$任意矢板"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Kzi.ny.kycc, "#0", 11) & "     $既定矢板データ数"
                F_WriteLine(Sr, stmp, Response)
                For j1 = 0 To NORNELOR.Kzi.ny.kycc - 1
                    stmp = ValToStr(NORNELOR.Kzi.ny.kyno(j1), "#0", 11)
                    F_WriteLine(Sr, stmp, Response)
                Next j1
                stmp = ValToStr(NORNELOR.Kzi.ny.aycc, "#0", 11) & "     $追加矢板データ数"
                F_WriteLine(Sr, stmp, Response)
                For j1 = 0 To NORNELOR.Kzi.ny.aycc - 1
                    stmp = ValToStr(NORNELOR.Kzi.ny.ayno(j1), "#0", 11)
                    F_WriteLine(Sr, stmp, Response)
                Next j1

                stmp = "$鋼管矢板"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Kzi.Ktlog, "#0", 11)
                F_WriteLine(Sr, stmp, Response)

                ' Three groups, each a count followed by that many lines of seven fields.
                For i1 = 0 To 2
                    stmp = ValToStr(NORNELOR.Kzi.kky(i1).count, "#0", 11)
                    F_WriteLine(Sr, stmp, Response)
                    For j1 = 0 To NORNELOR.Kzi.kky(i1).count - 1
                        stmp = ValToStr(NORNELOR.Kzi.kky(i1).gk(j1), "##0.0", 11) & ValToStr(NORNELOR.Kzi.kky(i1).at(j1), "##0.0", 11) & ValToStr(NORNELOR.Kzi.kky(i1).tg(j1), "0", 11) & ValToStr(NORNELOR.Kzi.kky(i1).ty(j1), "##0.0", 11) & ValToStr(NORNELOR.Kzi.kky(i1).m_I(j1), "##0", 11) & ValToStr(NORNELOR.Kzi.kky(i1).m_Z(j1), "##0", 11) & ValToStr(NORNELOR.Kzi.kky(i1).m_A(j1), "##0.0", 11)
                        F_WriteLine(Sr, stmp, Response)
                    Next
                Next

                stmp = "$タイ材"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Tai.tdist, "#0.000", 11) & "     $タイ材取付間隔（直接入力）"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Tai.tymsu, "#0", 11) & "     $矢板枚数"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Tai.tai_sw, "0", 11) & "     $タイ材種類"
                F_WriteLine(Sr, stmp, Response)
                ' Thirteen fields on one line, in the order OpenFileAs takes them apart: tirdd_sw,
                ' sgmT(0..2), sgmH(0..2) and sgsT(0..5).
                stmp = ValToStr(NORNELOR.Tai.tirdd_sw, "0", 11) & ValToStr(NORNELOR.Tai.sgmT(0), "##0.0", 11) & ValToStr(NORNELOR.Tai.sgmT(1), "##0.0", 11) & ValToStr(NORNELOR.Tai.sgmT(2), "##0.0", 11) & ValToStr(NORNELOR.Tai.sgmH(0), "##0.0", 11) & ValToStr(NORNELOR.Tai.sgmH(1), "##0.0", 11) & ValToStr(NORNELOR.Tai.sgmH(2), "##0.0", 11) & ValToStr(NORNELOR.Tai.sgsT(0), "##0.0", 11) & ValToStr(NORNELOR.Tai.sgsT(1), "##0.0", 11) & ValToStr(NORNELOR.Tai.sgsT(2), "##0.0", 11) & ValToStr(NORNELOR.Tai.sgsT(3), "##0.0", 11) & ValToStr(NORNELOR.Tai.sgsT(4), "##0.0", 11) & ValToStr(NORNELOR.Tai.sgsT(5), "##0.0", 11) & "     $タイロッド種類及びタイロッド＆腹起し材応力度"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Tai.tdist_sw, "0", 11) & "     $タイ材取付間隔設定方法"
                F_WriteLine(Sr, stmp, Response)
                ' Always written, so OpenFileAs finds this line in every file of version 11100 or
                ' later.
                stmp = ValToStr(NORNELOR.Tai.swTr(0), "0", 11) & ValToStr(NORNELOR.Tai.swTr(1), "0", 11) & ValToStr(NORNELOR.Tai.sw_TysTyk, "0", 11) & "     $タイブル系の許容荷重の取り扱い及び照査用特性値"
                F_WriteLine(Sr, stmp, Response)

                For i1 = 0 To 3
                    ' When sw(0) is 1, only -1 is written and no indices follow. Otherwise the
                    ' writer gives the number of set flags among 1 to NORNELOR.Tzi(i1).count, then
                    ' each set index on a line of its own. With count 5 and flags 2 and 4 set, the
                    ' lines are 2, then 2 and 4.
                    flag = NORNELOR.Tai.Tz(i1).sw(0)
                    If flag = 1 Then
                        stmp = ValToStr(-1, "0", 11)
                        If i1 = 0 Then
                            stmp = stmp & "     $タイロッド"
                        ElseIf i1 = 1 Then
                            stmp = stmp & "     $タイブル"
                        ElseIf i1 = 2 Then
                            stmp = stmp & "     $タイケーブル"
                        Else
                            stmp = stmp & "     $タイロープ"
                        End If
                        F_WriteLine(Sr, stmp, Response)
                    Else
                        i = 0
                        For j1 = 1 To NORNELOR.Tzi(i1).count
                            If NORNELOR.Tai.Tz(i1).sw(j1) = 1 Then i = i + 1
                        Next
                        stmp = ValToStr(i, "#0", 11)
                        If i1 = 0 Then
                            stmp = stmp & "     $タイロッド"
                        ElseIf i1 = 1 Then
                            stmp = stmp & "     $タイブル"
                        ElseIf i1 = 2 Then
                            stmp = stmp & "     $タイケーブル"
                        Else
                            stmp = stmp & "     $タイロープ"
                        End If
                        F_WriteLine(Sr, stmp, Response)
                        For j1 = 1 To NORNELOR.Tzi(i1).count
                            If NORNELOR.Tai.Tz(i1).sw(j1) = 1 Then
                                stmp = ValToStr(j1, "0", 11)
                                F_WriteLine(Sr, stmp, Response)
                            End If
                        Next
                    End If
                Next


                ' The same scheme is used for the flags on NORNELOR.Tai.Hrs, bounded by
                ' NORNELOR.Hrs.count.
                flag = NORNELOR.Tai.Hrs.sw(0)
                If flag = 1 Then
                    stmp = ValToStr(-1, "0", 11) & "     $腹起こし"
                    F_WriteLine(Sr, stmp, Response)
                Else
                    i = 0
                    For j1 = 1 To NORNELOR.Hrs.count
                        If NORNELOR.Tai.Hrs.sw(j1) = 1 Then i = i + 1
                    Next
                    stmp = ValToStr(i, "#0", 11) & "     $腹起こし"
                    F_WriteLine(Sr, stmp, Response)
                    For j1 = 1 To NORNELOR.Hrs.count
                        If NORNELOR.Tai.Hrs.sw(j1) = 1 Then
                            stmp = ValToStr(j1, "0", 11)
                            F_WriteLine(Sr, stmp, Response)
                        End If
                    Next
                End If

                stmp = "$腐食"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Fsk.Denki_Ritsu, "0.00", 11) & "     $電気防食率"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Fsk.Denki_Nensu, "#0", 11) & "     $電気防食有効年数"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Fsk.Taiyo_Nensu, "#0", 11) & "     $耐用年数"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Fsk.Teigen, "#0", 11) & "     $追加矢板の低減率"
                F_WriteLine(Sr, stmp, Response)
                '   2004/2/24 add
                '腐食後の断面性能計算ＳＷと有効桁数を追加し

                stmp = ValToStr(NORNELOR.Fsk.Danmen_sw, "0", 11) & "     $腐食後の断面性能計算ＳＷ"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Fsk.yketa, "0", 11) & ValToStr(NORNELOR.Fsk.sktsw, "0", 11) & "     $腐食後の断面性能有効桁数"
                F_WriteLine(Sr, stmp, Response)

                ' The newer layout is always written: two groups of two sub-blocks, each with a
                ' header, an Np line and Np lines of six fields. OpenFileAs reads the four-block
                ' layout only from files of version exactly 10000.
                For i1 = 0 To 1

                    '   2004/3/2 矢板腐食の改正
                    If i1 = 0 Then
                        stmp = "$前列"
                        F_WriteLine(Sr, stmp, Response)
                    ElseIf i1 = 1 Then
                        stmp = "$後列"
                        F_WriteLine(Sr, stmp, Response)
                    End If

                    For j1 = 0 To 1
                        If j1 = 0 Then
                            stmp = "$現況"
                            F_WriteLine(Sr, stmp, Response)
                        ElseIf j1 = 1 Then
                            stmp = "$耐用期間"
                            F_WriteLine(Sr, stmp, Response)
                        End If

                        stmp = ValToStr(NORNELOR.Fsk.KYT(i1, j1).Np, "#0", 11)
                        F_WriteLine(Sr, stmp, Response)
                        For j2 = 0 To NORNELOR.Fsk.KYT(i1, j1).Np - 1
                            stmp = ValToStr(NORNELOR.Fsk.KYT(i1, j1).LvHe(j2), "#0.000", 11) & ValToStr(NORNELOR.Fsk.KYT(i1, j1).DVal(j2, 0), "#0.000", 11) & ValToStr(NORNELOR.Fsk.KYT(i1, j1).Bosk(j2, 0), "0", 11) & ValToStr(NORNELOR.Fsk.KYT(i1, j1).DVal(j2, 1), "#0.000", 11) & ValToStr(NORNELOR.Fsk.KYT(i1, j1).Bosk(j2, 1), "0", 11) & ValToStr(NORNELOR.Fsk.KYT(i1, j1).Tegn(j2), "0", 11)
                            F_WriteLine(Sr, stmp, Response)
                        Next

                    Next

                Next

                For i1 = 0 To 1
                    If i1 = 0 Then
                        stmp = "$腹起こし"
                        F_WriteLine(Sr, stmp, Response)
                    ElseIf i1 = 1 Then
                        stmp = "$タイ材"
                        F_WriteLine(Sr, stmp, Response)
                    End If
                    stmp = ValToStr(NORNELOR.Fsk.HTz(i1).FkSr, "0.000", 11) & "     $腐食しろ"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Fsk.HTz(i1).DVal, "0.000", 11) & "     $腐食速度"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Fsk.HTz(i1).Taiyo_Nensu, "0", 11) & "     $耐用年数"
                    F_WriteLine(Sr, stmp, Response)
                Next

                stmp = "$土質条件"
                F_WriteLine(Sr, stmp, Response)

                '2003/11/19
                For i1 = 0 To 2
                    If i1 = 0 Then
                        stmp = "$海側"
                        F_WriteLine(Sr, stmp, Response)
                    ElseIf i1 = 1 Then
                        stmp = "$中詰"
                        F_WriteLine(Sr, stmp, Response)
                    ElseIf i1 = 2 Then
                        stmp = "$陸側"
                        F_WriteLine(Sr, stmp, Response)
                    End If

                    stmp = ValToStr(NORNELOR.Dos.Ds(i1).count, "#0", 11) & ValToStr(NORNELOR.Dos.Ds(i1).ckjn, "#0.000", 11) & "     $土層数・粘着力基準高"
                    F_WriteLine(Sr, stmp, Response)
                    For j1 = 0 To NORNELOR.Dos.Ds(i1).count - 1

                        stmp = ValToStr(NORNELOR.Dos.Ds(i1).lv(j1), "#0.000", 11) & "     $土層標高"                              '土層数分
                        F_WriteLine(Sr, stmp, Response)
                        stmp = ValToStr(NORNELOR.Dos.Ds(i1).mdsFlag(j1), "0", 11) & "     $土層種類　0：砂質土　1：粘性土"             '土層数分
                        F_WriteLine(Sr, stmp, Response)
                        stmp = ValToStr(NORNELOR.Dos.Ds(i1).sgnm(j1), "#0.000", 11) & "     $単位体積重量（湿潤）"                        '土層数分
                        F_WriteLine(Sr, stmp, Response)
                        stmp = ValToStr(NORNELOR.Dos.Ds(i1).hgnm(j1), "#0.000", 11) & "     $単位体積重量（飽和）"                        '土層数分
                        F_WriteLine(Sr, stmp, Response)
                        stmp = ValToStr(NORNELOR.Dos.Ds(i1).mfai(j1), "#0.0", 11) & "     $内部摩擦角"                               '土層数分
                        F_WriteLine(Sr, stmp, Response)
                        stmp = ValToStr(NORNELOR.Dos.Ds(i1).c0(j1), "#0.000", 11) & "     $粘着力"                               '土層数分
                        F_WriteLine(Sr, stmp, Response)
                        '   2004/3/2 粘着勾配をファイルへ追加
                        stmp = ValToStr(NORNELOR.Dos.Ds(i1).ck(j1), "#0.000", 11) & "     $粘着勾配"                               '土層数分
                        F_WriteLine(Sr, stmp, Response)

                        stmp = ValToStr(NORNELOR.Dos.Ds(i1).ksw(j1), "0", 11) & "     $Kh値の計算方法"
                        F_WriteLine(Sr, stmp, Response)
                        stmp = ValToStr(NORNELOR.Dos.Ds(i1).Nt(j1), "#0.0", 11) & "     $Ｎ値"
                        F_WriteLine(Sr, stmp, Response)
                        stmp = ValToStr(NORNELOR.Dos.Ds(i1).Kh(j1), "#0.0", 11) & "     $地盤反力係数 Kh"
                        F_WriteLine(Sr, stmp, Response)
                        'E0をファイルへ追加する
                        stmp = ValToStr(NORNELOR.Dos.Ds(i1).E0(j1), "#0", 11) & "     $弾性係数"
                        F_WriteLine(Sr, stmp, Response)
                    Next j1
                Next

                ' CBunbo and BH_doj share one line. The next three lines are read back as
                ' joj_ndt_sw, the KhAlpha pair and the six-field line.
                stmp = ValToStr(NORNELOR.Dos.CBunbo, "#0.0", 11) & ValToStr(NORNELOR.Dos.BH_doj, "#0.0", 11)
                F_WriteLine(Sr, stmp, Response)
                '土圧の計算方法ファイルへ追加
                stmp = ValToStr(NORNELOR.Dos.joj_ndt_sw, "0", 11) & "     $土圧の計算方法"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Dos.KhAlpha(0), "#0.0", 11) & ValToStr(NORNELOR.Dos.KhAlpha(1), "#0.0", 11) & "     $地盤反力係数の推定に用いる係数α"
                F_WriteLine(Sr, stmp, Response)
                '2013/10/15  粘性土ー主働側崩壊角規定値＆主働側自然崩壊角規定値追加による保存修正追記
                stmp = ValToStr(NORNELOR.Dos.SdhKaku(0), "#0.0", 11) & ValToStr(NORNELOR.Dos.SdhKaku(1), "#0.0", 11) &
                        ValToStr(NORNELOR.Dos.SshKaku(0), "#0.0", 11) & ValToStr(NORNELOR.Dos.SshKaku(1), "#0.0", 11) &
                        ValToStr(NORNELOR.Gyk.sw_cnkd(0), "#0.0", 11) & ValToStr(NORNELOR.Gyk.sw_cnkd(1), "#0.0", 11) _
                        & "     $粘性土－主働側崩壊角規定値＆主働側自然崩壊角規定値"

                F_WriteLine(Sr, stmp, Response)

                stmp = "$他外力"
                F_WriteLine(Sr, stmp, Response)
                For j1 = 0 To 2
                    stmp = ""
                    For j2 = 0 To 2
                        stmp = stmp & ValToStr(NORNELOR.Gyk.J_kju(j1, j2), "#0.000", 11)
                    Next
                    stmp = stmp & "     $上載荷重－"
                    If j1 = 0 Then
                        stmp = stmp & "常時"
                    ElseIf j1 = 1 Then
                        stmp = stmp & "地震時"
                    ElseIf j1 = 2 Then
                        stmp = stmp & "津波時"
                    End If
                    F_WriteLine(Sr, stmp, Response)
                Next

                ' Eight groups, each a name line, a count, and that many lines of two fields.
                For i = 0 To 7
                    stmp = NORNELOR.Gyk.Gk.gname(i)
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Gyk.Gk.gcnt(i), "#0", 11)
                    F_WriteLine(Sr, stmp, Response)
                    For j1 = 0 To NORNELOR.Gyk.Gk.gcnt(i) - 1
                        stmp = ValToStr(NORNELOR.Gyk.Gk.gh(i, j1), "#0.000", 11) & ValToStr(NORNELOR.Gyk.Gk.gy(i, j1), "#0.000", 11)
                        F_WriteLine(Sr, stmp, Response)
                    Next
                Next

                stmp = "$波条件"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Njk.kij, "0", 11) & ValToStr(NORNELOR.Njk.swa, "0", 11) & ValToStr(NORNELOR.Njk.sw_gd, "0", 11)
                F_WriteLine(Sr, stmp, Response)
                For i1 = 0 To 3
                    stmp = ValToStr(NORNELOR.Njk.sw1(i1), "0", 11) & "     $波長の計算方法"                          'ha
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.sw4(i1), "0", 11) & "     $砕波の影響"                          '係数
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.hd(i1), "#0.000", 11) & ValToStr(NORNELOR.Njk.hy(i1), "#0.000", 11) & "     $設計波高及び有義波高"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.tt(i1), "#0.000", 11) & "     $周期"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.ll(i1), "#0.000", 11) & "     $波長"           '波長　
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.bt(i1), "#0.000", 11) & "     $入射角"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.hb(i1), "#0.000", 11) & "     $hbでの地盤高"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.ram0(i1), "#0.000", 11) & ValToStr(NORNELOR.Njk.sw_ram(i1), "#0", 11) & ValToStr(NORNELOR.Njk.h0d(i1), "#0.000", 11) & "     $補正係数λ0及び補正係数の計算方法"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.ram1(i1), "#0.000", 11) & "     $補正係数λ1"             'Add 200411
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.ram2(i1), "#0.000", 11) & "     $補正係数λ2"
                    F_WriteLine(Sr, stmp, Response)
                Next

                '2003/10/6
                If NORNELOR.Njk.swa = 3 Then
                    ' Written only when swa is 3, the same condition OpenFileAs tests after
                    ' reading swa.
                    stmp = "$波条件(直接入力)"
                    F_WriteLine(Sr, stmp, Response)
                    For i1 = 0 To 7
                        stmp = ValToStr(NORNELOR.Njk.GK(i1).np, "0", 11)
                        F_WriteLine(Sr, stmp, Response)
                        For i2 = 0 To NORNELOR.Njk.GK(i1).np - 1
                            stmp = ValToStr(NORNELOR.Njk.GK(i1).xi(i2), "#0.000", 11) & ValToStr(NORNELOR.Njk.GK(i1).qi(i2), "#0.000", 11) & ValToStr(NORNELOR.Njk.GK(i1).xj(i2), "#0.000", 11) & ValToStr(NORNELOR.Njk.GK(i1).qj(i2), "#0.000", 11)
                            F_WriteLine(Sr, stmp, Response)
                        Next
                    Next
                End If

                stmp = "$津波"
                F_WriteLine(Sr, stmp, Response)

                ' Six lines of four fields, then eight cases of fourteen lines each, matching the
                ' reader's two loops.
                For i1 = 0 To 5
                    stmp = ""
                    For j2 = 0 To 1
                        stmp = stmp & ValToStr(NORNELOR.Njk.htg(i1).hts_sw(j2), "0", 11) & ValToStr(NORNELOR.Njk.htg(i1).hts_ps(j2), "#0.000", 11)
                    Next
                    F_WriteLine(Sr, stmp, Response)
                Next

                '   2004/3/6 add
                For i1 = 0 To 7
                    stmp = ValToStr(NORNELOR.Njk.swTnm(i1), "0", 11) & "     $津波算定式"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.sw_cA(i1), "0", 11) & ValToStr(NORNELOR.Njk.setwH(i1), "#0.000", 11) & "     $α・λの算定＆設置高"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.swhHD(i1), "0", 11) & "     $設計法"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.sw_nk(i1), "0", 11) & "     $中詰水位の設定"
                    F_WriteLine(Sr, stmp, Response)

                    stmp = ValToStr(NORNELOR.Njk.AlphI(i1), "#0.000", 11) & "     $入射津波の静水面上の高さ（振幅）"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.Eetaf(i1), "#0.000", 11) & "     $直立壁前面の静水面からの津波高さ"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.EetaB(i1), "#0.000", 11) & "     $港内側で静水面から下がった水位"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.Alphf(i1), "#0.00", 11) & "     $直立壁港外側の静水圧補正係数"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.Alphr(i1), "#0.00", 11) & "     $直立壁港内側の静水圧補正係数"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.smlaI(i1), "#0.00", 11) & "     $施設前面での係数"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.smlaB(i1), "#0.00", 11) & "     $施設背面での係数"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.Alph_(i1), "#0.00", 11) & "     $静水面の波圧に関する係数"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.ramda(i1), "#0.00", 11) & "     $消波工による波圧低減率　λ"
                    F_WriteLine(Sr, stmp, Response)
                    stmp = ValToStr(NORNELOR.Njk.ChoiN(i1), "#0.000", 11) & "     $中詰水位"
                    F_WriteLine(Sr, stmp, Response)
                Next

                stmp = "$計算条件"
                F_WriteLine(Sr, stmp, Response)

                ' Five lines of two Cal_sw values each, followed by a label.
                For i1 = 0 To 4
                    stmp = ValToStr(NORNELOR.Cal.Cal_sw(i1, 0), "0", 11) & ValToStr(NORNELOR.Cal.Cal_sw(i1, 1), "0", 11)
                    If i1 = 0 Then
                        stmp = stmp & "     $仮想ばり法"
                    ElseIf i1 = 1 Then
                        stmp = stmp & "     $たわみ曲線法"
                    ElseIf i1 = 2 Then
                        stmp = stmp & "     $ロウの方法"
                    ElseIf i1 = 3 Then
                        stmp = stmp & "     $セルの計算法"
                    ElseIf i1 = 4 Then
                        stmp = stmp & "     $大堀らの方法"
                    End If
                    F_WriteLine(Sr, stmp, Response)
                Next

                ' Eight fields on one line, as the reader expects.
                stmp = ValToStr(NORNELOR.Cal.Fre_sw_ktn, "0", 11) & ValToStr(NORNELOR.Cal.Cal_kgn, "0", 11) & ValToStr(NORNELOR.Cal.Alph, "0.00", 11) & ValToStr(NORNELOR.Cal.Cal_yt_Ork, "0", 11) & ValToStr(NORNELOR.Cal.BL_sw, "0", 11) & ValToStr(NORNELOR.Cal.Cal_hke_sw, "0", 11) & ValToStr(NORNELOR.Cal.row_mtsw, "0", 11) & ValToStr(NORNELOR.Cal.row_lh, "#0.0", 11) & "     $仮想ばり法　モーメントの計算範囲"
                F_WriteLine(Sr, stmp, Response)

                '   2004.03 add
                stmp = ValToStr(NORNELOR.Cal.Fre_Ks_Cal_sw, "0", 11) & "     $仮想ばり法　仮想海底面の設定"
                F_WriteLine(Sr, stmp, Response)

                stmp = ValToStr(NORNELOR.SFE.f_sw, "0", 11) & "     $フリーアースサポート法　根入れ　安全率"
                F_WriteLine(Sr, stmp, Response)

                ' Three groups of three lines, matching the reader's loop over the same index.
                For i = 0 To 2
                    stmp = ValToStr(NORNELOR.Cal.Fre_Ks_Level(i), "#0.000", 11) & "     $仮想ばり法　仮想海底面"
                    F_WriteLine(Sr, stmp, Response)
                    '   2004.03 add
                    stmp = ValToStr(NORNELOR.SFE.Free_Nir_K(i), "#0.000", 11) & "     $フリーアースサポート法　根入れ長係数"
                    F_WriteLine(Sr, stmp, Response)
                    '   2004.03 add
                    stmp = ValToStr(NORNELOR.SFE.Twam_Nir_K(i), "#0.000", 11) & "     $たわみ曲線法　根入れ長係数"
                    F_WriteLine(Sr, stmp, Response)
                Next

                stmp = ValToStr(NORNELOR.Cal.Tzi_sw_ktn, "0", 11) & ValToStr(NORNELOR.Cal.Tzi_DS_Cal_sw, "0", 11) & ValToStr(NORNELOR.Cal.Tzi_Ks_Cal_sw, "0", 11) & "     $タイ材・腹起こしの検討"
                F_WriteLine(Sr, stmp, Response)

                ' Six levels on one line: three Tzi_DS_level values, then three Tzi_Ks_level
                ' values.
                stmp = ValToStr(NORNELOR.Cal.Tzi_DS_level(0), "#0.000", 11) & ValToStr(NORNELOR.Cal.Tzi_DS_level(1), "#0.000", 11) & ValToStr(NORNELOR.Cal.Tzi_DS_level(2), "#0.000", 11) & ValToStr(NORNELOR.Cal.Tzi_Ks_level(0), "#0.000", 11) & ValToStr(NORNELOR.Cal.Tzi_Ks_level(1), "#0.000", 11) & ValToStr(NORNELOR.Cal.Tzi_Ks_level(2), "#0.000", 11) & "     $タイ材・腹起こしの検討　海底面・仮想海底面任意指定"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Cal.lnsw, "0", 11) & "     $根入れ深度の有効・無効"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Cal.mrm_nir, "#0.000", 11) & "     $根入れ長丸め単位"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Cal.dlen, "#0.000", 11) & "     $根入れ深度"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Cal.rwl_sw, "0", 11) & "     $震度の取り扱い－R.W.L."
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Cal.lwl_sw, "0", 11) & "     $震度の取り扱い－L.W.L."
                F_WriteLine(Sr, stmp, Response)

                '2003/11/7
                stmp = ValToStr(NORNELOR.Dos.jsn_ndt_sw, "0", 11) & ValToStr(NORNELOR.Dos.jsn_ndfusw, "0", 11) & "     $粘性土の取り扱い"
                F_WriteLine(Sr, stmp, Response)
                '   2004/3/2 保管応力度でフリーサポート計算用Kh計算ＳＷの取り込み

                stmp = ValToStr(NORNELOR.Cal.hokan_sw, "0", 11) & "     $粘性土－土圧の計算方法－L.W.L."
                F_WriteLine(Sr, stmp, Response)

                '2004/08/19 up start
                stmp = ValToStr(NORNELOR.Cal.mComp_SW_DL10, "0", 11) & "     $海底面～海底面-10mにある粘性土層の土圧強度と比較"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Cal.mComp_SW_10Dp, "0", 11) & "     $(海底面-10m以深)土層上限の土圧強度と比較"
                F_WriteLine(Sr, stmp, Response)
                '2004/08/19 up end

                stmp = ValToStr(NORNELOR.Cal.Sj.swS, "0", 11) & ValToStr(NORNELOR.Cal.Sj.sw_cal_s_Nrq, "0", 11) & "     $支持層"
                F_WriteLine(Sr, stmp, Response)

                ' Two lines of three Fsd values each.
                For i1 = 0 To 1

                    stmp = ""
                    For j1 = 0 To 2
                        stmp = stmp & ValToStr(NORNELOR.SFE.Fsd(i1, j1), "#0.000", 11)
                    Next
                    If i1 = 0 Then
                        stmp = stmp & "     $安全率－砂質土"
                    ElseIf i1 = 1 Then
                        stmp = stmp & "     $安全率－粘性土"
                    End If

                    F_WriteLine(Sr, stmp, Response)
                Next

                stmp = ValToStr(NORNELOR.Cal.Sj.Gnm(0), "#0.000", 11) & ValToStr(NORNELOR.Cal.Sj.Gnm(1), "#0.000", 11) & "     $単位体積重量"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Cal.Sj.Bta, "#0.00", 11) & "     $形状係数"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Cal.Sj.Fai, "#0.0", 11) & "     $内部摩擦角"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Cal.Sj.Nrs, "#0.000", 11) & "     $支持力係数Nr"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Cal.Sj.Nqs, "#0.000", 11) & "     $支持力係数Nq"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Cal.Sj.C0d, "#0.000", 11) & "     $粘着力"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Cal.Sj.Ckd, "#0.000", 11) & "     $粘着力勾配"
                F_WriteLine(Sr, stmp, Response)
                stmp = ValToStr(NORNELOR.Cal.Sj.Kjn, "#0.000", 11) & "     $粘着力基準高"
                F_WriteLine(Sr, stmp, Response)

                ' Four alph values on the line that OpenFileAs checks for end of file before the
                ' partial factors.
                stmp = ValToStr(NORNELOR.Gyk.alph(0), "#0.000", 11) & ValToStr(NORNELOR.Gyk.alph(1), "#0.000", 11) & ValToStr(NORNELOR.Gyk.alph(2), "#0.000", 11) & ValToStr(NORNELOR.Gyk.alph(3), "#0.000", 11)
                F_WriteLine(Sr, stmp, Response)

                ' The partial factors always follow in this stream, and the line counter keeps
                ' running through them.
                Call Write_BKS_Data(Sr, Response)

            End With

            End Using

            ' CDY.Copy(NORNELOR) runs only after the Using block has closed the file and every
            ' line was written.
            CDY.Copy(NORNELOR)

            ' Only sw = 0 clears the dirty flag. An error is shown and -1 is returned, so a file
            ' that was not written in full is not used.
            If sw = 0 Then FState.Dirty = 0

        Catch objException As Exception
            ' The message shows the file name together with the exception text.
            MsgBox(SaveFileName & "に書き込めません。" & vbCrLf & objException.Message, MsgBoxStyle.Critical, "書き込みエラー")
            Return -1
        End Try

        SaveFileAs = 0

    End Function

    ''' <summary>
    ''' Appends the partial factors: a header line, the d_Sh line, four rows for YNF, three rows
    ''' each for YNT, YOR, YOF, YOT, TOK and HOS, and two groups of three rows for SJD, 30 lines in
    ''' all. Each row holds GR, GS and mG at 11 characters each, followed by a label. Read_BKS_Data
    ''' reads the same 30 lines in the same order, so both must change together.
    ''' </summary>
    Public Function Write_BKS_Data(ByVal Sr As System.IO.StreamWriter, ByRef Cnt As Integer) As Object

        Try

            Dim stmp As String
            Dim flag, i, i1 As Integer
            Dim j1 As Integer
            Dim j2 As Integer
            Dim j3 As Integer
            Dim j4 As Integer

            stmp = "$部分係数"
            Call F_WriteLine(Sr, stmp, Cnt)

            stmp = ValToStr(NORNELOR.BKS.d_Sh, "#0", 11) & "     $矢板根入れ－フリーアースサポート法　支配土層"

            Call F_WriteLine(Sr, stmp, Cnt)
            ' YNF has four rows and every other group three. Read_BKS_Data likewise loops 0 To 3
            ' for YNF.
            For j2 = 0 To 3
                stmp = ValToStr(NORNELOR.BKS.YNF.GR(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.YNF.GS(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.YNF.mG(j2), "#0.00", 11)
                If j2 = 0 Then
                    stmp = stmp & "     $矢板根入れ－フリーアースサポート法　永続（砂質土）"
                ElseIf j2 = 1 Then
                    stmp = stmp & "     $矢板根入れ－フリーアースサポート法　永続（粘性土）"
                ElseIf j2 = 2 Then
                    stmp = stmp & "     $矢板根入れ－フリーアースサポート法　L1地震動"
                Else
                    stmp = stmp & "     $矢板根入れ－フリーアースサポート法　偶発状態"
                End If
                Call F_WriteLine(Sr, stmp, Cnt)
            Next
            For j2 = 0 To 2
                stmp = ValToStr(NORNELOR.BKS.YNT.GR(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.YNT.GS(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.YNT.mG(j2), "#0.00", 11)
                If j2 = 0 Then
                    stmp = stmp & "     $矢板根入れ－たわみ曲線法　永続状態"
                ElseIf j2 = 1 Then
                    stmp = stmp & "     $矢板根入れ－たわみ曲線法　L1地震動"
                Else
                    stmp = stmp & "     $矢板根入れ－たわみ曲線法　偶発状態"
                End If
                Call F_WriteLine(Sr, stmp, Cnt)
            Next
            For j2 = 0 To 2
                stmp = ValToStr(NORNELOR.BKS.YOR.GR(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.YOR.GS(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.YOR.mG(j2), "#0.00", 11)
                If j2 = 0 Then
                    stmp = stmp & "     $矢板壁応力－ラーメン式構造物としての検討　永続状態"
                ElseIf j2 = 1 Then
                    stmp = stmp & "     $矢板壁応力－ラーメン式構造物としての検討　L1地震動"
                Else
                    stmp = stmp & "     $矢板壁応力－ラーメン式構造物としての検討　偶発状態"
                End If
                Call F_WriteLine(Sr, stmp, Cnt)
            Next
            For j2 = 0 To 2
                stmp = ValToStr(NORNELOR.BKS.YOF.GR(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.YOF.GS(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.YOF.mG(j2), "#0.00", 11)
                If j2 = 0 Then
                    stmp = stmp & "     $矢板壁応力－フリーアースサポート法　永続状態"
                ElseIf j2 = 1 Then
                    stmp = stmp & "     $矢板壁応力－フリーアースサポート法　L1地震動"
                Else
                    stmp = stmp & "     $矢板壁応力－フリーアースサポート法　偶発状態"
                End If
                Call F_WriteLine(Sr, stmp, Cnt)
            Next
            For j2 = 0 To 2
                stmp = ValToStr(NORNELOR.BKS.YOT.GR(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.YOT.GS(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.YOT.mG(j2), "#0.00", 11)
                If j2 = 0 Then
                    stmp = stmp & "     $矢板壁応力－たわみ曲線法　永続状態"
                ElseIf j2 = 1 Then
                    stmp = stmp & "     $矢板壁応力－たわみ曲線法　L1地震動"
                Else
                    stmp = stmp & "     $矢板壁応力－たわみ曲線法　偶発状態"
                End If
                Call F_WriteLine(Sr, stmp, Cnt)
            Next
            For j2 = 0 To 2
                stmp = ValToStr(NORNELOR.BKS.TOK.GR(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.TOK.GS(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.TOK.mG(j2), "#0.00", 11)
                If j2 = 0 Then
                    stmp = stmp & "     $タイ材　永続状態"
                ElseIf j2 = 1 Then
                    stmp = stmp & "     $タイ材　L1地震動"
                Else
                    stmp = stmp & "     $タイ材　偶発状態"
                End If
                Call F_WriteLine(Sr, stmp, Cnt)
            Next
            For j2 = 0 To 2
                stmp = ValToStr(NORNELOR.BKS.HOS.GR(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.HOS.GS(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.HOS.mG(j2), "#0.00", 11)
                If j2 = 0 Then
                    stmp = stmp & "     $腹起し　永続状態"
                ElseIf j2 = 1 Then
                    stmp = stmp & "     $腹起し　L1地震動"
                Else
                    stmp = stmp & "     $腹起し　偶発状態"
                End If
                Call F_WriteLine(Sr, stmp, Cnt)
            Next
            ' SJD(0) and SJD(1) go out as six rows, and only the label suffix tells the two groups
            ' apart.
            For j1 = 0 To 1
                For j2 = 0 To 2
                    stmp = ValToStr(NORNELOR.BKS.SJD(j1).GR(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.SJD(j1).GS(j2), "#0.00", 11) & ValToStr(NORNELOR.BKS.SJD(j1).mG(j2), "#0.00", 11)
                    If j2 = 0 Then
                        stmp = stmp & "     $地盤支持力　永続状態"
                    ElseIf j2 = 1 Then
                        stmp = stmp & "     $地盤支持力　L1地震動"
                    Else
                        stmp = stmp & "     $地盤支持力　偶発状態"
                    End If

                    If j1 = 0 Then
                        stmp = stmp & "（砂質土）"
                    Else
                        stmp = stmp & "（粘性土）"
                    End If
                    Call F_WriteLine(Sr, stmp, Cnt)
                Next
            Next

        Catch objException As Exception
            ' Errors are passed on to the caller, SaveFileAs, whose own handler shows them.
            Throw objException
        End Try

        Write_BKS_Data = 0

    End Function

    ''' <summary>
    ''' Reads the 30 lines that Write_BKS_Data writes, starting at the current position of Sr. The
    ''' first ReadLine drops the header, the second holds d_Sh, and each later line gives GR, GS and
    ''' mG at columns 1, 12 and 23.
    ''' </summary>
    Public Function Read_BKS_Data(ByVal Sr As System.IO.StreamReader) As Object

        Try


            Dim stmp As String
            Dim flag, i, i1 As Integer
            Dim j1 As Integer
            Dim j2 As Integer
            Dim j3 As Integer
            Dim j4 As Integer

            stmp = Sr.ReadLine
            stmp = Sr.ReadLine
            NORNELOR.BKS.d_Sh = Val(Mid(stmp, 1, 11))
            For j2 = 0 To 3
                stmp = Sr.ReadLine
                NORNELOR.BKS.YNF.GR(j2) = Val(Mid(stmp, 1, 11))
                NORNELOR.BKS.YNF.GS(j2) = Val(Mid(stmp, 12, 11))
                NORNELOR.BKS.YNF.mG(j2) = Val(Mid(stmp, 23, 11))
            Next
            For j2 = 0 To 2
                stmp = Sr.ReadLine
                NORNELOR.BKS.YNT.GR(j2) = Val(Mid(stmp, 1, 11))
                NORNELOR.BKS.YNT.GS(j2) = Val(Mid(stmp, 12, 11))
                NORNELOR.BKS.YNT.mG(j2) = Val(Mid(stmp, 23, 11))
            Next
            For j2 = 0 To 2
                stmp = Sr.ReadLine
                NORNELOR.BKS.YOR.GR(j2) = Val(Mid(stmp, 1, 11))
                NORNELOR.BKS.YOR.GS(j2) = Val(Mid(stmp, 12, 11))
                NORNELOR.BKS.YOR.mG(j2) = Val(Mid(stmp, 23, 11))
            Next
            For j2 = 0 To 2
                stmp = Sr.ReadLine
                NORNELOR.BKS.YOF.GR(j2) = Val(Mid(stmp, 1, 11))
                NORNELOR.BKS.YOF.GS(j2) = Val(Mid(stmp, 12, 11))
                NORNELOR.BKS.YOF.mG(j2) = Val(Mid(stmp, 23, 11))
            Next
            For j2 = 0 To 2
                stmp = Sr.ReadLine
                NORNELOR.BKS.YOT.GR(j2) = Val(Mid(stmp, 1, 11))
                NORNELOR.BKS.YOT.GS(j2) = Val(Mid(stmp, 12, 11))
                NORNELOR.BKS.YOT.mG(j2) = Val(Mid(stmp, 23, 11))
            Next
            For j2 = 0 To 2
                stmp = Sr.ReadLine
                NORNELOR.BKS.TOK.GR(j2) = Val(Mid(stmp, 1, 11))
                NORNELOR.BKS.TOK.GS(j2) = Val(Mid(stmp, 12, 11))
                NORNELOR.BKS.TOK.mG(j2) = Val(Mid(stmp, 23, 11))
            Next
            For j2 = 0 To 2
                stmp = Sr.ReadLine
                NORNELOR.BKS.HOS.GR(j2) = Val(Mid(stmp, 1, 11))
                NORNELOR.BKS.HOS.GS(j2) = Val(Mid(stmp, 12, 11))
                NORNELOR.BKS.HOS.mG(j2) = Val(Mid(stmp, 23, 11))
            Next
            For j1 = 0 To 1
                For j2 = 0 To 2
                    stmp = Sr.ReadLine
                    NORNELOR.BKS.SJD(j1).GR(j2) = Val(Mid(stmp, 1, 11))
                    NORNELOR.BKS.SJD(j1).GS(j2) = Val(Mid(stmp, 12, 11))
                    NORNELOR.BKS.SJD(j1).mG(j2) = Val(Mid(stmp, 23, 11))
                Next
            Next
            ' Only the last of the 30 lines is tested. A stream that ended anywhere before it
            ' leaves stmp as Nothing here.
            If stmp Is Nothing Then Throw New EndOfStreamException()

        Catch objException As Exception
            ' Rethrown to the caller. OpenFileAs returns -1 for it; Open_BKS_Data swallows it.
            Throw objException
        End Try

        Read_BKS_Data = 0

    End Function

    Public Function Open_BKS_Data(ByVal OpenFileName As String) As Object

        ' The relative file name passed in is resolved against NORNELOR_PATH after this directory
        ' change. A missing file is ignored, and the BKS values stay as they were.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Try

            Using Sr As New System.IO.StreamReader(OpenFileName, System.Text.Encoding.GetEncoding("Shift-JIS"))

                With Sr
                    ' Read_BKS_Data expects this file to start with the header line, just as the
                    ' block inside a saved data file does.
                    Call Read_BKS_Data(Sr)

                End With

            End Using

        Catch objException As Exception
        End Try

        Open_BKS_Data = 0

    End Function

    ''' <summary>
    ''' Shows the save dialog for .dbz files and returns the chosen full path, or an empty string on
    ''' cancel. With AddExtension and DefaultExt set, a name typed without an extension comes back
    ''' with .dbz added, so Pier1 in C:\W\ returns C:\W\Pier1.dbz. OverwritePrompt is off because
    ''' File_SaveAs asks about existing files itself.
    ''' </summary>
    Public Function GetFileName(ByVal FileName As String) As Object

        Dim strFilter As String
        Dim strDefaultExt As String

        strFilter = "二重矢板式防波堤(*.dbz)|*.dbz"
        strDefaultExt = FrmMain.SaveFileDialog1.DefaultExt

        With FrmMain.SaveFileDialog1
            .AddExtension = True
            .FileName = FileName
            .Filter = strFilter
            .InitialDirectory = NORNELOR_FPath
            .OverwritePrompt = False
            .DefaultExt = ".dbz"
            strDefaultExt = FrmMain.SaveFileDialog1.DefaultExt

            If FrmMain.SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                GetFileName = FrmMain.SaveFileDialog1.FileName
            Else
                GetFileName = ""
            End If
        End With

    End Function

    ''' <summary>
    ''' Splits Moji at its last backslash: the folder keeps the trailing backslash and the name is
    ''' the rest. C:\W\Pier1.dbz gives C:\W\ and Pier1.dbz. A name with no backslash gives an empty
    ''' folder and the whole name, and an empty string gives two empty strings.
    ''' </summary>
    Public Sub GetFilePath(ByVal Moji As String, ByRef FPath As String, ByRef FName As String)
        Dim i As Integer

        If Len(Moji) <= 0 Then
            FPath = ""
            FName = ""
            Exit Sub
        End If

        i = Len(Moji)
        ' Scans from the end, so i stops at the last backslash, or at 0 when there is none. With i
        ' at 0, Mid(Moji, 1, 0) gives the empty folder and Mid(Moji, 1) the whole name.
        Do While i >= 1
            If Mid(Moji, i, 1) = "\" Then
                Exit Do
            End If
            i = i - 1
        Loop

        FPath = Mid(Moji, 1, i)
        FName = Mid(Moji, i + 1)

    End Sub

    '最近使用したファイル　メニューの更新
    Public Sub UpdateFileMenu(ByVal FileName As String)

        ' OnRecentFileList finds the slot to move from, WriteRecentFile moves the entries in the
        ' registry, and GetRecentFile rebuilds the menu. The order matters because the menu is
        ' refreshed only from what was stored.
        Dim nPos As Integer
        Call OnRecentFileList(FileName, nPos)
        Call WriteRecentFile(FileName, nPos)
        Call GetRecentFile()

    End Sub

    ''' <summary>
    ''' Returns -1, with nPos at the matching slot, when FileName already equals the text of one of
    ''' RecentFile(1) to RecentFile(4), compared exactly. Otherwise it returns 0 with nPos 4, so the
    ''' last entry is the one pushed out.
    ''' </summary>
    Public Function OnRecentFileList(ByVal FileName As String, ByRef nPos As Integer) As Integer

        Dim i As Integer

        'リストにあるか？
        For i = 1 To 4
            If RecentFile(i).Text = FileName Then
                OnRecentFileList = -1
                nPos = i
                Exit Function
            End If
        Next i

        OnRecentFileList = 0
        nPos = 4

    End Function
    'レジストリに書き込む
    Public Sub WriteRecentFile(ByVal FileName As String, ByVal nPos As Integer)

        ' Moves entries 1 to nPos-1 down one slot, working from the bottom up so none is
        ' overwritten before it is copied, then writes FileName into slot 1. With A, B, C, D and C
        ' opened again (nPos 3), the list becomes C, A, B, D. With a new name E (nPos 4), it
        ' becomes E, A, B, C, and D is dropped.
        Dim i As Integer
        Dim subkey As String
        Dim val As String

        For i = nPos - 1 To 1 Step -1
            subkey = "RecentFile" & i
            val = GetSetting(ThisApp, ThisKey, subkey, "")
            ' Empty slots are not copied, so the slot below an empty one keeps its old value.
            If val <> "" Then
                subkey = "RecentFile" & i + 1
                SaveSetting(ThisApp, ThisKey, subkey, val)
            End If
        Next i

        SaveSetting(ThisApp, ThisKey, "RecentFile1", FileName)

    End Sub
    '2002.8
    '↓追加
    Public Sub GetRecentFile()

        'レジストリから取得し、表示

        Dim i As Integer
        ' GetAllSettings returns a two-column array of name and value for the entries in the
        ' section. The values fill the menu from the top, in the order the array gives them.
        Dim valArr As Object
        Dim lb As Integer
        Dim ub As Integer

        'レジストリからMRUファイルのリストを取得
        valArr = GetAllSettings(ThisApp, ThisKey)

        'メニューを初期化
        For i = 0 To 3
            ' All four items are cleared and hidden first, so a shorter list leaves no old entries
            ' showing.
            RecentFile(i + 1).Text = ""
            RecentFile(i + 1).Visible = False
        Next
        ' Without a RecentFile1 value the menu stays empty. This also means UBound below runs only
        ' when the section holds at least that entry.
        If GetSetting(ThisApp, ThisKey, "RecentFile1") = vbNullString Then
            Exit Sub
        End If

        'レジストリの設定があればその数だけメニューを更新
        ub = UBound(valArr, 1)

        For i = 0 To ub
            ' Column 1 of each row holds the stored path, and row i goes to menu item i + 1.
            RecentFile(i + 1).Text = valArr(i, 1)
            RecentFile(i + 1).Visible = True
        Next i

    End Sub

    ''' <summary>
    ''' Writes the file-name data before the time stamp. Both files go to NORNELOR_PATH.
    ''' </summary>
    Public Sub Save_TIME_AND_CAL_DATA()
        Call Save_CAL_DATA()
        Call Save_CAL_TIME()
    End Sub

    ''' <summary>
    ''' Both files are written with relative names, so the directory change to NORNELOR_PATH comes first.
    ''' Errors are swallowed.
    ''' </summary>
    Public Sub Save_CAL_TIME()

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Try

            Using Sr As New System.IO.StreamWriter("CAL_TM_DAT", False, System.Text.Encoding.GetEncoding("Shift-JIS"))

                With Sr
                    ' CAL_TM_DAT gets the date as yy/MM/dd and the time as hh:mm:ss. hh is the
                    ' 12-hour hour, so 14:05:09 is written as 02:05:09.
                    .WriteLine(Format(Now, "yy/MM/dd"))
                    .WriteLine(Format(Now, "hh:mm:ss"))
                End With

            End Using

        Catch objException As Exception
        End Try

    End Sub
    Public Sub Save_CAL_DATA()


        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Try

            Using Sr As New System.IO.StreamWriter("CAL_FL_DAT", False, System.Text.Encoding.GetEncoding("Shift-JIS"))

                With Sr
                    ' Writes the title without its four-character extension, then the folder:
                    ' Pier1.dbz in C:\W\ gives Pier1 and C:\W\. Errors are swallowed, including
                    ' the one raised for a title shorter than four characters.
                    .WriteLine(Left(NORNELOR_FTITL, Len(NORNELOR_FTITL) - 4))
                    .WriteLine(NORNELOR_FPath)
                End With

            End Using

        Catch objException As Exception
        End Try


    End Sub
    Public Sub Open_Cal_Flg()

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Try

            Using Sr As New System.IO.StreamReader("Cal_Flg", System.Text.Encoding.GetEncoding("Shift-JIS"))

                With Sr
                    ' Cal_Flg takes the numeric value of the first line of the file Cal_Flg in
                    ' NORNELOR_PATH. If the file cannot be read, Cal_Flg keeps its previous value.
                    Cal_Flg = Val(.ReadLine)
                End With

            End Using

        Catch objException As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Overwrites check.txt in NORNELOR_PATH with the two given strings. Errors are swallowed.
    ''' </summary>
    Public Sub Save_Data_TEST(ByVal mj1 As String, ByVal mj2 As String)

        Dim LoadFileName As String
        ' The path is absolute, so no directory change is needed.
        LoadFileName = NORNELOR_PATH & "\check.txt"

        Try

            Using Sr As New System.IO.StreamWriter(LoadFileName, False, System.Text.Encoding.GetEncoding("Shift-JIS"))

                With Sr
                    .WriteLine(mj1)
                    .WriteLine(mj2)
                End With

            End Using

        Catch objException As Exception
        End Try

    End Sub

    ''' <summary>
    ''' If NORNELOR_SW cannot be read, DSP_mkk_snd_sw falls back to 0.
    ''' </summary>
    Public Sub Open_NORNELOR_SW()

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Try

            Using Sr As New System.IO.StreamReader("NORNELOR_SW", System.Text.Encoding.GetEncoding("Shift-JIS"))

                With Sr
                    ' Val of the first line is stored. Only an exception leads to the fallback
                    ' below.
                    DSP_mkk_snd_sw = Val(.ReadLine)
                End With

            End Using

        Catch objException As Exception
            DSP_mkk_snd_sw = 0
        End Try

    End Sub

End Module
