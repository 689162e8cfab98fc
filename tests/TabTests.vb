''' <summary>
''' 入力タブの往復：Set_Control_X の後、Set_TabData_X（NORNELOR → コントロール）、画面で変更、
''' Get_TabData_X（コントロール → NORNELOR）。フォームはプログラムと同じ既定インスタンスを使う。
''' </summary>
Public Class TabTests

    ' 主画面のコンストラクタが各タブの Set_Control と表の読込みを行う
    Friend Shared Sub Ready()
        ' Each test calls Ready, writes NORNELOR, fills a tab's controls with Set_TabData_X, edits
        ' them and reads them back with Get_TabData_X. NORNELOR and the My.Forms default instances
        ' persist between tests, so a test that depends on b_case clears it first, and values it
        ' doesn't set may come from an earlier test. Grid indexers take (column, row), while
        ' ImgValue takes (row, column). Row i of a list grid matches element i of its array, and
        ' in these grids Get_ counts the filled rows into the count field.
        Main_Form()
        Set_Levels()
    End Sub

    ' 図の縮尺に要る天端高・上部工底面高・海底面高・幅（プログラムでは NewFile.ndy から入る）
    Friend Shared Sub Set_Levels()
        NORNELOR.khn.ti_tnb = 3 : NORNELOR.khn.tn_tei = 2 : NORNELOR.khn.kt_lvl = -10 : NORNELOR.khn.tn_hba = 12
    End Sub

    <Fact>
    Public Sub Jbk_RoundTrip()
        Ready()
        Dim f = BRARENIX.My.MyProject.Forms.FrmM_JbkSgn
        With NORNELOR.jbk
            ' np = 2 fills rows 0 and 1 only, so row 2 is blank until filled below.
            .np = 2 : .xx(1) = 2.5 : .yy(1) = -1 : .gm(0) = 24.5 : .yit_ps = 1.2
        End With
        f.Set_TabData_Jbk()
        Assert.Equal({"2.500", "-1.000", "", "24.500"}, {f.GridofJbk(0, 1).Value, f.GridofJbk(1, 1).Value, f.GridofJbk(0, 2).Value, f.Txt_gm0100.Text})

        f.GridofJbk(0, 2).Value = "0.500" : f.GridofJbk(1, 2).Value = "-2.000"
        f.Txt_gm0102.Text = "3.000"
        f.Get_TabData_Jbk()
        ' Filling row 2 raises np from 2 to 3.
        Assert.Equal(3, NORNELOR.jbk.np)
        Assert.Equal({2.5, 0.5, -2.0, 3.0}, {NORNELOR.jbk.xx(1), NORNELOR.jbk.xx(2), NORNELOR.jbk.yy(2), NORNELOR.jbk.yit_ps})
    End Sub

    <Fact>
    Public Sub Tzi_RoundTrip()
        Ready()
        Dim f = BRARENIX.My.MyProject.Forms.FrmM_TziSgn
        ' tai_sw 1 selects Opt_gm0301, and Tz(1).sw(2) and Hrs.sw(3) check item 2 of ChkLst_gm02B
        ' and item 3 of ChkLst_gm02H.
        NORNELOR.Tai.tai_sw = 1 : NORNELOR.Tai.tdist = 2.5 : NORNELOR.Tai.Tz(1).sw(2) = 1 : NORNELOR.Tai.Hrs.sw(3) = 1
        f.Set_TabData_Tzi()
        Assert.True(f.Opt_gm0301.Checked)
        Assert.Equal("2.500", f.Txt_gm0300.Text)
        Assert.Equal({True, False, True}, {f.ChkLst_gm02B.GetItemChecked(2), f.ChkLst_gm02B.GetItemChecked(3), f.ChkLst_gm02H.GetItemChecked(3)})

        f.Opt_gm0302.Checked = True
        f.Txt_gm0300.Text = "3.000"
        f.ChkLst_gm02B.SetItemChecked(3, True)
        f.ChkLst_gm02H.SetItemChecked(3, False)
        f.Get_TabData_Tzi()
        ' Opt_gm0302 reads back as tai_sw 2.
        Assert.Equal(2, NORNELOR.Tai.tai_sw)
        Assert.Equal(3.0, NORNELOR.Tai.tdist)
        Assert.Equal({1, 1, 0}, {NORNELOR.Tai.Tz(1).sw(2), NORNELOR.Tai.Tz(1).sw(3), NORNELOR.Tai.Hrs.sw(3)})
    End Sub

    <Fact>
    Public Sub Dos_RoundTrip()
        Ready()
        Dim f = BRARENIX.My.MyProject.Forms.FrmM_DosJkn
        For i As Integer = 0 To 2
            NORNELOR.Dos.Ds(i).count = 1
            ' mdsFlag 1 shows as 粘性土 and ksw 2 as the text 2; count 1 leaves row 1 blank.
            NORNELOR.Dos.Ds(i).lv(0) = -3 : NORNELOR.Dos.Ds(i).mdsFlag(0) = 1 : NORNELOR.Dos.Ds(i).mfai(0) = 30 : NORNELOR.Dos.Ds(i).ksw(0) = 2
        Next
        f.Set_TabData_Dos()
        Dim g = f.GridofDoso01
        Assert.Equal({"-3.000", "粘性土", "30.0", "2", ""}, {g(0, 0).Value, g(1, 0).Value, g(4, 0).Value, g(8, 0).Value, g(0, 1).Value})
        Assert.Equal({"砂質土", "粘性土"}, DirectCast(g.Columns(1), DataGridViewComboBoxColumn).Items.Cast(Of String)())

        g(1, 0).Value = "砂質土"
        g(0, 1).Value = "-8.000" : g(1, 1).Value = "粘性土" : g(11, 1).Value = "2800"
        ' GridofDoso01 reads back into Ds(1): 砂質土 gives mdsFlag 0, the new row raises count to 2,
        ' and column 11 goes to E0.
        f.Get_TabData_Dos()
        With NORNELOR.Dos.Ds(1)
            Assert.Equal(2, .count)
            Assert.Equal({0, 1}, {.mdsFlag(0), .mdsFlag(1)})
            Assert.Equal({-8.0, 2800.0}, {.lv(1), .E0(1)})
        End With
    End Sub

    <Fact>
    Public Sub Wav_RoundTrip()
        Ready()
        Dim f = BRARENIX.My.MyProject.Forms.FrmM_WavSgn
        With NORNELOR
            ' Column 4 of tide rows 0 and 2 is selected, which later gives the 津波(押波時) page two
            ' sub-pages tagged 0 and 2.
            .khn.b_case(0, 0) = 1 : .khn.b_case(0, 4) = 1 : .khn.b_case(2, 4) = 1
            .Njk.swa = 1 : .Njk.kij = 0
            ' sw4 1, sw1 1 and sw_ram 1 show as 受ける, 直接入力 and 標準 in columns 0, 2 and 10; ll goes
            ' to column 4.
            .Njk.sw4(0) = 1 : .Njk.sw1(0) = 1 : .Njk.ll(0) = 50 : .Njk.sw_ram(0) = 1
            .Njk.GK(0).np = 1 : .Njk.GK(0).xi(0) = 2 : .Njk.GK(0).xj(0) = -1
            .Njk.htg(2).hts_sw(0) = 1 : .Njk.htg(2).hts_ps(0) = 4.5
            .Njk.hy(0) = 2.5                                            '黒田式の列：合田式の表には無い
        End With
        f.Set_TabData_Wav()
        Dim g = f.GridofWave0
        Assert.Equal({"受ける", "直接入力", "50.000", "標準"}, {g(0, 0).Value, g(2, 0).Value, g(4, 0).Value, g(10, 0).Value})
        Assert.True(g(3, 0).ReadOnly)                                   '直接入力の行は周期をロック
        ' 選択列の項目は Set_/Get_ が使う文字列そのもの
        For Each c In g.Columns.OfType(Of DataGridViewComboBoxColumn)()
            For r As Integer = 0 To 3
                Assert.Contains(g(c.Index, r).Value, c.Items.Cast(Of Object)())
            Next
        Next
        Assert.Equal("2.000", f.GridofWave2(0, 0).Value)
        ' 津波(押波時)：有効な潮位 0, 2 のページだけ、Tag は潮位番号
        Dim Tp = f.Tab_C005.TabPages.Cast(Of TabPage).Single(Function(p) p.Text = "津波(押波時)")
        ' Controls.Find with True searches nested controls, and (0) throws if the control was not
        ' created.
        Dim Tn = DirectCast(Tp.Controls.Find("Tab_Tnm00", True)(0), TabControl)
        Assert.Equal({0, 2}, Tn.TabPages.Cast(Of TabPage).Select(Function(p) CInt(p.Tag)).ToArray())
        Dim Tx = DirectCast(Tp.Controls.Find("Txt_gm0510", True)(0), TextBox)
        Assert.Equal("4.500", Tx.Text)

        g(0, 0).Value = "受けず" : g(2, 0).Value = "Ｔ→Ｌ" : g(3, 0).Value = "8.000"
        Assert.True(g(4, 0).ReadOnly)                                   'Ｔ→Ｌ の行は波長をロック
        ' Filling row 1 of GridofWave2 raises GK(0).np to 2; column 2 goes to xj.
        f.GridofWave2(0, 1).Value = "-1.000" : f.GridofWave2(2, 1).Value = "-4.000"
        Tx.Text = "5.000"
        f.Get_TabData_Wav()
        With NORNELOR.Njk
            Assert.Equal({0, 0, 1}, {.sw4(0), .sw1(0), .sw_ram(0)})
            Assert.Equal(8.0, .tt(0))
            Assert.Equal(2, .GK(0).np)
            Assert.Equal(-4.0, .GK(0).xj(1))
            Assert.Equal(5.0, .htg(2).hts_ps(0))
            Assert.Equal(2.5, .hy(0))
        End With
    End Sub

    <Fact>
    Public Sub Fsk_RoundTrip()
        Ready()
        Dim f = BRARENIX.My.MyProject.Forms.FrmM_FskSgn
        With NORNELOR.Fsk.KYT(0, 1)
            ' KYT(0, 1) is shown in GridofYFsk01; Bosk 1 shows as 電気防食.
            .Np = 1 : .LvHe(0) = 2 : .DVal(0, 0) = 0.1 : .DVal(0, 1) = 0.02 : .Bosk(0, 0) = 1
        End With
        f.Set_TabData_Fsk()
        Dim g = f.GridofYFsk01
        Assert.Equal({"2.000", "0.100", "電気防食", ""}, {g(0, 0).Value, g(1, 0).Value, g(3, 0).Value, g(0, 1).Value})
        Assert.False(f.GridofYFsk00.Columns(3).Visible)                '現況に防食方法は無い
        Assert.Equal({"電気防食", "防食なし"}, DirectCast(g.Columns(3), DataGridViewComboBoxColumn).Items.Cast(Of String)())

        g(3, 0).Value = "防食なし"
        g(0, 1).Value = "-5.000" : g(1, 1).Value = "0.200" : g(2, 1).Value = "0.030" : g(3, 1).Value = "電気防食"
        f.Get_TabData_Fsk()
        With NORNELOR.Fsk.KYT(0, 1)
            Assert.Equal(2, .Np)
            ' 防食なし reads back as Bosk 0 and 電気防食 as 1, per row.
            Assert.Equal({0, 1}, {.Bosk(0, 0), .Bosk(1, 0)})
            Assert.Equal({-5.0, 0.03}, {.LvHe(1), .DVal(1, 1)})
        End With
    End Sub

    ' 腐食タブを開き、行の最終列で Enter を押しても、列は見出し（別ラベル）の下から横へずれない
    <Fact>
    Public Sub Fsk_EnterInLastColumnKeepsColumns()
        Ready()
        BRARENIX.My.MyProject.Forms.FrmMain.Tool_Bt06.Checked = True
        Dim g = BRARENIX.My.MyProject.Forms.FrmM_FskSgn.GridofYFsk00
        ' Column 5 is the row's last column; ProcessDialogKey is protected, so Enter is sent by
        ' reflection as the grid would receive it.
        g.CurrentCell = g(5, 0)
        GetType(DataGridView).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {Keys.Enter})
        Assert.Equal(0, g.HorizontalScrollingOffset)
    End Sub

    ' 模式図（表示のみ）：検討ケースの断面を選択肢に出す
    <Fact>
    Public Sub Msk_ListsCases()
        Ready()
        Dim f = BRARENIX.My.MyProject.Forms.FrmM_MskDat
        ' b_case is shared with earlier tests, so every case is cleared and only tide 1, column 5
        ' is set.
        For i As Integer = 0 To 3 : For j As Integer = 0 To 5 : NORNELOR.khn.b_case(i, j) = 0 : Next : Next
        NORNELOR.khn.b_case(1, 5) = 1 : NORNELOR.khn.k_name(1) = "H.W.L"
        f.Set_TabData_Msk()
        Assert.Equal({"H.W.L－津波時・引波時"}, f.Cmb_gm0700.Items.Cast(Of String).ToArray())
    End Sub

    <Fact>
    Public Sub Cal_RoundTrip()
        Ready()
        Dim f = BRARENIX.My.MyProject.Forms.FrmM_CalJkn
        ' Cal_sw(1, 0) shows as ImgValue(1, 0), in the same (row, column) order.
        NORNELOR.Cal.Cal_sw(1, 0) = 1 : NORNELOR.Cal.Cal_sw(0, 1) = 0
        NORNELOR.Cal.Sj.sw_cal_s_Nrq = 1
        f.Set_TabData_Cal()
        Dim g = f.GridofCalJoken
        Assert.Equal({True, False}, {g.ImgValue(1, 0), g.ImgValue(0, 1)})

        ' 利用者が変えられるのはクリックだけ
        Dim click = GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Event arguments are (column, row): the first click sets ImgValue(0, 1) and the second
        ' clears ImgValue(1, 0), giving Cal_sw(0, 1) = 1 and Cal_sw(1, 0) = 0.
        click.Invoke(g, {New DataGridViewCellEventArgs(1, 0)})
        click.Invoke(g, {New DataGridViewCellEventArgs(0, 1)})
        ' 港湾基準：内部摩擦角（小数は切捨て）から Nq・Nγ を算定
        f.Txt_gm0853.Text = "30.6"
        Assert.Equal({"18.401", "15.668"}, {f.Lbl_gm0801.Text, f.Lbl_gm0800.Text})
        f.Get_TabData_Cal()
        Assert.Equal({1, 0}, {NORNELOR.Cal.Cal_sw(0, 1), NORNELOR.Cal.Cal_sw(1, 0)})
        Assert.Equal(30.6, NORNELOR.Cal.Sj.Fai)
        ' 単位体積重量だけを変えても変更として扱う
        CDY.Copy(NORNELOR)
        f.Txt_gm0850.Text = "9.500"
        f.Get_TabData_Cal()
        Assert.Equal(-1, f.Chk_TabData_Cal())
    End Sub

    <Fact>
    Public Sub Gyk_RoundTrip()
        Ready()
        Dim f = BRARENIX.My.MyProject.Forms.FrmM_OthGyk
        For i As Integer = 0 To 3 : For j As Integer = 0 To 5 : NORNELOR.khn.b_case(i, j) = 0 : Next : Next
        NORNELOR.khn.b_case(1, 2) = 1                                   'H.W.L 地震時 港外側（→）
        NORNELOR.Gyk.Gk.gname(2) = "係船柱" : NORNELOR.Gyk.Gk.gh(2, 1) = 15
        f.Set_TabData_Gyk()
        Dim g = f.GridofGryk00
        Assert.Equal({"係船柱", "15.000"}, {g(0, 2).Value, g(3, 2).Value})
        ' With only b_case(1, 2) set, row 2 column 3 shows gh(2, 1) and is editable, while row 3
        ' and column 1 are locked.
        Assert.Equal({False, True, True}, {g(3, 2).ReadOnly, g(3, 3).ReadOnly, g(1, 2).ReadOnly})

        g(4, 2).Value = "2.500" : g(0, 7).Value = "防舷材"
        f.Get_TabData_Gyk()
        ' Column 4 of row 2 reads back into gy(2, 1), and row 7's name into gname(7).
        Assert.Equal({15.0, 2.5}, {NORNELOR.Gyk.Gk.gh(2, 1), NORNELOR.Gyk.Gk.gy(2, 1)})
        Assert.Equal("防舷材", NORNELOR.Gyk.Gk.gname(7))
    End Sub

    ' 全行を埋めても Get_ は配列の中に収まる（行数 ≦ 配列の大きさ）
    <Fact>
    Public Sub GridRowLimits_KeepGetInsideArrays()
        Ready()
        NORNELOR.khn.b_case(0, 0) = 1 : NORNELOR.Njk.swa = 1
        With BRARENIX.My.MyProject.Forms
            ' Set_TabData_Wav runs first so the wave grids are built for the case just selected.
            .FrmM_WavSgn.Set_TabData_Wav()
            For Each g As AEC_GRID In {.FrmM_JbkSgn.GridofJbk, .FrmM_DosJkn.GridofDoso02, .FrmM_FskSgn.GridofYFsk10, .FrmM_WavSgn.GridofWave2}
                For r As Integer = 0 To g.RowCount - 1
                    For c As Integer = 0 To g.ColumnCount - 1
                        ' Combo cells get their first item, since any other value would be
                        ' rejected; all other cells get 1.000.
                        g(c, r).Value = If(TypeOf g(c, r) Is DataGridViewComboBoxCell, DirectCast(g.Columns(c), DataGridViewComboBoxColumn).Items(0), "1.000")
                    Next
                Next
            Next
            .FrmM_JbkSgn.Get_TabData_Jbk()
            .FrmM_DosJkn.Get_TabData_Dos()
            .FrmM_FskSgn.Get_TabData_Fsk()
            .FrmM_WavSgn.Get_TabData_Wav()
            ' The other-load grid is not filled; its row count equals the gname array length.
            Assert.Equal(.FrmM_OthGyk.GridofGryk00.RowCount, NORNELOR.Gyk.Gk.gname.Length)
        End With
        ' A full grid's row count becomes the count: 50, 21 and 5 rows.
        Assert.Equal({50, 21, 5}, {NORNELOR.jbk.np, NORNELOR.Dos.Ds(2).count, NORNELOR.Fsk.KYT(1, 0).Np})
        Assert.Equal(NORNELOR.Njk.GK(0).xi.Length, NORNELOR.Njk.GK(0).np)
    End Sub

    ' 港湾基準の支持力係数：0 度で定義され、15～50 度で有限・正・1 度ごとに単調増加
    <Fact>
    Public Sub NrNq_K_FinitePositiveIncreasing()
        ' At 0 degrees Nq is 1 and Nγ is 0, within 9 decimal places.
        Assert.Equal(1.0, Cal_NrNq_K.Cal_Nqk_K(0), 9)
        Assert.Equal(0.0, Cal_NrNq_K.Cal_Nrk_K(0), 9)
        ' x runs from 15 to 50, so x + 1 also checks 51 degrees.
        For x As Double = 15 To 50
            Assert.True(Cal_NrNq_K.Cal_Nrk_K(x) > 0 AndAlso Not Double.IsInfinity(Cal_NrNq_K.Cal_Nrk_K(x + 1)))
            Assert.True(Cal_NrNq_K.Cal_Nqk_K(x + 1) > Cal_NrNq_K.Cal_Nqk_K(x) AndAlso Cal_NrNq_K.Cal_Nrk_K(x + 1) > Cal_NrNq_K.Cal_Nrk_K(x))
        Next
    End Sub
End Class
