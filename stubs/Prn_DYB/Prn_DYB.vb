' Prn_DYB.exe のスタンドイン（帳票作成プログラム Prn_DYB.exe の代わり）
' 本物の帳票作成プログラムはソースに無い。BRARENIX の 計算 › 実行（FrmMain.MenusAndEvents.vb ProgressDialog_DoWork）が
' Cal_DYB.exe の正常終了後に引数なしで起動する。カレントフォルダは NORNELOR_PATH。
' rslt_data.csv（OpenFile_Rslt の書式）をテキストの一覧に直して DYB_WIN.pdt に書く（Shift-JIS）。
' *.pdt は起動時と計算前に BRARENIX が消すので、古い帳票は残らない。帳票は VIEWAEC2007.EXE が表示する。
Module Prn_DYB

    ''' <summary>
    ''' Case k reads lines b+1 to b+6, b = 12 + 7k, for Val(r(5)) cases; any exception prints its
    ''' message and returns 1.
    ''' </summary>
    Function Main() As Integer
        Dim sjis As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift-JIS")

        Try
            Dim r() As String = System.IO.File.ReadAllLines("rslt_data.csv", sjis)
            Dim hd() As String = r(4).Split(","c)
            Dim o As New List(Of String)
            o.Add("二重矢板式防波堤　計算結果一覧（スタンドイン帳票：数値は説明用）")
            o.Add("")
            o.Add("前面矢板　　" & r(6))
            o.Add(r(7) & "　" & r(8))
            o.Add("腹起し材　　" & r(10))
            o.Add(Row("根入れ長", hd(3) & "," & hd(2)))
            For k As Integer = 0 To Val(r(5)) - 1
                Dim b As Integer = 12 + 7 * k
                o.Add("")
                o.Add("ケース " & (k + 1) & "　" & r(b + 1))
                o.Add(Row("前列　応力度", r(b + 2)))
                o.Add(Row("後列　応力度", r(b + 3)))
                o.Add(Row("地盤支持力", r(b + 4)))
                o.Add(Row(r(7), r(b + 5)))
                o.Add(Row("腹起し材", r(b + 6)))
            Next
            System.IO.File.WriteAllLines("DYB_WIN.pdt", o, sjis)
        Catch ex As Exception
            Console.Error.WriteLine("Prn_DYB: " & ex.Message)
            Return 1
        End Try

        Return 0
    End Function

    ' "値,許容値[,判定]" を 1 行に（値 > 許容値 が NG）
    Function Row(ByVal nm As String, ByVal s As String) As String
        Dim v() As String = s.Split(","c)
        Dim ng As Boolean = Val(v(0)) > Val(v(1))
        Return "  " & nm.PadRight(12, "　"c) & v(0).PadLeft(10) & If(ng, " ＞ ", " ≦ ") & v(1).PadLeft(10) & If(ng, "  NG", "  OK")
    End Function

End Module
