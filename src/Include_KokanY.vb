''' <summary>
''' Loads one record set per Index from a fixed-width Shift-JIS text file into the shared Ktg array.
''' Read_KokanYit_Data reads a group count, then a header line for each group giving its Kei and Nc,
''' then Nc data lines for that group. Ktg must already be sized so that Index is valid before the
''' call.
''' </summary>
Module Include_KokanY
    Public Structure KtlogKKYSunData                'Ｋｔ別　--->KtlogKKYSunData.constを１から使用                    20130821
        Dim Nc As Integer                               '数
        Dim Kei As Double                               '系
        Dim Ats As Double()                             '質量
        Dim Knk As Double()                             '係数
        Dim Akk As Double(,)                            '重量
        Dim Ikk As Double(,)                            '応力
        Dim Zkk As Double(,)                            '層せん断力
        ''' <summary>
        ''' Init(n) gives n+1 rows, each with five columns (0 to 4). Knk always gets four slots,
        ''' whatever n is.
        ''' </summary>
        Sub Init(ByVal n As Integer)
            ReDim Ats(n)
            ReDim Knk(3)
            ReDim Akk(n, 4)                         'Akk(n,4)
            ReDim Ikk(n, 4)                         'Ikk(n,4)
            ReDim Zkk(n, 4)                         'Zkk(n,4)
        End Sub
    End Structure

    Public Structure Ktlog_KKY_Kei_Lst                                                          ' Ktlog_kei_def                        20130517
        Dim Gk As KtlogKKYSunData()                     ' 吊り前・吊り後                                                          20130821
        Sub Init(ByVal n)
            ReDim Gk(n)
        End Sub
    End Structure

    Public Ktg As Ktlog_KKY_Kei_Lst()
    Public Function Read_KokanYit_Data(ByVal FileName As String, ByVal Index As Integer)

        Try
            Dim strLine As String
            Dim i As Integer
            Dim j As Integer
            Dim k As Integer
            Dim Gkei As Integer

            Using sr As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                strLine = sr.ReadLine   ' 系図
                Gkei = Val(strLine)
                ' Init(Gkei - 1) creates exactly Gkei groups. A count of 0 gives an empty array,
                ' and the loop below then reads nothing more.
                Ktg(Index).Init(Gkei - 1)
                For i = 0 To Gkei - 1
                    strLine = sr.ReadLine
                    Ktg(Index).Gk(i).Kei = Val(Mid(strLine, 1, 11))
                    Ktg(Index).Gk(i).Nc = Val(Mid(strLine, 12, 11))
                    Ktg(Index).Gk(i).Init(Ktg(Index).Gk(i).Nc - 1)
                    For j = 0 To Ktg(Index).Gk(i).Nc - 1
                        strLine = sr.ReadLine
                        Ktg(Index).Gk(i).Ats(j) = Val(Mid(strLine, 1, 11))
                        ' Each data line holds 11-character fields. Ats occupies columns 1 to 11,
                        ' then each l takes three fields in the order Akk, Ikk, Zkk. For example,
                        ' l=0 reads from columns 12, 23 and 34, and l=1 starts at column 45.
                        k = 12
                        For l = 0 To 4
                            Ktg(Index).Gk(i).Akk(j, l) = Val(Mid(strLine, k, 11))
                            k = k + 11
                            Ktg(Index).Gk(i).Ikk(j, l) = Val(Mid(strLine, k, 11))
                            k = k + 11
                            Ktg(Index).Gk(i).Zkk(j, l) = Val(Mid(strLine, k, 11))
                            k = k + 11
                        Next
                    Next
                Next
            End Using

        Catch ex As Exception

        End Try
        ' Any exception, such as a missing file or a short line, is swallowed. Ktg(Index) is then
        ' left filled only up to that point, and 0 is still returned.
        Return 0
    End Function

End Module
