''' <summary>
''' Loads four name lists, one per data file, into Include.NORNELOR.Tzi. Get_Taizai_Data sizes and
''' initialises the four tables, switches to the install folder, then calls Read_Taizai_Data once
''' for each file with its table index. Each file has optional "$" comment lines, a count line, one
''' skipped line, and then one name per line.
''' </summary>
Module Include_TaiZai

    ''' <summary>
    ''' Init fixes capacity at 101 entries (0 to 100). A file count above that stops the
    ''' read loop, keeping only the names read so far.
    ''' </summary>
    Structure Taizai_Data                                           'taizaic         20131005
        Dim count As Integer                                        ' taizai 数
        Dim no() As Integer                                         ' taizai no
        Dim nm() As String                                          ' taizai 名
        Sub Init()
            ReDim no(100)
            ReDim nm(100)
        End Sub
    End Structure

    Public Sub Get_Taizai_Data()                                            '20131005
        Dim ndts As Integer = 4                                             '吸震、耐振(N&Q>table毎、一般吸震・高性能吸震・一般耐振・高性能耐振）
        ' Indices 0 to 3 match the four files chosen in the loop below.
        ReDim Include.NORNELOR.Tzi(3)
        Dim str As String
        Dim i As Integer
        For i = 0 To 3
            Include.NORNELOR.Tzi(i).Init()                                       'taizaic         20131005
        Next

        ChDrive(Include.NORNELOR_PATH)
        ChDir(Include.NORNELOR_PATH)
        For i = 0 To ndts - 1
            Select Case i
                Case 0
                    str = "TIRDD.DAT"
                Case 1
                    str = "TIBL_A.DAT"
                Case 2
                    str = "TIKBL_A.DAT"
                Case Else
                    str = "TIROP_A.DAT"
            End Select
            Read_Taizai_Data(str, i)
        Next

    End Sub


    Public Function Read_Taizai_Data(ByVal FileName As String, ByVal sw As Integer) As Integer        'Taizai data.datの読込み関数　　--->>形式よりDSを作る
        Try
            Dim i As Integer
            Dim Data As String
            Using sr As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' Seeding Data with "$" makes the loop run at least once. The loop skips every
                ' leading line that starts with "$", so the first other line is read as the count.
                Data = "$"
                While Mid(Data, 1, 1) = "$"                                     ' Taizai ファイル名称.txtを読み込み
                    Data = sr.ReadLine
                End While

                Include.NORNELOR.Tzi(sw).count = Val(Data)
                ' The line after the count is read and ignored before the names begin.
                Data = sr.ReadLine
                For i = 0 To Include.NORNELOR.Tzi(sw).count - 1
                    Data = sr.ReadLine
                    If Data Is Nothing OrElse i > UBound(Include.NORNELOR.Tzi(sw).nm) Then Exit For
                    If sw = 0 Then
                        ' Table 0 uses the first 14 characters with any "#" trimmed from both
                        ' ends. The other tables use the first 7 characters, and all entries get a
                        ' leading indent.
                        Include.NORNELOR.Tzi(sw).nm(i) = "    φ" & Mid(Data, 1, 14).Trim("#"c)                                '                20130906
                    Else
                        Include.NORNELOR.Tzi(sw).nm(i) = "    " & Mid(Data, 1, 7)                                         '                20130906
                    End If
                Next
                ' Count is replaced by the number of names actually stored. After a full loop, i
                ' equals the declared count; for example, a count of 5 with 5 lines leaves 5. An
                ' early exit at i=3 leaves 3.
                Include.NORNELOR.Tzi(sw).count = i
            End Using
        Catch ex As Exception
        End Try
        Return 0
    End Function

End Module
