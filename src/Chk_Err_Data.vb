''' <summary>
''' Checks the complete input set held in the shared NORNELOR structure, one section at a time:
''' elevations, load cases and tide levels, calculation options, bearing capacity, superstructure,
''' sheet piles, tie rods and wales, soil layers, wave pressure, hydrodynamic and wave/tsunami
''' action heights, and finally tsunami parameters. Chk_Data stops at the first check that fails. It
''' then fills the shared ErMsgMoji, ErMsgTitl and ErMsgPath with a message, a title naming the
''' input section and a help-file path ending in a #page anchor, and returns 1. If every check
''' passes it returns 0 and does not assign those three values. Counts gathered early, such as the
''' per-action case totals in lv_bui, decide whether later sections are checked at all, so the order
''' of the sections matters.
''' </summary>
Module Chk_Err_Data

    ''' <summary>
    ''' チェック内容の設定（入力データの過不足チェック）
    ''' </summary>
    ''' <returns>0：正常終了  1：入力不足</returns>
    ''' <remarks></remarks>
    Public Function Chk_Data() As Integer

        'チェック用データの設定
        Dim kaku(4) As Double       'チェック用データ格納配列
        Dim mozi(4) As String       'チェック用データの名称
        Dim qt As Integer           '入力状況のカウント用
        Dim lv_bui(2) As Integer    '作用別の検討ケース数(0=波浪  1=地震  2=津波)
        Dim Cal_mth(2) As Integer
        ' mx is reused several times: first as the total of selected load cases, then as a
        ' per-tide case total, then as the error-kind code in the soil-layer loop, and later as an
        ' index into the wave-pressure, action-height and tsunami tables.
        Dim mx As Integer           '検討条件数・エラー種別
        Dim nt As Integer           '津波チェックの上限
        Dim dpt As Double           '粘着力の基準標高からの深さ
        Dim lv_low As Double        '土層下限の標高
        ' ct is reused as a loop bound, as a selection counter and as the inner loop index of the
        ' wave-pressure overlap check, so its value never carries over between sections.
        Dim ct As Integer
        ' jn first holds the action group (0 wave, 1 earthquake, 2 tsunami). In the soil loop it
        ' is the 1-based layer number used in the message, and in the tsunami loop it is 0 for the
        ' push case and 1 for the pull case.
        Dim jn As Integer
        Dim mok_No As Integer       'エラー位置メッセージのヘルプ目次番号記録用
        ' tst_bk decides whether the safety-factor check runs and which title the
        ' seismic-coefficient error uses.
        Dim tst_bk As Integer


        ' Every help path adds an offset from 0 to 13 to this base. Because + binds tighter than
        ' &, mok_No + 2 is added before concatenation, which yields "#page=61".
        mok_No = 59     'ヘルプ目次での基本条件-1の開始ページ
        ' tst_bk is 0 only when both sw_kjn and sw_BKS are 0. Any nonzero sw_kjn forces it to 1,
        ' whatever sw_BKS holds.
        If NORNELOR.khn.sw_kjn = 0 Then
            If NORNELOR.khn.sw_BKS = 0 Then tst_bk = 0 Else tst_bk = 1
        Else
            tst_bk = 1
        End If


'***********************************************************************
'   条件その１（標高のチェック）
'***********************************************************************
        kaku(0) = NORNELOR.khn.ti_tnb : mozi(0) = "上部工天端高"
        kaku(1) = NORNELOR.khn.yt_tnb : mozi(1) = "タイ材取付点高"
        kaku(2) = NORNELOR.khn.tn_tei : mozi(2) = "上部工底面高"
        kaku(3) = NORNELOR.khn.kt_lvl : mozi(3) = "設計海底面高"
        kaku(4) = NORNELOR.khn.kgn_ps : mozi(4) = "矢板下端高"

        ' Every pair of the five elevations is compared, and each one must lie strictly below the
        ' one before it, in the order top, tie point, bottom, seabed, toe. For example, a seabed
        ' of -10 with a toe of -5 fails on the pair (3,4) with the message "設計海底面高<矢板下端高".
        For ii = 0 To 4                   '同じか大きな数値の入力を検索する
            For ji = ii + 1 To 4
                'タイ材取付点高=上部工底面高は問題なし
                If kaku(ii) = kaku(ji) Then
                    ' Only the pair tie point and superstructure bottom may be equal. An equal
                    ' value in any other pair is rejected.
                    If ii = 1 And ji = 2 Then Continue For   'タイ材取付点高=上部工底面高
                    ErMsgMoji = "次の形状寸法で同じ値が入力されています" & vbCr &
                            mozi(ii) + "=" + mozi(ji)
                    ErMsgTitl = "【基本条件】－条件その１"
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 0
                    Chk_Data = 1 : Exit Function
                ElseIf kaku(ii) < kaku(ji) Then     'データのやり直し
                    ' The tie point may also lie below the superstructure bottom. For example, a
                    ' tie point of 1.5 with a bottom of 2.0 passes, so this is the only pair whose
                    ' order is free.
                    If (ii = 1 And ji = 2) Then Continue For
                    ErMsgMoji = "次の形状寸法が正しく入力されていません" & vbCr &
                            mozi(ii) + "<" + mozi(ji)
                    ErMsgTitl = "【基本条件】－条件その１"
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 0
                    Chk_Data = 1 : Exit Function
                End If
            Next
        Next
        ' The width must be positive, so zero is rejected as well as negative values.
        If NORNELOR.khn.tn_hba <= 0 Then
            ErMsgMoji = "矢板設置幅が正しく入力されていません"
            ErMsgTitl = "【基本条件】－条件その１"
            ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 0
            Chk_Data = 1 : Exit Function
        End If

