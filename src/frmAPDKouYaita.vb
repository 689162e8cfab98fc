''' <summary>
''' 任意矢板の追加。NORNELOR.Nya の追加矢板 (dsw≠0、既定矢板の後ろ) を追加・変更・削除する。
''' 既定矢板は変えない。OK で Nya と Kzi.ny の追加矢板の選択 (aycc, ayno) を書き換え、
''' 矢板のリストを作り直す。FrmMain は開く前に Get_List_Yaita_Data で現在のチェックを取り込む。
''' </summary>
Public Class frmAPDKouYaita

    ''' <summary>表示されるたびに追加矢板をグリッドに読み込む</summary>
    ''' <remarks>ShowDialog で閉じたフォームは破棄されずに隠れるだけなので、Load ではなくここで読む</remarks>
    Private Sub frmAPDKouYaita_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.VisibleChanged
        ' Rebuilt only when the form is shown, not when it is hidden.
        If Me.Visible Then
            Call Set_Grid_APD(GridofAPDYit)
            Call Set_Grid_APD_Data(GridofAPDYit)
        End If
    End Sub

    ''' <summary>グリッドを設定する。5 列 (名称, I, Z, W, ysw)</summary>
    Private Sub Set_Grid_APD(ByVal Grid As AEC_GRID)
        Dim hd() As String = {"名称", "I", "Z", "W", "ysw"}
        Dim bw As Integer

        Grid.Columns.Clear()
        For bw = 0 To hd.Length - 1
            Grid.Columns.Add("APD" & bw, hd(bw))
            Grid.Columns(bw).Width = 80
            Grid.Columns(bw).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        Grid.Columns(0).Width = 130
        Grid.RowHeadersWidth = 46
        Grid.RowTemplate.Height = 21
    End Sub

    ''' <summary>Nya の追加矢板をグリッドに設定する。行の Tag は元の追加矢板の中の位置 (0 から)</summary>
    Private Sub Set_Grid_APD_Data(ByVal Grid As AEC_GRID)
        Dim i As Integer
        Dim j As Integer
        Dim nk As Integer

        ' Defaults sit in front, so added piles start at index nk.
        nk = FrmM_YitSgn.Cnt_Kitei_Yaita()
        For j = nk To NORNELOR.Nya.count - 1
            i = Grid.Rows.Add(NORNELOR.Nya.nm(j), Format(NORNELOR.Nya.II(j), "#0.0"), Format(NORNELOR.Nya.ZZ(j), "#0.0"), Format(NORNELOR.Nya.W(j), "#0.0"), Format(NORNELOR.Nya.ysw(j), "0"))
            ' Unlike the index stored in Hrs rows, Tag here counts from the first added pile and
            ' matches ayno's numbering from 1 through Tag+1.
            Grid.Rows(i).Tag = j - nk
        Next
    End Sub

    ''' <summary>グリッドの追加矢板を Nya の既定矢板の後ろに書き戻す</summary>
    ''' <remarks>残った行は元の選択 (ayno の番号) を引き継ぎ、新しい行は選択無しになる</remarks>
    Private Sub Get_Grid_APD_Data(ByVal Grid As AEC_GRID)
        Dim i As Integer
        Dim j As Integer
        Dim nk As Integer
        ' Selections of deleted rows are not carried over, since only surviving rows add numbers.
        Dim ayno(100) As Integer
        Dim aycc As Integer = 0

        Grid.EndEdit()
        nk = FrmM_YitSgn.Cnt_Kitei_Yaita()
        For i = 0 To Grid.Rows.Count - 1
            j = nk + i
            ' Blank cells give an empty name and 0; the grid columns I, Z, W, ysw differ in order
            ' from the file's ysw, W, II, ZZ.
            NORNELOR.Nya.nm(j) = Trim(CStr(Grid(0, i).Value))
            NORNELOR.Nya.II(j) = Val(Grid(1, i).Value)
            NORNELOR.Nya.ZZ(j) = Val(Grid(2, i).Value)
            NORNELOR.Nya.W(j) = Val(Grid(3, i).Value)
            ' Val gives a Double that is rounded into the Integer slot, so 2.7 becomes 3.
            NORNELOR.Nya.ysw(j) = Val(Grid(4, i).Value)
            NORNELOR.Nya.dsw(j) = 1
            ' 元の番号 (Tag + 1) が選ばれていれば、新しい番号 i + 1 で選ぶ
            If Array.IndexOf(NORNELOR.Kzi.ny.ayno, CInt(Grid.Rows(i).Tag) + 1, 0, NORNELOR.Kzi.ny.aycc) >= 0 Then
                ayno(aycc) = i + 1
                aycc += 1
            End If
        Next
        ' Count and selection are replaced together, so ayno never points past the list.
        NORNELOR.Nya.count = nk + Grid.Rows.Count
        NORNELOR.Kzi.ny.aycc = aycc
        NORNELOR.Kzi.ny.ayno = ayno
    End Sub

    ''' <summary>追加ボタン。既定矢板と合わせて 100 件まで</summary>
    Private Sub Bt_Add_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bt_Add.Click
        Dim i As Integer

        If FrmM_YitSgn.Cnt_Kitei_Yaita() + GridofAPDYit.Rows.Count >= 100 Then Exit Sub
        i = GridofAPDYit.Rows.Add()
        ' -1 marks a new row with no old selection.
        GridofAPDYit.Rows(i).Tag = -1
        GridofAPDYit.CurrentCell = GridofAPDYit(0, i)
    End Sub

    ''' <summary>削除ボタン。選択中の行を削除する</summary>
    Private Sub Bt_Del_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bt_Del.Click
        If GridofAPDYit.CurrentRow IsNot Nothing Then
            GridofAPDYit.Rows.Remove(GridofAPDYit.CurrentRow)
        End If
    End Sub

    ''' <summary>OK ボタン。データに書き戻して矢板のリストを作り直す</summary>
    Private Sub Bt_OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bt_OK.Click
        Call Get_Grid_APD_Data(GridofAPDYit)
        ' Rebuilt from the updated Nya and ayno.
        Call FrmM_YitSgn.Set_List_Yaita()
        Me.Close()
    End Sub

    ''' <summary>キャンセルボタン。何も変えずに閉じる</summary>
    Private Sub Bt_Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bt_Cancel.Click
        ' Nya and ayno stay as they were.
        Me.Close()
    End Sub

End Class
