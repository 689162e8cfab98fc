' Moves the calculation-condition tab's values between the form's controls and the shared NORNELOR
' record, and detects edits by comparing NORNELOR with CDY. It also sets up and sizes the five-row
' method grid and handles the tab's control events. Get_TabData_Cal reads every control into
' NORNELOR.Cal and NORNELOR.Dos, calling Get_Grid_CalJoken_Data for the grid switches.
' Chk_TabData_Cal compares only NORNELOR with CDY, so edits made in the controls show up there
' only after that read has run. Set_Grid_CalJoken shapes the grid, Set_Grid_CalJoken_Data paints
' it from Cal_sw, and Set_Visible_And_Dsp_Cal hides rows and resizes it. The event handlers take
' indices from digits in control names to choose status messages, number formats and which diagram
' to redraw.
Option Strict Off
Option Explicit On

Imports System.Math
Partial Public Class FrmM_CalJkn
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' 計算条件タブ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Get_TabData_Cal()
        ' ON_ is True, so each "Checked = ON_" test is simply a test of Checked: a checked first
        ' button of a pair stores 0, and anything else stores 1.
        Dim ON_ As Boolean = True       ' 0:OFF 1:ON
        Dim i As Integer                ' 汎用
        Dim j As Integer                ' 汎用

        '計算方法
        Call Get_Grid_CalJoken_Data(GridofCalJoken)
        '根入れ長さ算定方法
        If Opt_gm0800.Checked = ON_ Then NORNELOR.Cal.Fre_sw_ktn = 0 Else NORNELOR.Cal.Fre_sw_ktn = 1
        '根入れ部分切り返しせん断抵抗角
        If Opt_gm0802.Checked = ON_ Then NORNELOR.Cal.Fre_Ks_Cal_sw = 0 Else NORNELOR.Cal.Fre_Ks_Cal_sw = 1
        '根入れ部分の切り返し根入れ長さの算出方法
        If Opt_gm0810.Checked = ON_ Then NORNELOR.Cal.Cal_yt_Ork = 0 Else NORNELOR.Cal.Cal_yt_Ork = 1
        '根入れの符号（「＋」を使用）
        If Opt_gm0812.Checked = ON_ Then NORNELOR.Cal.BL_sw = 0 Else NORNELOR.Cal.BL_sw = 1

        ' Txt_gm80 is read in blocks: indices 0–2, 4–6 and 10–12 fill the three-level arrays,
        ' while 3, 7, 8 and 9 hold single values read below. For i = 1 the loop reads boxes 1, 5
        ' and 11. Val gives 0 for empty or non-numeric text and reads only the leading number of
        ' text such as "12abc" as 12.
        For i = 0 To 2
            '切り返し地盤の内部摩擦角
            NORNELOR.Cal.Fre_Ks_Level(i) = Val(Me.Txt_gm80(i + 0).Text)
            '切り返し地盤の単位体積重量
            NORNELOR.Cal.Tzi_Ks_level(i) = Val(Me.Txt_gm80(i + 4).Text)
            '掘削側の単位体積重量
            NORNELOR.Cal.Tzi_DS_level(i) = Val(Me.Txt_gm80(i + 10).Text)
        Next i
        '掘削側行の適用
        NORNELOR.Cal.row_lh = Val(Me.Txt_gm80(3).Text)
        ' Switch for the excavation-side row option: 0 when Opt_gm0805 is checked, otherwise 1.
        If Opt_gm0805.Checked = ON_ Then NORNELOR.Cal.row_mtsw = 0 Else NORNELOR.Cal.row_mtsw = 1
        '内部摩擦角の算出方法 根入れ部分の切り返し土圧 単位体積重量 掘削側の単位体積重量
        If Opt_gm0820.Checked = ON_ Then NORNELOR.Cal.Tzi_sw_ktn = 0 Else NORNELOR.Cal.Tzi_sw_ktn = 1
        '切り返し地盤の内部摩擦角
        If Opt_gm0822.Checked = ON_ Then : NORNELOR.Cal.Tzi_Ks_Cal_sw = 0
        ElseIf Opt_gm0823.Checked = ON_ Then : NORNELOR.Cal.Tzi_Ks_Cal_sw = 1
        Else : NORNELOR.Cal.Tzi_Ks_Cal_sw = 2
        End If
        '掘削側の単位体積重量
        If Opt_gm0825.Checked = ON_ Then : NORNELOR.Cal.Tzi_DS_Cal_sw = 0
        ElseIf Opt_gm0826.Checked = ON_ Then : NORNELOR.Cal.Tzi_DS_Cal_sw = 1
        Else : NORNELOR.Cal.Tzi_DS_Cal_sw = 2
        End If

        'α， m/n， 底幅係数コンボ ********************************************
        NORNELOR.Cal.Alph = Val(Me.Txt_gm80(7).Text)             'α
        NORNELOR.Cal.mrm_nir = Val(Me.Txt_gm80(8).Text)          'm/n
        NORNELOR.Cal.dlen = Val(Me.Txt_gm80(9).Text)    '底幅係数

        ' Cal_kgn becomes the position of the first combo item whose text equals the combo's
        ' current text, so a text matching the third item stores 2. If the text matches no item,
        ' Cal_kgn keeps its previous value.
        For i = 0 To Cmb_gm0801.Items.Count - 1
            ' With Option Strict Off, the Object item is compared late-bound against the String
            ' text.
            If Me.Cmb_gm0801.Text = Me.Cmb_gm0801.Items(i) Then
                NORNELOR.Cal.Cal_kgn = i
                Exit For
            End If
        Next i
        '端数処理 (丸め計算)
        If Opt_gm0814.Checked = ON_ Then NORNELOR.Cal.sw_Marume = 0 Else NORNELOR.Cal.sw_Marume = 1
        '道示地震時最適階判定用条件 ********************************************
        '地表面水平震度
        NORNELOR.Dos.CBunbo = Val(Txt_gm82(0).Text)
        ' Txt_gm82 layout: 0 is CBunbo, 1–2 KhAlpha, 3–4 SdhKaku, 5–6 SshKaku, 7 BH_doj, and 8–10
        ' the three Ds(i).ckjn values.
        For i = 0 To 1
            NORNELOR.Dos.KhAlpha(i) = Val(Txt_gm82(i + 1).Text)
            NORNELOR.Dos.SdhKaku(i) = Val(Txt_gm82(i + 3).Text)
            NORNELOR.Dos.SshKaku(i) = Val(Txt_gm82(i + 5).Text)
        Next i
        'B/H
        NORNELOR.Dos.BH_doj = Val(Txt_gm82(7).Text)
        For i = 0 To 2
            NORNELOR.Dos.Ds(i).ckjn = Val(Txt_gm82(i + 8).Text)
        Next i
        'ラジオボタン地震時掘削側... 奥迫式 岡部式 Caquot式
        For i = 0 To 2
            ' There is no Exit For, so the last checked of Opt_gm83(0..2) decides the value. If
            ' none is checked, joj_ndt_sw keeps its earlier value.
            If Opt_gm83(i).Checked = True Then NORNELOR.Dos.joj_ndt_sw = i
        Next i
        'ラジオボタン地震時切り返し側 奥迫式 岡部式 Caquot式
        For i = 0 To 2
            ' Opt_gm83(3..5) map to jsn_ndt_sw 0..2, with the same last-wins and keep-if-none
            ' behavior.
            If Opt_gm83(i + 3).Checked = True Then NORNELOR.Dos.jsn_ndt_sw = i
        Next i
        ' SelectedIndex is -1 when no item is selected, and that -1 is stored as is.
        NORNELOR.Dos.jsn_ndfusw = Cmb_gm0800.SelectedIndex
        '背面側土圧 ********************************************
        ' 掘削側の墨出し寸法と土圧計算法
        NORNELOR.Cal.snd = Val(Txt_gm84(0).Text)     '掘削側の墨出し寸法
        NORNELOR.Cal.mkk_snd = Val(Txt_gm84(1).Text) '切り返し側の土圧計算法
        ' Opt_gm86 is shared by three settings: 0–3 give hokan_sw, 4–5 give pdw_sw and 6–9 give
        ' mkk_snd_sw. For example, Opt_gm86(7) checked stores mkk_snd_sw = 1. Exit For makes the
        ' first checked button win, and if none is checked the value is left unchanged.
        For i = 0 To 3
            If Opt_gm86(i + 6).Checked = True Then NORNELOR.Cal.mkk_snd_sw = i : Exit For
        Next i

        '切り返し土圧および有効上載荷重の作用方向
        For i = 0 To 1
            ' Opt_gm86(4) gives pdw_sw 0 and Opt_gm86(5) gives 1.
            If Opt_gm86(i + 4).Checked = True Then NORNELOR.Cal.pdw_sw = i : Exit For
        Next i
        '地表面水位の考慮
        If Chk_gm0800.Checked = False Then NORNELOR.Cal.lnsw = 0 Else NORNELOR.Cal.lnsw = 1
        '掘削側の背面側
        If Opt_gm0850.Checked = ON_ Then : NORNELOR.Cal.rwl_sw = 0
        Else : NORNELOR.Cal.rwl_sw = 1
        End If
        '切り返し側の背面側
        If Opt_gm0852.Checked = ON_ Then : NORNELOR.Cal.lwl_sw = 0
        Else : NORNELOR.Cal.lwl_sw = 1
        End If
        '換算土圧
        For i = 0 To 3
            ' Unlike the two loops above, this one has no Exit For, so the last checked of
            ' Opt_gm86(0..3) decides hokan_sw.
            If Opt_gm86(i).Checked = True Then NORNELOR.Cal.hokan_sw = i
        Next i
        '換算土圧高さの重点位置から換算土圧内錐線を求める
        If Chk_gm0860.Checked = False Then NORNELOR.Cal.mComp_SW_DL10 = 0 Else NORNELOR.Cal.mComp_SW_DL10 = 1
        '控え杭土圧の算出 登坂の方法による 杭設置間隔が
        If Chk_gm0861.Checked = False Then NORNELOR.Cal.mComp_SW_10Dp = 0 Else NORNELOR.Cal.mComp_SW_10Dp = 1


        '内部応力(S)図の作成方法 ********************************************
        If Opt_gm0880.Checked = ON_ Then NORNELOR.Cal.Sj.swS = 0 Else NORNELOR.Cal.Sj.swS = 1
        '(S)の計算方法
        If Opt_gm0882.Checked = ON_ Then NORNELOR.Cal.Sj.sw_cal_s_Nrq = 0 Else NORNELOR.Cal.Sj.sw_cal_s_Nrq = 1

        '単位体積重量
        For i = 0 To 1
            ' Txt_Siji(0) and (1) are the unit weights γ1 and γ2. The parameters start at index 2.
            NORNELOR.Cal.Sj.Gnm(i) = Val(Txt_Siji(i).Text)
        Next i
        'Sij2を読む ************
        '、β（ﾍﾞｰﾀ） ,Φ（ﾌｧｲ）, NRs, NqΦ ,C0, Kc/Coの配列に入れる
        i = 2
        ' i walks from 2 to 8 so that each Txt_Siji box lands in its own Sj field: 2 Bta, 3 Fai, 4
        ' Nrs, 5 Nqs, 6 C0d, 7 Ckd, 8 Kjn. Inserting a field here shifts every later box index.
        NORNELOR.Cal.Sj.Bta = Val(Txt_Siji(i).Text)
        i = i + 1
        NORNELOR.Cal.Sj.Fai = Val(Txt_Siji(i).Text)
        i = i + 1
        NORNELOR.Cal.Sj.Nrs = Val(Txt_Siji(i).Text)
        i = i + 1
        NORNELOR.Cal.Sj.Nqs = Val(Txt_Siji(i).Text)
        i = i + 1
        NORNELOR.Cal.Sj.C0d = Val(Txt_Siji(i).Text)
        i = i + 1
        NORNELOR.Cal.Sj.Ckd = Val(Txt_Siji(i).Text)
        ' Sij3を読む  掘削側の粘着力－M勾配による Ｋ位置等 *********
        i = i + 1
        ' i is 8 here, the last Txt_Siji box read by this method.
        NORNELOR.Cal.Sj.Kjn = Val(Txt_Siji(i).Text)

    End Sub
    ''' <summary>
    ''' タブの値に変更がなければ0を返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Chk_TabData_Cal() As Integer
        ' The result is 0 when the working data (NORNELOR) matches CDY in every compared field, and -1
        ' as soon as any one differs. The scan goes on after a difference but cannot change the
        ' result back.
        Chk_TabData_Cal = 0
        Dim i As Integer                ' 汎用
        Dim j As Integer                ' 汎用
        ' The 5 × 2 bounds match the five method rows and two check columns that
        ' Get_Grid_CalJoken_Data copies into Cal_sw.
        For j = 0 To 4
            For i = 0 To 1
                '計算方法
                If NORNELOR.Cal.Cal_sw(j, i) <> CDY.Cal.Cal_sw(j, i) Then Chk_TabData_Cal = -1
            Next i
        Next j
        '根入れ長さ算定方法
        If NORNELOR.Cal.Fre_sw_ktn <> CDY.Cal.Fre_sw_ktn Then Chk_TabData_Cal = -1
        '根入れ部分切り返しせん断抵抗角
        If NORNELOR.Cal.Fre_Ks_Cal_sw <> CDY.Cal.Fre_Ks_Cal_sw Then Chk_TabData_Cal = -1
        '根入れ部分の切り返し根入れ長さの算出方法
        If NORNELOR.Cal.Cal_yt_Ork <> CDY.Cal.Cal_yt_Ork Then Chk_TabData_Cal = -1
        'セルの方法で鉛直の釣合式により計算する
        If NORNELOR.Cal.Cal_hke_sw <> CDY.Cal.Cal_hke_sw Then Chk_TabData_Cal = -1
        'コンボ
        '//換算率設定
        If NORNELOR.Cal.Cal_kgn <> CDY.Cal.Cal_kgn Then Chk_TabData_Cal = -1
        '//α
        If NORNELOR.Cal.Alph <> CDY.Cal.Alph Then Chk_TabData_Cal = -1
        '根入れ パネル
        '//根入れの符号（「＋」を使用）
        If NORNELOR.Cal.BL_sw <> CDY.Cal.BL_sw Then Chk_TabData_Cal = -1
        '掘削側行の適用
        If NORNELOR.Cal.row_mtsw <> CDY.Cal.row_mtsw Then Chk_TabData_Cal = -1
        'エディット
        If NORNELOR.Cal.row_lh <> CDY.Cal.row_lh Then Chk_TabData_Cal = -1
        '内部摩擦角の算出方法・根入れ部分の切り返し土圧・単位体積重量・掘削側の単位体積重量
        '端数処理 (丸め計算)
        If NORNELOR.Cal.sw_Marume <> CDY.Cal.sw_Marume Then Chk_TabData_Cal = -1
        ' Each level index checks all three per-level arrays, so a change in any one box of
        ' Txt_gm80 0–2, 4–6 or 10–12 is detected.
        For i = 0 To 2
            If NORNELOR.Cal.Fre_Ks_Level(i) <> CDY.Cal.Fre_Ks_Level(i) Then Chk_TabData_Cal = -1
            If NORNELOR.Cal.Tzi_DS_level(i) <> CDY.Cal.Tzi_DS_level(i) Then Chk_TabData_Cal = -1
            If NORNELOR.Cal.Tzi_Ks_level(i) <> CDY.Cal.Tzi_Ks_level(i) Then Chk_TabData_Cal = -1
        Next i
        'ラジオボタン
        '切り返し地盤の内部摩擦角
        If NORNELOR.Cal.Tzi_sw_ktn <> CDY.Cal.Tzi_sw_ktn Then Chk_TabData_Cal = -1
        '掘削側の単位体積重量
        If NORNELOR.Cal.Tzi_DS_Cal_sw <> CDY.Cal.Tzi_DS_Cal_sw Then Chk_TabData_Cal = -1
        '切り返し地盤の内部摩擦角
        If NORNELOR.Cal.Tzi_Ks_Cal_sw <> CDY.Cal.Tzi_Ks_Cal_sw Then Chk_TabData_Cal = -1
        '道示地震時最適階判定用条件
        'リッチモンドの式のｍ／ｎの値
        If NORNELOR.Cal.mrm_nir <> CDY.Cal.mrm_nir Then Chk_TabData_Cal = -1
        '底幅 係数 エディット
        If NORNELOR.Cal.dlen <> CDY.Cal.dlen Then Chk_TabData_Cal = -1
        '背面側土圧
        '//掘削側水位の考慮
        If NORNELOR.Cal.lnsw <> CDY.Cal.lnsw Then Chk_TabData_Cal = -1
        '//掘削側の背面側
        If NORNELOR.Cal.rwl_sw <> CDY.Cal.rwl_sw Then Chk_TabData_Cal = -1
        '//切り返し側の背面側
        If NORNELOR.Cal.lwl_sw <> CDY.Cal.lwl_sw Then Chk_TabData_Cal = -1
        '//換算土圧
        If NORNELOR.Cal.hokan_sw <> CDY.Cal.hokan_sw Then Chk_TabData_Cal = -1
        '//控え杭土圧の算出・登坂の方法による
        If NORNELOR.Cal.mComp_SW_10Dp <> CDY.Cal.mComp_SW_10Dp Then Chk_TabData_Cal = -1
        '//換算土圧高さの重点位置から換算土圧内錐線を求める
        If NORNELOR.Cal.mComp_SW_DL10 <> CDY.Cal.mComp_SW_DL10 Then Chk_TabData_Cal = -1
        '内部応力(S)図の作成方法
        '//作成方法
        If NORNELOR.Cal.Sj.swS <> CDY.Cal.Sj.swS Then Chk_TabData_Cal = -1
        '//(S)の計算方法
        If NORNELOR.Cal.Sj.sw_cal_s_Nrq <> CDY.Cal.Sj.sw_cal_s_Nrq Then Chk_TabData_Cal = -1
        '//単位体積重量
        For i = 0 To 1
            ' Gnm holds the two values read from Txt_Siji(0) and (1).
            If NORNELOR.Cal.Sj.Gnm(i) <> CDY.Cal.Sj.Gnm(i) Then Chk_TabData_Cal = -1
        Next i

        ' Text that reads as the same number, such as "1.0" and "1", gives equal values and counts
        ' as unchanged.
        If NORNELOR.Cal.Sj.Bta <> CDY.Cal.Sj.Bta Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.Sj.Fai <> CDY.Cal.Sj.Fai Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.Sj.Nrs <> CDY.Cal.Sj.Nrs Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.Sj.Nqs <> CDY.Cal.Sj.Nqs Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.Sj.C0d <> CDY.Cal.Sj.C0d Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.Sj.Ckd <> CDY.Cal.Sj.Ckd Then Chk_TabData_Cal = -1
        '//掘削側の粘着力－Ｍ勾配による
        If NORNELOR.Cal.Sj.Kjn <> CDY.Cal.Sj.Kjn Then Chk_TabData_Cal = -1

        ' These four are the back-side earth-pressure values and switches that Get_TabData_Cal
        ' fills from Txt_gm84 and Opt_gm86.
        If NORNELOR.Cal.snd <> CDY.Cal.snd Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.mkk_snd <> CDY.Cal.mkk_snd Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.mkk_snd_sw <> CDY.Cal.mkk_snd_sw Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.pdw_sw <> CDY.Cal.pdw_sw Then Chk_TabData_Cal = -1
        '道示地震時最適階判定用条件 ********************************************
        '地表面水平震度
        If NORNELOR.Dos.CBunbo <> CDY.Dos.CBunbo Then Chk_TabData_Cal = -1
        'B/H
        If NORNELOR.Dos.BH_doj <> CDY.Dos.BH_doj Then Chk_TabData_Cal = -1
        ' Slots 0 and 1 are compared for all three seismic arrays.
        For i = 0 To 1
            If NORNELOR.Dos.KhAlpha(i) <> CDY.Dos.KhAlpha(i) Then Chk_TabData_Cal = -1
            If NORNELOR.Dos.SdhKaku(i) <> CDY.Dos.SdhKaku(i) Then Chk_TabData_Cal = -1
            If NORNELOR.Dos.SshKaku(i) <> CDY.Dos.SshKaku(i) Then Chk_TabData_Cal = -1
        Next i
        'ラジオボタン地震時掘削側... 奥迫式 岡部式 Caquot式
        If NORNELOR.Dos.joj_ndt_sw <> CDY.Dos.joj_ndt_sw Then Chk_TabData_Cal = -1
        'ラジオボタン地震時切り返し側 奥迫式 岡部式 Caquot式
        If NORNELOR.Dos.jsn_ndt_sw <> CDY.Dos.jsn_ndt_sw Then Chk_TabData_Cal = -1

        ' Combo index taken from Cmb_gm0800. A stored -1 (no selection) counts as a change only
        ' when CDY holds a different value.
        If NORNELOR.Dos.jsn_ndfusw <> CDY.Dos.jsn_ndfusw Then Chk_TabData_Cal = -1

        ' These are the three Ds entries that Get_TabData_Cal fills from Txt_gm82(8..10).
        For i = 0 To 2
            If NORNELOR.Dos.Ds(i).ckjn <> CDY.Dos.Ds(i).ckjn Then Chk_TabData_Cal = -1
        Next i
    End Function
    ''' <summary>
    ''' コンボボックスに土圧有効時の計算式を配置する
    ''' </summary>
    ''' <param name="Cmb">セット対象のコンボボックス</param>
    ''' <remarks></remarks>
    Private Sub Set_Cmb_Snd_C(ByRef Cmb As ComboBox)
        ' Clearing first keeps repeated calls from duplicating entries. The Add order fixes each
        ' item's index, so 岡部式 is 1 and Σγｈ＋ｗ is 3, and reordering would change the meaning of
        ' stored indices.
        Cmb.Items.Clear()
        Cmb.Items.Add("崩壊角規定値")
        Cmb.Items.Add("岡部式")
        Cmb.Items.Add("常時土圧式")
        Cmb.Items.Add("Σγｈ＋ｗ")
    End Sub

    ''' <summary>
    ''' コンボボックスに内部応力図作成時のST計算C条件を配置する
    ''' </summary>
    ''' <param name="Cmb">セット対象のコンボボックス</param>
    ''' <remarks></remarks>
    Private Sub Set_Cmb_Sta_E(ByRef Cmb As ComboBox)
        ' Same clear-then-add pattern: the three entries take indices 0, 1 and 2 in the order they
        ' are added.
        Cmb.Items.Clear()
        Cmb.Items.Add("1.0e-4")
        Cmb.Items.Add("1.0e-5")
        Cmb.Items.Add("1.0e-6")
    End Sub

    ''' <summary>
    ''' 計算条件グリッドをセットする
    ''' </summary>
    ''' <param name="Grid">計算条件グリッド変数</param>
    ''' <remarks></remarks>
    Private Sub Set_Grid_CalJoken(ByVal Grid As AEC_GRID)
        Dim Wd As Single        '距離用ワーク
        Dim Hi As Single        '距離用ワーク
        Dim i As Integer        '変数用
        '計算条件を選択するグリッド ******************************************************************************************
        Grid.Set_GridofRowCount_ImgAll(2, GcImg0(0))
        ' Five rows, one for each method whose header is set below (rows 0–4).
        Grid.RowCount = 5
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.RowHeadersWidth = 150
        Grid.ColumnHeadersHeight = 22
        Grid.ColumnHeadersVisible = False
        ' Width starts at the 150-pixel row header and adds 41 per column. With the two columns
        ' that get headers below, the width is 150 + 2 × 41 = 232.
        Wd = Grid.RowHeadersWidth
        ' Height starts at 1 rather than 0 and adds 21 per row, so five rows give 1 + 5 × 21 =
        ' 106. Column headers are hidden and take no height.
        Hi = 1
        For i = 0 To Grid.Columns.Count - 1
            Grid.Columns(i).Width = 41
            Grid.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Wd = Wd + Grid.Columns(i).Width
        Next i
        For i = 0 To Grid.Rows.Count - 1
            Grid.Rows(i).Height = 21
            Hi = Hi + Grid.Rows(i).Height
        Next i
        For i = 0 To Grid.ColumnCount - 1
            ' Every column uses GcImg0(0) for the off and disabled images and GcImg0(1) for the on
            ' image.
            Grid.Img_Val_False(i) = GcImg0(0)   '画像（OFF）
            Grid.Img_Val_True(i) = GcImg0(1)    '画像（ON）
            Grid.Img_Enb_False(i) = GcImg0(0)   '画像（ON 無効時）
        Next i
        Grid.BorderStyle = BorderStyle.None '枠スタイル(罫線無し)
        Grid.Width = Wd
        Grid.Height = Hi
        ' Header texts are still assigned even though ColumnHeadersVisible is False.
        Grid.Columns(0).HeaderCell.Value = "根入れの検討"
        Grid.Columns(1).HeaderCell.Value = "応力の検討"
        Grid.Rows(0).HeaderCell.Value = "仮想ばり法"
        Grid.Rows(1).HeaderCell.Value = "たわみ曲線法"
        Grid.Rows(2).HeaderCell.Value = "ロウの方法"
        Grid.Rows(3).HeaderCell.Value = "セルの計算法"
        Grid.Rows(4).HeaderCell.Value = "大堀らの方法"
        Grid.AEC_Gyo_CFlg = True            '行選択は列数=1 のグリッドで使用
        Grid.AEC_SelectCellColor_Flg = True ''行がクリックされた場合にセル色を変更する
        ' Selecting cell (0, 0) and then clearing the cell and row selection leaves a current cell
        ' with nothing highlighted. Any exception in this step is caught and ignored, so setup
        ' still finishes.
        Try
            Grid.CurrentCell = Grid(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' 計算条件グリッドの表示可否と行の高さをセットする
    ''' </summary>
    ''' <param name="Grid">計算条件グリッド変数</param>
    ''' <param name="sw1">根入れの検討 OFF:0 ON:1</param>
    ''' <param name="sw2">応力検討 OFF:0 ON:1</param>
    ''' <remarks></remarks>
    Private Sub Set_Visible_And_Dsp_Cal(ByVal Grid As AEC_GRID, ByVal sw1 As Integer, ByVal sw2 As Integer)
        Dim Wd As Single        '幅用ワーク
        Dim Hi As Single        '高さ用ワーク
        Dim i As Integer        '変数用

        '根入れ検討時 ******************************************************************************************
        Wd = Grid.RowHeadersWidth
        ' Wd and Hi restart from the header width and 1, so the totals below count only visible
        ' columns and rows.
        Hi = 1

        '// 行での配置
        i = 2  '//ロウの方法
        ' sw1 = 0 shows the ロウの方法 row and enables Gpb_gm0802; any other value hides the row and
        ' disables the group. The single-line If runs both statements of whichever branch is
        ' taken.
        If sw1 = 0 Then Me.Gpb_gm0802.Enabled = True : Grid.Rows(i).Visible = True Else Me.Gpb_gm0802.Enabled = False : Grid.Rows(i).Visible = False

        ' Rows 3 and 4 are hidden on every call, whatever the switches hold.
        i = 3  '//セルの計算法
        Grid.Rows(i).Visible = False
        i = 4  '//大堀らの方法
        Grid.Rows(i).Visible = False


        '幅・高さのセット
        For i = 0 To Grid.Columns.Count - 1                                                 '全項目の寸法セット
            Grid.Columns(i).Width = 41                                                      '列の項目毎幅セット
            ' Hidden columns still get their width set but are left out of the total.
            If Grid.Columns(i).Visible = True Then Wd = Wd + Grid.Columns(i).Width          '列の項目毎幅を合計する
        Next i
        For i = 0 To Grid.Rows.Count - 1                                                    '行の項目毎高さセット
            Grid.Rows(i).Height = 21                                                        '行の項目毎高さセット
            ' Only visible rows add height. With rows 0 and 1 visible and sw1 = 0, three rows show
            ' and Hi = 1 + 3 × 21 = 64. With sw1 = 1, row 2 drops out and Hi = 43.
            If Grid.Rows(i).Visible = True Then Hi = Hi + Grid.Rows(i).Height               '行の項目毎高さを合計する
        Next i
        Grid.Width = Wd                                                                 '寸法数値補正
        Grid.Height = Hi                                                                '寸法数値補正

    End Sub

    ''' <summary>
    ''' グリッド内容をセットする
    ''' </summary>
    ''' <param name="Grid">計算条件グリッド変数</param>
    ''' <remarks></remarks>
    Private Sub Set_Grid_CalJoken_Data(ByVal Grid As AEC_GRID)

        Dim i As Integer        '変数用
        Dim j As Integer        '変数用
        ''計算条件
        For i = 0 To Grid.Rows.Count - 1        'ｸﾞﾘｯﾄﾞ行数
            For j = 0 To Grid.Columns.Count - 1 'ｸﾞﾘｯﾄﾞカラム数
                ' Any nonzero Cal_sw value, not only 1, shows as checked. The loops follow the
                ' grid's actual row and column counts, so Cal_sw must be at least that large.
                If NORNELOR.Cal.Cal_sw(i, j) = 0 Then
                    Grid.ImgValue(i, j) = False
                Else
                    Grid.ImgValue(i, j) = True
                End If
                ' Each cell's image is refreshed right after its ImgValue is assigned.
                Call Grid.AEC_Set_Image(i, j)                        '画像イメージのセット
            Next j
        Next i
        ' Runs once, after every cell has been set.
        Call Grid.Set_GridofCellEditData()

    End Sub
    ''' <summary>
    ''' 計算条件グリッドの値を更新する
    ''' </summary>
    ''' <param name="Grid">計算条件グリッド変数</param>
    ''' <remarks></remarks>
    Private Sub Get_Grid_CalJoken_Data(ByVal Grid As AEC_GRID)
        Dim i As Integer        '変数用
        Dim j As Integer        '変数用
        ' EndEdit commits any cell edit still in progress, so a just-clicked cell is read with its
        ' new value.
        Call Grid.EndEdit()
        For i = 0 To Grid.Rows.Count - 1        'ｸﾞﾘｯﾄﾞ行数
            For j = 0 To Grid.Columns.Count - 1 'ｸﾞﾘｯﾄﾞカラム数
                ' This reverses Set_Grid_CalJoken_Data: False becomes 0 and True becomes 1, so a
                ' stored nonzero value other than 1 comes back as 1.
                If Grid.ImgValue(i, j) = False Then
                    NORNELOR.Cal.Cal_sw(i, j) = 0
                Else
                    NORNELOR.Cal.Cal_sw(i, j) = 1
                End If
            Next j
        Next i

    End Sub

    ''' <summary>
    ''' ラジオボタン変更時の処理
    ''' </summary>
    ''' <param name="sender">選択されたラジオボタン</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks></remarks>
    Private Sub Opt_gm_Jsn_C_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Opt_gm0860.CheckedChanged,
        Opt_gm0861.CheckedChanged,
        Opt_gm0862.CheckedChanged,
        Opt_gm0863.CheckedChanged
        Dim Opt As RadioButton = CType(sender, RadioButton)
        ' Character 10 of the name is its last digit: Opt_gm0862 gives Idx 2, which selects the
        ' diagram passed to Draw_Jsn_CD.
        Dim Idx As Integer = CInt(Val(Mid(Opt.Name, 10, 1)))
        ' CheckedChanged fires both for the button losing the check and for the one gaining it.
        ' Drawing only for the checked button redraws once per change.
        If Opt.Checked = True Then
            Call Draw_Jsn_CD(Pic_bm, Pic_gm, Idx) '(6)換算土圧規定外錘線図
        End If
    End Sub

    ''' <summary>
    ''' グループボタン変更時の処理
    ''' </summary>
    ''' <param name="sender">選択されたグループボタン</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks></remarks>
    Private Sub Gpb_gm085_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Gpb_gm0850.Enter,
        Gpb_gm0851.Enter,
        Gpb_gm0852.Enter,
        Gpb_gm0853.Enter,
        Gpb_gm0854.Enter,
        Gpb_gm0855.Enter,
        Gpb_gm0856.Enter,
        Gpb_gm0851.MouseEnter,
        Gpb_gm0850.MouseEnter,
        Gpb_gm0852.MouseEnter,
        Gpb_gm0853.MouseEnter,
        Gpb_gm0854.MouseEnter,
        Gpb_gm0855.MouseEnter,
        Gpb_gm0856.MouseEnter

        Dim Gpb As GroupBox = sender
        ' Gpb_gm0853 gives Idx 3. Groups 0850–0852 fall into Case Else and draw nothing. Both
        ' Enter and MouseEnter arrive here, so simply hovering over a group redraws the diagram.
        Dim Idx As Integer = CInt(Val(Mid(Gpb.Name, 10, 1)))
        Dim ijk As Integer
        Dim i As Integer
        Dim JsnCK(1) As Integer '順序数値ワーク
        '図面表示用 ******************************************************************************************
        Select Case Idx
            Case 3, 4, 5
                ' Finds the first checked button among Opt_gm86(0..3).
                For ijk = 0 To 3
                    If Opt_gm86(ijk).Checked = True Then Exit For
                Next ijk
                ' When none is checked, the loop ends with ijk = 4, which is reset to 0 so that
                ' Draw_Jsn_CD always receives 0–3.
                If ijk >= 4 Then ijk = 0
                Call Draw_Jsn_CD(Pic_bm, Pic_gm, ijk) '(6)換算土圧規定外錘線図
            Case 6
                ' JsnCK has only slots 0 and 1, so this loop depends on Chk_gm86 holding at most
                ' two check boxes. A checked box maps to 1 and an unchecked one to 0.
                For i = 0 To Chk_gm86.Length - 1
                    If Chk_gm86(i).Checked = True Then
                        JsnCK(i) = 1
                    Else
                        JsnCK(i) = 0
                    End If
                Next i

                Dim jsn_ck2 As Integer                      '換算土圧計算式番号
                ' Defaults to 0 when none of Opt_gm86(0..3) is checked.
                jsn_ck2 = 0
                For i = 0 To 3
                    If Opt_gm86(i).Checked = True Then jsn_ck2 = i : Exit For
                Next i
                Call Draw_Jsn_CD_h(Pic_bm, Pic_gm, jsn_ck2, JsnCK(0), JsnCK(1)) '換算土圧規定外錘線図+ポンチ図
            Case Else
        End Select

    End Sub
    ''' <summary>
    ''' 内部応力からST比をもとめる計算時に換算土圧枠のチェックボックスが変更された際の処理
    ''' </summary>
    ''' <param name="sender">選択されたチェックボックス</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks></remarks>
    Private Sub Chk_gm086_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_gm0860.CheckedChanged, Chk_gm0861.CheckedChanged
        Dim i As Integer
        Dim JsnCK(1) As Integer '順序数値ワーク
        ' Same computation as the group 6 branch of Gpb_gm085_Enter. Toggling Chk_gm0860 or
        ' Chk_gm0861 therefore redraws the same diagram that hovering over that group shows.
        For i = 0 To Chk_gm86.Length - 1
            If Chk_gm86(i).Checked = True Then
                JsnCK(i) = 1
            Else
                JsnCK(i) = 0
            End If
        Next i

        Dim jsn_ck2 As Integer                      '換算土圧計算式番号
        jsn_ck2 = 0
        For i = 0 To 3
            If Opt_gm86(i).Checked = True Then jsn_ck2 = i : Exit For
        Next i
        Call Draw_Jsn_CD_h(Pic_bm, Pic_gm, jsn_ck2, JsnCK(0), JsnCK(1)) '換算土圧規定外錘線図+ポンチ図
    End Sub

    ''' <summary>
    ''' 応力前結果フレームの背面側土圧枠がどうかされた場合の処理（切り返し側土圧表示パネル）
    ''' </summary>
    ''' <param name="sender">選択されたラジオボタン</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks></remarks>
    Private Sub Opt_gm040_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles  _
        Opt_gm0830.CheckedChanged,
        Opt_gm0831.CheckedChanged,
        Opt_gm0832.CheckedChanged
        ' Opt_gm0830 shows both panels and Opt_gm0831 shows only Pnl_gm0850. Opt_gm0832, or no
        ' button checked, shows only Pnl_gm0851. Exactly one branch runs, so at least one panel
        ' stays visible.
        If Opt_gm0830.Checked = True Then
            Pnl_gm0850.Visible = True
            Pnl_gm0851.Visible = True
        ElseIf Opt_gm0831.Checked = True Then
            Pnl_gm0850.Visible = True
            Pnl_gm0851.Visible = False
        Else
            Pnl_gm0850.Visible = False
            Pnl_gm0851.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' ラジオボタン変更時の処理（内部応力図の作成方法）
    ''' </summary>
    ''' <param name="sender">選択されたラジオボタン</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks></remarks>
    Private Sub Opt_gm085_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Opt_gm0833.CheckedChanged,
        Opt_gm0834.CheckedChanged,
        Opt_gm0835.CheckedChanged

        ' Opt_gm0833 shows all three panels and Opt_gm0834 hides only Pnl_gm0861. The remaining
        ' case shows only Pnl_gm0861.
        If Opt_gm0833.Checked = True Then
            Pnl_gm0860.Visible = True
            Pnl_gm0861.Visible = True
            Pnl_gm0862.Visible = True
        ElseIf Opt_gm0834.Checked = True Then
            Pnl_gm0860.Visible = True
            Pnl_gm0861.Visible = False
            Pnl_gm0862.Visible = True
        Else
            Pnl_gm0860.Visible = False
            Pnl_gm0861.Visible = True
            Pnl_gm0862.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' ラジオボタン変更時の処理
    ''' </summary>
    ''' <param name="sender">選択されたラジオボタン</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks></remarks>
    Private Sub Opt_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Opt_gm0880.Enter,
        Opt_gm0881.Enter,
        Opt_gm0810.Enter,
        Opt_gm0811.Enter,
        Opt_gm0812.Enter,
        Opt_gm0813.Enter,
        Opt_gm0800.Enter,
        Opt_gm0801.Enter,
        Opt_gm0802.Enter,
        Opt_gm0803.Enter,
        Opt_gm0804.Enter,
        Opt_gm0805.Enter,
        Opt_gm0806.Enter,
        Opt_gm0860.Enter,
        Opt_gm0861.Enter,
        Opt_gm0862.Enter,
        Opt_gm0863.Enter,
        Opt_gm0864.Enter,
        Opt_gm0850.Enter,
        Opt_gm0851.Enter,
        Opt_gm0852.Enter,
        Opt_gm0853.Enter,
        Opt_gm0830.Enter,
        Opt_gm0831.Enter,
        Opt_gm0832.Enter,
        Opt_gm0833.Enter,
        Opt_gm0834.Enter,
        Opt_gm0835.Enter
        ' sender is Object, so .Name is resolved late-bound under Option Strict Off. For
        ' Opt_gm0830, characters 9–10 give Idx 30 and characters 7–8 give Mn_idx 8, the pair used
        ' to look up the status message.
        Dim Idx As Integer = CInt(Val(Mid(CStr(sender.Name), 9, 2)))
        Dim Mn_idx As Integer = CInt(Val(Mid(CStr(sender.Name), 7, 2)))
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(Mn_idx, Msg_Lst.Set_Type_Number(sender), Idx)
    End Sub

    ''' <summary>
    ''' テキストボックスからフォーカスが離れる場合の処理
    ''' </summary>
    ''' <param name="sender">選択テキストボックス（gm08で＋の数値をセットするテキストボックス）</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks></remarks>
    Private Sub Txt_gm_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
         Txt_gm0800.Leave,
         Txt_gm0801.Leave,
         Txt_gm0802.Leave,
         Txt_gm0803.Leave,
         Txt_gm0804.Leave,
         Txt_gm0805.Leave,
         Txt_gm0806.Leave,
         Txt_gm0807.Leave,
         Txt_gm0808.Leave,
         Txt_gm0809.Leave,
         Txt_gm0810.Leave,
         Txt_gm0811.Leave,
         Txt_gm0812.Leave,
         Txt_gm0820.Leave,
         Txt_gm0821.Leave,
         Txt_gm0822.Leave,
         Txt_gm0823.Leave,
         Txt_gm0824.Leave,
         Txt_gm0825.Leave,
         Txt_gm0826.Leave,
         Txt_gm0827.Leave,
         Txt_gm0828.Leave,
         Txt_gm0829.Leave,
         Txt_gm0830.Leave,
         Txt_gm0840.Leave,
         Txt_gm0841.Leave,
         Txt_gm0850.Leave,
         Txt_gm0851.Leave,
         Txt_gm0852.Leave,
         Txt_gm0853.Leave,
         Txt_gm0854.Leave,
         Txt_gm0855.Leave,
         Txt_gm0856.Leave,
         Txt_gm0857.Leave,
         Txt_gm0858.Leave
        Dim Txt As TextBox = CType(sender, TextBox)
        ' Characters 9–10 of the name give the index: Txt_gm0825 gives 25 and Txt_gm0841 gives 41.
        ' Leave_Txt_gm08 uses this index to choose the number of decimal places.
        Dim Idx As Integer = CInt(Val(Mid(Txt.Name, 9, 2)))
        Call Leave_Txt_gm08(Idx, Txt)
    End Sub

    ''' <summary>
    ''' テキストボックスにマウスが入った場合の処理
    ''' </summary>
    ''' <param name="sender">選択テキストボックス（gm08で＋の数値をセットするテキストボックス）</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks></remarks>
    Private Sub Txt_gm_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
         Txt_gm0800.MouseEnter,
         Txt_gm0801.MouseEnter,
         Txt_gm0802.MouseEnter,
         Txt_gm0803.MouseEnter,
         Txt_gm0804.MouseEnter,
         Txt_gm0805.MouseEnter,
         Txt_gm0806.MouseEnter,
         Txt_gm0807.MouseEnter,
         Txt_gm0808.MouseEnter,
         Txt_gm0809.MouseEnter,
         Txt_gm0810.MouseEnter,
         Txt_gm0811.MouseEnter,
         Txt_gm0812.MouseEnter,
         Txt_gm0820.MouseEnter,
         Txt_gm0821.MouseEnter,
         Txt_gm0822.MouseEnter,
         Txt_gm0823.MouseEnter,
         Txt_gm0824.MouseEnter,
         Txt_gm0825.MouseEnter,
         Txt_gm0826.MouseEnter,
         Txt_gm0827.MouseEnter,
         Txt_gm0828.MouseEnter,
         Txt_gm0829.MouseEnter,
         Txt_gm0830.MouseEnter,
         Txt_gm0840.MouseEnter,
         Txt_gm0841.MouseEnter,
         Txt_gm0850.MouseEnter,
         Txt_gm0851.MouseEnter,
         Txt_gm0852.MouseEnter,
         Txt_gm0853.MouseEnter,
         Txt_gm0854.MouseEnter,
         Txt_gm0855.MouseEnter,
         Txt_gm0856.MouseEnter,
         Txt_gm0857.MouseEnter,
         Txt_gm0858.MouseEnter
        ' Same name parsing as Txt_gm_Enter. Only the status bar changes; the text and
        ' Txt_Enter_Flg are left untouched.
        Dim Txt As TextBox = CType(sender, TextBox)
        Dim Idx As Integer = CInt(Val(Mid(Txt.Name, 9, 2)))                                             'テキストボックスのコントロール配列取得
        Dim Mn_idx As Integer = CInt(Val(Mid(Txt.Name, 7, 2)))                                          'タブページのコントロール配列取得
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(Mn_idx, Msg_Lst.Set_Type_Number(sender), Idx)     'メッセージデータベースから文字列をセットする
    End Sub
    ''' <summary>
    ''' テキストボックスにクリックされた場合の処理
    ''' </summary>
    ''' <param name="sender">選択テキストボックス（gm08で＋の数値をセットするテキストボックス）</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks></remarks>
    Private Sub Txt_gm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
         Txt_gm0800.Click,
         Txt_gm0801.Click,
         Txt_gm0802.Click,
         Txt_gm0803.Click,
         Txt_gm0804.Click,
         Txt_gm0805.Click,
         Txt_gm0806.Click,
         Txt_gm0807.Click,
         Txt_gm0808.Click,
         Txt_gm0809.Click,
         Txt_gm0810.Click,
         Txt_gm0811.Click,
         Txt_gm0812.Click,
         Txt_gm0820.Click,
         Txt_gm0821.Click,
         Txt_gm0822.Click,
         Txt_gm0823.Click,
         Txt_gm0824.Click,
         Txt_gm0825.Click,
         Txt_gm0826.Click,
         Txt_gm0827.Click,
         Txt_gm0828.Click,
         Txt_gm0829.Click,
         Txt_gm0830.Click,
         Txt_gm0840.Click,
         Txt_gm0841.Click,
         Txt_gm0850.Click,
         Txt_gm0851.Click,
         Txt_gm0852.Click,
         Txt_gm0853.Click,
         Txt_gm0854.Click,
         Txt_gm0855.Click,
         Txt_gm0856.Click,
         Txt_gm0857.Click,
         Txt_gm0858.Click
        Dim Txt As TextBox = CType(sender, TextBox)
        ' Txt_Enter_Flg = 0 means focus has just arrived. The first click selects all again,
        ' because the click that gives focus would otherwise place the caret and drop the
        ' selection made in Txt_gm_Enter. Later clicks, with the flag at 1, place the caret
        ' normally.
        If Txt_Enter_Flg = 0 Then
            Txt.SelectAll()
            Txt_Enter_Flg = 1
        End If
    End Sub
    ''' <summary>
    ''' テキストボックスにフォーカスが入った場合の処理
    ''' </summary>
    ''' <param name="sender">選択テキストボックス（gm08で＋の数値をセットするテキストボックス）</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks></remarks>
    Private Sub Txt_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Txt_gm0800.Enter,
        Txt_gm0801.Enter,
        Txt_gm0802.Enter,
        Txt_gm0803.Enter,
        Txt_gm0804.Enter,
        Txt_gm0805.Enter,
        Txt_gm0806.Enter,
        Txt_gm0807.Enter,
        Txt_gm0808.Enter,
        Txt_gm0809.Enter,
        Txt_gm0810.Enter,
        Txt_gm0811.Enter,
        Txt_gm0812.Enter,
        Txt_gm0820.Enter,
        Txt_gm0821.Enter,
        Txt_gm0822.Enter,
        Txt_gm0823.Enter,
        Txt_gm0824.Enter,
        Txt_gm0825.Enter,
        Txt_gm0826.Enter,
        Txt_gm0827.Enter,
        Txt_gm0828.Enter,
        Txt_gm0829.Enter,
        Txt_gm0830.Enter,
        Txt_gm0840.Enter,
        Txt_gm0841.Enter,
        Txt_gm0850.Enter,
        Txt_gm0851.Enter,
        Txt_gm0852.Enter,
        Txt_gm0853.Enter,
        Txt_gm0854.Enter,
        Txt_gm0855.Enter,
        Txt_gm0856.Enter,
        Txt_gm0857.Enter,
        Txt_gm0858.Enter
        Dim Txt As TextBox = CType(sender, TextBox)
        Dim Idx As Integer = CInt(Val(Mid(Txt.Name, 9, 2)))                                             'テキストボックスのコントロール配列取得
        Dim Mn_idx As Integer = CInt(Val(Mid(Txt.Name, 7, 2)))                                          'タブページのコントロール配列取得
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(Mn_idx, Msg_Lst.Set_Type_Number(sender), Idx)     'メッセージデータベースから文字列をセットする
        ' Selecting all on entry lets typed input replace the old value.
        Txt.SelectAll()
        ' Resetting the flag here arms the one-time select-all for the next click.
        Txt_Enter_Flg = 0
    End Sub
    ''' <summary>
    ''' ＋の数値をセットする際のフォーカスアウト処理
    ''' </summary>
    ''' <param name="Index">選択テキストボックスの配列値</param>
    ''' <param name="Txt">選択テキストボックス</param>
    ''' <remarks></remarks>
    Private Sub Leave_Txt_gm08(ByVal Index As Integer, ByVal Txt As TextBox)
        Select Case Index
            ' Index 3 and 20–27 get one decimal place, 40 and 41 get two, and all others get
            ' three. Val turns empty or non-numeric text into 0, so "abc" in Txt_gm0812 becomes
            ' "0.000", and "3.14159" in Txt_gm0825 becomes "3.1".
            Case 3, 20 To 27                        'ﾃｷｽﾄのｲﾝﾃﾞｯｸｽ値
                Txt.Text = Format(Val(Txt.Text), "#0.0")
            Case 40, 41                             'ﾃｷｽﾄのｲﾝﾃﾞｯｸｽ値
                Txt.Text = Format(Val(Txt.Text), "#0.00")
            Case Else
                Txt.Text = Format(Val(Txt.Text), "#0.000")
        End Select
    End Sub
    ''' <summary>
    ''' 臨界尖端K値を求める
    ''' </summary>
    ''' <param name="sender">選択ボタン</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks></remarks>
    Private Sub Btn_gm08_K_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Btn_gm0802.Click,
        Btn_gm0803.Click
        ' Both buttons of the pair run the same routine with argument 1.
        Set_Nr_Nq_K(1)
    End Sub
    ''' <summary>
    ''' 臨界尖端G値を求める
    ''' </summary>
    ''' <param name="sender">選択ボタン</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks></remarks>
    Private Sub Btn_gm08_G_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Btn_gm0800.Click,
        Btn_gm0801.Click
        ' Both buttons of this pair likewise call the same routine with argument 1.
        Set_Nr_Nq_G(1)
    End Sub


End Class
