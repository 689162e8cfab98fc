' Switches the main form between the input tabs picked on the toolbar and detects whether the user
' has changed any data. When a button becomes checked, the tab last shown (SelPtnB) is first read
' back into NORNELOR by GetTabData. ChkTabData and Chk_MnuData then compare it field by field with
' CDY, and any difference sets FState.Dirty and FState.CAL to -1. Only after that does
' Set_Tool_Bt_Click hide every tab, clear the other indices' ToolBL flags, show the chosen tab and
' fill it from NORNELOR through SetTabData. The tab index comes from the button name and selects
' the same case in SetTabData, GetTabData and ChkTabData.
Imports AS_MSGBOX.MsgBox
Imports System.IO.File
Imports System.IO.Path

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    '******************************************************************************
    'ツールバーのクリックイベント
    Private Sub Tool_Bt_CheckedChanged(sender As Object, e As EventArgs) Handles Tool_Bt01.CheckedChanged, Tool_Bt00.CheckedChanged, Tool_Bt02.CheckedChanged, Tool_Bt03.CheckedChanged, Tool_Bt11.CheckedChanged,
                 Tool_Bt06.CheckedChanged, Tool_Bt05.CheckedChanged, Tool_Bt04.CheckedChanged, Tool_Bt09.CheckedChanged, Tool_Bt08.CheckedChanged, Tool_Bt07.CheckedChanged, Tool_Bt10.CheckedChanged

        Dim i As Integer, Lbl As ToolStripButton = DirectCast(sender, ToolStripButton)
        ' The tab index is read from the button name after its first seven characters: Tool_Bt07
        ' gives Mid "07" and Val 7, and Tool_Bt11 gives 11.
        i = Val(Mid(sender.name, 8))
        ' The status label is cleared for every event, checked or unchecked.
        ToolStripStatusLabel1.Text = ""        'フォーカス（ラベル）クリア

        ' Only a button becoming checked does anything; when a button is unchecked, the event
        ' falls through here with no data check.
        If Lbl.Checked Then
            ' Reads the tab still on screen (SelPtnB) back into NORNELOR and compares it with CDY. This
            ' has to happen before SetTabData refills the controls for the new tab, or edits would
            ' be lost from the check.
            ChkNornelorData()        '現在のタブの内容チェック algo

            ' Set_Tool_Bt_Click runs when ToolBt(i) is checked or the tab is already active
            ' (ToolBL(i) True). Otherwise the handler stops after the data check.
            If ToolBt(i).Checked Then GoTo Label01
            If Not ToolBL(i) Then Exit Sub

