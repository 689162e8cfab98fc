' Cal_DYB.exe のスタンドイン（二重矢板式防波堤の計算エンジン Cal_DYB.exe の代わり）
' 本物の計算エンジンはソースに無い。これは本物の設計計算を再現しない代用品で、数値は説明用
' (illustrative) であり設計には使えない。BRARENIX の 計算 › 実行（FrmMain.MenusAndEvents.vb ProgressDialog_DoWork）が
' 引数なしで起動する。カレントフォルダは NORNELOR_PATH。
'
' 入力 : DYB_WIN.CAL（SaveFileAs の書式、Shift-JIS）、タイ材名称表 TIRDD.DAT / TIBL_A.DAT / TIKBL_A.DAT /
'        TIROP_A.DAT（Read_Taizai_Data と同じ読み方。無ければ "No.n"）
' 出力 : Cal_Flg        1 行目 0 = 正常、1 = 入力が無い・読めない・検討ケースが無い
'        rslt_data.csv  OpenFile_Rslt（FILE_IO_RSLT.vb）の書式、Shift-JIS
'
' 簡易モデル（説明用）
'   ケース   潮位 i(0..3) × 列 j(0..5) で b_case(i,j)<>0 のもの。入力画面に出る列に限る
'            （j=4 は漁港基準 sw_kjn<>0、j=5 はさらに二方向 sw_Twd<>0 のとき）
'   水深     h = max(k_choi(i) - kt_lvl, 0)                                        [m]
'   係数     a = hd(i)/max(h,1)（波浪）、snd（地震）、AlphI(4(j-4)+i)/max(h,1)（津波）。
'            波の谷・港内側・引波時（j が奇数）は a/2
'   水平力   P = gnm_w・h²/2・(1 + a)                                              [kN/m]
'   矢板     M = P・h/3、前列 σ = M/Z（Z = 20000 cm³/m）、後列 0.8σ               [N/mm²]
'   タイ材   T = P・tdist/4 [kN]。タイロッド（tai_sw=0）は σ = 1000T/(πd²/4)、d = 名称の φ(mm)   [N/mm²]
'   腹起し   σ = (T・tdist/10)/Zw（Zw = 1000 cm³）                                [N/mm²]
'   支持力   Pd = γ(中詰第1層)・(tn_tei - kt_lvl) + 24・(ti_tnb - tn_tei) + P/tn_hba   [kN/m²]
'            Qa = (β・γ1・tn_hba・Nr/2 + γ2・nr_len・Nq)/F（F = 2.5 常時、1.5 地震時・津波時）
'   根入れ   設計 nr_len = kt_lvl - kgn_ps、必要 mx_nln = max h・(0.4 + snd)          [m]
'   名称     潮位 k_name、矢板 yit_sw の形式、タイ材は選択の先頭（全選択は 1 番）の名称、腹起し材は選択の先頭の番号
'   許容値   矢板 Kzi.sgm、タイ材 Tai.sgmT、腹起し Tai.sgmH（添字 0 = 常時、1 = 地震時・津波時）
'   判定     値 > 許容値 のとき 1（NG）、それ以外 0
Module Cal_DYB

    Dim L() As String
    Dim sjis As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift-JIS")

    Function Main() As Integer
        Dim flg As Integer = 1

        Try
            L = System.IO.File.ReadAllLines("DYB_WIN.CAL", sjis)
            Dim rslt As List(Of String) = Calc()
            If rslt IsNot Nothing Then
                System.IO.File.WriteAllLines("rslt_data.csv", rslt, sjis)
                flg = 0
            End If
        Catch ex As Exception
            Console.Error.WriteLine("Cal_DYB: " & ex.Message)
        End Try

        System.IO.File.WriteAllText("Cal_Flg", flg & vbCrLf, sjis)
        Return flg
    End Function

    ' 行 n（0 始まり）の k 番目（0 始まり）の 11 桁欄
    Function Fld(ByVal n As Integer, ByVal k As Integer) As Double
        Return Val(Mid(L(n), 1 + 11 * k, 11))
    End Function

    ' 行全体が mark に一致する最初の行（0 始まり）
    Function Mrk(ByVal mark As String) As Integer
        Mrk = Array.IndexOf(L, mark)
        If Mrk < 0 Then Throw New System.IO.InvalidDataException(mark & " がありません")
    End Function

    Function F(ByVal x As Double) As String
        Return x.ToString("0.000", System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Function NG(ByVal x As Double, ByVal a As Double) As String
        Return If(x > a, "1", "0")
    End Function

    ' タイ材名称表 sw の no 番目（1 始まり）の名称
    Function TaiName(ByVal sw As Integer, ByVal no As Integer) As String
        Dim fn() As String = {"TIRDD.DAT", "TIBL_A.DAT", "TIKBL_A.DAT", "TIROP_A.DAT"}
        Dim t() As String = {}
        Dim n As Integer = 0

        If System.IO.File.Exists(fn(sw)) Then t = System.IO.File.ReadAllLines(fn(sw), sjis)
        While n < t.Length AndAlso Mid(t(n), 1, 1) = "$"
            n += 1
        End While
        ' 件数行・見出し行の後に 1 件 1 行
        If no < 1 Or n + 1 + no >= t.Length Then Return "No." & no
        If sw = 0 Then Return "φ" & Mid(t(n + 1 + no), 1, 14).Trim("#"c).Trim()
        Return Mid(t(n + 1 + no), 1, 7).Trim()
    End Function

    Function Calc() As List(Of String)
        Dim cnm() As String = {"波の山", "波の谷", "地震時港外側", "地震時港内側", "津波押波時", "津波引波時"}
        Dim ytnm() As String = {"Ｕ形鋼矢板", "Ｚ形鋼矢板", "任意矢板", "鋼管矢板", "ハット形鋼矢板"}
        Dim tznm() As String = {"タイロッド", "タイブル", "タイケーブル", "タイロープ"}
        Dim i, j, k, n, p As Integer

        ' 基本条件（DYB_WIN.CAL の 1-25 行）
        Dim sw_kjn As Integer = Fld(2, 0)
        Dim kjnBKS As Integer = If(sw_kjn = 0 And Fld(2, 1) = 0, 0, 1)
        Dim ncol As Integer = If(sw_kjn = 0, 3, If(Fld(3, 0) = 0, 4, 5))
        Dim ti_tnb As Double = Fld(4, 0)
        Dim tn_tei As Double = Fld(6, 0)
        Dim kt_lvl As Double = Fld(7, 0)
        Dim tn_hba As Double = Fld(8, 0)
        Dim nr_len As Double = kt_lvl - Fld(9, 0)
        Dim gnm_w As Double = Fld(21, 0)
        Dim snd As Double = Fld(22, 0)

        ' 矢板
        p = Mrk("$矢板")
        Dim yit_sw As Integer = Fld(p + 1, 0)
        Dim sgm() As Double = {Fld(p + 6, 0), Fld(p + 7, 0)}

        ' タイ材（最初の "$タイ材"）と、選ばれたタイ材・腹起し材の先頭（-1 = 全選択は 1 番）
        p = Mrk("$タイ材")
        Dim tdist As Double = Fld(p + 1, 0)
        Dim tai_sw As Integer = Fld(p + 3, 0)
        Dim sgmT() As Double = {Fld(p + 4, 1), Fld(p + 4, 2)}
        Dim sgmH() As Double = {Fld(p + 4, 4), Fld(p + 4, 5)}
        Dim sel(4) As Integer
        p += 7
        For k = 0 To 4
            n = Fld(p, 0)
            sel(k) = If(n < 0, 1, If(n > 0, Fld(p + 1, 0), 0))
            p += 1 + Math.Max(n, 0)
        Next
        Dim tz_name As String = TaiName(tai_sw, sel(tai_sw))
        Dim d As Double = If(tai_sw = 0, Val(Mid(tz_name, 2)), 0)

        ' 中詰第 1 層の単位体積重量（湿潤）
        p = Mrk("$中詰")
        Dim gnm_nk As Double = If(Fld(p + 1, 0) > 0, Fld(p + 4, 0), 0)

        ' 支持力（$計算条件 の後 32-36 行: Gnm(0..1), Bta, Fai, Nrs, Nqs）
        p = Mrk("$計算条件")
        Dim qa As Double = Fld(p + 33, 0) * Fld(p + 32, 0) * tn_hba * Fld(p + 35, 0) / 2 + Fld(p + 32, 1) * nr_len * Fld(p + 36, 0)
        Dim pd As Double = gnm_nk * (tn_tei - kt_lvl) + 24 * (ti_tnb - tn_tei)

        Dim pw As Integer = Mrk("$波条件")
        Dim pt As Integer = Mrk("$津波")

        ' ケース
        Dim zs As New List(Of Integer)
        Dim cs As New List(Of Integer)
        Dim h(3) As Double
        Dim mx_nln As Double = 0
        For i = 0 To 3
            h(i) = Math.Max(Fld(13 + 2 * i, 0) - kt_lvl, 0)
            For j = 0 To ncol
                If Fld(13 + 2 * i, 2 + j) <> 0 Then
                    zs.Add(i)
                    cs.Add(j)
                    mx_nln = Math.Max(mx_nln, h(i) * (0.4 + snd))
                End If
            Next
        Next
        If zs.Count = 0 Then Return Nothing

        Dim o As New List(Of String)
        For i = 0 To 3
            o.Add(L(12 + 2 * i))
        Next
        o.Add(kjnBKS & "," & sw_kjn & "," & F(nr_len) & "," & F(mx_nln))
        o.Add(zs.Count & "," & If(tai_sw = 0, 0, 1))
        o.Add(ytnm(yit_sw))
        o.Add(tznm(tai_sw))
        o.Add(tz_name)
        o.Add("")
        o.Add("No." & sel(4))
        o.Add("")

        For k = 0 To zs.Count - 1
            i = zs(k)
            j = cs(k)
            Dim a As Double
            Select Case j
                Case 0, 1
                    a = Fld(pw + 4 + 10 * i, 0) / Math.Max(h(i), 1)
                Case 2, 3
                    a = snd
                Case Else
                    a = Fld(pt + 11 + 14 * (4 * (j - 4) + i), 0) / Math.Max(h(i), 1)
            End Select
            If j Mod 2 = 1 Then a = a / 2
            Dim e As Integer = If(j < 2, 0, 1)
            Dim Ph As Double = gnm_w * h(i) ^ 2 / 2 * (1 + a)
            Dim s As Double = Ph * h(i) / 3 / 20
            Dim T As Double = Ph * tdist / 4
            Dim ts As Double = If(d > 0, T * 1000 / (Math.PI * d ^ 2 / 4), T)
            Dim hs As Double = T * tdist / 10
            Dim Pd_k As Double = pd + Ph / tn_hba
            Dim Qa_k As Double = qa / If(j < 2, 2.5, 1.5)

            o.Add("0," & i & "," & j)
            o.Add(L(12 + 2 * i) & " " & cnm(j))
            o.Add(F(s) & "," & F(sgm(e)) & "," & NG(s, sgm(e)))
            o.Add(F(0.8 * s) & "," & F(sgm(e)) & "," & NG(0.8 * s, sgm(e)))
            o.Add(F(Pd_k) & "," & F(Qa_k) & "," & NG(Pd_k, Qa_k))
            o.Add(F(ts) & "," & F(sgmT(e)))
            o.Add(F(hs) & "," & F(sgmH(e)))
        Next

        Return o
    End Function

End Module
