''' <summary>
''' テスト共通：起動と同じ手順で主画面を用意する。
''' </summary>
Module TestMain

    ' 起動処理のパス設定の後に主画面（既定インスタンス）を作って表示し（Load のライセンス認証メッセージは閉じる）、新規にする
    Function Main_Form() As FrmMain
        ' The paths are set as at start-up before the default form instance is created.
        basMain.Set_SysPath()
        Dim f As FrmMain = BRARENIX.My.MyProject.Forms.FrmMain
        ' Only the first call shows the form; later calls reuse it. Dirty 0 keeps File_Open_New
        ' from asking to save.
        If Not f.Visible Then
            Close_Next_Dialog()
            f.Show()
        End If
        FState.Dirty = 0
        File_Open_New()
        Return f
    End Function

    ' 次に開くモーダルの画面（メッセージボックス）を閉じる。answers を渡すと、先に開く画面から順にその答えを選び、その次の画面を閉じる
    Sub Close_Next_Dialog(ByVal ParamArray answers() As DialogResult)
        ' Every 300 ms, the first modal form not yet handled gets the next answer; when the
        ' answers run out, that form is closed and the timer stops. last keeps one dialog from
        ' being handled twice while it closes.
        Dim left As New Queue(Of DialogResult)(answers)
        Dim last As Form = Nothing
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each fm As Form In Application.OpenForms
                                   If fm.Modal AndAlso fm IsNot last Then
                                       last = fm
                                       If left.Count = 0 Then t.Stop() : fm.Close() Else fm.DialogResult = left.Dequeue()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

End Module
