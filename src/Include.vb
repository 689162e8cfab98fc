''' <summary>
''' Holds the program-wide state: flags, file paths, error-message fields, numeric constants, the
''' two NORNELOR and CDY condition sets, and the nested structures they are built from. Most of
''' these structures have a matching pair of methods. Init gives their arrays fixed sizes, and Copy
''' fills one instance from another by cloning each array. DblYaita_Data ties the parts together,
''' and its Init and Copy call each part's own Init and Copy in turn. Instances should go through
''' Init before any Copy, because several Copy methods loop over the destination's own nested arrays
''' and index the source by the same position. The module ends with wrappers around two Windows API
''' calls, and on other platforms these return fixed values instead of calling the API.
''' </summary>
Module Include
    Public g_VerCheckFlag As Boolean
    Public Const Pai As Double = 3.14159265358979
    Public F_size As Integer
    Public N_twip As Integer
    Public N_pixel As Integer


    ''' <summary>
    ''' A structure whose members are arrays, so plain assignment shares J_kju, alph, sw_cnkd and
    ''' the arrays inside Gk between the two copies; Copy is the way to get independent data.
    ''' </summary>
    Public Structure Gairyoku_Joken
        Dim J_kju As Double(,) '重量と重量中心
        Dim alph() As Double   '安全率
        Dim sw_cnkd() As Integer  '中立軸
        Dim Gk As Gairyoku_Data
        ''' <summary>
        ''' ReDim gives zero-filled arrays: J_kju becomes 3 by 3 (bounds 0..2), alph gets four
        ''' entries and sw_cnkd two. Gk.Init(7, 1) gives eight items, each with a count of 3.
        ''' </summary>
        Public Sub Init()
            ReDim J_kju(2, 2), alph(3), sw_cnkd(1)
            Gk.Init(7, 1)
        End Sub
        ''' <summary>
        ''' The source must already have been initialised, since Clone on a Nothing array throws
        ''' NullReferenceException. Clone on Double and Integer arrays copies the element values, so
        ''' later edits on either side stay separate.
        ''' </summary>
        Public Sub Copy(ByVal c_gyk As Gairyoku_Joken)
            J_kju = CType(c_gyk.J_kju.Clone, Double(,))
            Gk.Copy(c_gyk.Gk)
            alph = CType(c_gyk.alph.Clone, Double())
            sw_cnkd = CType(c_gyk.sw_cnkd.Clone, Integer())
        End Sub
    End Structure
    ''' <summary>
    ''' The arrays gcnt, gname, gh and gy all share one item index that runs from 0 to np - 1, and
    ''' gh and gy hold six columns per item.
    ''' </summary>
    Public Structure Gairyoku_Data
        Dim np As Integer    '項目数
        Dim gcnt() As Integer  'カウント
        Dim gname() As String  '項目名称
        Dim gh(,) As Double   '上(圧縮)
        Dim gy(,) As Double   '下(引張)
        ''' <summary>
        ''' n is the upper bound, not the count. Init(7, 1) gives np = 8, eight entries in gcnt and
        ''' gname, and 8 by 6 arrays for gh and gy. Any earlier contents are discarded.
        ''' </summary>
        Public Sub Init(ByVal n As Integer, ByVal sw As Integer)
            np = n + 1
            ReDim gcnt(n), gname(n), gh(n, 5), gy(n, 5)
            ' The loop runs over gcnt.Length, so it covers n + 1 items. Only sw = 0 gives a count
            ' of 1, and every other value of sw gives 3.
            For i As Integer = 0 To gcnt.Length - 1

                If sw = 0 Then
                    gcnt(i) = 1
                Else
                    gcnt(i) = 3
                End If
            Next
        End Sub
        ''' <summary>
        ''' Cloning gname copies the string references, which does no harm because .NET strings
        ''' cannot be changed in place.
        ''' </summary>
        Public Sub Copy(ByVal c_gyk As Gairyoku_Data)
            np = c_gyk.np
            gcnt = CType(c_gyk.gcnt.Clone, Integer())
            gname = CType(c_gyk.gname.Clone, String())
            gh = CType(c_gyk.gh.Clone, Double(,))
            gy = CType(c_gyk.gy.Clone, Double(,))
        End Sub
    End Structure
    Public Const Cal_Frk As Double = 10 'N/mm2
    Public Const SY295K As Double = 295
    Public Const SY295G As Double = 180
    Public Const SY390K As Double = 390
    Public Const SY390G As Double = 235
    Public Const SKY400K As Double = 235
    Public Const SKY400G As Double = 140
    Public Const SKY490K As Double = 315
    Public Const SKY490G As Double = 185
    Public Const Yng_K As Double = 200
    Public Const Yng_G As Double = 200
    Public Const Yng_PC As Double = 34.3

    ''' <summary>
    ''' NORNELOR and CDY are structures, so assigning one to the other copies the fields but leaves every
    ''' array shared between them, and an edit through one shows in the other. Use Copy to get
    ''' independent arrays.
    ''' </summary>
    Public NORNELOR As DblYaita_Data
    Public CDY As DblYaita_Data

    ''' <summary>
    ''' Aggregates one complete set of conditions. Init and Copy delegate part by part to the
    ''' members' own methods, so the way a member is sized or duplicated is decided inside that
    ''' member's structure.
    ''' </summary>
    Public Structure DblYaita_Data
        Public khn As Kihon_Joken
        Public jbk As jyobukou
        Public Kzi As Kozi_Joken
        Public Tai As Taizai_Joken
        Public Fsk As Fusyoku_Joken
        Public Dos As Doshitsu_Joken
        Public Njk As Nami_Joken
        Public Gyk As Gairyoku_Joken
        Public Cal As Cal_Joken
        Public Nya As Include_NYaita.Yaita_Data
        Public Tzi() As Include_TaiZai.Taizai_Data
        Public Hrs As Include_Hroks.Hroks_Data
        Public BKS As BKS_Data
        Public SFE As SFE_LST_Data
        ''' <summary>
        ''' Call this before first use and before the instance becomes a Copy destination. The Copy
        ''' methods of Njk, Fsk, Dos, Kzi, Tai and BKS index the destination's own nested arrays, so
        ''' an uninitialised destination throws. Njk.Init(4) gives Nami_Joken four entries per
        ''' position.
        ''' </summary>
        Public Sub Init()
            khn.Init()
            jbk.Init()
            Kzi.Init()
            Tai.Init()
            Fsk.Init()
            Dos.Init()
            Gyk.Init()
            Njk.Init(4)
            Cal.Init()
            BKS.Init()
            SFE.Init()
        End Sub
        ''' <summary>
        ''' The parameter arrives ByVal, but that copies only the structure's array references. For
        ''' that reason each part is duplicated through its own Copy, which clones those arrays.
        ''' </summary>
        Public Sub Copy(ByVal mNORNELOR As DblYaita_Data)
            khn.Copy(mNORNELOR.khn)
            jbk.Copy(mNORNELOR.jbk)
            Kzi.Copy(mNORNELOR.Kzi)
            Tai.Copy(mNORNELOR.Tai)
            Fsk.Copy(mNORNELOR.Fsk)
            Dos.Copy(mNORNELOR.Dos)
            Njk.Copy(mNORNELOR.Njk)
            Gyk.Copy(mNORNELOR.Gyk)
            Cal.Copy(mNORNELOR.Cal)
            BKS.Copy(mNORNELOR.BKS)
            SFE.Copy(mNORNELOR.SFE)
            Nya.Copy(mNORNELOR.Nya)
            Hrs.Copy(mNORNELOR.Hrs)
        End Sub
    End Structure

    Public nornelor_newName As String  '保存時の新しい名前（タイトル移し変え）

    ''' <summary>
    ''' Holds calculation switches and levels. Cal_sw is a small two-dimensional flag table, and Sj
    ''' carries a nested Siji_Joken with its own arrays.
    ''' </summary>
    Public Structure Cal_Joken
        Dim Cal_sw(,) As Integer '計算条件のフラグ10項目用意
        Dim Alph As Double
        Dim Cal_yt_Ork As Integer
        Dim Cal_kgn As Integer

        Dim BL_sw As Integer

        Dim Cal_hke_sw As Integer

        Dim Fre_sw_ktn As Integer

        Dim Fre_Ks_Cal_sw As Integer

        Dim Fre_Ks_Level() As Double

        Dim row_lh As Double
        Dim row_mtsw As Integer
        Dim Tzi_sw_ktn As Integer

        Dim Tzi_Ks_Cal_sw As Integer

        Dim Tzi_Ks_level() As Double


        Dim Tzi_DS_Cal_sw As Integer

        Dim Tzi_DS_level() As Double

        Dim mrm_nir As Double
        Dim lnsw As Integer
        Dim dlen As Double
        Dim hki_up As Integer
        Dim not_tn As Integer
        Dim rwl_sw As Integer
        Dim lwl_sw As Integer
        Dim hokan_sw As Integer
        Dim mComp_SW_DL10 As Integer '単位長さ当たり5mmのとき0 
        Dim mComp_SW_10Dp As Integer '10d断面のとき0
        Dim snd As Double 'ターム鋼板の厚さ mmの時１　変える時０
        Dim mkk_snd As Double '仮想鋼板の厚さ mmの時１　変える時０
        Dim mkk_snd_sw As Integer
        Dim pdw_sw As Integer
        Dim sw_Marume As Integer
        Dim Sj As Siji_Joken
        ''' <summary>
        ''' Cal_sw becomes 5 rows by 2 columns, and Fre_Ks_Level, Tzi_Ks_level and Tzi_DS_level get
        ''' three entries each. The scalar switches stay 0, and Sj gets its two-entry Gnm.
        ''' </summary>
        Public Sub Init()
            ReDim Cal_sw(4, 1), Fre_Ks_Level(2), Tzi_Ks_level(2), Tzi_DS_level(2)
            Sj.Init()
        End Sub
        ''' <summary>
        ''' Each field declared in this structure is carried over: arrays by Clone, scalars by
        ''' assignment, and Sj through its own Copy. No assignment reads another field, so the order
        ''' of the lines does not affect the result.
        ''' </summary>
        Public Sub Copy(ByVal c_Cal As Cal_Joken)
            Cal_sw = CType(c_Cal.Cal_sw.Clone, Integer(,))
            Fre_sw_ktn = c_Cal.Fre_sw_ktn
            BL_sw = c_Cal.BL_sw
            Fre_Ks_Cal_sw = c_Cal.Fre_Ks_Cal_sw
            Fre_Ks_Level = CType(c_Cal.Fre_Ks_Level.Clone, Double())
            row_lh = c_Cal.row_lh
            row_mtsw = c_Cal.row_mtsw
            Tzi_sw_ktn = c_Cal.Tzi_sw_ktn
            Tzi_Ks_Cal_sw = c_Cal.Tzi_Ks_Cal_sw
            Tzi_DS_Cal_sw = c_Cal.Tzi_DS_Cal_sw
            Tzi_Ks_level = CType(c_Cal.Tzi_Ks_level.Clone, Double())
            Tzi_DS_level = CType(c_Cal.Tzi_DS_level.Clone, Double())
            mrm_nir = c_Cal.mrm_nir
            lnsw = c_Cal.lnsw
            dlen = c_Cal.dlen
            hki_up = c_Cal.hki_up
            not_tn = c_Cal.not_tn
            rwl_sw = c_Cal.rwl_sw
            lwl_sw = c_Cal.lwl_sw
            hokan_sw = c_Cal.hokan_sw
            mComp_SW_DL10 = c_Cal.mComp_SW_DL10
            mComp_SW_10Dp = c_Cal.mComp_SW_10Dp
            Cal_kgn = c_Cal.Cal_kgn
            Cal_yt_Ork = c_Cal.Cal_yt_Ork
            Cal_hke_sw = c_Cal.Cal_hke_sw
            Alph = c_Cal.Alph
            snd = c_Cal.snd
            mkk_snd = c_Cal.mkk_snd
            mkk_snd_sw = c_Cal.mkk_snd_sw
            pdw_sw = c_Cal.pdw_sw
            sw_Marume = c_Cal.sw_Marume
            Sj.Copy(c_Cal.Sj)
        End Sub
    End Structure
    Public Structure SFE_LST_Data
        Dim f_sw As Integer
        Dim Free_Nir_K() As Double
        Dim Twam_Nir_K() As Double
        Dim Fsd(,) As Double
        ''' <summary>
        ''' Free_Nir_K and Twam_Nir_K get three entries each and Fsd gets 2 rows by 3 columns. f_sw
        ''' is left untouched.
        ''' </summary>
        Public Sub Init()
            ReDim Free_Nir_K(2), Twam_Nir_K(2), Fsd(1, 2)
        End Sub
        Public Sub Copy(ByVal c_Sfe As SFE_LST_Data)
            f_sw = c_Sfe.f_sw
            Free_Nir_K = CType(c_Sfe.Free_Nir_K.Clone, Double())
            Twam_Nir_K = CType(c_Sfe.Twam_Nir_K.Clone, Double())
            Fsd = CType(c_Sfe.Fsd.Clone, Double(,))
        End Sub
    End Structure
    Public Structure Siji_Joken
        Dim swS As Integer
        Dim sw_cal_s_Nrq As Integer
        Dim Gnm() As Double
        Dim Bta As Double
        Dim Fai As Double
        Dim Nrs As Double
        Dim Nqs As Double
        Dim C0d As Double
        Dim Ckd As Double
        Dim Kjn As Double


        ''' <summary>
        ''' Gnm (two entries) is the only array here, and the remaining members are scalars that
        ''' need no setup.
        ''' </summary>
        Public Sub Init()
            ReDim Gnm(1)
        End Sub
        ''' <summary>
        ''' No access modifier is given, and members of a Structure default to Public, so this Copy
        ''' is as visible as the others.
        ''' </summary>
        Sub Copy(ByVal c_Sj As Siji_Joken)
            swS = c_Sj.swS
            sw_cal_s_Nrq = c_Sj.sw_cal_s_Nrq
            Gnm = CType(c_Sj.Gnm.Clone, Double())
            Bta = c_Sj.Bta
            Fai = c_Sj.Fai
            Nrs = c_Sj.Nrs
            Nqs = c_Sj.Nqs
            C0d = c_Sj.C0d
            Ckd = c_Sj.Ckd
            Kjn = c_Sj.Kjn
        End Sub
    End Structure

    Public SelPtnB As Integer '部材種別
    Public G_Num() As Integer '数字（項目用） 部材種別１、部材種別２（２つ）問題数のファイル（Pn)、部材種別１、部材種別２のファイル　８個の部材の数字
    Public GNum As Integer
    Public ErrIndex As Integer
    Public ErNumber As Integer
    Public ErMsgMoji As String
    Public ErMsgTitl As String
    Public ErMsgPath As String

    Public Cal_Flg As Integer
    Public Txt_Enter_Flg As Integer
    Public DSP_mkk_snd_sw As Integer
    ''' <summary>
    ''' Has no Copy of its own. Nami_Joken.Copy clones hts_ps and hts_sw directly into its htd and
    ''' htg entries instead.
    ''' </summary>
    Public Structure hts_jgn_kgn_Data
        Dim hts_sw() As Integer
        Dim hts_ps() As Double
        ''' <summary>
        ''' Both arrays get two entries (bounds 0..1).
        ''' </summary>
        Public Sub Init()
            ReDim hts_ps(1), hts_sw(1)
        End Sub
    End Structure

    ''' <summary>
    ''' Its arrays come in two size groups set by Init: per-position arrays of length p, and arrays
    ''' of length 2p.
    ''' </summary>
    Public Structure Nami_Joken
        Dim swa As Integer '1 T Sec H 
        Dim swb As Integer
        Dim sw_jgn() As Integer
        Dim ps_jgn() As Double
        Dim sw_kgn() As Integer
        Dim ps_kgn() As Double


        Dim kij As Integer
        Dim sw_gd As Integer
        Dim hy() As Double
        Dim hd() As Double
        Dim ll() As Double
        Dim tt() As Double
        Dim bt() As Double
        Dim sw1() As Integer
        Dim sw2() As Integer
        Dim sw3() As Integer
        Dim sw4() As Integer

        Dim ram1() As Double
        Dim ram2() As Double
        Dim ram0() As Double

        Dim hb() As Double
        Dim sw_ram() As Integer

        Dim h0d() As Double

        Dim swTnm() As Integer 'T-Infy 1.0/2.0 の

        Dim AlphI() As Double 'Infy
        Dim Eetaf() As Double
        Dim EetaB() As Double
        Dim Alphf() As Double   'f-f
        Dim Alphr() As Double   'Fｒ
        Dim smlaI() As Double   'Infy
        Dim smlaB() As Double
        Dim Alph_() As Double
        Dim ramda() As Double
        Dim ChoiN() As Double
        Dim sw_nk() As Integer
        Dim sw_cA() As Integer
        Dim swhHD() As Integer
        Dim setwH() As Double

        Dim htg() As hts_jgn_kgn_Data
        Dim htd() As hts_jgn_kgn_Data

        Dim GK() As Yit_Gairyoku_Data

        ''' <summary>
        ''' p is a count, not an upper bound, and the first group gets p entries. With p = 4, as
        ''' passed by DblYaita_Data.Init, hy through h0d get four entries (bounds 0..3).
        ''' </summary>
        Public Sub Init(ByVal p As Integer)
            Dim sz As Integer = p - 1
            ReDim hy(sz), hd(sz), ll(sz), tt(sz), bt(sz)
            ReDim sw1(sz), sw2(sz), sw3(sz), sw4(sz)
            ReDim hb(sz), ram0(sz), ram1(sz), ram2(sz), sw_ram(sz), h0d(sz)

            ' The second group gets twice as many entries: p = 4 gives sz = 7, so swTnm through
            ' setwH have eight entries each.
            sz = p * 2 - 1

            ReDim swTnm(sz), AlphI(sz), Alphf(sz), Alphr(sz), Alph_(sz), Eetaf(sz), EetaB(sz)
            ReDim smlaI(sz), smlaB(sz), ramda(sz), ChoiN(sz), sw_nk(sz), sw_cA(sz)
            ReDim swhHD(sz), setwH(sz)
            ' htd gets three entries and htg six, and each is initialised so that its hts_ps and
            ' hts_sw exist before Copy writes into them.
            ReDim htd(2)
            For i As Integer = 0 To htd.Length - 1
                htd(i).Init()
            Next
            ReDim htg(5)
            For i As Integer = 0 To htg.Length - 1
                htg(i).Init()
            Next

            ' swa starts at 1, while the other scalar switches keep their zero default.
            swa = 1

            ' GK gets 24 entries. Init(0) gives each entry fresh zero-filled xi, xj, qi and qj
            ' with 11 entries.
            ReDim GK(23)

            For i As Integer = 0 To GK.Length - 1
                GK(i).Init(0)
            Next
        End Sub
        ''' <summary>
        ''' The loops over htd, htg and GK run to the destination's own lengths and read the source
        ''' at the same index. Both sides therefore need Init first, and with Init's sizes that
        ''' means 3, 6 and 24 entries.
        ''' </summary>
        Public Sub Copy(ByVal c_njk As Nami_Joken)
            swa = c_njk.swa
            swb = c_njk.swb
            kij = c_njk.kij
            hy = CType(c_njk.hy.Clone, Double())
            hd = CType(c_njk.hd.Clone, Double())
            ll = CType(c_njk.ll.Clone, Double())
            tt = CType(c_njk.tt.Clone, Double())
            bt = CType(c_njk.bt.Clone, Double())
            hb = CType(c_njk.hb.Clone, Double())
            sw1 = CType(c_njk.sw1.Clone, Integer())
            sw2 = CType(c_njk.sw2.Clone, Integer())
            sw3 = CType(c_njk.sw3.Clone, Integer())
            sw4 = CType(c_njk.sw4.Clone, Integer())
            ram0 = CType(c_njk.ram0.Clone, Double())
            ram1 = CType(c_njk.ram1.Clone, Double())
            ram2 = CType(c_njk.ram2.Clone, Double())
            sw_ram = CType(c_njk.sw_ram.Clone, Integer())
            h0d = CType(c_njk.h0d.Clone, Double())
            sw_gd = c_njk.sw_gd
            hb = CType(c_njk.hb.Clone, Double())
            ' Assigning to htd(i).hts_ps changes the array element in place, because an array
            ' element of a structure type is a variable and not a temporary copy.
            For i As Integer = 0 To htd.Length - 1
                htd(i).hts_ps = CType(c_njk.htd(i).hts_ps.Clone, Double())
                htd(i).hts_sw = CType(c_njk.htd(i).hts_sw.Clone, Integer())
            Next
            For i As Integer = 0 To htg.Length - 1
                htg(i).hts_ps = CType(c_njk.htg(i).hts_ps.Clone, Double())
                htg(i).hts_sw = CType(c_njk.htg(i).hts_sw.Clone, Integer())
            Next
            swTnm = CType(c_njk.swTnm.Clone, Integer())
            AlphI = CType(c_njk.AlphI.Clone, Double())
            Eetaf = CType(c_njk.Eetaf.Clone, Double())
            EetaB = CType(c_njk.EetaB.Clone, Double())
            Alphf = CType(c_njk.Alphf.Clone, Double())
            Alphr = CType(c_njk.Alphr.Clone, Double())
            smlaI = CType(c_njk.smlaI.Clone, Double())
            smlaB = CType(c_njk.smlaB.Clone, Double())
            Alph_ = CType(c_njk.Alph_.Clone, Double())
            ramda = CType(c_njk.ramda.Clone, Double())
            ChoiN = CType(c_njk.ChoiN.Clone, Double())
            sw_nk = CType(c_njk.sw_nk.Clone, Integer())
            sw_cA = CType(c_njk.sw_cA.Clone, Integer())
            swhHD = CType(c_njk.swhHD.Clone, Integer())
            setwH = CType(c_njk.setwH.Clone, Double())
            For i As Integer = 0 To GK.Length - 1
                GK(i).Copy(c_njk.GK(i))
            Next
        End Sub
    End Structure
    ''' <summary>
    ''' Four parallel arrays indexed together. np is set only by callers and by Copy, and Init
    ''' leaves it untouched.
    ''' </summary>
    Public Structure Yit_Gairyoku_Data
        Dim np As Integer

        Dim xi() As Double '一般材
        Dim xj() As Double '塑性率
        Dim qi() As Double
        Dim qj() As Double
        ''' <summary>
        ''' With sw = 0 the arrays are replaced by new zeroed 11-entry arrays. With any other value,
        ''' ReDim Preserve keeps values up to index 10, cuts off longer arrays, extends shorter ones
        ''' with zeros, and creates arrays that were Nothing.
        ''' </summary>
        Public Sub Init(ByVal sw As Integer)
            If sw = 0 Then
                ReDim xi(10), xj(10), qi(10), qj(10)
            Else
                ReDim Preserve xi(10), xj(10), qi(10), qj(10)
            End If
        End Sub
        Public Sub Copy(ByVal mGK As Yit_Gairyoku_Data)
            np = mGK.np
            xi = CType(mGK.xi.Clone, Double())
            xj = CType(mGK.xj.Clone, Double())
            qi = CType(mGK.qi.Clone, Double())
            qj = CType(mGK.qj.Clone, Double())
        End Sub
    End Structure

    ''' <summary>
    ''' Np is stored alongside nine-row tables, and DVal, Bosk and FkSr hold two columns per row.
    ''' </summary>
    Public Structure Fusyoku
        Dim Np As Integer ' 添字
        Dim StLv() As Double 'レベル
        Dim LvHe() As Double 'レベル変換を使った場合の比
        Dim DVal(,) As Double '計算用D
        Dim Bosk(,) As Integer '符号正/負
        Dim FkSr(,) As Double '符号正/負*周長
        Dim Tegn() As Double '低減率
        Dim X() As Double 'xの計算 
        Dim Y() As Double
        ''' <summary>
        ''' With sw = 0, Np is reset to 0 and fresh nine-entry and 9 by 2 arrays replace any old
        ''' data. Otherwise the contents are preserved and Np is left as it is. ReDim Preserve can
        ''' change only the last dimension of DVal, Bosk and FkSr, so an existing array with a first
        ''' bound other than 8 makes it throw.
        ''' </summary>
        Public Sub Init(ByVal sw As Integer)
            If sw = 0 Then
                Np = 0
                ReDim StLv(8), LvHe(8), DVal(8, 1), Bosk(8, 1), FkSr(8, 1)
                ReDim Tegn(8), X(8), Y(8)
            Else
                ReDim Preserve StLv(8), LvHe(8), DVal(8, 1), Bosk(8, 1), FkSr(8, 1)
                ReDim Preserve Tegn(8), X(8), Y(8)
            End If
        End Sub
        Public Sub Copy(ByVal c_FskY As Fusyoku)
            Np = c_FskY.Np
            StLv = CType(c_FskY.StLv.Clone, Double())
            LvHe = CType(c_FskY.LvHe.Clone, Double())
            DVal = CType(c_FskY.DVal.Clone, Double(,))
            Bosk = CType(c_FskY.Bosk.Clone, Integer(,))
            FkSr = CType(c_FskY.FkSr.Clone, Double(,))
            Tegn = CType(c_FskY.Tegn.Clone, Double())
            X = CType(c_FskY.X.Clone, Double())
            Y = CType(c_FskY.Y.Clone, Double())
        End Sub
    End Structure
    ''' <summary>
    ''' Holds only scalar fields, so plain assignment already gives an independent copy. Copy just
    ''' assigns the three fields, and the structure needs no Init.
    ''' </summary>
    Public Structure Fusyoku_Data_Tzi
        Dim FkSr As Double
        Dim DVal As Double
        Dim Taiyo_Nensu As Double
        Public Sub Copy(ByVal c_FskT As Fusyoku_Data_Tzi)
            FkSr = c_FskT.FkSr
            DVal = c_FskT.DVal
            Taiyo_Nensu = c_FskT.Taiyo_Nensu
        End Sub
    End Structure
    Public Structure Fusyoku_Joken
        Public KYT(,) As Fusyoku
        Public HTz() As Fusyoku_Data_Tzi '終局計算用  Sr D
        Public Taiyo_Nensu As Double
        Public Denki_Nensu As Double
        Public Denki_Ritsu As Double
        Public Teigen As Double
        Public Danmen_sw As Integer
        Public yketa As Integer
        Public sktsw As Integer

        ''' <summary>
        ''' KYT is a 4 by 2 grid of Fusyoku, each reset by Init(0). HTz gets two entries whose
        ''' fields are value types, so they are usable at once with zero values.
        ''' </summary>
        Public Sub Init()
            ReDim KYT(3, 1), HTz(1)
            For j As Integer = 0 To 3
                For i As Integer = 0 To 1
                    KYT(j, i).Init(0)
                Next
            Next
        End Sub
        ''' <summary>
        ''' The fixed bounds 0..3 and 0..1 match Init's sizes. Both instances need Init first, or a
        ''' destination without KYT or HTz throws.
        ''' </summary>
        Public Sub Copy(ByVal c_Fsk As Fusyoku_Joken)
            For j As Integer = 0 To 3
                For i As Integer = 0 To 1
                    KYT(j, i).Copy(c_Fsk.KYT(j, i))
                Next
            Next
            For i As Integer = 0 To 1
                HTz(i).Copy(c_Fsk.HTz(i))
            Next
            Taiyo_Nensu = c_Fsk.Taiyo_Nensu
            Denki_Nensu = c_Fsk.Denki_Nensu
            Denki_Ritsu = c_Fsk.Denki_Ritsu
            Teigen = c_Fsk.Teigen
            Danmen_sw = c_Fsk.Danmen_sw
            yketa = c_Fsk.yketa
            sktsw = c_Fsk.sktsw
        End Sub
    End Structure

    Public Structure Doshitsu_Joken
        Dim SdhKaku() As Double '砂質土傾斜角 
        Dim SshKaku() As Double '粘性土傾斜角
        Dim CBunbo As Double '粘着力20度分母
        Dim BH_doj As Double '摩擦外力
        Dim joj_ndt_sw As Integer '情報にフラグNdt(Alph)のフラグ 基本情報の条件に+ここのフラグ 安全率
        Dim jsn_ndt_sw As Integer
        Dim jsn_ndfusw As Integer '深い計算 20フラグ
        Dim KhAlpha() As Double  '砂の内部摩擦角のフラグ
        Dim Ds() As Doshitsu_Data
        ''' <summary>
        ''' SdhKaku, SshKaku and KhAlpha get two entries each. Ds gets four entries, and Init(20)
        ''' gives each of them 21 entries per array.
        ''' </summary>
        Public Sub Init()
            ReDim SdhKaku(1), SshKaku(1), KhAlpha(1), Ds(3)
            For i As Integer = 0 To Ds.Length - 1
                Ds(i).Init(20)
            Next
        End Sub
        Public Sub Copy(ByVal c_Dos As Doshitsu_Joken)
            SdhKaku = CType(c_Dos.SdhKaku.Clone, Double())
            SshKaku = CType(c_Dos.SshKaku.Clone, Double())
            KhAlpha = CType(c_Dos.KhAlpha.Clone, Double())
            joj_ndt_sw = c_Dos.joj_ndt_sw
            jsn_ndt_sw = c_Dos.jsn_ndt_sw
            jsn_ndfusw = c_Dos.jsn_ndfusw
            CBunbo = c_Dos.CBunbo
            BH_doj = c_Dos.BH_doj
            ' The loop follows the destination's Ds length, so the source needs at least as many
            ' entries; after Init both have four.
            For i As Integer = 0 To Ds.Length - 1
                Ds(i).Copy(c_Dos.Ds(i))
            Next
        End Sub
    End Structure
    Public Structure Doshitsu_Data
        Dim count As Integer
        Dim lv() As Double 'レベル
        Dim sgnm() As Double '砂の数
        Dim hgnm() As Double '粘土の内数
        Dim mdsFlag() As Integer
        Dim mfai() As Double
        Dim c0() As Double
        Dim ck() As Double

        Dim fsw() As Integer 'c0 =c c=cで計算 c0*10000=c 

        Dim ksw() As Integer 'k
        Dim Nt() As Double
        Dim Kh() As Double '砂の内部摩擦角

        Dim E0() As Double
        Dim SLsw() As Integer
        Dim ckjn As Double

        ''' <summary>
        ''' n is the upper bound, so Init(20) gives 21 entries to each of the thirteen arrays. count
        ''' and ckjn are not reset.
        ''' </summary>
        Public Sub Init(ByVal n As Integer)
            ReDim lv(n), sgnm(n), hgnm(n), mdsFlag(n), mfai(n), c0(n), ck(n), fsw(n), ksw(n), Nt(n), Kh(n), E0(n), SLsw(n)
        End Sub
        Public Sub Copy(ByVal c_Ds As Doshitsu_Data)
            count = c_Ds.count
            ckjn = c_Ds.ckjn
            lv = CType(c_Ds.lv.Clone, Double())
            sgnm = CType(c_Ds.sgnm.Clone, Double())
            hgnm = CType(c_Ds.hgnm.Clone, Double())
            mdsFlag = CType(c_Ds.mdsFlag.Clone, Integer())
            mfai = CType(c_Ds.mfai.Clone, Double())
            c0 = CType(c_Ds.c0.Clone, Double())
            ck = CType(c_Ds.ck.Clone, Double())
            fsw = CType(c_Ds.fsw.Clone, Integer())
            ksw = CType(c_Ds.ksw.Clone, Integer())
            Nt = CType(c_Ds.Nt.Clone, Double())
            Kh = CType(c_Ds.Kh.Clone, Double())
            E0 = CType(c_Ds.E0.Clone, Double())
            SLsw = CType(c_Ds.SLsw.Clone, Integer())
        End Sub

    End Structure
    Public Structure Kihon_Joken
        Dim gname As String     'ファイル名
        Dim sw_kjn As Integer
        Dim sw_BKS As Integer
        Dim sw_kzo As Integer
        Dim ktcase As Integer
        Dim c_case() As Integer
        Dim sw_Twd As Integer
        Dim ti_tnb As Double     '厚さ      t    
        Dim yt_tnb As Double     '矢       tw
        Dim tz_tnb As Double     '   tz   0: なし
        Dim tn_tei As Double     '底 t0
        Dim tn_hba As Double     '幅 t0
        Dim kt_lvl As Double     '高さ l1
        Dim kgn_ps As Double     '位置ai

        Dim k_name() As String     '項目名称
        Dim k_choi() As Double     '寸法値　採用値(表示するときの)寸法
        Dim n_choi() As Double
        Dim b_case(,) As Integer
        Dim ngbk_h() As Double
        Dim hwl() As Double
        Dim lwl() As Double
        Dim rwl() As Double
        Dim sig_s As Double
        Dim gnm_w As Double
        Dim pdw_sayo_sw As Integer
        ''' <summary>
        ''' The sizes are three entries for c_case, hwl, lwl and rwl, four for k_name, k_choi and
        ''' n_choi, 4 by 6 for b_case, and two for ngbk_h. sw_kzo is the only scalar given a
        ''' non-zero start (1), and gname stays Nothing.
        ''' </summary>
        Public Sub Init()
            ReDim c_case(2), k_name(3), k_choi(3), n_choi(3), b_case(3, 5), ngbk_h(1)
            ReDim hwl(2), lwl(2), rwl(2)
            sw_kzo = 1
        End Sub
        ''' <summary>
        ''' Each field is copied here, so a Kihon_Joken copied this way shares no arrays with its
        ''' source.
        ''' </summary>
        Public Sub Copy(ByVal mkhn As Kihon_Joken)
            gname = mkhn.gname
            sw_kjn = mkhn.sw_kjn
            sw_BKS = mkhn.sw_BKS
            sw_kzo = mkhn.sw_kzo
            ktcase = mkhn.ktcase
            c_case = CType(mkhn.c_case.Clone, Integer())
            ti_tnb = mkhn.ti_tnb
            yt_tnb = mkhn.yt_tnb
            tz_tnb = mkhn.tz_tnb
            tn_tei = mkhn.tn_tei
            tn_hba = mkhn.tn_hba
            kt_lvl = mkhn.kt_lvl
            kgn_ps = mkhn.kgn_ps
            k_name = CType(mkhn.k_name.Clone, String())
            k_choi = CType(mkhn.k_choi.Clone, Double())
            n_choi = CType(mkhn.n_choi.Clone, Double())
            b_case = CType(mkhn.b_case.Clone, Integer(,))
            hwl = CType(mkhn.hwl.Clone, Double())
            lwl = CType(mkhn.lwl.Clone, Double())
            rwl = CType(mkhn.rwl.Clone, Double())
            sig_s = mkhn.sig_s
            gnm_w = mkhn.gnm_w
            pdw_sayo_sw = mkhn.pdw_sayo_sw
            ngbk_h = CType(mkhn.ngbk_h.Clone, Double())
            sw_Twd = mkhn.sw_Twd
        End Sub
    End Structure
    Public Structure jyobukou  '条件部構造
        Dim np As Integer

        Dim xx() As Double
        Dim yy() As Double
        Dim gm() As Double
        Dim yit_ps As Double
        ''' <summary>
        ''' xx and yy get 51 entries each and gm gets three. np and yit_ps keep their current
        ''' values.
        ''' </summary>
        Public Sub Init()
            ReDim xx(50), yy(50), gm(2)
        End Sub
        Public Sub Copy(ByVal c_jbk As jyobukou)
            np = c_jbk.np
            xx = CType(c_jbk.xx.Clone, Double())
            yy = CType(c_jbk.yy.Clone, Double())
            gm = CType(c_jbk.gm.Clone, Double())
            yit_ps = c_jbk.yit_ps
        End Sub
    End Structure
    Public Structure Select_Data
        Dim sw() As Integer
        Public Sub Init()
            ' sw gets 101 entries (bounds 0..100), all zero.
            ReDim sw(100)
        End Sub
        Public Sub Copy(ByVal mSd As Select_Data)
            sw = CType(mSd.sw.Clone, Integer())
        End Sub
    End Structure


    Public Structure Taizai_Joken
        Dim tai_sw As Integer
        Dim tirdd_sw As Integer 'ない場合を考慮
        Dim tdist_sw As Integer
        Dim tymsu As Double 'タイン位置
        Dim tdist As Double 'タイン間隔
        Dim tkaku As Double 'タイン角
        Dim Tz() As Select_Data
        Dim sgmT() As Double
        Dim sgsT() As Double
        Dim swTr() As Integer
        Dim sw_TysTyk As Integer
        Dim Hrs As Select_Data
        Dim sgmH() As Double
        ''' <summary>
        ''' Hrs and each of the four Tz entries get a 101-entry sw. sgmT and sgmH get three entries,
        ''' sgsT six, and swTr two.
        ''' </summary>
        Public Sub Init()
            Hrs.Init()
            ReDim Tz(3), sgmT(2), sgmH(2), sgsT(5), swTr(1)
            For i As Integer = 0 To Tz.Length - 1
                Tz(i).Init()
            Next
        End Sub
        Public Sub Copy(ByVal mTai As Taizai_Joken)
            tai_sw = mTai.tai_sw
            tirdd_sw = mTai.tirdd_sw
            tdist = mTai.tdist
            tdist_sw = mTai.tdist_sw
            tymsu = mTai.tymsu
            tkaku = mTai.tkaku
            ' The loop runs to the destination's Tz length, so the destination must have been
            ' through Init.
            For i As Integer = 0 To Tz.Length - 1
                Tz(i).Copy(mTai.Tz(i))
            Next
            Hrs.Copy(mTai.Hrs)
            sgmT = CType(mTai.sgmT.Clone, Double())
            sgsT = CType(mTai.sgsT.Clone, Double())
            sgmH = CType(mTai.sgmH.Clone, Double())
            swTr = CType(mTai.swTr.Clone, Integer())
            sw_TysTyk = mTai.sw_TysTyk
        End Sub
    End Structure

    Public Structure NiniYaita_Joken
        Dim kycc As Integer
        Dim kyno() As Integer
        Dim aycc As Integer
        Dim ayno() As Integer
        ''' <summary>
        ''' kyno and ayno get 101 entries each, and the counters kycc and aycc are left untouched.
        ''' </summary>
        Public Sub Init()
            ReDim kyno(100), ayno(100)
        End Sub
        Public Sub Copy(ByVal mNy As NiniYaita_Joken)
            kycc = mNy.kycc
            kyno = CType(mNy.kyno.Clone, Integer())
            aycc = mNy.aycc
            ayno = CType(mNy.ayno.Clone, Integer())
        End Sub
    End Structure

    Public Structure Kokan_Joken
        Dim count As Integer
        Dim tg() As Integer
        Dim gk() As Double
        Dim at() As Double
        Dim ty() As Double
        Dim m_I() As Double
        Dim m_Z() As Double
        Dim m_A() As Double
        ''' <summary>
        ''' n is the upper bound: Init(20) gives 21 entries to each of the seven arrays, and count
        ''' is left untouched.
        ''' </summary>
        Public Sub Init(ByVal n As Integer)
            ReDim tg(n), gk(n), at(n), ty(n), m_I(n), m_Z(n), m_A(n)
        End Sub
        Public Sub Copy(ByVal mKkn As Kokan_Joken)
            count = mKkn.count
            tg = CType(mKkn.tg.Clone, Integer())
            gk = CType(mKkn.gk.Clone, Double())
            at = CType(mKkn.at.Clone, Double())
            ty = CType(mKkn.ty.Clone, Double())
            m_I = CType(mKkn.m_I.Clone, Double())
            m_Z = CType(mKkn.m_Z.Clone, Double())
            m_A = CType(mKkn.m_A.Clone, Double())
        End Sub
    End Structure

    Public Structure Kozi_Joken
        Dim yit_sw As Integer
        Dim ugt_sw As Integer
        Dim sgm_sw() As Integer
        Dim sgm() As Double
        Dim Es As Double
        Dim ny As NiniYaita_Joken
        Dim Ktlog As Integer
        Dim kky() As Kokan_Joken
        ''' <summary>
        ''' sgm_sw and sgm get three entries. ny gets its two 101-entry lists, and kky gets three
        ''' Kokan_Joken, each sized by Init(20) to 21 entries.
        ''' </summary>
        Public Sub Init()
            ReDim sgm_sw(2), sgm(2)
            ny.Init()
            ReDim kky(2)
            For i As Integer = 0 To kky.Length - 1
                kky(i).Init(20)
            Next
        End Sub
        Public Sub Copy(ByVal mKzj As Kozi_Joken)
            yit_sw = mKzj.yit_sw
            ugt_sw = mKzj.ugt_sw
            sgm_sw = CType(mKzj.sgm_sw.Clone, Integer())
            sgm = CType(mKzj.sgm.Clone, Double())
            Es = mKzj.Es
            Ktlog = mKzj.Ktlog
            ny.Copy(mKzj.ny)
            ' The loop follows the destination's kky length (three after Init) and reads the
            ' source at the same index.
            For i As Integer = 0 To kky.Length - 1
                kky(i).Copy(mKzj.kky(i))
            Next
        End Sub
    End Structure

    Public Structure BKS_LST_Data
        Dim GR() As Double
        Dim GS() As Double
        Dim mG() As Double
        Dim sw() As Double
        ''' <summary>
        ''' n is the upper bound, so the four arrays get n + 1 entries each. sw is declared as
        ''' Double, so its flags are stored as Double values.
        ''' </summary>
        Public Sub Init(ByVal n As Integer)
            ReDim GR(n), GS(n), mG(n), sw(n)
        End Sub
        Public Sub Copy(ByVal c_BKS As BKS_LST_Data)
            GR = CType(c_BKS.GR.Clone, Double())
            GS = CType(c_BKS.GS.Clone, Double())
            mG = CType(c_BKS.mG.Clone, Double())
            sw = CType(c_BKS.sw.Clone, Double())
        End Sub
    End Structure
    Public Structure BKS_Data
        Dim d_Sh As Integer
        Dim YNF As BKS_LST_Data
        Dim YNT As BKS_LST_Data
        Dim YOR As BKS_LST_Data
        Dim YOF As BKS_LST_Data
        Dim YOT As BKS_LST_Data
        Dim TOK As BKS_LST_Data
        Dim HOS As BKS_LST_Data
        Dim SJD() As BKS_LST_Data
        ''' <summary>
        ''' YNF gets four entries through Init(3), and YNT, YOR, YOF, YOT, TOK and HOS get three
        ''' through Init(2). SJD holds two lists, each with three entries.
        ''' </summary>
        Public Sub Init()
            YNF.Init(3)
            YNT.Init(2)
            YOR.Init(2)
            YOF.Init(2)
            YOT.Init(2)
            TOK.Init(2)
            HOS.Init(2)
            ReDim SJD(1)
            For i As Integer = 0 To 1
                SJD(i).Init(2)
            Next
        End Sub
        ''' <summary>
        ''' SJD is copied over the fixed range 0..1, which matches Init, so both instances need Init
        ''' first.
        ''' </summary>
        Public Sub Copy(ByVal c_BKS As BKS_Data)
            d_Sh = c_BKS.d_Sh
            YNF.Copy(c_BKS.YNF)
            YNT.Copy(c_BKS.YNT)
            YOR.Copy(c_BKS.YOR)
            YOF.Copy(c_BKS.YOF)
            YOT.Copy(c_BKS.YOT)
            TOK.Copy(c_BKS.TOK)
            HOS.Copy(c_BKS.HOS)
            For i As Integer = 0 To 1
                SJD(i).Copy(c_BKS.SJD(i))
            Next
        End Sub
    End Structure


    Public File_Moshiki_Flg As Boolean             'オープンダイアログ終了フラグ
    Public NORNELOR_FTITL As String 'フォーム上部、セーブ、オープン闇名
    Public SystemVer As String
    Public NORNELOR_New_F As String
    Public NORNELOR_PATH As String '新規作成時のパス（新規・プロパティ確認時　ここに入れる
    Public NORNELOR_FPath As String '開いていなければ　と付ける
    Public NORNELOR_BPATH As String
    Public NORNELOR_BTTLE As String
    Public NORNELOR_TKTL As String      '出図時のパス　保存 確認用
    Public NORNELOR_CPATH As String      '仮保存用のパス　起動フォルダパス


    Public frmMainName As String

    Private Declare Function GetDesktopWindow32 Lib "user32" Alias "GetDesktopWindow" () As Integer
    ''' <summary>Off Windows (no user32) there is no desktop window: 0.</summary>
    Public Function GetDesktopWindow() As Integer
        ' Win32NT is the value reported on Windows NT-family systems. On any other platform the
        ' user32 P/Invoke is skipped, because loading that library would fail there.
        If Environment.OSVersion.Platform <> PlatformID.Win32NT Then Return 0
        Return GetDesktopWindow32()
    End Function
    ''' <summary>
    ''' The alias ShellExecuteA is the ANSI entry point, so the string arguments are marshalled as
    ''' ANSI text. The window handle is passed as a 32-bit Integer.
    ''' </summary>
    Private Declare Function ShellExecute32 Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hWnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' Off Windows (no shell32) the file or address goes to the program FindExecutableFile finds:
    ''' 33 when it started, 31 (no associated program) when it did not.
    ''' </summary>
    Public Function ShellExecute(ByVal hWnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
        ' On Windows the API's own return value comes back unchanged. A value above 32 means
        ' success there, and the 33 returned below matches that test.
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then Return ShellExecute32(hWnd, lpOperation, lpFile, lpParameters, lpDirectory, nShowCmd)
        Try
            ' lpFile is wrapped in double quotes so that a path with spaces reaches the program as
            ' one argument. On this path hWnd, lpOperation, lpParameters, lpDirectory and nShowCmd
            ' are not used.
            Process.Start(FindExecutableFile(lpFile), """" & lpFile & """")
            Return 33
        Catch ex As Exception
            Return 31
        End Try
    End Function
    Public ZIP_SW As Integer = 0
End Module
