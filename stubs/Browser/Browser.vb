' Browser.exe のスタンドイン（Windows でファイルやアドレスに関連づけられた Web ブラウザ・PDF リーダーの代わり）
' BRARENIX のヘルプ（各タブのヘルプボタン、入力エラー画面のヘルプ、ヘルプメニューの ShellExecute）が、
' Windows 以外では Hlp_Lst.FindExecutableFile が答えるこのプログラムに、開くファイルかアドレスを渡す。
' 渡された文字列をそのまま表示し、カレントフォルダから見て在るテキストファイル（.txt）ならその中身も表示する。
Module Browser

    Sub Main(ByVal args As String())
        Dim target As String = String.Join(" ", args)
        Dim frm As New System.Windows.Forms.Form With {.Text = "Browser - " & target, .Width = 800, .Height = 600}
        Dim txt As New System.Windows.Forms.TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False,
            .ScrollBars = System.Windows.Forms.ScrollBars.Both, .Dock = System.Windows.Forms.DockStyle.Fill}

        txt.Text = target
        ' PDFs and web addresses show only as text; a browser would open them.
        If System.IO.Path.GetExtension(target).ToLower() = ".txt" AndAlso System.IO.File.Exists(target) Then
            txt.Text &= vbCrLf & vbCrLf & System.IO.File.ReadAllText(target, System.Text.Encoding.GetEncoding("Shift-JIS"))
        End If
        frm.Controls.Add(txt)
        ' 表示直後の全選択を外す
        AddHandler frm.Shown, Sub() txt.Select(0, 0)
        System.Windows.Forms.Application.Run(frm)
    End Sub

End Module
