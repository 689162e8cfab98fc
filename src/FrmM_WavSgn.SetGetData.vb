' Moves tide-level settings between the NORNELOR.khn / NORNELOR.Njk records and this form's
' controls. Set_Control_Wav must run first: it creates the two FrmM_WavSgn_TnmSgn sub-forms and
' fills the control arrays (Tab_PWv, Opt_Wv, Txt_Wv, Lbl_gm05, Lbl_Nmi, Grid_Wv, Opt_hat and
' others) that the other two methods index into. Set_TabData_Wav then rebuilds the visible tab
' pages from the case flags and loads values onto the controls. Get_TabData_Wav reads the same
' controls back into Njk. Both pass the per-sub-form work on to frmTnm(0) and frmTnm(1).
Imports AS_MSGBOX.MsgBox
Imports System.IO.Compression
Partial Public Class FrmM_WavSgn
    Inherits System.Windows.Forms.Form

    Private Sub FrmM_WavSgn_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public Sub Set_Control_Wav(ByVal BackColor As Color)
        ' One font object is shared by both sub-forms and by every Txt_Wv box.
        moFnt = New Font("ＭＳ ゴシック", 11)
        ' Two sub-forms. frmTnm(j) later receives the AryIndex(j + 2) count, so frmTnm(0) serves
        ' case column 4 of b_case and frmTnm(1) serves column 5.
        ReDim frmTnm(1)
        Dim i, j, k As Integer
        For i = 0 To frmTnm.Length - 1

            frmTnm(i) = New FrmM_WavSgn_TnmSgn
            frmTnm(i).nIndex = i
            frmTnm(i).Set_Control(BackColor, moFnt)

        Next


        ' The order of Tab_PWv matches the four AryIndex categories counted in Set_TabData_Wav, so
        ' category i shows page Tab_PWv(i).
        ReDim Tab_PWv(3)
        Tab_PWv(0) = Tab_P050
        Tab_PWv(1) = Tab_P051
        Tab_PWv(2) = frmTnm(0).Tab_P050
        Tab_PWv(3) = frmTnm(1).Tab_P050
        For i = 0 To 1
            ' Only the sub-form pages are added here. Set_TabData_Wav later clears Tab_C005 and
            ' re-adds whichever of the four pages have cases.
            Tab_C005.TabPages.Add(Tab_PWv(i + 2))
        Next
        ReDim Pic_gm(2), Pic_bm(2)
        Pic_gm(0) = Pic_gm0500
        Pic_gm(1) = Pic_gm0501
        Pic_gm(2) = Pic_gm0502
        ' Each picture gets a bitmap the size of its client area, and the Graphics for it is kept
        ' in Pic_bm. Only the first two are drawn on below.
        For i = 0 To Pic_gm.Length - 1
            '作図用Image変数の初期化
            Pic_gm(i).Image = New Bitmap(Pic_gm(i).ClientRectangle.Width, Pic_gm(i).ClientRectangle.Height)
            '作図領域の取得  
            Pic_bm(i) = System.Drawing.Graphics.FromImage(Pic_gm(i).Image)
        Next

        Draw_Nmi.Draw_Hatsu(Pic_bm(0), Pic_gm(0), 0, 0, "検討潮位", 0)
        Draw_Nmi.Draw_Hatsu(Pic_bm(1), Pic_gm(1), 7, 0, "検討潮位", 0)

        ReDim Tab_Tnm(1)
        Tab_Tnm(0) = frmTnm(0).Tab_Tnm00
        Tab_Tnm(1) = frmTnm(1).Tab_Tnm00


        ' Index n ties option Opt_hat(n) to tab page Tab_PgH(n) and page name Hat_Tnm(n). Njk.swa
        ' stores n + 1.
        ReDim Opt_hat(2), Hat_Tnm(2), Tab_PgH(2)
        Opt_hat(0) = Opt_gm0502
        Hat_Tnm(0) = "Tab_htP00"
        Tab_PgH(0) = Tab_htP00

        Opt_hat(1) = Opt_gm0503
        Hat_Tnm(1) = "Tab_htP01"
        Tab_PgH(1) = Tab_htP01

        Opt_hat(2) = Opt_gm0504
        Hat_Tnm(2) = "Tab_htP02"
        Tab_PgH(2) = Tab_htP02


        ' Lbl_Nmi is indexed (tide 0..3, copy 0..1). Each tide's k_choi value is shown on two
        ' labels.
        ReDim Lbl_Nmi(3, 1)
        i = 0
        j = 0
        '平均水面
        Lbl_Nmi(i, j) = Lbl_gm0110
        j = j + 1
        Lbl_Nmi(i, j) = Lbl_gm0120
        '潮位(1)
        '平均水面
        i = i + 1
        j = 0
        Lbl_Nmi(i, j) = Lbl_gm0111
        j = j + 1
        Lbl_Nmi(i, j) = Lbl_gm0121
        '潮位(2)
        '平均水面
        i = i + 1
        j = 0
        Lbl_Nmi(i, j) = Lbl_gm0112
        j = j + 1
        Lbl_Nmi(i, j) = Lbl_gm0122
        '潮位(3)
        '平均水面
        i = i + 1
        j = 0
        Lbl_Nmi(i, j) = Lbl_gm0113
        j = j + 1
        Lbl_Nmi(i, j) = Lbl_gm0123

        ' Row 0 holds the htg values and row 1 the htd values. Each row has four pairs of option
        ' buttons: pair p = 2*k + k2 uses columns 2p and 2p+1 and text box p, so there are 8
        ' options but only 4 boxes.
        ReDim Txt_Wv(1, 3), Pnl_Wv(1, 3), Opt_Wv(1, 7)
        i = 0
        j = 0
        '平均水面
        Opt_Wv(i, j) = Opt_gm0510 '主要潮位選択用
        Txt_Wv(i, j) = Txt_gm0500 '主要潮位選択表示用
        Pnl_Wv(i, j) = Pnl_gm0500  '主要潮位選択表示枠

        j = j + 1
        Opt_Wv(i, j) = Opt_gm0511 '主要潮位選択用
        Txt_Wv(i, j) = Txt_gm0501 '主要潮位選択表示用
        Pnl_Wv(i, j) = Pnl_gm0501  '主要潮位選択表示枠

        j = j + 1
        Opt_Wv(i, j) = Opt_gm0512 '主要潮位選択用
        Txt_Wv(i, j) = Txt_gm0502 '主要潮位選択表示用
        Pnl_Wv(i, j) = Pnl_gm0502  '主要潮位選択表示枠

        j = j + 1
        Opt_Wv(i, j) = Opt_gm0513 '主要潮位選択用
        Txt_Wv(i, j) = Txt_gm0503 '主要潮位選択表示用
        Pnl_Wv(i, j) = Pnl_gm0503  '主要潮位選択表示枠
        j = j + 1
        Opt_Wv(i, j) = Opt_gm0514 '主要潮位選択用
        j = j + 1
        Opt_Wv(i, j) = Opt_gm0515 '主要潮位選択用
        j = j + 1
        Opt_Wv(i, j) = Opt_gm0516 '主要潮位選択用
        j = j + 1
        Opt_Wv(i, j) = Opt_gm0517 '主要潮位選択用
        '潮位(1)
        '平均水面
        i = i + 1
        j = 0
        Opt_Wv(i, j) = Opt_gm0520 '主要潮位選択用
        Txt_Wv(i, j) = Txt_gm0510 '主要潮位選択表示用
        Pnl_Wv(i, j) = Pnl_gm0510  '主要潮位選択表示枠

        j = j + 1
        Opt_Wv(i, j) = Opt_gm0521 '主要潮位選択用
        Txt_Wv(i, j) = Txt_gm0511 '主要潮位選択表示用
        Pnl_Wv(i, j) = Pnl_gm0511  '主要潮位選択表示枠

        j = j + 1
        Opt_Wv(i, j) = Opt_gm0522 '主要潮位選択用
        Txt_Wv(i, j) = Txt_gm0512 '主要潮位選択表示用
        Pnl_Wv(i, j) = Pnl_gm0512  '主要潮位選択表示枠

        j = j + 1
        Opt_Wv(i, j) = Opt_gm0523 '主要潮位選択用
        Txt_Wv(i, j) = Txt_gm0513 '主要潮位選択表示用
        Pnl_Wv(i, j) = Pnl_gm0513  '主要潮位選択表示枠

        j = j + 1
        Opt_Wv(i, j) = Opt_gm0524 '主要潮位選択用
        j = j + 1
        Opt_Wv(i, j) = Opt_gm0525 '主要潮位選択用
        j = j + 1
        Opt_Wv(i, j) = Opt_gm0526 '主要潮位選択用
        j = j + 1
        Opt_Wv(i, j) = Opt_gm0527 '主要潮位選択用
        For i = 0 To 1
            For j = 0 To 3
                Txt_Wv(i, j).Font = moFnt
            Next
        Next

        '潮位名
        ReDim Lbl_gm05(1, 3)
        ' Lbl_gm05 is indexed (copy, tide), the transpose of Lbl_Nmi's layout.
        i = 0
        j = 0
        Lbl_gm05(i, j) = Lbl_gm0500
        j = j + 1
        Lbl_gm05(i, j) = Lbl_gm0501
        j = j + 1
        Lbl_gm05(i, j) = Lbl_gm0502
        j = j + 1
        Lbl_gm05(i, j) = Lbl_gm0503
        i = 1
        j = 0
        Lbl_gm05(i, j) = Lbl_gm0510
        j = j + 1
        Lbl_gm05(i, j) = Lbl_gm0511
        j = j + 1
        Lbl_gm05(i, j) = Lbl_gm0512
        j = j + 1
        Lbl_gm05(i, j) = Lbl_gm0513
        '潮汐データ
        ReDim Grid_Wv(2)
        Grid_Wv(0) = GridofWave0
        Grid_Wv(1) = GridofWave1
        Grid_Wv(2) = GridofWave2
        For i = 0 To Grid_Wv.Length - 1
            ' Each grid is prepared with its own index, which Set_Grid_Wave_Data and
            ' Get_Grid_Wave_Data reuse.
            Set_Grid_Wv_A(Grid_Wv(i), i)
        Next
        ' A 2×2×5 block of 20 panels, filled in k, i, j order.
        ReDim Pnl_hat(1, 1, 4)
        k = 0
        i = 0
        j = 0
        Pnl_hat(k, i, j) = Pnl_gm5000
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5001
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5002
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5003
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5004
        i = 1
        j = 0
        Pnl_hat(k, i, j) = Pnl_gm5010
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5011
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5012
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5013
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5014
        k = 1
        i = 0
        j = 0
        Pnl_hat(k, i, j) = Pnl_gm5020
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5021
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5022
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5023
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5024

        i = 1
        j = 0
        Pnl_hat(k, i, j) = Pnl_gm5030
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5031
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5032
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5033
        j = j + 1
        Pnl_hat(k, i, j) = Pnl_gm5034

        ' Visual styles are turned off, or the page would ignore the BackColor passed in.
        For j = 0 To Tab_htC00.TabCount - 1
            Tab_htC00.TabPages(j).UseVisualStyleBackColor = False
            Tab_htC00.TabPages(j).BackColor = BackColor
        Next
        Gpb_gm0501.Visible = False

    End Sub

    ''' <summary>
    ''' Fills the screen from NORNELOR.khn and NORNELOR.Njk. Get_TabData_Wav writes the same Njk fields back.
    ''' </summary>
    Public Sub Set_TabData_Wav()
        Dim AryIndex(3) As Integer
        Dim Ary_Tnm(1, 3), sw_Tnm(3) As Integer
        Dim i, j, j2, k, k2 As Integer

        '境界条件
        For i = 0 To 3
            ' All counts start at zero, so an absent case class leaves its page hidden.
            AryIndex(i) = 0
        Next i

        '水位データ
        GNum = -1
        ' Pages are removed from the end so the indices still to be removed stay valid.
        For i = Tab_C005.TabPages.Count - 1 To 0 Step -1
            Tab_C005.TabPages.RemoveAt(i)
        Next
        ' Example: b_case(2,4)≠0 and b_case(0,5)≠0 with sw_Twd = 0. This gives AryIndex =
        ' {0,0,1,0} and Ary_Tnm(0,2) = 1, so only Tab_PWv(2) is shown. Column 5 is counted only
        ' when sw_Twd is nonzero.
        For j = 0 To 3
            For k = 0 To 5
                If NORNELOR.khn.b_case(j, k) <> 0 Then
                    Select Case k
                        Case 0, 1

                            AryIndex(0) += 1
                        Case 2, 3

                            AryIndex(1) += 1
                        Case 4
                            '水位選択数
                            '水位時系列データ数
                            AryIndex(2) += 1

                            Ary_Tnm(0, j) += 1
                        Case 5
                            If NORNELOR.khn.sw_Twd <> 0 Then
                                AryIndex(3) += 1
                                Ary_Tnm(1, j) += 1
                            End If
                    End Select
                End If
            Next
        Next
        For i = 0 To 3
            ' The integer count converts to Boolean: any nonzero count shows the page.
            If AryIndex(i) Then
                Tab_C005.TabPages.Add(Tab_PWv(i))
            End If
        Next

        Set_Cmb_GPow_Joken()

        '潮位名
        For j = 0 To 3
            For k = 0 To 1
                ' An empty name is replaced by a numbered default, e.g. tide index 2 shows
                ' "潮位(3)".
                If NORNELOR.khn.k_name(j) = "" Then
                    Lbl_gm05(k, j).Text = "潮位(" & CStr(j + 1) & ")"
                Else
                    Lbl_gm05(k, j).Text = NORNELOR.khn.k_name(j)
                End If
            Next

            '伝搬可能潮位
            For k = 0 To 1
                Lbl_Nmi(j, k).Text = Format(NORNELOR.khn.k_choi(j), "#0.000")
            Next
        Next

        ' kij 0 selects Opt_gm0500. Any other value selects Opt_gm0501, and Get_TabData_Wav saves
        ' that back as 1.
        j = NORNELOR.Njk.kij
        If j = 0 Then
            Opt_gm0500.Checked = True
        Else
            Opt_gm0501.Checked = True
        End If
        j = NORNELOR.Njk.sw_gd
        If j = 0 Then
            Opt_gm0505.Checked = True
        Else
            Opt_gm0506.Checked = True
        End If

        '潮位データ
        '平均水面
        For k = 0 To 1
            For k2 = 0 To 1
                ' The stored switch (expected 0 or 1) picks one button of the pair. Example:
                ' htg(1).hts_sw(1) = 1 gives 1 + 4 + 2 = 7.
                Opt_Wv(0, NORNELOR.Njk.htg(k).hts_sw(k2) + 4 * k + k2 * 2).Checked = True
                Txt_Wv(0, k * 2 + k2).Text = Format(NORNELOR.Njk.htg(k).hts_ps(k2), "#0.000")
            Next
        Next
        '潮位(1)
        '平均水面
        For k = 0 To 1
            For k2 = 0 To 1
                Opt_Wv(1, NORNELOR.Njk.htd(k).hts_sw(k2) + 4 * k + k2 * 2).Checked = True
                Txt_Wv(1, k * 2 + k2).Text = Format(NORNELOR.Njk.htd(k).hts_ps(k2), "#0.000")
            Next
        Next
        '潮位データ
        For j = 0 To 1
            '境界条件
            For j2 = 0 To 3
                ' The j-th row of Ary_Tnm is copied because SetTabData_Tnm takes a one-dimensional
                ' per-tide count array.
                sw_Tnm(j2) = Ary_Tnm(j, j2)
            Next
            frmTnm(j).SetTabData_Tnm(AryIndex(j + 2), sw_Tnm)


        Next

        ' swa is 1-based, so values 1..3 select Opt_hat(0..2).
        Opt_hat(NORNELOR.Njk.swa - 1).Checked = True
        Set_Grid_Wave_Visible_Data()
        For j = 0 To 1
            ' Only grids 0 and 1 are loaded here; grid 2 is read back in Get_TabData_Wav through
            ' the combo selection.
            Set_Grid_Wave_Data(Grid_Wv(j), j)
        Next
    End Sub
    ''' <summary>
    ''' Writes the option choices, typed levels and grid contents back into NORNELOR.Njk.
    ''' </summary>
    Public Sub Get_TabData_Wav()
        Dim j, k, k2 As Integer
        Dim sw As Boolean

        '境界条件
        sw = Opt_gm0500.Checked
        ' The inverse of the mapping in Set_TabData_Wav: option 0500 gives 0 and anything else
        ' gives 1.
        If sw = True Then
            NORNELOR.Njk.kij = 0
        Else
            NORNELOR.Njk.kij = 1
        End If
        sw = Opt_gm0505.Checked
        If sw = True Then
            NORNELOR.Njk.sw_gd = 0
        Else
            NORNELOR.Njk.sw_gd = 1
        End If

        '潮位データ
        '平均水面
        For k = 0 To 1
            For k2 = 0 To 1
                ' Only the first button of each pair is tested: checked gives 0, otherwise 1,
                ' which mirrors the index used when loading.
                sw = Opt_Wv(0, 4 * k + k2 * 2).Checked
                If sw = True Then
                    NORNELOR.Njk.htg(k).hts_sw(k2) = 0
                Else
                    NORNELOR.Njk.htg(k).hts_sw(k2) = 1
                End If
                NORNELOR.Njk.htg(k).hts_ps(k2) = Val(Txt_Wv(0, k * 2 + k2).Text)
            Next
        Next
        ' htg(1) is overwritten with htg(0), so after saving it always matches the first pair,
        ' whatever the second row-0 controls held.
        k = 1
        k2 = 0
        For j = 0 To 1
            NORNELOR.Njk.htg(k).hts_ps(j) = NORNELOR.Njk.htg(k2).hts_ps(j)
            NORNELOR.Njk.htg(k).hts_sw(j) = NORNELOR.Njk.htg(k2).hts_sw(j)
        Next
        '潮位(1)
        '平均水面
        For k = 0 To 1
            For k2 = 0 To 1
                sw = Opt_Wv(1, 4 * k + k2 * 2).Checked
                If sw = True Then
                    NORNELOR.Njk.htd(k).hts_sw(k2) = 0
                Else
                    NORNELOR.Njk.htd(k).hts_sw(k2) = 1
                End If
                NORNELOR.Njk.htd(k).hts_ps(k2) = Val(Txt_Wv(1, k * 2 + k2).Text)
            Next
        Next
        ' j ends as the index of the first checked option, and swa stores it 1-based.
        For j = 0 To Opt_hat.Length - 1
            If Opt_hat(j).Checked = True Then
                Exit For
            End If
        Next
        NORNELOR.Njk.swa = j + 1
        j = NORNELOR.Njk.swa - 1
        ' For the third option, j is replaced by the position of page "Tab_htP00" in Tab_htC00,
        ' and that grid is read instead. Example: if Tab_htP00 is the first page, Grid_Wv(0) is
        ' used.
        If j = 2 Then
            For j = 0 To Tab_htC00.TabPages.Count - 1
                If Tab_htC00.TabPages(j).Name = "Tab_htP00" Then
                    Exit For
                End If
            Next
        End If
        Get_Grid_Wave_Data(Grid_Wv(j), j)

        ' Grid 2 is read only when the combo has entries. G_Num maps the selected entry to the
        ' GNum passed to the reader.
        If Cmb_gm0500.Items.Count > 0 Then

            GNum = G_Num(Cmb_gm0500.SelectedIndex)
            Get_Grid_Wave_GPow_Data(Grid_Wv(2), GNum)
        End If

        ' Each sub-form writes back its own page data after the main fields.
        For j = 0 To 1
            '境界条件
            frmTnm(j).GetTabData_Tnm()
        Next
    End Sub

End Class
