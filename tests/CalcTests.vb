''' <summary>
''' 計算 › 実行、計算 › 結果表示、帳票印刷、最新バージョンの確認。
''' ライセンス確認は常に拒否するので、計算と帳票印刷は確認より後の手順 (FrmMain.MenusAndEvents.vb MenuItem_RunCal_Click、
''' FrmMain.InputAndFileMenu.vb MenuItem_Print_Click) をプログラムと同じ順に行う。外部プログラムはスタンドイン。
''' </summary>
Public Class CalcTests

    ' 計算できる入力。各タブの値は文書データに入れ、基本条件は新規メニューの後と同じくタブを表示し直して画面で入力する。
    ' cases は (潮位, 列) の組で、検討条件の表のセルをクリックして選ぶ
    Private Shared Sub Make_Doc(ByVal f As FrmMain, ByVal ParamArray cases() As Integer)
        ' Make_Doc fills NORNELOR with computable values and enters the basic conditions on
        ' FrmMain. Run_Cal then returns -1 for an input error or else Cal_Flg. Results are read
        ' back through OpenFile_Rslt into Rst and shown by the frmRslt default instance. The tests
        ' share NORNELOR, Rst, Cal_Flg and the files of the current folder, so Run_Cal deletes
        ' every *.csv and *.pdt before computing.
        With NORNELOR
            .khn.gnm_w = 10.1
            .Cal.Cal_sw(0, 1) = 1 : .Cal.snd = 0.15
            .Cal.Sj.Gnm(0) = 10 : .Cal.Sj.Gnm(1) = 10 : .Cal.Sj.Bta = 0.5 : .Cal.Sj.Fai = 30 : .Cal.Sj.Nrs = 15 : .Cal.Sj.Nqs = 20
            .jbk.np = 4 : .jbk.gm(0) = 24.5 : .jbk.gm(1) = 22.5
            .Kzi.sgm(0) = 180 : .Kzi.sgm(1) = 270
            .Tai.tdist = 2 : .Tai.Tz(0).sw(3) = 1 : .Tai.Hrs.sw(1) = 1        'タイロッド φ32、腹起こし材 No.1
            .Tai.sgmT(0) = 600 : .Tai.sgmT(1) = 300 : .Tai.sgmH(0) = 140 : .Tai.sgmH(1) = 210
            .Dos.SdhKaku(0) = 30 : .Dos.SdhKaku(1) = 30
            For am As Integer = 0 To 2
                .Dos.Ds(am).count = 1 : .Dos.Ds(am).lv(0) = If(am = 1, 2, -10)
                .Dos.Ds(am).sgnm(0) = 18 : .Dos.Ds(am).hgnm(0) = 20 : .Dos.Ds(am).mfai(0) = 30 : .Dos.Ds(am).Nt(0) = 10
            Next
            .Njk.swa = 1 : .Njk.hd(0) = 3 : .Njk.tt(0) = 8 : .Njk.hb(0) = -10
        End With
        ' Setting Checked to False first guarantees a real change to True, so the basic-condition
        ' tab is shown again from NORNELOR even if it was already open.
        f.ToolBL(0) = False : f.Tool_Bt00.Checked = False : f.Tool_Bt00.Checked = True
        f.Txt_gm0001.Text = "3.000" : f.Txt_gm0002.Text = "1.500" : f.Txt_gm0003.Text = "2.000"
        f.Txt_gm0004.Text = "-10.000" : f.Txt_gm0005.Text = "12.000" : f.Txt_gm0006.Text = "-22.000"
        Dim g = f.GridofJoken
        g(0, 0).Value = "H.W.L" : g(1, 0).Value = "1.800"
        g(0, 1).Value = "L.W.L" : g(1, 1).Value = "0.000"
        ' OnCellClick is protected, so it is called by reflection; it raises CellClick as a real
        ' click would, which AEC_GRID needs to toggle the image cell.
        Dim click = GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Arguments are read in (tide row, case column) pairs, so an odd count throws on cases(k +
        ' 1); no arguments selects no case.
        For k As Integer = 0 To cases.Length - 1 Step 2
            ' Column is the case number plus 3: Make_Doc(f, 0, 0, 1, 2) clicks column 3 of row 0
            ' and column 5 of row 1.
            click.Invoke(g, {New DataGridViewCellEventArgs(cases(k + 1) + 3, cases(k))})
        Next
    End Sub

    ' MenuItem_RunCal_Click のライセンス確認より後 (保存確認は除く)。入力エラーは -1、それ以外は Cal_Flg
    Private Shared Function Run_Cal(ByVal f As FrmMain) As Integer
        f.ChkNornelorData()
        ' Chk_Data returns 1 on bad input and leaves the message in ErMsgTitl and ErMsgMoji; -1
        ' keeps this apart from the Cal_Flg values 0 and 1.
        If Chk_Err_Data.Chk_Data() = 1 Then Return -1
        ' Kill throws when no file matches, hence the Dir guard; clearing old results means a
        ' missing rslt_data.csv later proves this run wrote none.
        If Dir("*.csv") <> "" Then Kill("*.csv")
        If Dir("*.pdt") <> "" Then Kill("*.pdt")
        Save_TIME_AND_CAL_DATA()
        SaveFileAs("DYB_WIN.CAL", 1)
        Save_Add_KoYit_Data("DYB_WIN.NKY")
        Save_Add_Hroks_Data("DYB_WIN.HOS")
        Save_MF_POS(f, NORNELOR_PATH)
        ' CreateDelegate binds ProgressDialog_DoWork on f by name, and ShowDialog blocks until
        ' that work, which starts the calculation and report programs, has finished.
        Dim Dlg As New ProgressDialog("二重矢板式防波堤", [Delegate].CreateDelegate(GetType(ComponentModel.DoWorkEventHandler), f, "ProgressDialog_DoWork"), 100)
        Dlg.ShowDialog(f)
        Dlg.Dispose()
        Return Cal_Flg
    End Function

    <Fact>
    Public Sub Calc_TwoCases_ResultScreen_FollowsInput()
        Dim f = Main_Form()
        Make_Doc(f, 0, 0, 1, 2)                     'H.W.L 波の山、L.W.L 地震時港外側
        Dim inp() As String = {"DYB_WIN.CAL", "DYB_WIN.NKY", "DYB_WIN.HOS", "CAL_FL_DAT", "CAL_TM_DAT", "MF_POS"}
        ' Deleting the input files first makes the Exists checks below prove that Run_Cal wrote
        ' them in this run.
        Array.ForEach(inp, Sub(n) File.Delete(n))
        Assert.Equal(0, Run_Cal(f))
        Array.ForEach(inp, Sub(n) Assert.True(File.Exists(n), n))
        Assert.Equal(0, OpenFile_Rslt("rslt_data.csv"))
        Assert.Equal(2, Rst.wcnt)

        Dim r = BRARENIX.My.MyProject.Forms.frmRslt
        r.Show()
        Assert.Equal({"1/2", "H.W.L 波の山", "180.000", "φ32", "12.000"}, {r.Lbl_gm.Text, r.Lbl_gm_00.Text, r.Lbl_ork_01.Text.Trim(), r.Lbl_nm_10.Text, r.Lbl_nre_01.Text.Trim()})
        Dim s1 As Double = Val(r.Lbl_ork_00.Text)
        r.Btn_gm02.PerformClick()
        Assert.Equal({"2/2", "L.W.L 地震時港外側", "270.000"}, {r.Lbl_gm.Text, r.Lbl_gm_00.Text, r.Lbl_ork_01.Text.Trim()})
        r.Btn_gm02.PerformClick()                   '> は最後から最初へ
        Assert.Equal("1/2", r.Lbl_gm.Text)
        r.Btn_gm01.PerformClick()                   '< は最初から最後へ
        Assert.Equal("2/2", r.Lbl_gm.Text)
        ' 集計：タイ材は地震時で許容値を超える。表：選んだ 2 ケースのほかは ─
        Assert.Equal({"〇", "〇", "×", "〇"}, {r.GridofRslt0(0, 0).Value, r.GridofRslt0(1, 0).Value, r.GridofRslt0(2, 0).Value, r.GridofRslt0(3, 0).Value})
        Assert.Equal({"〇", "×", "─", "─"}, {r.GridofRslt1(0, 0).Value, r.GridofRslt1(2, 1).Value, r.GridofRslt1(2, 0).Value, r.GridofRslt1(0, 2).Value})
        r.Close()

        ' 潮位を上げると応力度が増え、H.W.L のタイ材も許容値を超える
        f.GridofJoken(1, 0).Value = "2.800"
        Assert.Equal(0, Run_Cal(f))
        OpenFile_Rslt("rslt_data.csv")
        ' The closed form was disposed, so the default instance returns a new one that reads the
        ' Rst just loaded.
        r = BRARENIX.My.MyProject.Forms.frmRslt
        r.Show()
        Assert.True(Val(r.Lbl_ork_00.Text) > s1)
        Assert.Equal("×", r.GridofRslt1(0, 0).Value)
        r.Close()

        ' 応力度が適用外のケースと満たすケースだけなら、集計は 〇
        Rst.ohnt(0, 0) = -1 : Rst.ohnt(1, 0) = -1 : Rst.ohnt(0, 1) = 0 : Rst.ohnt(1, 1) = 0
        r = BRARENIX.My.MyProject.Forms.frmRslt
        r.Show()
        Assert.Equal("〇", r.GridofRslt0(0, 0).Value)
        r.Close()
    End Sub

    <Fact>
    Public Sub Calc_NoCase_CalFlg1_NoResults()
        Dim f = Main_Form()
        ' 漁港基準で選んだ津波押波時が、港湾基準に戻して列ごと隠れたまま残る：入力チェックは通り、計算はケース無し
        NORNELOR.khn.b_case(0, 4) = 1
        Make_Doc(f)
        ' Cal_Flg 1 means no case was computed, and as Run_Cal deleted every *.csv, no
        ' rslt_data.csv exists afterward.
        Assert.Equal(1, Run_Cal(f))
        Assert.False(File.Exists("rslt_data.csv"))
    End Sub

    <Fact>
    Public Sub Calc_MissingPileToe_InputError()
        Dim f = Main_Form()
        Make_Doc(f, 0, 0)
        f.Txt_gm0006.Text = ""                      '矢板下端高
        Assert.Equal(-1, Run_Cal(f))
        Assert.Equal("【基本条件】－条件その１", ErMsgTitl)
        Assert.Equal("次の形状寸法が正しく入力されていません" & vbCr & "設計海底面高<矢板下端高", ErMsgMoji)
    End Sub

    <Fact>
    Public Sub ShowResults_NoFile_Message()
        Dim f = Main_Form()
        File.Delete("rslt_data.csv")
        Dim shown As String = ""
        ' The message box is modal and blocks PerformClick, but this form timer still ticks inside
        ' its message loop; it records the first modal form, stops itself and closes the box so
        ' the click returns. With no modal form, shown stays empty and the assert fails.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each fm As Form In Application.OpenForms
                                   If fm.Modal Then
                                       t.Stop() : shown = fm.GetType().Name & ":" & fm.Text : fm.Close()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        f.MenuItem_RunDsp.PerformClick()
        Assert.Equal("MessageBoxForm:二重矢板式防波堤", shown)
    End Sub

    <Fact>
    Public Sub Print_ViewerOpensReport()
        Dim f = Main_Form()
        Make_Doc(f, 0, 0)
        Assert.Equal(0, Run_Cal(f))
        Assert.Contains("H.W.L 波の山", File.ReadAllText("DYB_WIN.pdt", Text.Encoding.GetEncoding("Shift-JIS")))

        Process.Start("VIEWAEC2007.EXE", "/NotEdit /PDTOPEN")
        Threading.Thread.Sleep(2000)
        ' 2 秒後も開いている。管理コードの exe は mono のプロセスとして見えるので /proc/*/cmdline で探して閉じる
        Dim v As Process = Nothing
        For Each d As String In Directory.GetDirectories("/proc")
            Try
                ' cmdline holds NUL-separated arguments, so the exe path ending is followed by NUL
                ' and the first argument; non-numeric /proc entries or processes that vanish throw
                ' and are skipped, and the last match wins.
                If File.ReadAllText(d & "/cmdline").Contains("VIEWAEC2007.EXE" & ChrW(0) & "/NotEdit") Then v = Process.GetProcessById(CInt(Path.GetFileName(d)))
            Catch ex As Exception
            End Try
        Next
        Assert.NotNull(v)
        v.Kill()
    End Sub

    <Fact>
    Public Sub Update_StandInRuns_ProgramGoesOn()
        Dim f = Main_Form()
        f.MenuItem_Update.PerformClick()
        Assert.False(f.IsDisposed)
    End Sub

End Class
