''' <summary>
''' Loads the three-column table Ph, Nr, Nq from SJ_KEISU.dat in the install folder into the shared
''' Nrq. Get_NrNq_Data changes the current directory first, because Read_NrNq_Data opens the file by
''' its bare name.
''' </summary>
Module Include_NrNq
    Structure NrNq_Data            'NrNq
        Dim n As Integer
        Dim Ph() As Double
        Dim Nr() As Double
        Dim Nq() As Double
        ''' <summary>
        ''' ReDim Preserve keeps the earlier values, so calling Init(i) for each row grows every
        ''' array to i+1 entries.
        ''' </summary>
        Sub Init(ByVal m As Integer)
            n = m                                'データ数
            ReDim Preserve Ph(n)
            ReDim Preserve Nr(n)
            ReDim Preserve Nq(n)
        End Sub
    End Structure
    Public Nrq As NrNq_Data
    Public Sub Get_NrNq_Data()
        Dim str As String

        ' Changes the process current directory so the relative file name resolves under NORNELOR_PATH.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        str = "SJ_KEISU.dat"
        Read_NrNq_Data(str)
    End Sub
    Private Function Read_NrNq_Data(ByVal FileName As String) As Integer        'No data file TEXTの読込み関数　　--->>形式よりDSを作る
        Dim i As Integer = 0
        Dim data() As String
        Try
            Dim str As String
            Using sr As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' The first line is read and discarded as a header.
                str = sr.ReadLine
                'str>>Comma(,)で数値を抽出して　data() に格納する
                While sr.Peek >= 0
                    ' A line with fewer than three comma fields throws here. The catch below ends
                    ' the read, keeping the rows loaded so far.
                    data = sr.ReadLine.Split(",")
                    Nrq.Init(i)
                    Nrq.Ph(i) = Val(data(0))
                    Nrq.Nr(i) = Val(data(1))
                    Nrq.Nq(i) = Val(data(2))
                    i = i + 1
                End While
                ' Init stored the last index in n; this overwrites it with the row count. For
                ' example, three data rows give indices 0 to 2 and n = 3.
                Nrq.n = i
            End Using
        Catch ex As Exception
        End Try
        Return 0
    End Function
End Module
