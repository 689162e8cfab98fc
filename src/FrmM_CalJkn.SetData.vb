' Fills the calculation-conditions form from the shared NORNELOR project data (its khn, Cal and
' Dos parts). Set_Control_Cal prepares the form: it creates the font and the drawing surface, sets
' up the grid and combo boxes, and gathers the numbered text boxes and option buttons into arrays
' that later code reaches by index. Set_TabData_Cal then calls Set_Dsp for the label wording and
' writes each stored value into those arrays and controls. Set_TabData_Cal reads Txt_gm80,
' Opt_gm83, Pic_bm and other members that Set_Control_Cal assigns, so Set_Control_Cal must run
' first.
Option Explicit On

Partial Public Class FrmM_CalJkn
    Inherits System.Windows.Forms.Form

    Private Sub FrmM_CalJkn_Load(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Picks the label wording from the project switches. The 永続状態/L1地震動 set is used only when
    ''' NORNELOR.khn.sw_kjn and NORNELOR.khn.sw_BKS are both 0. Any other combination gives dsw = 1 and the
    ''' 常時/地震時 wording.
    ''' </summary>
    Private Sub Set_Dsp()

        Dim stmp(3) As String, dsw As Integer
        If NORNELOR.khn.sw_kjn = 0 Then
            If NORNELOR.khn.sw_BKS = 0 Then
                dsw = 0
            Else
                dsw = 1
            End If
        Else
            dsw = 1
        End If
        If dsw = 0 Then
            stmp(0) = "永続状態"
            stmp(1) = "L1地震動"
            stmp(2) = "永続状態"
            stmp(3) = "L1地震動"
        Else
            stmp(0) = "常時"
            stmp(1) = "地震時"
            ' The versions used for index 2 and 3 are padded with spaces; only index 3 is used
            ' below, as the tab caption.
            stmp(2) = "　常時　"
            stmp(3) = " 地震時 "
        End If

        ' Both group boxes can be edited only in the 常時/地震時 case, so with both switches at 0 they
        ' are disabled.
        Gpb_gm0800.Enabled = (dsw = 1)
        Gpb_gm0804.Enabled = (dsw = 1)

        ' Labels 61 and 623 and group box 0400 take the first wording, and labels 62 and 622 and
        ' group box 0854 take the second. The tab gets padded index 3, so with dsw = 1 it reads "
        ' 地震時 ".
        Label61.Text = stmp(0)
        Label62.Text = stmp(1)
        Label623.Text = stmp(0)
        Label622.Text = stmp(1)
        Gpb_gm0400.Text = stmp(0)
        Gpb_gm0854.Text = stmp(1)
        Tab_P081.Text = stmp(3)
    End Sub
    '<comment>
    '******************************************************************************
    '''<summary>     フレームの色の設定                                           </summary>
    '''<param name="sw"></param>
    '''<param name="Grid_On_BkColor"></param>
    '''<remarks ></remarks>
    '''<history>
    '''    IN     : OUT
    ''' 2008/01/26 : 2008/01/26
    ''' </history>
    '******************************************************************************
    '</comment>
    Public Sub Set_Control_Cal(ByVal sw As Integer, ByVal Grid_On_BkColor As Color)

        Dim i As Integer

        ' A new font object is created on every call and is later given to every text box in the
        ' four text arrays.
        moFnt = New Font("ＭＳ ゴシック", 11)   'フォントオブジェクトの生成

        'イメージリスト１番目のビットマップをテンプレートとしてコピー
        Pic_gm = Pic_gm0800
        ' Pic_gm is the Pic_gm0800 control itself. Its image is replaced by a blank bitmap the
        ' size of its client area, and Pic_bm draws on that bitmap. Set_TabData_Cal passes both to
        ' Draw_Gmn.Draw_Jsn_CD.
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)

        Pic_bm = Graphics.FromImage(Pic_gm.Image)   '設定場所のPictureBox に設定
        ' GcImg0 holds three entries. Entries 0 and 2 are both the first image list image, and
        ' entry 1 is the second.
        ReDim GcImg0(2)
        GcImg0(0) = ImageList1.Images(0)
        GcImg0(1) = ImageList1.Images(1)
        GcImg0(2) = ImageList1.Images(0)

        ' The grid's check-on colour is replaced only when sw is nonzero. With sw = 0 the grid
        ' keeps its current colour before Set_Grid_CalJoken configures it.
        If sw <> 0 Then
            GridofCalJoken.AEC_CellColorCheckOn = Grid_On_BkColor
        End If
        Set_Grid_CalJoken(GridofCalJoken)

        'テキスト配列に入力枠コントロールを代入
        ReDim Txt_gm80(12)
        ' Txt_gm80(0..12) map to Txt_gm0800..Txt_gm0812 in order. Set_TabData_Cal depends on this
        ' order: 0 to 2, 4 to 6 and 10 to 12 are level triples, 3 is row_lh, and 7 to 9 are Alph,
        ' mrm_nir and dlen.
        i = 0
        Txt_gm80(i) = Txt_gm0800
        i = i + 1
        Txt_gm80(i) = Txt_gm0801
        i = i + 1
        Txt_gm80(i) = Txt_gm0802
        i = i + 1
        Txt_gm80(i) = Txt_gm0803
        i = i + 1
        Txt_gm80(i) = Txt_gm0804
        i = i + 1
        Txt_gm80(i) = Txt_gm0805
        i = i + 1
        Txt_gm80(i) = Txt_gm0806
        i = i + 1
        Txt_gm80(i) = Txt_gm0807
        i = i + 1
        Txt_gm80(i) = Txt_gm0808
        i = i + 1
        Txt_gm80(i) = Txt_gm0809
        i = i + 1
        Txt_gm80(i) = Txt_gm0810
        i = i + 1
        Txt_gm80(i) = Txt_gm0811
        i = i + 1
        Txt_gm80(i) = Txt_gm0812

        ReDim Txt_gm82(10)
        ' Txt_gm82(0..10) map to Txt_gm0820..Txt_gm0830. The index layout is spelled out where
        ' Set_TabData_Cal fills them.
        i = 0
        Txt_gm82(i) = Txt_gm0820
        i = i + 1
        Txt_gm82(i) = Txt_gm0821
        i = i + 1
        Txt_gm82(i) = Txt_gm0822
        i = i + 1
        Txt_gm82(i) = Txt_gm0823
        i = i + 1
        Txt_gm82(i) = Txt_gm0824
        i = i + 1
        Txt_gm82(i) = Txt_gm0825
        i = i + 1
        Txt_gm82(i) = Txt_gm0826
        i = i + 1
        Txt_gm82(i) = Txt_gm0827
        i = i + 1
        Txt_gm82(i) = Txt_gm0828
        i = i + 1
        Txt_gm82(i) = Txt_gm0829
        i = i + 1
        Txt_gm82(i) = Txt_gm0830

        ReDim Opt_gm83(5)
        ' Six options in two groups of three. Indexes 0 to 2 follow joj_ndt_sw and indexes 3 to 5
        ' follow jsn_ndt_sw.
        i = 0
        Opt_gm83(i) = Opt_gm0830
        i = i + 1
        Opt_gm83(i) = Opt_gm0831
        i = i + 1
        Opt_gm83(i) = Opt_gm0832
        i = i + 1
        Opt_gm83(i) = Opt_gm0833
        i = i + 1
        Opt_gm83(i) = Opt_gm0834
        i = i + 1
        Opt_gm83(i) = Opt_gm0835

        ReDim Txt_gm84(1)
        i = 0
        Txt_gm84(i) = Txt_gm0840
        i = i + 1
        Txt_gm84(i) = Txt_gm0841

        ReDim Opt_gm85(6), Opt_gm86(9)
        i = 0
        Opt_gm85(i) = Opt_gm0850
        i = i + 1
        Opt_gm85(i) = Opt_gm0851
        i = i + 1
        Opt_gm85(i) = Opt_gm0852
        i = i + 1
        Opt_gm85(i) = Opt_gm0853

        ' Opt_gm86 holds Opt_gm0860..0869 at indexes 0 to 9. Set_TabData_Cal reaches them at
        ' offsets 4 (pdw_sw) and 6 (mkk_snd_sw).
        i = 0
        Opt_gm86(i) = Opt_gm0860
        i = i + 1
        Opt_gm86(i) = Opt_gm0861
        i = i + 1
        Opt_gm86(i) = Opt_gm0862
        i = i + 1
        Opt_gm86(i) = Opt_gm0863
        i = i + 1
        Opt_gm86(i) = Opt_gm0864
        i = i + 1
        Opt_gm86(i) = Opt_gm0865
        i = i + 1
        Opt_gm86(i) = Opt_gm0866
        i = i + 1
        Opt_gm86(i) = Opt_gm0867
        i = i + 1
        Opt_gm86(i) = Opt_gm0868
        i = i + 1
        Opt_gm86(i) = Opt_gm0869

        ReDim Chk_gm86(1)
        Chk_gm86(0) = Chk_gm0860
        Chk_gm86(1) = Chk_gm0861

        ReDim Txt_Siji(8)
        ' Txt_Siji(0..8) map to Txt_gm0850..Txt_gm0858.
        i = 0
        Txt_Siji(i) = Txt_gm0850
        i = i + 1
        Txt_Siji(i) = Txt_gm0851
        i = i + 1
        Txt_Siji(i) = Txt_gm0852
        i = i + 1
        Txt_Siji(i) = Txt_gm0853
        i = i + 1
        Txt_Siji(i) = Txt_gm0854
        i = i + 1
        Txt_Siji(i) = Txt_gm0855
        i = i + 1
        Txt_Siji(i) = Txt_gm0856
        i = i + 1
        Txt_Siji(i) = Txt_gm0857
        i = i + 1
        Txt_Siji(i) = Txt_gm0858


        ' Both combo boxes are filled here, before Set_TabData_Cal selects items in them by index.
        Set_Cmb_Snd_C(Cmb_gm0800)
        Set_Cmb_Sta_E(Cmb_gm0801)

        Get_NrNq_Data()

        'フォント設定
        For i = 0 To Txt_gm80.Length - 1
            Txt_gm80(i).Font = moFnt
        Next i
        For i = 0 To Txt_Siji.Length - 1
            Txt_Siji(i).Font = moFnt
        Next i
        For i = 0 To Txt_gm82.Length - 1
            Txt_gm82(i).Font = moFnt
        Next i
        For i = 0 To Txt_gm84.Length - 1
            Txt_gm84(i).Font = moFnt
        Next i
        ' Moves panel 0881 onto panel 0882's position and label 0882 onto label 0881's, so each
        ' pair occupies one spot.
        Pnl_gm0881.Location = Pnl_gm0882.Location
        Lbl_gm0882.Location = Lbl_gm0881.Location

    End Sub
    '<comment>
    '******************************************************************************
    '''<summary>      タブデータの設定                                            </summary>
    '''<remarks ></remarks>
    '''<history>
    '''    IN     : OUT
    ''' 2008/01/26 : 2008/01/26
    ''' </history>
    '******************************************************************************
    '</comment>
    Public Sub Set_TabData_Cal()

        Dim i As Integer

        ' Sets the wording and group box enabling from the switches before any values are shown.
        Set_Dsp()


        '荷重直交X・Y方向定義
        Call Draw_Gmn.Draw_Jsn_CD(Pic_bm, Pic_gm, 0)


        '--------------------------------------------------------------------
        '   ＣＧ表示 
        '--------------------------------------------------------------------
        Call Set_Visible_And_Dsp_Cal(GridofCalJoken, NORNELOR.khn.sw_kjn, NORNELOR.khn.sw_kzo)
        Call Set_Grid_CalJoken_Data(GridofCalJoken)

        ' Each switch checks one option button. A value with no matching Case checks none and
        ' leaves the previous state in place; for example, Fre_sw_ktn = 2 changes nothing.
        Select Case NORNELOR.Cal.Fre_sw_ktn
            Case 0
                Opt_gm0800.Checked = True
            Case 1
                Opt_gm0801.Checked = True
        End Select

        Select Case NORNELOR.Cal.Fre_Ks_Cal_sw
            Case 0
                Opt_gm0802.Checked = True
            Case 1
                Opt_gm0803.Checked = True
        End Select

        Gpb_gm0803.Visible = True

        Select Case NORNELOR.Cal.Cal_yt_Ork
            Case 0
                Opt_gm0810.Checked = True
            Case 1
                Opt_gm0811.Checked = True
        End Select

        Select Case NORNELOR.Cal.BL_sw
            Case 0
                Opt_gm0812.Checked = True
            Case 1
                Opt_gm0813.Checked = True
        End Select

        ' Cal_kgn is used directly as an item index. A value outside the list that Set_Cmb_Sta_E
        ' filled throws ArgumentOutOfRangeException.
        Cmb_gm0801.Text = Cmb_gm0801.Items(NORNELOR.Cal.Cal_kgn)


        ' One loop fills three triples at offsets 0, 4 and 10. For example, i = 1 writes boxes 1,
        ' 5 and 11. "#0.000" turns 0.2 into "0.200".
        For i = 0 To 2
            Txt_gm80(i + 0).Text = Format(NORNELOR.Cal.Fre_Ks_Level(i), "#0.000")
            Txt_gm80(i + 4).Text = Format(NORNELOR.Cal.Tzi_Ks_level(i), "#0.000")
            Txt_gm80(i + 10).Text = Format(NORNELOR.Cal.Tzi_DS_level(i), "#0.000")
        Next i

        Select Case NORNELOR.Cal.row_mtsw
            Case 0
                Opt_gm0805.Checked = True
            Case 1
                Opt_gm0806.Checked = True
        End Select

        ' Index 3 sits between the Fre and Tzi Ks triples.
        Txt_gm80(3).Text = Format(NORNELOR.Cal.row_lh, "#0.0")

        Select Case NORNELOR.Cal.Tzi_sw_ktn
            Case 0
                Opt_gm0820.Checked = True
            Case 1
                Opt_gm0821.Checked = True
        End Select

        Select Case NORNELOR.Cal.Tzi_Ks_Cal_sw
            Case 0
                Opt_gm0822.Checked = True
            Case 1
                Opt_gm0823.Checked = True
            Case 2
                Opt_gm0824.Checked = True
        End Select

        Select Case NORNELOR.Cal.Tzi_DS_Cal_sw
            Case 0
                Opt_gm0825.Checked = True
            Case 1
                Opt_gm0826.Checked = True
            Case 2
                Opt_gm0827.Checked = True
        End Select
        Txt_gm80(7).Text = Format(NORNELOR.Cal.Alph, "#0.00")
        Txt_gm80(8).Text = Format(NORNELOR.Cal.mrm_nir, "#0.000")
        Txt_gm80(9).Text = Format(NORNELOR.Cal.dlen, "#0.000")

        Select Case NORNELOR.Cal.lnsw
            Case 0
                Chk_gm0800.Checked = False
            Case 1
                Chk_gm0800.Checked = True
        End Select

        Select Case NORNELOR.Cal.sw_Marume
            Case 0
                Opt_gm0814.Checked = True
            Case 1
                Opt_gm0815.Checked = True
        End Select

        ' Txt_gm82 layout: 0 is CBunbo, 1–2 KhAlpha, 3–4 SdhKaku, 5–6 SshKaku, 7 BH_doj, and 8–10
        ' hold Ds(0..2).ckjn.
        Txt_gm82(0).Text = Format(NORNELOR.Dos.CBunbo, "#0.0")
        For i = 0 To 1
            Txt_gm82(i + 1).Text = Format(NORNELOR.Dos.KhAlpha(i), "#0.0")
            Txt_gm82(i + 3).Text = Format(NORNELOR.Dos.SdhKaku(i), "#0.0")
            Txt_gm82(i + 5).Text = Format(NORNELOR.Dos.SshKaku(i), "#0.0")
        Next i

        For i = 0 To 2
            Txt_gm82(i + 8).Text = Format(NORNELOR.Dos.Ds(i).ckjn, "#0.000")
        Next i
        Txt_gm82(7).Text = Format(NORNELOR.Dos.BH_doj, "#0.0")

        ' The switch value plus the group offset picks the option. For example, jsn_ndt_sw = 1
        ' checks Opt_gm83(4), which is Opt_gm0834. A value outside 0 to 2 indexes past the array
        ' or into the other group.
        Opt_gm83(NORNELOR.Dos.joj_ndt_sw + 0).Checked = True
        Opt_gm83(NORNELOR.Dos.jsn_ndt_sw + 3).Checked = True
        ' jsn_ndfusw must be a valid index into the items added by Set_Cmb_Snd_C.
        Cmb_gm0800.SelectedIndex = NORNELOR.Dos.jsn_ndfusw

        Txt_gm84(0).Text = Format(NORNELOR.Cal.snd, "0.00")

        Txt_gm84(1).Text = Format(NORNELOR.Cal.mkk_snd, "0.00")

        '----< 地表面規定値の選択 >---
        Opt_gm86(NORNELOR.Cal.mkk_snd_sw + 6).Checked = True
        ' pdw_sw = 1 checks Opt_gm86(5), which is Opt_gm0865. mkk_snd_sw = 2 checks Opt_gm86(8),
        ' which is Opt_gm0868.
        Opt_gm86(NORNELOR.Cal.pdw_sw + 4).Checked = True

        ' The label copies the caption of the ground-surface option that was just checked.
        Lbl_gm0001.Text = Opt_gm86(NORNELOR.Cal.mkk_snd_sw + 6).Text

        ' These controls are the same ones stored in Opt_gm85(0..3), set here by name.
        Select Case NORNELOR.Cal.rwl_sw
            Case 0
                Opt_gm0850.Checked = True
            Case 1
                Opt_gm0851.Checked = True
        End Select

        Select Case NORNELOR.Cal.lwl_sw
            Case 0
                Opt_gm0852.Checked = True
            Case 1
                Opt_gm0853.Checked = True
        End Select

        ' hokan_sw values 0 to 3 match Opt_gm86(0..3).
        Select Case NORNELOR.Cal.hokan_sw
            Case 0
                Opt_gm0860.Checked = True
            Case 1
                Opt_gm0861.Checked = True
            Case 2
                Opt_gm0862.Checked = True
            Case 3
                Opt_gm0863.Checked = True
        End Select

        Select Case NORNELOR.Cal.mComp_SW_DL10
            Case 0
                Chk_gm0860.Checked = False
            Case 1
                Chk_gm0860.Checked = True
        End Select

        Select Case NORNELOR.Cal.mComp_SW_10Dp
            Case 0
                Chk_gm0861.Checked = False
            Case 1
                Chk_gm0861.Checked = True
        End Select

        ' Hidden every time, whatever the data holds.
        Gpb_gm0850.Visible = False

        Select Case NORNELOR.Cal.Sj.swS
            Case 0
                Opt_gm0880.Checked = True
            Case 1
                Opt_gm0881.Checked = True
        End Select

        ' Unlike the other switches, any nonzero value falls to Case Else, so one of the two
        ' options is always checked.
        Select Case NORNELOR.Cal.Sj.sw_cal_s_Nrq
            Case 0
                Opt_gm0882.Checked = True
            Case Else
                Opt_gm0883.Checked = True
        End Select

        ' Txt_Siji layout: 0–1 Gnm, 2 Bta, 3 Fai, 4 Nrs, 5 Nqs, 6 C0d, 7 Ckd, 8 Kjn. Bta uses two
        ' decimals and Fai uses one.
        For i = 0 To 1
            Txt_Siji(i).Text = Format(NORNELOR.Cal.Sj.Gnm(i), "#0.000")
        Next i

        i = 2
        Txt_Siji(i).Text = Format(NORNELOR.Cal.Sj.Bta, "#0.00")
        i = i + 1
        Txt_Siji(i).Text = Format(NORNELOR.Cal.Sj.Fai, "#0.0")
        i = i + 1
        Txt_Siji(i).Text = Format(NORNELOR.Cal.Sj.Nrs, "#0.000")
        i = i + 1
        Txt_Siji(i).Text = Format(NORNELOR.Cal.Sj.Nqs, "#0.000")
        i = i + 1
        Txt_Siji(i).Text = Format(NORNELOR.Cal.Sj.C0d, "#0.000")
        i = i + 1
        Txt_Siji(i).Text = Format(NORNELOR.Cal.Sj.Ckd, "#0.000")
        i = i + 1
        Txt_Siji(i).Text = Format(NORNELOR.Cal.Sj.Kjn, "#0.000")
        i = i + 1


    End Sub
End Class