'***********************************************************************
'   条件その２（検討条件・潮位）
'***********************************************************************
        If NORNELOR.khn.sw_Twd = 0 Then ct = 4 Else ct = 5

        '-----------------------------------------------
        '検討条件の有無チェック（１つでも有ればOK）
        mx = 0         '検討条件の個数カウント
        ' b_case rows are the four tide levels, and its columns come in pairs: 0–1 wave, 2–3
        ' earthquake, 4–5 tsunami. When sw_Twd is 0, ct is 4 and column 5 is never counted. mx
        ' sums the cell values, while lv_bui counts the nonzero cells per group. For example, a
        ' single nonzero b_case(2,3) gives mx=1 and lv_bui = {0,1,0}.
        For jo = 0 To 3
            For wi = 0 To ct
                mx += NORNELOR.khn.b_case(jo, wi)

                Select Case wi
                    Case 0, 1           '-- 波浪
                        jn = 0
                    Case 2, 3           '-- 地震
                        jn = 1
                    Case 4, 5           '-- 津波
                        jn = 2
                End Select

                If NORNELOR.khn.b_case(jo, wi) <> 0 Then lv_bui(jn) += 1
            Next
        Next

        '検討条件が選択されていない
        If mx = 0 Then
            ' No nonzero cell was found in any tide row, so nothing can be calculated. The error
            ' points to help page mok_No + 1.
            ErMsgMoji = "検討条件が選択されていません"
            ErMsgTitl = "【基本条件】－条件その１"
            ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 1
            Chk_Data = 1 : Exit Function
        End If

        '検討潮位（設計海底面高＜検討潮位）チェック
        For ii = 0 To 3
            ' The cases are recounted for each tide, so the height check below applies only to
            ' tide levels that have at least one active case.
            mx = 0
            For wi = 0 To ct
                mx += NORNELOR.khn.b_case(ii, wi)
            Next
            ' mozi is overwritten with default tide labels such as "潮位(1)"; the shape names stored
            ' there are not used again.
            mozi(ii) = "潮位(" & ii + 1 & ")"
            '検討条件が有る時
            If mx <> 0 Then
                ' A tide level equal to the seabed also fails, because it must be strictly higher.
                ' The message uses the user's k_name when one is given, and otherwise the default
                ' label.
                If NORNELOR.khn.kt_lvl >= NORNELOR.khn.k_choi(ii) Then
                    ErMsgMoji = "次の検討潮位が設計海底面高以下の値に設定されています"
                    If NORNELOR.khn.k_name(ii) = "" Then
                        ErMsgMoji = ErMsgMoji + vbCr + mozi(ii)
                    Else
                        ErMsgMoji += vbCr + NORNELOR.khn.k_name(ii)
                    End If
                    ErMsgTitl = "【基本条件】－条件その１"
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 1
                    Chk_Data = 1 : Exit Function
                End If
            End If
        Next

        '安全率チェック
        If tst_bk <> 0 Then
            ' Only row swS of Fsd is examined, and all three of its entries must be positive. If
            ' swS is neither 0 nor 1, no row matches and nothing is checked.
            For ii = 0 To 1
                If ii = NORNELOR.Cal.Sj.swS Then
                    For ot = 0 To 2
                        If NORNELOR.SFE.Fsd(ii, ot) <= 0 Then
                            ErMsgMoji = "安全率が正しく入力されていません"
                            ErMsgTitl = "【基本条件】－安全率"
                            ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 2
                            Chk_Data = 1 : Exit Function
                        End If
                    Next
                End If
            Next
        End If

