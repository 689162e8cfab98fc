Module Custom_DragEvent

    ''' <summary>
    ''' フォームとその上のすべてのコントロールに、ファイルのドラッグ＆ドロップを追加する。
    ''' </summary>
    Public Sub AddHandlerToDragEvent(ByVal target As Control)
        target.AllowDrop = True
        AddHandler target.DragEnter, AddressOf Target_DragEnter
        AddHandler target.DragDrop, AddressOf Target_DragDrop
        For Each ctl As Control In target.Controls
            AddHandlerToDragEvent(ctl)
        Next
    End Sub

    ''' <summary>
    ''' .dbz / .wdb のファイル１つだけを受け付ける。
    ''' </summary>
    Private Function Get_DropFile(ByVal e As DragEventArgs) As String
        Dim files As String() = TryCast(e.Data.GetData(DataFormats.FileDrop), String())
        If files Is Nothing OrElse files.Length <> 1 Then Return ""
        If File_Open_Check(files(0)) <> 0 Then Return ""
        Return files(0)
    End Function

    Private Sub Target_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs)
        If Get_DropFile(e) <> "" Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' 最近使ったファイルのメニューと同じ手順で開く。
    ''' </summary>
    Private Sub Target_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs)
        Dim FileName As String = Get_DropFile(e)
        If FileName = "" Then Exit Sub

        Call FrmMain.ChkNornelorData()
        For tdx As Integer = 0 To FrmMain.ToolBL.Length - 1
            FrmMain.ToolBL(tdx) = False
        Next
        File_Moshiki_Flg = False

        Dim ErrSw As Integer = File_Open(1, FileName)
        FrmMain.FILE_NEW_FLG = 0
        Call FrmMain.Set_FileOpen_Form(ErrSw)
    End Sub

End Module
