' VIEWAEC2007.EXE のスタンドイン（帳票ビューア VIEWAEC2007.EXE の代わり）
' 本物のビューアはソースに無い。BRARENIX の 帳票印刷（FrmMain.InputAndFileMenu.vb MenuItem_Print_Click）が
' "/NotEdit /PDTOPEN" を付けて起動し、閉じるまで待つ（引数は読まない）。カレントフォルダの DYB_WIN.pdt
' （Prn_DYB.exe のスタンドインが書くテキスト帳票）を読み取り専用のウィンドウに表示するだけ。
Module VIEWAEC2007

    ''' <summary>
    ''' Without DYB_WIN.pdt a notice is shown instead; Application.Run returns only when the window
    ''' closes.
    ''' </summary>
    Sub Main()
        Dim frm As New System.Windows.Forms.Form With {.Text = "VIEWAEC2007 - DYB_WIN.pdt", .Width = 800, .Height = 600}
        Dim txt As New System.Windows.Forms.TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False,
            .ScrollBars = System.Windows.Forms.ScrollBars.Both, .Dock = System.Windows.Forms.DockStyle.Fill,
            .Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 10)}

        If System.IO.File.Exists("DYB_WIN.pdt") Then
            txt.Lines = System.IO.File.ReadAllLines("DYB_WIN.pdt", System.Text.Encoding.GetEncoding("Shift-JIS"))
        Else
            txt.Text = "帳票ファイル DYB_WIN.pdt がありません。先に計算を実行してください。"
        End If
        frm.Controls.Add(txt)
        ' 表示直後の全選択を外す
        AddHandler frm.Shown, Sub() txt.Select(0, 0)
        System.Windows.Forms.Application.Run(frm)
    End Sub

End Module