'***********************************************************************
'   計算条件(ロウの方法)
'***********************************************************************
        'タイ材取付点位置反力の計算方法選択チェック
        ct = 0
        ' Column 1 of Cal_sw rows 0 to 2 holds the reaction-method choices, and at least one of
        ' them must be nonzero.
        For ii = 0 To 2
            If NORNELOR.Cal.Cal_sw(ii, 1) <> 0 Then ct += 1
        Next
        If ct = 0 Then
            ErMsgMoji = "タイ材取付点位置反力の計算方法が選択されていません"
            ErMsgTitl = "【計算条件】－計算条件"
            ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 2
            Chk_Data = 1 : Exit Function
        End If

        '-----------------------------------------------
        '検討面の設定がある場合、検討面の標高をチェック
        If NORNELOR.Cal.Fre_Ks_Cal_sw = 1 Then       'チェック必要
            ' Each of the three check levels may equal the seabed elevation kt_lvl. Only a level
            ' strictly above it is rejected.
            For ii = 0 To 2
                '検討面が設計海底面よりも上に設定されている場合はエラー
                If NORNELOR.Cal.Fre_Ks_Level(ii) > NORNELOR.khn.kt_lvl Then
                    ErMsgMoji = "検討面が正しく入力されていません"
                    ErMsgTitl = "【計算条件】－計算条件(仮想ばり法)"
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 2
                    Chk_Data = 1 : Exit Function
                End If
            Next
        End If
        ' The same rule applies to the tie-rod check levels. This block and the next share one
        ' title, so the message does not say which set failed.
        If NORNELOR.Cal.Tzi_Ks_Cal_sw = 1 Then       'チェック必要
            For ii = 0 To 2
                '検討面が設計海底面よりも上に設定されている場合はエラー
                If NORNELOR.Cal.Tzi_Ks_level(ii) > NORNELOR.khn.kt_lvl Then
                    ErMsgMoji = "検討面が正しく入力されていません"
                    ErMsgTitl = "【計算条件】－計算条件(タイ材・腹起こし)"
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 2
                    Chk_Data = 1 : Exit Function
                End If
            Next
        End If
        If NORNELOR.Cal.Tzi_DS_Cal_sw = 1 Then       'チェック必要
            For ii = 0 To 2
                '検討面が設計海底面よりも上に設定されている場合はエラー
                If NORNELOR.Cal.Tzi_DS_level(ii) > NORNELOR.khn.kt_lvl Then
                    ErMsgMoji = "検討面が正しく入力されていません"
                    ErMsgTitl = "【計算条件】－計算条件(タイ材・腹起こし)"
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 2
                    Chk_Data = 1 : Exit Function
                End If
            Next
        End If

        'ロウの方法が選択されている場合、地盤反力係数の設定をチェック
        If NORNELOR.khn.sw_kjn = 0 Then
            ' This check runs only when sw_kjn is 0. If either column of Cal_sw row 2 is selected,
            ' the subgrade reaction coefficient row_lh must be positive.
            ct = 0
            For ii = 0 To 1
                If NORNELOR.Cal.Cal_sw(2, ii) <> 0 Then ct += 1
            Next
            If ct <> 0 AndAlso NORNELOR.Cal.row_lh <= 0 Then
                ErMsgMoji = "ロウの方法－地盤反力係数が入力されていません"
                ErMsgTitl = "【計算条件】－計算条件"
                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 2
                Chk_Data = 1 : Exit Function
            End If
        End If

        '地震時の設計震度設定チェック
        If lv_bui(1) <> 0 AndAlso NORNELOR.Cal.snd <= 0 Then
            ' The seismic coefficient is required only when the case count above found an
            ' earthquake case (lv_bui(1)). The title follows tst_bk.
            ErMsgMoji = "設計震度が入力されていません"
            If tst_bk = 0 Then
                ErMsgTitl = "【計算条件】－L1地震動"
            Else
                ErMsgTitl = "【計算条件】－地震時"
            End If
            ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 2
            Chk_Data = 1 : Exit Function
        End If


        '-----------------------------------------------
        '支持力計算-諸元
        For jo = 0 To 1
            ' The loop matches at most once, so Gnm(0) is tested only when swS is 0 or 1.
            If jo = NORNELOR.Cal.Sj.swS Then
                If NORNELOR.Cal.Sj.Gnm(0) <= 0 Then            '単位体積重量チェック
                    ErMsgMoji = "単位体積重量が正しく入力されていません"
                    ErMsgTitl = "【計算条件】－支持力"
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 3
                    Chk_Data = 1 : Exit Function
                End If
            End If
        Next

        '適用区分 チェック（0：砂質土  1：粘性土）
        qt = 0
        ' qt gathers any failure, so one message covers all four sandy-soil values. Any swS other
        ' than 0 takes the clay branch, which needs only C0d.
        If NORNELOR.Cal.Sj.swS = 0 Then          '適用区分 = 砂質土
            If NORNELOR.Cal.Sj.Bta <= 0 Then qt = 1
            If NORNELOR.Cal.Sj.Fai <= 0 Then qt = 1
            If NORNELOR.Cal.Sj.Nrs <= 0 Then qt = 1
            If NORNELOR.Cal.Sj.Nqs <= 0 Then qt = 1
        Else
            If NORNELOR.Cal.Sj.C0d <= 0 Then qt = 1
        End If

        If qt <> 0 Then
            ErMsgMoji = "支持力に関する諸元が正しく入力されていません"
            ErMsgTitl = "【計算条件】－支持力"
            ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 3
            Chk_Data = 1 : Exit Function
        End If

        '-----------------------------------------------
        '上部工チェック
        If NORNELOR.jbk.np = 0 Then
            ' np = 0 means no superstructure is defined. Later code reading its properties would
            ' then have nothing to use.
            ErMsgMoji = "上部工が設定されていません"
            ErMsgTitl = "【上部工】"
            ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 3
            Chk_Data = 1 : Exit Function
        End If

        ' Both unit weights are tested, and only an exact zero is rejected here.
        If NORNELOR.jbk.gm(0) = 0 Or NORNELOR.jbk.gm(1) = 0 Then '単位体積重量チェック
            ErMsgMoji = "上部工の単位体積重量が入力されていません"
            ErMsgTitl = "【上部工】"
            ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 4
            Chk_Data = 1 : Exit Function
        End If

'-----------------------------------------------
        '任意矢板・鋼管矢板チェック
        If NORNELOR.Kzi.yit_sw <> 0 And NORNELOR.Kzi.yit_sw <> 1 Then
            ' yit_sw values 0 and 1 skip this block. Value 2 needs at least one nonzero entry
            ' across kyno and ayno, value 3 needs a non-empty kky(Ktlog), and any other value
            ' passes unchecked. When kycc and aycc are both 0 the loops do not run, qt stays 0,
            ' and the check fails.
            If NORNELOR.Kzi.yit_sw = 2 Then      '任意矢板の場合
                qt = 0
                For ii = 0 To NORNELOR.Kzi.ny.kycc - 1
                    If NORNELOR.Kzi.ny.kyno(ii) <> 0 Then
                        qt += 1
                    End If
                Next
                For ii = 0 To NORNELOR.Kzi.ny.aycc - 1
                    If NORNELOR.Kzi.ny.ayno(ii) <> 0 Then
                        qt += 1
                    End If
                Next

                If qt = 0 Then
                    ErMsgMoji = "任意矢板が選択されていません"
                    ErMsgTitl = "【矢板】－矢板任意"
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 4
                    Chk_Data = 1 : Exit Function
                End If

            ElseIf NORNELOR.Kzi.yit_sw = 3 Then      '鋼管矢板の場合
                ' The steel-pipe list is chosen by Ktlog, and an empty list is rejected.
                If NORNELOR.Kzi.kky(NORNELOR.Kzi.Ktlog).count = 0 Then
                    ErMsgMoji = "鋼管矢板が入力されていません"
                    ErMsgTitl = "【矢板】－鋼管矢板"
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 5
                    Chk_Data = 1 : Exit Function
                End If
            End If
        End If

