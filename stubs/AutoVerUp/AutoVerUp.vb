' AutoVerUp.exe のスタンドイン（更新プログラム AutoVerUp.exe の代わり）
' 本物はメーカーのサーバーに最新版を問い合わせるが、そのサーバーは再現しない。BRARENIX の
' 最新バージョンの確認（FrmMain.MenusAndEvents.vb MenuItem_Update_Click）が起動して終了コードを見る
' （3 = BRARENIX を終了して更新、それ以外 = そのまま続ける）。このスタンドインは常に「更新なし」で 0 を返す。
' 同じフォルダの AutoVerUp.inf は読まない（BRARENIX が 7 行目を 更新履歴 のページとして読む）。
Module AutoVerUp

    Function Main() As Integer
        Console.WriteLine("AutoVerUp: 最新のバージョンです。更新はありません。")
        Return 0
    End Function

End Module