Label01:
            ' Reached from both paths above, so the data check has always run before the tab
            ' switches.
            Call Set_Tool_Bt_Click(i)
        End If
    End Sub

    '**********************************************
    'ツールバーのクリチェック
    '   変更ロジック・アルゴリズム記述
    '                                    〜2017/07/25
    '                                    〜2017/01/31 Rev AAA
    Private Sub Set_Tool_Bt_Click(Index As Integer)

        ' Cleared on every call, whether or not the tab actually switches.
        File_Moshiki_Flg = False        '集成図処理フラグ

        ' Comparison binds tighter than And, so this reads Checked And (Checked = Not ToolBL). It
        ' is true only for a checked button whose tab is not yet active, so clicking the active
        ' tab again skips the reload.
        If ToolBt(Index).Checked And ToolBt(Index).Checked = (Not ToolBL(Index)) Then
            ToolBL(Index) = True

            ' Hides and disables every tab, then clears the active flag and check state of every
            ' other index below Tab_gm.Length. After the loop only Index keeps ToolBL True among
            ' those indices.
            For i = 0 To Tab_gm.Length - 1
                'ｆOrmは使わない

                Tab_gm(i).Enabled = False
                Tab_gm(i).Visible = False
                '当初の目的処理
                If Index <> i Then
                    ToolBL(i) = False
                    ToolBt(i).Checked = False        '現在押されていないBLすべてのtoolBtのチェックを外す
                End If

            Next

            ' Index must be a valid Tab_gm position; the chosen tab is shown and focused before
            ' its controls are filled.
            Tab_gm(Index).Enabled = True
            Tab_gm(Index).Visible = True
            Tab_gm(Index).Focus()

            ' Loads NORNELOR into the tab while it is shown. Enabled and Visible are then set True
            ' again, so the tab ends up shown even if the loader changed them.
            Call SetTabData(Index)        'Setting.

            '   追加したコードの２行：
            '   集成図・数量表をとクリック後訪れすぐOFFにする。
            Tab_gm(Index).Enabled = True
            Tab_gm(Index).Visible = True

            ' Remembers the shown tab, so the next ChkNornelorData reads back and checks this tab.
            SelPtnB = Index        'バックアップ
        Else
            ' Reached when the tab is already active or its button is unchecked. An unchecked
            ' button whose tab is still active is checked again, so the active tab's button stays
            ' down.
            If Not ToolBt(Index).Checked And ToolBL(Index) Then ToolBt(Index).Checked = True

        End If

    End Sub
    '**********************************************
    '**********************************************
    '       ツールバーのクリックチェック
    '       ・D変更等チェック
    Public Sub ChkNornelorData()
        ' The tab controls must be copied into NORNELOR before ChkTabData compares NORNELOR with CDY. In the
        ' other order the comparison would use stale data.
        Call GetTabData(SelPtnB)        'ﾀﾌﾞﾃﾞｰﾀの取得 2016/12/26
        Call ChkTabData(SelPtnB)        'データチェック 2016/12/27
    End Sub

    '**********************************************
    '       ツールバーのクリックチェック
    '                                   2015/12/26
    Private Sub ChkTabData(Index As Integer)
        ' i collects the tab's result: -1 for a change, 0 otherwise. Tabs 7 and 10 have no case
        ' and keep 0.
        Dim i As Integer = 0


        ' A negative SelPtnB skips every check, including the menu data.
        If Index >= 0 Then      '2014/04/14
            Select Case Index
                Case 0
                    i = Chk_TabData_Khn()
                Case 1
                    i = Chk_TabData_Jbk()
                Case 2
                    i = FrmM_YitSgn.Chk_TabData_Yit()
                Case 3
                    i = FrmM_TziSgn.Chk_TabData_Tzi()
                Case 4
                    i = FrmM_DosJkn.Chk_TabData_Dos()
                Case 5
                    i = FrmM_WavSgn.Chk_TabData_Wav()
                Case 6
                    i = FrmM_FskSgn.Chk_TabData_Fsk()
                Case 8
                    i = FrmM_CalJkn.Chk_TabData_Cal()
                Case 9
                    ' The result of Chk_TabData_Gnk is discarded; it is 0 anyway, so tab 9 goes
                    ' straight to Chk_MnuData.
                    Call Chk_TabData_Gnk()

                Case 11
                    i = FrmM_OthGyk.Chk_TabData_Gyk()
            End Select

            'ﾒﾆｭｰﾃﾞｰﾀの取得・チェック
            '           ＊ｵｰﾄｾｸ時は機能してはならない
            If i = 0 Then
                ' Menu-level data is compared only when the tab itself showed no change, since a
                ' single -1 is enough to mark the state.
                i = Chk_MnuData()
            End If

            ' Both flags are only raised here and never reset to 0, so a change found earlier
            ' stays recorded after a later check finds none.
            If i = -1 Then
                FState.Dirty = i
                FState.CAL = i        '計算済みﾌﾗｸﾞ
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns -1 if any zone, input-number or member entry in NORNELOR differs from CDY, otherwise 0.
    ''' Counts are compared first, so the element loops run only when both sides have the same
    ''' count.
    ''' </summary>
    Private Function Chk_MnuData() As Integer
        Chk_MnuData = 0        '戻り値0
        Dim i As Integer, j As Integer

        'ゾーン
        If NORNELOR.Kzi.ny.aycc <> CDY.Kzi.ny.aycc Then
            Chk_MnuData = -1
        Else
            ' The loops keep going after a mismatch, and the result stays -1 once set. Example:
            ' aycc is 3 on both sides and ayno(1) differs, so the result is -1.
            For i = 0 To NORNELOR.Kzi.ny.aycc - 1
                If NORNELOR.Kzi.ny.ayno(i) <> CDY.Kzi.ny.ayno(i) Then
                    Chk_MnuData = -1
                End If
            Next i
        End If

        '入力ナンバー
        If NORNELOR.Nya.count <> CDY.Nya.count Then
            Chk_MnuData = -1
        Else
            ' Five parallel arrays per input number are compared at the same index j.
            For j = 0 To NORNELOR.Nya.count - 1   'Nya.count
                If NORNELOR.Nya.ZZ(j) <> CDY.Nya.ZZ(j) Then Chk_MnuData = -1
                If NORNELOR.Nya.II(j) <> CDY.Nya.II(j) Then Chk_MnuData = -1
                If NORNELOR.Nya.ysw(j) <> CDY.Nya.ysw(j) Then Chk_MnuData = -1
                If NORNELOR.Nya.W(j) <> CDY.Nya.W(j) Then Chk_MnuData = -1
                '   2014.3.10 Rev:BBB
                If NORNELOR.Nya.nm(j) <> CDY.Nya.nm(j) Then Chk_MnuData = -1
            Next j
        End If

        '■部材データ印刷用

        '品名・断面積C4＊e4(部材重量の印字に使用)
        If NORNELOR.Hrs.count <> CDY.Hrs.count Then     '部材数に変更有り
            Chk_MnuData = -1
        Else
            For i = 0 To NORNELOR.Hrs.count - 1

                ' The sw flag is read from the Tai.Hrs structure but indexed by the Hrs count, so
                ' Tai.Hrs.sw must have at least Hrs.count entries on both sides.
                If NORNELOR.Tai.Hrs.sw(i) <> CDY.Tai.Hrs.sw(i) Then Chk_MnuData = -1

                ' Name, ii and zz are compared only for entries whose dsw is set in NORNELOR. For
                ' an entry switched off there, those fields may differ without giving -1.
                If NORNELOR.Hrs.dsw(i) Then      'ON
                    If NORNELOR.Hrs.hnm(i) <> CDY.Hrs.hnm(i) Then Chk_MnuData = -1
                    If NORNELOR.Hrs.ii(i) <> CDY.Hrs.ii(i) Then Chk_MnuData = -1
                    If NORNELOR.Hrs.zz(i) <> CDY.Hrs.zz(i) Then Chk_MnuData = -1
                End If
            Next i
        End If
    End Function


    '  *現在　算定条件のみチェックしてます。
    '  *各入力画面におけるチェックロジックは
    '  *Settum_SI_TabData()で記述しています。

    '2009/01 ******************************************************************************
    '　Khn : 判断条件
    '       : Vb6's Just Mono Version
    '　引数　：

    Private Function Chk_TabData_Khn() As Integer        '*msg mode
        ' Compares every input of tab 0 one by one and never exits early, so any single difference
        ' leaves -1. The SFE and BKS index ranges match the text boxes filled by Set_TabData_Khn.
        Chk_TabData_Khn = 0        'No change.

        Dim i As Integer, j As Integer

        With NORNELOR.khn
            If .sw_Twd <> CDY.khn.sw_Twd Then Chk_TabData_Khn = -1        'ToolbarChk_1
        End With

        'SI入力タブ
        'グループ名
        With NORNELOR
            If .khn.gname <> CDY.khn.gname Then Chk_TabData_Khn = -1


            'SKG,KJN,BKS 地域区分
            If .khn.sw_kjn <> CDY.khn.sw_kjn Then Chk_TabData_Khn = -1
            If .khn.sw_BKS <> CDY.khn.sw_BKS Then Chk_TabData_Khn = -1
            If .khn.sw_kzo <> CDY.khn.sw_kzo Then Chk_TabData_Khn = -1

            If .khn.ti_tnb <> CDY.khn.ti_tnb Then Chk_TabData_Khn = -1
            If .khn.yt_tnb <> CDY.khn.yt_tnb Then Chk_TabData_Khn = -1
            If .khn.tn_tei <> CDY.khn.tn_tei Then Chk_TabData_Khn = -1
            If .khn.tn_hba <> CDY.khn.tn_hba Then Chk_TabData_Khn = -1
            If .khn.kt_lvl <> CDY.khn.kt_lvl Then Chk_TabData_Khn = -1
            'k0.5,n0.5     'G.L+■ = ▲
            If .khn.kgn_ps <> CDY.khn.kgn_ps Then Chk_TabData_Khn = -1
            'k0.2,n0.2.

            For j = 0 To 1
                If .khn.ngbk_h(j) <> CDY.khn.ngbk_h(j) Then Chk_TabData_Khn = -1
            Next

            ' Indices 0 to 2 of c_case, rwl, hwl and lwl are compared together in one pass.
            For j = 0 To 2
                If .khn.c_case(j) <> CDY.khn.c_case(j) Then Chk_TabData_Khn = -1        '変更　六角⇒四角
                If .khn.rwl(j) <> CDY.khn.rwl(j) Then Chk_TabData_Khn = -1
                If .khn.hwl(j) <> CDY.khn.hwl(j) Then Chk_TabData_Khn = -1
                If .khn.lwl(j) <> CDY.khn.lwl(j) Then Chk_TabData_Khn = -1
            Next

            ' b_case is a 4 by 6 table; each row i is compared alongside k_name, k_choi and n_choi
            ' at the same i.
            For i = 0 To 3
                If .khn.k_name(i) <> CDY.khn.k_name(i) Then Chk_TabData_Khn = -1
                If .khn.k_choi(i) <> CDY.khn.k_choi(i) Then Chk_TabData_Khn = -1
                If .khn.n_choi(i) <> CDY.khn.n_choi(i) Then Chk_TabData_Khn = -1

                For j = 0 To 5
                    If .khn.b_case(i, j) <> CDY.khn.b_case(i, j) Then Chk_TabData_Khn = -1        'rev313
                Next
            Next

            If .khn.sig_s <> CDY.khn.sig_s Then Chk_TabData_Khn = -1

            If .khn.gnm_w <> CDY.khn.gnm_w Then Chk_TabData_Khn = -1
            If .khn.pdw_sayo_sw <> CDY.khn.pdw_sayo_sw Then Chk_TabData_Khn = -1

            'SFE.
            If .SFE.f_sw <> CDY.SFE.f_sw Then Chk_TabData_Khn = -1

            For j = 0 To 2
                If .SFE.Free_Nir_K(j) <> CDY.SFE.Free_Nir_K(j) Then Chk_TabData_Khn = -1
                If .SFE.Twam_Nir_K(j) <> CDY.SFE.Twam_Nir_K(j) Then Chk_TabData_Khn = -1
            Next

            For i = 0 To 1
                For j = 0 To 2
                    If .SFE.Fsd(i, j) <> CDY.SFE.Fsd(i, j) Then Chk_TabData_Khn = -1
                Next
            Next

            '_________________________________________________________________
            'BKS
            If .BKS.d_Sh <> CDY.BKS.d_Sh Then Chk_TabData_Khn = -1

            ' YNF has four entries per array; the other BKS groups below have three.
            For j = 0 To 3
                If .BKS.YNF.GR(j) <> CDY.BKS.YNF.GR(j) Then Chk_TabData_Khn = -1
                If .BKS.YNF.GS(j) <> CDY.BKS.YNF.GS(j) Then Chk_TabData_Khn = -1
                If .BKS.YNF.mG(j) <> CDY.BKS.YNF.mG(j) Then Chk_TabData_Khn = -1
            Next j

            For j = 0 To 2
                If .BKS.YNT.GR(j) <> CDY.BKS.YNT.GR(j) Then Chk_TabData_Khn = -1
                If .BKS.YNT.GS(j) <> CDY.BKS.YNT.GS(j) Then Chk_TabData_Khn = -1
                If .BKS.YNT.mG(j) <> CDY.BKS.YNT.mG(j) Then Chk_TabData_Khn = -1

                If .BKS.YOR.GR(j) <> CDY.BKS.YOR.GR(j) Then Chk_TabData_Khn = -1
                If .BKS.YOR.GS(j) <> CDY.BKS.YOR.GS(j) Then Chk_TabData_Khn = -1
                If .BKS.YOR.mG(j) <> CDY.BKS.YOR.mG(j) Then Chk_TabData_Khn = -1

                If .BKS.YOF.GR(j) <> CDY.BKS.YOF.GR(j) Then Chk_TabData_Khn = -1
                If .BKS.YOF.GS(j) <> CDY.BKS.YOF.GS(j) Then Chk_TabData_Khn = -1
                If .BKS.YOF.mG(j) <> CDY.BKS.YOF.mG(j) Then Chk_TabData_Khn = -1

                If .BKS.YOT.GR(j) <> CDY.BKS.YOT.GR(j) Then Chk_TabData_Khn = -1
                If .BKS.YOT.GS(j) <> CDY.BKS.YOT.GS(j) Then Chk_TabData_Khn = -1
                If .BKS.YOT.mG(j) <> CDY.BKS.YOT.mG(j) Then Chk_TabData_Khn = -1

                If .BKS.TOK.GR(j) <> CDY.BKS.TOK.GR(j) Then Chk_TabData_Khn = -1
                If .BKS.TOK.GS(j) <> CDY.BKS.TOK.GS(j) Then Chk_TabData_Khn = -1
                If .BKS.TOK.mG(j) <> CDY.BKS.TOK.mG(j) Then Chk_TabData_Khn = -1

                If .BKS.HOS.GR(j) <> CDY.BKS.HOS.GR(j) Then Chk_TabData_Khn = -1
                If .BKS.HOS.GS(j) <> CDY.BKS.HOS.GS(j) Then Chk_TabData_Khn = -1
                If .BKS.HOS.mG(j) <> CDY.BKS.HOS.mG(j) Then Chk_TabData_Khn = -1

                ' SJD holds two sets, and each is compared across the same three positions j.
                For i = 0 To 1
                    If .BKS.SJD(i).GR(j) <> CDY.BKS.SJD(i).GR(j) Then Chk_TabData_Khn = -1
                    If .BKS.SJD(i).GS(j) <> CDY.BKS.SJD(i).GS(j) Then Chk_TabData_Khn = -1
                    If .BKS.SJD(i).mG(j) <> CDY.BKS.SJD(i).mG(j) Then Chk_TabData_Khn = -1
                Next

            Next j

        End With

    End Function

    '2009/01 ******************************************************************************
    '　Khn : 判断条件
    '       : Vb6's Just Mono Version
    '　引数　：

    Private Function Chk_TabData_Jbk() As Integer        '*msg mode

        ' Returns -1 when the polygon, gm or yit_ps differ from CDY, otherwise 0.
        Chk_TabData_Jbk = 0        'No change.

        Dim i As Integer, j As Integer

        'Setting,
        With NORNELOR

            'PolyFig Num
            If .jbk.np <> CDY.jbk.np Then
                ' A changed point count decides the result without reading any coordinates; for
                ' example, np 4 against 5 gives -1.
                Chk_TabData_Jbk = -1
            Else
                For i = 0 To .jbk.np - 1
                    ' With equal counts, xx and yy are compared point by point. The loop stops at
                    ' the first differing point, since the result cannot go back to 0.
                    If .jbk.xx(i) <> CDY.jbk.xx(i) Then
                        Chk_TabData_Jbk = -1
                        Exit For
                    End If
                    If .jbk.yy(i) <> CDY.jbk.yy(i) Then
                        Chk_TabData_Jbk = -1
                        Exit For
                    End If
                Next i

            End If

            ' gm and yit_ps are compared whatever the point comparison found.
            For j = 0 To 1
                If .jbk.gm(j) <> CDY.jbk.gm(j) Then Chk_TabData_Jbk = -1
            Next j

            If .jbk.yit_ps <> CDY.jbk.yit_ps Then Chk_TabData_Jbk = -1
        End With


    End Function

    Private Function Chk_TabData_Gnk() As Integer        '*msg mode

        ' Always returns 0; tab 9 has no fields of its own to compare.
        Chk_TabData_Gnk = 0        'No change.

    End Function

    '**********************************************
    '       ツールバーのクリックチェック
    '       ・Dateロード時使用
    Private Sub SetTabData(Index As Integer)      '2015/12/26

        ' Indices without a case, such as 10 or any out-of-range value, leave the tab's controls
        ' as they were. Tab 7 is filled here, but GetTabData and ChkTabData have no code for it.
        Select Case Index
            Case 0
                Set_TabData_Khn()
            Case 1
                FrmM_JbkSgn.Set_TabData_Jbk()
            Case 2
                FrmM_YitSgn.Set_TabData_Yit()
            Case 3
                FrmM_TziSgn.Set_TabData_Tzi()
            Case 4
                FrmM_DosJkn.Set_TabData_Dos()
            Case 5
                FrmM_WavSgn.Set_TabData_Wav()
            Case 6
                FrmM_FskSgn.Set_TabData_Fsk()
            Case 7
                FrmM_MskDat.Set_TabData_Msk()
            Case 8
                FrmM_CalJkn.Set_TabData_Cal()
            Case 9
                Set_TabData_Gnk()
            Case 11
                FrmM_OthGyk.Set_TabData_Gyk()
        End Select

    End Sub

    '_________________________________________________________________
    '条件　．
    'Naiyou
    '_________________________________________________________________
    Private Sub Set_TabData_Khn()        '2015/12/26 By Setting.

        '************************************************************************
        With NORNELOR

            'グループ名
            Txt_gm0000.Text = .khn.gname

            'SKG,KJN,BKS 地域区分
            'Zokusei

            Opt_gm000(.khn.sw_kjn + 0).Checked = True
            ' Each switch adds its group's offset of 0, 2 or 4 to pick an option button in
            ' Opt_gm000; for example, sw_kzo 1 checks Opt_gm000(3).
            Opt_gm000(.khn.sw_kzo + 2).Checked = True
            Opt_gm000(.khn.sw_BKS + 4).Checked = True

            ' Values other than 0 or 1 check neither button, so the previous choice stays on
            ' screen.
            Select Case .khn.sw_Twd
                Case 0
                    Opt_gm0006.Checked = True
                Case 1
                    Opt_gm0007.Checked = True
            End Select

            ' Values are shown with three decimals, so 1.5 appears as "1.500". Boxes 4 and 5 hold
            ' kt_lvl and tn_hba in that order, which differs from the comparison order.
            Txt_gm000(1).Text = Format(.khn.ti_tnb, "#0.000")      'T.N.B.L
            'V.A.det.L
            Txt_gm000(2).Text = Format(.khn.yt_tnb, "#0.000")
            Txt_gm000(3).Text = Format(.khn.tn_tei, "#0.000")
            Txt_gm000(4).Text = Format(.khn.kt_lvl, "#0.000")
            Txt_gm000(5).Text = Format(.khn.tn_hba, "#0.000")
            Txt_gm000(6).Text = Format(.khn.kgn_ps, "#0.000")

            For j = 0 To 1
                ' ngbk_h(0) and ngbk_h(1) go to boxes 7 and 8; box 9 holds sig_s below.
                Txt_gm000(j + 7).Text = Format(.khn.ngbk_h(j), "#0.000")
            Next j

            'a～h::7
            Set_Grid_Joken_Data(GridofJoken)

            Enabled_Tab_Cntrl(GridofJoken)      '2016/05

            Txt_gm000(9).Text = Format(.khn.sig_s, "#0.0")

            Select Case .SFE.f_sw
                Case 0
                    Opt_SAF000.Checked = True
                Case 1
                    Opt_SAF001.Checked = True
            End Select

            For j = 0 To 2
                ' Txt_gmSAF 0 to 2 hold Free_Nir_K and 3 to 5 hold Twam_Nir_K.
                Txt_gmSAF(j).Text = Format(.SFE.Free_Nir_K(j), "#0.0")
                Txt_gmSAF(j + 3).Text = Format(.SFE.Twam_Nir_K(j), "#0.0")
            Next j

            For i = 0 To 1
                For j = 0 To 2
                    ' Fsd is laid out row by row from box 6, so Fsd(1,2) goes to 1*3+2+6 = 11.
                    Txt_gmSAF(i * 3 + j + 6).Text = Format(.SFE.Fsd(i, j), "#0.00")
                Next j
            Next i

            'BKS
            If .BKS.d_Sh = 0 Then
                ' Any nonzero d_Sh selects the second option.
                Opt_BKS000.Checked = True
            Else
                Opt_BKS001.Checked = True
            End If

            ' Txt_gmBKS is laid out in blocks: YNF uses 0 to 11 (four values per array), YNT 12 to
            ' 20, YOF 21 to 29, YOT 30 to 38, TOK 39 to 47, HOS 48 to 56, the two SJD sets 57 to
            ' 74 and YOR 75 to 83.
            For j = 0 To 3        'Num2 4/3
                Txt_gmBKS(j + 0).Text = Format(.BKS.YNF.GR(j), "#0.00")
                Txt_gmBKS(j + 4).Text = Format(.BKS.YNF.GS(j), "#0.00")
                Txt_gmBKS(j + 8).Text = Format(.BKS.YNF.mG(j), "#0.00")

            Next j

            For j = 0 To 2
                Txt_gmBKS(j + 12).Text = Format(.BKS.YNT.GR(j), "#0.00")
                Txt_gmBKS(j + 15).Text = Format(.BKS.YNT.GS(j), "#0.00")
                Txt_gmBKS(j + 18).Text = Format(.BKS.YNT.mG(j), "#0.00")

                Txt_gmBKS(j + 21).Text = Format(.BKS.YOF.GR(j), "#0.00")
                Txt_gmBKS(j + 24).Text = Format(.BKS.YOF.GS(j), "#0.00")
                Txt_gmBKS(j + 27).Text = Format(.BKS.YOF.mG(j), "#0.00")

                Txt_gmBKS(j + 30).Text = Format(.BKS.YOT.GR(j), "#0.00")
                Txt_gmBKS(j + 33).Text = Format(.BKS.YOT.GS(j), "#0.00")
                Txt_gmBKS(j + 36).Text = Format(.BKS.YOT.mG(j), "#0.00")

                Txt_gmBKS(j + 39).Text = Format(.BKS.TOK.GR(j), "#0.00")
                Txt_gmBKS(j + 42).Text = Format(.BKS.TOK.GS(j), "#0.00")
                Txt_gmBKS(j + 45).Text = Format(.BKS.TOK.mG(j), "#0.00")

                Txt_gmBKS(j + 48).Text = Format(.BKS.HOS.GR(j), "#0.00")
                Txt_gmBKS(j + 51).Text = Format(.BKS.HOS.GS(j), "#0.00")
                Txt_gmBKS(j + 54).Text = Format(.BKS.HOS.mG(j), "#0.00")

                For k = 0 To 1        'm:配筋区分 3/22
                    ' Each SJD set takes nine boxes, offset by k*9; for example, SJD(1).mG(2) goes
                    ' to 2+63+9 = 74.
                    Txt_gmBKS(j + 57 + k * 9).Text = Format(.BKS.SJD(k).GR(j), "#0.00")
                    Txt_gmBKS(j + 60 + k * 9).Text = Format(.BKS.SJD(k).GS(j), "#0.00")
                    Txt_gmBKS(j + 63 + k * 9).Text = Format(.BKS.SJD(k).mG(j), "#0.00")
                Next k

                ' YOR is placed after the SJD blocks, although it is compared right after YNT.
                Txt_gmBKS(j + 75).Text = Format(.BKS.YOR.GR(j), "#0.00")
                Txt_gmBKS(j + 78).Text = Format(.BKS.YOR.GS(j), "#0.00")
                Txt_gmBKS(j + 81).Text = Format(.BKS.YOR.mG(j), "#0.00")
            Next

        End With
    End Sub

    ''' <summary>
    ''' Tab 9 has nothing to load, matching Chk_TabData_Gnk.
    ''' </summary>
    Private Sub Set_TabData_Gnk()

        'No Change

    End Sub

    '******************************************************************************
    '**********************************************
    '       ツールバーのクリックチェック
    '                                   2014/02/07
    '                                   2015/07/xx
    Private Sub GetTabData(Index As Integer)


        '2015/12/26
        If Index >= 0 Then
            ' Tabs 7 and 10 have empty cases, so nothing is read back from them, and a negative
            ' Index reads nothing either.
            Select Case Index
                Case 0
                    Get_TabData_Khn()
                Case 1
                    FrmM_JbkSgn.Get_TabData_Jbk()
                Case 2
                    FrmM_YitSgn.Get_TabData_Yit()
                Case 3
                    FrmM_TziSgn.Get_TabData_Tzi()
                Case 4
                    FrmM_DosJkn.Get_TabData_Dos()
                Case 5
                    FrmM_WavSgn.Get_TabData_Wav()
                Case 6
                    FrmM_FskSgn.Get_TabData_Fsk()
                Case 7     'Mskdat
                Case 8
                    FrmM_CalJkn.Get_TabData_Cal()
                Case 9
                    Get_TabData_Gnk()
                Case 10    'Sonota
                Case 11
                    FrmM_OthGyk.Get_TabData_Gyk()
            End Select
        End If

    End Sub


End Class