'-----------------------------------------------
        'タイ材チェック

        'タイ材負担幅チェック
        If NORNELOR.Tai.tdist_sw = 0 Then            '固定か可変の選択
            'タイ材の負担幅が固定の場合
            If NORNELOR.Tai.tdist <= 0 Then
                ' With a fixed width (tdist_sw 0), tdist must be positive. Any other switch value
                ' instead needs a positive sheet count in tymsu.
                ErMsgMoji = "タイ材負担幅が入力されていません"
                ErMsgTitl = "【タイ材】－タイ材"
                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 5
                Chk_Data = 1 : Exit Function
            End If
        Else
            'タイ材の負担幅が可変の場合
            If NORNELOR.Tai.tymsu <= 0 Then
                ErMsgMoji = "タイ材負担幅（矢板枚数）が入力されていません"
                ErMsgTitl = "【タイ材】－タイ材"
                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 5
                Chk_Data = 1 : Exit Function
            End If
        End If

        'タイ材名チェック
        qt = 0
        ' This counts the nonzero selection flags of the tie-rod set chosen by tai_sw. An empty
        ' flag array leaves qt at 0 and fails.
        For ii = 0 To NORNELOR.Tai.Tz(NORNELOR.Tai.tai_sw).sw.Length - 1
            If NORNELOR.Tai.Tz(NORNELOR.Tai.tai_sw).sw(ii) <> 0 Then qt += 1
        Next
        If qt = 0 Then
            ErMsgMoji = "タイ材が選択されていません"
            ErMsgTitl = "【タイ材】－タイ材"
            ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 6
            Chk_Data = 1 : Exit Function
        End If

        '腹起こし材チェック
        qt = 0
        ' The wale flags Tai.Hrs.sw are scanned from index 0 through Hrs.count, and at least one
        ' must be nonzero.
        For ii = 0 To NORNELOR.Hrs.count
            If NORNELOR.Tai.Hrs.sw(ii) <> 0 Then qt += 1
        Next
        If qt = 0 Then
            ErMsgMoji = "腹起こし材が選択されていません"
            ErMsgTitl = "【タイ材】－腹起こし材"
            ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 6
            Chk_Data = 1 : Exit Function
        End If

