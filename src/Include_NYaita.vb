''' <summary>
''' Holds sheet pile section tables as parallel arrays in Yaita_Data, one index per entry.
''' Get_KoYaita_Data empties KNy and fills it from YAITA_A.DAT with dsw 0. Read_Add_KoYit_Data
''' appends an add file's entries with dsw 1 after whatever d already holds, so defaults that are
''' read first stay in front. Save_Add_KoYit_Data writes the dsw≠0 entries of NORNELOR.Nya in the
''' same layout the reader parses. Read and write errors are dropped silently.
''' </summary>
Module Include_NYaita
    ''' <summary>
    ''' 鋼矢板の断面性能リスト。既定表 (KNy) の後にユーザー追加分 (dsw≠0) が続く。
    ''' Init(n) で n+1 件分 (0 to n) を確保する。呼び出しは常に Init(100)。
    ''' </summary>
    Structure Yaita_Data                                            '鋼矢板
        ''' <summary>
        ''' Number of filled entries and also the next free slot; the arrays have n+1 slots, but the
        ''' reader fills at most 100.
        ''' </summary>
        Dim count As Integer                                        '件数（既定＋追加）
        Dim dsw() As Integer                                        '0:既定 ≠0:追加矢板
        Dim ysw() As Integer                                        '形式区分（意味は推定: Kzi.yit_sw と同じ番号）
        Dim nm() As String                                          '矢板名
        Dim II() As Double                                          '断面二次モーメント (cm4/m)
        Dim ZZ() As Double                                          '断面係数 (cm3/m)
        Dim W() As Double                                           '有効幅 (mm)
        Sub Init(ByVal n As Integer)
            count = 0
            ReDim dsw(n), ysw(n), nm(n), II(n), ZZ(n), W(n)
        End Sub
        ''' <summary>配列ごと複製する。複写先は未初期化でもよい。</summary>
        Sub Copy(ByVal c As Yaita_Data)
            ' 読込前の空のデータは 101 件分の空リストとして扱う
            If c.dsw Is Nothing Then c.Init(100)
            count = c.count
            ' Clone gives this structure its own arrays; plain assignment would share them, so
            ' edits here would reach the caller's data.
            dsw = CType(c.dsw.Clone, Integer())
            ysw = CType(c.ysw.Clone, Integer())
            nm = CType(c.nm.Clone, String())
            II = CType(c.II.Clone, Double())
            ZZ = CType(c.ZZ.Clone, Double())
            W = CType(c.W.Clone, Double())
        End Sub
    End Structure

    Public KNy As Yaita_Data                                        '港研矢板ノーマルデータ（既定表）

    Public Sub Get_KoYaita_Data()
        KNy.Init(100)
        ' Sets the current folder so that the relative name YAITA_A.DAT resolves in the start
        ' folder.
        ChDrive(Include.NORNELOR_PATH)
        ChDir(Include.NORNELOR_PATH)
        Read_KoYit_Data("YAITA_A.DAT", KNy, 0)
    End Sub

    ''' <summary>
    ''' 追加矢板ファイル (ApYkData.KYT / *.NKY) を d の末尾に追加する (dsw=1)。ファイルが無ければ何もしない。
    ''' </summary>
    Public Sub Read_Add_KoYit_Data(ByVal FileName As String, ByRef d As Yaita_Data)
        Read_KoYit_Data(FileName, d, 1)
    End Sub

    ''' <summary>
    ''' 既定表と追加ファイルは同じ形式 (Shift-JIS):
    ''' 先頭の "$" 行は読み飛ばし、件数の行、以後 1 件につき 名称の行 と 数値の行
    ''' (ysw, W, II, ZZ を 11 桁ずつ) 。件数は 100 件まで。
    ''' 外部の Cal_DYB.exe が期待する形式とは照合できていない。
    ''' </summary>
    Private Sub Read_KoYit_Data(ByVal FileName As String, ByRef d As Yaita_Data, ByVal sw As Integer)
        Try
            Dim i As Integer
            Dim n As Integer
            Dim Data As String
            Using sr As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' Seeding with "$" makes the loop read at least once; it skips every leading "$"
                ' line and stops on the count line.
                Data = "$"
                While Mid(Data, 1, 1) = "$"
                    Data = sr.ReadLine
                End While
                n = Val(Data)
                For i = 1 To n
                    ' Counts against the combined total, so with 95 defaults only 5 added piles
                    ' are taken.
                    If d.count >= 100 Then Exit For
                    d.nm(d.count) = Trim(sr.ReadLine)
                    Data = sr.ReadLine
                    ' Columns 1-11, 12-22, 23-33 and 34-44 hold ysw, W, II and ZZ; Val of a blank
                    ' field gives 0.
                    d.ysw(d.count) = Val(Mid(Data, 1, 11))
                    d.W(d.count) = Val(Mid(Data, 12, 11))
                    d.II(d.count) = Val(Mid(Data, 23, 11))
                    d.ZZ(d.count) = Val(Mid(Data, 34, 11))
                    d.dsw(d.count) = sw
                    d.count += 1
                Next
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>NORNELOR.Nya の追加矢板 (dsw≠0) だけを書き出す。0 件でもファイルを作る。</summary>
    Public Sub Save_Add_KoYit_Data(ByVal FileName As String)
        Dim i As Integer
        Dim n As Integer = 0
        Try
            With NORNELOR.Nya
                For i = 0 To .count - 1
                    If .dsw(i) <> 0 Then n += 1
                Next
                Using Sr As New System.IO.StreamWriter(FileName, False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                    ' On reading, Val takes only the leading number, so the label after the count
                    ' is ignored.
                    Sr.WriteLine(ValToStr(n, "0", 11) & "     $追加矢板データ数")
                    For i = 0 To .count - 1
                        If .dsw(i) <> 0 Then
                            Sr.WriteLine(.nm(i))
                            Sr.WriteLine(ValToStr(.ysw(i), "0", 11) & ValToStr(.W(i), "#0.0", 11) & ValToStr(.II(i), "#0.0", 11) & ValToStr(.ZZ(i), "#0.0", 11))
                        End If
                    Next
                End Using
            End With
        Catch ex As Exception
        End Try
    End Sub

End Module
