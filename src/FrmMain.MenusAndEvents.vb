Imports BRARENIX.FILE_IO
Imports BRARENIX.FILE_O_Calinfo
Imports BRARENIX.FILE_IO_RSLT

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles all twelve input menu items. Each item checks the ToolBt entry whose index is taken
    ''' from its own name, so a new item needs a matching ToolBt index and a Handles entry.
    ''' </summary>
    Private Sub MenuItem_Input_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles _
           MenuItem_Input000.Click, _
           MenuItem_Input001.Click, _
           MenuItem_Input002.Click, _
           MenuItem_Input003.Click, _
           MenuItem_Input004.Click, _
           MenuItem_Input005.Click, _
           MenuItem_Input006.Click, _
           MenuItem_Input007.Click, _
           MenuItem_Input008.Click, _
           MenuItem_Input009.Click, _
           MenuItem_Input010.Click, _
           MenuItem_Input011.Click

        Dim Idx As Integer

        ' Mid from position 16 takes the last two digits of the name. For MenuItem_Input011 it
        ' yields "11", so Idx is 11; for MenuItem_Input005 it yields "05", which Val turns into 5.
        Idx = Val(Mid(sender.name, 16))

        ToolBt(Idx).Checked = True

    End Sub

    ''' <summary>
    ''' Runs a full calculation for both the toolbar button and the menu item. The steps must keep
    ''' this order: Chk_Protect_Attest, load and validate the input, clear old outputs, save and
    ''' copy the data files, run the external programs, then show the results.
    ''' </summary>
    Private Sub MenuItem_RunCal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
                ToolStripButton4.Click, _
                MenuItem_RunCal.Click

        ' The external programs and output files below are named without a folder, so the working
        ' drive and directory are set to NORNELOR_PATH first.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Chk_Protect_Attest()

        ' A negative SP_MODE left by Chk_Protect_Attest ends the run before anything is deleted or
        ' saved.
        If SP_MODE < 0 Then
            Exit Sub

        End If

        '-----------------------------------
        'テキストボックスからデータ取り込み
        '-----------------------------------
        ChkNornelorData()

        ' Result 1 shows the error form and stops the run; result 2 shows it and the run goes on.
        ' When the first call does not return 1, Chk_Data runs a second time for the ElseIf test.
        If Chk_Err_Data.Chk_Data() = 1 Then

            frmError.ShowDialog()
            Exit Sub

        ElseIf Chk_Err_Data.Chk_Data() = 2 Then

            frmError.ShowDialog()

        End If

        ' Results from an earlier run are removed, so rslt_data.csv and the other outputs read
        ' later can only come from this run. Kill raises an error when no file matches, which is
        ' why each pattern is checked with Dir first.
        If Dir("*.csv") <> "" Then
            Kill("*.csv")
        End If
        If Dir("*.pfm") <> "" Then
            Kill("*.pfm")
        End If
        If Dir("*.pdt") <> "" Then
            Kill("*.pdt")
        End If
        If Dir("*.pzk") <> "" Then
            Kill("*.pzk")
        End If

        ' A SaveCheck result of 2 ends the run. frmMain_FormClosing treats the same value as
        ' cancelling the close.
        If CInt(SaveCheck()) = 2 Then Exit Sub

        '-------------
        'データを保存
        '-------------
        Save_TIME_AND_CAL_DATA()

        '--------------
        'データをコピー
        '--------------
        If SaveFileAs("DYB_WIN.CAL", 1) <> 0 Then Exit Sub
        '------------------------------
        'パスワードファイルをコピー
        '------------------------------
        Save_Add_KoYit_Data("DYB_WIN.NKY")
        '------------
        '補剛材
        '------------
        Save_Add_Hroks_Data("DYB_WIN.HOS")

        '-----------------------
        'FREEのフォルダ・ファイル動作
        '-----------------------
        Save_MF_POS(Me, NORNELOR_PATH)

        ' The checks after ShowDialog rely on Cal_Flg, which Open_Cal_Flg sets inside
        ' ProgressDialog_DoWork after Cal_DYB.exe finishes.
        Dim Dlg As New ProgressDialog("二重矢板式防波堤", New System.ComponentModel.DoWorkEventHandler(AddressOf ProgressDialog_DoWork), 100)
        Dlg.ShowDialog(Me)
        Dlg.Dispose()

        ' rslt_data.csv is loaded only when Cal_Flg is 0, and frmRslt opens only when
        ' OpenFile_Rslt returns 0.
        If Cal_Flg = 0 Then

            If OpenFile_Rslt("rslt_data.csv") = 0 Then
                frmRslt.ShowDialog()
            End If

        End If

    End Sub

    Private Sub ProgressDialog_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        '**************************************************************
        '*機能：バックグラウンドで実行される処理です。
        '*引数：Sender：        イベントを発生させたオブジェクト
        '　　　：e：           イベントデータを格納しているオブジェクト
        '**************************************************************
        Dim bw As System.ComponentModel.BackgroundWorker = _
            DirectCast(sender, System.ComponentModel.BackgroundWorker)

        Dim pr As Process

        ' Progress is reported as 0 and then 100 around each external program, with the status
        ' text naming the stage. WaitForExit blocks this worker thread, not the form.
        bw.ReportProgress(0, "計算中")
        pr = Process.Start("Cal_DYB.exe")
        pr.WaitForExit()
        pr.Dispose()

        bw.ReportProgress(100, "計算中")

        ' Prn_DYB.exe runs only when Cal_Flg is 0 after the calculation; otherwise the work ends
        ' after the first stage.
        Open_Cal_Flg()
        If Cal_Flg = 0 Then

            System.Threading.Thread.Sleep(1000)
            bw.ReportProgress(0, "帳票作成中")

            pr = Process.Start("Prn_DYB.exe")
            pr.WaitForExit()
            pr.Dispose()

            bw.ReportProgress(100, "帳票作成中")
            System.Threading.Thread.Sleep(1000)

        End If

    End Sub

    Private Sub MenuItem_RunDsp_Click(sender As Object, e As EventArgs) Handles MenuItem_RunDsp.Click

        ' Shows the results of the last run without calculating again, and only when OpenFile_Rslt
        ' returns 0.
        If OpenFile_Rslt("rslt_data.csv") = 0 Then

            frmRslt.ShowDialog()

        End If


    End Sub

    Private Sub Label558_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Label592_Click(sender As Object, e As EventArgs) Handles Label592.Click
    End Sub

    '2018.09.11　Add
    Private Sub frmMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' No save prompt appears when AUTO_SW is set or when SP_MODE is -1. MenuItem_Update_Click
        ' sets AUTO_SW before it calls Application.Exit.
        If AUTO_SW = False Then
            If Not SP_MODE = -1 Then
                ChkNornelorData()
                Dim rslt As Integer = SaveCheck()
                ' A SaveCheck result of 2 keeps the form open; any other result lets it close.
                If rslt = 2 Then
                    '2019.12.03 End -> Cancel に変更
                    e.Cancel = True
                Else
                    e.Cancel = False
                End If

            End If
        End If

    End Sub

    Private Sub Tool_Bt00_Click(sender As Object, e As EventArgs) Handles Tool_Bt00.Click
    End Sub

    Private Sub frmMain_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The flag toggled in MenuItem_NewVer_Click is stored only here, when the form closes.
        SaveSetting("W2Y_BX", "Settings", "VerCheckFlag", CStr(g_VerCheckFlag))

        GetRecentFile()

        ' NetKey.DAT below is named without a folder, so it is looked for in NORNELOR_PATH.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Dim LimitF As Boolean
        Dim Rest As Long
        Dim str As String = ""

        '-----------------
        'ネットキー処理
        '-----------------
        If NetMode = 1 Then
            'ローカル
            SP_MODE = funLogout()

        ElseIf NetMode = 2 Or NetMode = 99 Then
            'ネット
            If SP_MODE > 0 Then

                ' For NetMode 2, the result of logout replaces SP_MODE. If lock then succeeds, hms
                ' fills LimitF and Rest, and when LimitF is True and Rest is under 600
                ' NetKey_Create("0") is called. If lock fails, NetKey.DAT is deleted only when
                ' logout returned 1.
                If NetMode = 2 Then
                    SP_MODE = g_WebLicense.logout(222, "WDYBX", Srial_No, g_UserID, g_UserPass, g_UserName)

                    If g_WebLicense.lock(222, "WDYBX", Srial_No, g_UserID, g_UserPass, g_UserName) = True Then

                        LimitF = g_WebLicense.hms(222, "WDYBX", Srial_No, g_UserID, g_UserPass, g_UserName, Rest, str, g_ModeFlag)

                        If LimitF = True And Rest < 600 Then
                            NetKey_Create("0")
                        End If

                    Else
                        If SP_MODE = 1 And Dir("NetKey.DAT") <> "" Then
                            Kill("NetKey.DAT")
                        End If

                    End If

                Else
                    ' NetMode 99 writes the key through NetKey_Limit and makes no g_WebLicense
                    ' calls.
                    NetKey_Create(NetKey_Limit(LimitF))

                End If


            End If

        End If

        ' In modes 0 and 1 an existing NetKey.DAT is deleted on close; modes 2 and 99 are handled
        ' in the branch above.
        If NetMode = 0 And Dir("NetKey.DAT") <> "" Then
            Kill("NetKey.DAT")
        End If
        '2018.07.12 エラー修正 Mode番号とキーは直に関係しないため、
        '     Mode(2)->Mode(0)
        If NetMode = 1 And Dir("NetKey.DAT") <> "" Then
            Kill("NetKey.DAT")
        End If

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Column 0 values that Char_Length measures above 8 are cut with LeftB to 8 and written back
    ''' to the cell.
    ''' </summary>
    Private Sub GridofJoken_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles GridofJoken.CellEndEdit

        Dim GD As AEC_GRID
        Dim ValTemp As String
        Dim Ircd As Integer
        Dim Icol As Integer

        GD = DirectCast(sender, AEC_GRID)
        Ircd = e.RowIndex
        Icol = e.ColumnIndex

        'データ列の場合
        If Ircd >= 0 And Icol = 0 Then
            ValTemp = GD.Rows(Ircd).Cells(Icol).Value
            If ValTemp <> "" Then
                If Char_Length(ValTemp) > 8 Then
                    ValTemp = LeftB(ValTemp, 8)
                    GD.Rows(Ircd).Cells(Icol).Value = ValTemp
                End If
            End If
        End If

    End Sub

    Private Sub MenuItem_HelpV_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles MenuItem_HelpV.Click

        frmAbout.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the manual PDF from NORNELOR_PATH with its associated application, using show command
    ''' 5. ShellExecute returns a value above 32 on success, and a result of 31 or less is reported
    ''' as no associated application.
    ''' </summary>
    Private Sub MenuItem_HelpM_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles _
        ToolStripButton6.Click, MenuItem_HelpM.Click

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Dim PdfFile As String = "操作説明.pdf"
        Dim rslt As Integer

        rslt = ShellExecute(GetDesktopWindow(), "open", PdfFile, Nothing, Nothing, 5)
        If rslt <= 31 Then
            AS_MSG("pdfファイルに関連づけられたアプリケーションが見つかりません", vbExclamation, "メッセージ", Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Same handling as MenuItem_HelpM_Click, for the product overview PDF.
    ''' </summary>
    Private Sub MenuItem_HelpN_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles MenuItem_HelpN.Click

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Dim PdfFile As String = "商品概説.pdf"
        Dim rslt As Integer

        rslt = ShellExecute(GetDesktopWindow(), "open", PdfFile, Nothing, Nothing, 5)
        If rslt <= 31 Then
            AS_MSG("pdfファイルに関連づけられたアプリケーションが見つかりません", vbExclamation, "メッセージ", Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Opens the path found on the seventh line of AutoVerUp.inf; the six earlier LineInput calls
    ''' skip lines one to six. A file with fewer than seven lines makes LineInput raise an
    ''' end-of-file error.
    ''' </summary>
    Private Sub MenuItem_RevRec_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles MenuItem_RevRec.Click

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Dim FilePn As String
        FileOpen(1, "AutoVerUp.inf", OpenMode.Input)
        LineInput(1)
        LineInput(1)
        LineInput(1)
        LineInput(1)
        LineInput(1)
        LineInput(1)
        FilePn = LineInput(1)
        FileClose(1)

        Call ShellExecute(GetDesktopWindow(), _
            "open", FilePn, Nothing, Nothing, 5)

    End Sub

    Private Sub MenuItem_Update_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles MenuItem_Update.Click

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        ' Unsaved input is offered for saving before the updater runs, because exit code 3 ends
        ' the program at once. The SaveCheck result does not stop the update.
        If SP_MODE <> -1 Then

            ChkNornelorData()
            SaveCheck()

        End If

        Dim pr As Process

        pr = Process.Start("AutoVerUp.exe")
        pr.WaitForExit()

        ' Exit code 0 and any unlisted code only release the process, and 259 does nothing. Exit
        ' code 3 sets AUTO_SW so frmMain_FormClosing skips its prompt, then Application.Exit and
        ' End stop the program.
        If pr.ExitCode = 0 Then
            pr.Close()
            pr.Dispose()

        Else
            If pr.ExitCode = 259 Then

            ElseIf pr.ExitCode = 3 Then
                pr.Close()
                pr.Dispose()
                AUTO_SW = True
                Application.Exit()
                End

            Else
                pr.Close()
                pr.Dispose()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Toggles the flag and mirrors it on the menu check mark; frmMain_FormClosed stores it.
    ''' </summary>
    Private Sub MenuItem_NewVer_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles MenuItem_NewVer.Click

        If g_VerCheckFlag Then
            g_VerCheckFlag = False
        Else
            g_VerCheckFlag = True
        End If
        MenuItem_NewVer.Checked = g_VerCheckFlag

    End Sub

    ''' <summary>
    ''' The handler fires for the option losing its check as well as the one gaining it, so it can
    ''' run twice per change. Each run depends only on which option is checked now.
    ''' </summary>
    Private Sub Opt_gmTwo_dct_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles _
                                             Opt_gm0000.CheckedChanged, _
                                             Opt_gm0001.CheckedChanged, _
                                             Opt_gm0006.CheckedChanged, _
                                             Opt_gm0007.CheckedChanged

        ' Opt_gm0000 hides all five labels and uses grid mode 2. Opt_gm0006 shows Lbl_gm0013 where
        ' Lbl_gm0012 sits, with Lbl_gm0020 directly below and overlapping by one pixel, and uses
        ' mode 0. Any other state shows Lbl_gm0012, Lbl_gm0018 and Lbl_gm0019 with mode 1.
        If Opt_gm0000.Checked = True Then
            Lbl_gm0012.Visible = False
            Lbl_gm0018.Visible = False
            Lbl_gm0019.Visible = False

            Lbl_gm0013.Visible = False
            Lbl_gm0020.Visible = False

            Set_Grid_Joken_Visible(GridofJoken, 2)

        ElseIf Opt_gm0006.Checked = True Then

            Lbl_gm0012.Visible = False
            Lbl_gm0018.Visible = False
            Lbl_gm0019.Visible = False

            Lbl_gm0013.Visible = True
            ' Lbl_gm0012 is hidden, but its position still anchors this layout.
            Lbl_gm0013.Left = Lbl_gm0012.Left
            Lbl_gm0013.Top = Lbl_gm0012.Top

            Lbl_gm0020.Visible = True
            Lbl_gm0020.Left = Lbl_gm0013.Left
            Lbl_gm0020.Top = Lbl_gm0013.Top + Lbl_gm0013.Height - 1

            Set_Grid_Joken_Visible(GridofJoken, 0)

        Else

            Lbl_gm0012.Visible = True
            Lbl_gm0018.Visible = True
            Lbl_gm0019.Visible = True

            Lbl_gm0013.Visible = False
            Lbl_gm0020.Visible = False

            Set_Grid_Joken_Visible(GridofJoken, 1)

        End If

    End Sub

    ''' <summary>
    ''' Limits column 0 to 16 by Char_Length, as GridofJoken_CellEndEdit does with 8. Idx comes from
    ''' name positions 11 and 12: a name ending in 03 gives 3, and that grid gets
    ''' Set_GridofCellEditColor(1, 6) after an edit, while 00 gives 0 and skips it.
    ''' </summary>
    Private Sub GridofGryk_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)

        Dim GD As AEC_GRID
        Dim ValTemp As String
        Dim Ircd As Integer
        Dim Icol As Integer
        Dim Idx As Integer

        GD = DirectCast(sender, AEC_GRID)
        Ircd = e.RowIndex

        Icol = e.ColumnIndex

        Idx = Val(Mid(GD.Name, 11, 2))

        'データ列の場合
        If Ircd >= 0 And Icol = 0 Then
            ValTemp = GD.Rows(Ircd).Cells(Icol).Value
            If ValTemp <> "" Then
                If Char_Length(ValTemp) > 16 Then
                    ValTemp = LeftB(ValTemp, 16)
                    GD.Rows(Ircd).Cells(Icol).Value = ValTemp
                End If
            End If

            If Idx Then
                GD.Set_GridofCellEditColor(1, 6)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Tool_Bt05 and MenuItem_Input005 are enabled only when at least one ImgValue cell in rows 0
    ''' to 3 and columns 3 to 8 is True; when none is True, both are disabled.
    ''' </summary>
    Private Sub Enabled_Tab_Cntrl(ByVal Grid As AEC_GRID)

        Dim MojiCount As Integer = 0
        Dim BtnCount(2) As Integer

        For i = 0 To 2
            BtnCount(i) = 0
        Next

        For I=0 to 3
            For j=0 to 5
                ' Adding 3 to j maps j 0 to 5 onto grid columns 3 to 8, and BtnCount groups those
                ' columns in pairs: 3 and 4, 5 and 6, 7 and 8.
                If Grid.ImgValue(I, j+3) = True Then
                    MojiCount = MojiCount + 1
                    Select Case j
                        Case 0, 1
                            BtnCount(0) += 1
                        Case 2, 3
                            BtnCount(1) += 1
                        Case 4, 5
                            BtnCount(2) += 1
                    End Select
                End If
            Next
        Next

        If MojiCount = 0 Then
            Tool_Bt05.Enabled = False
            MenuItem_Input005.Enabled = False
        Else
            Tool_Bt05.Enabled = True
            Me.MenuItem_Input005.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The enable state is recomputed on each cell click.
    ''' </summary>
    Private Sub GridofJoken_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles GridofJoken.CellClick

        Dim Grid As AEC_GRID
        Grid = DirectCast(sender, AEC_GRID)

        Enabled_Tab_Cntrl(Grid)

    End Sub

    Private Sub frmMain_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
    End Sub

    ''' <summary>
    ''' Entering a check list shows message type 3 for its group in the status bar; lists A, B, C, D
    ''' and H use groups 0 to 4.
    ''' </summary>
    Private Sub ChkLst_gm02A_Enter(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim MsgTyp As Integer
        Dim Grp As Integer

        MsgTyp = 3
        Grp = 0

        ToolStripStatusLabel1.Text = Disp_Msg(MsgTyp, Set_Type_Number(sender), Grp)

    End Sub

    Private Sub ChkLst_gm02B_Enter(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim MsgTyp As Integer
        Dim Grp As Integer

        MsgTyp = 3
        Grp = 1

        ToolStripStatusLabel1.Text = Disp_Msg(MsgTyp, Set_Type_Number(sender), Grp)

    End Sub

    ''' <summary>
    ''' Bt_Help0002 gives Idx1 = Val("00") = 0 from positions 8 and 9, and Idx2 = Val("2") = 2 from
    ''' position 11, so HlpNm(0, 2) is passed to HlpEXE.
    ''' </summary>
    Private Sub Bt_Help_Click(sender As System.Object, e As EventArgs) Handles _
                  Bt_Help0000.Click, _
                  Bt_Help0001.Click, _
                  Bt_Help0002.Click, _
                  Bt_Help0003.Click

        Dim GD As Button
        Dim Idx1 As Integer
        Dim Idx2 As Integer

        GD = DirectCast(sender, Button)
        Idx1 = Val(Mid(GD.Name, 8, 2))
        Idx2 = Val(Mid(GD.Name, 11, 1))

        System.Diagnostics.Process.Start(HlpEXE, HlpNm(Idx1, Idx2))

    End Sub

    Private Sub ChkLst_gm02C_Enter(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim MsgTyp As Integer
        Dim Grp As Integer

        MsgTyp = 3
        Grp = 2

        ToolStripStatusLabel1.Text = Disp_Msg(MsgTyp, Set_Type_Number(sender), Grp)

    End Sub

    ''' <summary>
    ''' Uri.EscapeDataString keeps characters such as &amp; and space inside the values, so
    ''' "pa&amp;ss 1" becomes "pa%26ss%201". If either value is empty, the query is dropped and the
    ''' plain page opens.
    ''' </summary>
    Private Sub MenuItem_User_Page_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles MenuItem_User_Page.Click

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Dim UserID As String = g_UserID
        Dim UserPass As String = g_UserPass

        Dim Imp As String
        Dim Url As String

        Imp = "?imp_Login_ID=" + Uri.EscapeDataString(UserID) + "&imp_PassWord=" + Uri.EscapeDataString(UserPass) + "&auto"

        If UserID = "" Or UserPass = "" Then
            Imp = ""
        End If

        Url = "https://license.softvendor.example/user/login.jsp" + Imp

        ShellExecute(GetDesktopWindow(), _
                    "open", Url, Nothing, Nothing, 5)

    End Sub


    Private Sub ChkLst_gm02D_Enter(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim MsgTyp As Integer
        Dim Grp As Integer

        MsgTyp = 3
        Grp = 3

        ToolStripStatusLabel1.Text = Disp_Msg(MsgTyp, Set_Type_Number(sender), Grp)

    End Sub

    Private Sub ChkLst_gm02H_Enter(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim MsgTyp As Integer
        Dim Grp As Integer

        MsgTyp = 3
        Grp = 4

        ToolStripStatusLabel1.Text = Disp_Msg(MsgTyp, Set_Type_Number(sender), Grp)

    End Sub

    ''' <summary>
    ''' For a button named Btn_gm08_3, the 8th character "8" becomes the message type and the 10th,
    ''' "3", the group.
    ''' </summary>
    Private Sub Btn_gm08_Enter(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim GD As Button
        Dim Idx As Integer
        Dim Grp As Integer

        GD = DirectCast(sender, Button)
        Idx = Val(Mid(GD.Name, 8, 1))
        Grp = Val(Mid(GD.Name, 10, 1))

        ToolStripStatusLabel1.Text = Disp_Msg(Idx, Set_Type_Number(sender), Grp)

    End Sub

    Private Sub MenuItem_FAQ_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles MenuItem_FAQ.Click

        Dim Url As String
        Url = "https://www.softvendor.example/public/k26/faq.htm"
        ShellExecute(GetDesktopWindow(), _
                    "open", Url, Nothing, Nothing, 5)

    End Sub

    Private Sub Tool_Bt07_Click(sender As Object, e As EventArgs) Handles Tool_Bt07.Click
    End Sub

    'Formリサイズ時
    Private Sub FrmMain_Resize(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Resize

        ' Nothing is enforced or redrawn while the window is minimized. Otherwise the form is held
        ' at no less than 960 by 720, and when File_Moshiki_Flg is set the drawing on FrmM_MskDat
        ' is redrawn.
        If Me.WindowState = FormWindowState.Minimized Then Exit Sub

        If Me.Height < 720 Then
            Me.Height = 720
        End If

        If Me.Width < 960 Then
            Me.Width = 960
        End If

        If File_Moshiki_Flg Then
            Call Draw_Moshiki(FrmM_MskDat.Pic_bm, FrmM_MskDat.Pic_gm, 1, 1)
            Call FrmM_MskDat.Set_Mk_NORNELOR_Dsp()
            FrmM_MskDat.Pic_gm.Refresh()
        End If

    End Sub

    Private Sub Pic_gm0700_Resize(ByVal sender As System.Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' components is released only on an explicit dispose, and Finally makes sure the base class is
    ''' disposed even if that call throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
