''' <summary>
''' Loads a calculation results text file, read as Shift-JIS, into the shared Rst object in one
''' fixed sequential pass, so the file's line order must match the read order exactly. The header
''' holds four title lines, a case line, a parameter line whose first field is the layer count, and
''' several name lines. One seven-line block per layer follows. Fields within a line are comma
''' separated and converted with Val. The function returns 0 on success, and 1 after showing a
''' message when any exception occurs.
''' </summary>
Module FILE_IO_RSLT

    Function OpenFile_Rslt(ByVal OpenFileName As String)
        '### ============================================================================
        '### INPUT = 計算結果ファイル名
        '### 汎用関数
        '### 計算結果ファイルに打ち込み
        '### 2016.10.06
        '### ============================================================================
        Dim i, j As Integer

        Try

            ' Using closes the reader even when a read or conversion throws partway through and
            ' control jumps to the Catch.
            Using sr As New System.IO.StreamReader(OpenFileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                Dim rstr As String                          '文字列
                Dim ASTR() As String
                '計算名称の読込
                Rst.Init()
                For i = 0 To 3
                    Rst.kcnm(i) = sr.ReadLine                           'Title
                Next i
                '計算ケース
                rstr = sr.ReadLine
                ASTR = rstr.Split(CChar(","))
                ' Val reads the leading numeric text, so "01" becomes 1 and a non-numeric field
                ' becomes 0; a missing field throws IndexOutOfRangeException, and an end-of-file
                ' Nothing line throws at Split; both land in the Catch.
                Rst.kjnBKS = CInt(Val(ASTR(0)))                         '入力地震動 01:レベル 1 02:レベル2
                Rst.kjn_KG = CInt(Val(ASTR(1)))                         '照査種別   01:液状化あり 02:液状化なし
                Rst.nr_len = Val(ASTR(2))                               '液状化地盤総深度
                Rst.mx_nln = Val(ASTR(3))                               '液状化検討深度
                '計算ケース   パラメータ
                rstr = sr.ReadLine
                ASTR = rstr.Split(CChar(","))
                Rst.wcnt = CInt(Val(ASTR(0)))                           '土層区分(タイトル)
                Rst.tz_sw = CInt(Val(ASTR(1)))                          '定数           sw
                rstr = sr.ReadLine
                Rst.yt_name = rstr                                      'yt_name
                rstr = sr.ReadLine
                Rst.tzsname = rstr                                      'tzsname
                rstr = sr.ReadLine
                Rst.tz_name = rstr                                      'tz_name
                ' This line and the one at 44 are read and discarded so that the following reads
                ' stay aligned with hk_name and the layer blocks.
                rstr = sr.ReadLine
                rstr = sr.ReadLine
                Rst.hk_name = rstr                                      'hk_name
                rstr = sr.ReadLine
                ' Rst.Init is called again with the layer count only after wcnt is known and
                ' before any per-layer field is written.
                Rst.Init(Rst.wcnt)
                ' Each layer uses seven lines: the flags line, the name line, two strength lines,
                ' the density line, and two C/φ lines; for example, wcnt = 3 reads 21 lines, and a
                ' wcnt of 0 or less skips the loop.
                For i = 0 To Rst.wcnt - 1
                    rstr = sr.ReadLine
                    ASTR = rstr.Split(CChar(","))
                    Rst.jsw(i) = CInt(Val(ASTR(0)))                     '液状化検討対象層(0,1)
                    Rst.zsw(i) = CInt(Val(ASTR(1)))                     '有効応力解析(0,1)
                    Rst.csw(i) = CInt(Val(ASTR(2)))                     '地層(0,1,2)
                    Rst.ktnm(i) = sr.ReadLine                           '層名称
                    For j = 0 To 1
                        rstr = sr.ReadLine
                        ASTR = rstr.Split(CChar(","))
                        ' The first index j picks the first or second line of the pair, and the
                        ' second index i picks the layer.
                        Rst.sigm(j, i) = Val(ASTR(0))                     '粘着力     kgf/cm2
                        Rst.sgma(j, i) = Val(ASTR(1))                     'せん断角度  (°)
                        Rst.ohnt(j, i) = CInt(Val(ASTR(2)))               '物理特性値
                    Next j
                    rstr = sr.ReadLine
                    ASTR = rstr.Split(CChar(","))
                    Rst.mdPd(i) = Val(ASTR(0))                          '密度 ρ
                    Rst.mdQa(i) = Val(ASTR(1))                          '孔隙比 e
                    Rst.shnt(i) = CInt(Val(ASTR(2)))                    '色
                    rstr = sr.ReadLine
                    ASTR = rstr.Split(CChar(","))
                    Rst.tsig(i) = Val(ASTR(0))                          'C
                    Rst.tsga(i) = Val(ASTR(1))                          'φ(°)
                    rstr = sr.ReadLine
                    ASTR = rstr.Split(CChar(","))
                    Rst.hsig(i) = Val(ASTR(0))                          'C
                    Rst.hsga(i) = Val(ASTR(1))                          'φ(°)
                Next i
            End Using
        Catch ex As Exception
            ' The same message and return value 1 follow any exception, including malformed or
            ' short lines, not only a missing file.
            AS_MSG_BOX.AS_MSG("計算結果ファイルが見つかりません", vbOKOnly, "二重矢板式防波堤", Nothing)
            Return 1
        End Try

        Return 0
    End Function


End Module
