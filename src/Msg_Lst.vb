''' <summary>
''' Looks up a short Japanese help sentence for an input control from three integers: a tab number,
''' a control-kind code and a control index. Disp_Msg sends the tab number to one private lookup per
''' tab. Each lookup branches first on the kind code and then on the index. Set_Type_Number turns a
''' control object into a kind code from 0 to 7, which a caller can pass as the kind argument. Any
''' combination that matches no Case gives back an empty string rather than an error, so unknown
''' controls simply show no text.
''' </summary>
Module Msg_Lst
    ''' <summary>
    ''' Dispatches on TabIndex: tabs 0 through 9 and 11 each have their own lookup, and any other
    ''' value, including 10 and negatives, keeps the empty default. sw and Index are passed through
    ''' unchanged, so their meaning is set by whichever lookup is called. Example: Disp_Msg(5, 0,
    ''' 104) reaches Dsp_Msg_Nmi, whose Case list for 104 gives the inner-side hydrostatic
    ''' correction factor prompt.
    ''' </summary>
    Public Function Disp_Msg(ByVal TabIndex As Integer, ByVal sw As Integer, ByVal Index As Integer) As String
        ' Preset to "" so an unmatched tab returns empty text instead of Nothing.
        Disp_Msg = ""
        Select Case TabIndex
            Case 0
                Disp_Msg = Dsp_Msg_Khn(sw, Index)
            Case 1
                Disp_Msg = Dsp_Msg_Jbk(sw, Index)
            Case 2
                Disp_Msg = Dsp_Msg_Yit(sw, Index)
            Case 3
                Disp_Msg = Dsp_Msg_Tzi(sw, Index)
            Case 4
                Disp_Msg = Dsp_Msg_Dos(sw, Index)
            Case 5
                Disp_Msg = Dsp_Msg_Nmi(sw, Index)
            Case 6
                Disp_Msg = Dsp_Msg_Fsk(sw, Index)
            Case 7
                Disp_Msg = Dsp_Msg_Msk(sw, Index)
            Case 8
                Disp_Msg = Dsp_Msg_Cal(sw, Index)
            Case 9
                Disp_Msg = Dsp_Msg_Gnk(sw, Index)
            Case 11
                Disp_Msg = Dsp_Msg_Gyk(sw, Index)
        End Select
    End Function
    ''' <summary>
    ''' Lookup for tab 0: sw 0 holds text-entry prompts and sw 1 holds radio-button choices. Indices
    ''' missing from a list return the "" preset, for example 7 to 15 and 21 to 23 under sw 0. sw 2
    ''' to 5 have empty branches, so they also return "".
    ''' </summary>
    Private Function Dsp_Msg_Khn(ByVal sw As Integer, ByVal Index As Integer) As String
        Dsp_Msg_Khn = ""
        Select Case sw
            Case 0
                Select Case Index
                    Case 0
                        Dsp_Msg_Khn = "業務名称を入力します(半角60文字まで)"
                    Case 1
                        Dsp_Msg_Khn = "上部工の天端高を入力します"
                    Case 2
                        Dsp_Msg_Khn = "タイ材取付点高を入力します"
                    Case 3
                        Dsp_Msg_Khn = "上部工底面高を入力します"
                    Case 4
                        Dsp_Msg_Khn = "設計海底面高を入力します"
                    Case 5
                        Dsp_Msg_Khn = "矢板設置幅を入力します"
                    Case 6
                        Dsp_Msg_Khn = "矢板下端高を入力します"
                    Case 16
                        Dsp_Msg_Khn = "コンクリート基準強度を入力します"
                    Case 17
                        Dsp_Msg_Khn = "水の単位体積重量を入力します"
                    ' Indices 18 and 19 share one message, so both fields show the same help.
                    Case 18, 19
                        Dsp_Msg_Khn = "根固めブロック－厚さを入力します"
                    Case 20
                        Dsp_Msg_Khn = "設計震度を入力します"
                    Case 24
                        Dsp_Msg_Khn = "動水圧－港外側－作用上限高を入力します"
                    Case 25
                        Dsp_Msg_Khn = "動水圧－港外側－作用下限高を入力します"
                    Case 26
                        Dsp_Msg_Khn = "動水圧－港内側－作用上限高を入力します"
                    Case 27
                        Dsp_Msg_Khn = "動水圧－港内側－作用下限高を入力します"
                End Select
            ' Under sw 1 the indices from 20 to 27 come in pairs, one pair per height setting. The
            ' even index is the derived choice, and the odd index is direct entry. The derived
            ' choice uses the superstructure crown height for an upper limit, or the design seabed
            ' minus the foot-block thickness for a lower limit. Example: 22 and 23 both concern
            ' the outer-side lower limit; 22 is the derived option and 23 is direct entry.
            Case 1'ﾗｼﾞｵﾎﾞｯｸｽ
                Select Case Index
                    Case 0, 1
                        Dsp_Msg_Khn = "設計法を指定します"
                    Case 7, 8
                        Dsp_Msg_Khn = "地震時・津波時での荷重の作用を指定します"
                    Case 20
                        Dsp_Msg_Khn = "動水圧－港外側－作用上限高の設定法を指定します(上部工天端高)"
                    Case 21
                        Dsp_Msg_Khn = "動水圧－港外側－作用上限高の設定法を指定します(直接入力)"
                    Case 22
                        Dsp_Msg_Khn = "動水圧－港外側－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"
                    Case 23
                        Dsp_Msg_Khn = "動水圧－港外側－作用下限高の設定法を指定します(直接入力)"
                    Case 24
                        Dsp_Msg_Khn = "動水圧－港内側－作用上限高の設定法を指定します(上部工天端高)"
                    Case 25
                        Dsp_Msg_Khn = "動水圧－港内側－作用上限高の設定法を指定します(直接入力)"
                    Case 26
                        Dsp_Msg_Khn = "動水圧－港内側－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"
                    Case 27
                        Dsp_Msg_Khn = "動水圧－港内側－作用下限高の設定法を指定します(直接入力)"
                End Select
            ' Codes 2 to 5 match but assign nothing, so they return the "" preset.
            Case 2'ﾁｪｯｸﾎﾞｯｸｽ
            Case 3'ｺﾝﾎﾞﾎﾞｯｸｽ
            Case 4'ｸﾞﾙｰﾌﾟﾎﾞｯｸｽ
            Case 5'ﾎﾞﾀﾝ
        End Select
    End Function
    ''' <summary>
    ''' Lookup for tab 1: sw 0 covers three fields for unit weights and a distance, and any other
    ''' index returns "". sw 6 does not read Index at all.
    ''' </summary>
    Private Function Dsp_Msg_Jbk(ByVal sw As Integer, ByVal Index As Integer) As String
        Dsp_Msg_Jbk = ""
        Select Case sw
            Case 0
                Select Case Index
                    Case 0
                        Dsp_Msg_Jbk = "上部工の単位体積重量(空中)を入力します"
                    Case 1
                        Dsp_Msg_Jbk = "上部工の単位体積重量(水中)を入力します"
                    Case 2
                        Dsp_Msg_Jbk = "上部工前面からの矢板位置までの距離を入力します"
                End Select
            ' sw 6 is the code Set_Type_Number gives an AEC_GRID; because Index is not checked,
            ' every index under this code gets the same instruction.
            Case 6
                ' The text tells the user to start at [0.000,0.000], go clockwise and enter at
                ' most 20 points; the text only informs, and nothing in this function enforces it.
                Dsp_Msg_Jbk = "上部工構成点座標を入力します。開始点は必ず[0.000,0.000]の点を指定し、右回りで入力します（最大20点）"
        End Select

    End Function
    ''' <summary>
    ''' Lookup for tab 2. The sw 0 prompts tell the user that a 0 entry is replaced by a default,
    ''' which is material-based for stresses and 200 for Young's modulus; this function only returns
    ''' the text.
    ''' </summary>
    Private Function Dsp_Msg_Yit(ByVal sw As Integer, ByVal Index As Integer) As String
        Dsp_Msg_Yit = ""
        Select Case sw
            Case 0
                Select Case Index
                    Case 2
                        Dsp_Msg_Yit = "降伏応力度を入力します（0の場合は、材質によって値が設定されます）"
                    Case 0, 1
                        Dsp_Msg_Yit = "許容応力度を入力します（0の場合は、材質によって値が設定されます）"
                    Case 3
                        Dsp_Msg_Yit = "ヤング係数を入力します（0の場合は、200が設定されます）"
                End Select
            ' Radio indices are grouped into ranges, with one message per group. 0 to 4 are the
            ' sheet-pile type and 10 to 12 the U-shape model. 20 to 26 are the material, split by
            ' pile family, and 30 to 32 the steel-pipe setting method. Indices between groups,
            ' such as 5 or 27, return "".
            Case 1'ﾗｼﾞｵﾎﾞｯｸｽ
                Select Case Index
                    Case 0 To 4
                        Dsp_Msg_Yit = "矢板形式を指定します"
                    Case 10 To 12
                        Dsp_Msg_Yit = "Ｕ形矢板の型を指定します"
                    Case 20 To 22
                        Dsp_Msg_Yit = "矢板(ハット形)の材質を指定します"
                    Case 23 To 24
                        Dsp_Msg_Yit = "矢板(U形・Z形)の材質を指定します"
                    Case 25 To 26
                        Dsp_Msg_Yit = "鋼管矢板の材質を指定します"
                    Case 30 To 32
                        Dsp_Msg_Yit = "鋼管矢板の設定方法を指定します"

                End Select
            ' sw 7 matches the code Set_Type_Number gives a CheckedListBox; the message does not
            ' depend on Index.
            Case 7'ﾁｪｯｸﾎﾞｯｸｽ
                Dsp_Msg_Yit = "設計を行う矢板を指定します"

        End Select
    End Function
    ''' <summary>
    ''' Lookup for tab 3: two width entries, grouped radio choices, and a per-index checked-list
    ''' message.
    ''' </summary>
    Private Function Dsp_Msg_Tzi(ByVal sw As Integer, ByVal Index As Integer) As String
        Dsp_Msg_Tzi = ""
        Select Case sw
            Case 0
                Select Case Index
                    Case 0
                        Dsp_Msg_Tzi = "タイ材－負担幅を入力します"
                    Case 1
                        Dsp_Msg_Tzi = "タイ材－負担幅における矢板枚数を入力します"
                End Select
            Case 1'ﾗｼﾞｵﾎﾞｯｸｽ
                Select Case Index
                    ' 0 to 3 pick the tie-member kind, 4 to 9 the tie-rod grade, and 10 to 11 the
                    ' load-width method; any other index returns "".
                    Case 0 To 3
                        Dsp_Msg_Tzi = "タイ材の種類を指定します"
                    Case 4 To 9
                        Dsp_Msg_Tzi = "タイロッド種別を指定します"
                    Case 10 To 11
                        Dsp_Msg_Tzi = "タイ材－負担幅の設定方法を指定します"

                End Select

            ' Under sw 7, Index 0 to 4 selects which member the design targets, one message each;
            ' 5 and above return "".
            Case 7'ﾁｪｯｸﾎﾞｯｸｽ
                Select Case Index
                    Case 0
                        Dsp_Msg_Tzi = "設計を行うタイロッドを指定します"
                    Case 1
                        Dsp_Msg_Tzi = "設計を行うタイブルを指定します"
                    Case 2
                        Dsp_Msg_Tzi = "設計を行うタイケーブルを指定します"
                    Case 3
                        Dsp_Msg_Tzi = "設計を行うタイロープを指定します"
                    Case 4
                        Dsp_Msg_Tzi = "設計を行う腹起し材を指定します"
                End Select

        End Select
    End Function
    ''' <summary>
    ''' Lookup for tab 4: soil-related text prompts, one radio group, and a button message.
    ''' </summary>
    Private Function Dsp_Msg_Dos(ByVal sw As Integer, ByVal Index As Integer) As String
        Dsp_Msg_Dos = ""
        Select Case sw
            Case 0
                Select Case Index
                    ' This prompt only states a typical range of 40.0 to 82.0; no range check is
                    ' made here.
                    Case 0
                        Dsp_Msg_Dos = "通常 40.0 ～ 82.0 の値を入力します"
                    Case 1
                        ' Indices 1 and 2 both ask for α, one estimated from the N value and one
                        ' from E0. The text says that 0.0 means following the road bridge
                        ' specification.
                        Dsp_Msg_Dos = "地盤反力係数の推定に用いる係数α（N値→kh値）を入力します（0.0 の場合は道路橋示方書に従う）"
                    Case 2
                        Dsp_Msg_Dos = "地盤反力係数の推定に用いる係数α（E0値→kh値）を入力します（0.0 の場合は道路橋示方書に従う）"
                    Case 3, 4
                        Dsp_Msg_Dos = "粘性土－主働側崩壊角規定値を入力します"
                    Case 5, 6
                        Dsp_Msg_Dos = "粘性土－主働側自然崩壊角規定値を入力します"
                    ' Three fields, 10 to 12, share the cohesion reference-height message.
                    Case 10 To 12
                        Dsp_Msg_Dos = "粘着力基準高を入力します"
                End Select
            Case 1'ﾗｼﾞｵﾎﾞｯｸｽ
                Select Case Index
                    Case 0 To 2
                        Dsp_Msg_Dos = "粘性土－土圧強度式（常時）の取り扱い方法を指定します"
                End Select
            ' Code 5 is Set_Type_Number's Button code; every index gets the soil-layer copy
            ' message.
            Case 5'ﾎﾞﾀﾝ
                Dsp_Msg_Dos = "表示している土層データを他の土層データにコピーします"
            ' The grid code 6 has no message on this tab, so it returns "".
            Case 6'土層ｸﾞﾘｯﾄﾞデータ
        End Select
    End Function
    ''' <summary>
    ''' Indices below 100 are fixed wave and tsunami height fields. From 100 up, the hundreds digit
    ''' (1 to 8) selects one of eight repeated blocks and the last two digits select the field
    ''' inside that block. That is why each field's Case lists eight values.
    ''' </summary>
    Private Function Dsp_Msg_Nmi(ByVal sw As Integer, ByVal Index As Integer) As String
        Dsp_Msg_Nmi = ""
        Select Case sw
            Case 0
                Select Case Index
                    Case 0
                        Dsp_Msg_Nmi = "波圧－波の山－作用上限高を入力します"
                    Case 1
                        Dsp_Msg_Nmi = "波圧－波の山－作用下限高を入力します"
                    Case 2
                        Dsp_Msg_Nmi = "波圧－波の谷－作用上限高を入力します"
                    Case 3
                        Dsp_Msg_Nmi = "波圧－波の谷－作用下限高を入力します"
                    Case 4
                        Dsp_Msg_Nmi = "津波(押波時)－港外－作用上限高を入力します"
                    Case 5
                        Dsp_Msg_Nmi = "津波(押波時)－港外－作用下限高を入力します"
                    Case 6
                        Dsp_Msg_Nmi = "津波(押波時)－港内－作用上限高を入力します"
                    Case 7
                        Dsp_Msg_Nmi = "津波(押波時)－港内－作用下限高を入力します"
                    Case 8
                        Dsp_Msg_Nmi = "津波(引波時)－港外－作用上限高を入力します"
                    Case 9
                        Dsp_Msg_Nmi = "津波(引波時)－港外－作用下限高を入力します"
                    Case 10
                        Dsp_Msg_Nmi = "津波(引波時)－港内－作用上限高を入力します"
                    Case 11
                        Dsp_Msg_Nmi = "津波(引波時)－港内－作用下限高を入力します"
                    ' Example: Index 305 falls in block 3 at field offset 05, so it matches the
                    ' Case that also lists 105 and 805 and returns the facility-front coefficient
                    ' prompt. Offsets not listed here return "", and so does any 900-range index.
                    ' The listed offsets are 00 to 09, 21, 22, 41, 42, 61 and 62.
                    Case 100, 200, 300, 400, 500, 600, 700, 800
                        Dsp_Msg_Nmi = "入射津波の静水面上の高さ（振幅）を入力します"
                    Case 101, 201, 301, 401, 501, 601, 701, 801
                        Dsp_Msg_Nmi = "静水面上の波圧作用高さを入力します"
                    Case 102, 202, 302, 402, 502, 602, 702, 802
                        Dsp_Msg_Nmi = "直立壁背面の静水面から下がった水位を入力します"
                    Case 103, 203, 303, 403, 503, 603, 703, 803
                        Dsp_Msg_Nmi = "直立壁港外側の静水圧補正係数を入力します"
                    Case 104, 204, 304, 404, 504, 604, 704, 804
                        Dsp_Msg_Nmi = "直立壁港内側の静水圧補正係数を入力します"
                    Case 105, 205, 305, 405, 505, 605, 705, 805
                        Dsp_Msg_Nmi = "施設前面での係数を入力します"
                    Case 106, 206, 306, 406, 506, 606, 706, 806
                        Dsp_Msg_Nmi = "施設背面での係数を入力します"
                    Case 107, 207, 307, 407, 507, 607, 707, 807
                        Dsp_Msg_Nmi = "静水面の波圧による係数を入力します"
                    Case 108, 208, 308, 408, 508, 608, 708, 808
                        Dsp_Msg_Nmi = "消波工による波圧低減率を入力します"
                    Case 109, 209, 309, 409, 509, 609, 709, 809
                        Dsp_Msg_Nmi = "中詰水位を入力します"
                    Case 121, 221, 321, 421, 521, 621, 721, 821
                        Dsp_Msg_Nmi = "直立壁前面の静水面からの津波高さを入力します"
                    Case 122, 222, 322, 422, 522, 622, 722, 822
                        Dsp_Msg_Nmi = "直立壁背面の静水面からの津波高さを入力します"
                    Case 141, 241, 341, 441, 541, 641, 741, 841
                        Dsp_Msg_Nmi = "直立壁前面の静水面から下がった水位を入力します"
                    Case 142, 242, 342, 442, 542, 642, 742, 842
                        Dsp_Msg_Nmi = "直立壁背面の静水面から下がった水位を入力します"
                    Case 161, 261, 361, 461, 561, 661, 761, 861
                        Dsp_Msg_Nmi = "静水面上の前面の津波高さを入力します"
                    Case 162, 262, 362, 462, 562, 662, 762, 862
                        Dsp_Msg_Nmi = "静水面上の背面の津波高さを入力します"
                End Select
            ' Radio indices 2 to 25 pair up as even for a derived limit and odd for direct entry.
            ' 2 to 5 and 6 to 9 carry identical wave-crest/trough texts. 10 to 25 cover push and
            ' pull tsunami on the outer and inner sides. Indices 0 and 1 return "".
            Case 1'ﾗｼﾞｵﾎﾞｯｸｽ
                Select Case Index
                    Case 2
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用上限高の設定法を指定します(上部工天端高)"
                    Case 3
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用上限高の設定法を指定します(直接入力)"
                    Case 4
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"
                    Case 5
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用下限高の設定法を指定します(直接入力)"
                    Case 6
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用上限高の設定法を指定します(上部工天端高)"
                    Case 7
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用上限高の設定法を指定します(直接入力)"
                    Case 8
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"
                    Case 9
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用下限高の設定法を指定します(直接入力)"
                    Case 10
                        Dsp_Msg_Nmi = "津波(押波時)－港外－作用上限高の設定法を指定します(上部工天端高)"
                    Case 11
                        Dsp_Msg_Nmi = "津波(押波時)－港外－作用上限高の設定法を指定します(直接入力)"
                    Case 12
                        Dsp_Msg_Nmi = "津波(押波時)－港外－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"
                    Case 13
                        Dsp_Msg_Nmi = "津波(押波時)－港外－作用下限高の設定法を指定します(直接入力)"
                    Case 14
                        Dsp_Msg_Nmi = "津波(押波時)－港内－作用上限高の設定法を指定します(上部工天端高)"
                    Case 15
                        Dsp_Msg_Nmi = "津波(押波時)－港内－作用上限高の設定法を指定します(直接入力)"
                    Case 16
                        Dsp_Msg_Nmi = "津波(押波時)－港内－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"
                    Case 17
                        Dsp_Msg_Nmi = "津波(押波時)－港内－作用下限高の設定法を指定します(直接入力)"
                    Case 18
                        Dsp_Msg_Nmi = "津波(引波時)－港外－作用上限高の設定法を指定します(上部工天端高)"
                    Case 19
                        Dsp_Msg_Nmi = "津波(引波時)－港外－作用上限高の設定法を指定します(直接入力)"
                    Case 20
                        Dsp_Msg_Nmi = "津波(引波時)－港外－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"
                    Case 21
                        Dsp_Msg_Nmi = "津波(引波時)－港外－作用下限高の設定法を指定します(直接入力)"
                    Case 22
                        Dsp_Msg_Nmi = "津波(引波時)－港内－作用上限高の設定法を指定します(上部工天端高)"
                    Case 23
                        Dsp_Msg_Nmi = "津波(引波時)－港内－作用上限高の設定法を指定します(直接入力)"
                    Case 24
                        Dsp_Msg_Nmi = "津波(引波時)－港内－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"
                    Case 25
                        Dsp_Msg_Nmi = "津波(引波時)－港内－作用下限高の設定法を指定します(直接入力)"
                    ' Within each block, offsets 00 to 05 choose the tsunami formula, 10 to 11 the
                    ' α·λ method and 12 to 13 the hc/HD method. Example: 212 falls in block 2 at
                    ' offset 12 and gives the hc/HD message.
                    Case 100 To 105, 200 To 205, 300 To 305, 400 To 405, 500 To 505, 600 To 605, 700 To 705, 800 To 805
                        Dsp_Msg_Nmi = "津波－算定式を指定します"
                    Case 110 To 111, 210 To 211, 310 To 311, 410 To 411, 510 To 511, 610 To 611, 710 To 711, 810 To 811
                        Dsp_Msg_Nmi = "α・λの算定方法を指定します"
                    Case 112 To 113, 212 To 213, 312 To 313, 412 To 413, 512 To 513, 612 To 613, 712 To 713, 812 To 813
                        Dsp_Msg_Nmi = "hc/HDの設計方法を指定します"
                End Select
            ' sw 3 ignores Index; every index gets the infill-water-level toggle message.
            Case 3'ｺﾝﾎﾞﾎﾞｯｸｽ
                Dsp_Msg_Nmi = "津波時における中詰水位の直接入力の有無を指定します"
            Case 4'ｸﾞﾙｰﾌﾟﾎﾞｯｸｽ
            Case 5'ﾎﾞﾀﾝ
            Case 6'土層ｸﾞﾘｯﾄﾞデータ
        End Select
    End Function
    ''' <summary>
    ''' Lookup for tab 6: corrosion and service-life inputs, two radio pairs, and one code-2
    ''' message.
    ''' </summary>
    Private Function Dsp_Msg_Fsk(ByVal sw As Integer, ByVal Index As Integer) As String
        Dsp_Msg_Fsk = ""
        Select Case sw
            Case 0
                Select Case Index
                    Case 0
                        ' The stated range of 0.00 to 1.00 is only text; this function validates
                        ' nothing.
                        Dsp_Msg_Fsk = "電気防食率を入力します(0.00≦電気防食率≦1.00)"
                    Case 1
                        Dsp_Msg_Fsk = "電気防食有効年数を入力します"
                    Case 2
                        Dsp_Msg_Fsk = "耐用年数を入力します"
                    Case 3
                        ' The text says a 0 entry becomes 100, giving a usable range of 0
                        ' exclusive to 100 inclusive.
                        Dsp_Msg_Fsk = "追加鋼矢板の低減率を指定します(0＜低減率≦100)　0が指定された場合、100が設定されます"
                    Case 4
                        Dsp_Msg_Fsk = "腐食後の断面性能有効桁数を入力します"
                    Case 5
                        Dsp_Msg_Fsk = "タイロッドの腐食しろを入力します"
                    Case 6
                        Dsp_Msg_Fsk = "タイロッドの腐食速度を入力します"
                    Case 7
                        Dsp_Msg_Fsk = "タイロッドの耐用年数を入力します"
                    Case 8
                        Dsp_Msg_Fsk = "腹起こしの腐食しろを入力します"
                    Case 9
                        Dsp_Msg_Fsk = "腹起こしの腐食速度を入力します"
                    Case 10
                        Dsp_Msg_Fsk = "腹起こしの耐用年数を入力します"
                End Select
            Case 1'ﾗｼﾞｵﾎﾞｯｸｽ
                Select Case Index
                    ' Each pair, 0/1 and 2/3, is two options of one setting, so both options show
                    ' that setting's message.
                    Case 0, 1
                        Dsp_Msg_Fsk = "鋼矢板－腐食後の断面性能算出方法を指定します"
                    Case 2, 3
                        Dsp_Msg_Fsk = "鋼矢板－腐食後の断面性能桁丸め方法を指定します"
                End Select
            ' sw 2 returns one fixed message for any index.
            Case 2'ﾁｪｯｸﾎﾞｯｸｽ
                Dsp_Msg_Fsk = "矢板の腐食箇所を指定します"
            Case 3'ｺﾝﾎﾞﾎﾞｯｸｽ
            Case 4'ｸﾞﾙｰﾌﾟﾎﾞｯｸｽ
            Case 5'ﾎﾞﾀﾝ
            Case 6'土層ｸﾞﾘｯﾄﾞデータ
        End Select
    End Function
    ''' <summary>
    ''' Tab 7 lookup: every branch is empty, so it returns "" for all sw and Index values.
    ''' </summary>
    Private Function Dsp_Msg_Msk(ByVal sw As Integer, ByVal Index As Integer) As String
        Dsp_Msg_Msk = ""
        Select Case sw
            Case 0
            Case 1'ﾗｼﾞｵﾎﾞｯｸｽ
            Case 2'ﾁｪｯｸﾎﾞｯｸｽ
            Case 3'ｺﾝﾎﾞﾎﾞｯｸｽ
            Case 4'ｸﾞﾙｰﾌﾟﾎﾞｯｸｽ
            Case 5'ﾎﾞﾀﾝ
            Case 6'土層ｸﾞﾘｯﾄﾞデータ
        End Select
    End Function
    ''' <summary>
    ''' Lookup for tab 8: calculation-method inputs, radio groups, two message-bearing dropdown
    ''' cases, and a button that fills graph values.
    ''' </summary>
    Private Function Dsp_Msg_Cal(ByVal sw As Integer, ByVal Index As Integer) As String
        Dsp_Msg_Cal = ""
        Select Case sw
            Case 0
                Select Case Index
                    ' 0 to 2, 6 to 8, 13 to 15 and 16 to 18 are triplets with one entry per design
                    ' condition, so each triplet shares one message.
                    Case 0 To 2
                        Dsp_Msg_Cal = "仮想ばり法－各検討条件での仮想海底面を入力します"
                    ' Indices 3 and 5 say that 0.0 takes the selected option's value, while index
                    ' 4 says that 0.0 sets 1.2, so the middle index of this group has its own
                    ' text.
                    Case 3, 5
                        Dsp_Msg_Cal = "フリーアースサポート法－根入れ安全率を入力します（0.0の場合、選択項目の値が設定されます）"
                    Case 4
                        Dsp_Msg_Cal = "フリーアースサポート法－根入れ安全率を入力します（0.0の場合、1.2が設定されます）"
                    Case 6 To 8
                        Dsp_Msg_Cal = "たわみ曲線法－根入れ安全率を入力します（0の場合、1.2が設定されます）"
                    Case 9
                        Dsp_Msg_Cal = "根入れ長丸め単位を入力します"
                    Case 10
                        Dsp_Msg_Cal = "根入れ深度を入力します"
                    Case 11
                        Dsp_Msg_Cal = "大堀らの方法－中詰土せん断弾性係数の補正係数を入力します（0.0 の場合は0.3を設定します）"
                    Case 13 To 15
                        Dsp_Msg_Cal = "タイ材・腹起こしの照査－各検討条件での仮想海底面を入力します"
                    Case 16 To 18
                        Dsp_Msg_Cal = "タイ材・腹起こしの照査－各検討条件での海底面を入力します"
                    Case 50 To 52
                        Dsp_Msg_Cal = "支持力－砂質土－安全率を入力します"
                    Case 53 To 55
                        Dsp_Msg_Cal = "支持力－粘性土－安全率を入力します"
                    Case 56
                        Dsp_Msg_Cal = "基礎底面下の単位体積重量を入力します"
                    Case 57
                        Dsp_Msg_Cal = "基礎底面上の単位体積重量を入力します"
                    Case 58
                        Dsp_Msg_Cal = "形状係数を入力します"
                    Case 59
                        Dsp_Msg_Cal = "内部摩擦角を入力します"
                    Case 60
                        Dsp_Msg_Cal = "支持力係数　Nγを入力します"
                    Case 61
                        Dsp_Msg_Cal = "支持力係数　Nq を入力します"
                    Case 62
                        Dsp_Msg_Cal = "粘着力基準高における粘着力を入力します"
                    Case 63
                        Dsp_Msg_Cal = "粘着勾配を入力します"
                    Case 64
                        Dsp_Msg_Cal = "粘着力基準高を入力します"
                End Select
            Case 1'ﾗｼﾞｵﾎﾞｯｸｽ
                Select Case Index
                    Case 0, 1
                        Dsp_Msg_Cal = "仮想ばり法－モーメントの計算範囲を指定します"
                    ' Index 23 is grouped with 2 and 3 and shares their message.
                    Case 2, 3, 23
                        Dsp_Msg_Cal = "仮想ばり法－仮想海底面の設定方法を指定します"
                    Case 4, 5
                        Dsp_Msg_Cal = "フリーアースサポート法－根入れ安全率を指定します"
                    Case 10, 11
                        Dsp_Msg_Cal = "矢板－応力度の計算手法を指定します"
                    Case 12, 13
                        Dsp_Msg_Cal = "有効堤高の算定に用いる特性値βの断面諸元を指定します"
                    Case 21, 22
                        Dsp_Msg_Cal = "タイ材・腹起こしの照査－仮想海底面の設定方法を指定します"
                    Case 24, 25
                        Dsp_Msg_Cal = "タイ材・腹起こしの照査－モーメントの計算範囲を指定します"
                    Case 27, 28
                        Dsp_Msg_Cal = "タイ材・腹起こしの照査－海底面の設定方法を指定します"
                    Case 54 To 56
                        Dsp_Msg_Cal = "粘性土－土圧強度式（地震時）の取り扱い方法を指定します"
                    Case 60 To 63
                        Dsp_Msg_Cal = "海底面～海底面-10mにある粘性土層の土圧計算方法を指定します"
                    Case 80, 81
                        Dsp_Msg_Cal = "支持力－支持層を指定します"
                End Select
            Case 2'ﾁｪｯｸﾎﾞｯｸｽ
                Dsp_Msg_Cal = "粘性土の土圧強度式内の√内が負になった場合の処理方法を指定します"
            ' Index 0 concerns the embedment-depth input toggle. Case Else catches every other
            ' value, including negatives, so this sw branch never returns "".
            Case 3'ｺﾝﾎﾞﾎﾞｯｸｽ
                Select Case Index
                    Case 0
                        Dsp_Msg_Cal = "根入れ深度の入力値の有無を指定します"
                    Case Else
                        Dsp_Msg_Cal = "海底面～海底面-10mにある粘性土層の土圧計算方法を指定します"
                End Select
            Case 4'ｸﾞﾙｰﾌﾟﾎﾞｯｸｽ
            Case 5'ﾎﾞﾀﾝ
                ' Any index gets this message; the text states that the decimals of the friction
                ' angle are truncated before the graph lookup.
                Dsp_Msg_Cal = "内部摩擦角から漁港基準グラフでの値を設定します（内部摩擦角の小数は切捨て）"
            Case 6'土層ｸﾞﾘｯﾄﾞデータ
        End Select
    End Function
    ''' <summary>
    ''' Tab 9 lookup: all branches are empty, so it always returns "".
    ''' </summary>
    Private Function Dsp_Msg_Gnk(ByVal sw As Integer, ByVal Index As Integer) As String
        Dsp_Msg_Gnk = ""
        Select Case sw
            Case 0
            Case 1'ﾗｼﾞｵﾎﾞｯｸｽ
            Case 2'ﾁｪｯｸﾎﾞｯｸｽ
            Case 3'ｺﾝﾎﾞﾎﾞｯｸｽ
            Case 4'ｸﾞﾙｰﾌﾟﾎﾞｯｸｽ
            Case 5'ﾎﾞﾀﾝ
            Case 6'土層ｸﾞﾘｯﾄﾞデータ
        End Select
    End Function
    ''' <summary>
    ''' Tab 11 lookup: sw 0 returns the surcharge prompt for any Index, and every other code returns
    ''' "".
    ''' </summary>
    Private Function Dsp_Msg_Gyk(ByVal sw As Integer, ByVal Index As Integer) As String
        Dsp_Msg_Gyk = ""
        Select Case sw
            Case 0
                Dsp_Msg_Gyk = "上載荷重を入力します"
            Case 1'ﾗｼﾞｵﾎﾞｯｸｽ
            Case 2'ﾁｪｯｸﾎﾞｯｸｽ
            Case 3'ｺﾝﾎﾞﾎﾞｯｸｽ
            Case 4'ｸﾞﾙｰﾌﾟﾎﾞｯｸｽ
            Case 5'ﾎﾞﾀﾝ
            Case 6'土層ｸﾞﾘｯﾄﾞデータ
        End Select
    End Function
    ''' <summary>
    ''' Maps the runtime type of sender to a kind code in this order: TextBox 0, RadioButton 1,
    ''' ComboBox 2, CheckBox 3, GroupBox 4, Button 5, AEC_GRID 6, CheckedListBox 7. TypeOf also
    ''' matches derived classes, and the first test that matches wins. A sender matching none of
    ''' these keeps 0, as does Nothing, for which every TypeOf test is False. Either way the result
    ''' is the same as for a TextBox.
    ''' </summary>
    Public Function Set_Type_Number(ByVal sender As Object) As Integer
        ' Starting at 0 means unmatched types fall through to the TextBox code rather than to a
        ' separate "unknown" value.
        Dim Naiyou = 0
        If TypeOf (sender) Is TextBox Then
            Naiyou = 0
        ElseIf TypeOf (sender) Is RadioButton Then
            Naiyou = 1
        ElseIf TypeOf (sender) Is ComboBox Then
            Naiyou = 2
        ElseIf TypeOf (sender) Is CheckBox Then
            Naiyou = 3
        ElseIf TypeOf (sender) Is GroupBox Then
            Naiyou = 4
        ElseIf TypeOf (sender) Is Button Then
            Naiyou = 5
        ElseIf TypeOf (sender) Is AEC_GRID Then
            Naiyou = 6
        ElseIf TypeOf (sender) Is CheckedListBox Then
            Naiyou = 7
        End If
        Set_Type_Number = Naiyou
    End Function
End Module
