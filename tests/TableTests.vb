''' <summary>
''' 同梱の参照表の読込み、追加矢板・追加腹起こし材の副ファイル（ApYkData.KYT / ApHsData.hos）の往復
''' </summary>
Public Class TableTests

    ' 読込み関数は ChDir(NORNELOR_PATH) の後で相対名を開く。表はプログラムの横（テストの bin）にある
    Private Shared Sub Set_Path()
        ' Both tests point NORNELOR_PATH at the test folder, load the shipped tables into shared
        ' globals and check known rows. The second test then saves added entries to temp side
        ' files and reads them back onto fresh copies of KNy and KHS.
        Include.NORNELOR_PATH = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)
    End Sub

    <Fact>
    Public Sub Readers_LoadShippedTables()
        Set_Path()
        Include_TaiZai.Get_Taizai_Data()
        ' Ktg is sized to two slots before the two files are read into slots 0 and 1.
        ReDim Include_KokanY.Ktg(1)
        Include_KokanY.Read_KokanYit_Data("kky_s_jpn.kui", 0)
        Include_KokanY.Read_KokanYit_Data("kky_s_jfe.kui", 1)
        Include_NrNq.Get_NrNq_Data()
        Include_NYaita.Get_KoYaita_Data()
        Include_Hroks.Get_Hroks_Data()

        For i As Integer = 0 To 3
            Assert.True(NORNELOR.Tzi(i).count > 0)
            ' A non-blank last name shows that count matches the filled rows.
            Assert.False(String.IsNullOrWhiteSpace(NORNELOR.Tzi(i).nm(NORNELOR.Tzi(i).count - 1)))
        Next
        Assert.Equal("    φ25", NORNELOR.Tzi(0).nm(0))
        For i As Integer = 0 To 1
            Dim g = Include_KokanY.Ktg(i).Gk(Include_KokanY.Ktg(i).Gk.Length - 1)
            Assert.True(g.Nc > 0 AndAlso g.Zkk(g.Nc - 1, 4) > 0)
        Next
        ' 漁港基準の表引きは 15～39 度の一致と、40 度以上での最終行を使う
        Assert.Equal(26, Include_NrNq.Nrq.n)
        Assert.Equal(40.0, Include_NrNq.Nrq.Ph(25))
        Assert.Equal("SP-II", KNy.nm(0))
        Assert.Equal({400.0, 8740.0, 874.0}, {KNy.W(0), KNy.II(0), KNy.ZZ(0)})
        Assert.True(KNy.count > 0 AndAlso KHS.count > 0)
        ' Shipped entries carry dsw 0; added ones carry a nonzero dsw, as checked below.
        Assert.Equal(0, KHS.dsw(KHS.count - 1))
        Assert.Equal(6440.0, KHS.ii(2))
        Assert.EndsWith("[-300x90", KHS.nam(2))
    End Sub

    ' 追加分だけが保存され、既定表の後ろに戻る。CDY との比較の前提として Copy は配列を共有しない
    <Fact>
    Public Sub AddedEntries_RoundTrip_AfterDefaults()
        Set_Path()
        Include_NYaita.Get_KoYaita_Data()
        Include_Hroks.Get_Hroks_Data()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "brarenix_tbl")
        Directory.CreateDirectory(dir)
        Dim fy As String = Path.Combine(dir, "ApYkData.KYT"), fh As String = Path.Combine(dir, "ApHsData.hos")

        ' Init(100) gives room past the shipped entries, and new entries go at index count.
        NORNELOR.Nya.Init(100) : NORNELOR.Nya.Copy(KNy)
        NORNELOR.Hrs.Init() : NORNELOR.Hrs.Copy(KHS)
        With NORNELOR.Nya
            .nm(.count) = "追加矢板Ａ" : .ysw(.count) = 1 : .W(.count) = 600 : .II(.count) = 86000 : .ZZ(.count) = 3820 : .dsw(.count) = 1
            .count += 1
        End With
        With NORNELOR.Hrs
            .hnm(.count) = "H-300x300" : .H(.count) = 300 : .B(.count) = 300 : .t1(.count) = 10 : .t2(.count) = 15
            .ii(.count) = 20400 : .zz(.count) = 1360 : .dsw(.count) = 1
            .count += 1
        End With
        Assert.NotEqual(KNy.count, NORNELOR.Nya.count)
        Save_Add_KoYit_Data(fy)
        Save_Add_Hroks_Data(fh)

        Dim y As Include_NYaita.Yaita_Data, h As Include_Hroks.Hroks_Data
        ' Reading a side file appends its entries after the shipped ones already copied in.
        y.Init(100) : y.Copy(KNy) : Read_Add_KoYit_Data(fy, y)
        h.Init() : h.Copy(KHS) : Read_Add_Hroks_Data(fh, h)
        Read_Add_KoYit_Data(Path.Combine(dir, "none.NKY"), y)        ' 無い副ファイルは何もしない

        Dim k As Integer = KNy.count, m As Integer = KHS.count
        Assert.Equal(k + 1, y.count)
        Assert.Equal({"SP-II", "追加矢板Ａ"}, {y.nm(0), y.nm(k)})
        Assert.Equal({1.0, 600.0, 86000.0, 3820.0}, {CDbl(y.ysw(k)), y.W(k), y.II(k), y.ZZ(k)})
        ' dsw tells the added entry at k from the shipped one at k - 1.
        Assert.True(y.dsw(k) <> 0 AndAlso y.dsw(k - 1) = 0)
        Assert.Equal(m + 1, h.count)
        Assert.Equal({"H-300x300", 300.0, 15.0, 20400.0, 1360.0}, {h.hnm(m), h.H(m), h.t2(m), h.ii(m), h.zz(m)})
        Assert.True(h.dsw(m) <> 0)
        Assert.EndsWith("H-300x300", h.nam(m))
        ' Copy gave NORNELOR.Nya its own arrays, so the entry added there is absent from KNy.
        Assert.Null(KNy.nm(k))                                         ' 既定表の配列は共有されない
        Assert.Null(KHS.hnm(m))
    End Sub

End Class
