Module Include_Hroks
    ''' <summary>
    ''' 腹起こし材の断面性能リスト。既定表 (KHS) の後にユーザー追加分 (dsw≠0) が続く。
    ''' 配列は 0 to 100。呼び出し側は 0 to count まで読むので count は 100 まで。
    ''' </summary>
    Structure Hroks_Data                                            '腹起こし材
        Dim count As Integer                                        '件数（既定＋追加）
        Dim dsw() As Integer                                        '0:既定 ≠0:追加腹起こし材
        Dim nam() As String                                         'リスト表示行（選択 H B t1 t2 I Z 鋼材）
        Dim hnm() As String                                         '品名（鋼材）
        Dim H() As Double                                           '高さ H (mm)
        Dim B() As Double                                           '幅 B (mm)
        Dim t1() As Double                                          'ウェブ厚 t1 (mm)
        Dim t2() As Double                                          'フランジ厚 t2 (mm)
        Dim ii() As Double                                          '断面二次モーメント I (cm4)
        Dim zz() As Double                                          '断面係数 Z (cm3)
        Sub Init()
            count = 0
            ReDim dsw(100), nam(100), hnm(100), H(100), B(100), t1(100), t2(100), ii(100), zz(100)
        End Sub
        ''' <summary>配列ごと複製する。複写先は未初期化でもよい。</summary>
        Sub Copy(ByVal c As Hroks_Data)
            ' 読込前の空のデータは 101 件分の空リストとして扱う
            If c.dsw Is Nothing Then c.Init()
            count = c.count
            dsw = CType(c.dsw.Clone, Integer())
            nam = CType(c.nam.Clone, String())
            hnm = CType(c.hnm.Clone, String())
            H = CType(c.H.Clone, Double())
            B = CType(c.B.Clone, Double())
            t1 = CType(c.t1.Clone, Double())
            t2 = CType(c.t2.Clone, Double())
            ii = CType(c.ii.Clone, Double())
            zz = CType(c.zz.Clone, Double())
        End Sub
        ''' <summary>i 番目のリスト表示行を見出し（FrmM_TziSgn の Label642）の桁に合わせて作る。</summary>
        Sub Set_Nam(ByVal i As Integer)
            nam(i) = ValToStr(H(i), "0", 9) & ValToStr(B(i), "0", 10) & ValToStr(t1(i), "0.0", 10) & ValToStr(t2(i), "0.0", 10) _
                   & ValToStr(ii(i), "0", 10) & ValToStr(zz(i), "0", 10) & Space(9) & hnm(i)
        End Sub
    End Structure

    Public KHS As Hroks_Data                                        '腹起こし材（既定表）

    Public Sub Get_Hroks_Data()
        KHS.Init()
        ChDrive(Include.NORNELOR_PATH)
        ChDir(Include.NORNELOR_PATH)
        Read_Hroks_Data("HROKS_A.DAT", KHS, 0)
    End Sub

    ''' <summary>
    ''' 追加腹起こし材ファイル (ApHsData.hos / *.hos) を d の末尾に追加する (dsw=1)。ファイルが無ければ何もしない。
    ''' </summary>
    Public Sub Read_Add_Hroks_Data(ByVal FileName As String, ByRef d As Hroks_Data)
        Read_Hroks_Data(FileName, d, 1)
    End Sub

    ''' <summary>
    ''' 既定表と追加ファイルは同じ形式 (Shift-JIS):
    ''' 先頭の "$" 行は読み飛ばし、件数の行、以後 1 件につき 品名の行 と 数値の行
    ''' (H, B, t1, t2, I, Z を 11 桁ずつ) 。件数は 100 件まで。
    ''' 外部の Cal_DYB.exe が期待する形式とは照合できていない。
    ''' </summary>
    Private Sub Read_Hroks_Data(ByVal FileName As String, ByRef d As Hroks_Data, ByVal sw As Integer)
        Try
            Dim i As Integer
            Dim n As Integer
            Dim Data As String
            Using sr As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                Data = "$"
                While Mid(Data, 1, 1) = "$"
                    Data = sr.ReadLine
                End While
                n = Val(Data)
                For i = 1 To n
                    If d.count >= 100 Then Exit For
                    d.hnm(d.count) = Trim(sr.ReadLine)
                    Data = sr.ReadLine
                    d.H(d.count) = Val(Mid(Data, 1, 11))
                    d.B(d.count) = Val(Mid(Data, 12, 11))
                    d.t1(d.count) = Val(Mid(Data, 23, 11))
                    d.t2(d.count) = Val(Mid(Data, 34, 11))
                    d.ii(d.count) = Val(Mid(Data, 45, 11))
                    d.zz(d.count) = Val(Mid(Data, 56, 11))
                    d.dsw(d.count) = sw
                    d.Set_Nam(d.count)
                    d.count += 1
                Next
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>NORNELOR.Hrs の追加腹起こし材 (dsw≠0) だけを書き出す。0 件でもファイルを作る。</summary>
    Public Sub Save_Add_Hroks_Data(ByVal FileName As String)
        Dim i As Integer
        Dim n As Integer = 0
        Try
            With NORNELOR.Hrs
                For i = 0 To .count - 1
                    If .dsw(i) <> 0 Then n += 1
                Next
                Using Sr As New System.IO.StreamWriter(FileName, False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                    Sr.WriteLine(ValToStr(n, "0", 11) & "     $追加腹起こし材データ数")
                    For i = 0 To .count - 1
                        If .dsw(i) <> 0 Then
                            Sr.WriteLine(.hnm(i))
                            Sr.WriteLine(ValToStr(.H(i), "#0.0", 11) & ValToStr(.B(i), "#0.0", 11) & ValToStr(.t1(i), "#0.0", 11) & ValToStr(.t2(i), "#0.0", 11) _
                                         & ValToStr(.ii(i), "#0.0", 11) & ValToStr(.zz(i), "#0.0", 11))
                        End If
                    Next
                End Using
            End With
        Catch ex As Exception
        End Try
    End Sub

End Module