'-----------------------------------------------
        '土質条件
        '粘性土-主働側崩壊角規定値チェック
        If NORNELOR.Dos.SdhKaku(0) <= 0 Or NORNELOR.Dos.SdhKaku(1) <= 0 Then
            ' Both collapse-angle values must be positive, and either one failing gives the same
            ' message.
            ErMsgMoji = "粘性土－主働側崩壊角規定値が入力されていません"
            ErMsgTitl = "【土質条件】－計算条件"
            ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 6
            Chk_Data = 1 : Exit Function
        End If

        '土層ごとの諸元チェック（0=港外  1=中詰  2=港内）
        mx = 3
        ' A zone with no layers fails at once, using help page 62, which equals mok_No + 3.
        ' Because of this exit, the layer loop below always runs at least once, so mx is reset to
        ' 0 before the Select reads it.
        For am = 0 To 2
            If NORNELOR.Dos.Ds(am).count = 0 Then
                ErMsgMoji = "土質条件が設定されていない箇所があります"
                If am = 0 Then
                    ErMsgTitl = "【土質条件】－港外"
                ElseIf am = 1 Then
                    ErMsgTitl = "【土質条件】－中詰"
                ElseIf am = 2 Then
                    ErMsgTitl = "【土質条件】－港内"
                Else
                    ErMsgTitl = "【土質条件】－中詰"
                End If
                ErMsgPath = Hlp_Lst.HlpPathM & "#page=62"
                Chk_Data = 1 : Exit Function
            End If

            '最上層の標高チェック
            If am = 1 Then
                ' The fill zone (am = 1) must start at the superstructure bottom tn_tei; the other
                ' zones must start at the seabed kt_lvl. The 0.0001 tolerance absorbs tiny
                ' floating-point differences: -9.99995 against -10 passes, while -9.99 fails.
                If Math.Abs(NORNELOR.Dos.Ds(am).lv(0) - NORNELOR.khn.tn_tei) >= 0.0001 Then
                    ErMsgMoji = "中詰土の標高が上部工底面高と一致しません"
                    If am = 0 Then
                        ErMsgTitl = "【土質条件】－港外"
                    ElseIf am = 1 Then
                        ErMsgTitl = "【土質条件】－中詰"
                    Else
                        ErMsgTitl = "【土質条件】－港内"
                    End If
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 7
                    Chk_Data = 1 : Exit Function
                End If
            Else
                If Math.Abs(NORNELOR.Dos.Ds(am).lv(0) - NORNELOR.khn.kt_lvl) >= 0.0001 Then
                    ErMsgMoji = "土層の最上限位置での標高が設計海底面と一致しません"
                    If am = 0 Then
                        ErMsgTitl = "【土質条件】－港外"
                    ElseIf am = 1 Then
                        ErMsgTitl = "【土質条件】－中詰"
                    Else
                        ErMsgTitl = "【土質条件】－港内"
                    End If
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 7
                    Chk_Data = 1 : Exit Function
                End If
            End If

            ' Layers are checked in order. The first failure records its 1-based number in jn and
            ' a kind code in mx, then leaves the loop, so later layers are not examined.
            For ao = 0 To NORNELOR.Dos.Ds(am).count - 1
                mx = 0
                '層上限の標高
                If ao > 0 AndAlso NORNELOR.Dos.Ds(am).lv(ao) >= NORNELOR.Dos.Ds(am).lv(ao - 1) Then
                    ' Layer tops must strictly decrease downward. For example, lv = {-10, -15,
                    ' -15} fails at the third layer with mx=1 and jn=3.
                    jn = ao + 1
                    mx = 1
                    Exit For
                End If
                '単位体積重量
                If NORNELOR.Dos.Ds(am).sgnm(ao) <= 0 Or NORNELOR.Dos.Ds(am).hgnm(ao) <= 0 Then
                    ' Both unit weights must be positive, and a failure in either one gives kind
                    ' code 2.
                    jn = ao + 1
                    mx = 2
                    Exit For
                End If
                ' Kind code 9 is set when sgnm exceeds hgnm by at least 0.01. For example, 18.0
                ' against 17.995 passes because the gap is below the tolerance, while 18.0 against
                ' 17.0 fails.
                If Math.Abs(NORNELOR.Dos.Ds(am).sgnm(ao) - NORNELOR.Dos.Ds(am).hgnm(ao)) >= 0.01 And NORNELOR.Dos.Ds(am).sgnm(ao) > NORNELOR.Dos.Ds(am).hgnm(ao) Then
                    jn = ao + 1
                    mx = 9
                    Exit For
                End If

                ' mdsFlag 0 selects the sandy-soil checks, and any other value is treated as clay.
                If NORNELOR.Dos.Ds(am).mdsFlag(ao) = 0 Then
                    '砂質土
                    If NORNELOR.Dos.Ds(am).mfai(ao) <= 0 Then
                        ' A sandy layer needs a positive friction angle (code 3) and a positive N
                        ' value (code 4).
                        jn = ao + 1
                        mx = 3
                        Exit For
                    End If
                    If NORNELOR.Dos.Ds(am).Nt(ao) <= 0 Then
                        jn = ao + 1
                        mx = 4
                        Exit For
                    End If
                Else
                    '粘性土
                    If NORNELOR.Dos.Ds(am).c0(ao) = 0 And NORNELOR.Dos.Ds(am).ck(ao) = 0 Then
                        ' A clay layer is rejected only when c0 and ck are both zero. A nonzero
                        ' value in either one is enough to pass this test.
                        jn = ao + 1
                        mx = 5
                        Exit For
                    End If
                    ' The cohesion sign check applies only to layers whose top lies above the pile
                    ' toe kgn_ps. Their lower end is the next layer's top clipped to the toe, or
                    ' the toe itself for the last layer, so only the part above the toe is
                    ' checked.
                    If NORNELOR.Dos.Ds(am).lv(ao) > NORNELOR.khn.kgn_ps Then
                        If ao < NORNELOR.Dos.Ds(am).count - 1 Then
                            lv_low = NORNELOR.Dos.Ds(am).lv(ao + 1)
                            If lv_low < NORNELOR.khn.kgn_ps Then lv_low = NORNELOR.khn.kgn_ps
                        Else
                            lv_low = NORNELOR.khn.kgn_ps
                        End If
                        '層上限での粘着力
                        dpt = NORNELOR.Dos.Ds(am).ckjn - NORNELOR.Dos.Ds(am).lv(ao)
                        ' Cohesion varies linearly as c0 + ck*dpt, where dpt is the depth below
                        ' the reference elevation ckjn. For example, with ckjn=-10, c0=20, ck=2
                        ' and a top at -12, dpt is 2 and the cohesion is 24.
                        If NORNELOR.Dos.Ds(am).c0(ao) + NORNELOR.Dos.Ds(am).ck(ao) * dpt < 0 Then
                            jn = ao + 1
                            mx = 8
                            Exit For
                        End If
                        '層下限での粘着力
                        dpt = NORNELOR.Dos.Ds(am).ckjn - lv_low
                        ' Because the relation is linear, checking both ends covers the whole
                        ' span. For example, ckjn=-10, c0=20, ck=-2 and a lower end at -30 give
                        ' dpt 20 and a cohesion of 20-40=-20, which is kind code 8.
                        If NORNELOR.Dos.Ds(am).c0(ao) + NORNELOR.Dos.Ds(am).ck(ao) * dpt < 0 Then
                            jn = ao + 1
                            mx = 8
                            Exit For
                        End If
                    End If
                End If

                ' ksw 1 requires a positive Kh (code 6), ksw 5 requires a positive E0 (code 7),
                ' and other ksw values have no extra check.
                Select Case NORNELOR.Dos.Ds(am).ksw(ao)
                    Case 1
                        If NORNELOR.Dos.Ds(am).Kh(ao) <= 0 Then
                            jn = ao + 1
                            mx = 6
                            Exit For
                        End If
                    Case 5
                        If NORNELOR.Dos.Ds(am).E0(ao) <= 0 Then
                            jn = ao + 1
                            mx = 7
                            Exit For
                        End If
                End Select
            Next

            ' The kind code selects both the message and the help page. Codes 5 and 8 share the
            ' same text but point to different pages, and code 9 points to mok_No + 6.
            Select Case mx
                Case 1
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 8
                    ErMsgMoji = "層上限の標高が正しく設定されていない箇所があります" & vbCr
                Case 2
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 9
                    ErMsgMoji = "単位体積重量が正しく設定されていない箇所があります" & vbCr
                Case 3
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 9
                    ErMsgMoji = "砂質土の内部摩擦角が正しく設定されていない箇所があります" & vbCr
                Case 4
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 9
                    ErMsgMoji = "砂質土のＮ値が正しく設定されていない箇所があります" & vbCr
                Case 5
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 9
                    ErMsgMoji = "粘性土の諸元が正しく設定されていない箇所があります" & vbCr
                Case 6
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 10
                    ErMsgMoji = "Kh値が正しく設定されていない箇所があります" & vbCr
                Case 7
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 10
                    ErMsgMoji = "E0値が正しく設定されていない箇所があります" & vbCr
                Case 8
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 10
                    ErMsgMoji = "粘性土の諸元が正しく設定されていない箇所があります" & vbCr
                Case 9
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 6
                    ErMsgMoji = "湿潤単位体積重量に飽和単位体積重量よりも大きな値が設定されています" & vbCr
            End Select

            ' The 1-based layer number is appended to the message, for example "層3", and the title
            ' names the zone.
            If mx <> 0 Then
                ErMsgMoji = ErMsgMoji & "層" & jn
                If am = 0 Then
                    ErMsgTitl = "【土質条件】－港外"
                ElseIf am = 1 Then
                    ErMsgTitl = "【土質条件】－中詰"
                ElseIf am = 2 Then
                    ErMsgTitl = "【土質条件】－港内"
                Else
                    ErMsgTitl = "【土質条件】－中詰"
                End If
                Chk_Data = 1 : Exit Function
            End If
        Next

'-----------------------------------------------
        '波条件（波圧）
        For aq = 0 To 3
            ' Only tides with an active wave case (column 0 or 1) are checked. swa selects the
            ' branch: 1 needs hd, tt or ll, and hb below the tide; 2 needs hd, hy, and tt or ll;
            ' any other value checks the pressure-position table instead.
            If NORNELOR.khn.b_case(aq, 0) <> 0 Or NORNELOR.khn.b_case(aq, 1) <> 0 Then
                If NORNELOR.Njk.swa = 1 Then
                    If NORNELOR.Njk.hd(aq) <= 0 Then
                        ErMsgMoji = "波圧に関する諸元が正しく入力されていません"
                        ErMsgTitl = "【波条件】－波圧"
                        ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 11
                        Chk_Data = 1 : Exit Function
                    End If
                    ' sw1 = 0 means the period tt is the input; any other value means the
                    ' wavelength ll must be given.
                    If NORNELOR.Njk.sw1(aq) = 0 Then
                        If NORNELOR.Njk.tt(aq) <= 0 Then
                            ErMsgMoji = "波圧に関する諸元が正しく入力されていません"
                            ErMsgTitl = "【波条件】－波圧"
                            ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 11
                            Chk_Data = 1 : Exit Function
                        End If
                    Else
                        If NORNELOR.Njk.ll(aq) <= 0 Then
                            ErMsgMoji = "波圧に関する諸元が正しく入力されていません"
                            ErMsgTitl = "【波条件】－波圧"
                            ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 11
                            Chk_Data = 1 : Exit Function
                        End If
                    End If
                    ' The ground level hb must lie strictly below the tide level k_choi of the
                    ' same case. A value equal to the tide fails.
                    If NORNELOR.Njk.hb(aq) >= NORNELOR.khn.k_choi(aq) Then
                        ErMsgMoji = "hbでの地盤高が正しく入力されていません"
                        ErMsgTitl = "【波条件】－波圧"
                        ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 11
                        Chk_Data = 1 : Exit Function
                    End If

                ElseIf NORNELOR.Njk.swa = 2 Then
                    ' Branch swa = 2 adds hy to the set of values that must be positive.
                    If NORNELOR.Njk.hd(aq) <= 0 Then
                        ErMsgMoji = "波圧に関する諸元が正しく入力されていません"
                        ErMsgTitl = "【波条件】－波圧"
                        ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 11
                        Chk_Data = 1 : Exit Function
                    End If
                    If NORNELOR.Njk.hy(aq) <= 0 Then
                        ErMsgMoji = "波圧に関する諸元が正しく入力されていません"
                        ErMsgTitl = "【波条件】－波圧"
                        ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 11
                        Chk_Data = 1 : Exit Function
                    End If
                    If NORNELOR.Njk.sw1(aq) = 0 Then
                        If NORNELOR.Njk.tt(aq) <= 0 Then
                            ErMsgMoji = "波圧に関する諸元が正しく入力されていません"
                            ErMsgTitl = "【波条件】－波圧"
                            ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 11
                            Chk_Data = 1 : Exit Function
                        End If
                    Else
                        If NORNELOR.Njk.ll(aq) <= 0 Then
                            ErMsgMoji = "波圧に関する諸元が正しく入力されていません"
                            ErMsgTitl = "【波条件】－波圧"
                            ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 11
                            Chk_Data = 1 : Exit Function
                        End If
                    End If

                Else
                    '波圧作用位置のチェック
                    For ar = 0 To 1
                        ' Each active column has its own position table GK(2*aq + ar). For
                        ' example, tide aq=2 in the trough case ar=1 uses GK(5). The label adds "
                        ' 波の山" or " 波の谷" to the tide name.
                        If NORNELOR.khn.b_case(aq, ar) <> 0 Then
                            mx = 2 * aq + ar
                            If NORNELOR.khn.k_name(aq) = "" Then
                                mozi(0) = "潮位(" & aq + 1 & ")"
                            Else
                                mozi(0) = NORNELOR.khn.k_name(aq)
                            End If
                            If ar = 0 Then
                                mozi(0) &= " 波の山"
                            Else
                                mozi(0) &= " 波の谷"
                            End If
                            ' A table with np = 0 has no segments, so nothing is checked for it.
                            If NORNELOR.Njk.GK(mx).np > 0 Then
                                For au = 0 To NORNELOR.Njk.GK(mx).np - 1
                                    ' In each segment, xi must be strictly above xj. A zero-length
                                    ' or inverted segment is rejected.
                                    If NORNELOR.Njk.GK(mx).xi(au) <= NORNELOR.Njk.GK(mx).xj(au) Then
                                        ErMsgMoji = "波圧作用位置が正しく入力されていません" & vbCr & mozi(0)
                                        ErMsgTitl = "【波条件】－波圧"
                                        ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 13
                                        Chk_Data = 1 : Exit Function
                                    End If
                                    ' Every segment is compared with every other segment to reject
                                    ' overlaps. ct is reused here as the inner index, and it is
                                    ' set again before its next use.
                                    For ct = 0 To NORNELOR.Njk.GK(mx).np - 1
                                        If au <> ct Then
                                            ' The check fails when xi(au) lies strictly inside
                                            ' another segment's span. For example, with segments
                                            ' [5,2] and [3,0], the top 3 lies between 2 and 5.
                                            ' Segments that only touch, such as [5,2] and [2,0],
                                            ' pass.
                                            If NORNELOR.Njk.GK(mx).xi(ct) > NORNELOR.Njk.GK(mx).xi(au) And NORNELOR.Njk.GK(mx).xi(au) > NORNELOR.Njk.GK(mx).xj(ct) Then
                                                ErMsgMoji = "波圧作用位置が正しく入力されていません" & vbCr & mozi(0)
                                                ErMsgTitl = "【波条件】－波圧"
                                                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 13
                                                Chk_Data = 1 : Exit Function
                                            End If
                                            ' The same strict-interior test is applied to the
                                            ' lower end xj(au).
                                            If NORNELOR.Njk.GK(mx).xi(ct) > NORNELOR.Njk.GK(mx).xj(au) And NORNELOR.Njk.GK(mx).xj(au) > NORNELOR.Njk.GK(mx).xj(ct) Then
                                                ErMsgMoji = "波圧作用位置が正しく入力されていません" & vbCr & mozi(0)
                                                ErMsgTitl = "【波条件】－波圧"
                                                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 13
                                                Chk_Data = 1 : Exit Function
                                            End If
                                        End If
                                    Next
                                Next
                            End If
                        End If
                    Next
                End If
            End If
        Next

        '動水圧作用高チェック
        If lv_bui(1) <> 0 Then
            ' This runs only when an earthquake case exists, and it checks both htd entries. When
            ' hts_sw is 0, the upper height defaults to the superstructure top ti_tnb and the
            ' lower height to kt_lvl + ngbk_h(1). Otherwise the entered hts_ps values are used.
            For aw = 0 To 1
                For ax = 0 To 1
                    If NORNELOR.Njk.htd(aw).hts_sw(ax) = 0 Then
                        If ax = 0 Then
                            kaku(ax) = NORNELOR.khn.ti_tnb
                        Else
                            kaku(ax) = NORNELOR.khn.kt_lvl + NORNELOR.khn.ngbk_h(ax)
                        End If
                    Else
                        kaku(ax) = NORNELOR.Njk.htd(aw).hts_ps(ax)
                    End If
                Next
                ' The upper height must exceed the lower one. For example, with a top of 3.0,
                ' kt_lvl=-10 and ngbk_h(1)=0.5, the defaults 3.0 and -9.5 pass.
                If kaku(0) <= kaku(1) Then
                    ErMsgMoji = "動水圧作用高が正しく入力されていません"
                    ErMsgTitl = "【基本条件】－動水圧"
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                    Chk_Data = 1 : Exit Function
                End If
                ' A lower height below the seabed is rejected, while one equal to it passes.
                If kaku(1) < NORNELOR.khn.kt_lvl Then
                    ErMsgMoji = "動水圧作用高が正しく入力されていません"
                    ErMsgTitl = "【基本条件】－動水圧"
                    ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                    Chk_Data = 1 : Exit Function
                End If
            Next
        End If

        '波圧・津波作用高チェック
        If NORNELOR.khn.sw_Twd = 0 Then ct = 3 Else ct = 5
        ' az 0 and 1 are wave entries, checked only when lv_bui(0) is nonzero. The rest are
        ' tsunami entries, checked only when lv_bui(2) is nonzero. With sw_Twd 0 the loop stops at
        ' az 3, so htg(4) and htg(5) are not checked.
        For az = 0 To ct
            Select Case az
                Case 0, 1
                    mx = 0
                Case Else
                    mx = 2
            End Select
            ' If the action group has no active case, the entry is skipped entirely, whatever
            ' heights it holds.
            If lv_bui(mx) <> 0 Then
                For ba = 0 To 1
                    If NORNELOR.Njk.htg(az).hts_sw(ba) = 0 Then
                        If ba = 0 Then
                            kaku(ba) = NORNELOR.khn.ti_tnb
                        Else
                            kaku(ba) = NORNELOR.khn.kt_lvl + NORNELOR.khn.ngbk_h(ba)
                        End If
                    Else
                        kaku(ba) = NORNELOR.Njk.htg(az).hts_ps(ba)
                    End If
                Next
                ' The titles distinguish the push case (az 2, 3) from the pull case (az 4, 5),
                ' using the same upper-over-lower rule as the hydrodynamic check.
                If kaku(0) <= kaku(1) Then
                    If az = 0 Or az = 1 Then
                        ErMsgMoji = "波圧作用高が正しく入力されていません"
                        ErMsgTitl = "【波条件】－波条件"
                        ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 11
                    Else
                        ErMsgMoji = "津波作用高が正しく入力されていません"
                        If az = 2 Or az = 3 Then
                            ErMsgTitl = "【波条件】－津波(押波時)"
                        Else
                            ErMsgTitl = "【波条件】－津波(引波時)"
                        End If
                        ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                    End If
                    Chk_Data = 1 : Exit Function
                End If
                ' As with the hydrodynamic check, a lower height below the seabed fails.
                If kaku(1) < NORNELOR.khn.kt_lvl Then
                    If az = 0 Or az = 1 Then
                        ErMsgMoji = "波圧作用高が正しく入力されていません"
                        ErMsgTitl = "【波条件】－合田式"
                        ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 11
                    Else
                        ErMsgMoji = "津波作用高が正しく入力されていません"
                        If az = 2 Or az = 3 Then
                            ErMsgTitl = "【波条件】－津波(押波時)"
                        Else
                            ErMsgTitl = "【波条件】－津波(引波時)"
                        End If
                        ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                    End If
                    Chk_Data = 1 : Exit Function
                End If
            End If
        Next

        '津波諸元チェック
        For bb = 0 To 3
            ' mozi(0) to mozi(3) hold the tide labels used in the tsunami messages, either k_name
            ' or "潮位(n)".
            If NORNELOR.khn.k_name(bb) = "" Then
                mozi(bb) = "潮位(" & bb + 1 & ")"
            Else
                mozi(bb) = NORNELOR.khn.k_name(bb)
            End If
        Next
        ' bd 0–3 are the push cases and bd 4–7 the pull cases. With sw_Twd 0 only the push cases
        ' are checked.
        If NORNELOR.khn.sw_Twd = 0 Then nt = 3 Else nt = 7
        For bd = 0 To nt
            ' For example, bd=6 gives Int(1.5)=1, so mx=2 and jn=1, and the active flag read is
            ' b_case(2,5).
            mx = bd Mod 4               '潮位
            jn = CInt(Int(bd / 4))      '0=押波時  1=引波時
            If NORNELOR.khn.b_case(mx, jn + 4) <> 0 Then
                If jn = 0 Then
                    ' The parameter check depends on the formula chosen in swTnm(bd). Only
                    ' negative values are rejected, so zero is accepted. Values outside 0–5 are
                    ' not checked.
                    Select Case NORNELOR.Njk.swTnm(bd)
                        Case 0, 1
                            If NORNELOR.Njk.AlphI(bd) < 0 Or NORNELOR.Njk.EetaB(bd) < 0 Then
                                ErMsgMoji = "津波に関する諸元が正しく入力されていません" & vbCr & mozi(mx)
                                ErMsgMoji += "(押波時)"
                                ErMsgTitl = "【波条件】－津波(押波時)"
                                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                                Chk_Data = 1 : Exit Function
                            End If
                        Case 2
                            If NORNELOR.Njk.AlphI(bd) < 0 Then
                                ErMsgMoji = "津波に関する諸元が正しく入力されていません" & vbCr & mozi(mx)
                                ErMsgMoji += "(押波時)"
                                ErMsgTitl = "【波条件】－津波(押波時)"
                                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                                Chk_Data = 1 : Exit Function
                            End If
                        Case 3
                            ' Formulas 3 to 5 are rejected in the push case when sw_Twd is 0.
                            ' Otherwise four parameters must be non-negative.
                            If NORNELOR.khn.sw_Twd = 0 Then
                                ErMsgMoji = "津波に関する算定式が正しく設定されていません" & vbCr & mozi(mx)
                                ErMsgMoji += "(押波時)"
                                ErMsgTitl = "【波条件】－津波(押波時)"
                                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                                Chk_Data = 1 : Exit Function
                            End If
                            If NORNELOR.Njk.Eetaf(bd) < 0 Or NORNELOR.Njk.EetaB(bd) < 0 Or NORNELOR.Njk.Alphf(bd) < 0 Or NORNELOR.Njk.Alphr(bd) < 0 Then
                                ErMsgMoji = "津波に関する諸元が正しく入力されていません" & vbCr & mozi(mx)
                                ErMsgMoji += "(押波時)"
                                ErMsgTitl = "【波条件】－津波(押波時)"
                                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                                Chk_Data = 1 : Exit Function
                            End If
                        Case 4
                            If NORNELOR.khn.sw_Twd = 0 Then
                                ErMsgMoji = "津波に関する算定式が正しく設定されていません" & vbCr & mozi(mx)
                                ErMsgMoji += "(押波時)"
                                ErMsgTitl = "【波条件】－津波(押波時)"
                                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                                Chk_Data = 1 : Exit Function
                            End If
                            If NORNELOR.Njk.Eetaf(bd) < 0 Or NORNELOR.Njk.EetaB(bd) < 0 Or NORNELOR.Njk.Alphf(bd) < 0 Or NORNELOR.Njk.Alphr(bd) < 0 Then
                                ErMsgMoji = "津波に関する諸元が正しく入力されていません" & vbCr & mozi(mx)
                                ErMsgMoji += "(押波時)"
                                ErMsgTitl = "【波条件】－津波(押波時)"
                                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                                Chk_Data = 1 : Exit Function
                            End If
                        Case 5
                            If NORNELOR.khn.sw_Twd = 0 Then
                                ErMsgMoji = "津波に関する算定式が正しく設定されていません" & vbCr & mozi(mx)
                                ErMsgMoji += "(押波時)"
                                ErMsgTitl = "【波条件】－津波(押波時)"
                                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                                Chk_Data = 1 : Exit Function
                            End If
                            If NORNELOR.Njk.Eetaf(bd) < 0 Or NORNELOR.Njk.EetaB(bd) < 0 Or NORNELOR.Njk.Alphf(bd) < 0 Or NORNELOR.Njk.Alphr(bd) < 0 Then
                                ErMsgMoji = "津波に関する諸元が正しく入力されていません" & vbCr & mozi(mx)
                                ErMsgMoji += "(押波時)"
                                ErMsgTitl = "【波条件】－津波(押波時)"
                                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                                Chk_Data = 1 : Exit Function
                            End If
                    End Select
                Else
                    ' The pull case needs bd of 4 or more, which happens only when nt is 7, that
                    ' is when sw_Twd is nonzero. For that reason no sw_Twd test appears in this
                    ' branch.
                    Select Case NORNELOR.Njk.swTnm(bd)
                        Case 0, 1
                            If NORNELOR.Njk.AlphI(bd) < 0 Or NORNELOR.Njk.EetaB(bd) < 0 Then
                                ErMsgMoji = "津波に関する諸元が正しく入力されていません" & vbCr & mozi(mx)
                                ErMsgMoji += "(引波時)"
                                ErMsgTitl = "【波条件】－津波(引波時)"
                                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                                Chk_Data = 1 : Exit Function
                            End If
                        Case 2
                            If NORNELOR.Njk.AlphI(bd) < 0 Then
                                ErMsgMoji = "津波に関する諸元が正しく入力されていません" & vbCr & mozi(mx)
                                ErMsgMoji += "(引波時)"
                                ErMsgTitl = "【波条件】－津波(引波時)"
                                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                                Chk_Data = 1 : Exit Function
                            End If
                        Case 3
                            If NORNELOR.Njk.Eetaf(bd) < 0 Or NORNELOR.Njk.EetaB(bd) < 0 Or NORNELOR.Njk.Alphf(bd) < 0 Or NORNELOR.Njk.Alphr(bd) < 0 Then
                                ErMsgMoji = "津波に関する諸元が正しく入力されていません" & vbCr & mozi(mx)
                                ErMsgMoji += "(引波時)"
                                ErMsgTitl = "【波条件】－津波(引波時)"
                                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                                Chk_Data = 1 : Exit Function
                            End If
                        Case 4
                            If NORNELOR.Njk.Eetaf(bd) < 0 Or NORNELOR.Njk.EetaB(bd) < 0 Or NORNELOR.Njk.Alphf(bd) < 0 Or NORNELOR.Njk.Alphr(bd) < 0 Then
                                ErMsgMoji = "津波に関する諸元が正しく入力されていません" & vbCr & mozi(mx)
                                ErMsgMoji += "(引波時)"
                                ErMsgTitl = "【波条件】－津波(引波時)"
                                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                                Chk_Data = 1 : Exit Function
                            End If
                        Case 5
                            If NORNELOR.Njk.Eetaf(bd) < 0 Or NORNELOR.Njk.EetaB(bd) < 0 Or NORNELOR.Njk.Alphf(bd) < 0 Or NORNELOR.Njk.Alphr(bd) < 0 Then
                                ErMsgMoji = "津波に関する諸元が正しく入力されていません" & vbCr & mozi(mx)
                                ErMsgMoji += "(引波時)"
                                ErMsgTitl = "【波条件】－津波(引波時)"
                                ErMsgPath = Hlp_Lst.HlpPathM & "#page=" & mok_No + 12
                                Chk_Data = 1 : Exit Function
                            End If
                    End Select
                End If
            End If
        Next

        ' Reaching this line means every section passed, and the error variables keep whatever
        ' they held before.
        Chk_Data = 0

    End Function

End Module
